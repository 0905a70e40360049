''' <summary>
''' The service's T006_LOWFARE_CACHE set. Its tables come with the reply's inline schema.
''' </summary>
Public Class T006_LOWFARE_CACHE_DataSet
    Inherits System.Data.DataSet
End Class
