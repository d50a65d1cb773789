' Records a purchase from a vendor. The user finds a vendor and items by pressing Enter in their
' boxes, and each confirmed item at once raises the item's stored quantity and stock value and
' inserts a PurchaseItem row. The TextChanged handlers for quantity, price, misc and discount keep
' the derived boxes (quantity left, stock value, item amount, total) in step, and btnAdd runs the
' quantity handler again before it writes. Save then inserts the Purchase header with the running
' totals, adds the total to the vendor's amount, reloads the purchase list on frmPurchase and
' closes the form. All database work shares the one connection in conn, which each handler opens
' only when it is closed.
Imports System.Data.SqlClient
Imports CloudToolkitN6
Imports System.Windows.Forms.DataVisualization.Charting
Public Class frmPurchaseAdd
    ''' <summary>
    ''' Every handler shares this connection. It is closed only after the first update in btnAdd and
    ''' at the end of a confirmed save, so it can stay open between events.
    ''' </summary>
    Dim conn As New SqlConnection(My.Settings.BravaZaConnectionString)
    Dim str As String
    Dim Flag As Boolean
    Dim Total As Integer

    Public Sub clearAllFields()
        ' Me.Controls holds only controls placed directly on the form, so boxes inside panels or
        ' group boxes are not cleared. On Error Resume Next lets the loop carry on past any
        ' control that rejects the assignment.
        On Error Resume Next
        Dim c As Object
        For Each c In Me.Controls
            If TypeOf c Is TextBox Or TypeOf c Is ComboBox Then
                c.Text = ""
            End If
        Next
    End Sub

    Private Sub txtItemNo_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtItemNo.Click

    End Sub

    Private Sub txtItemNo_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtItemNo.KeyPress
        ' The Enter key arrives as character code 13, which equals Keys.Enter, so the lookup runs
        ' once on Enter and not on every keystroke.
        If Asc(e.KeyChar) = Keys.Enter Then
            Try
                If conn.State = ConnectionState.Closed Then
                    conn.Open()
                End If
                Dim cmd As SqlDataAdapter
                str = "Select * from Items Where ISBN=@ISBN"
                cmd = New SqlDataAdapter(str, conn)
                cmd.SelectCommand.Parameters.AddWithValue("@ISBN", txtItemNo.Text)
                Dim table As New DataTable
                cmd.Fill(table)
                ' When nothing matches, the item boxes keep whatever they held before.
                If (table.Rows.Count = 0) Then
                    MsgBox("No Item Exists with This ISBN", vbCritical + vbOKOnly)
                    Exit Sub
                Else
                    ' Columns are read by position: 2 is the name, 9 the quantity, 7 the cost price.
                    ' Only the first matching row is used.
                    txtItemName.Text = table.Rows(0)(2)
                    txtQtyInStock.Text = table.Rows(0)(9)
                    txtSalePrice.Text = table.Rows(0)(7)
                    ' Focus moves to the quantity box, whose TextChanged handler computes the
                    ' derived values as the user types.
                    txtSaleQty.Select()
                End If
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub

    Private Sub txtItemNo_RightToLeftChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtItemNo.RightToLeftChanged

    End Sub

    Private Sub txtItemNo_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtItemNo.TextChanged

    End Sub

    Private Sub frmPurchaseAdd_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
    End Sub

    Private Sub dgrdSelectItems_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)

    End Sub

    Private Sub txtSaleQty_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSaleQty.TextChanged
        Try
            ' Quantity is added to stock because this is a purchase. For example, 10 in stock,
            ' quantity 5 and price 20 give Qty Left 15, stock value 300 and item amount 100. If
            ' quantity or price cannot be converted, CDbl throws and the empty Catch leaves the
            ' later boxes unchanged, while Qty Left has already been updated.
            txtQtyLeft.Text = Val(txtQtyInStock.Text) + Val(txtSaleQty.Text)
            txtStockValue.Text = Val(CDbl(txtQtyLeft.Text) * CDbl(txtSalePrice.Text))
            txtItemAmount.Text = Val(CDbl(txtSaleQty.Text) * CDbl(txtSalePrice.Text))
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' A price change recomputes only the item amount. Qty Left and the stock value change only
    ''' when the quantity is edited or the item is added.
    ''' </summary>
    Private Sub txtSalePrice_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSalePrice.TextChanged

        Try
            txtItemAmount.Text = Val(CDbl(txtSaleQty.Text) * CDbl(txtSalePrice.Text))
        Catch ex As Exception
        End Try
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        Try
            ' The derived boxes are worked out again for the item and quantity now shown.
            txtSaleQty_TextChanged(sender, e)

            If txtItemNo.Text = "" Then
                MsgBox("Please Enter Item No.", vbCritical + vbOKOnly)
                Exit Sub
            ElseIf Val(txtSaleQty.Text) <= 0 Then
                MsgBox("Please Enter Qty.", vbCritical + vbOKOnly)
                txtSaleQty.Select()
                Exit Sub
            ElseIf txtSalePrice.Text = "" Then
                MsgBox("Please Enter Purchase Price!", vbCritical + vbOKOnly)
                Exit Sub
            ElseIf (MsgBox("Are You Sure To Add Items ? " & vbCr & "You Cannot Restore the Items Once You Add", vbYesNo + vbQuestion) = vbYes) Then
                Dim cmd As SqlCommand
                If conn.State = ConnectionState.Closed Then
                    conn.Open()
                End If
                ' The quantity and stock value written here come from txtSaleQty_TextChanged, which
                ' the start of this handler runs again for this item.
                str = "Update Items set Quantity=@Quantity,StockValue=@StockValue where ItemNo=(@ItemNo)"
                cmd = New SqlCommand(str, conn)
                cmd.Parameters.AddWithValue("@Quantity", txtQtyLeft.Text)
                cmd.Parameters.AddWithValue("@StockValue", Val(txtStockValue.Text))
                cmd.Parameters.AddWithValue("@ItemNo", txtItemNo.Text)
                cmd.ExecuteReader()
                ' Closing the connection also closes the reader opened by ExecuteReader. While
                ' that reader is open, the next command could not run on this connection.
                conn.Close()
                'Insert Into Purchase Items

                If conn.State = ConnectionState.Closed Then
                    conn.Open()
                End If
                ' The values are positional, so the parameters must follow the column order of the
                ' PurchaseItem table. The purchase number comes from txtSalesNo, so it must be
                ' filled in before the first Add.
                str = "Insert into PurchaseItem values(@PurchaseNo,@ItemNo,@ItemName,@Qty,@Price,@Amount)"
                Dim cmd3 As SqlCommand

                cmd3 = New SqlCommand(str, conn)
                cmd3.Parameters.AddWithValue("@PurchaseNo", txtSalesNo.Text)
                cmd3.Parameters.AddWithValue("@ItemNo", txtItemNo.Text)
                cmd3.Parameters.AddWithValue("@ItemName", txtItemName.Text)
                cmd3.Parameters.AddWithValue("@Qty", txtSaleQty.Text)
                cmd3.Parameters.AddWithValue("@Price", Val(txtSalePrice.Text))
                cmd3.Parameters.AddWithValue("@Amount", Val(txtItemAmount.Text))
                cmd3.ExecuteNonQuery()

                ' The grid only shows rows that are already written; Save does not read them back.
                Dim rw As Integer = dgrdItems.Rows.Add

                dgrdItems.Item(0, rw).Value = txtItemNo.Text
                dgrdItems.Item(1, rw).Value = txtItemName.Text
                dgrdItems.Item(2, rw).Value = txtSaleQty.Text
                dgrdItems.Item(3, rw).Value = txtSalePrice.Text
                dgrdItems.Item(4, rw).Value = txtItemAmount.Text

                ' This is a running sum over every added item. For example, an amount of 300 plus
                ' an item of 100 gives 400, and with misc 20 and discount 10 the total becomes
                ' 410.
                txtAmount.Text = Val(txtAmount.Text) + Val(txtItemAmount.Text)
                ' The total keeps any misc and discount already typed.
                txtTotalAmount.Text = Val(txtAmount.Text) + Val(txtMisc.Text) - Val(txtDiscount.Text)

                ' Clearing these boxes fires the quantity and price handlers again, and their
                ' empty Catch blocks absorb any conversion that fails on the emptied boxes.
                txtItemNo.Text = ""
                txtItemName.Clear()
                txtQtyInStock.Clear()
                txtSaleQty.Clear()
                txtQtyLeft.Clear()
                txtSalePrice.Clear()
                txtItemAmount.Clear()
            Else
                ' When the user cancels, the item is neither written nor added to the grid.
                MsgBox("The Process Was Cancelled", vbInformation + vbOKOnly)
                Exit Sub
            End If
        Catch ex As Exception
            MsgBox(ex.Message, vbCritical + vbOKOnly)
        End Try
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Try
            ' Blank misc and discount become "0", so the header stores 0 for them. Setting them
            ' fires their TextChanged handlers, which work out the same total again.
            If txtDiscount.Text = "" Then
                txtDiscount.Text = "0"
            End If
            If txtMisc.Text = "" Then
                txtMisc.Text = "0"
            End If
            Dim Vnd As Integer
            ' For example, a vendor amount of 1200 and a total of 350 give 1550. Val returns a
            ' Double, and assigning it to an Integer rounds it to a whole number.
            Vnd = Val(txtVendorAmount.Text) + Val(txtTotalAmount.Text)
            ' The prompt uses the name label on the default instance of frmQuickLaunch.
            If (MsgBox(frmQuickLaunch.lblFullName.Text & ", Are you Sure To Save The Records ?", vbQuestion + vbYesNo) = vbYes) Then
                If conn.State = ConnectionState.Closed Then
                    conn.Open()
                End If
                'Insert INto  Purchase

                str = "insert into Purchase values (@PurchaseNo,@Date,@VendorNo,@VendorName,@Address,@Amount,@Misc,@Discount,@TotalAmount)"

                Dim cmd2 As SqlCommand


                cmd2 = New SqlCommand(str, conn)
                cmd2.Parameters.AddWithValue("@PurchaseNo", txtSalesNo.Text)
                cmd2.Parameters.AddWithValue("@Date", txtDate.Text)
                cmd2.Parameters.AddWithValue("@VendorNo", txtVendorNo.Text)
                cmd2.Parameters.AddWithValue("@VendorName", txtVendorName.Text)
                cmd2.Parameters.AddWithValue("@Address", txtAddress.Text)
                cmd2.Parameters.AddWithValue("@Amount", Val(txtAmount.Text))
                cmd2.Parameters.AddWithValue("@Misc", Val(txtMisc.Text))
                cmd2.Parameters.AddWithValue("@Discount", Val(txtDiscount.Text))
                cmd2.Parameters.AddWithValue("@TotalAmount", Val(txtTotalAmount.Text))
                cmd2.ExecuteNonQuery()
                'Update In Vendor
                Dim cmd1 As SqlCommand
                ' The stored amount is replaced with the sum worked out above, which starts from
                ' the amount shown when the vendor was looked up.
                str = "Update Vendor Set Amount=@Amount Where VendorNo=(@VendorNo)"
                cmd1 = New SqlCommand(str, conn)
                cmd1.Parameters.AddWithValue("@Amount", Vnd)
                cmd1.Parameters.AddWithValue("@VendorNo", txtVendorNo.Text)
                cmd1.ExecuteReader()


                MsgBox("Records Added Successfully", vbInformation + vbOKOnly)
                ' clearAllFields resets only text and combo boxes, so the grid is emptied
                ' separately below.
                clearAllFields()

                ' This reloads the Purchase table in frmPurchase's dataset so the new header
                ' appears on that form.
                frmPurchase.PurchaseTableAdapter.Fill(frmPurchase.BravaZaDataSet.Purchase)
                dgrdItems.Rows.Clear()
                conn.Close()
                Me.Close()
            Else
                MsgBox("Process Was Cancelled!!", vbExclamation + vbOKOnly)
            End If
        Catch ex As Exception
            MsgBox(ex.Message, vbCritical + vbOKOnly)
        End Try
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' Closing does not undo the PurchaseItem rows or stock changes that btnAdd has already
        ' written.
        If (MsgBox("Are You Sure To Close " & Me.Text & " ?", vbYesNo + vbQuestion) = vbYes) Then
            Me.Close()
        End If
    End Sub

    Private Sub txtVendorNo_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtVendorNo.Click
    End Sub

    Private Sub txtVendorNo_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtVendorNo.KeyPress
        If Asc(e.KeyChar) = Keys.Enter Then
            Try
                If conn.State = ConnectionState.Closed Then
                    conn.Open()
                End If
                Dim cmd As SqlDataAdapter
                str = "Select * from Vendor Where VendorNo=@VendorNo"
                cmd = New SqlDataAdapter(str, conn)
                cmd.SelectCommand.Parameters.AddWithValue("@VendorNo", txtVendorNo.Text)
                Dim table As New DataTable
                cmd.Fill(table)
                If (table.Rows.Count = 0) Then
                    MsgBox("No Vendor Exists with This Vendor No.", vbCritical + vbOKOnly)
                    Exit Sub
                Else
                    ' Columns are read by position: 1 is the name, 2 and 3 are joined with a comma
                    ' for the address, and 5 is the vendor amount that Save adds to.
                    txtVendorName.Text = table.Rows(0)(1)
                    txtAddress.Text = table.Rows(0)(2) & ", " & table.Rows(0)(3)
                    txtVendorAmount.Text = table.Rows(0)(5)

                    txtItemNo.Select()
                End If
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub

    Private Sub txtVendorNo_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtVendorNo.TextChanged
    End Sub

    Private Sub dgrd_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)

    End Sub

    Private Sub txtDiscount_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDiscount.TextChanged
        Try
            txtTotalAmount.Text = Val(txtAmount.Text) + Val(txtMisc.Text) - Val(txtDiscount.Text)
        Catch ex As Exception
        End Try
    End Sub

    Private Sub txtQtyLeft_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtQtyLeft.TextChanged

    End Sub

    Private Sub txtStockValue_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtStockValue.TextChanged

    End Sub

    Private Sub Label3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label3.Click

    End Sub

    Private Sub txtVendorName_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtVendorName.KeyPress

        If Asc(e.KeyChar) = Keys.Enter Then
            Try
                If conn.State = ConnectionState.Closed Then
                    conn.Open()
                End If
                Dim cmd As SqlDataAdapter
                ' If several vendors share this name, the first row returned is used.
                str = "Select * from Vendor Where VendorName=@VendorName"
                cmd = New SqlDataAdapter(str, conn)
                cmd.SelectCommand.Parameters.AddWithValue("@VendorName", txtVendorName.Text)
                Dim table As New DataTable
                cmd.Fill(table)
                If (table.Rows.Count = 0) Then
                    MsgBox("No Vendor Found with This Vendor Name.", vbCritical + vbOKOnly)
                    Exit Sub
                Else
                    txtVendorNo.Text = table.Rows(0)(0)
                    txtAddress.Text = table.Rows(0)(2) & ", " & table.Rows(0)(3)
                    txtVendorAmount.Text = table.Rows(0)(5)

                    txtItemNo.Select()
                End If
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub

    Private Sub txtVendorName_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtVendorName.TextChanged

    End Sub

    Private Sub btnSelectVendor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelectVendor.Click
        ' The picker opens modally, so this form waits until it closes.
        frmPurchaseAddSelectVendor.ShowDialog()
    End Sub

    Private Sub btnSelectItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelectItem.Click
        frmPurchaseAddSelectItem.ShowDialog()
    End Sub

    Private Sub txtMisc_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtMisc.TextChanged
        Try
            ' This uses the same formula as the discount handler, and Val turns a blank box into
            ' 0. For example, amount 400, misc 20 and discount 10 give 410.
            txtTotalAmount.Text = Val(txtAmount.Text) + Val(txtMisc.Text) - Val(txtDiscount.Text)
        Catch ex As Exception
        End Try
    End Sub
End Class
