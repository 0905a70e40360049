''' <summary>
''' The service's M024_COMMON_SUP_GDS set. Its tables come with the reply's inline schema.
''' </summary>
Public Class M024_COMMON_SUP_GDS_DataSet
    Inherits System.Data.DataSet
End Class
