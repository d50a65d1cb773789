' Records one payment to a vendor and saves it to the database. The amount paid is subtracted from
' the amount due to give the balance. Save writes three things inside one transaction on the
' shared conn field: a VendorPayment row, the vendor's new Amount, and an AccountRegister voucher.
' Each statement takes its SQL text from the shared str field in turn. After a successful commit,
' the form refreshes the payment list on frmVendorPayment and clears its own fields.
Imports System.Data.OleDb
Imports System.Data.SqlClient
Public Class frmVendorsPaymentAdd
    ''' <summary>
    ''' One connection serves the whole form. btnSave_Click opens it only if it is closed and closes
    ''' it on every path it takes.
    ''' </summary>
    Dim conn As New System.Data.SqlClient.SqlConnection(My.Settings.BravaZaConnectionString)
    Dim str As String
    Dim Flag As Boolean
#Region "clearAllFields"
    ''' <summary>
    ''' Goes through only the form's direct Controls, so text boxes inside containers are not
    ''' reached. On Error Resume Next lets one failing control skip to the next.
    ''' </summary>
    Sub clearAllFields()
        On Error Resume Next
        Dim oControl As Object

        For Each oControl In Controls
            If TypeOf oControl Is TextBox Or TypeOf oControl Is ComboBox Then
                oControl.Text = ""
            End If
        Next
    End Sub
