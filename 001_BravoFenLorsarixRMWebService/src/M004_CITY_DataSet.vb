''' <summary>
''' The service's M004_CITY set. Its tables come with the reply's inline schema.
''' </summary>
Public Class M004_CITY_DataSet
    Inherits System.Data.DataSet
End Class
