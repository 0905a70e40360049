''' <summary>
''' The service's M034_CITY set. Its tables come with the reply's inline schema.
''' </summary>
Public Class M034_CITY_DataSet
    Inherits System.Data.DataSet
End Class
