''' <summary>
''' The service's M064_RT_TICKET_IT_SETTING set. Its tables come with the reply's inline schema.
''' </summary>
Public Class M064_RT_TICKET_IT_SETTING_DataSet
    Inherits System.Data.DataSet
End Class
