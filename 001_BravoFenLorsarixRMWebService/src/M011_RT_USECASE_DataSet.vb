''' <summary>
''' The service's M011_RT_USECASE set. Its tables come with the reply's inline schema.
''' </summary>
Public Class M011_RT_USECASE_DataSet
    Inherits System.Data.DataSet
End Class
