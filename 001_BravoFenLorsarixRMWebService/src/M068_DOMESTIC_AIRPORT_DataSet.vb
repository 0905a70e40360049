''' <summary>
''' The service's M068_DOMESTIC_AIRPORT set. Its tables come with the reply's inline schema.
''' </summary>
Public Class M068_DOMESTIC_AIRPORT_DataSet
    Inherits System.Data.DataSet
End Class
