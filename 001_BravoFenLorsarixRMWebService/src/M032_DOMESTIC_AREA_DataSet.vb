''' <summary>
''' The service's M032_DOMESTIC_AREA set. Its tables come with the reply's inline schema.
''' </summary>
Public Class M032_DOMESTIC_AREA_DataSet
    Inherits System.Data.DataSet
End Class
