''' <summary>
''' The service's M070_COMMON_SUP_EMP_USECASE set. Its tables come with the reply's inline schema.
''' </summary>
Public Class M070_COMMON_SUP_EMP_USECASE_DataSet
    Inherits System.Data.DataSet
End Class
