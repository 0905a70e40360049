''' <summary>
''' The service's M076_COMMON_SUP_USECASE set. Its tables come with the reply's inline schema.
''' </summary>
Public Class M076_COMMON_SUP_USECASE_DataSet
    Inherits System.Data.DataSet
End Class
