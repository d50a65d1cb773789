Imports System.Data
Imports System.Data.SQLClient

Public Class frmUserAdd

    ''' <summary>
    ''' Single connection shared by every handler; each one opens it only when it is closed, and it
    ''' is closed after a save and when the form closes.
    ''' </summary>
    Private conn As New SQLConnection(My.Settings.BravaZaConnectionString)
    ''' <summary>
    ''' Holds the SQL text of whichever query is being built.
    ''' </summary>
    Dim str As String
    ''' <summary>
    ''' Set by textfieldsValidations; False once any required field is found empty.
    ''' </summary>
    Dim Flag As Boolean
    ''' <summary>
    ''' Blanks each TextBox and ComboBox in the form's own Controls collection; controls inside
    ''' containers are not visited, and On Error Resume Next moves past any control that fails.
    ''' </summary>
    Sub clearAllFields()
        On Error Resume Next
        Dim ctl As Object
        For Each ctl In Controls
            If TypeOf ctl Is TextBox Or TypeOf ctl Is ComboBox Then
                ctl.Text = ""
            End If
        Next
    End Sub

    ''' <summary>
    ''' Returns True when at least one required field is empty, after showing the warning, and False
    ''' when all are filled, so callers go ahead only on False.
    ''' </summary>
    Private Function textfieldsValidations() As Boolean

        Flag = True
        ' Each empty field is shaded silver, and each filled one is reset to white so a highlight
        ' from an earlier failed attempt clears.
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

        If txtConfirmPassword.Text = "" Then
            txtConfirmPassword.BackColor = Color.Silver
            Flag = False
        Else
            txtConfirmPassword.BackColor = Color.White
        End If

        If cboDesignation.Text = "" Then
            cboDesignation.BackColor = Color.Silver
            Flag = False
        Else
            cboDesignation.BackColor = Color.White
        End If

        ' Example: only the password box is empty, so Flag is False, the message shows, True is
        ' returned and the save stops.
        If Flag = False Then
            MsgBox("Error! Please Fill-in The Highlighted Textfields! They Are Compulsory!", MsgBoxStyle.Critical, "Please Fill Highlighted Textfields")
            Return True
        Else
            Return False
        End If

    End Function

    Private Sub frmUserAdd_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Save stays off until a user name lookup finds no matching row.
        btnSave.Enabled = False
    End Sub

    Private Sub frmUserAdd_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        conn.Close()
    End Sub

    Private Sub btnSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelect.Click

        Try
            ' Unlike the TextChanged handler, this button refuses to look up an empty name.
            If txtUserName.Text = "" Then
                MsgBox("Please Enter User Name", MsgBoxStyle.Critical, "Telvonex Pharmacy Manager")
                Exit Sub
            End If

            If conn.State = ConnectionState.Closed Then
                conn.Open()
            End If
            str = "select * from UserAccount where UserName=@UserName"
            Dim da = New SQLDataAdapter(str, conn)
            ' The name is passed as a parameter rather than spliced into the SQL text.
            da.SelectCommand.Parameters.AddWithValue("@UserName", txtUserName.Text)
            Dim dt As DataTable = New DataTable()
            da.Fill(dt)

            ' Zero rows means the name is unused, which is the only case that enables Save.
            If dt.Rows.Count = 0 Then
                lblError.Text = "" & txtUserName.Text & " is Available.."
                lblError.ForeColor = Color.Blue
                btnSave.Enabled = True
            Else
                lblError.Text = "" & txtUserName.Text & " is Not Available.. Please Try Another"
                lblError.ForeColor = Color.Red
                btnSave.Enabled = False

            End If

        Catch ex As Exception

            MsgBox(ex.Message)

        End Try

    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        If MsgBox("Are You Sure To Close " & Me.Text & " ?", vbQuestion + vbYesNo) = MsgBoxResult.Yes Then
            Me.Close()
        End If
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Try
            ' Runs before the empty-field check, so two blank password boxes pass here and are
            ' caught by textfieldsValidations instead.
            If txtPassword.Text <> txtConfirmPassword.Text Then
                MsgBox("Error! The Passwords You Provided Do Not Match", MsgBoxStyle.Critical, "Password Mismatch!")
                Exit Sub
            End If

            If textfieldsValidations() = False Then

                If MsgBox("Are You Sure To Save The Record", vbYesNo + vbQuestion) = MsgBoxResult.Yes Then

                    If conn.State = ConnectionState.Closed Then
                        conn.Open()
                    End If
                    ' Values are positional, so they must follow the column order of UserAccount:
                    ' user name, first name, last name, designation, password.
                    str = "Insert Into UserAccount values (@UserName,@FirstName,@LastName,@Designation,@Password)"
                    Dim cmd As SqlClient.SqlCommand
                    cmd = New SqlClient.SqlCommand(str, conn)
                    cmd.Parameters.AddWithValue("@UserName", txtUserName.Text)
                    cmd.Parameters.AddWithValue("@FirstName", txtFirstName.Text)
                    cmd.Parameters.AddWithValue("@LastName", txtLastName.Text)
                    cmd.Parameters.AddWithValue("@Designation", cboDesignation.Text)
                    cmd.Parameters.AddWithValue("@Password", txtPassword.Text)
                    cmd.ExecuteNonQuery()
                    MsgBox("Records Added Successfully", MsgBoxStyle.Information)
                    ' Reloads the account list on the frmUserAccount form so the new row shows
                    ' there.
                    frmUserAccount.UserAccountTableAdapter.Fill(frmUserAccount.BravaZaDataSet.UserAccount)
                    conn.Close()
                    ' Clearing the user name fires txtUserName_TextChanged, which reopens the
                    ' connection closed just above and looks up an empty name.
                    clearAllFields()
                    lblError.Text = ""
                    Me.Close()
                Else
                    MsgBox("No Modifications Have Taken Place!", MsgBoxStyle.Information, "No Modifications!")
                    ' Also fires the TextChanged lookup with an empty name; if no row matches it,
                    ' the label reads as available and Save is enabled again.
                    clearAllFields()

                End If
            End If

        Catch ex As Exception

            MsgBox(ex.Message)

        End Try
    End Sub

    ''' <summary>
    ''' Repeats the btnSelect lookup on every edit, so the label and the Save button follow the
    ''' current text as it is typed; each keystroke is one database query.
    ''' </summary>
    Private Sub txtUserName_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtUserName.TextChanged

        Try

            If conn.State = ConnectionState.Closed Then
                conn.Open()
            End If
            str = "select * from UserAccount where UserName=@UserName"
            Dim da = New SQLDataAdapter(str, conn)
            da.SelectCommand.Parameters.AddWithValue("@UserName", txtUserName.Text)
            Dim dt As DataTable = New DataTable()
            da.Fill(dt)

            If dt.Rows.Count = 0 Then
                lblError.Text = "" & txtUserName.Text & " is Available.."
                lblError.ForeColor = Color.Blue
                btnSave.Enabled = True

            Else
                lblError.Text = "" & txtUserName.Text & " is Not Available.. Please Try Another"
                lblError.ForeColor = Color.Red
                btnSave.Enabled = False

            End If

        Catch ex As Exception

            ' A failed query only shows its message; the label and the Save button keep their
            ' previous state.
            MsgBox(ex.Message)

        End Try
    End Sub
End Class
