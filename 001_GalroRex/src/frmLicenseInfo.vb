''' <summary>
''' The licence state and serial key, as frmQuickLaunch shows them; Button1 activates or
''' cancels the registration as frmQuickLaunch.Button1 does.
''' </summary>
Public Class frmLicenseInfo

    Private Sub frmLicenseInfo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If SL.isRegistered Then
            Label1.Text = "Software registered." & vbCrLf & "Your Serial Key is:  " & SL.SerialKey
            Button1.Text = "Cancel Registration"
        Else
            Label1.Text = "Software Not Activated."
            Button1.Text = "Activate Now"
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If Button1.Text = "Activate Now" Then
            frmActivate.ShowDialog()
        ElseIf SL.CancelRegistration Then
            Label1.Text = "Software not Activated."
            Button1.Text = "Activate Now"
        End If
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
End Class
