''' <summary>
''' The service's M044_TICKET_GOING_FLIGHT set. Its tables come with the reply's inline schema.
''' </summary>
Public Class M044_TICKET_GOING_FLIGHT_DataSet
    Inherits System.Data.DataSet
End Class
