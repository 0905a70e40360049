''' <summary>
''' The service's M033_PREFECTURE set. Its tables come with the reply's inline schema.
''' </summary>
Public Class M033_PREFECTURE_DataSet
    Inherits System.Data.DataSet
End Class
