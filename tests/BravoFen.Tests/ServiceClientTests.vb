Imports System.Configuration
Imports System.IO
Imports System.Reflection
Imports System.Threading
Imports System.Web.Services.Protocols
Imports BravoFen.LorsarixRMWebService
Imports BravoFen.src.util

''' <summary>
''' The RM web service stand-in (stubs/RMWebServiceStub), run as its own process with mono on a
''' free loopback port over a tiny data folder in the temp folder, for all tests of the
''' collection. Clients come from CreateRMWebServiceClient.Create() with the application
''' setting BravoFen_LorsarixRMWebService_Service pointed at the stand-in.
''' </summary>
Public Class ServiceClientStubFixture
    Implements IDisposable

    Private Const SettingName As String = "BravoFen_LorsarixRMWebService_Service"

    Public Const VersionData As String =
        "<M075_TRPR_VERSION_DataSet>" &
        "<M075_TRPR_VERSION><VERSION>1.0.0</VERSION><TARGET_USER>ALL</TARGET_USER><CONNECTION_MODE>,1,2,</CONNECTION_MODE></M075_TRPR_VERSION>" &
        "<M075_TRPR_VERSION><VERSION>2.0.0</VERSION><TARGET_USER>ABC</TARGET_USER><CONNECTION_MODE>,2,</CONNECTION_MODE></M075_TRPR_VERSION>" &
        "</M075_TRPR_VERSION_DataSet>"

    Public ReadOnly ServiceUrl As String
    Private ReadOnly DataFolder As String
    Private ReadOnly StubProcess As Diagnostics.Process
    Private ReadOnly OriginalUrl As Object

    Public Sub New()
        DataFolder = Path.Combine(Path.GetTempPath(), "RMWebServiceStub-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(DataFolder)
        File.WriteAllText(Path.Combine(DataFolder, "M075_TRPR_VERSION.xml"), VersionData)
        OriginalUrl = BravoFenSettings(SettingName)

        Try
            Dim started = StartStandIn(DataFolder)
            StubProcess = started.Stub
            ServiceUrl = "http://127.0.0.1:" & started.Port & "/RMWebService/Service.asmx"
        Catch
            Directory.Delete(DataFolder, True)
            Throw
        End Try
    End Sub

    ''' <summary>
    ''' A client made by CreateRMWebServiceClient.Create() after pointing the setting at the
    ''' stand-in. The setting is set again for every client, so that nothing else in the run
    ''' can have moved it in between.
    ''' </summary>
    Public Function NewClient() As Service
        BravoFenSettings(SettingName) = ServiceUrl
        Return New CreateRMWebServiceClient().Create()
    End Function

    ''' <summary>
    ''' My.MySettings.Default of the BravoFen assembly. The class is Friend there, so it is
    ''' reached by reflection; its indexer is the public one of ApplicationSettingsBase.
    ''' </summary>
    Private Shared ReadOnly Property BravoFenSettings As ApplicationSettingsBase
        Get
            Dim settingsType As Type = GetType(Service).Assembly.GetType("BravoFen.LorsarixRMWebService.My.MySettings", True)
            Return CType(settingsType.GetProperty("Default", BindingFlags.Public Or BindingFlags.Static).GetValue(Nothing), ApplicationSettingsBase)
        End Get
    End Property

    Public Sub Dispose() Implements IDisposable.Dispose
        BravoFenSettings(SettingName) = OriginalUrl
        StopProcess(StubProcess)
        Try
            Directory.Delete(DataFolder, True)
        Catch ex As IOException
        End Try
    End Sub

End Class

''' <summary>
''' The tests that share the stand-in. They run apart from the parallel tests, since they set a
''' setting that the whole BravoFen assembly reads.
''' </summary>
<CollectionDefinition("RM web service stand-in", DisableParallelization:=True)>
Public Class ServiceClientStubCollection
    Implements ICollectionFixture(Of ServiceClientStubFixture)
End Class

''' <summary>
''' The SOAP client Service as the program makes it, against the RM web service stand-in.
''' </summary>
<Collection("RM web service stand-in")>
Public Class ServiceClientTests

    Private ReadOnly Stub As ServiceClientStubFixture

    Public Sub New(ByVal stub As ServiceClientStubFixture)
        Me.Stub = stub
    End Sub

    Private Shared Function VersionRows(ByVal versions As DataSet) As String()
        Dim table As DataTable = versions.Tables("M075_TRPR_VERSION")
        Dim rows(table.Rows.Count - 1) As String
        For i As Integer = 0 To table.Rows.Count - 1
            Dim row As DataRow = table.Rows(i)
            rows(i) = row("VERSION") & "|" & row("TARGET_USER") & "|" & row("CONNECTION_MODE")
        Next
        Return rows
    End Function

    <Fact>
    Public Sub SelectM075_TRPR_VERSIONGateway_ReturnsAllRowsForEmptyVersionAndTheMatchingRowOtherwise()
        Using client As Service = Stub.NewClient()
            Assert.Equal(Stub.ServiceUrl, client.Url)

            Dim all As M075_TRPR_VERSION_DataSet = client.SelectM075_TRPR_VERSIONGateway("")
            Assert.NotNull(all)
            Assert.Equal(New String() {"1.0.0|ALL|,1,2,", "2.0.0|ABC|,2,"}, VersionRows(all))

            Dim one As M075_TRPR_VERSION_DataSet = client.SelectM075_TRPR_VERSIONGateway("2.0.0")
            Assert.Equal(New String() {"2.0.0|ABC|,2,"}, VersionRows(one))
        End Using
    End Sub

    <Fact>
    Public Sub SelectM075_TRPR_VERSIONGatewayAsync_RaisesCompletedWithTheResult()
        Using client As Service = Stub.NewClient()
            Dim completed As New ManualResetEventSlim(False)
            Dim received As SelectM075_TRPR_VERSIONGatewayCompletedEventArgs = Nothing
            AddHandler client.SelectM075_TRPR_VERSIONGatewayCompleted,
                Sub(sender, e)
                    received = e
                    completed.Set()
                End Sub

            ' Without a SynchronizationContext the event comes on a thread-pool thread, so no
            ' message loop is needed to receive it.
            Dim context As SynchronizationContext = SynchronizationContext.Current
            SynchronizationContext.SetSynchronizationContext(Nothing)
            Try
                client.SelectM075_TRPR_VERSIONGatewayAsync("1.0.0")
            Finally
                SynchronizationContext.SetSynchronizationContext(context)
            End Try

            Assert.True(completed.Wait(TimeSpan.FromSeconds(30)), "SelectM075_TRPR_VERSIONGatewayCompleted was not raised.")
            Assert.Null(received.Error)
            Assert.False(received.Cancelled)
            Assert.Equal(New String() {"1.0.0|ALL|,1,2,"}, VersionRows(received.Result))
        End Using
    End Sub

    <Fact>
    Public Sub RefusedOperation_SurfacesAsSoapExceptionNamingIt()
        Using client As Service = Stub.NewClient()
            Dim refused As SoapException = Assert.Throws(Of SoapException)(
                Function() client.SelectM076_COMMON_SUP_USECASEGateway("SUP", "UC", Nothing))
            Assert.Contains("SelectM076_COMMON_SUP_USECASEGateway", refused.Message)
            Assert.Equal(SoapException.ServerFaultCode, refused.Code)
        End Using
    End Sub

End Class
