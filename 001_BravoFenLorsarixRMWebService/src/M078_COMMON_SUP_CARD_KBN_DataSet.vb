''' <summary>
''' The service's M078_COMMON_SUP_CARD_KBN set. Its tables come with the reply's inline schema.
''' </summary>
Public Class M078_COMMON_SUP_CARD_KBN_DataSet
    Inherits System.Data.DataSet
End Class
