''' <summary>
''' The service's M072_RT_DEPARTMENT_MAIL set. Its tables come with the reply's inline schema.
''' </summary>
Public Class M072_RT_DEPARTMENT_MAIL_DataSet
    Inherits System.Data.DataSet
End Class
