Imports System.Data.SqlClient
Public Class frmVendorsEdit
    Dim conn As New SqlConnection(My.Settings.BravaZaConnectionString)
    Dim str As String

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Try
            ' The connection is opened before confirming, so it is open whichever way the user
            ' answers.
            If conn.State = ConnectionState.Closed Then
                conn.Open()
            End If
            If MsgBox("Are You Sure To Update Record ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                ' Amount is only shown: purchases, returns and payments keep it up to date.
                str = "Update Vendor Set VendorName=@VendorName,Address=@Address,City=@City,PhoneNo=@PhoneNo where VendorNo=@VendorNo"
                Dim cmd As New SqlCommand(str, conn)
                cmd.Parameters.AddWithValue("@VendorName", txtName.Text)
                cmd.Parameters.AddWithValue("@Address", txtAddress.Text)
                cmd.Parameters.AddWithValue("@City", txtCity.Text)
                cmd.Parameters.AddWithValue("@PhoneNo", txtPhoneNo.Text)
                ' VendorNo only selects the row and is not among the columns set, so the number
                ' itself cannot be changed here.
                cmd.Parameters.AddWithValue("@VendorNo", txtVendorNo.Text)
                cmd.ExecuteNonQuery()
                MsgBox("Record Updated Successfully!", MsgBoxStyle.Information)
                ' Refilled through the default instance of frmVendors so its grid shows the edit
                ' before this dialog closes.
                frmVendors.VendorTableAdapter.Fill(frmVendors.BravaZaDataSet.Vendor)
                Me.Close()
            Else
                ' Cancelling keeps the dialog open with its edits.
                MsgBox("Update Process Cancelled by User!", MsgBoxStyle.Exclamation)
            End If
        Catch ex As Exception
            ' Any error from opening, updating or refilling is shown, and the dialog stays open.
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        ' Closing asks first; answering No leaves the dialog as it is.
        If MsgBox("Are You Sure To Close This Interface ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            Me.Close()
        End If
    End Sub
End Class
