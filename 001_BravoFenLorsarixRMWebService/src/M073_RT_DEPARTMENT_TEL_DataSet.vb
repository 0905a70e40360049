''' <summary>
''' The service's M073_RT_DEPARTMENT_TEL set. Its tables come with the reply's inline schema.
''' </summary>
Public Class M073_RT_DEPARTMENT_TEL_DataSet
    Inherits System.Data.DataSet
End Class
