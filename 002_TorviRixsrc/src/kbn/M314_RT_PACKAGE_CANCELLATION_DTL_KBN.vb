' Builds three yes/no lists deciding whether air, hotel and other charges apply in package
' cancellation details. The three methods differ only in name. Each starts a new KbnDataSet and
' passes two empty strings to setKbn when allflg is True. It then adds 0 (do not apply) and 1
' (apply) for lang "1" or "2", and returns the KBN table.
Imports TorviRix.src.util

Namespace kbn
Public Class M314_RT_PACKAGE_CANCELLATION_DTL_KBN

    Dim kbnUtil As New SetKbnUtil

    Public Function setAIR_CHARGE_APPLY_KBN(ByVal RT_CD As String, ByVal allflg As Boolean, ByVal lang As String) As KbnDataSet.KBNDataTable
        Dim dt As New KbnDataSet
        If allflg = True Then
            dt = kbnUtil.setKbn("", "", dt)
        End If
        ' Lang "3" and any unmatched value fall through with no coded pair, so the result then
        ' holds at most what the empty-string call produced.
        Select Case lang
            Case "1"
                dt = kbnUtil.setKbn("0", "適用しない", dt)
                dt = kbnUtil.setKbn("1", "適用する", dt)
            Case "2"
                dt = kbnUtil.setKbn("0", "適用しない", dt)
                dt = kbnUtil.setKbn("1", "適用する", dt)
            Case "3"

        End Select
        Return dt.KBN
    End Function

    Public Function setHOTEL_CHARGE_APPLY_KBN(ByVal RT_CD As String, ByVal allflg As Boolean, ByVal lang As String) As KbnDataSet.KBNDataTable
        Dim dt As New KbnDataSet
        If allflg = True Then
            dt = kbnUtil.setKbn("", "", dt)
        End If
        Select Case lang
            Case "1"
                ' Each method lists its pairs separately, so changing labels here leaves the air
                ' and other-charge lists unchanged.
                dt = kbnUtil.setKbn("0", "適用しない", dt)
                dt = kbnUtil.setKbn("1", "適用する", dt)
            Case "2"
                dt = kbnUtil.setKbn("0", "適用しない", dt)
                dt = kbnUtil.setKbn("1", "適用する", dt)
            Case "3"

        End Select
        Return dt.KBN
    End Function

    Public Function setOTHER_CHARGE_APPLY_KBN(ByVal RT_CD As String, ByVal allflg As Boolean, ByVal lang As String) As KbnDataSet.KBNDataTable
        Dim dt As New KbnDataSet
        If allflg = True Then
            dt = kbnUtil.setKbn("", "", dt)
        End If
        Select Case lang
            Case "1"
                dt = kbnUtil.setKbn("0", "適用しない", dt)
                dt = kbnUtil.setKbn("1", "適用する", dt)
            Case "2"
                dt = kbnUtil.setKbn("0", "適用しない", dt)
                dt = kbnUtil.setKbn("1", "適用する", dt)
            Case "3"

        End Select
        Return dt.KBN
    End Function

End Class
End Namespace
