' Returns the publish-flag list where code 0 means public and 1 means not public, for lang "1"
' only; allflg True first passes two empty strings to setKbn, and other lang values add nothing
' else.
Imports TorviRix.src.util

Namespace kbn
Public Class M285_REVIEW_RATE_DEFINITION_KBN

    Dim _kbn As New SetKbnUtil

    Public Function SetPUBLIC_FLG_KBN(ByVal RT_CD As String, ByVal allflg As Boolean, ByVal lang As String) As KbnDataSet.KBNDataTable
        Dim dt As New KbnDataSet
        If allflg = True Then
            dt = _kbn.setKbn("", "", dt)
        End If
        Select Case lang
            Case "1"
                dt = _kbn.setKbn("0", "公開", dt)
                dt = _kbn.setKbn("1", "非公開", dt)
            Case "2"

            Case "3"

        End Select
        Return dt.KBN
    End Function

End Class
End Namespace
