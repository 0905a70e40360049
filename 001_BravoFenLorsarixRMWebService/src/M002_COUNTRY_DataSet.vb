''' <summary>
''' The service's M002_COUNTRY set. Its tables come with the reply's inline schema.
''' </summary>
Public Class M002_COUNTRY_DataSet
    Inherits System.Data.DataSet
End Class
