Imports System.Data.SqlClient
Public Class frmVendorsAdd
    Dim conn As New SqlConnection(My.Settings.BravaZaConnectionString)
    Dim str As String

    ''' <summary>
    ''' Empties each TextBox held directly in Me.Controls. Text boxes inside panels or group boxes
    ''' belong to their container's collection and are not reached.
    ''' </summary>
    Sub clearAllFields()
        'Clear All Field
        On Error Resume Next
        Dim control As Object
        ' control is declared As Object, so its .Text assignment is a late-bound call.
        For Each control In Me.Controls
            If TypeOf control Is TextBox Then
                control.Text = ""
            End If
        Next
        'Clear All Field

    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Try
            ' The connection is opened before the question is asked, so a cancel still leaves it
            ' open for a later save.
            If conn.State = ConnectionState.Closed Then
                conn.Open()
            End If
            If MsgBox("Are You Sure To Save Record ?", MsgBoxStyle.YesNo + MsgBoxStyle.Question) = MsgBoxResult.Yes Then
                ' Values are positional, so the Vendor table's columns must be VendorNo,
                ' VendorName, Address, City, PhoneNo, Amount in that order.
                str = "Insert Into Vendor Values(@VendorNo,@VendorName,@Address,@City,@PhoneNo,@Amount)"
                Dim cmd As New SqlCommand(str, conn)
                cmd.Parameters.AddWithValue("@VendorNo", txtVendorNo.Text)
                cmd.Parameters.AddWithValue("@VendorName", txtName.Text)
                cmd.Parameters.AddWithValue("@Address", txtAddress.Text)
                cmd.Parameters.AddWithValue("@City", txtCity.Text)
                cmd.Parameters.AddWithValue("@PhoneNo", txtPhoneNo.Text)
                ' A new vendor is owed nothing; purchases, returns and payments change Amount.
                cmd.Parameters.AddWithValue("@Amount", 0)
                cmd.ExecuteNonQuery()
                MsgBox("Record Added Successfully!", MsgBoxStyle.Information)
                ' Refills the vendor list so the new row shows there.
                frmVendors.VendorTableAdapter.Fill(frmVendors.BravaZaDataSet.Vendor)
                ' The boxes are emptied first, and then this dialog closes.
                clearAllFields()
                Me.Close()
            Else
                MsgBox("Save Process Cancelled By User!", MsgBoxStyle.Exclamation)
            End If
        Catch ex As Exception
            ' A failed insert is reported here, and the dialog stays open with the values typed.
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        If MsgBox("Are You Sure To Close This Interface ?", MsgBoxStyle.YesNo + MsgBoxStyle.Question) = MsgBoxResult.Yes Then
            Me.Close()
        End If
    End Sub
End Class
