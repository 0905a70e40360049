''' <summary>
''' The service's M003_AREA set. Its tables come with the reply's inline schema.
''' </summary>
Public Class M003_AREA_DataSet
    Inherits System.Data.DataSet
End Class
