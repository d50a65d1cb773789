' Records a damaged-stock adjustment. Pressing Enter in the item box loads the item's name, stock
' and cost price, and typing a damage quantity works out the remaining stock, stock value and loss
' amount. Add writes the reduced stock and one DamageStockItem row, lists the row in the grid and
' adds its amount to the running total. Save then writes the DamageStock header with that total,
' refreshes the list on frmDamageStock and closes. Every handler shares one SqlConnection field
' that is opened only when it is found closed, so the lookup must come before the quantity and the
' items before Save.
Imports System.Data.SqlClient
Public Class frmDamageStockAdd
    ''' <summary>
    ''' Shared by all handlers. The lookup leaves it open; Add, Save and the error path close it.
    ''' </summary>
    Dim conn As New SqlConnection(My.Settings.BravaZaConnectionString)
    ''' <summary>
    ''' Holds the SQL text of whichever command is being built, and is overwritten before each use.
    ''' </summary>
    Dim str As String
    ''' <summary>
    ''' Gates btnRemove_Click: removal only proceeds when this is True.
    ''' </summary>
    Dim Flag As Boolean
    ''' <summary>
    ''' Empties only the TextBoxes and ComboBoxes placed directly on the form, not those inside
    ''' panels or group boxes. On Error Resume Next skips any control whose Text cannot be set.
    ''' </summary>
    Sub clearAllFields()
        On Error Resume Next
        Dim Control As Object
        For Each Control In Controls
            If TypeOf Control Is TextBox Or TypeOf Control Is ComboBox Then
                Control.Text = ""
            End If
        Next Control
    End Sub

    ''' <summary>
    ''' Remove stays off until something re-enables it; the removal paths switch it off again after
    ''' use.
    ''' </summary>
    Private Sub frmDamageStockAdd_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        btnRemove.Enabled = False
        btnAdd.Enabled = True

    End Sub

    Private Sub txtItemNo_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtItemNo.Click

    End Sub

    ''' <summary>
    ''' Reacts only to Enter (character code 13). Filling the stock and cost boxes gives
    ''' txtQtyDamage_TextChanged the numbers it works from.
    ''' </summary>
    Private Sub txtItemNo_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtItemNo.KeyPress
        If Asc(e.KeyChar) = 13 Then
            Try
                If conn.State = ConnectionState.Closed Then
                    conn.Open()
                End If
                ' The item is matched on its ISBN column; only the first matching row is used.
                str = "Select * from Items Where ISBN=@ISBN"
                Dim cmd As New SqlDataAdapter(str, conn)
                cmd.SelectCommand.Parameters.AddWithValue("@ISBN", txtItemNo.Text)
                Dim ds As New DataTable
                cmd.Fill(ds)
                If ds.Rows.Count = 0 Then
                    MsgBox("No Items Exist With This ISBN!", MsgBoxStyle.Critical)
                Else
                    ' Columns are read by position (2 name, 9 quantity, 7 cost price), so this
                    ' depends on the column order of the Items table.
                    txtItemName.Text = ds.Rows(0).Item(2)
                    txtQtyInStock.Text = ds.Rows(0).Item(9)
                    txtCostPrice.Text = ds.Rows(0).Item(7)
                End If
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub

    Private Sub txtItemNo_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtItemNo.TextChanged

    End Sub

    Private Sub dgrdSelectItems_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)

    End Sub

    ''' <summary>
    ''' Validates the inputs, asks for confirmation, then runs the stock update and the detail
    ''' insert. Only after the commit does it add the grid row and raise the total.
    ''' </summary>
    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        Try
            ' The hidden results are worked out again for the item now in the boxes.
            txtQtyDamage_TextChanged(sender, e)
            Dim i As Integer
            Dim row As Integer
            ' The recalculation above clears the damage box when the quantity exceeds stock, so an
            ' over-large entry is stopped here by the empty check.
            If txtItemNo.Text = "" Then
                MsgBox("Please Enter Item No.", MsgBoxStyle.Critical)
                Exit Sub
            ElseIf txtQtyDamage.Text = "" Then
                MsgBox("Please Enter Damage Qty.", MsgBoxStyle.Critical)
                Exit Sub
            ElseIf Val(txtQtyDamage.Text) <= 0 Then
                MsgBox("Damage Qty. Cannot Be Zero", MsgBoxStyle.Critical)
                Exit Sub
            End If
            ' A blank reason is stored as "-".
            If txtItemDescription.Text = "" Then
                txtItemDescription.Text = "-"
            End If
            If MsgBox("Are You Sure To Add Items ? " & Chr(13) & "You Cannot Restore the Items Once You Add", MsgBoxStyle.YesNo + MsgBoxStyle.Question) = MsgBoxResult.Yes Then
                If conn.State = ConnectionState.Closed Then
                    conn.Open()
                End If
                ' Only the update and the insert below are enlisted. Commit makes both permanent
                ' together.
                Dim tr = conn.BeginTransaction()
                str = "Update Items set Quantity=@Quantity,StockValue=@StockValue where ItemNo=(@ItemNo)"
                Dim c1 As New SqlCommand(str, conn, tr)
                ' Quantity and StockValue come from the hidden txtQtyLeft and txtStockValue, which
                ' txtQtyDamage_TextChanged fills, at the latest at the start of this handler.
                c1.Parameters.AddWithValue("@Quantity", txtQtyLeft.Text)
                c1.Parameters.AddWithValue("@StockValue", txtStockValue.Text)
                c1.Parameters.AddWithValue("@ItemNo", txtItemNo.Text)
                c1.ExecuteNonQuery()

                If conn.State = ConnectionState.Closed Then
                    conn.Open()
                End If
                ' The update above and this insert share one transaction. If this insert throws,
                ' the Catch closes the connection, which rolls the stock reduction back.
                str = "Insert into DamageStockItem values(@AdjustmentId,@ItemNo,@ItemName,@QtyDamage,@CostPrice,@Amount,@Reason)"
                Dim cmd As New SqlCommand(str, conn, tr)
                cmd.Parameters.AddWithValue("@AdjustmentId", txtAdjustmentId.Text)
                cmd.Parameters.AddWithValue("@ItemNo", txtItemNo.Text)
                cmd.Parameters.AddWithValue("@ItemName", txtItemName.Text)
                cmd.Parameters.AddWithValue("@QtyDamage", txtQtyDamage.Text)
                cmd.Parameters.AddWithValue("@CostPrice", txtCostPrice.Text)
                cmd.Parameters.AddWithValue("@Amount", txtAmount.Text)
                cmd.Parameters.AddWithValue("@Reason", txtItemDescription.Text)
                cmd.ExecuteNonQuery()
                tr.Commit()
                conn.Close()

                row = dgrdItems.Rows.Add()
                ' Rows.Add returns the new row's index; converting it to a string and back to
                ' Integer leaves the same number in i.
                i = row.ToString
                dgrdItems.Item(0, i).Value = Me.txtItemNo.Text
                dgrdItems.Item(1, i).Value = Me.txtItemName.Text
                dgrdItems.Item(2, i).Value = Me.txtQtyDamage.Text
                dgrdItems.Item(3, i).Value = Me.txtCostPrice.Text
                dgrdItems.Item(4, i).Value = Me.txtAmount.Text
                dgrdItems.Item(5, i).Value = Me.txtItemDescription.Text
                ' Running total of the amounts added so far. For example, an existing total of 75
                ' plus a new amount of 40 gives 115. Save later writes this figure.
                txtTotalAmount.Text = Val(txtTotalAmount.Text) + Val(txtAmount.Text)



                ' The damage box is cleared as well, which fires txtQtyDamage_TextChanged again
                ' with empty text.
                txtItemNo.Text = ""
                txtItemName.Clear()
                txtQtyInStock.Clear()
                txtQtyDamage.Clear()
                txtCostPrice.Clear()
                txtAmount.Clear()
                txtItemDescription.Clear()
            Else
                MsgBox("The Process Was Cancelled", MsgBoxStyle.Information)
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
            ' Closing here also discards an uncommitted transaction.
            conn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Works out three derived values. For example, stock 10, damage 3 and cost 25 give a quantity
    ''' left of 7, a stock value of 7×25 = 175 and an amount of 25×3 = 75.
    ''' </summary>
    Private Sub txtQtyDamage_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtQtyDamage.TextChanged
        Try
            ' Both sides go through Val, so blank text counts as 0. A damage quantity of 12
            ' against a stock of 10 shows the message and clears the box.
            If Val(txtQtyDamage.Text) > Val(txtQtyInStock.Text) Then
                MsgBox("Damage Qty. Cannot Be More Than Available Qty.!", MsgBoxStyle.Critical)
                txtQtyDamage.Clear()
            Else


                ' The subtraction converts the raw strings implicitly. Blank or non-numeric text
                ' throws, the empty Catch swallows the error, and the three result boxes keep
                ' their previous values.
                txtQtyLeft.Text = Val(txtQtyInStock.Text - txtQtyDamage.Text)
                txtStockValue.Text = Val(txtQtyLeft.Text * txtCostPrice.Text)
                txtAmount.Text = Val((txtCostPrice.Text) * (txtQtyDamage.Text))
            End If

        Catch ex As Exception

        End Try
    End Sub

    Private Sub txtQtyInStock_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtQtyInStock.TextChanged

    End Sub

    ''' <summary>
    ''' Writes txtQtyInStock back into QtyAvailable for the item, deletes the DamageStockItem row
    ''' for this adjustment and item, and removes the grid's current row. Neither command runs in a
    ''' transaction.
    ''' </summary>
    Private Sub btnRemove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRemove.Click
        If Flag = True Then
            If MsgBox("Are You Sure To Delete ?", MsgBoxStyle.YesNo + MsgBoxStyle.Question) = MsgBoxResult.Yes Then
                If conn.State = ConnectionState.Closed Then
                    conn.Open()
                End If
                str = "Update Items set QtyAvailable=@QtyAvailable where ItemNo=(@ItemNo) "
                Dim c As New SqlCommand(str, conn)
                c.Parameters.AddWithValue("@QtyAvailable", txtQtyInStock.Text)
                c.Parameters.AddWithValue("@ItemNo", txtItemNo.Text)
                ' The returned reader is not read or closed here.
                c.ExecuteReader()
                str = "Delete from DamageStockItem where ItemAdjustmentId=(@AdjustmentId)and ItemNo=@ItemNo"
                Dim cmd As New SqlCommand(str, conn)
                cmd.Parameters.AddWithValue("@AdjustmentId", txtAdjustmentId.Text)
                cmd.Parameters.AddWithValue("@ItemNo", txtItemNo.Text)
                cmd.ExecuteNonQuery()
                dgrdItems.Rows.Remove(dgrdItems.CurrentRow)
                txtItemNo.Text = ""
                txtItemName.Clear()
                txtQtyInStock.Clear()
                txtQtyDamage.Clear()
                txtItemDescription.Clear()

                btnAdd.Enabled = True
                btnRemove.Enabled = False
            Else
                ' Cancelling still resets the buttons and clears the item boxes.
                MsgBox("The Process was Cancelled!!", MsgBoxStyle.Information, "No Modification!")
                btnAdd.Enabled = True
                btnRemove.Enabled = False
                txtItemNo.Text = ""
                txtItemName.Clear()
                txtQtyInStock.Clear()
                txtQtyDamage.Clear()
            End If
        Else
            MsgBox("Please Select The Records First!", MsgBoxStyle.Critical)

        End If
    End Sub

    Private Sub dgrdItems_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgrdItems.CellContentClick

    End Sub

    Private Sub dgrdItems_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgrdItems.Click

    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' The form's own caption is shown in the question.
        If MsgBox("Are You Sure To Close " & Me.Text & " ?", MsgBoxStyle.YesNo + MsgBoxStyle.Question) = MsgBoxResult.Yes Then
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Writes the adjustment header after its item rows have been added, using the adjustment id,
    ''' date text, description and running total.
    ''' </summary>
    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Try
            If txtDescription.Text = "" Then
                ' A blank description is stored as "--".
                txtDescription.Text = "--"
            End If
            ' Only empty text is refused; a total of "0" is accepted.
            If txtTotalAmount.Text = "" Then
                MsgBox("Total Amount Cannot Be Empty!", MsgBoxStyle.Critical)
                Exit Sub
            End If
            ' The connection is opened before the question, so answering No leaves it open.
            If conn.State = ConnectionState.Closed Then
                conn.Open()
            End If
            If MsgBox("Are You Sure To Save The Records ? You Cannot Make Changes in Items " & Chr(13) & " Once The Record is Added..", MsgBoxStyle.YesNo + MsgBoxStyle.Question) = MsgBoxResult.Yes Then
                str = "Insert Into DamageStock values (@AdjustmentId,@Date,@Description,@TotalAmount)"
                Dim cmd As New SqlCommand(str, conn)
                cmd.Parameters.AddWithValue("@AdjustmentId", txtAdjustmentId.Text)
                cmd.Parameters.AddWithValue("@Date", txtDate.Text)
                cmd.Parameters.AddWithValue("@Description", txtDescription.Text)
                cmd.Parameters.AddWithValue("@TotalAmount", txtTotalAmount.Text)
                cmd.ExecuteNonQuery()
                MsgBox("Records Successfully Added!", MsgBoxStyle.Information)
                ' Reloads the DamageStock table of frmDamageStock's default instance, so its list
                ' shows the new header.
                frmDamageStock.DamageStockTableAdapter.Fill(frmDamageStock.BravaZaDataSet.DamageStock)
                ' The grid is a DataGridView, not a TextBox or ComboBox, so clearAllFields leaves
                ' it alone and it is emptied on the next line.
                clearAllFields()
                dgrdItems.Rows.Clear()
                conn.Close()
                Me.Close()
            Else
                MsgBox("Process Was Cancelled!!", MsgBoxStyle.Exclamation)
            End If

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try


    End Sub

    Private Sub btnSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelect.Click
        ' Shown modally; this handler does nothing with the dialog's result.
        frmDamageStockSelectItem.ShowDialog()
    End Sub
End Class
