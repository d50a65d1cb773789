''' <summary>
''' Shows one AccountRegister voucher as frmAccounts copies it from the grid; nothing here is saved.
''' </summary>
Public Class frmAccountsDetails

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        If MsgBox("Are You Sure To Close This Interface ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            Me.Close()
        End If
    End Sub
End Class
