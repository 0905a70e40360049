''' <summary>
''' The service's M043_TICKET_RETURN_CITY set. Its tables come with the reply's inline schema.
''' </summary>
Public Class M043_TICKET_RETURN_CITY_DataSet
    Inherits System.Data.DataSet
End Class
