''' <summary>
''' The service's M035_SHIKANSEN_STATION set. Its tables come with the reply's inline schema.
''' </summary>
Public Class M035_SHIKANSEN_STATION_DataSet
    Inherits System.Data.DataSet
End Class
