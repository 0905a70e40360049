Imports System.IO
Imports System.IO.Compression
Imports System.Text
Imports System.Text.RegularExpressions

''' <summary>
''' For the tests of BravoFenProgramTests: the RM web service stand-in (stubs/RMWebServiceStub) on
''' a free loopback port over a data folder with a version table and the zips to download, and a
''' copy of the built BravoFen.exe whose BravoFen.exe.config points both settings at it.
''' </summary>
Public Class BravoFenProgramFixture
    Implements IDisposable

    ''' <summary>For ABC in mode 1 the newest version is 1.1.0; EVL in mode 3 gets 1.0.1.</summary>
    Private Const VersionTable As String =
        "<M075_TRPR_VERSION_DataSet>" &
        "<M075_TRPR_VERSION><VERSION>1.0.0</VERSION><TARGET_USER>ALL</TARGET_USER><CONNECTION_MODE>,1,2,</CONNECTION_MODE></M075_TRPR_VERSION>" &
        "<M075_TRPR_VERSION><VERSION>1.1.0</VERSION><TARGET_USER>ABC,DEF</TARGET_USER><CONNECTION_MODE>,1,</CONNECTION_MODE></M075_TRPR_VERSION>" &
        "<M075_TRPR_VERSION><VERSION>1.2.0</VERSION><TARGET_USER>ALL</TARGET_USER><CONNECTION_MODE>,2,</CONNECTION_MODE></M075_TRPR_VERSION>" &
        "<M075_TRPR_VERSION><VERSION>1.3.0</VERSION><TARGET_USER>XYZ</TARGET_USER><CONNECTION_MODE>,1,</CONNECTION_MODE></M075_TRPR_VERSION>" &
        "<M075_TRPR_VERSION><VERSION>1.0.1</VERSION><TARGET_USER>EVL</TARGET_USER><CONNECTION_MODE>,3,</CONNECTION_MODE></M075_TRPR_VERSION>" &
        "</M075_TRPR_VERSION_DataSet>"

    Public ReadOnly WorkFolder As String = Path.Combine(Path.GetTempPath(), "BravoFenProgramTests-" & Guid.NewGuid().ToString("N"))
    Public ReadOnly AppFolder As String = Path.Combine(WorkFolder, "app")
    Private ReadOnly Stub As Process

    Public Sub New()
        Dim built As String = Path.GetDirectoryName(New Uri(GetType(BravoFenProgramFixture).Assembly.CodeBase).LocalPath)
        Dim data As String = Path.Combine(WorkFolder, "data")
        Directory.CreateDirectory(data)
        File.WriteAllText(Path.Combine(data, "M075_TRPR_VERSION.xml"), VersionTable)
        Dim client As Byte() = File.ReadAllBytes(Path.Combine(built, "LorsarixRR000.exe"))
        WriteZip(Path.Combine(data, "application", "rr", "1", "1.1.0", "LorsarixRR.zip"),
                 "LorsarixRR/LorsarixRR000.exe", client, "LorsarixRR/version.txt", Encoding.ASCII.GetBytes("1.1.0"))
        WriteZip(Path.Combine(data, "application", "rr", "3", "1.0.1", "LorsarixRR.zip"),
                 "LorsarixRR/LorsarixRR000.exe", client, "../evil.txt", Encoding.ASCII.GetBytes("outside"))

        Dim started = StartStandIn(data)
        Stub = started.Stub
        Dim port As Integer = started.Port

        Directory.CreateDirectory(AppFolder)
        For Each file As String In Directory.GetFiles(built)
            If file.EndsWith(".dll") OrElse Path.GetFileName(file).StartsWith("BravoFen.exe") Then
                IO.File.Copy(file, Path.Combine(AppFolder, Path.GetFileName(file)))
            End If
        Next
        Dim config As String = Path.Combine(AppFolder, "BravoFen.exe.config")
        IO.File.WriteAllText(config, Regex.Replace(IO.File.ReadAllText(config), "<value>[^<]*/RMWebService/", "<value>http://127.0.0.1:" & port & "/RMWebService/"))
    End Sub

    Private Shared Sub WriteZip(ByVal zipPath As String, ParamArray ByVal entries As Object())
        Directory.CreateDirectory(Path.GetDirectoryName(zipPath))
        Using zip As New ZipArchive(File.Create(zipPath), ZipArchiveMode.Create)
            For i As Integer = 0 To entries.Length - 1 Step 2
                Using entry As Stream = zip.CreateEntry(CStr(entries(i))).Open()
                    Dim bytes As Byte() = entries(i + 1)
                    entry.Write(bytes, 0, bytes.Length)
                End Using
            Next
        End Using
    End Sub

    ''' <summary>A new empty folder to be the program's HOME (and working folder).</summary>
    Public Function NewHome() As String
        Dim home As String = Path.Combine(WorkFolder, "home-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(home)
        Return home
    End Function

    ''' <summary>
    ''' Runs BravoFen.exe as the application starts it, with these arguments and HOME, on the
    ''' display of the xvfb-run that the tests run under, and answers each message box with Enter.
    ''' Returns, for each message box, the names of the windows visible while it was open.
    ''' The program is killed when it has not ended within a minute.
    ''' </summary>
    Public Function Run(ByVal home As String, ByVal arguments As String) As List(Of String())
        Assert.False(String.IsNullOrEmpty(Environment.GetEnvironmentVariable("DISPLAY")), "Run the tests under xvfb-run.")
        Dim boxes As New List(Of String())
        Dim program As New Process
        program.StartInfo = New ProcessStartInfo("mono", """" & Path.Combine(AppFolder, "BravoFen.exe") & """ " & arguments) With {
            .UseShellExecute = False, .WorkingDirectory = home}
        program.StartInfo.EnvironmentVariables("HOME") = home
        program.StartInfo.EnvironmentVariables("MONO_IOMAP") = "all"
        program.Start()
        Try
            Dim deadline As Date = Date.Now.AddMinutes(1)
            Dim answered As String = ""
            Do Until program.WaitForExit(250)
                Assert.True(Date.Now < deadline, "BravoFen.exe did not end within a minute.")
                Dim okButton As String = Xdotool("search --onlyvisible --name ^OK$").Trim()
                If okButton = "" Then
                    Continue Do
                End If
                If okButton <> answered Then
                    boxes.Add(Xdotool("search --onlyvisible --name . getwindowname %@").Split({vbLf}, StringSplitOptions.RemoveEmptyEntries))
                    answered = okButton
                End If
                Xdotool("key --window " & okButton.Split({vbLf}, StringSplitOptions.None)(0) & " Return")
                Threading.Thread.Sleep(500)
            Loop
        Finally
            StopProcess(program)
        End Try
        Return boxes
    End Function

    Private Shared Function Xdotool(ByVal arguments As String) As String
        Using tool As Process = Process.Start(New ProcessStartInfo("xdotool", arguments) With {
            .UseShellExecute = False, .RedirectStandardOutput = True, .RedirectStandardError = True})
            Dim output As String = tool.StandardOutput.ReadToEnd()
            tool.WaitForExit(10000)
            Return output
        End Using
    End Function

    ''' <summary>The arguments LorsarixRR000.exe recorded under this HOME, waiting a little for them.</summary>
    Public Shared Function ClientRuns(ByVal home As String, ByVal waitMilliseconds As Integer) As String
        Dim record As String = Path.Combine(home, "Lorsarix", "LorsarixRR", "LorsarixRR000.args.txt")
        Dim deadline As Date = Date.Now.AddMilliseconds(waitMilliseconds)
        Do Until File.Exists(record) OrElse Date.Now > deadline
            Threading.Thread.Sleep(100)
        Loop
        Return If(File.Exists(record), File.ReadAllText(record), Nothing)
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        StopProcess(Stub)
        Try
            Directory.Delete(WorkFolder, True)
        Catch ex As IOException
        End Try
    End Sub

