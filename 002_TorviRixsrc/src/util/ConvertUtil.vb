' Loads label text from a language XML file into a DataSet and returns the label for a key, or a
' default the caller gives when the key is absent.
Imports System.Net
Namespace util
Public Class ConvertUtil

    Private dsXml As DataSet = New DataSet()
    Private XML_PATH As String

    Public Sub New(ByVal folderPath As String, ByVal lang As String)
        ' The base folder is chosen from the machine's host name; hosts that match none of the
        ' tests keep this default.
        XML_PATH = "C:\Project\src\LorsarixRR\TorviRix\TorviRix\lang\"
        Dim hostname As String = Dns.GetHostName()
        If hostname = "prd-web01.example" OrElse hostname = "dev-web01.example" Then
            XML_PATH = "C:\inetpub\wwwroot\tour\LorsarixRR\TorviRix\TorviRix\lang\"
        ElseIf hostname = "dev-pc04.example" OrElse hostname = "dev-pc05.example" Then
            XML_PATH = "E:\Project\src\LorsarixRR\TorviRix\TorviRix\lang\"
        Else
            If hostname.ToLower.Contains("devbox") Then
                XML_PATH = "D:\Project\src\LorsarixRR\TorviRix\TorviRix\lang\"
            End If
        End If

        ' folderPath is appended with no separator added.
        dsXml.ReadXml(XML_PATH + folderPath)

    End Sub

    Public Function SetLang(ByVal value As String, ByVal baseStr As String) As String

        Dim dr As DataRow = dsXml.Tables("LABEL").Rows(0)
        Dim ret As String = baseStr

        Try
            ' Only the column lookup is guarded; a missing or empty LABEL table throws from
            ' Rows(0) above.
            ret = dr(value)
        Catch ex As Exception
            ret = baseStr
        End Try

        Return ret

    End Function


End Class
End Namespace
