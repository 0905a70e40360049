''' <summary>
''' The service's M009_SYS_MGR set. Its tables come with the reply's inline schema.
''' </summary>
Public Class M009_SYS_MGR_DataSet
    Inherits System.Data.DataSet
End Class
