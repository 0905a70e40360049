''' <summary>
''' The service's M029_COMMON_SUP_MAIL set. Its tables come with the reply's inline schema.
''' </summary>
Public Class M029_COMMON_SUP_MAIL_DataSet
    Inherits System.Data.DataSet
End Class
