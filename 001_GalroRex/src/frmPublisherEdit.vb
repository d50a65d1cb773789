Imports System.Data.SqlClient
Public Class frmPublisherEdit
    ''' <summary>
    ''' One connection per dialog instance; it is opened on save and closed once the update has run.
    ''' </summary>
    Dim conn As New SqlConnection(My.Settings.BravaZaConnectionString)
    Dim str As String

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Try
            ' The question comes before any database work, so answering No changes nothing and
            ' leaves the dialog open with its edits.
            If MsgBox("Are You Sure To Update Record ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                If conn.State = ConnectionState.Closed Then conn.Open()
                ' The row is matched by the publisher number that frmPublisher handed in.
                str = "Update Publisher Set Publisher=@Publisher,Address=@Address,City=@City,PhoneNo=@PhoneNo,Country=@Country where PublisherNo=@PublisherNo"
                Dim cmd As New SqlCommand(str, conn)
                cmd.Parameters.AddWithValue("@Publisher", txtPublisherName.Text)
                cmd.Parameters.AddWithValue("@Address", txtAddress.Text)
                cmd.Parameters.AddWithValue("@City", txtCity.Text)
                cmd.Parameters.AddWithValue("@PhoneNo", txtPhone.Text)
                cmd.Parameters.AddWithValue("@Country", txtCountry.Text)
                ' The publisher number only picks the row and is not among the columns set. If no
                ' row carries it, the update affects nothing, and because the count from
                ' ExecuteNonQuery is not read, the success message still appears.
                cmd.Parameters.AddWithValue("@PublisherNo", txtPublisherNo.Text)
                cmd.ExecuteNonQuery()
                conn.Close()
                MsgBox("Record Updated Successfully!", MsgBoxStyle.Information)
                ' Refilled through frmPublisher's default instance so that its grid shows the
                ' edited row before this dialog closes.
                frmPublisher.PublisherTableAdapter.Fill(frmPublisher.BravaZaDataSet.Publisher)
                Me.Close()
            Else
                MsgBox("Update Process Cancelled by User!", MsgBoxStyle.Exclamation)
            End If
        Catch ex As Exception
            ' Any failure, from opening the connection to the refill, is shown here, and the
            ' dialog stays open for another try.
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        If MsgBox("Are You Sure To Close " & Me.Text & " ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            Me.Close()
        End If
    End Sub
End Class
