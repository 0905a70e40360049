''' <summary>
''' The service's M046_TICKET_GOING_GATEWAY_CITY set. Its tables come with the reply's inline schema.
''' </summary>
Public Class M046_TICKET_GOING_GATEWAY_CITY_DataSet
    Inherits System.Data.DataSet
End Class
