Imports System.IO
Imports System.Net
Imports System.Net.Sockets

''' <summary>
''' The RM web service stand-in (stubs/RMWebServiceStub), copied beside this test assembly by the
''' project reference, run with mono on a free loopback port.
''' </summary>
Public Module StandIn

    ''' <summary>
    ''' Starts the stand-in over dataFolder and waits for its "Listening on" line. A port found free
    ''' can be taken before the stand-in binds it; then another is tried, 3 in all. Standard error is
    ''' left to the test run; standard output needs no draining, as the line is all it prints there.
    ''' </summary>
    Public Function StartStandIn(ByVal dataFolder As String) As (Stub As Process, Port As Integer)
        Dim exe As String = Path.Combine(Path.GetDirectoryName(New Uri(GetType(StandIn).Assembly.CodeBase).LocalPath), "RMWebServiceStub.exe")
        For attempt As Integer = 1 To 3
            Dim probe As New TcpListener(IPAddress.Loopback, 0)
            probe.Start()
            Dim port As Integer = CType(probe.LocalEndpoint, IPEndPoint).Port
            probe.Stop()
            Dim stub As Process = Process.Start(New ProcessStartInfo("mono", """" & exe & """ " & port & " """ & dataFolder & """") With {
                .UseShellExecute = False, .RedirectStandardOutput = True})
            Dim line = stub.StandardOutput.ReadLineAsync()
            If line.Wait(30000) AndAlso line.Result = "Listening on http://127.0.0.1:" & port & "/RMWebService/" Then
                Return (stub, port)
            End If
            StopProcess(stub)
        Next
        Throw New InvalidOperationException("The RM web service stand-in did not start.")
    End Function

    ''' <summary>Kills the process when it still runs, and disposes it.</summary>
    Public Sub StopProcess(ByVal running As Process)
        Try
            If Not running.HasExited Then
                running.Kill()
            End If
            running.WaitForExit(10000)
        Catch ex As InvalidOperationException
            ' It ended on its own in between.
        End Try
        running.Dispose()
    End Sub

End Module
