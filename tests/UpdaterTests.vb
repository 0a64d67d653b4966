' One test a job of the updater: AlmeRio.exe runs under Mono in a temporary folder laid out
' as the main program leaves it, against an update server on 127.0.0.1 that the test starts and ends.
Public Class UpdaterTests
    Implements IDisposable

    Private ReadOnly Built As String = AppDomain.CurrentDomain.BaseDirectory
    ''' <summary>
    ''' xUnit builds a new instance for each test, so each test gets its own fresh random folder,
    ''' and Dispose deletes it afterwards.
    ''' </summary>
    Private ReadOnly Folder As String = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())).FullName
    Private ReadOnly Backup As String = Path.Combine(Folder, "CTBackup", "PriroLio.exe")
    Private ReadOnly MainProgram As String = Path.Combine(Folder, "PriroLio.exe")
    Private ReadOnly StandIn As Byte() = File.ReadAllBytes(Path.Combine(Built, "PriroLio.exe"))
    ''' <summary>
    ''' These bytes differ from StandIn, so a test can tell whether the main program or the backup
    ''' was replaced.
    ''' </summary>
    Private ReadOnly OldBuild As Byte() = Text.Encoding.ASCII.GetBytes("the build before the update")
    Private ReadOnly Server As New HttpListener()
    ''' <summary>
    ''' Starts set, so the server answers at once. A test that resets it holds every request
    ''' unanswered, which keeps the updater waiting on its download. Dispose sets it again to
    ''' release a waiting server thread.
    ''' </summary>
    Private ReadOnly Answer As New ManualResetEventSlim(True)
    ''' <summary>
    ''' Incremented on the serving thread through Interlocked, before the wait on Answer, so a
    ''' request that is held still counts.
    ''' </summary>
    Private Requests As Integer
    Private Updater As Process

    ''' <summary>Serves the update (a 404 when served is Nothing) and starts the updater as the main program does.</summary>
    Private Sub Start(control As String, notes As String, served As Byte())
        ' Binding port 0 lets the system pick a free port. The probe is stopped so that
        ' HttpListener can take that port.
        Dim probe As New Sockets.TcpListener(IPAddress.Loopback, 0)
        probe.Start()
        Dim address = "http://127.0.0.1:" & CType(probe.LocalEndpoint, IPEndPoint).Port & "/"
        probe.Stop()
        Server.Prefixes.Add(address)
        Server.Start()
        Task.Run(Sub()
                     Do
                         ' After Server.Close in Dispose, GetContext throws, and that ends this
                         ' loop and its task.
                         Dim context = Server.GetContext()
                         Interlocked.Increment(Requests)
                         Answer.Wait()
                         If served Is Nothing Then context.Response.StatusCode = 404 Else context.Response.OutputStream.Write(served, 0, served.Length)
                         context.Response.Close()
                     Loop
                 End Sub)

        For Each builtFile In Directory.GetFiles(Built)
            File.Copy(builtFile, Path.Combine(Folder, Path.GetFileName(builtFile)))
        Next
        Dim config = Path.Combine(Folder, "AlmeRio.exe.config")
        ' Points the updater at the local server in place of the placeholder address in its
        ' config.
        File.WriteAllText(config, File.ReadAllText(config).Replace("https://updates.example/", address))
        File.WriteAllText(Path.Combine(Folder, "UpdateControl.txt"), control)
        File.WriteAllText(Path.Combine(Folder, "PriroLioVersion.txt"), notes)
        File.WriteAllBytes(MainProgram, OldBuild)
        Directory.CreateDirectory(Path.GetDirectoryName(Backup))
        File.WriteAllBytes(Backup, OldBuild)

        ' The working directory is Folder so that the updater's relative file names land there.
        ' Standard output is redirected so that a test can read what the started PriroLio prints.
        Dim info As New ProcessStartInfo("mono", "AlmeRio.exe") With {.WorkingDirectory = Folder, .UseShellExecute = False, .RedirectStandardOutput = True}
        ' MONO_IOMAP=all makes Mono ignore case and accept backslashes in file paths.
        info.EnvironmentVariables("MONO_IOMAP") = "all"
        Updater = Process.Start(info)
    End Sub

    ''' <summary>
    ''' Checks the condition every 200 ms until it holds, and returns False once the deadline has
    ''' passed. For example, 30 seconds gives about 150 checks.
    ''' </summary>
    Private Shared Function Within(seconds As Integer, condition As Func(Of Boolean)) As Boolean
        Dim deadline = Date.Now.AddSeconds(seconds)
        Do Until condition()
            If Date.Now > deadline Then Return False
            Thread.Sleep(200)
        Loop
        Return True
    End Function

    <Fact>
    Sub WithoutGoAheadQuitsAndDownloadsNothing()
        ' With control "1" and no go-ahead, the updater must exit without any request and leave
        ' all three files untouched.
        Start("1", "V9|a", StandIn)
        Assert.True(Updater.WaitForExit(30000))
        Assert.Equal(0, Requests)
        Assert.Equal("1", File.ReadAllText(Path.Combine(Folder, "UpdateControl.txt")))
        Assert.Equal(OldBuild, File.ReadAllBytes(MainProgram))
        Assert.Equal(OldBuild, File.ReadAllBytes(Backup))
    End Sub

    <Fact>
    Sub ReleaseNotesFillTheHeadAndOneButtonEach()
        ' Holding the download keeps the form on screen while its windows are read.
        Answer.Reset()
        Start("G", "V9|a|b", StandIn)
        ' Mono names each control's X window after its text; hidden controls have none yet.
        Dim windows = ""
        Assert.True(Within(30, Function()
                                   Dim xwininfo = Process.Start(New ProcessStartInfo("xwininfo", "-root -tree") With {.UseShellExecute = False, .RedirectStandardOutput = True})
                                   windows = xwininfo.StandardOutput.ReadToEnd()
                                   ' "b" is the last note, so the wait ends only once every note
                                   ' has been shown.
                                   Return windows.Contains("""b""")
                               End Function))
        Assert.Equal(2, Text.RegularExpressions.Regex.Matches(windows, """V9""").Count)
        Assert.Contains("""a""", windows)
        Assert.DoesNotContain("BunifuFlatButton4", windows)
    End Sub

    <Fact>
    Sub DownloadsTheUpdateStartsItAndCloses()
        Start("G", "V9|a", StandIn)
        Assert.True(Updater.WaitForExit(30000))
        ' A successful run replaces the main program with the served bytes, deletes the backup and
        ' writes "1" back to the control file.
        Assert.Equal(StandIn, File.ReadAllBytes(MainProgram))
        Assert.False(File.Exists(Backup))
        Assert.Equal("1", File.ReadAllText(Path.Combine(Folder, "UpdateControl.txt")))
        Assert.Contains("PriroLio started", Updater.StandardOutput.ReadToEnd())
    End Sub

    <Fact>
    Sub ProgressRingStopsAtOneHundred()
        ' Runs the form inside the test process and not under Mono, so its progress ring can be
        ' read directly.
        Using form As New AlmeRio.CTUpdate()
            Dim ring = CType(form.Controls.Find("CircleProgressbar1", True)(0), Bunifu.Framework.UI.BunifuCircleProgressbar)
            ' 150 goes above the ring's maximum and must be held at 100.
            form.SetProgressValue(150)
            Assert.Equal(100, ring.Value)
            form.SetProgressValue(42)
            Assert.Equal(42, ring.Value)
        End Using
    End Sub

    <Fact>
    Sub FailedDownloadRestoresTheBackup()
        ' With served set to Nothing, every request gets a 404. The updater must then delete the
        ' backup and put the old build back as the main program.
        Start("G", "V9|a", Nothing)
        Assert.True(Within(30, Function() Not File.Exists(Backup)))
        Assert.Equal(OldBuild, File.ReadAllBytes(MainProgram))
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' The updater is killed first because a running updater would still be using files in
        ' Folder when it is deleted.
        If Updater IsNot Nothing AndAlso Not Updater.HasExited Then Updater.Kill()
        Answer.Set()
        Server.Close()
        Directory.Delete(Folder, True)
    End Sub
End Class
