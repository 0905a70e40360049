Imports TorviRix.src.util
Namespace kbn
Public Class M181_TRANSFER_ADJUST_WAY_KBN
    Private kbnUtil As SetKbnUtil = New SetKbnUtil


    ''' <summary>
    ''' Each call builds a new KbnDataSet, so no rows carry over between callers. With allflg True
    ''' and lang "1", setKbn receives the blank pair first and then codes "0", "1" and "2", in that
    ''' order.
    ''' </summary>
    Overloads Function setSTOCK_KBN(ByVal allflg As Boolean, lang As String) As KbnDataSet.KBNDataTable

        Dim kbndr As KbnDataSet = New KbnDataSet
        ' The blank code and blank label are added before any language branch, so the empty choice
        ' comes first when it is requested.
        If allflg = True Then kbndr = kbnUtil.setKbn("", "", kbndr)

        ' Unlike most lists here, lang "3" gets the same English rows as "2". Values outside "1"
        ' to "3" add nothing, and Nothing throws.
        If lang.Equals("1") Then
            kbndr = kbnUtil.setKbn("0", "使用しない", kbndr)
            kbndr = kbnUtil.setKbn("1", "使用する", kbndr)
            kbndr = kbnUtil.setKbn("2", "FreeSale", kbndr)
        ElseIf lang.Equals("2") Then
            kbndr = kbnUtil.setKbn("0", "No", kbndr)
            kbndr = kbnUtil.setKbn("1", "Yes", kbndr)
            kbndr = kbnUtil.setKbn("2", "FreeSale", kbndr)
        ElseIf lang.Equals("3") Then
            kbndr = kbnUtil.setKbn("0", "No", kbndr)
            kbndr = kbnUtil.setKbn("1", "Yes", kbndr)
            kbndr = kbnUtil.setKbn("2", "FreeSale", kbndr)
        End If

        ' kbndr is reassigned from each setKbn call, so every row goes into the set that the
        ' previous call returned.
        Return kbndr.KBN

    End Function

End Class
End Namespace
