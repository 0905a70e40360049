''' <summary>
''' The service's M036_SHIKANSEN_ROUTE set. Its tables come with the reply's inline schema.
''' </summary>
Public Class M036_SHIKANSEN_ROUTE_DataSet
    Inherits System.Data.DataSet
End Class
