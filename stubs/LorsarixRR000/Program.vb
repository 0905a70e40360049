' Stand-in for LorsarixRR000.exe, the client application that BravoFen downloads, unpacks
' under the Lorsarix root and starts; the real one is not part of this project. It only
' appends the arguments it was started with, as one line, to LorsarixRR000.args.txt beside
' itself, and exits.
Public Module Program

    Public Function Main(ByVal args As String()) As Integer
        ' BravoFen starts it by a path joined with backslashes; under Mono the folder is found
        ' only after they are turned into the platform's separator.
        Dim exePath As String = Reflection.Assembly.GetExecutingAssembly().Location.Replace("\"c, IO.Path.DirectorySeparatorChar)
        Dim recordPath As String = IO.Path.Combine(IO.Path.GetDirectoryName(exePath), "LorsarixRR000.args.txt")
        IO.File.AppendAllText(recordPath, "args=" & String.Join(" ", args) & Environment.NewLine)
        Return 0
    End Function

End Module
