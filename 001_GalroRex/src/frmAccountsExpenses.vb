' Records one expense as a row in the AccountRegister table. btnSave_Click fills "N/A" for the
' cheque number when paying by cash and then runs textfieldsValidations. If every required field
' is filled, it asks for confirmation and inserts the row through the form-level connection. It
' then refreshes the AccountRegister data on frmAccounts and closes. The Enter key moves focus
' from Paid To through Cheque No and Amount to Description.
Imports System.Data.SqlClient
Public Class frmAccountsExpenses
    ''' <summary>
    ''' Shared by every save attempt; btnSave_Click opens it on demand and its Finally block closes
    ''' it again.
    ''' </summary>
    Dim conn As New SqlConnection(My.Settings.BravaZaConnectionString)
    ''' <summary>
    ''' Holds the SQL text of the most recent insert.
    ''' </summary>
    Dim str As String
    ''' <summary>
    ''' Set by textfieldsValidations; False once any required field is found empty.
    ''' </summary>
    Dim Flag As Boolean

    ''' <summary>
    ''' Walks only the form's direct child controls, so text boxes or combo boxes inside containers
    ''' are not cleared; On Error Resume Next skips any control that throws.
    ''' </summary>
    Public Sub clearAllFields()
        On Error Resume Next
        Dim control As Object
        For Each control In Me.Controls
            If TypeOf control Is TextBox Or TypeOf control Is ComboBox Then
                control.Text = ""
            End If
        Next control
    End Sub

    ''' <summary>
    ''' Returns True when at least one required field is empty and False when all are filled, so
    ''' callers go ahead only on False. Every field is checked, so all empty ones turn red at once
    ''' and filled ones go back to white. For example, if only txtAmount is empty, Amount turns red,
    ''' the rest turn white, the message shows and the result is True.
    ''' </summary>
    Private Function textfieldsValidations() As Boolean
        Flag = True
        If txtAccountNo.Text = "" Then
            txtAccountNo.BackColor = Color.Red
            Flag = False
        Else
            txtAccountNo.BackColor = Color.White
        End If

        If txtAccountName.Text = "" Then
            txtAccountName.BackColor = Color.Red
            Flag = False
        Else
            txtAccountName.BackColor = Color.White
        End If

        If cmbPaymentMode.Text = "" Then
            cmbPaymentMode.BackColor = Color.Red
            Flag = False
        Else
            cmbPaymentMode.BackColor = Color.White
        End If

        If txtPaidTo.Text = "" Then
            txtPaidTo.BackColor = Color.Red
            Flag = False
        Else
            txtPaidTo.BackColor = Color.White
        End If

        ' Required for every payment mode; for Cash, btnSave_Click fills "N/A" first so this check
        ' passes.
        If txtChequeNo.Text = "" Then
            txtChequeNo.BackColor = Color.Red
            Flag = False
        Else
            txtChequeNo.BackColor = Color.White
        End If

        If txtAmount.Text = "" Then
            txtAmount.BackColor = Color.Red
            Flag = False
        Else
            txtAmount.BackColor = Color.White
        End If

        If txtDescription.Text = "" Then
            txtDescription.BackColor = Color.Red
            Flag = False
        Else
            txtDescription.BackColor = Color.White
        End If

        If Flag = False Then
            MsgBox("Error! Please Fill-in The Highlighted Textfields! They Are Compulsory!", MsgBoxStyle.Critical, "Please Fill Highlighted Textfields")
            Return True
        Else
            Return False
        End If
    End Function

    Private Sub cmbPaymentMode_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbPaymentMode.SelectedIndexChanged
        ' Only the label changes; a card number is still typed into txtChequeNo and saved in the
        ' ChequeNo column.
        If cmbPaymentMode.Text = "Credit/Debit Card" Then
            Label9.Text = "Card No :"
        Else
            Label9.Text = "Cheque No :"
        End If
        txtPaidTo.Select()
    End Sub
    Private Sub txtPaidTo_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtPaidTo.KeyPress
        ' 13 is the Enter key; each KeyPress handler in this chain moves focus to the next field.
        If Asc(e.KeyChar) = 13 Then
            txtChequeNo.Select()
        End If
    End Sub

    Private Sub txtPaidTo_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPaidTo.TextChanged

    End Sub

    Private Sub txtChequeNo_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtChequeNo.KeyPress
        If Asc(e.KeyChar) = 13 Then
            txtAmount.Select()
        End If
    End Sub

    Private Sub txtChequeNo_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtChequeNo.TextChanged

    End Sub

    Private Sub txtAmount_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtAmount.KeyPress
        If Asc(e.KeyChar) = 13 Then
            txtDescription.Select()
        End If
    End Sub

    Private Sub txtAmount_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAmount.TextChanged

    End Sub
    Private Sub frmAccountsExpenses_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
    Private Sub btnSave_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Try
            ' Runs before validation so a cash payment never fails on the empty cheque field.
            If cmbPaymentMode.Text = "Cash" Then
                txtChequeNo.Text = "N/A"
            End If
            If textfieldsValidations() = False Then
                ' The connection lives on the form and is closed after each save attempt; opening it
                ' only when closed avoids an error if it is still open.
                If conn.State = ConnectionState.Closed Then
                    conn.Open()
                End If
                ' The connection is already open here, so cancelling still relies on the Finally
                ' block to close it.
                If MsgBox("Are you Sure To Save Record ?", MsgBoxStyle.YesNo + MsgBoxStyle.Question) = MsgBoxResult.Yes Then
                    ' Values are positional and must match AccountRegister's column order; the
                    ' ninth column always gets the literal '0'. Receipt number, date and month are
                    ' not validated on this form.
                    str = "Insert Into AccountRegister Values (@ReceiptNo,@Date,@Month,@AccountNo,@AccountName,@PaymentMode,@PaidTo,@ChequeNo,'0',@Amount,@Description)"
                    Dim cmd As New SqlCommand(str, conn)
                    cmd.Parameters.AddWithValue("@ReceiptNo", txtReceiptNo.Text)
                    cmd.Parameters.AddWithValue("@Date", txtDate.Text)
                    cmd.Parameters.AddWithValue("@Month", txtMonth.Text)
                    cmd.Parameters.AddWithValue("@AccountNo", txtAccountNo.Text)
                    cmd.Parameters.AddWithValue("@AccountName", txtAccountName.Text)
                    cmd.Parameters.AddWithValue("@PaymentMode", cmbPaymentMode.Text)
                    cmd.Parameters.AddWithValue("@PaidTo", txtPaidTo.Text)
                    cmd.Parameters.AddWithValue("@ChequeNo", txtChequeNo.Text)
                    ' Amount is sent as the text box string, so the database performs any
                    ' conversion to a number.
                    cmd.Parameters.AddWithValue("@Amount", txtAmount.Text)
                    cmd.Parameters.AddWithValue("@Description", txtDescription.Text)
                    cmd.ExecuteNonQuery()
                    MsgBox("Record Saved Successfully !", MsgBoxStyle.Information)
                    ' Reloads frmAccounts' AccountRegister table so the new row appears there.
                    frmAccounts.AccountRegisterTableAdapter.Fill(frmAccounts.BravaZaDataSet.AccountRegister)
                    ' Reached only after a successful insert; on an exception the form stays open
                    ' showing the error.
                    Me.Close()
                Else
                    MsgBox("Save Process Cancelled By User !", MsgBoxStyle.Exclamation)
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        Finally
            ' Runs on every path, including failed validation and a cancelled save.
            conn.Close()
        End Try
    End Sub

    Private Sub btnSelectAccount_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelectAccount.Click
        ' Opened modally from both this button and a click on the account number field.
        frmAccountsExpensesSelectAccount.ShowDialog()
    End Sub

    Private Sub txtAccountNo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtAccountNo.Click
        frmAccountsExpensesSelectAccount.ShowDialog()
    End Sub

    Private Sub txtAccountNo_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAccountNo.TextChanged

    End Sub

    Private Sub btnClose_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnClose.Click
        ' Closes without saving anything typed so far.
        If MsgBox("Are You Sure To Close This Interface ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            Me.Close()
        End If
    End Sub
End Class
