''' <summary>
''' The service's M017_TRPR_USECASE set. Its tables come with the reply's inline schema.
''' </summary>
Public Class M017_TRPR_USECASE_DataSet
    Inherits System.Data.DataSet
End Class
