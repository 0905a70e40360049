''' <summary>
''' The service's M063_RT_TICKET_PEX_SETTING set. Its tables come with the reply's inline schema.
''' </summary>
Public Class M063_RT_TICKET_PEX_SETTING_DataSet
    Inherits System.Data.DataSet
End Class
