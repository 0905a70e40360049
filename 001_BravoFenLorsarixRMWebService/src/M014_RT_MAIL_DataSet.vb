''' <summary>
''' The service's M014_RT_MAIL set. Its tables come with the reply's inline schema.
''' </summary>
Public Class M014_RT_MAIL_DataSet
    Inherits System.Data.DataSet
End Class
