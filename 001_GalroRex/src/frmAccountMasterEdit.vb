' Updates one AccountMaster row. On save, the handler fills an empty description, opens the form's
' connection if it is closed, and asks for confirmation. It then runs a parameterized update keyed
' by account number. On success it refills frmAccountMaster's dataset and closes the form.
Imports System.Data.SqlClient
Public Class frmAccountMasterEdit
    ''' <summary>
    ''' Opened lazily on save and never closed here, so it stays open for the form's lifetime.
    ''' </summary>
    Dim conn As New SqlConnection(My.Settings.BravaZaConnectionString)
    Dim str As String

    Private Sub frmAccountMasterEdit_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Try
            ' An empty description is saved as "--" instead of an empty string.
            If txtDescription.Text = "" Then
                txtDescription.Text = "--"
            End If
            If conn.State = ConnectionState.Closed Then
                conn.Open()
            End If
            If MsgBox("Are You Sure To Update Record ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                str = "Update AccountMaster Set AccountName=@AccountName,Description=@Description where AccountNo=@AccountNo"
                Dim cmd As New SqlCommand(str, conn)
                cmd.Parameters.AddWithValue("@AccountName", txtAccountName.Text)
                cmd.Parameters.AddWithValue("@Description", txtDescription.Text)
                cmd.Parameters.AddWithValue("@AccountNo", txtAccountNo.Text)
                ' If no row has this AccountNo, nothing changes, yet success is still reported.
                cmd.ExecuteNonQuery()
                MsgBox("Record Updated Successfully!", MsgBoxStyle.Information)
                My.Forms.frmAccountMaster.AccountMasterTableAdapter.Fill(My.Forms.frmAccountMaster.BravaZaDataSet.AccountMaster)
                Me.Close()
            Else
                MsgBox("Update Process Cancelled by User!", MsgBoxStyle.Exclamation)
            End If
        Catch ex As Exception
            ' Any failure, including opening the connection, is shown and the form stays open.
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        If MsgBox("Are You Sure To Close This Interface ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            Me.Close()
        End If
    End Sub
End Class
