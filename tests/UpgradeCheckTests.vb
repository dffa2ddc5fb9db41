Imports System.Configuration
Imports System.Diagnostics
Imports System.Net
Imports System.Threading
Imports PBDotCom
Imports PBDotCom.PlotBuilderWeb

' Tests.dll.config points PBDotCom at the stand-in service on a port of localhost.
Public Class UpgradeCheckTests

    ''' <summary>
    ''' Set from this project's config by the shared constructor and passed to each started service,
    ''' so that client and service meet on one port.
    ''' </summary>
    Private Shared ReadOnly Port As Integer
    ''' <summary>
    ''' Key of the service address, both in this config's applicationSettings section and in
    ''' PBDotCom's settings.
    ''' </summary>
    Private Const AddressSetting As String = "PBDotCom_PlotBuilderWeb_Plot_x0020_Builder_x0020_Upgrade_x0020_Check"

    ' Mono's settings provider reads only the entry assembly's .config, and a test domain has no entry
    ' assembly: hand PBDotCom's settings the address from this project's own .config.
    Shared Sub New()
        Dim section As ClientSettingsSection = ConfigurationManager.GetSection("applicationSettings/PBDotCom.My.MySettings")
        Dim address As String = section.Settings.Get(AddressSetting).Value.ValueXml.InnerText
        PBDotCom.My.MySettings.Default(AddressSetting) = address
        Port = New Uri(address).Port
    End Sub

    Private Shared Function StartService(version As String, message As String) As Process
        Dim exe As String = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "UpgradeService.exe")
        Dim service As Process = Process.Start(New ProcessStartInfo("mono", $"""{exe}"" {Port} ""{version}"" ""{message}""") With {.UseShellExecute = False, .RedirectStandardOutput = True})
        ' Blocks until the service prints its listening line, so the listener is running before
        ' any test call is made.
        service.StandardOutput.ReadLine()
        Return service
    End Function

    Private Shared Sub StopService(service As Process)
        ' The service loops forever, so it is killed; WaitForExit frees the port before the next
        ' test starts another.
        service.Kill()
        service.WaitForExit()
    End Sub

    ''' <summary>
    ''' Turns the event-based async call into a blocking one: the Completed handler stores its args
    ''' and then signals the wait handle.
    ''' </summary>
    Private Shared Function CurrentVersionAsync() As GetCurrentVersionCompletedEventArgs
        Dim completed As GetCurrentVersionCompletedEventArgs = Nothing
        Dim done As New ManualResetEvent(False)
        Dim check As New PlotBuilderUpgradeCheck()
        AddHandler check.GetCurrentVersionCompleted, Sub(s, e)
                                                         completed = e
                                                         done.Set()
                                                     End Sub
        check.GetCurrentVersionAsync()
        ' If nothing arrives within twenty seconds, the assertion fails the test instead of
        ' returning Nothing.
        Assert.True(done.WaitOne(20000))
        Return completed
    End Function

    <Fact>
    Public Sub PBWebReportsWhatTheServiceWasStartedWith()
        Dim service As Process = StartService("4.2.0", "Chapters & notes now print.")
        Try
            ' The ampersand in the message checks that XML escaping holds through both the service
            ' and the client.
            Assert.Equal("4.2.0", New PBWeb().getLatestVersion())
            Assert.Equal("Chapters & notes now print.", New PBWeb().getUpdateMessage())
        Finally
            StopService(service)
        End Try
    End Sub

    <Fact>
    Public Sub AsyncCallCompletesWithTheResult()
        Dim service As Process = StartService("5.0.1", "A new timeline view.")
        Try
            Dim completed As GetCurrentVersionCompletedEventArgs = CurrentVersionAsync()
            Assert.Null(completed.Error)
            Assert.Equal("5.0.1", completed.Result)
        Finally
            StopService(service)
        End Try
    End Sub

    <Fact>
    Public Sub CallsFailWhenNothingListens()
        ' No service is started here, so the connection is refused and the synchronous call throws
        ' WebException.
        Assert.Throws(Of WebException)(Function() New PBWeb().getLatestVersion())
        ' The async call reports the same failure through Error instead of throwing, and reading
        ' Result then throws.
        Dim completed As GetCurrentVersionCompletedEventArgs = CurrentVersionAsync()
        Assert.IsType(Of WebException)(completed.Error)
        Assert.ThrowsAny(Of Exception)(Function() completed.Result)
    End Sub

    <Fact>
    Public Sub DefaultCredentialsFollowTheAddressUnlessACallerSetThem()
        Dim check As New PlotBuilderUpgradeCheck()
        ' UseDefaultCredentials starts True and is expected to turn False when Url is set to a
        ' localhost address, but once a caller sets it explicitly, a later Url change must leave
        ' it alone.
        Assert.True(check.UseDefaultCredentials)
        check.Url = "http://localhost:80/upgrade/UpgradeCheck.asmx"
        Assert.False(check.UseDefaultCredentials)

        Dim chosen As New PlotBuilderUpgradeCheck()
        chosen.UseDefaultCredentials = True
        chosen.Url = "http://upgrade.example/upgrade/UpgradeCheck.asmx"
        Assert.True(chosen.UseDefaultCredentials)
    End Sub

End Class
