''' <summary>
''' The service's M040_RT_COMMON_TICKET_SETTING set. Its tables come with the reply's inline schema.
''' </summary>
Public Class M040_RT_COMMON_TICKET_SETTING_DataSet
    Inherits System.Data.DataSet
End Class
