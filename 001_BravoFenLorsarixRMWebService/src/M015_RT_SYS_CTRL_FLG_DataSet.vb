''' <summary>
''' The service's M015_RT_SYS_CTRL_FLG set. Its tables come with the reply's inline schema.
''' </summary>
Public Class M015_RT_SYS_CTRL_FLG_DataSet
    Inherits System.Data.DataSet
End Class
