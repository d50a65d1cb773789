''' <summary>
''' Backup ends in End and Restore in Application.Restart, so each test runs the tool as its own
''' process in a program folder of its own, on the test's X display, and works its window and
''' message boxes with xdotool.
''' </summary>
Public Class BackupRestoreTests
    Implements IDisposable

    ''' <summary>
    ''' Each test gets its own folder under the temp path, holding the copied program and the backup
    ''' target; Dispose deletes it.
    ''' </summary>
    Private ReadOnly Work As String = Path.Combine(Path.GetTempPath(), "backup-test-" & Guid.NewGuid().ToString("N"))
    Private ReadOnly ProgramFolder As String = Path.Combine(Work, "program")
    Private ReadOnly BackupFolder As String = Path.Combine(Work, "backup")
    ''' <summary>
    ''' Dispose kills every mono process started at or after this moment. That also reaches the
    ''' process a Restore starts, whose id Tool does not hold.
    ''' </summary>
    Private ReadOnly Started As Date = Now
    Private Tool As Process

    Public Sub New()
        Dim built = Path.GetDirectoryName(New Uri(GetType(BackupRestoreTests).Assembly.CodeBase).LocalPath)
        ' This is the tool's build output, found five folders above the test assembly.
        Dim source = Path.GetFullPath(Path.Combine(built, "..", "..", "..", "..", "..", "001_GalroRex", "src", "bin", "Debug"))
        Directory.CreateDirectory(ProgramFolder)
        For Each f In Directory.GetFiles(source)
            ' Only the tool's own files and the DLLs are copied, so the program folder holds no
            ' database until WriteDatabase puts one there.
            If f.Contains("TorteNor") OrElse f.EndsWith(".dll") Then File.Copy(f, Path.Combine(ProgramFolder, Path.GetFileName(f)))
        Next
        Dim config = Path.Combine(ProgramFolder, "TorteNor Inventory Backup.exe.config")
        ' This points the tool's backup folder at this test's folder. If the config no longer
        ' holds that exact text, backups go elsewhere and the file checks fail.
        File.WriteAllText(config, File.ReadAllText(config).Replace("D:\TorteNor Inventory Backup", BackupFolder))
    End Sub

    Private Sub StartTool()
        Tool = Process.Start(New ProcessStartInfo("mono", """" & Path.Combine(ProgramFolder, "TorteNor Inventory Backup.exe") & """") With {.UseShellExecute = False, .WorkingDirectory = ProgramFolder})
        WaitForWindow("Backup And Restore")
        Threading.Thread.Sleep(1000)
    End Sub

    Private Shared Function XDo(args As String) As String
        Dim p = Process.Start(New ProcessStartInfo("xdotool", args) With {.UseShellExecute = False, .RedirectStandardOutput = True})
        Dim output = p.StandardOutput.ReadToEnd()
        p.WaitForExit()
        Return output.Trim()
    End Function

    ''' <summary>Waits for a window whose title matches, and returns its id.</summary>
    Private Function WaitForWindow(title As String) As String
        For i = 1 To 100
            ' xdotool prints one window id per line and the last one is taken; searching by
            ' Tool.Id limits the search to the process started last.
            Dim id = XDo("search --onlyvisible --pid " & Tool.Id & " --name """ & title & """").Split(ControlChars.Lf).LastOrDefault()
            If Not String.IsNullOrEmpty(id) Then Return id
            Threading.Thread.Sleep(200)
        Next
        Throw New TimeoutException("no window " & title)
    End Function

    ''' <summary>
    ''' x and y are relative to the window. The tests expect Backup at 177,117 and Restore at
    ''' 177,214, so moving those buttons breaks them.
    ''' </summary>
    Private Sub ClickButton(formId As String, x As Integer, y As Integer)
        XDo("windowraise " & formId)
        XDo("mousemove --sync --window " & formId & " " & x & " " & y & " click 1")
    End Sub

    ''' <summary>Presses the keys in the window until that window is gone.</summary>
    Private Sub PressIn(title As String, keys As String)
        Dim id = WaitForWindow(title)
        ' It makes up to ten tries, since keys sent before the box takes focus are lost. After the
        ' last try it returns quietly and leaves the assertions to report the failure.
        For i = 1 To 10
            Threading.Thread.Sleep(300)
            XDo("windowfocus --sync " & id)
            XDo("key " & keys)
            Threading.Thread.Sleep(500)
            If Tool.HasExited OrElse Not XDo("search --onlyvisible --pid " & Tool.Id & " --name """ & title & """").Contains(id) Then Return
        Next
    End Sub

    Private Sub WriteDatabase(data As String, log As String)
        ' Plain text is enough, because the checks only compare the bytes the tool copies back and
        ' forth.
        File.WriteAllText(Path.Combine(ProgramFolder, "BravaZa.mdf"), data)
        File.WriteAllText(Path.Combine(ProgramFolder, "BravaZa_log.ldf"), log)
    End Sub

    Private Sub Backup()
        StartTool()
        ClickButton(WaitForWindow("Backup And Restore"), 177, 117)
    End Sub

    <Fact>
    Public Sub BackupCopiesBothFilesByteForByte()
        WriteDatabase("data one", "log one")
        Backup()
        PressIn("TorteNor", "Return")
        ' Answering the backup's message box ends the tool, so an exit within ten seconds shows
        ' the backup finished.
        Assert.True(Tool.WaitForExit(10000))
        Assert.Equal("data one", File.ReadAllText(Path.Combine(BackupFolder, "BravaZa_Backup.mdf")))
        Assert.Equal("log one", File.ReadAllText(Path.Combine(BackupFolder, "BravaZa_log_Backup.ldf")))
    End Sub

    <Fact>
    Public Sub BackupWithoutDatabaseShowsTheErrorAndCopiesNothing()
        Backup()
        PressIn("TorteNor", "Return")
        Threading.Thread.Sleep(1000)
        ' With no database to copy, the box that was shown is an error, and the tool keeps
        ' running.
        Assert.False(Tool.HasExited)
        Assert.Empty(Directory.GetFiles(BackupFolder))
    End Sub

    <Fact>
    Public Sub RestoreAnsweredOkPutsTheBackupBack()
        WriteDatabase("data one", "log one")
        Backup()
        PressIn("TorteNor", "Return")
        Tool.WaitForExit(10000)
        WriteDatabase("data two", "log two")
        StartTool()
        ClickButton(WaitForWindow("Backup And Restore"), 177, 214)
        ' shift+Tab moves focus from the focused button to OK before Return. The cancel test sends
        ' Return alone, so the dialog is expected to open with focus on Cancel.
        PressIn("Confirm Restore", "shift+Tab Return")
        PressIn("TorteNor", "Return")
        Assert.Equal("data one", File.ReadAllText(Path.Combine(ProgramFolder, "BravaZa.mdf")))
        Assert.Equal("log one", File.ReadAllText(Path.Combine(ProgramFolder, "BravaZa_log.ldf")))
    End Sub

    <Fact>
    Public Sub RestoreAnsweredCancelChangesNothing()
        WriteDatabase("data one", "log one")
        Backup()
        PressIn("TorteNor", "Return")
        Tool.WaitForExit(10000)
        WriteDatabase("data two", "log two")
        StartTool()
        ClickButton(WaitForWindow("Backup And Restore"), 177, 214)
        PressIn("Confirm Restore", "Return")
        ' The pause gives a restore time to write, were it wrongly started, before the files are
        ' compared.
        Threading.Thread.Sleep(1000)
        Assert.Equal("data two", File.ReadAllText(Path.Combine(ProgramFolder, "BravaZa.mdf")))
        Assert.Equal("log two", File.ReadAllText(Path.Combine(ProgramFolder, "BravaZa_log.ldf")))
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' A Restore restarts the tool as a new process.
        For Each p In Process.GetProcessesByName("mono").Where(Function(m) m.Id <> Process.GetCurrentProcess().Id)
            Try
                ' Kill or StartTime can fail for a process that ended after the listing; the empty
                ' Catch skips those.
                If p.StartTime >= Started Then p.Kill()
            Catch
            End Try
        Next
        ' The folder is deleted only after the processes are gone, so no running tool is still
        ' using it.
        Directory.Delete(Work, True)
    End Sub
End Class
