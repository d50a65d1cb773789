''' <summary>
''' Copies a database's data file and log file between the application folder and the folder named
''' in the BackupFolder setting: the backup handler copies them out, and the restore handler copies
''' them back. Both handlers catch any exception and show its message in a critical message box
''' instead of letting it propagate.
''' </summary>
Public Class Form1
    Private Sub btnBackup_Click(sender As Object, e As EventArgs) Handles btnBackup.Click
        Try
            ' CreateDirectory does nothing when the folder already exists, so the copies below
            ' have a destination either way.
            IO.Directory.CreateDirectory(My.Settings.BackupFolder)
            Dim p As String = My.Application.Info.DirectoryPath
            ' The data file is copied before the log file, so if the log copy throws, the data
            ' copy has already been made.
            FileCopy(IO.Path.Combine(p, "BravaZa.mdf"), IO.Path.Combine(My.Settings.BackupFolder, "BravaZa_Backup.mdf"))
            FileCopy(IO.Path.Combine(p, "BravaZa_log.ldf"), IO.Path.Combine(My.Settings.BackupFolder, "BravaZa_log_Backup.ldf"))
            ' After this message, End stops the whole application at once.
            MsgBox("Backup Successfully Created", MsgBoxStyle.Information)
            End
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub btnRestore_Click(sender As Object, e As EventArgs) Handles btnRestore.Click
        Try
            Dim p As String = My.Application.Info.DirectoryPath
            ' Button2 makes Cancel the default button, so pressing Enter does not start a restore.
            If MessageBox.Show("Restoring the database will erase any changes you have made since you last backup." & vbCr & vbCr & " Are you sure you want to do this?", "Confirm Restore", MessageBoxButtons.OKCancel _
                                , MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.OK Then
                FileCopy(IO.Path.Combine(My.Settings.BackupFolder, "BravaZa_Backup.mdf"), IO.Path.Combine(p, "BravaZa.mdf"))
                FileCopy(IO.Path.Combine(My.Settings.BackupFolder, "BravaZa_log_Backup.ldf"), IO.Path.Combine(p, "BravaZa_log.ldf"))
                MsgBox("Database Restoration Successfully Completed.. The Applicatuion Will Now Restart", MsgBoxStyle.Information)
                ' Restart relaunches the application so that it works with the restored files.
                Application.Restart()
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub
End Class
