' Tells whether a value holds usable data: Nothing, DBNull and the empty string count as invalid.
Option Strict On

Namespace util

    Public Class CheckValue
        Public Function isValid(ByVal value As Object) As Boolean
            Dim rtn = False
            If value Is DBNull.Value OrElse value Is Nothing Then
                rtn = False
            ElseIf value.Equals("") Then
                rtn = False
            Else
                rtn = True
            End If
            Return rtn
        End Function
    End Class
End Namespace
