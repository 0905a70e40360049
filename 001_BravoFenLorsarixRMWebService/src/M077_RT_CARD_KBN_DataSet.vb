''' <summary>
''' The service's M077_RT_CARD_KBN set. Its tables come with the reply's inline schema.
''' </summary>
Public Class M077_RT_CARD_KBN_DataSet
    Inherits System.Data.DataSet
End Class
