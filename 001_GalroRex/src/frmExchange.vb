' Lets a user reopen a saved sale by its number, return some or all of a sold line to stock, or
' add a new line, and then write the new sale total back. Pressing Enter in txtSalesNo loads the
' Sales header into the text boxes and the sale's SalesItem rows into dgrdItems. Clicking a grid
' row copies that line into the item boxes and reads the item's stock and cost from Items. The two
' quantity TextChanged handlers recompute the derived boxes, and btnRemove and btnAdd call them
' again before writing those values to Items and SalesItem. All database work shares the one
' connection conn, which is opened on demand, and btnSave writes the running total to Sales and
' closes the form.
Imports System.Data.SqlClient
Public Class frmExchange

    Private Sub frmExchange_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Sub clearAllFields()
        ' A control whose Text cannot be set is skipped rather than stopping the loop. Only direct
        ' children of the form are visited, so boxes inside panels or group boxes are not reached.
        On Error Resume Next
        Dim ctrl
        For Each ctrl In Me.Controls
            If TypeOf ctrl Is TextBox Or TypeOf ctrl Is ComboBox Then ctrl.Text = ""
        Next

    End Sub

    ''' <summary>
    ''' One connection serves the whole form and is built from the application setting. Each handler
    ''' opens it only if it is closed, and several handlers close it after their writes, so its
    ''' state carries over from one handler to the next.
    ''' </summary>
    Dim conn As New System.Data.SqlClient.SqlConnection(My.Settings.BravaZaConnectionString)
    ''' <summary>
    ''' Holds the SQL text of whichever query runs next; each handler sets it just before building
    ''' its command.
    ''' </summary>
    Dim str As String
    Private Sub txtSalesNo_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtSalesNo.KeyPress
        'Load Records
        Try
            ' Only the Enter key (character code 13) starts the lookup; other keys are typed
            ' normally.
            If Asc(e.KeyChar) = 13 Then
                If conn.State = ConnectionState.Closed Then
                    conn.Open()
                End If

                str = "Select * from Sales Where SalesNo=@SalesNo"
                Dim da As New SqlDataAdapter(str, conn)
                da.SelectCommand.Parameters.AddWithValue("@SalesNo", txtSalesNo.Text)
                Dim dt As New DataTable
                da.Fill(dt)

                ' An unknown sale number shows a message and empties the box so another number can
                ' be typed.
                If dt.Rows.Count = 0 Then
                    MsgBox("No Sales Record Exists With Sales Number " + txtSalesNo.Text, MsgBoxStyle.Critical)
                    txtSalesNo.Clear()
                Else
                    ' Sales columns are read by position into the matching boxes. Item 8 fills
                    ' both txtTotalAmount and txtPreviousAmount, so txtPreviousAmount keeps the
                    ' total as it was loaded, and later balances are measured against it.
                    txtSalesNo.Text = dt.Rows(0).Item(0)
                    txtDate.Text = dt.Rows(0).Item(1)
                    txtCustomerNo.Text = dt.Rows(0).Item(2)
                    txtCustomerName.Text = dt.Rows(0).Item(3)
                    txtAddress.Text = dt.Rows(0).Item(4)
                    txtSoldBy.Text = dt.Rows(0).Item(5)
                    txtTotalAmount.Text = dt.Rows(0).Item(8)
                    txtDiscount.Text = dt.Rows(0).Item(7)
                    txtAmount.Text = dt.Rows(0).Item(6)
                    txtPreviousAmount.Text = dt.Rows(0).Item(8)
                    If conn.State = ConnectionState.Closed Then
                        conn.Open()
                    End If
                    ' Lines are fetched by matching SalesItemNo to the sale number, the same key
                    ' that btnAdd inserts with and that btnRemove deletes or updates by.
                    Dim comm1 As New SqlDataAdapter("Select * from SalesItem where SalesItemNo=@SalesItemNo", conn)
                    comm1.SelectCommand.Parameters.AddWithValue("@SalesItemNo", txtSalesNo.Text)
                    Dim ds As New DataSet
                    comm1.Fill(ds, "SalesItem")
                    ' Binding the grid to the filled table gives it the SalesItem column order,
                    ' the same order btnAdd's insert uses. dgrdItems_Click and btnRemove address
                    ' cells by position: 1 item number, 2 name, 3 author, 4 quantity, 5 price, 6
                    ' amount.
                    dgrdItems.DataSource = ds.Tables(0)

                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try

    End Sub
    Dim Flag As Boolean
    Private Sub txtSalesNo_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSalesNo.TextChanged

    End Sub

    Private Sub dgrdItems_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgrdItems.CellContentClick

    End Sub
    ''' <summary>
    ''' Copies the clicked line into the item boxes, then looks up the item's current stock and cost
    ''' in Items so the exchange arithmetic has them.
    ''' </summary>
    Private Sub dgrdItems_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgrdItems.Click
        Try
            Dim row As Integer
            ' An empty grid has no current row, so this throws and the outer Catch shows the
            ' message.
            row = dgrdItems.CurrentRow.Index
            txtItemNo.Text = dgrdItems.Item(1, row).Value
            txtAuthor.Text = dgrdItems.Item(3, row).Value
            txtItemName.Text = dgrdItems.Item(2, row).Value
            txtSaleQty.Text = dgrdItems.Item(4, row).Value
            txtSalePrice.Text = dgrdItems.Item(5, row).Value
            txtItemAmount.Text = dgrdItems.Item(6, row).Value
            ' The inner Try swallows lookup failures. That includes an item number with no Items
            ' row, where Rows(0) throws, and in that case the stock and cost boxes keep their old
            ' text.
            Try
                If conn.State = ConnectionState.Closed Then
                    conn.Open()
                End If
                str = "Select * from Items Where ItemNo=@ItemNo"
                Dim da As New SqlDataAdapter(str, conn)
                da.SelectCommand.Parameters.AddWithValue("@ItemNo", txtItemNo.Text)
                Dim dt As New DataTable
                da.Fill(dt)

                txtQtyInStock.Text = dt.Rows(0).Item(9)
                txtCostPrice.Text = dt.Rows(0).Item(7)
            Catch ex As Exception

            End Try
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Error")
        End Try
    End Sub

    ''' <summary>
    ''' Recomputes the boxes as the return quantity is typed. Example: 5 sold at 20, 2 returned, 10
    ''' in stock at cost 12. This gives a remaining quantity of 3, a return amount of 40, an item
    ''' amount of 40, stock left of 12 and a stock value of 144.
    ''' </summary>
    Private Sub txtExchange_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtExchange.TextChanged
        Try
            ' Val turns an empty or non-numeric box into 0, so this line never throws.
            txtExchangeTotal.Text = Val(txtSaleQty.Text) - Val(txtExchange.Text)
            ' Visual Basic converts both strings to numbers before Val runs. An empty or
            ' non-numeric box therefore throws here, and the empty Catch leaves this box and the
            ' boxes after it unchanged.
            txtAmountReturn.Text = Val(txtSalePrice.Text * txtExchange.Text)
            txtItemAmount.Text = Val(txtSalePrice.Text * txtExchange.Text)
            ' Stock goes up by the returned quantity; txtSaleQty_TextChanged does the reverse and
            ' subtracts.
            txtQtyLeft.Text = Val(txtQtyInStock.Text) + Val(txtExchange.Text)
            txtStockValue.Text = Val(txtCostPrice.Text * txtQtyLeft.Text)
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Running sum of return amounts across confirmed removes and adds while the form is open. It
    ''' is an Integer, so each sum is rounded to a whole number.
    ''' </summary>
    Dim Amountreturn As Integer
    Private Sub btnRemove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRemove.Click
        'Remove Item From Kart
        Try
            ' The checks run in order and stop at the first empty box, before any prompt or
            ' database work.
            If txtItemNo.Text = "" Then
                MsgBox("Please Enter Item No", MsgBoxStyle.Critical)
                Return
            End If
            If txtSaleQty.Text = "" Then
                MsgBox("Please Enter Quantity", MsgBoxStyle.Critical)
                Return
            End If
            If txtSalePrice.Text = "" Then
                MsgBox("Please Enter Sale Price!", MsgBoxStyle.Critical)
                Return
            End If
            ' The return quantity must be above zero and no more than the quantity sold. With 5
            ' sold, 0 or 6 is refused, and 5 takes the whole-line branch below.
            If Val(txtExchange.Text) <= 0 Or Val(txtExchange.Text) > Val(txtSaleQty.Text) Then
                MsgBox("Please Enter A Return Qty. Not More Than The Qty. Sold", MsgBoxStyle.Critical)
                Return
            End If
            ' The derived boxes are worked out again for the row and quantity now shown.
            txtExchange_TextChanged(sender, e)
            Dim row As Integer
            Dim ans As MsgBoxResult
            ' The row index is captured before the prompt.
            row = dgrdItems.CurrentRow.Index
            ans = MsgBox("Are You Sure To Return Items ? " & Chr(13) & "You Cannot Restore the Items Once You Return", MsgBoxStyle.Question + MsgBoxStyle.YesNo)
            If ans = MsgBoxResult.Yes Then
                ' A whole-line return happens only when the exchange quantity equals the sold
                ' quantity; then the SalesItem row is deleted. A smaller quantity goes to the else
                ' branch, which keeps the row with the remaining count.
                If Val(txtSaleQty.Text) = Val(txtExchange.Text) Then
                    If conn.State = ConnectionState.Closed Then
                        conn.Open()
                    End If
                    ' Stock quantity and value come from txtQtyLeft and txtStockValue as
                    ' txtExchange_TextChanged computed them, so the item's stock rises by the
                    ' returned count.
                    str = "Update Items set Quantity=@Quantity,StockValue=@StockValue where ItemNo=(@ItemNo)"
                    Dim cmd1 As New SqlCommand(str, conn)
                    cmd1.Parameters.AddWithValue("@Quantity", txtQtyLeft.Text)
                    cmd1.Parameters.AddWithValue("@StockValue", txtStockValue.Text)
                    cmd1.Parameters.AddWithValue("@ItemNo", txtItemNo.Text)
                    cmd1.ExecuteReader()
                    ' Closing and reopening the connection ends the reader left open by
                    ' ExecuteReader before the next command runs on the same connection.
                    conn.Close()
                    If conn.State = ConnectionState.Closed Then
                        conn.Open()
                    End If
                    ' Matching both keys means only this item's line of this sale is deleted.
                    str = "delete from SalesItem where SalesItemNo=@SalesItemNo and ItemNo=@ItemNo"
                    Dim cmd As New SqlCommand(str, conn)
                    cmd.Parameters.AddWithValue("@SalesItemNo", txtSalesNo.Text)
                    cmd.Parameters.AddWithValue("@ItemNo", txtItemNo.Text)
                    cmd.ExecuteNonQuery()
                    ' The grid row is removed directly; the sale is not reloaded.
                    dgrdItems.Rows.Remove(dgrdItems.CurrentRow)
                    ' An empty discount becomes 0 so the total below subtracts nothing and the box
                    ' shows a number.
                    If txtDiscount.Text = "" Then
                        txtDiscount.Text = "0"
                    End If
                    Amountreturn = Val(Amountreturn) + Val(txtAmountReturn.Text)
                    ' Example: amount 200, item amount 40, discount 10, total as loaded 190. The
                    ' amount becomes 160, the total becomes 150, and the balance is 150 − 190 =
                    ' −40.
                    txtAmount.Text = Val(txtAmount.Text) - Val(txtItemAmount.Text)
                    txtTotalAmount.Text = Val(txtAmount.Text) - Val(txtDiscount.Text)
                    ' The balance is the new total minus the total as loaded, so a return gives a
                    ' negative figure equal to what goes back.
                    txtPreviousBal.Text = Val(txtTotalAmount.Text) - Val(txtPreviousAmount.Text)
                    txtItemNo.Text = ""
                    txtItemName.Clear()
                    txtQtyInStock.Clear()
                    txtSaleQty.Clear()
                    txtExchange.Clear()
                    txtSalePrice.Clear()
                    txtItemAmount.Clear()
                    txtAuthor.Clear()
                    txtQtyLeft.Clear()
                Else

                    ' For a partial return, stock is written the same way, and then the line is
                    ' updated instead of deleted.
                    If conn.State = ConnectionState.Closed Then
                        conn.Open()
                    End If
                    str = "Update Items set Quantity=@Quantity,StockValue=@StockValue where ItemNo=(@ItemNo)"
                    Dim cmd1 As New SqlCommand(str, conn)
                    cmd1.Parameters.AddWithValue("@Quantity", txtQtyLeft.Text)
                    cmd1.Parameters.AddWithValue("@StockValue", txtStockValue.Text)
                    cmd1.Parameters.AddWithValue("@ItemNo", txtItemNo.Text)
                    cmd1.ExecuteReader()
                    conn.Close()
                    If conn.State = ConnectionState.Closed Then
                        conn.Open()
                    End If
                    str = "Update SalesItem set Qty=@Qty,ItemAmount=@ItemAmount where SalesItemNo=@SalesItemNo and ItemNo=@ItemNo"
                    Dim cmd2 As New SqlCommand(str, conn)
                    ' The line keeps the sold quantity minus the exchange quantity, at the same price.
                    cmd2.Parameters.AddWithValue("@Qty", txtExchangeTotal.Text)
                    ' The amount is recomputed from the remaining quantity. With 5 sold at 20 and
                    ' 2 returned, this stores 3 × 20 = 60.
                    cmd2.Parameters.AddWithValue("@ItemAmount", Val(txtExchangeTotal.Text) * Val(txtSalePrice.Text))
                    cmd2.Parameters.AddWithValue("@SalesItemNo", txtSalesNo.Text)
                    cmd2.Parameters.AddWithValue("@ItemNo", txtItemNo.Text)
                    cmd2.ExecuteReader()
                    conn.Close()

                    ' Grid cells are overwritten in place to match the updated line, without
                    ' reloading from the database.
                    Dim rw As Integer
                    rw = dgrdItems.CurrentRow.Index
                    dgrdItems.Item(1, rw).Value = txtItemNo.Text
                    dgrdItems.Item(2, row).Value = txtItemName.Text
                    dgrdItems.Item(3, rw).Value = txtAuthor.Text
                    dgrdItems.Item(4, rw).Value = txtExchangeTotal.Text
                    dgrdItems.Item(5, rw).Value = txtSalePrice.Text
                    dgrdItems.Item(6, row).Value = txtItemAmount.Text

                    If txtDiscount.Text = "" Then
                        txtDiscount.Text = "0"
                    End If

                    ' txtItemAmount still holds the price times the returned quantity from
                    ' txtExchange_TextChanged, so the sale amount falls by the returned value
                    ' only.
                    txtAmount.Text = Val(txtAmount.Text) - Val(txtItemAmount.Text)
                    txtTotalAmount.Text = Val(txtAmount.Text) - Val(txtDiscount.Text)
                    txtPreviousBal.Text = Val(txtTotalAmount.Text) - Val(txtPreviousAmount.Text)

                    txtItemNo.Text = ""
                    txtItemName.Clear()
                    txtQtyInStock.Clear()
                    txtSaleQty.Clear()
                    txtExchange.Clear()
                    txtSalePrice.Clear()
                    txtItemAmount.Clear()

                    txtQtyLeft.Clear()

                End If
            Else
                ' Cancelling writes nothing and only clears the item boxes.
                MsgBox("The Process Was Cancelled", MsgBoxStyle.Information)
                txtItemNo.Text = ""
                txtItemName.Clear()
                txtQtyInStock.Clear()
                txtSaleQty.Clear()
                txtExchange.Clear()
                txtSalePrice.Clear()
                txtItemAmount.Clear()
            End If

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try


    End Sub

    ''' <summary>
    ''' Recomputes the boxes as the quantity for an added line is typed. Example: price 20, quantity
    ''' 3, stock 10, cost 12 gives an amount of 60, stock left of 7 and a stock value of 84.
    ''' </summary>
    Private Sub txtSaleQty_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSaleQty.TextChanged
        Try
            txtItemAmount.Text = Val(txtSalePrice.Text * txtSaleQty.Text)
            txtQtyLeft.Text = Val(txtQtyInStock.Text) - Val(txtSaleQty.Text)
            txtStockValue.Text = Val(txtQtyLeft.Text * txtCostPrice.Text)
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Adds a new line to the reopened sale. It takes the quantity out of stock in Items, inserts a
    ''' SalesItem row under the sale number and raises the sale amount.
    ''' </summary>
    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        'Save Item To Kart
        Try
            If txtItemNo.Text = "" Then
                MsgBox("Please Enter Item Code", MsgBoxStyle.Critical)
                Return
            End If
            If txtSaleQty.Text = "" Then
                MsgBox("Please Enter Quantity", MsgBoxStyle.Critical)
                Return
            End If
            If txtSalePrice.Text = "" Then
                MsgBox("Please Enter Sale Price!", MsgBoxStyle.Critical)
                Return
            End If
            ' The derived boxes are worked out again for the item and quantity now shown.
            txtSaleQty_TextChanged(sender, e)
            Dim ans As MsgBoxResult
            ans = MsgBox("Are You Sure To Add Items ? " & Chr(13) & "You Cannot Restore the Items Once You Add", MsgBoxStyle.Question + MsgBoxStyle.YesNo)
            If ans = MsgBoxResult.Yes Then

                If conn.State = ConnectionState.Closed Then
                    conn.Open()
                End If
                ' The stock change and the new line share one transaction. If the insert throws,
                ' the Catch closes the connection, which rolls the stock change back.
                Dim tr = conn.BeginTransaction()
                str = "Update Items set Quantity=@Quantity,StockValue=@StockValue where ItemNo=(@ItemNo)"
                Dim cmd1 As New SqlCommand(str, conn, tr)
                cmd1.Parameters.AddWithValue("@Quantity", txtQtyLeft.Text)
                cmd1.Parameters.AddWithValue("@StockValue", txtStockValue.Text)
                cmd1.Parameters.AddWithValue("@ItemNo", txtItemNo.Text)
                cmd1.ExecuteNonQuery()

                ' The connection was opened above and nothing has closed it inside the
                ' transaction, so this check does not reopen it.
                If conn.State = ConnectionState.Closed Then
                    conn.Open()
                End If
                ' The insert has no column list, so the values must follow the SalesItem column
                ' order: sale number, item number, name, author, quantity, price, amount.
                str = "Insert into SalesItem values(@SalesItemNo,@ItemNo,@ItemName,@Author,@Qty,@SalePrice,@ItemAmount)"
                Dim cmd As New SqlCommand(str, conn, tr)
                cmd.Parameters.AddWithValue("@SalesItemNo", txtSalesNo.Text)
                cmd.Parameters.AddWithValue("@ItemNo", txtItemNo.Text)
                cmd.Parameters.AddWithValue("@ItemName", txtItemName.Text)
                cmd.Parameters.AddWithValue("@Author", txtAuthor.Text)
                cmd.Parameters.AddWithValue("@Qty", txtSaleQty.Text)
                cmd.Parameters.AddWithValue("@SalePrice", txtSalePrice.Text)
                cmd.Parameters.AddWithValue("@ItemAmount", txtItemAmount.Text)
                cmd.ExecuteNonQuery()
                tr.Commit()
                conn.Close()
                Amountreturn = Val(Amountreturn) + Val(txtAmountReturn.Text)
                ' The sale amount rises by the new line's amount. For example, 160 plus 60 gives
                ' 220, and with a discount of 10 the total is 210.
                txtAmount.Text = Val(txtAmount.Text) + Val(txtItemAmount.Text)
                txtTotalAmount.Text = Val(txtAmount.Text) - Val(txtDiscount.Text)
                txtPreviousBal.Text = Val(txtTotalAmount.Text) - Val(txtPreviousAmount.Text)

                txtItemNo.Text = ""
                txtItemName.Clear()
                txtQtyInStock.Clear()
                txtSaleQty.Clear()
                txtExchange.Clear()
                txtAuthor.Clear()
                txtSalePrice.Clear()
                txtItemAmount.Clear()
            Else
                MsgBox("The Process Was Cancelled", MsgBoxStyle.Information)
                txtItemNo.Text = ""
                txtItemName.Clear()
                txtQtyInStock.Clear()
                txtSaleQty.Clear()
                txtExchange.Clear()
                txtAuthor.Clear()
                txtSalePrice.Clear()
                txtItemAmount.Clear()
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
            conn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Enter in the item number box loads that item's name, author, prices and stock in preparation
    ''' for adding a new line.
    ''' </summary>
    Private Sub txtItemNo_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtItemNo.KeyPress
        'Load Specific Book
        If Asc(e.KeyChar) = 13 Then
            Try
                If conn.State = ConnectionState.Closed Then
                    conn.Open()
                End If
                str = "Select * from Items where ItemNo=@ItemNo"
                Dim adp As New SqlDataAdapter(str, conn)
                adp.SelectCommand.Parameters.AddWithValue("@ItemNo", txtItemNo.Text)
                Dim dt As New DataTable
                adp.Fill(dt)
                ' An unknown item number only shows a message; the boxes keep their text.
                If dt.Rows.Count = 0 Then
                    MsgBox("No Item Exists With This Item No ", MsgBoxStyle.Critical)
                Else
                    ' Items columns are read by position here, as the item picker reads them:
                    ' 0 ItemNo, 2 ItemName, 7 CostPrice, 8 SellingPrice, 9 Quantity, 3 Standard.
                    txtItemNo.Text = dt.Rows(0).Item(0)
                    txtItemName.Text = dt.Rows(0).Item(2)
                    txtCostPrice.Text = dt.Rows(0).Item(7)
                    txtSalePrice.Text = dt.Rows(0).Item(8)
                    txtQtyInStock.Text = dt.Rows(0).Item(9)
                    txtAuthor.Text = dt.Rows(0).Item(3)
                End If
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical)

            End Try
        End If
    End Sub

    Private Sub txtItemNo_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtItemNo.TextChanged

    End Sub

    ''' <summary>
    ''' Writes the running totals back to the Sales header and closes the form. The empty Catch
    ''' below means a failure shows nothing and the form stays open.
    ''' </summary>
    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Try
            If MsgBox("Are You Sure To Save Records !", MsgBoxStyle.YesNo + MsgBoxStyle.Question) = MsgBoxResult.Yes Then
                'Save Records
                If conn.State = ConnectionState.Closed Then conn.Open()
                ' Amount and TotalAmount both take txtTotalAmount, and Discount is stored as zero.
                ' A loaded total of 150, for example, saves amount 150, total 150 and discount 0.
                str = "Update Sales Set Amount=@Amount,Discount='0.0000',TotalAmount=@TotalAmount Where SalesNo=@SalesNo"
                Dim cmd As New SqlCommand(str, conn)
                cmd.Parameters.AddWithValue("@Amount", txtTotalAmount.Text)
                cmd.Parameters.AddWithValue("@TotalAmount", txtTotalAmount.Text)
                cmd.Parameters.AddWithValue("@SalesNo", txtSalesNo.Text)
                cmd.ExecuteReader()
                conn.Close()
                MsgBox("Exchange Successfull!", MsgBoxStyle.Information)
                ' clearAllFields only empties text and combo boxes, so the grid is handled on its
                ' own below.
                clearAllFields()
                ' The grid is bound to the loaded SalesItem table, so it is emptied by unbinding it.
                dgrdItems.DataSource = Nothing
                Me.Close()
            Else
                MsgBox("Modification Process Cancelled By User", MsgBoxStyle.Exclamation)
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' The prompt names the form through its caption, and a No answer leaves everything as it
        ' is.
        If MsgBox("Are You Sure To Close " & Me.Text & " ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            Me.Close()
        End If
    End Sub

    Private Sub Label19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label19.Click

    End Sub

    Private Sub btnSelectItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelectItem.Click
        ' Opens the item picker modally through its default form instance; this handler reads
        ' nothing back after it closes.
        frmExchangeSelectItem.ShowDialog()
    End Sub
End Class
