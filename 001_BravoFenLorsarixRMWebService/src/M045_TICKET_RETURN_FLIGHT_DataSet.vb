''' <summary>
''' The service's M045_TICKET_RETURN_FLIGHT set. Its tables come with the reply's inline schema.
''' </summary>
Public Class M045_TICKET_RETURN_FLIGHT_DataSet
    Inherits System.Data.DataSet
End Class
