Imports System.Data.SqlClient
''' <summary>
''' Adds one Category row, which the program shows as an item type, and refreshes frmItemTypes'
''' list.
''' </summary>
Public Class frmItemTypesAdd
    Dim conn As New SqlConnection(My.Settings.BravaZaConnectionString)
    Dim str As String

    ''' <summary>
    ''' Clears only text boxes placed directly on the form; ones inside containers keep their text.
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
                ' Opened only after confirmation; if the insert throws, the Close below is skipped
                ' and the next save finds the connection already open.
                If conn.State = ConnectionState.Closed Then conn.Open()
                ' The values follow Category's column order: CategoryId, Category, Description.
                str = "Insert Into Category Values(@CategoryId,@Category,@Description)"
                Dim cmd As New SqlCommand(str, conn)
                ' txtItemTypeId carries the CategoryId and txtAdditionalNotes the Description; all
                ' go as text for the server to convert.
                cmd.Parameters.AddWithValue("@CategoryId", txtItemTypeId.Text)
                cmd.Parameters.AddWithValue("@Category", txtName.Text)
                cmd.Parameters.AddWithValue("@Description", txtAdditionalNotes.Text)
                cmd.ExecuteNonQuery()
                conn.Close()
                MsgBox("Record Added Successfully!", MsgBoxStyle.Information)
                ' Refills the item types list so the new row shows there.
                frmItemTypes.CategoryTableAdapter.Fill(frmItemTypes.BravaZaDataSet.Category)
                clearAllFields()
                Me.Close()
            Else
                ' Cancel keeps the form open with the entries unchanged.
                MsgBox("Save Process Cancelled By User!", MsgBoxStyle.Exclamation)
            End If
        Catch ex As Exception
            ' Errors from Open, the insert or the refill all land here and the form stays open; if
            ' only the refill failed, the row is already saved.
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        If MsgBox("Are You Sure To Close " & Me.Text & " ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            Me.Close()
        End If
    End Sub
End Class