#End Region

    ''' <summary>
    ''' Cash puts "N/A" in the number box and leaves the label as the previous choice set it. Any
    ''' other mode empties the box for a fresh number.
    ''' </summary>
    Private Sub cmbPaymentMode_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbPaymentMode.SelectedIndexChanged
        If cmbPaymentMode.Text = "Credit/Debit Card" Then
            Label9.Text = "Card No :"
            txtChequeNo.Text = ""
        ElseIf cmbPaymentMode.Text = "Cash" Then
            txtChequeNo.Text = "N/A"
        Else
            Label9.Text = "Cheque No :"
            txtChequeNo.Text = ""
        End If
    End Sub

    Private Sub txtAmountPaid_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtAmountPaid.TextChanged
        Try
            ' Val reads the leading number and gives 0 for blank or non-numeric text. For example,
            ' 5000 to pay and "1200" paid gives "3800". The balance is recalculated only when the
            ' paid amount changes.
            txtBalanceAmount.Text = Val(txtAmountToPay.Text) - Val(txtAmountPaid.Text)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnSelectVendor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelectVendor.Click
        ' ShowDialog blocks until the picker closes, so any vendor fields it fills are set when
        ' this returns.
        frmVendorsPaymentAddSelectVendor.ShowDialog()
    End Sub

    Private Sub txtVendorNo_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtVendorNo.Click
        frmVendorsPaymentAddSelectVendor.ShowDialog()
    End Sub

    Private Sub txtVendorNo_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtVendorNo.TextChanged

    End Sub

    Private Sub frmVendorsPaymentAdd_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        ' A placeholder stops the description column from being saved as an empty string.
        If txtDescription.Text = "" Then
            txtDescription.Text = "--"
        End If
        ' If no vendor is picked in the dialog, saving stops here.
        If txtVendorNo.Text = "" Then
            MsgBox("No Vendor Selected, Please Select Vendor First!", MsgBoxStyle.Critical)
            ' The picker is offered once more, and save goes on only if a vendor number is present
            ' after it closes.
            frmVendorsPaymentAddSelectVendor.ShowDialog()
            If txtVendorNo.Text = "" Then
                Exit Sub
            End If
        End If
        ' Checks run in order, so only the first missing input is reported and given focus.
        If txtAmountPaid.Text = "" Then
            MsgBox("Please Enter Amount Paying", MsgBoxStyle.Critical)
            txtAmountPaid.Select()
        ElseIf cmbPaymentMode.Text = "" Then
            MsgBox("Please Select Payment Mode", MsgBoxStyle.Critical)
            cmbPaymentMode.Select()
        Else
            If MsgBox("Are You Sure To Save Record", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                Try
                    If conn.State = ConnectionState.Closed Then
                        conn.Open()
                    End If
                    ' The payment, the vendor's balance and the register entry are saved in one
                    ' transaction; a failure closes the connection, which rolls them all back.
                    Dim tr = conn.BeginTransaction()
                    str = "Insert Into VendorPayment Values(@PaymentId,@Date,@Period,@VendorNo,@VendorName,@Address,@AmountToPay,@AmountPaid,@BalanceAmount,@PaymentMode,@ChequeNo,@Description)"
                    ' SqlClient requires each command on a connection with a pending local
                    ' transaction to carry that transaction, which is why tr is passed here.
                    Dim cmd As New SqlCommand(str, conn, tr)
                    cmd.Parameters.AddWithValue("@PaymentId", txtPaymentId.Text)
                    cmd.Parameters.AddWithValue("@Date", dtpDate.Text)
                    cmd.Parameters.AddWithValue("@Period", txtPeriod.Text)
                    cmd.Parameters.AddWithValue("@VendorNo", txtVendorNo.Text)
                    cmd.Parameters.AddWithValue("@VendorName", txtVendorName.Text)
                    cmd.Parameters.AddWithValue("@Address", txtAddress.Text)
                    cmd.Parameters.AddWithValue("@AmountToPay", txtAmountToPay.Text)
                    cmd.Parameters.AddWithValue("@AmountPaid", txtAmountPaid.Text)
                    cmd.Parameters.AddWithValue("@BalanceAmount", txtBalanceAmount.Text)
                    cmd.Parameters.AddWithValue("@PaymentMode", cmbPaymentMode.Text)
                    cmd.Parameters.AddWithValue("@ChequeNo", txtChequeNo.Text)
                    cmd.Parameters.AddWithValue("@Description", txtDescription.Text)
                    cmd.ExecuteNonQuery()
                    ' The vendor's Amount is overwritten with the form's balance, not reduced by
                    ' the amount paid.
                    str = "Update Vendor Set Amount=@Amount Where VendorNo=(@VendorNo)"
                    Dim cmd1 As New SqlCommand(str, conn, tr)
                    cmd1.Parameters.AddWithValue("@Amount", txtBalanceAmount.Text)
                    cmd1.Parameters.AddWithValue("@VendorNo", txtVendorNo.Text)
                    cmd1.ExecuteNonQuery()

                    ' The register entry has its own Try. If it fails, the message is shown, the
                    ' payment row and the vendor update are rolled back, and nothing more is done.
                    Try
                        If conn.State = ConnectionState.Closed Then
                            conn.Open()
                        End If
                        Dim voucherNo As Integer
                        str = "Select * from AccountRegister"
                        Dim da As New SqlDataAdapter(str, conn)
                        ' The adapter's select must also carry tr, otherwise SqlClient refuses to
                        ' run it while the transaction is open.
                        da.SelectCommand.Transaction = tr
                        Dim ds As New DataTable
                        da.Fill(ds)
                        ' An empty register starts voucher numbering at 100001.
                        If ds.Rows.Count = 0 Then
                            voucherNo = "100001"
                        Else
                            str = "Select * from AccountRegister ORDER BY VoucherNo DESC"
                            Dim da1 As New SqlDataAdapter(str, conn)
                            da1.SelectCommand.Transaction = tr
                            Dim ds1 As New DataTable
                            da1.Fill(ds1)

                            ' The first row of the descending sort holds the highest voucher
                            ' number, and the next voucher is one more. For example, a top voucher
                            ' of 100005 makes the new voucher 100006.
                            voucherNo = Val(ds1.Rows(0).Item(0) + 1)
                        End If
                        ' The literals '10002', 'Purchase' and '0.00' are the same for every
                        ' vendor payment. The amount paid goes into the column after '0.00'.
                        str = "Insert Into AccountRegister Values (@VoucherNo,@Date,@Month,'10002','Purchase',@PaymentMode,@VendorName,@ChequeNo,'0.00',@AmountPaid,@Description)"
                        Dim cmd3 As New SqlCommand(str, conn, tr)
                        cmd3.Parameters.AddWithValue("@VoucherNo", CStr(voucherNo))
                        cmd3.Parameters.AddWithValue("@Date", dtpDate.Text)
                        ' The month comes from dtpDate, so a back-dated payment is filed
                        ' under the payment's month.
                        cmd3.Parameters.AddWithValue("@Month", Format(dtpDate.Value, "MMMM"))
                        cmd3.Parameters.AddWithValue("@PaymentMode", cmbPaymentMode.Text)
                        cmd3.Parameters.AddWithValue("@VendorName", txtVendorName.Text)
                        cmd3.Parameters.AddWithValue("@ChequeNo", txtChequeNo.Text)
                        cmd3.Parameters.AddWithValue("@AmountPaid", txtAmountPaid.Text)
                        cmd3.Parameters.AddWithValue("@Description", "Vendor Payment through Payment Id " & txtPaymentId.Text)
                        cmd3.ExecuteNonQuery()
                        ' The commit comes only after all three statements have run, so a failure
                        ' anywhere before it leaves nothing saved.
                        tr.Commit()
                        conn.Close()
                        ' The form closes before the success message and list refresh below, and
                        ' those still run afterwards.
                        Me.Close()
                    Catch ex As Exception
                        MsgBox(ex.Message, MsgBoxStyle.Critical)
                        conn.Close()
                        Exit Sub
                    End Try
                    ' This is reached only when the register entry succeeded.
                    MsgBox("Records Added Successfully", MsgBoxStyle.Information)
                    ' Refilling the table adapter on frmVendorPayment makes the new payment appear
                    ' in its list.
                    frmVendorPayment.VendorPaymentTableAdapter.Fill(frmVendorPayment.BravaZaDataSet.VendorPayment)
                    clearAllFields()
                    conn.Close()
                Catch ex As Exception
                    MsgBox(ex.Message, MsgBoxStyle.Critical)
                    conn.Close()
                End Try
            Else
                MsgBox("Save Process Cancelled By User!", MsgBoxStyle.Exclamation)
            End If
        End If
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        ' The confirmation includes the name shown on frmQuickLaunch and this form's title.
        If MsgBox("" & frmQuickLaunch.lblFullName.Text & ", Are You Sure To Close " & Me.Text & " ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            Me.Close()
        End If
    End Sub
End Class
