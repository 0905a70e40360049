' Gives the choices for the package markup's rate-or-price setting. After a blank entry when
' allflg is True, code 1 is a rate and 2 a fixed amount, with Japanese labels for lang "1" and
' English for "2". lang "3" and other values add nothing, and RT_CD is unused.
Namespace kbn
    Public Class M141_PACKAGE_MARKUP_KBN
        Private _kbn As New src.util.SetKbnUtil

        ''' <summary>
        ''' rate_price_kbn
        ''' </summary>
        ''' <param name="RT_CD"></param>
        ''' <param name="allflg"></param>
        ''' <param name="lang"></param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Function setRATE_PRICE_KBN(RT_CD As String, ByVal allflg As Boolean, ByVal lang As String) As KbnDataSet.KBNDataTable
            Dim ds As New KbnDataSet

            If allflg = True Then
                ds = _kbn.setKbn("", "", ds)
            End If

            Select Case lang
                Case "1"
                    ds = _kbn.setKbn("1", "利率", ds)
                    ds = _kbn.setKbn("2", "金額", ds)
                Case "2"
                    ds = _kbn.setKbn("1", "INTERAST RATE", ds)
                    ds = _kbn.setKbn("2", "PRICE", ds)
                Case "3"
            End Select

            Return ds.KBN
        End Function

    End Class
End Namespace
