''' <summary>
''' Records one sale and prints its invoice. Item and customer lookups fill the form's boxes, and
''' txtSaleQty_TextChanged derives the line's figures. Each btnAdd_Click writes the stock change to
''' Items and a SalesItem row at once, then adds the line to txtAmount. btnSave_Click then writes
''' the Sales header and an AccountRegister voucher, reloads the Sales list and prints from a fresh
''' query. All handlers share conn, which is opened only when closed, and the str buffer. Rows
''' written by Add stay in the database however Save ends, so lines must be added before Save.
''' </summary>
Public Class frmSalesAdd
    
    ''' <summary>
    ''' Shared by every handler. Lookups leave it open and write paths close it, so each use opens
    ''' it first if it is closed.
    ''' </summary>
    Dim conn As New SqlClient.SqlConnection(My.Settings.BravaZaConnectionString)
    ''' <summary>
    ''' Reused SQL text buffer; every handler assigns it before use, so its value only matters
    ''' inside one handler.
    ''' </summary>
    Dim str As String
    Dim Flag As Boolean
    ''' <summary>
    ''' Next voucher number, set in btnSave_Click; assigning the string "100001" converts it to
    ''' Integer.
    ''' </summary>
    Dim Total As Integer
    ''' <summary>
    ''' Me.Controls lists only the form's direct children, so boxes inside panels or group boxes
    ''' keep their text. On Error Resume Next skips any control whose late-bound Text cannot be set.
    ''' </summary>
    Sub clearAllFields()
        On error resume next
        Dim ctrl As Object
        For Each ctrl In Me.Controls
            If TypeOf ctrl Is TextBox Or TypeOf ctrl Is ComboBox Then ctrl.Text = ""
        Next
    End Sub
    Private Sub btnRemove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub frmSalesAdd_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The viewer stays hidden until btnSave_Click loads the invoice into it and shows it.
        CrystalReportViewer1.Visible = False
    End Sub

    Private Sub txtItemNo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtItemNo.Click

    End Sub

    ''' <summary>
    ''' Only Enter (character 13) runs the lookup. The match is on ISBN, but column 0 is then
    ''' written back into txtItemNo, so later steps see the item number rather than the typed ISBN.
    ''' </summary>
    Private Sub txtItemNo_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtItemNo.KeyPress
        If Asc(e.KeyChar) = 13 Then
            Try
                If conn.State = ConnectionState.Closed Then conn.Open()
                str = "Select * from Items where ISBN=@ISBN"
                Dim da As New SqlClient.SqlDataAdapter(str, conn)
                da.SelectCommand.Parameters.AddWithValue("@ISBN", txtItemNo.Text)
                Dim dt As New DataTable

                da.Fill(dt)

                ' With no match, the boxes keep whatever the previous item left in them. With
                ' several matches, only the first row is used.
                If dt.Rows.Count = 0 Then
                    MsgBox("No Item Exists With This ISBN ", MsgBoxStyle.Critical)
                Else
                    ' Fields are read by column position, as the item picker reads them: 0 item
                    ' no, 2 name, 7 cost, 8 sale price, 9 quantity, 1 category ("--" for a set),
                    ' 3 standard. Reordering Items columns breaks this.
                    txtItemNo.Text = dt.Rows(0).Item(0)
                    txtItemName.Text = dt.Rows(0).Item(2)
                    txtCostPrice.Text = dt.Rows(0).Item(7)
                    txtSalePrice.Text = dt.Rows(0).Item(8)
                    txtQtyInStock.Text = dt.Rows(0).Item(9)
                    txtAuthor.Text = dt.Rows(0).Item(1)
                    txtStd.Text = dt.Rows(0).Item(3)

                End If
            Catch ex As Exception
                ' Database errors and failed conversions, such as a null column assigned to Text,
                ' end here as a message.
                MsgBox(ex.Message, MsgBoxStyle.Critical)
            End Try
        End If
    End Sub

    Private Sub txtItemNo_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtItemNo.TextChanged

    End Sub

    Private Sub dgrdSelectItems_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)

    End Sub

    ''' <summary>
    ''' Runs on every keystroke and when btnAdd_Click calls it directly. Clearing the box on
    ''' rejection raises this event again with empty text. For example, with 5 in stock, typing 7
    ''' shows the message, and the re-run then sets qty left 5 and amount 0.
    ''' </summary>
    Private Sub txtSaleQty_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSaleQty.TextChanged
        Try
            ' Before any item is looked up, the stock box counts as 0, so any positive quantity is
            ' rejected.
            If Val(txtSaleQty.Text) > Val(txtQtyInStock.Text) Then
                MsgBox("Sale Qty Cannot Be More Than Current Stock Level", MsgBoxStyle.Critical, "Low Stock Level")
                txtSaleQty.Clear()
            Else

                ' With 10 in stock, 3 sold, cost 50 and sale price 80: 7 left, stock value 350,
                ' amount 240. An empty or non-numeric box counts as 0 through Val.
                txtQtyLeft.Text = Val(txtQtyInStock.Text) - Val(txtSaleQty.Text)
                txtStockValue.Text = Val(txtQtyLeft.Text) * Val(txtCostPrice.Text)
                txtItemAmount.Text = Val(txtSaleQty.Text) * Val(txtSalePrice.Text)
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub txtSalePrice_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtSalePrice.KeyPress
        

    End Sub

    Private Sub txtSalePrice_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSalePrice.TextChanged
        Try
           
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Order: validate, confirm, update stock, insert the SalesItem row, add a grid row, update the
    ''' totals, then clear the line.
    ''' </summary>
    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        ' The derived boxes are worked out again for the item and quantity now shown.
        txtSaleQty_TextChanged(sender, e)
        ' After a lookup this box holds the item number, which is the key for both the stock
        ' update and the SalesItem row.
        If txtItemNo.Text = "" Then
            MsgBox("Please Enter Item No.", MsgBoxStyle.Critical)
            Exit Sub
        End If

        ' Text that is empty, not a number, zero or negative is rejected.
        If Val(txtSaleQty.Text) <= 0 Then
            MsgBox("Please Enter Qty.", MsgBoxStyle.Critical)
            Exit Sub
        End If

        ' Only an empty price is rejected; non-numeric text passes and Val turns it into 0.
        If txtSalePrice.Text = "" Then
            MsgBox("Please Enter Sale Price!", MsgBoxStyle.Critical)
            Exit Sub
        End If
        Dim yn As MsgBoxResult
        ' Chr(13) splits the prompt across two lines.
        yn = MsgBox("Are You Sure To Add Items ? " & Chr(13) & "You Cannot Restore the Items Once You Add", vbQuestion + vbYesNo)
        If yn = vbYes Then
            If txtAuthor.Text = "--" Then
                ' The lowest item number in the set goes into INo and the highest (next query)
                ' into txtAdditionalTaxRate. Both queries need at least one Items_item row for the
                ' set, because Rows(0) is read without a check.
                str = "Select ItemNo from Items_item Where SetNo=@SetNo ORDER BY ItemNo Asc"
                Dim dtr As New SqlClient.SqlDataAdapter(str, conn)
                dtr.SelectCommand.Parameters.AddWithValue("@SetNo", txtItemNo.Text)
                Dim dtsr As New DataTable
                dtr.Fill(dtsr)
                INo.Text = dtsr.Rows(0).Item(0)

                str = "Select ItemNo from Items_item Where SetNo=@SetNo ORDER BY ItemNo DESC"
                Dim da As New SqlClient.SqlDataAdapter(str, conn)
                da.SelectCommand.Parameters.AddWithValue("@SetNo", txtItemNo.Text)
                Dim dt As New DataTable
                da.Fill(dt)

                txtAdditionalTaxRate.Text = dt.Rows(0).Item(0)
                ' Both texts must convert to Integer, so set members need numeric item numbers.
                Dim I As Integer = INo.Text
                Dim J As Integer = txtAdditionalTaxRate.Text

                For idx As Integer = I To J
                    Try
                        If conn.State = ConnectionState.Closed Then conn.Open()
                        str = "Select Quantity,StockValue,CostPrice from Items Where ItemNo=@ItemNo"
                        Dim daq1 As New SqlClient.SqlDataAdapter(str, conn)
                        daq1.SelectCommand.Parameters.AddWithValue("@ItemNo", CStr(idx))
                        Dim dtq1 As New DataTable
                        daq1.Fill(dtq1)
                        ' Each member is read afresh and loses the full sale quantity. For
                        ' example, stock 10, sale qty 2 and cost 30 give qty left 8 and stock
                        ' value 240.
                        Qty1.Text = dtq1.Rows(0).Item(0)
                        txtStockValue.Text = dtq1.Rows(0).Item(1)
                        txtCostPrice.Text = dtq1.Rows(0).Item(2)
                        txtQtyLeft.Text = Val(Qty1.Text) - Val(txtSaleQty.Text)

                    Catch ex As Exception

                    End Try
                    ' A failed read in the Try above is swallowed, and this update then uses
                    ' whatever txtQtyLeft and txtCostPrice hold.
                    If conn.State = ConnectionState.Closed Then conn.Open()
                    str = "Update Items set Quantity=@Quantity,StockValue=@StockValue where ItemNo=(@ItemNo)"
                    Dim cmd As New SqlClient.SqlCommand(str, conn)
                    cmd.Parameters.AddWithValue("@Quantity", txtQtyLeft.Text)
                    cmd.Parameters.AddWithValue("@StockValue", Val(txtCostPrice.Text) * Val(txtQtyLeft.Text))
                    cmd.Parameters.AddWithValue("@ItemNo", CStr(idx))
                    ' The reader is never read; conn.Close on the next line releases it before the
                    ' next pass reopens the connection.
                    cmd.ExecuteReader()
                    conn.Close()
                Next
            Else
                ' A single item uses the txtQtyLeft and txtStockValue computed in
                ' txtSaleQty_TextChanged, which the start of this handler runs again.
                If conn.State = ConnectionState.Closed Then conn.Open()
                str = "Update Items set Quantity=@Quantity,StockValue=@StockValue where ItemNo=(@ItemNo)"
                Dim cmd As New SqlClient.SqlCommand(str, conn)
                cmd.Parameters.AddWithValue("@Quantity", txtQtyLeft.Text)
                cmd.Parameters.AddWithValue("@StockValue", Val(txtStockValue.Text))
                cmd.Parameters.AddWithValue("@ItemNo", txtItemNo.Text)
                cmd.ExecuteReader()
                conn.Close()
            End If

            If conn.State = ConnectionState.Closed Then conn.Open()
            ' Values are matched to SalesItem columns by position, so the table's column order
            ' must follow this parameter list. The row is written before any Sales header exists.
            str = "Insert into SalesItem values(@SalesNo,@ItemNo,@ItemName,@Std,@Qty,@Price,@Amount)"
            Dim cmdq As New SqlClient.SqlCommand(str, conn)
            cmdq.Parameters.AddWithValue("@SalesNo", txtSalesNo.Text)
            cmdq.Parameters.AddWithValue("@ItemNo", txtItemNo.Text)
            cmdq.Parameters.AddWithValue("@ItemName", txtItemName.Text)
            cmdq.Parameters.AddWithValue("@Std", txtStd.Text)
            cmdq.Parameters.AddWithValue("@Qty", txtSaleQty.Text)
            cmdq.Parameters.AddWithValue("@Price", Val(txtSalePrice.Text))
            cmdq.Parameters.AddWithValue("@Amount", Val(txtItemAmount.Text))
            cmdq.ExecuteNonQuery()
            conn.Close()

            ' Cells are set by index: 0 item no, 1 name, 2 std, 3 qty, 4 price, 5 amount.
            Dim R As Integer = dgrdItems.Rows.Add
            dgrdItems.Item(0, R).Value = txtItemNo.Text
            dgrdItems.Item(2, R).Value = txtStd.Text
            dgrdItems.Item(1, R).Value = txtItemName.Text
            dgrdItems.Item(3, R).Value = txtSaleQty.Text
            dgrdItems.Item(4, R).Value = txtSalePrice.Text
            dgrdItems.Item(5, R).Value = txtItemAmount.Text
            ' Running gross across adds. For example, lines of 240 and 150 give 390, and with 40
            ' in txtDiscount the total becomes 350.
            txtAmount.Text = Val(txtAmount.Text) + Val(txtItemAmount.Text)
            ' The total is the gross amount less any discount already in txtDiscount.
            txtTotalAmount.Text = Val(txtAmount.Text) - Val(txtDiscount.Text)
            ' txtQtyInStock is cleared before txtSaleQty, so the re-run of txtSaleQty_TextChanged
            ' sees both empty and sets qty left, stock value and item amount to 0. txtCostPrice,
            ' txtQtyLeft and txtStockValue are not cleared here.
            txtItemNo.Text = ""
            txtItemName.Clear()
            txtQtyInStock.Clear()
            txtSaleQty.Clear()
            txtAuthor.Clear()
            txtSalePrice.Clear()
            txtItemAmount.Clear()
            txtStd.Clear()
        Else
            ' Cancelling writes nothing and clears most line boxes; txtAuthor and txtStd keep
            ' their text.
            MsgBox("The Process Was Cancelled", MsgBoxStyle.Information)
            txtItemNo.Text = ""
            txtItemName.Clear()
            txtQtyInStock.Clear()
            txtSaleQty.Clear()
            txtSalePrice.Clear()
            txtItemAmount.Clear()
        End If

    End Sub

    ''' <summary>
    ''' Recomputed on each keystroke from the running gross. A discount above the gross gives a
    ''' negative total, e.g. 100 less 150 gives -50.
    ''' </summary>
    Private Sub txtDiscount_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDiscount.TextChanged
        Try

            txtTotalAmount.Text = Val(txtAmount.Text) - Val(txtDiscount.Text)
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' An empty sales number closes the form without writing anything.
    ''' </summary>
    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Try
            If txtSalesNo.Text = "" Then
                Me.Close()

                Exit Sub
            End If


            If txtDiscount.Text = "" Then
                txtDiscount.Text = "0"
            End If

            ' Empty customer fields get fixed placeholder values before the confirm prompt, so
            ' they are written into both Sales and AccountRegister.
            If txtCustomerNo.Text = "" Then
                txtCustomerNo.Text = "10001"
            End If

            If txtCustomerName.Text = "" Then
                txtCustomerName.Text = "Cash Sale"
            End If

            If txtAddress.Text = "" Then
                txtAddress.Text = "--"
            End If
            Dim yn As MsgBoxResult
            yn = MsgBox("Are you Sure TO Save The Records ?", vbQuestion + vbYesNo)
            If yn = vbYes Then
                If conn.State = ConnectionState.Closed Then conn.Open()
                ' Columns are matched by position. Amount and Discount are passed as text, while
                ' the total goes through Val.
                str = "insert into Sales values (@SalesNo,@Date,@CustomerNo,@CustomerName,@Address,@SoldBy,@Amount,@Discount,@TotalAmount)"
                Dim cmd As New SqlClient.SqlCommand(str, conn)
                cmd.Parameters.AddWithValue("@SalesNo", txtSalesNo.Text)
                cmd.Parameters.AddWithValue("@Date", txtDate.Text)
                cmd.Parameters.AddWithValue("@CustomerNo", txtCustomerNo.Text)
                cmd.Parameters.AddWithValue("@CustomerName", txtCustomerName.Text)
                cmd.Parameters.AddWithValue("@Address", txtAddress.Text)
                cmd.Parameters.AddWithValue("@SoldBy", txtSoldBy.Text)
                cmd.Parameters.AddWithValue("@Amount", txtAmount.Text)
                cmd.Parameters.AddWithValue("@Discount", txtDiscount.Text)
                cmd.Parameters.AddWithValue("@TotalAmount", Val(txtTotalAmount.Text))
                cmd.ExecuteNonQuery()
                
                '' Adding Data Into Account Register
                Try


                    ' The voucher number starts at 100001 on an empty table; otherwise it is
                    ' column 0 of the highest VoucherNo row plus 1, so 100045 gives 100046.
                    If conn.State = ConnectionState.Closed Then conn.Open()
                    str = "Select * from AccountRegister"
                    Dim da As New SqlClient.SqlDataAdapter(str, conn)
                    Dim dt As New DataTable

                    da.Fill(dt)
                    If dt.Rows.Count = 0 Then
                        Total = "100001"
                    Else
                        str = "Select * from AccountRegister ORDER BY VoucherNo DESC"
                        Dim da1 As New SqlClient.SqlDataAdapter(str, conn)
                        Dim dt1 As New DataTable
                        da1.Fill(dt1)
                        Total = Val(dt1.Rows(0).Item(0) + 1)
                    End If

                    ' The month is taken from the current clock, not from txtDate, so it can
                    ' differ from the stored date.
                    str = "Insert Into AccountRegister Values (@VoucherNo,@Date,@Month,'10001','Sales','Cash',@CustomerName,'--',@TotalAmount,'0',@Narration)"
                    Dim cmdq As New SqlClient.SqlCommand(str, conn)
                    cmdq.Parameters.AddWithValue("@VoucherNo", CStr(Total))
                    cmdq.Parameters.AddWithValue("@Date", txtDate.Text)
                    cmdq.Parameters.AddWithValue("@Month", Format(Now, "MMMM"))
                    cmdq.Parameters.AddWithValue("@CustomerName", txtCustomerName.Text)
                    cmdq.Parameters.AddWithValue("@TotalAmount", Val(txtTotalAmount.Text))
                    cmdq.Parameters.AddWithValue("@Narration", "Sales from : " & txtCustomerName.Text)
                    cmdq.ExecuteNonQuery()
                    conn.Close()

                Catch ex As Exception
                    ' A voucher failure is only reported. The Sales row is already written, and
                    ' the code goes on to the success message and the invoice.
                    MsgBox(ex.Message, MsgBoxStyle.Critical)
                End Try

                MsgBox("Records Added Successfully", MsgBoxStyle.Information)
                ' Reloads the sales list on frmSales so the new header appears there.
                frmSales.SalesTableAdapter.Fill(frmSales.BravaZaDataSet.Sales)
                dgrdItems.Rows.Clear()
                conn.Close()
                ' The invoice uses its own connection, which the Finally below closes even if a
                ' fill or the print throws.
                Dim myConnstring As String = My.Settings.BravaZaConnectionString
                Dim Sqlconn As SqlClient.SqlConnection = New SqlClient.SqlConnection(myConnstring)

                Sqlconn.Open()
                Try

                    Dim myCommand As String
                    myCommand = "SELECT * FROM Sales where SalesNo=@SalesNo"
                    Dim daSales As SqlClient.SqlDataAdapter = New SqlClient.SqlDataAdapter(myCommand, Sqlconn)
                    daSales.SelectCommand.Parameters.AddWithValue("@SalesNo", txtSalesNo.Text)
                    Dim ds As DataSet = New DataSet()
                    daSales.Fill(ds, "Sales")

                    myCommand = "SELECT * FROM StoreInfo where StoreName=@StoreName"
                    Dim da2 As SqlClient.SqlDataAdapter = New SqlClient.SqlDataAdapter(myCommand, Sqlconn)
                    ' The store row is chosen by the company name shown on frmQuickLaunch.
                    da2.SelectCommand.Parameters.AddWithValue("@StoreName", frmQuickLaunch.lblCompanyName.Text)
                    da2.Fill(ds, "StoreInfo")

                    ' SalesItem rows are filtered on SalesItemNo equal to the sales number.
                    myCommand = "SELECT * FROM SalesItem where SalesItemNo=@SalesItemNo"
                    Dim da3 As SqlClient.SqlDataAdapter = New SqlClient.SqlDataAdapter(myCommand, Sqlconn)
                    da3.SelectCommand.Parameters.AddWithValue("@SalesItemNo", txtSalesNo.Text)
                    da3.Fill(ds, "SalesItem")

                    Dim rpt As New rptSalesInvoice
                    rpt.SetDataSource(ds)
                    CrystalReportViewer1.ReportSource = rpt
                    CrystalReportViewer1.Show()
                    ' Sends the report to the printer as well as showing it in the viewer.
                    CrystalReportViewer1.PrintReport()


                Finally
                    Sqlconn.Close()
                End Try

                ' The form stays open for the next sale. Only top-level boxes are blanked, and the
                ' grid was already cleared above.
                clearAllFields()
            Else
                ' Declining the save writes no header, but stock changes and SalesItem rows from
                ' earlier adds remain.
                MsgBox("Process Was Cancelled!!", MsgBoxStyle.Exclamation)
                clearAllFields()
                dgrdItems.Rows.Clear()
                Me.Close()
            End If
        Catch ex As Exception
            ' A failure in the header insert lands here, with the form left as it was.
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    ''' <summary>
    ''' Closing asks for confirmation first; nothing is written or undone.
    ''' </summary>
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Dim yn As MsgBoxResult
        yn = MsgBox("Are You Sure To Close " & Me.Text & " ?", vbYesNo + vbQuestion)
        If yn = vbYes Then
            Me.Close()
        End If
    End Sub

    Private Sub txtCustomerNo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCustomerNo.Click

    End Sub

    ''' <summary>
    ''' Enter looks up the customer by number and fills number, name and address from columns 0, 1
    ''' and 2.
    ''' </summary>
    Private Sub txtCustomerNo_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtCustomerNo.KeyPress
        Try
            If Asc(e.KeyChar) = 13 Then
                If conn.State = ConnectionState.Closed Then conn.Open()
                str = "Select * from Customer Where CustomerNo=@CustomerNo"
                Dim da As New SqlClient.SqlDataAdapter(str, conn)
                da.SelectCommand.Parameters.AddWithValue("@CustomerNo", txtCustomerNo.Text)
                Dim dt As New DataTable
                da.Fill(dt)

                ' With no match the three boxes keep their current text.
                If dt.Rows.Count = 0 Then
                    MsgBox("No Customer Exists With This Customer No.", MsgBoxStyle.Critical)
                Else
                    txtCustomerNo.Text = dt.Rows(0).Item(0)
                    txtCustomerName.Text = dt.Rows(0).Item(1)
                    txtAddress.Text = dt.Rows(0).Item(2)
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub txtCustomerNo_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCustomerNo.TextChanged

    End Sub

    Private Sub dgrd_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)

    End Sub

    Private Sub txtAddress_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtAddress.TextChanged

    End Sub

    Private Sub btnSelectCustomer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelectCustomer.Click
        ' ShowDialog blocks this form until the picker closes.
        frmSalesAddSelectCustomers.ShowDialog()
    End Sub

    ''' <summary>
    ''' Enter matches the typed name against the StudentName column; with several matches only the
    ''' first row is used.
    ''' </summary>
    Private Sub txtCustomerName_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtCustomerName.KeyPress
        Try
            If Asc(e.KeyChar) = 13 Then
                If conn.State = ConnectionState.Closed Then conn.Open()
                str = "Select * from Customer Where StudentName=@StudentName"
                Dim da As New SqlClient.SqlDataAdapter(str, conn)
                da.SelectCommand.Parameters.AddWithValue("@StudentName", txtCustomerName.Text)
                Dim dt As New DataTable
                da.Fill(dt)

                If dt.Rows.Count = 0 Then
                    MsgBox("No Customer Exists With This Customer Name.", MsgBoxStyle.Critical)
                Else
                    txtCustomerNo.Text = dt.Rows(0).Item(0)
                    txtCustomerName.Text = dt.Rows(0).Item(1)
                    txtAddress.Text = dt.Rows(0).Item(2)
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub txtCustomerName_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCustomerName.TextChanged

    End Sub

    Private Sub btnSelectItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelectItem.Click
        ' ShowDialog blocks until the item picker closes.
        frmSalesAddSelectItem.ShowDialog()
    End Sub

    Private Sub txtQtyInStock_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtQtyInStock.TextChanged

    End Sub

    Private Sub btnSelectSet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    
End Class
