''' <summary>
''' The service's M027_COMMON_SUP_QUE set. Its tables come with the reply's inline schema.
''' </summary>
Public Class M027_COMMON_SUP_QUE_DataSet
    Inherits System.Data.DataSet
End Class
