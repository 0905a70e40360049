Namespace util
Public Class MinixFlg
    ''' <summary>
    ''' Returns True only for the six listed codes, compared case-sensitively; any other value gives
    ''' False, and Nothing throws a NullReferenceException.
    ''' </summary>
    Public Function check(ByVal CO_CD As String) As Boolean
        Dim bolReturn As Boolean = False
        If CO_CD.Equals("NTS") Then
            bolReturn = True
        ElseIf CO_CD.Equals("KIC") Then
            bolReturn = True
        ElseIf CO_CD.Equals("OVL") Then
            bolReturn = True
        ElseIf CO_CD.Equals("UAS") Then
            bolReturn = True
        ElseIf CO_CD.Equals("DHI") Then
            bolReturn = True
        ElseIf CO_CD.Equals("DWS") Then
            bolReturn = True
        Else
            bolReturn = False
        End If
        Return bolReturn
    End Function

End Class
End Namespace
