' Collects a new stock item on a form, checks the required boxes and inserts one row into the
' Items table through a connection held by the form. Choosing an item type pre-fills or blanks the
' publisher, company and size boxes, and edits to cost or quantity keep the stock value box
' current. Saving puts "--" in blank optional boxes, validates, asks for confirmation and inserts.
' It then refreshes the items list form and closes.
Imports System.Data.SqlClient

Public Class frmItemsAdd
    ''' <summary>
    ''' The form creates one connection when it is built. It is opened only in the save handler and
    ''' closed in that handler's Finally block.
    ''' </summary>
    Dim conn As New SqlConnection(My.Settings.BravaZaConnectionString)
    Dim str As String
    Dim Flag As Boolean
    Dim OpenFileDialog As New OpenFileDialog
    Dim CommonDialog As New SaveFileDialog
    Dim sFile As String

    '******************** Clearing Text Boxes ********************
    Public Sub clearAllFields()
        On Error Resume Next
        For Each c As Control In Me.Controls
            If TypeOf (c) Is TextBox Or TypeOf (c) Is ComboBox Then
                c.Text = ""
            End If
        Next
    End Sub

    '******************** Textfields Validations *******************
    Private Function textfieldsValidations() As Boolean
        Flag = True
        If cmbItemTypes.Text = "" Then
            cmbItemTypes.BackColor = Color.Silver
            Flag = False
        Else
            cmbItemTypes.BackColor = Color.White
        End If

        If txtName.Text = "" Then
            txtName.BackColor = Color.Silver
            Flag = False
        Else
            txtName.BackColor = Color.White
        End If

        If cmbCompany.Text = "" Then
            cmbCompany.BackColor = Color.Silver
            Flag = False
        Else
            cmbCompany.BackColor = Color.White
        End If

        If cmbPublisher.Text = "" Then
            cmbPublisher.BackColor = Color.Silver
            Flag = False
        Else
            cmbPublisher.BackColor = Color.White
        End If

        If txtCostPrice.Text = "" Then
            txtCostPrice.BackColor = Color.Silver
            Flag = False
        Else
            txtCostPrice.BackColor = Color.White
        End If

        If txtSellingPrice.Text = "" Then
            txtSellingPrice.BackColor = Color.Silver
            Flag = False
        Else
            txtSellingPrice.BackColor = Color.White
        End If

        If txtQtyAvailable.Text = "" Then
            txtQtyAvailable.BackColor = Color.Silver
            Flag = False
        Else
            txtQtyAvailable.BackColor = Color.White
        End If

        If Not Flag Then
            MsgBox("Error! Please Fill-in The Highlighted Textfields! They Are Compulsory!", MsgBoxStyle.Critical, "Please Fill Highlighted Textfields")
            Return True
        Else
            Return False
        End If
    End Function

    Private Sub frmItemsAdd_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.CategoryTableAdapter.Fill(Me.BravaZaDataSet.Category)

    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' The form closes only when the user answers Yes; otherwise it stays open with its
        ' entries.
        If MsgBox("Are You Sure To Close " & Me.Text & " ?", _
        MsgBoxStyle.Question + MsgBoxStyle.YesNo) = _
        vbYes Then Me.Close()
    End Sub

    Private Sub txtQtyAvailable_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtQtyAvailable.TextChanged
        Try
            ' Stock value is cost times quantity, e.g. cost "12.5" and quantity "4" give 50. It is
            ' recalculated when the cost or the quantity changes. Empty or non-numeric text throws, and
            ' the error is ignored, so the hidden box keeps its previous value.
            txtStockValue.Text = Val(txtCostPrice.Text * txtQtyAvailable.Text)

        Catch ex As Exception

        End Try

    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Try

            ' Optional boxes get "--" before validation, so an empty size, standard or notes box
            ' never blocks saving and is stored as "--".
            If txtAdditionalNotes.Text = "" Then
                txtAdditionalNotes.Text = "--"
            End If

            If txtSize.Text = "" Then
                txtSize.Text = "--"
            End If

            If txtStd.Text = "" Then
                txtStd.Text = "--"
            End If

            ' An empty company shows this message, and the validation below then shows its own
            ' message as well. The user sees two dialogs, and saving still stops.
            If cmbCompany.Text = "" Then
                MsgBox("Select Author First", MsgBoxStyle.Critical)
            End If

            If Not textfieldsValidations() Then
                If MsgBox(frmQuickLaunch.lblFullName.Text & ", Are You Sure To Save The Record", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then

                    ' Opens only if closed; the Finally below closes the connection after every
                    ' attempt.
                    If conn.State = ConnectionState.Closed Then conn.Open()
                    ' The values are given without a column list, so the parameter order must
                    ' match the column order of the Items table exactly.
                    str = "Insert Into Items" & " values (@ItemNo,@ItemType,@Name,@Std,@Size,@Publisher,@Company,@CostPrice,@SellingPrice,@QtyAvailable,@StockValue,@Notes)"
                    Dim cmd As SqlCommand = New SqlCommand(str, conn)
                    ' Every value is passed as text, so SQL Server must convert prices and
                    ' quantity for numeric columns. A non-numeric price then makes ExecuteNonQuery
                    ' throw, and the Catch below shows the message.
                    cmd.Parameters.AddWithValue("@ItemNo", txtItemNo.Text)
                    cmd.Parameters.AddWithValue("@ItemType", cmbItemTypes.Text)
                    cmd.Parameters.AddWithValue("@Name", txtName.Text)
                    cmd.Parameters.AddWithValue("@Std", txtStd.Text)
                    cmd.Parameters.AddWithValue("@Size", txtSize.Text)
                    cmd.Parameters.AddWithValue("@Publisher", cmbPublisher.Text)
                    cmd.Parameters.AddWithValue("@Company", cmbCompany.Text)
                    cmd.Parameters.AddWithValue("@CostPrice", txtCostPrice.Text)
                    cmd.Parameters.AddWithValue("@SellingPrice", txtSellingPrice.Text)
                    cmd.Parameters.AddWithValue("@QtyAvailable", txtQtyAvailable.Text)
                    cmd.Parameters.AddWithValue("@StockValue", txtStockValue.Text)
                    cmd.Parameters.AddWithValue("@Notes", txtAdditionalNotes.Text)
                    cmd.ExecuteNonQuery()
                    MsgBox("Records Added Successfully", MsgBoxStyle.Information)
                    ' Reloads the items list on the default instance of frmItems so that the new
                    ' row appears there.
                    frmItems.ItemsTableAdapter.Fill(frmItems.BravaZaDataSet.Items)
                    Me.clearAllFields()
                    Me.Close()
                Else
                    ' Answering No clears the form, including the "--" defaults just filled in,
                    ' and leaves it open.
                    MsgBox("No Modifications Have Taken Place!", MsgBoxStyle.Information, "No Modifications!")
                    Me.clearAllFields()
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        Finally
            conn.Close()
        End Try
    End Sub

    Private Sub txtCostPrice_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCostPrice.TextChanged
        ' Reuses the quantity handler, so a change to the cost also recalculates the stock value.
        txtQtyAvailable_TextChanged(sender, e)
    End Sub

    Private Sub txtItemNo_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtItemNo.KeyPress
    End Sub
    Private Sub txtItemNo_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtItemNo.TextChanged

    End Sub

    Private Sub cmbItemTypes_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbItemTypes.SelectedIndexChanged
        ' For Uniforms, publisher and company get "--" so they pass the required checks, and size
        ' is cleared for the user to enter. Any other type sets size to "--" and clears publisher
        ' and company for the user to fill.
        If cmbItemTypes.Text = "Uniforms" Then
            cmbPublisher.Text = "--"
            cmbCompany.Text = "--"
            txtSize.Text = ""
        Else
            txtSize.Text = "--"
            cmbPublisher.Text = ""
            cmbCompany.Text = ""
        End If
    End Sub
End Class
