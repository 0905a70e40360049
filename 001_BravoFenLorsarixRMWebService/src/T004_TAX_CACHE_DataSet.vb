''' <summary>
''' The service's T004_TAX_CACHE set. Its tables come with the reply's inline schema.
''' </summary>
Public Class T004_TAX_CACHE_DataSet
    Inherits System.Data.DataSet
End Class
