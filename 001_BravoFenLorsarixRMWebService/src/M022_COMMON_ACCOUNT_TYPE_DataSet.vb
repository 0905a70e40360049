''' <summary>
''' The service's M022_COMMON_ACCOUNT_TYPE set. Its tables come with the reply's inline schema.
''' </summary>
Public Class M022_COMMON_ACCOUNT_TYPE_DataSet
    Inherits System.Data.DataSet
End Class
