''' <summary>
''' The main form. A right user name and password hides it (frmQuickLaunch still reads
''' txtUserName) and opens frmMain; a wrong pair is refused and the form stays.
''' </summary>
Public Class frmLogin
    Dim conn As New SqlConnection(My.Settings.BravaZaConnectionString)

    Private Sub btnLogin_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLogin.Click
        Try
            Dim da As New SqlDataAdapter("Select * from UserAccount Where UserName=@UserName and Password=@Password", conn)
            da.SelectCommand.Parameters.AddWithValue("@UserName", txtUserName.Text)
            da.SelectCommand.Parameters.AddWithValue("@Password", txtPassword.Text)
            Dim dt As New DataTable
            da.Fill(dt)
            If dt.Rows.Count = 0 Then
                MsgBox("Invalid User Name Or Password!", MsgBoxStyle.Critical, "Login Failed")
                Exit Sub
            End If
            frmMain.txtName.Text = dt.Rows(0).Item("FirstName") & " " & dt.Rows(0).Item("LastName")
            Me.Hide()
            frmMain.Show()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub
End Class
