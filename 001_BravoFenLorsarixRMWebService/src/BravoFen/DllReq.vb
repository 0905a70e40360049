Imports BravoFen.LorsarixRMWebService
Namespace Global.BravoFen
Partial Public Class DllReq

End Class
End Namespace
