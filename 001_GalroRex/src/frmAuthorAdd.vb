Imports System.Data.SqlClient
''' <summary>
''' Adds one Author row from the form's text boxes and then refreshes frmAuthor's list.
''' </summary>
Public Class frmAuthorAdd
    ''' <summary>
    ''' One connection per form instance; btnSave_Click opens it only when closed, so if a save
    ''' throws before Close it stays open and the next save reuses it.
    ''' </summary>
    Dim conn As New SqlConnection(My.Settings.BravaZaConnectionString)
    Dim str As String

    ''' <summary>
    ''' Walks only the controls placed directly on the form, so text boxes inside panels or group
    ''' boxes keep their text; On Error Resume Next skips any control that throws.
    ''' </summary>
    Sub clearAllFields()
        On Error Resume Next
        For Each c As Control In Me.Controls
            If TypeOf c Is TextBox Then
                c.Text = ""
            End If
        Next
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Try
            If MsgBox("Are You Sure To Save Record ?", MsgBoxStyle.YesNo + MsgBoxStyle.Question) = MsgBoxResult.Yes Then
                If conn.State = ConnectionState.Closed Then conn.Open()
                ' The values follow Author's column order: AuthorNo, AuthorName, City.
                str = "Insert Into Author Values(@AuthorNo,@AuthorName,@City)"
                Dim cmd As New SqlCommand(str, conn)
                cmd.Parameters.AddWithValue("@AuthorNo", txtItemTypeId.Text)
                cmd.Parameters.AddWithValue("@AuthorName", txtName.Text)
                cmd.Parameters.AddWithValue("@City", txtAdditionalNotes.Text)
                ' The server converts the text values to Author's column types; a value it cannot
                ' convert makes this throw, and the catch shows the message with the form still
                ' open.
                cmd.ExecuteNonQuery()
                conn.Close()
                MsgBox("Record Added Successfully!", MsgBoxStyle.Information)
                ' Refills the author list so the new row shows there.
                frmAuthor.AuthorTableAdapter.Fill(frmAuthor.BravaZaDataSet.Author)
                clearAllFields()
                Me.Close()
            Else
                ' Cancel leaves the entries and the form as they are, so the user can change them
                ' and save again.
                MsgBox("Save Process Cancelled By User!", MsgBoxStyle.Exclamation)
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
