''' <summary>
''' The service's M080_HOTEL set. Its tables come with the reply's inline schema.
''' </summary>
Public Class M080_HOTEL_DataSet
    Inherits System.Data.DataSet
End Class
