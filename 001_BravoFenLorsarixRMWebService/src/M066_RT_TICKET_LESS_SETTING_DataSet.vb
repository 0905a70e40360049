''' <summary>
''' The service's M066_RT_TICKET_LESS_SETTING set. Its tables come with the reply's inline schema.
''' </summary>
Public Class M066_RT_TICKET_LESS_SETTING_DataSet
    Inherits System.Data.DataSet
End Class
