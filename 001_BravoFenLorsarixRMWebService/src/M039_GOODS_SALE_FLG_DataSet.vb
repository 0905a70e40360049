''' <summary>
''' The service's M039_GOODS_SALE_FLG set. Its tables come with the reply's inline schema.
''' </summary>
Public Class M039_GOODS_SALE_FLG_DataSet
    Inherits System.Data.DataSet
End Class
