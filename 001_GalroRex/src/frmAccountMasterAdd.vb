Imports System.Data
Imports System.Data.SqlClient
Public Class frmAccountMasterAdd
    ''' <summary>
    ''' Shared by every save attempt; btnSave_Click opens it and its Finally block closes it, so it
    ''' is never left open between clicks.
    ''' </summary>
    Dim conn As New SqlClient.SqlConnection(My.Settings.BravaZaConnectionString)
    Dim str As String
    Dim Flag As Boolean

    ''' <summary>
    ''' Blanks only TextBox and ComboBox controls placed directly on the form; controls inside
    ''' panels or group boxes are not reached, and On Error Resume Next skips any control whose Text
    ''' cannot be set.
    ''' </summary>
    Sub clearAllFields()
        'Clear All Field
        On Error Resume Next
        Dim control As Object
        For Each control In Me.Controls
            If TypeOf control Is TextBox Or TypeOf control Is ComboBox Then
                control.Text = ""
            End If
        Next
        'Clear All Field

    End Sub

    Private Sub frmAccountMasterAdd_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        If MsgBox("Are You Sure To Close This Interface ?", MsgBoxStyle.YesNo + MsgBoxStyle.Question) = MsgBoxResult.Yes Then
            Me.Close()
        End If
    End Sub

    Private Sub txtAccountName_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtAccountName.KeyPress
        ' Keys.Enter is 13, the carriage-return character code, so pressing Enter moves focus
        ' along the entry order: account number, then account name, then description.
        If Asc(e.KeyChar) = Keys.Enter Then
            txtDescription.Select()
        End If
    End Sub

    Private Sub txtAccountName_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtAccountName.TextChanged

    End Sub

    Private Sub txtAccountNo_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtAccountNo.KeyPress
        If Asc(e.KeyChar) = Keys.Enter Then
            txtAccountName.Select()
        End If
    End Sub

    Private Sub txtAccountNo_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtAccountNo.TextChanged

    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Try

            ' An empty description is stored as "--"; the text box keeps "--" even when the user
            ' later cancels the save.
            If txtDescription.Text = "" Then
                txtDescription.Text = "--"
            End If

            ' The connection is a form field that is closed again after each save attempt, so it is
            ' opened only when closed.
            If conn.State = ConnectionState.Closed Then
                ' The connection opens before the confirmation prompt, so a cancelled save still
                ' opens it and then closes it in Finally.
                conn.Open()
            End If


            If MsgBox("Are You Sure To Save Record ?", MsgBoxStyle.YesNo + MsgBoxStyle.Question) = MsgBoxResult.Yes Then
                ' Without a column list, the three values must match the table's column order:
                ' number, name, description.
                str = "Insert Into AccountMaster Values(@AccountNo,@AccountName,@Description)"
                Dim cmd As New SqlCommand(str, conn)
                cmd.Parameters.AddWithValue("@AccountNo", txtAccountNo.Text)
                cmd.Parameters.AddWithValue("@AccountName", txtAccountName.Text)
                cmd.Parameters.AddWithValue("@Description", txtDescription.Text)
                cmd.ExecuteNonQuery()
                MsgBox("Record Added Successfully!", MsgBoxStyle.Information)
                ' Refills the list form's dataset so the new row shows there.
                frmAccountMaster.AccountMasterTableAdapter.Fill(frmAccountMaster.BravaZaDataSet.AccountMaster)
                clearAllFields()
                Me.Close()
            Else
                MsgBox("Save Process Cancelled By User!", MsgBoxStyle.Exclamation)
            End If
        Catch ex As Exception
            ' On failure, such as a rejected insert, the form stays open with the typed values.
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        Finally
            conn.Close()
        End Try
    End Sub
End Class
