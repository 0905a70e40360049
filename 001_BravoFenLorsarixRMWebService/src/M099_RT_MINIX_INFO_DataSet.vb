''' <summary>
''' The service's M099_RT_MINIX_INFO set. Its tables come with the reply's inline schema.
''' </summary>
Public Class M099_RT_MINIX_INFO_DataSet
    Inherits System.Data.DataSet
End Class