End Class

''' <summary>
''' BravoFen.exe as the application starts it, run as a process against the RM web service
''' stand-in, each with its own HOME (so its Lorsarix root is HOME/Lorsarix under Mono).
''' </summary>
Public Class BravoFenProgramTests
    Implements IClassFixture(Of BravoFenProgramFixture)

    Private ReadOnly Fixture As BravoFenProgramFixture

    Public Sub New(ByVal fixture As BravoFenProgramFixture)
        Me.Fixture = fixture
    End Sub

    <Fact>
    Public Sub WholeJob_InstallsNewestVersionWritesShortcutAndStartsClient()
        Dim home As String = Fixture.NewHome()
        Dim conf As String = Path.Combine(home, "Lorsarix", "conf")
        Directory.CreateDirectory(conf)
        File.WriteAllText(Path.Combine(conf, "LorsarixRRLocalSetting.xml"), "<LorsarixRRLocalSetting xmlns=""http://tempuri.org/LorsarixRRLocalSetting.xsd"" />")

        Dim boxes = Fixture.Run(home, "ABC 1 True True")

        Assert.Single(boxes)
        Assert.Contains("LorsarixR", boxes(0))
        Dim installed As String = Path.Combine(home, "Lorsarix", "LorsarixRR")
        Assert.Equal("1.1.0", File.ReadAllText(Path.Combine(installed, "version.txt")))
        Assert.True(File.Exists(Path.Combine(installed, "LorsarixRR000.exe")))
        Assert.False(File.Exists(Path.Combine(home, "Lorsarix", "LorsarixRR.zip")))
        Assert.Contains("<RT_CD>ABC</RT_CD>", File.ReadAllText(Path.Combine(conf, "LorsarixRRLocalSetting.xml")))
        Assert.Contains("LorsarixRR000.exe", File.ReadAllText(Path.Combine(home, "Desktop", "LorsarixRR.lnk")))
        Assert.Equal("args=" & Environment.NewLine, BravoFenProgramFixture.ClientRuns(home, 10000))
    End Sub

    <Fact>
    Public Sub ZipEntryOutsideTheRoot_IsRefusedAndClientNotStarted()
        Dim home As String = Fixture.NewHome()

        Dim boxes = Fixture.Run(home, "EVL 3 False False")

        Assert.Single(boxes)
        Assert.DoesNotContain("LorsarixR", boxes(0))
        Assert.Contains("アプリケーションを展開中.......", boxes(0))
        Assert.Empty(Directory.GetFiles(Fixture.WorkFolder, "evil.txt", SearchOption.AllDirectories))
        Assert.Null(BravoFenProgramFixture.ClientRuns(home, 1000))
    End Sub

    <Fact>
    Public Sub RunningLorsarixRR000_IsRefusedBeforeAnythingIsDone()
        Dim home As String = Fixture.NewHome()
        ' Mono names another process after the file it runs (mono-sgen for any assembly run by
        ' mono), so a copy of sleep named LorsarixRR000 stands for the running client.
        Dim client As String = Path.Combine(home, "LorsarixRR000")
        File.Copy("/bin/sleep", client)
        Dim running As Process = Process.Start(New ProcessStartInfo(client, "60") With {.UseShellExecute = False})
        Try
            Assert.NotEmpty(Process.GetProcessesByName("LorsarixRR000"))

            Dim boxes = Fixture.Run(home, "ABC 1 True True")

            Assert.Single(boxes)
            Assert.DoesNotContain(boxes(0), Function(name) name.Contains("Lorsarix"))
            Assert.False(Directory.Exists(Path.Combine(home, "Lorsarix")))
        Finally
            StopProcess(running)
        End Try
    End Sub

End Class
