''' <summary>
''' Shows the customer reference on load and collects a serial key typed across four text boxes.
''' Focus moves forward when a box reaches five characters and back when a box empties, so typing
''' flows across the boxes. The joined key is submitted for registration. On success the license
''' info form's text is updated and the application restarts. On failure an error message is shown
''' and the form stays open.
''' </summary>
Public Class frmActivate

    Private Sub frmActivate_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        lblCustRef.Text = SL.Reference
    End Sub

    Private Sub btnRegister_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRegister.Click
        ' The four boxes are joined in order with no separator, so four five-character parts give
        ' one twenty-character key.
        Dim res As Boolean = SL.Register(Me.txtSK1.Text & Me.txtSK2.Text & Me.txtSK3.Text & Me.txtSK4.Text)
        If res Then
            MsgBox("Software successfully registered. Thank You!", MsgBoxStyle.Information + MsgBoxStyle.OkOnly)

            frmLicenseInfo.Label1.Text = "Software registered." & vbCrLf & "Your Serial Key is:  " & SL.SerialKey
            frmLicenseInfo.Button1.Text = "Cancel Registration"
            ' Application.Restart closes the running instance and starts a new one, which is why
            ' the success message and label updates come first.
            Application.Restart()


        Else
            MsgBox("There was an error registering your software" & vbCrLf & "Make sure you have quoted the correct reference to" & vbCrLf & "the program's vendor and obtained the correct Serial Key.", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly)
        End If
    End Sub

    Private Sub txtSK1_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtSK1.KeyUp, txtSK2.KeyUp, txtSK3.KeyUp, txtSK4.KeyUp
        Dim txt As TextBox = CType(sender, TextBox)
        ' KeyUp fires after the key has changed the text, and only a length of exactly five moves
        ' focus, so a longer paste stays in place.
        If txt.Text.Length = 5 Then
            Select Case True
                Case sender.Equals(Me.txtSK1)
                    e.Handled = True
                    Me.txtSK2.Focus()
                Case sender.Equals(Me.txtSK2)
                    e.Handled = True
                    Me.txtSK3.Focus()
                Case sender.Equals(Me.txtSK3)
                    e.Handled = True
                    Me.txtSK4.Focus()
                Case sender.Equals(Me.txtSK4)
                    e.Handled = True
                    Me.btnRegister.Focus()
            End Select
        ElseIf txt.Text.Length = 0 Then
            ' Only SK2 to SK4 step back, since there is no box before txtSK1.
            Select Case True
                Case sender.Equals(Me.txtSK4)
                    e.Handled = True
                    Me.txtSK3.Focus()
                Case sender.Equals(Me.txtSK3)
                    e.Handled = True
                    Me.txtSK2.Focus()
                Case sender.Equals(Me.txtSK2)
                    e.Handled = True
                    Me.txtSK1.Focus()
            End Select
        End If
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        ' ShowDialog is modal, so this handler waits until the purchase form closes.
        frmBuyNow.ShowDialog()
    End Sub
End Class
