' Closes this form only after a Yes answer to a prompt that opens with the full name from
' frmQuickLaunch.
Imports GalroRex.Module1
Public Class frmVendorsPaymentEdit

    Private Sub btnClose_Click(sender As System.Object, e As System.EventArgs) Handles btnClose.Click

        ' Answering No leaves the form open.
        If MsgBox("" & frmQuickLaunch.lblFullName.Text & ", Are You Sure To Close " & Me.Text & " ?", vbQuestion + vbYesNo) = vbYes Then
            Me.Close()
        Else : Exit Sub
        End If
    End Sub


End Class
