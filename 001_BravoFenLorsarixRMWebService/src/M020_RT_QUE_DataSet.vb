''' <summary>
''' The service's M020_RT_QUE set. Its tables come with the reply's inline schema.
''' </summary>
Public Class M020_RT_QUE_DataSet
    Inherits System.Data.DataSet
End Class
