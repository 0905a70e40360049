''' <summary>
''' The service's M048_TICKET_GOING_CONNECT_FLIGHT set. Its tables come with the reply's inline schema.
''' </summary>
Public Class M048_TICKET_GOING_CONNECT_FLIGHT_DataSet
    Inherits System.Data.DataSet
End Class
