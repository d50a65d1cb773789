Imports System.Data
Imports System.Data.SQLClient

''' <summary>
''' Edits the user that frmUserAccount hands over on a double-click; the user name is the key and
''' stays as it is.
''' </summary>
Public Class frmUserEdit

    ''' <summary>
    ''' One connection for the life of the dialog, opened on save whenever it is closed.
    ''' </summary>
    Private conn As New SQLConnection(My.Settings.BravaZaConnectionString)
    Dim str As String
    ''' <summary>
    ''' Shared with textfieldsValidations, which resets it to True on each call, so a result from an
    ''' earlier failed check doesn't carry over.
    ''' </summary>
    Dim Flag As Boolean

    ' The same checks as frmUserAdd: True when a field is empty.
    Private Function textfieldsValidations() As Boolean

        Flag = True
        ' Every field is checked and none short-circuits, so all empty ones turn silver together.
        ' Filled ones go back to white, which clears a highlight left by an earlier attempt.
        If txtFirstName.Text = "" Then
            txtFirstName.BackColor = Color.Silver
            Flag = False
        Else
            txtFirstName.BackColor = Color.White
        End If

        If txtLastName.Text = "" Then
            txtLastName.BackColor = Color.Silver
            Flag = False
        Else
            txtLastName.BackColor = Color.White
        End If

        If txtUserName.Text = "" Then
            txtUserName.BackColor = Color.Silver
            Flag = False
        Else
            txtUserName.BackColor = Color.White
        End If

        If txtPassword.Text = "" Then
            txtPassword.BackColor = Color.Silver
            Flag = False
        Else
            txtPassword.BackColor = Color.White
        End If

        ' In the save path this is reached only after both passwords matched, so an empty confirm
        ' box here means the password box is empty too.
        If txtConfirmPassword.Text = "" Then
            txtConfirmPassword.BackColor = Color.Silver
            Flag = False
        Else
            txtConfirmPassword.BackColor = Color.White
        End If

        ' The combo's Text is tested, so any non-empty text passes, whether or not it is one of
        ' the list's items.
        If cboDesignation.Text = "" Then
            cboDesignation.BackColor = Color.Silver
            Flag = False
        Else
            cboDesignation.BackColor = Color.White
        End If

        If Flag = False Then
            MsgBox("Error! Please Fill-in The Highlighted Textfields! They Are Compulsory!", MsgBoxStyle.Critical, "Please Fill Highlighted Textfields")
            ' True means the check failed; the caller saves only on False.
            Return True
        Else
            Return False
        End If

    End Function

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        If MsgBox("Are You Sure To Close " & Me.Text & " ?", vbQuestion + vbYesNo) = MsgBoxResult.Yes Then
            Me.Close()
        End If
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Try
            ' This test runs before the emptiness checks. Two empty boxes are equal and pass here,
            ' and are then caught and highlighted by the validation.
            If txtPassword.Text <> txtConfirmPassword.Text Then
                MsgBox("Error! The Passwords You Provided Do Not Match", MsgBoxStyle.Critical, "Password Mismatch!")
                Exit Sub
            End If

            If textfieldsValidations() = False Then

                If MsgBox("Are You Sure To Update The Record", vbYesNo + vbQuestion) = MsgBoxResult.Yes Then

                    If conn.State = ConnectionState.Closed Then
                        conn.Open()
                    End If
                    ' Every column except UserName is set, and UserName picks the row. A user name
                    ' changed in its box would therefore update another account's row, or none.
                    str = "Update UserAccount Set FirstName=@FirstName,LastName=@LastName,Designation=@Designation,Password=@Password where UserName=@UserName"
                    Dim cmd As New SqlClient.SqlCommand(str, conn)
                    cmd.Parameters.AddWithValue("@FirstName", txtFirstName.Text)
                    cmd.Parameters.AddWithValue("@LastName", txtLastName.Text)
                    cmd.Parameters.AddWithValue("@Designation", cboDesignation.Text)
                    cmd.Parameters.AddWithValue("@Password", txtPassword.Text)
                    cmd.Parameters.AddWithValue("@UserName", txtUserName.Text)
                    cmd.ExecuteNonQuery()
                    MsgBox("Record Updated Successfully", MsgBoxStyle.Information)
                    ' Refills frmUserAccount's grid through its default instance so the edit shows
                    ' there after this dialog closes.
                    frmUserAccount.UserAccountTableAdapter.Fill(frmUserAccount.BravaZaDataSet.UserAccount)
                    ' The connection is closed only on this path; after a failure it may still be
                    ' open, which the state check before opening allows for.
                    conn.Close()
                    Me.Close()
                Else
                    ' Answering No keeps the dialog open with everything as typed.
                    MsgBox("No Modifications Have Taken Place!", MsgBoxStyle.Information, "No Modifications!")
                End If
            End If

        Catch ex As Exception

            ' Errors from opening, the update or the refill are reported here, and the dialog
            ' stays open for another try.
            MsgBox(ex.Message)

        End Try
    End Sub
End Class
