''' <summary>
''' Runs an updater window driven by a shared status text file. On load, the status must read "G" or
''' the process ends. Otherwise a BackgroundWorker downloads the executable over the current copy
''' while a timer polls its growing size for a circular progress bar and reads release notes into up
''' to ten buttons. When the status file reads "1", the timer launches the executable and closes the
''' form. After a download error, CheckUpdating restores the backup copy before launching.
''' </summary>
Public Class CTUpdate
    Private notes() As String
    ''' <summary>
    ''' Getbyte is the expected size used as the progress denominator; Nowbyte is the current size
    ''' of the file being downloaded.
    ''' </summary>
    Dim Getbyte As Long = 0, Nowbyte As Long = 0, CheckStatus As String = Application.StartupPath & "\UpdateControl.txt"
    Dim Dir As String = Application.StartupPath
    Private Sub CTUpdate_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The status file is the only gate: any content other than "G" ends the whole application
        ' at once.
        Select Case My.Computer.FileSystem.ReadAllText(CheckStatus)
            Case Is <> "G"
                End
            Case Else
                ' The backup copy's length serves as the expected size, on the assumption that the
                ' new build is similar in size; without a backup, 4000 bytes is used.
                Getbyte = If(My.Computer.FileSystem.FileExists(Dir & "\CTBackup\PriroLio.exe"), FileLen(Dir & "\CTBackup\PriroLio.exe"), 4000)

                BackgroundWorker1.RunWorkerAsync()
                CircleProgressbar1.animated = True
                Timer1.Start()
        End Select

    End Sub
    Private Sub CTUpdate_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown
        On Error Resume Next
        Dim fn As Int16

        fn = FreeFile()
        FileOpen(fn, Dir & "\PriroLioVersion.txt", OpenMode.Input, OpenAccess.Read, OpenShare.Shared)
        Do While Not EOF(fn)
            notes = Split(LineInput(fn), "|")
            ' Only the first line read fills the header, because the text is then no longer "V";
            ' later lines only replace notes.
            If Button_head.Text = "V" Then
                Button_head.Text = notes(0)
            End If
        Loop

        FileClose(fn)

        ' notes holds the fields of the last line read; fields past the tenth have no button and
        ' are ignored.
        For index = 0 To notes.Length - 1
            Select Case index
                Case 0
                    Button_01.Text = notes(index)
                    BunifuTransition1.ShowSync(Button_01)

                Case 1
                    Button_02.Text = notes(index)
                    BunifuTransition1.ShowSync(Button_02)
                Case 2
                    Button_03.Text = notes(index)
                    BunifuTransition1.ShowSync(Button_03)
                Case 3
                    Button_04.Text = notes(index)
                    BunifuTransition1.ShowSync(Button_04)
                Case 4
                    Button_05.Text = notes(index)
                    BunifuTransition1.ShowSync(Button_05)
                Case 5
                    Button_06.Text = notes(index)
                    BunifuTransition1.ShowSync(Button_06)
                Case 6
                    Button_07.Text = notes(index)
                    BunifuTransition1.ShowSync(Button_07)
                Case 7
                    Button_08.Text = notes(index)
                    BunifuTransition1.ShowSync(Button_08)
                Case 8
                    Button_09.Text = notes(index)
                    BunifuTransition1.ShowSync(Button_09)
                Case 9
                    Button_10.Text = notes(index)
                    BunifuTransition1.ShowSync(Button_10)
            End Select

        Next


    End Sub
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        On Error Resume Next

        ' Errors here, such as the file not yet existing, are skipped so the timer keeps ticking.
        Nowbyte = FileLen(Dir & "\PriroLio.exe")
        ' For example, 2,000,000 bytes written against a 4,000,000-byte backup gives 50.
        Call SetProgressValue(Format(Nowbyte / Getbyte * 100, 0))

        ' The worker, or its completion handler, writes "1" to signal that this form should launch
        ' the program and close.
        Select Case My.Computer.FileSystem.ReadAllText(CheckStatus)
            Case "1"
                Timer1.Stop()
                Process.Start(Dir & "\PriroLio.exe")
                Close()
        End Select
    End Sub

    Public Sub SetProgressValue(ByVal iValue As Long)
        ' The 4000-byte fallback can push the ratio far past 100, so values above 100 are clamped.
        Select Case iValue > 100
            Case True
                CircleProgressbar1.Value = 100
            Case False
                If CircleProgressbar1.Value <> iValue Then
                    CircleProgressbar1.Value = iValue
                End If
        End Select
    End Sub
    Private Sub BackgroundWorker1_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork

        Try
            ' The gate is checked again because the status file may have changed since the form
            ' loaded.
            Select Case My.Computer.FileSystem.ReadAllText(CheckStatus)
                Case Is <> "G"
                    End
                Case Else

            End Select
            Using DOWNLOAD As New System.Net.WebClient
                DOWNLOAD.DownloadFile(ConfigurationManager.AppSettings("UpdateAddress"), Dir & "\PriroLio.exe")
            End Using
            ' The backup is removed only after the download succeeds, which tells CheckUpdating
            ' that no rollback is needed.
            If My.Computer.FileSystem.FileExists(Dir & "\CTBackup\PriroLio.exe") Then
                Kill(Dir & "\CTBackup\PriroLio.exe")
            End If
            My.Computer.FileSystem.WriteAllText(CheckStatus, "1", False)
        Catch ex As Exception
            ' DoWork runs off the UI thread, so the timer and CheckUpdating are marshalled to the
            ' form with Invoke.
            Invoke(New MethodInvoker(AddressOf Timer1.Stop))
            My.Computer.FileSystem.WriteAllText(CheckStatus, "1", False)
            Invoke(New MethodInvoker(AddressOf CheckUpdating))
        End Try
    End Sub


    Private Sub BackgroundWorker1_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        ' Setting "1" on completion lets the next timer tick launch the program and close the
        ' form.
        My.Computer.FileSystem.WriteAllText(CheckStatus, "1", False)
    End Sub
    Sub CheckUpdating()
        Try
            Select Case My.Computer.FileSystem.ReadAllText(CheckStatus)
                Case "1"
                    Timer1.Stop()
                    ' A backup that still exists means the download did not complete, so it is
                    ' moved back over the partial file, a failure message is shown, and the
                    ' restored program is started.
                    Select Case My.Computer.FileSystem.FileExists(Dir & "\CTBackup\PriroLio.exe")
                        Case False
                            Process.Start(Dir & "\PriroLio.exe")
                        Case True
                            If My.Computer.FileSystem.FileExists(Dir & "\PriroLio.exe") Then
                                Kill(Dir & "\PriroLio.exe")
                            End If
                            Dim exePath As String = Dir & "\PriroLio.exe"
                            Dim backupPath As String = Dir & "\CTBackup\PriroLio.exe"
                            MoveFile(backupPath, exePath)
                            MsgBox("更新失敗")
                            Process.Start(Dir & "\PriroLio.exe")
                    End Select
                    Me.Close()
            End Select
        Catch ex As Exception
            MsgBox(ex.Message)
            Me.Close()
        End Try
    End Sub
    ''' <summary>
    ''' MoveFileA from kernel32 renames the file and fails if the target already exists, which is
    ''' why the existing executable is deleted first.
    ''' </summary>
    Declare Function MoveFile Lib "kernel32" Alias "MoveFileA" (ByVal lpExistingFileName As String, ByVal lpNewFileName As String) As Long
End Class
