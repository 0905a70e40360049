''' <summary>
''' The service's M030_COMMON_SUP_TEL set. Its tables come with the reply's inline schema.
''' </summary>
Public Class M030_COMMON_SUP_TEL_DataSet
    Inherits System.Data.DataSet
End Class
