' Records a purchase return. Items are added one at a time: each lowers the item's stock in Items
' and inserts a PurchaseReturnItem row. Save then writes the PurchaseReturn header and sets the
' vendor's Amount to the vendor amount minus the return total. One shared connection and the
' running total in txtAmount link the two steps, so items are added before Save is pressed. Every
' item row and the header use the return number in txtSalesNo.
Imports System.Data.SqlClient

Public Class frmPurchaseReturnAdd
    ''' <summary>
    ''' Both database steps share this connection and open it only when it is closed, so a
    ''' connection left open by an earlier step is reused.
    ''' </summary>
    Dim conn As New SqlConnection(My.Settings.BravaZaConnectionString)
    Dim str As String
    Dim Flag As Boolean
    Dim Total As Integer

#Region ":: HELPER FUNCTIONS ::"
    Sub clearAllFields()
        'Clear All Fields in the form
        On Error Resume Next
        Dim ctrl As Object
        For Each ctrl In Me.Controls
            If TypeOf ctrl Is TextBox Or TypeOf ctrl Is ComboBox Then
                ' ctrl is declared as Object, so Text is set late-bound on whichever control type
                ' matched.
                ctrl.Text = ""
            End If
        Next
    End Sub
#End Region

    Private Sub btnSelectVendor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelectVendor.Click
        ' The dialog's default instance is shown modally, so this form waits until it closes.
        frmPurchaseReturnAddSelectVendor.ShowDialog()
    End Sub

    Private Sub txtVendorNo_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtVendorNo.Click
        ' Clicking the box opens the same dialog as the button.
        frmPurchaseReturnAddSelectVendor.ShowDialog()
    End Sub

    Private Sub txtVendorNo_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtVendorNo.TextChanged

    End Sub

    Private Sub btnSelectItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelectItem.Click
        frmPurchaseReturnAddSelectItem.ShowDialog()
    End Sub

    Private Sub txtItemNo_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtItemNo.Click
        frmPurchaseReturnAddSelectItem.ShowDialog()
    End Sub

    Private Sub txtItemNo_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtItemNo.TextChanged

    End Sub

    ''' <summary>
    ''' Keeps the derived boxes in step with the quantity: with 50 in stock, quantity 5 and price
    ''' 12, QtyLeft becomes 45, StockValue 540 and ItemAmount 60.
    ''' </summary>
    Private Sub txtSaleQty_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSaleQty.TextChanged
        Try
            txtQtyLeft.Text = Val(txtQtyInStock.Text) - Val(txtSaleQty.Text)
            ' The text boxes are multiplied directly, so an empty or non-numeric price throws
            ' InvalidCastException. The empty Catch swallows it and leaves StockValue and
            ' ItemAmount at their earlier values, while QtyLeft has already been updated.
            txtStockValue.Text = Val(txtQtyLeft.Text * txtSalePrice.Text)
            txtItemAmount.Text = Val(txtSaleQty.Text * txtSalePrice.Text)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        'Add Items here
        Dim cmd1, cmd As SqlCommand
        Try
            ' The derived boxes are worked out again for the item and quantity now shown.
            txtSaleQty_TextChanged(sender, e)
            If txtItemNo.Text = "" Then
                MsgBox("Please Enter Item No.", MsgBoxStyle.Critical)
                Exit Sub
            End If
            ' Text that is empty, not a number, zero or negative is rejected.
            If Val(txtSaleQty.Text) <= 0 Then
                MsgBox("Please Enter Qty.", MsgBoxStyle.Critical)
                Exit Sub
            End If
            If txtSalePrice.Text = "" Then
                MsgBox("Please Enter Purchase Price!", MsgBoxStyle.Critical)
                Exit Sub
            End If

            If MsgBox("Are You Sure To Add Items ? " & vbCr & "You Cannot Restore the Items Once You Add", MsgBoxStyle.YesNo + MsgBoxStyle.Question) = MsgBoxResult.Yes Then
                'Updata the Inventory
                If conn.State = ConnectionState.Closed Then
                    conn.Open()
                End If
                ' Stock is set to the computed QtyLeft rather than decremented in SQL, so the
                ' result depends on QtyInStock being current when the item was chosen.
                str = "Update Items set Quantity=@Quantity,StockValue=@StockValue where ItemNo=(@ItemNo)"
                cmd1 = New SqlCommand(str, conn)
                cmd1.Parameters.AddWithValue("@Quantity", txtQtyLeft.Text)
                cmd1.Parameters.AddWithValue("@StockValue", Val(txtStockValue.Text))
                cmd1.Parameters.AddWithValue("@ItemNo", txtItemNo.Text)
                cmd1.ExecuteReader()
                ' The update is applied before the connection is closed and reopened for the
                ' insert, so if the insert fails the Catch is reached with the stock change
                ' already kept.
                conn.Close()

                If conn.State = ConnectionState.Closed Then
                    conn.Open()
                End If
                'Add Items Here
                str = "Insert into PurchaseReturnItem values(@ReturnNo,@ItemNo,@ItemName,@Qty,@Price,@ItemAmount)"
                ' The insert has no column list, so the six values must match the
                ' PurchaseReturnItem columns in table order.
                cmd = New SqlCommand(str, conn)
                cmd.Parameters.AddWithValue("@ReturnNo", txtSalesNo.Text)
                cmd.Parameters.AddWithValue("@ItemNo", txtItemNo.Text)
                cmd.Parameters.AddWithValue("@ItemName", txtItemName.Text)
                cmd.Parameters.AddWithValue("@Qty", txtSaleQty.Text)
                cmd.Parameters.AddWithValue("@Price", Val(txtSalePrice.Text))
                cmd.Parameters.AddWithValue("@ItemAmount", Val(txtItemAmount.Text))
                cmd.ExecuteNonQuery()

                'Fill the data to the Datagrid.
                Dim y As Integer = dgrdItems.Rows.Add
                ' Column indexes 0 to 4 hold item no, name, qty, price and amount, mirroring the
                ' inserted row.
                dgrdItems.Item(0, y).Value = txtItemNo.Text
                dgrdItems.Item(1, y).Value = txtItemName.Text
                dgrdItems.Item(2, y).Value = txtSaleQty.Text
                dgrdItems.Item(3, y).Value = txtSalePrice.Text
                dgrdItems.Item(4, y).Value = txtItemAmount.Text

                ' txtAmount is the running return total that Save stores and subtracts from the
                ' vendor; for example, items of 60 and 45 give 105.
                txtAmount.Text = Val(txtAmount.Text) + Val(txtItemAmount.Text)

                'Remove Texts
                txtItemNo.Text = ""
                ' Only the item boxes are cleared, so the vendor, return number and total stay for
                ' the next item.
                txtItemName.Clear()
                txtQtyInStock.Clear()
                txtSaleQty.Clear()
                txtQtyLeft.Clear()
                txtSalePrice.Clear()
                txtItemAmount.Clear()
            Else
                MsgBox("The Process Was Cancelled", MsgBoxStyle.Information)
                Exit Sub
            End If
        Catch ex As Exception
            MsgBox(ex.Message(), MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        'save Tha Data
        Dim x As Integer    'To Substract Vendor Paid Amount from Vendor Total

        Try
            ' x is an Integer, so the difference is converted to a whole number; a vendor amount
            ' of 1000 and a return total of 105 give 895, which becomes the vendor's new Amount.
            x = Val(txtVendorAmount.Text) - Val(txtAmount.Text)
            If MsgBox(frmQuickLaunch.lblFullName.Text & ", Are you Sure To Save The Records ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                If conn.State = ConnectionState.Closed Then
                    conn.Open()
                End If
                Dim cmd1, cmd As SqlCommand
                ' The header insert also has no column list and relies on PurchaseReturn's column
                ' order.
                str = "insert into PurchaseReturn values (@ReturnNo,@Date,@VendorNo,@VendorName,@Address,@Amount)"
                cmd = New SqlCommand(str, conn)
                cmd.Parameters.AddWithValue("@ReturnNo", txtSalesNo.Text)
                cmd.Parameters.AddWithValue("@Date", txtDate.Text)
                cmd.Parameters.AddWithValue("@VendorNo", txtVendorNo.Text)
                cmd.Parameters.AddWithValue("@VendorName", txtVendorName.Text)
                cmd.Parameters.AddWithValue("@Address", txtAddress.Text)
                cmd.Parameters.AddWithValue("@Amount", Val(txtAmount.Text))
                cmd.ExecuteNonQuery()
                str = "Update Vendor Set Amount=@Amount Where VendorNo=(@VendorNo)"
                cmd1 = New SqlCommand(str, conn)
                cmd1.Parameters.AddWithValue("@Amount", x)
                cmd1.Parameters.AddWithValue("@VendorNo", txtVendorNo.Text)
                ' This runs after the header insert as a separate statement, so if it fails the
                ' header row is already written and the Catch shows the message.
                cmd1.ExecuteReader()
                MsgBox("Records Added Successfully", MsgBoxStyle.Information)
                clearAllFields()
                ' The list on frmPurchaseReturn is refilled so the new return appears there once
                ' this form closes.
                frmPurchaseReturn.PurchaseReturnTableAdapter.Fill(frmPurchaseReturn.BravaZaDataSet.PurchaseReturn)
                'clear datagrid
                dgrdItems.Rows.Clear()
                conn.Close()
                Me.Close()

            Else
                MsgBox("Process Was Cancelled!!", MsgBoxStyle.Exclamation)
                Exit Sub
            End If
        Catch ex As Exception
            MsgBox(ex.Message(), MsgBoxStyle.Critical)
        End Try
    End Sub
End Class
