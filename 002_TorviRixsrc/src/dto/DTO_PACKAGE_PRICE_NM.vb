' Holds one record of settable properties with no logic, sharing its first four strings with the
' other two classes here.
Namespace dto
Public Class DTO_PACKAGE_PRICE_NM
    Public Property RT_CD As String
    Public Property SEASONALITY As String
    Public Property SEASONALITY_KBN As String
    Public Property GOODS_CD As String
    Public Property PRICE_NM As String
    Public Property BASE_FLG As Nullable(Of Boolean)
    ''' <summary>
    ''' Nullable counts let Nothing mean unset rather than zero; no bound between MIN_NUM and
    ''' MAX_NUM is checked.
    ''' </summary>
    Public Property APPLY_NUM As Nullable(Of Integer)
    Public Property ADT_MIN_NUM As Nullable(Of Integer)
    Public Property MIN_NUM As Nullable(Of Integer)
    Public Property MAX_NUM As Nullable(Of Integer)
    Public Property EDIT_TIME As Object
    Public Property EDIT_RT_CD As String
    Public Property EDIT_EMP_CD As String
    Public Property ROOM_TYPE_KBN As String
End Class
End Namespace
