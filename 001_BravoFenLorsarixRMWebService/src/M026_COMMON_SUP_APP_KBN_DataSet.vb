''' <summary>
''' The service's M026_COMMON_SUP_APP_KBN set. Its tables come with the reply's inline schema.
''' </summary>
Public Class M026_COMMON_SUP_APP_KBN_DataSet
    Inherits System.Data.DataSet
End Class
