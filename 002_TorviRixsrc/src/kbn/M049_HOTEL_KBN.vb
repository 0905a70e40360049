' Gives the land classification list, which has a single real entry, code 1 (ランド / LAND), after a
' blank entry when allflg is True. RT_CD is ignored, and lang "3" or other values leave at most
' that blank entry.
Namespace kbn
    Public Class M049_HOTEL_KBN

        Private kbnUtil As New src.util.SetKbnUtil


        ''' <summary>
        ''' LANDKBN設定
        ''' </summary>
        ''' <param name="RT_CD"></param>
        ''' <param name="allflg"></param>
        ''' <param name="lang"></param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Function setLAND_KBN(ByVal RT_CD As String, ByVal allflg As Boolean, ByVal lang As String) As KbnDataSet.KBNDataTable

            Dim ds As New KbnDataSet

            If allflg = True Then
                ds = kbnUtil.setKbn("", "", ds)
            End If

            Select Case lang
                Case "1"
                    ds = kbnUtil.setKbn("1", "ランド", ds)
                Case "2"
                    ds = kbnUtil.setKbn("1", "LAND", ds)
                Case "3"
            End Select

            Return ds.KBN

        End Function

    End Class
End Namespace
