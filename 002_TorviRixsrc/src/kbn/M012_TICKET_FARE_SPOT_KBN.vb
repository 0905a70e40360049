' Builds the selectable codes for the add-on-day setting. setONDAY_ADD_KBN passes a new KbnDataSet
' through kbnUtil.setKbn once per entry and returns its KBN table. RT_CD is never read.
Namespace kbn
    Public Class M012_TICKET_FARE_SPOT_KBN

        Private kbnUtil As New src.util.SetKbnUtil

        ''' <summary>
        ''' 加算日区分設定
        ''' </summary>
        ''' <param name="RT_CD"></param>
        ''' <param name="allflg"></param>
        ''' <param name="lang"></param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Function setONDAY_ADD_KBN(ByVal RT_CD As String, ByVal allflg As Boolean, ByVal lang As String) As KbnDataSet.KBNDataTable

            Dim ds As New KbnDataSet

            If allflg = True Then
                ds = kbnUtil.setKbn("", "", ds)
            End If

            ' lang "1" gives Japanese labels and "2" English ones for the same codes 1 and 2. "3"
            ' or any other value adds nothing, so the table holds at most the blank entry from
            ' allflg.
            Select Case lang
                Case "1"
                    ds = kbnUtil.setKbn("1", "特定日＋曜日", ds)
                    ds = kbnUtil.setKbn("2", "特定日のみ", ds)
                Case "2"
                    ds = kbnUtil.setKbn("1", "FIXED DATE＋DAY WEEK", ds)
                    ds = kbnUtil.setKbn("2", "FIXED DATE ONLY", ds)
                Case "3"
            End Select

            Return ds.KBN

        End Function

    End Class
End Namespace
