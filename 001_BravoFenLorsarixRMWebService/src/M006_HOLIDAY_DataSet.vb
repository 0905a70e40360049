''' <summary>
''' The service's M006_HOLIDAY set. Its tables come with the reply's inline schema.
''' </summary>
Public Class M006_HOLIDAY_DataSet
    Inherits System.Data.DataSet
End Class
