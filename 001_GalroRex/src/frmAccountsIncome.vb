' Records an income entry in the AccountRegister table from the form's text boxes. Saving runs
' validation first, which colours empty compulsory fields red and returns True on failure; only
' when it returns False is the shared connection opened, the user asked to confirm, and a
' parameterised insert run. The payment mode combo changes the label of the reference-number
' field, Enter moves focus from the reference number to the amount and then to the description,
' and an account is picked through a modal dialog.
Imports System.Data.SqlClient

Public Class frmAccountsIncome
    ''' <summary>
    ''' One connection lives as long as the form and is reused by every save; btnSave_Click closes
    ''' it in its Finally block.
    ''' </summary>
    Dim conn As New SqlConnection(My.Settings.BravaZaConnectionString)
    Dim str As String
    ''' <summary>
    ''' Blanks each TextBox and ComboBox held directly in the form's Controls collection; controls
    ''' inside panels or group boxes are not reached, and On Error Resume Next skips any control
    ''' whose Text cannot be set.
    ''' </summary>
    Public Sub clearAllFields()         '//This Procedure Is For Clearing All Fields!
        On Error Resume Next
        For Each textbox As Object In Controls
            If TypeOf (textbox) Is TextBox Or TypeOf (textbox) Is ComboBox Then
                textbox.Text = ""
            End If
        Next
    End Sub
    ''' <summary>
    ''' Set by textfieldsValidations; it ends False if any of the four checked fields is empty.
    ''' </summary>
    Dim Flag As Boolean
    'Validation Function Checking Textboxes Contents
    Private Function textfieldsValidations() As Boolean
        ' All four fields are checked rather than stopping at the first empty one, so every
        ' missing field is highlighted in one pass and a field filled since the last attempt turns
        ' white again.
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
        ' Returns True on failure: an empty amount with the other three fields filled gives Flag
        ' False, the message, and True, so btnSave_Click skips the save.
        If Flag = False Then
            MsgBox("Error! Please Fill-in The Highlighted Textfields! They Are Compulsory!", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "Please Fill Highlighted Textfields")
            Return True
        Else
            Return False
        End If
    End Function

    Private Sub frmAccountsIncome_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub cmbPaymentMode_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbPaymentMode.SelectedIndexChanged
        ' Only the exact text "Credit/Debit Card" gives the card label; any other mode, Cash
        ' included, shows the cheque label.
        If Me.cmbPaymentMode.Text = "Credit/Debit Card" Then
            Me.Label9.Text = "Card No :"
        Else
            Me.Label9.Text = "Cheque No :"
        End If
        Me.txtChequeNo.Select()
    End Sub


    Private Sub txtChequeNo_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtChequeNo.KeyPress
        ' Character 13 is Enter; it moves focus here to the amount, and txtAmount_KeyPress moves
        ' it on to the description.
        If Asc(e.KeyChar) = 13 Then
            Me.txtAmount.Select()
        End If
    End Sub

    Private Sub txtChequeNo_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtChequeNo.TextChanged

    End Sub

    Private Sub txtAmount_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtAmount.KeyPress
        If Asc(e.KeyChar) = 13 Then
            Me.txtDescription.Select()
        End If
    End Sub

    Private Sub txtAmount_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtAmount.TextChanged

    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Try
            ' For Cash the reference box is filled with "N/A" before validation runs.
            If Me.cmbPaymentMode.Text = "Cash" Then
                Me.txtChequeNo.Text = "N/A"
            End If
            If textfieldsValidations() = False Then
                ' The connection is a form field, closed again after each save attempt, so it is
                ' opened only when it is closed.
                If conn.State = ConnectionState.Closed Then conn.Open()
                If MsgBox("Are you Sure To Save Record ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton1) = MsgBoxResult.Yes Then
                    ' Values are positional, so they must follow the column order of
                    ' AccountRegister: eleven values, with three "--" and one "0" fixed and the
                    ' rest taken as text from the boxes.
                    str = "Insert Into AccountRegister Values (@ReceiptNo,@Date,@Month,@AccountNo,@AccountName,'--','--','--',@Amount,'0',@Description)"
                    Using comm As New SqlCommand(Me.str, conn)
                        comm.Parameters.AddWithValue("@ReceiptNo", txtReceiptNo.Text)
                        comm.Parameters.AddWithValue("@Date", txtDate.Text)
                        comm.Parameters.AddWithValue("@Month", txtMonth.Text)
                        comm.Parameters.AddWithValue("@AccountNo", txtAccountNo.Text)
                        comm.Parameters.AddWithValue("@AccountName", txtAccountName.Text)
                        comm.Parameters.AddWithValue("@Amount", txtAmount.Text)
                        comm.Parameters.AddWithValue("@Description", txtDescription.Text)
                        comm.ExecuteNonQuery()
                    End Using
                    MsgBox("Record Saved Successfully !", MsgBoxStyle.Information + MsgBoxStyle.OkOnly)
                    ' The Finally block below still runs after this Close and closes the
                    ' connection.
                    Me.Close()
                Else
                    MsgBox("Save Process Cancelled By User !", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly)
                End If
            End If
        Catch ex As Exception
            ' A failure while opening, confirming or inserting is shown as its message and nothing
            ' further is tried.
            MsgBox(ex.Message, MsgBoxStyle.Critical + MsgBoxStyle.OkOnly)
        Finally
            conn.Close()
        End Try
    End Sub

    Private Sub txtAccountName_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtAccountName.TextChanged

    End Sub

   
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        If MsgBox("Are You Sure To Close This Interface ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then Me.Close()
    End Sub

    Private Sub btnSelectAccount_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelectAccount.Click
        ' ShowDialog on the default instance blocks this form until the dialog closes; clicking
        ' the account number box opens the same dialog.
        frmAccountsIncomeSelectAccount.ShowDialog()
    End Sub

    Private Sub txtAccountNo_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAccountNo.Click
        frmAccountsIncomeSelectAccount.ShowDialog()
    End Sub

    Private Sub txtAccountNo_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtAccountNo.TextChanged

    End Sub
End Class
