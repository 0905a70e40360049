' Returns the weekday list for supplier business days, holding only code 0 (holiday) for lang "1"
' or "2", after an empty-string pair when allflg is True; any other lang adds no coded pair.
Imports TorviRix.src.util

Namespace kbn
Public Class M293_SUP_BUSINESS_DAY_NORMAL_KBN
    Dim kbnUtil As New SetKbnUtil

    Public Function SetWEEK_KBN(ByVal RT_CD As String, ByVal allflg As Boolean, ByVal lang As String) As KbnDataSet.KBNDataTable
        Dim dt As New KbnDataSet
        If allflg = True Then
            dt = kbnUtil.setKbn("", "", dt)
        End If
        Select Case lang
            Case "1"
                dt = kbnUtil.setKbn("0", "休日", dt)
            Case "2"
                dt = kbnUtil.setKbn("0", "休日", dt)
            Case "3"

        End Select
        Return dt.KBN
    End Function

End Class
End Namespace
