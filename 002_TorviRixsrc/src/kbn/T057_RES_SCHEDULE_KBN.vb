' Supplies the stay-type choices for schedule entries, with Japanese labels for lang "1" and
' English for "2". Other lang values add no code rows, leaving the table empty or holding just the
' blank row from allflg.
Namespace kbn
Public Class T057_RES_SCHEDULE_KBN

    Dim kbnUtil As New util.SetKbnUtil

    Public Function setSTAY_KBN(RT_CD As String, allflg As Boolean, lang As String) As KbnDataSet.KBNDataTable

        Dim ds As New KbnDataSet

        If allflg = True Then
            ' Like every setKbn call in this method, the return value is ignored, and ds must be
            ' filled in place for the rows to be returned.
            kbnUtil.setKbn("", "", ds)
        End If

        Select Case lang

            Case "1" ' 日本語

                kbnUtil.setKbn("0", "都市", ds)
                ' Code 4 is added second, between 0 and 1, so the calls do not follow numeric
                ' order.
                kbnUtil.setKbn("4", "同前日", ds)
                kbnUtil.setKbn("1", "機中泊", ds)
                kbnUtil.setKbn("2", "車中泊", ds)
                kbnUtil.setKbn("3", "船中泊", ds)

            Case "2" '英語

                kbnUtil.setKbn("0", "CITY", ds)
                kbnUtil.setKbn("4", "DAY BEFORE", ds)
                kbnUtil.setKbn("1", "FLY OVERNIGHT", ds)
                kbnUtil.setKbn("2", "STAY IN CAR", ds)
                kbnUtil.setKbn("3", "Overnight onboard", ds)

            Case "3" ' 中国語

        End Select

        Return ds.KBN

    End Function

End Class
End Namespace
