''' <summary>
''' The service's M047_TICKET_RETURN_GATEWAY_CITY set. Its tables come with the reply's inline schema.
''' </summary>
Public Class M047_TICKET_RETURN_GATEWAY_CITY_DataSet
    Inherits System.Data.DataSet
End Class
