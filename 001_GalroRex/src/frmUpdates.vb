''' <summary>When the last update check ran, and a check now through frmMain's updater.</summary>
Public Class frmUpdates

    Private Sub btnCheckNow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCheckNow.Click
        If Not frmMain.AutomaticUpdater1.ForceCheckForUpdate() Then
            MsgBox("No Update Available. You Have The Latest Version.", MsgBoxStyle.Information)
        End If
        lblCheckForUpdates.Text = frmMain.AutomaticUpdater1.LastCheckDate
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
End Class
