''' <summary>
''' The service's M042_TICKET_GOING_CITY set. Its tables come with the reply's inline schema.
''' </summary>
Public Class M042_TICKET_GOING_CITY_DataSet
    Inherits System.Data.DataSet
End Class
