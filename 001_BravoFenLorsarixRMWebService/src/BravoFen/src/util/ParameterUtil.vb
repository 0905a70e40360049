Imports BravoFen.LorsarixRMWebService
Namespace Global.BravoFen.src.util
Public Class ParameterUtil

    ''' <summary>
    ''' Read by CreateRMWebServiceClient.Create as the web service credential's user name and
    ''' password.
    ''' </summary>
    Public NETWORK_ID As String = "YOUR_NETWORK_ID"
    Public NETWORK_PASSWORD As String = "YOUR_NETWORK_PASSWORD"

End Class
End Namespace
