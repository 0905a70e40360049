' Holds one rate row as plain auto-properties with no logic. SEQ and CURR_RATE are nullable, so a
' missing value stays distinct from zero. The Object-typed term, department and edit-time fields
' accept any value.
Namespace dto
Public Class DTO_RATE
    Public Property RT_CD As String
    Public Property [SEQ] As Nullable(Of Integer)
    Public Property SALE_PAY_KBN As String
    Public Property FROM_TERM As Object
    Public Property TO_TERM As Object
    Public Property CURR_CD As String
    Public Property CURR_RATE As Nullable(Of Decimal)
    Public Property CHANGE_TO_CURR_CD As String
    Public Property EDIT_TIME As Object
    Public Property EDIT_RT_CD As String
    Public Property EDIT_EMP_CD As String
    Public Property DEP_FROM As Object
    Public Property DEP_TO As Object
    Public Property DEPARTMENT_CD As String

End Class
End Namespace
