Imports System.Data.SqlClient
''' <summary>
''' Updates the name and city of one Author row, keyed by the number in txtItemTypeId, and refreshes
''' frmAuthor's list.
''' </summary>
Public Class frmAuthorEdit
    Dim conn As New SqlConnection(My.Settings.BravaZaConnectionString)
    Dim str As String

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Try
            If MsgBox("Are You Sure To Update Record ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                ' Opening only after the user confirms means a cancelled update never touches the
                ' connection.
                If conn.State = ConnectionState.Closed Then conn.Open()
                ' The row is matched by the author number that frmAuthor handed in.
                str = "Update Author Set AuthorName=@AuthorName,City=@City where AuthorNo=@AuthorNo"
                Dim cmd As New SqlCommand(str, conn)
                cmd.Parameters.AddWithValue("@AuthorName", txtName.Text)
                cmd.Parameters.AddWithValue("@City", txtAdditionalNotes.Text)
                ' SqlClient binds parameters by name, so adding @AuthorNo last still fills the
                ' WHERE clause.
                cmd.Parameters.AddWithValue("@AuthorNo", txtItemTypeId.Text)
                ' The affected row count is not checked: a number matching no row changes nothing,
                ' yet the success message below still shows.
                cmd.ExecuteNonQuery()
                ' Skipped if the update throws; the connection then stays open and the If above
                ' does not reopen it.
                conn.Close()
                MsgBox("Record Updated Successfully!", MsgBoxStyle.Information)
                frmAuthor.AuthorTableAdapter.Fill(frmAuthor.BravaZaDataSet.Author)
                Me.Close()
            Else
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
