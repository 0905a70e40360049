''' <summary>
''' The service's T005_RQ_MNG set. Its tables come with the reply's inline schema.
''' </summary>
Public Class T005_RQ_MNG_DataSet
    Inherits System.Data.DataSet
End Class
