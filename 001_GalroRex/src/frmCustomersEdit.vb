Imports System.Data.SqlClient
''' <summary>
''' Updates the name, standard and phone of one Customer row, found by the StudentNo in
''' txtCustomerNo.
''' </summary>
Public Class frmCustomersEdit
    Dim conn As New SqlConnection(My.Settings.BravaZaConnectionString)
    Dim str As String

    ''' <summary>
    ''' As in frmCustomersAdd, the connection opens before confirmation and is never closed here, so
    ''' it stays open after the first click.
    ''' </summary>
    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Try
            If conn.State = ConnectionState.Closed Then
                conn.Open()
            End If
            If MsgBox("Are You Sure To Update Record ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                ' txtCity holds the standard (Std), as the student list hands it.
                str = "Update Customer Set StudentName=@StudentName,Std=@Std,PhoneNo=@PhoneNo where StudentNo=@StudentNo"
                Dim cmd As New SqlCommand(str, conn)
                cmd.Parameters.AddWithValue("@StudentName", txtName.Text)
                cmd.Parameters.AddWithValue("@Std", txtCity.Text)
                cmd.Parameters.AddWithValue("@PhoneNo", txtPhoneNo.Text)
                cmd.Parameters.AddWithValue("@StudentNo", txtCustomerNo.Text)
                ' The affected row count is ignored, so a StudentNo that matches no row still
                ' reports success.
                cmd.ExecuteNonQuery()
                MsgBox("Record Updated Successfully!", MsgBoxStyle.Information)
                ' Refills frmCustomers' Customer table so its grid shows the edited values.
                frmCustomers.CustomerTableAdapter.Fill(frmCustomers.BravaZaDataSet.Customer)
                Me.Close()
            Else
                ' Cancel leaves the form open with the edited values still in place.
                MsgBox("Update Process Cancelled by User!", MsgBoxStyle.Exclamation)
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        If MsgBox("Are You Sure To Close This Interface ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            Me.Close()
        End If
    End Sub
End Class
