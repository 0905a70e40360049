' Builds the status code/label table, codes 0 to 3, with a blank entry first when allflg is True.
' Lang "1" gives Japanese labels, "2" gives English ones, and "3" or any other value adds nothing
' more.
Imports TorviRix.src.util
Namespace kbn
Public Class T079_COMBINED_INVOICE_DATA_KBN
    Private kbnUtil As SetKbnUtil = New SetKbnUtil
    Overloads Function setSTS(ByVal allflg As Boolean, lang As String) As KbnDataSet.KBNDataTable
        Dim kbndr As KbnDataSet = New KbnDataSet
        If allflg = True Then kbndr = kbnUtil.setKbn("", "", kbndr)

        ' lang.Equals is an instance call, so a Nothing lang raises a NullReferenceException here,
        ' unlike the Select Case versions in the other tables.
        If lang.Equals("1") Then
            kbndr = kbnUtil.setKbn("0", "未請求", kbndr)
            kbndr = kbnUtil.setKbn("1", "請求済", kbndr)
            kbndr = kbnUtil.setKbn("2", "入金済", kbndr)
            kbndr = kbnUtil.setKbn("3", "取消", kbndr)
        ElseIf lang.Equals("2") Then
            kbndr = kbnUtil.setKbn("0", "Pend", kbndr)
            kbndr = kbnUtil.setKbn("1", "Sent", kbndr)
            kbndr = kbnUtil.setKbn("2", "Paid", kbndr)
            kbndr = kbnUtil.setKbn("3", "Cancel", kbndr)
        ElseIf lang.Equals("3") Then

        End If

        Return kbndr.KBN

    End Function

End Class
End Namespace
