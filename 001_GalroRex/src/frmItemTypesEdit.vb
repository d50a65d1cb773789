Imports System.Data.SqlClient
''' <summary>
''' Updates the name and description of one Category row, found by the id in txtItemTypeId, and
''' refreshes frmItemTypes' list.
''' </summary>
Public Class frmItemTypesEdit
    Dim conn As New SqlConnection(My.Settings.BravaZaConnectionString)
    Dim str As String

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Try
            If MsgBox("Are You Sure To Update Record ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                If conn.State = ConnectionState.Closed Then conn.Open()
                ' The row is matched by the item type id that frmItemTypes handed in.
                str = "Update Category Set Category=@Category,Description=@Description where CategoryId=@CategoryId"
                Dim cmd As New SqlCommand(str, conn)
                cmd.Parameters.AddWithValue("@Category", txtName.Text)
                cmd.Parameters.AddWithValue("@Description", txtAdditionalNotes.Text)
                ' Parameters bind by name, so the key being added last still fills the WHERE
                ' clause.
                cmd.Parameters.AddWithValue("@CategoryId", txtItemTypeId.Text)
                ' The affected row count is not read; an id matching no row changes nothing but
                ' still reports success.
                cmd.ExecuteNonQuery()
                conn.Close()
                MsgBox("Record Updated Successfully!", MsgBoxStyle.Information)
                ' Refilled only after a successful update, so frmItemTypes' grid shows the new
                ' name and description.
                frmItemTypes.CategoryTableAdapter.Fill(frmItemTypes.BravaZaDataSet.Category)
                Me.Close()
            Else
                ' Cancel leaves the form open and the connection unopened.
                MsgBox("Update Process Cancelled by User!", MsgBoxStyle.Exclamation)
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        If MsgBox("Are You Sure To Close " & Me.Text & " ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            Me.Close()
        End If
    End Sub
End Class
