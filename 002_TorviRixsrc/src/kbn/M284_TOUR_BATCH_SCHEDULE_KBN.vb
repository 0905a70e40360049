' Same shape as the hotel cash schedule list: with allflg True an empty-string pair goes to setKbn
' first, then lang "1" adds 1 valid and 0 invalid; any other lang adds no coded pairs.
Imports TorviRix.src.util

Namespace kbn
Public Class M284_TOUR_BATCH_SCHEDULE_KBN

    Dim _kbn As New SetKbnUtil

    Public Function SetAPPLY_KBN(ByVal RT_CD As String, ByVal allflg As Boolean, ByVal lang As String) As KbnDataSet.KBNDataTable
        Dim dt As New KbnDataSet
        If allflg = True Then
            dt = _kbn.setKbn("", "", dt)
        End If
        Select Case lang
            Case "1"
                dt = _kbn.setKbn("1", "有効", dt)
                dt = _kbn.setKbn("0", "無効", dt)
            Case "2"

            Case "3"

        End Select
        Return dt.KBN
    End Function

End Class
End Namespace
