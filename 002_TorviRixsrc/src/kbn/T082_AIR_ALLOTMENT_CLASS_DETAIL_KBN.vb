Imports TorviRix.src.util
Namespace kbn
Public Class T082_AIR_ALLOTMENT_CLASS_DETAIL_KBN
    Private kbnUtil As SetKbnUtil = New SetKbnUtil


    ''' <summary>
    ''' The payment status list has codes "0" and "1", with an optional leading blank pair when
    ''' allflg is True. Only lang "2" gets English labels, and a new data set is built on each call.
    ''' </summary>
    Overloads Function SetPAY_STS(ByVal allflg As Boolean, lang As String) As KbnDataSet.KBNDataTable
        Dim kbndr As KbnDataSet = New KbnDataSet
        If allflg = True Then kbndr = kbnUtil.setKbn("", "", kbndr)

        ' lang must not be Nothing, because lang.Equals would throw. "3" and other values add no
        ' rows.
        If lang.Equals("1") Then
            kbndr = kbnUtil.setKbn("0", "未払", kbndr)
            kbndr = kbnUtil.setKbn("1", "支払済", kbndr)
        ElseIf lang.Equals("2") Then
            kbndr = kbnUtil.setKbn("0", "None", kbndr)
            kbndr = kbnUtil.setKbn("1", "Paid", kbndr)
        ElseIf lang.Equals("3") Then

        End If

        Return kbndr.KBN

    End Function



End Class
End Namespace
