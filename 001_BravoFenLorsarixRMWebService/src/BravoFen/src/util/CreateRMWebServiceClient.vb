Imports BravoFen.LorsarixRMWebService
Imports System.Net

Namespace Global.BravoFen.src.util
Public Class CreateRMWebServiceClient

    Public Function Create() As LorsarixRMWebService.Service
        ' This setting is process-wide, so it also affects every later request made in the
        ' process.
        System.Net.ServicePointManager.SecurityProtocol = SecurityProtocolType.Tls11 Or SecurityProtocolType.Tls12
        Dim parameterUtil As New ParameterUtil
        Dim tmpClient As New LorsarixRMWebService.Service
        tmpClient.Url = LorsarixRMWebService.My.MySettings.Default.BravoFen_LorsarixRMWebService_Service
        tmpClient.EnableDecompression = True
        ' The credentials come from the ParameterUtil fields, read fresh on each call to Create.
        tmpClient.Credentials = New NetworkCredential(parameterUtil.NETWORK_ID, parameterUtil.NETWORK_PASSWORD)
        Return tmpClient
    End Function

End Class
End Namespace
