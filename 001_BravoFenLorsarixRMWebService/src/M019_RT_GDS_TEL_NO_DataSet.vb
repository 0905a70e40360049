''' <summary>
''' The service's M019_RT_GDS_TEL_NO set. Its tables come with the reply's inline schema.
''' </summary>
Public Class M019_RT_GDS_TEL_NO_DataSet
    Inherits System.Data.DataSet
End Class
