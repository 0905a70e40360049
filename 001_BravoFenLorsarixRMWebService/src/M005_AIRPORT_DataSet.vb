''' <summary>
''' The service's M005_AIRPORT set. Its tables come with the reply's inline schema.
''' </summary>
Public Class M005_AIRPORT_DataSet
    Inherits System.Data.DataSet
End Class
