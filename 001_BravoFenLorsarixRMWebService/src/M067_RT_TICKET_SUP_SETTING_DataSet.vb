''' <summary>
''' The service's M067_RT_TICKET_SUP_SETTING set. Its tables come with the reply's inline schema.
''' </summary>
Public Class M067_RT_TICKET_SUP_SETTING_DataSet
    Inherits System.Data.DataSet
End Class
