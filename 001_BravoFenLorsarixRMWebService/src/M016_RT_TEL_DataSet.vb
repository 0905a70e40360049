''' <summary>
''' The service's M016_RT_TEL set. Its tables come with the reply's inline schema.
''' </summary>
Public Class M016_RT_TEL_DataSet
    Inherits System.Data.DataSet
End Class
