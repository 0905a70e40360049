''' <summary>
''' The service's M075_TRPR_VERSION set. Its tables come with the reply's inline schema.
''' </summary>
Public Class M075_TRPR_VERSION_DataSet
    Inherits System.Data.DataSet
End Class
