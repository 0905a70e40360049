' Provides the list for the stay-place acquisition field, whose one real choice is code 1, the own
' company.
Namespace kbn
    Public Class M054_OPTION_KBN

        Private kbnUtil As New src.util.SetKbnUtil

        ''' <summary>
        ''' 胴元区分設定
        ''' </summary>
        ''' <param name="RT_CD"></param>
        ''' <param name="allflg"></param>
        ''' <param name="lang"></param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Function setSTAYPLACE_GET_KBN(ByVal RT_CD As String, ByVal allflg As Boolean, ByVal lang As String) As KbnDataSet.KBNDataTable

            Dim ds As New KbnDataSet

            If allflg = True Then
                ds = kbnUtil.setKbn("", "", ds)
            End If

            ' Both language branches pass a blank code of their own, so even with allflg False the
            ' first setKbn call has a blank code. With allflg True, the blank code is passed
            ' twice.
            Select Case lang
                Case "1"
                    ds = kbnUtil.setKbn("", "", ds)
                    ds = kbnUtil.setKbn("1", "自社", ds)
                Case "2"
                    ds = kbnUtil.setKbn("", "", ds)
                    ds = kbnUtil.setKbn("1", "OWN COMPANY", ds)
                Case "3"
            End Select

            Return ds.KBN

        End Function

    End Class
End Namespace
