''' <summary>
''' The service's M057_TICKET_BLACKOUT set. Its tables come with the reply's inline schema.
''' </summary>
Public Class M057_TICKET_BLACKOUT_DataSet
    Inherits System.Data.DataSet
End Class
