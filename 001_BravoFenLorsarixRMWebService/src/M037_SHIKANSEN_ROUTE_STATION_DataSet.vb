''' <summary>
''' The service's M037_SHIKANSEN_ROUTE_STATION set. Its tables come with the reply's inline schema.
''' </summary>
Public Class M037_SHIKANSEN_ROUTE_STATION_DataSet
    Inherits System.Data.DataSet
End Class
