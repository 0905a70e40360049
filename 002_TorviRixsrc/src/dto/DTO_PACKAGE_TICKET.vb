' Holds one record of settable properties with no logic, sharing its first four strings with the
' other two classes here; three TICKET_-prefixed strings repeat three of those names.
Namespace dto
Public Class DTO_PACKAGE_TICKET
    Public Property RT_CD As String
    Public Property SEASONALITY As String
    Public Property SEASONALITY_KBN As String
    Public Property GOODS_CD As String
    Public Property SEQ As Nullable(Of Integer)
    Public Property PACKAGE_DAYS As Nullable(Of Integer)
    Public Property TICKET_SEASONALITY As String
    Public Property TICKET_SEASONALITY_KBN As String
    Public Property TICKET_GOODS_CD As String
    ''' <summary>
    ''' Typed Object, so any value or Nothing fits here and readers must cast it.
    ''' </summary>
    Public Property SALE_FROM As Object
    Public Property SALE_TO As Object
    ''' <summary>
    ''' Nullable, so an unset ADD_PRICE is Nothing rather than zero.
    ''' </summary>
    Public Property ADD_PRICE As Nullable(Of Integer)
    Public Property STOCK_KBN As String
    Public Property COMMON_SUP_CD As String
    Public Property SUP_CD As String
    Public Property EDIT_TIME As Object
    Public Property EDIT_RT_CD As String
    Public Property EDIT_EMP_CD As String
    Public Property GOING_RETURN_KBN As String
    Public Property GOODS_NM As String
    Public Property CARRIER_NM As String

End Class
End Namespace
