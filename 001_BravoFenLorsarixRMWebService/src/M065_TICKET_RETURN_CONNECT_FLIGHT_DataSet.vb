''' <summary>
''' The service's M065_TICKET_RETURN_CONNECT_FLIGHT set. Its tables come with the reply's inline schema.
''' </summary>
Public Class M065_TICKET_RETURN_CONNECT_FLIGHT_DataSet
    Inherits System.Data.DataSet
End Class
