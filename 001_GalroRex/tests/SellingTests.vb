Imports System.Reflection

''' <summary>
''' Sales, exchanges and damaged stock, through the forms that frmMain's Selling menu opens.
''' Customers, items and item sets are recorded first with the INSERTs of their own screens.
''' </summary>
Public Class SellingTests
    Inherits ShopTest

    ''' <summary>
    ''' Stock and prices the tests trace: I1 starts at quantity 40 and sells at 15, I2 at 10 and 25,
    ''' I3 at 50 and 4. These are the tenth and ninth values of each row. Customer 10002 is the one
    ''' the sales tests pick or type.
    ''' </summary>
    Private Sub RecordCustomerAndItems()
        Execute("Insert Into Customer Values(@p0,@p1,@p2,@p3)", "10002", "Asha Rao", "Std 5", "0113")
        Execute("Insert Into Items values (@p0,@p1,@p2,@p3,@p4,@p5,@p6,@p7,@p8,@p9,@p10,@p11)", "I1", "Text", "Algebra", "Std 5", "A4", "Penguin", "Smith", 10, 15, "40", 400, "")
        Execute("Insert Into Items values (@p0,@p1,@p2,@p3,@p4,@p5,@p6,@p7,@p8,@p9,@p10,@p11)", "I2", "Text", "Biology", "Std 6", "A5", "Orbit", "Jones", 20, 25, "10", 200, "")
        Execute("Insert Into Items values (@p0,@p1,@p2,@p3,@p4,@p5,@p6,@p7,@p8,@p9,@p10,@p11)", "I3", "Note", "Notebook", "Std 7", "A5", "Orbit", "--", 2, 4, "50", 100, "")
    End Sub

    ''' <summary>A set (numbered 300) of items 201 and 202, as the item set screen records it.</summary>
    Private Sub RecordSet()
        ' Members 201 and 202 start at 40 and 10 in stock. Set 300 sells at 40, and its two
        ' Items_Item rows give one of each member per set, so selling two sets lowers each member
        ' by two.
        Execute("Insert Into Items values (@p0,@p1,@p2,@p3,@p4,@p5,@p6,@p7,@p8,@p9,@p10,@p11)", "201", "Text", "Reader", "Std 5", "A4", "Penguin", "Smith", 10, 15, "40", 400, "")
        Execute("Insert Into Items values (@p0,@p1,@p2,@p3,@p4,@p5,@p6,@p7,@p8,@p9,@p10,@p11)", "202", "Text", "Atlas", "Std 5", "A4", "Penguin", "Smith", 20, 30, "10", 200, "")
        Execute("Insert Into Items Values (@p0,'--',@p1,@p2,@p3,'--','--','0.00',@p4,@p5,'0.00','--')", "300", "Std 5 Set", "Std 5", "--", 40, "10")
        Execute("Insert Into Items_Item values (@p0,@p1,@p2,@p3,@p4,@p5)", "300", "201", "Reader", "1", 15, 15)
        Execute("Insert Into Items_Item values (@p0,@p1,@p2,@p3,@p4,@p5)", "300", "202", "Atlas", "1", 30, 30)
    End Sub

    ''' <summary>Sale 10001 of three Algebra (I1) to Asha Rao, as the sales screen records it.</summary>
    Private Sub RecordSale(Optional no As String = "10001", Optional customer As String = "Asha Rao")
        ' Only the sale rows are written here and item stock is not lowered, so later stock
        ' figures still start from the quantities of RecordCustomerAndItems. The line is 3 × 15 =
        ' 45, matching Amount 45, Discount 0 and TotalAmount 45.
        Execute("insert into Sales values (@p0,@p1,@p2,@p3,@p4,@p5,@p6,@p7,@p8)", no, "2024/03/01", "10002", customer, "Std 5", "Store Admin", 45, 0, 45)
        Execute("Insert into SalesItem values(@p0,@p1,@p2,@p3,@p4,@p5,@p6)", no, "I1", "Algebra", "Std 5", "3", 15, 45)
    End Sub

    Private Sub RecordWriteOff(no As String, description As String)
        ' A write-off of 2 Algebra at 10 each, so the line and the header both carry 20. Stock is
        ' left as recorded.
        Execute("Insert Into DamageStock values (@p0,@p1,@p2,@p3)", no, "2024/03/01", description, 20)
        Execute("Insert into DamageStockItem values(@p0,@p1,@p2,@p3,@p4,@p5,@p6)", no, "I1", "Algebra", "2", 10, 20, "Torn")
    End Sub

    ''' <summary>Types a value in a box and presses Enter; on the UI thread.</summary>
    Private Shared Sub TypeAndEnter(box As TextBox, text As String)
        ' The text is set before the key press so the Enter handler reads the new value; ChrW(13)
        ' is the carriage return that Enter produces.
        box.Text = text
        Raise(box, "OnKeyPress", New KeyPressEventArgs(ChrW(13)))
    End Sub

    ''' <summary>Double-clicks a row of the selector that a click opens as a dialog.</summary>
    Private Sub PickFrom(Of T As Form)(click As Action, grid As Func(Of T, DataGridView), Optional row As Integer = 0)
        ' The click is started rather than run because it only returns once the selector dialog
        ' closes. Waiting on it afterwards lets the click's own code finish before the test goes
        ' on.
        Dim picking = Start(click)
        Dim picker = WaitFor(Of T)()
        ' The true argument makes this a double-click, which picks the row and closes the
        ' selector.
        Run(Sub() ClickRow(grid(picker), row, True))
        Wait(picking)
    End Sub

    ''' <summary>Presses a button and answers Yes to its confirmation, then the messages that follow.</summary>
    Private Function Confirm(click As Action, ParamArray thenOk() As String) As String
        ' Boxes are answered in the order they appear: Yes to the confirmation, then OK to each
        ' message in thenOk, whose texts must come in that same order. The confirmation's text is
        ' returned so callers can check what was asked.
        Dim clicking = Start(click)
        Dim asked = Answer("Yes")
        For Each message In thenOk
            Assert.Contains(message, Answer("OK"))
        Next
        Wait(clicking)
        Return asked
    End Function

    ''' <summary>The rows a query gives, each as its values joined by |, amounts without trailing zeros.</summary>
    Private Function Rows(sql As String) As String()
        ' Decimals are written with "0.##", so 45.00 reads "45" and 8.50 reads "8.5"; other values
        ' go through CStr.
        Return Query(sql).Rows.Cast(Of DataRow).Select(Function(r) String.Join("|", r.ItemArray.Select(Function(v) If(TypeOf v Is Decimal, CDec(v).ToString("0.##"), CStr(v))))).ToArray()
    End Function

    Private Function Stock(item As String) As Integer
        ' The item number is placed in the SQL text as given. A number with no row makes Rows(0)
        ' throw, so only recorded items can be asked for.
        Return CInt(Query("Select Quantity from Items where ItemNo='" & item & "'").Rows(0)(0))
    End Function

    ''' <summary>Opens the add form from the sales list; the first sale shows it as a dialog.</summary>
    Private Function OpenSalesAdd(ByRef adding As IAsyncResult) As frmSalesAdd
        ' The menu click opens the sales list and returns, so it is run directly. The Add New
        ' click is started because it returns only when the add form closes; the caller gets it
        ' through adding and waits on it after cancelling.
        Run(Sub() Forms.frmMain.mnuSales.PerformClick())
        adding = Start(Sub() Forms.frmSales.btnAddNew.PerformClick())
        Return WaitFor(Of frmSalesAdd)()
    End Function

    <Fact>
    Public Sub SellingTwoItemsToAPickedCustomerSavesTheSaleAndItsVoucher()
        RecordCustomerAndItems()
        LogIn()
        Dim adding As IAsyncResult = Nothing
        Dim add = OpenSalesAdd(adding)
        ' With the Sales table empty, the form offers 10001.
        Assert.Equal("10001", Ui(Function() add.txtSalesNo.Text))
        ' Row 0 is Asha Rao, the only customer recorded.
        PickFrom(Of frmSalesAddSelectCustomers)(Sub() add.btnSelectCustomer.PerformClick(), Function(f) f.dgrdItems)
        ' A quantity typed for Biology stays when Algebra is picked instead.
        PickFrom(Of frmSalesAddSelectItem)(Sub() add.btnSelectItem.PerformClick(), Function(f) f.dgrdItems, 1)
        Run(Sub() add.txtSaleQty.Text = "3")
        ' Row 0 of the item selector is Algebra (I1) and row 1 is Biology (I2), as the saved lines
        ' below confirm.
        PickFrom(Of frmSalesAddSelectItem)(Sub() add.btnSelectItem.PerformClick(), Function(f) f.dgrdItems, 0)
        Assert.Contains("Add Items", Confirm(Sub() add.btnAdd.PerformClick()))
        PickFrom(Of frmSalesAddSelectItem)(Sub() add.btnSelectItem.PerformClick(), Function(f) f.dgrdItems, 1)
        Run(Sub() add.txtSaleQty.Text = "2")
        Confirm(Sub() add.btnAdd.PerformClick())
        ' Saving asks a confirmation containing Save and then reports success. Stock and rows are
        ' checked only after the form is cancelled and the started click has returned.
        Assert.Contains("Save", Confirm(Sub() add.btnSave.PerformClick(), "Added Successfully"))
        ' The invoice comes up on the add form.
        Assert.Equal(2, Ui(Function() Viewed(add.CrystalReportViewer1, "SalesItem", 0).Length))
        Confirm(Sub() add.btnCancel.PerformClick())
        Wait(adding)

        ' 40 − 3 = 37 Algebra and 10 − 2 = 8 Biology remain.
        Assert.Equal(37, Stock("I1"))
        Assert.Equal(8, Stock("I2"))
        ' TotalAmount is 3 × 15 + 2 × 25 = 45 + 50 = 95, and the same 95 is entered as income in
        ' AccountRegister.
        Assert.Equal({"10002|Asha Rao|Std 5|Store Admin|95"}, Rows("Select CustomerNo, CustomerName, City, SoldBy, TotalAmount from Sales"))
        Assert.Equal({"I1|Algebra|3|45", "I2|Biology|2|50"}, Rows("Select ItemNo, ItemName, Qty, ItemAmount from SalesItem where SalesItemNo='10001' ORDER BY ItemNo"))
        Assert.Equal({"Sales|Asha Rao|95"}, Rows("Select AccountName, PaidTo, Income from AccountRegister"))
    End Sub

    <Fact>
    Public Sub SellingASetTypedByNumberToACustomerTypedByNumberLowersItsMembers()
        RecordCustomerAndItems()
        RecordSet()
        LogIn()
        Dim adding As IAsyncResult = Nothing
        Dim add = OpenSalesAdd(adding)
        ' Enter in the number boxes looks up the customer and the item. The set fills in its own
        ' name and the '--' author of its row.
        Run(Sub() TypeAndEnter(add.txtCustomerNo, "10002"))
        Run(Sub() TypeAndEnter(add.txtItemNo, "300"))
        Assert.Equal({"Asha Rao", "Std 5 Set", "--"}, Ui(Function() {add.txtCustomerName.Text, add.txtItemName.Text, add.txtAuthor.Text}))
        Run(Sub()
                add.txtSaleQty.Text = "2"
                add.txtDiscount.Text = "10"
            End Sub)
        Confirm(Sub() add.btnAdd.PerformClick())
        Confirm(Sub() add.btnSave.PerformClick(), "Added Successfully")
        Confirm(Sub() add.btnCancel.PerformClick())
        Wait(adding)

        ' Each set holds one of each member, so two sets take 40 − 2 = 38 of item 201 and 10 − 2 =
        ' 8 of item 202.
        Assert.Equal({38, 8}, {Stock("201"), Stock("202")})
        ' The sale line keeps the set's own number, at 2 × 40 = 80; with the discount of 10 the
        ' total becomes 80 − 10 = 70.
        Assert.Equal({"300|Std 5|2|80"}, Rows("Select ItemNo, Std, Qty, ItemAmount from SalesItem where SalesItemNo='10001'"))
        ' A discount typed before the item is added still comes off the total.
        Assert.Equal({"Asha Rao|80|10|70"}, Rows("Select CustomerName, Amount, Discount, TotalAmount from Sales"))
    End Sub

    <Fact>
    Public Sub TheTrialStopsTheSixthSale()
        ' Five sales are written straight to the tables, numbered 10001 to 10005.
        For i = 1 To 5
            RecordSale("1000" & i)
        Next
        LogIn()
        Run(Sub() Forms.frmMain.mnuSales.PerformClick())
        Dim adding = Start(Sub() Forms.frmSales.btnAddNew.PerformClick())
        ' The trial message comes before the activation form, so it is answered first. Closing
        ' that form lets the Add New click return without any add form open.
        Assert.Contains("5 Sales in Trial", Answer("OK"))
        Dim activate = WaitFor(Of frmActivate)()
        Run(Sub() activate.Close())
        Wait(adding)
        Assert.False(Ui(Function() Application.OpenForms.OfType(Of frmSalesAdd)().Any()))
    End Sub

    <Fact>
    Public Sub TheSalesListShowsAndSearchesTheSales()
        RecordSale("10001", "Asha Rao")
        RecordSale("10002", "Ben Cole")
        LogIn()
        Run(Sub() Forms.frmMain.mnuSales.PerformClick())
        Dim list = Ui(Function() Forms.frmSales)
        Assert.Equal(2, Ui(Function() list.dgrdItems.Rows.Count))
        ' Column 3 of the grid holds the customer name. Once "As" is typed, sale 10001 shows, so
        ' the number filter no longer narrows the list.
        Run(Sub() list.txtItemNo.Text = "10002")
        Assert.Equal("Ben Cole", Ui(Function() CStr(list.dgrdItems.Rows.Cast(Of DataGridViewRow).Single().Cells(3).Value)))
        Run(Sub() list.ToolStripTextBox1.Text = "As")
        Assert.Equal("Asha Rao", Ui(Function() CStr(list.dgrdItems.Rows.Cast(Of DataGridViewRow).Single().Cells(3).Value)))
        ' Both sales are dated 2024/03/01, so a date of 2023 matches none.
        Run(Sub() list.txtSalesDate.Text = "2023")
        Assert.Equal(0, Ui(Function() list.dgrdItems.Rows.Count))
        Run(Sub() list.btnShowAll.PerformClick())
        Assert.Equal(2, Ui(Function() list.dgrdItems.Rows.Count))
    End Sub

    <Fact>
    Public Sub DoubleClickingASaleShowsItsInvoice()
        RecordSale()
        LogIn()
        Run(Sub() Forms.frmMain.mnuSales.PerformClick())
        Dim list = Ui(Function() Forms.frmSales)
        ' The double-click opens the invoice as a dialog, so it is started here and waited on
        ' after Cancel.
        Dim viewing = Start(Sub() ClickRow(list.dgrdItems, 0, True))
        Dim invoice = WaitFor(Of frmSalesEdit)()
        ' The address box shows the sale's City value, Std 5, as written by RecordSale.
        Assert.Equal({"10001", "Asha Rao", "Std 5", "Store Admin"}, Ui(Function() {invoice.txtSalesNo.Text, invoice.txtCustomerName.Text, invoice.txtAddress.Text, invoice.txtSoldBy.Text}))
        Assert.Equal("Algebra", Ui(Function() CStr(invoice.dgrdItems.Rows.Cast(Of DataGridViewRow).Single().Cells("ItemNameDataGridViewTextBoxColumn").Value)))
        Confirm(Sub() invoice.btnCancel.PerformClick())
        Wait(viewing)
    End Sub

    <Fact>
    Public Sub DeletingASaleRemovesItAndItsLines()
        RecordSale("10001")
        RecordSale("10002")
        LogIn()
        Run(Sub() Forms.frmMain.mnuSales.PerformClick())
        Dim list = Ui(Function() Forms.frmSales)
        ' Row 0 is sale 10001, as the checks below confirm.
        Run(Sub() ClickRow(list.dgrdItems, 0))
        ' Both the sale and its SalesItem lines go, and the grid drops to the one remaining sale.
        Assert.Contains("Delete", Confirm(Sub() list.btnDelete.PerformClick(), "Deleted Successfully"))
        Assert.Equal(1, Ui(Function() list.dgrdItems.Rows.Count))
        Assert.Equal(0, Query("Select * from Sales where SalesNo='10001'").Rows.Count)
        Assert.Equal(0, Query("Select * from SalesItem where SalesItemNo='10001'").Rows.Count)
    End Sub

    <Fact>
    Public Sub PrintAllAndPrintSelectedShowTheSalesInTheReport()
        RecordSale("10001")
        RecordSale("10002")
        LogIn()
        Run(Sub() Forms.frmMain.mnuSales.PerformClick())
        Dim list = Ui(Function() Forms.frmSales)
        ' Print All reveals the report panel and fills the report's Sales table with every listed
        ' sale.
        Run(Sub() list.PrintAllToolStripMenuItem.PerformClick())
        Assert.True(Ui(Function() list.Panel1.Visible))
        Assert.Equal(2, Ui(Function() Viewed(list.CrystalReportViewer1, "Sales", 0).Length))
        Run(Sub()
                ' Print Selected narrows the report to the clicked sale and its one SalesItem
                ' line.
                ClickRow(list.dgrdItems, 1)
                list.PrintSelectedToolStripMenuItem.PerformClick()
            End Sub)
        Assert.Equal(1, Ui(Function() Viewed(list.CrystalReportViewer1, "Sales", 0).Length))
        Assert.Equal(1, Ui(Function() Viewed(list.CrystalReportViewer1, "SalesItem", 0).Length))
    End Sub

    <Fact>
    Public Sub AnExchangeReturnsPartOfALineAddsItemsAndChangesTheTotal()
        RecordCustomerAndItems()
        RecordSale()
        LogIn()
        Run(Sub() Forms.frmMain.mnuExchange.PerformClick())
        Dim ex = Ui(Function() Forms.frmExchange)
        ' Enter in the sale number box loads the sale and its customer.
        Run(Sub() TypeAndEnter(ex.txtSalesNo, "10001"))
        Assert.Equal("Asha Rao", Ui(Function() ex.txtCustomerName.Text))
        ' Remove with no return quantity is refused.
        Run(Sub() ClickRow(ex.dgrdItems, 0))
        ' Started because the refusal shows a message box, which must be answered before the click
        ' returns.
        Dim refusing = Start(Sub() ex.btnRemove.PerformClick())
        Assert.Contains("Return Qty", Answer("OK"))
        Wait(refusing)
        ' One of the three Algebra comes back; the row is clicked again after the quantity.
        Run(Sub()
                ex.txtExchange.Text = "1"
                ClickRow(ex.dgrdItems, 0)
            End Sub)
        ' Returning 1 of 3 leaves the Algebra line at 2 × 15 = 30 and its stock at 40 + 1 = 41.
        Assert.Contains("Return Items", Confirm(Sub() ex.btnRemove.PerformClick()))
        ' A Biology typed by number; a quantity that isn't a number is refused and leaves its stock.
        Run(Sub()
                TypeAndEnter(ex.txtItemNo, "I2")
                ex.txtSaleQty.Text = "1x"
            End Sub)
        ' The only message is one about numbers, and Biology stock stays at its recorded 10.
        Confirm(Sub() ex.btnAdd.PerformClick(), "numeric")
        Assert.Equal(10, Stock("I2"))
        Run(Sub() ex.txtSaleQty.Text = "1")
        ' The accepted quantity brings Biology to 10 − 1 = 9 and adds a line of 1 × 25.
        Confirm(Sub() ex.btnAdd.PerformClick())
        ' A Notebook picked from the list after its quantity.
        Run(Sub() ex.txtSaleQty.Text = "2")
        Dim picking = Start(Sub() ex.btnSelectItem.PerformClick())
        Dim picker = WaitFor(Of frmExchangeSelectItem)()
        Run(Sub()
                ' Row 2 of the selector is Notebook (I3). The tool button takes the clicked row
                ' and closes the selector, which lets the started click return.
                ClickRow(picker.dgrdItems, 2)
                picker.ToolStripButton1.PerformClick()
            End Sub)
        Wait(picking)
        ' Two Notebooks at 4 give a line of 8 and leave stock at 50 − 2 = 48.
        Confirm(Sub() ex.btnAdd.PerformClick())
        ' The success message is matched with its own spelling, and saving closes and disposes the
        ' form.
        Confirm(Sub() ex.btnSave.PerformClick(), "Exchange Successfull")
        Assert.True(Ui(Function() ex.IsDisposed))

        Assert.Equal({41, 9, 48}, {Stock("I1"), Stock("I2"), Stock("I3")})
        Assert.Equal({"I1|Std 5|2|30", "I2|Std 6|1|25", "I3|Std 7|2|8"}, Rows("Select ItemNo, Std, Qty, ItemAmount from SalesItem where SalesItemNo='10001' ORDER BY ItemNo"))
        ' 30 + 25 + 8 = 63.
        Assert.Equal({"63"}, Rows("Select TotalAmount from Sales"))
    End Sub

    <Fact>
    Public Sub WritingOffItemsLowersStockAndListsTheWriteOff()
        RecordCustomerAndItems()
        LogIn()
        Run(Sub() Forms.frmMain.mnuDamagedStock.PerformClick())
        ' Started because the add form stays open until Save closes it, which is when this click
        ' returns.
        Dim adding = Start(Sub() Forms.frmDamageStock.btnAddNew.PerformClick())
        Dim add = WaitFor(Of frmDamageStockAdd)()
        ' One item typed by number, after a quantity typed for another; one picked from the list.
        Run(Sub()
                TypeAndEnter(add.txtItemNo, "I2")
                add.txtQtyDamage.Text = "2"
                ' Typing I1 after I2 replaces the item but keeps the quantity 2 typed in between.
                TypeAndEnter(add.txtItemNo, "I1")
                add.txtItemDescription.Text = "Torn"
            End Sub)
        ' Quantity in stock shows 40, Algebra's recorded quantity, before anything is saved.
        Assert.Equal({"Algebra", "40"}, Ui(Function() {add.txtItemName.Text, add.txtQtyInStock.Text}))
        Confirm(Sub() add.btnAdd.PerformClick())
        ' Row 1 of the selector is Biology (I2).
        PickFrom(Of frmDamageStockSelectItem)(Sub() add.btnSelect.PerformClick(), Function(f) f.dgrdItems, 1)
        ' A quantity that isn't a number is refused, and the stock stays as it was.
        Run(Sub() add.txtQtyDamage.Text = "1x")
        Confirm(Sub() add.btnAdd.PerformClick(), "numeric")
        Assert.Equal(10, Stock("I2"))
        Run(Sub()
                add.txtQtyDamage.Text = "1"
                add.txtItemDescription.Text = "Wet"
                add.txtDescription.Text = "Roof leak"
            End Sub)
        Confirm(Sub() add.btnAdd.PerformClick())
        ' Saving reports "Successfully Added" and closes the add form, which ends the started
        ' click.
        Confirm(Sub() add.btnSave.PerformClick(), "Successfully Added")
        Wait(adding)

        ' 40 − 2 = 38 Algebra and 10 − 1 = 9 Biology remain. Write-off lines are priced at the
        ' eighth value of each item row, giving 2 × 10 and 1 × 20.
        Assert.Equal({38, 9}, {Stock("I1"), Stock("I2")})
        Assert.Equal({"I1|Algebra|2|20|Torn", "I2|Biology|1|20|Wet"}, Rows("Select ItemNo, ItemName, Quantity, ItemAmount, Reason from DamageStockItem where ItemAdjustmentNo='10001' ORDER BY ItemNo"))
        Dim list = Ui(Function() Forms.frmDamageStock)
        ' Grid columns 0, 2 and 3 hold the number, description and amount; the amount is 20 + 20 =
        ' 40 from both lines.
        Assert.Equal({"10001", "Roof leak", "40"}, Ui(Function() {CStr(list.dgrdItems.Item(0, 0).Value), CStr(list.dgrdItems.Item(2, 0).Value), CDec(list.dgrdItems.Item(3, 0).Value).ToString("0")}))
    End Sub

    <Fact>
    Public Sub DoubleClickingAWriteOffShowsItsItems()
        RecordWriteOff("10001", "Roof leak")
        LogIn()
        Run(Sub() Forms.frmMain.mnuDamagedStock.PerformClick())
        Dim list = Ui(Function() Forms.frmDamageStock)
        ' The double-click opens the details as a dialog, so it is started and waited on after
        ' Cancel is answered Yes.
        Dim viewing = Start(Sub() ClickRow(list.dgrdItems, 0, True))
        Dim details = WaitFor(Of frmDamageStockEdit)()
        Assert.Equal({"10001", "Roof leak"}, Ui(Function() {details.txtAdjustmentId.Text, details.txtDescription.Text}))
        ' The item grid's reason column shows the Torn reason written by RecordWriteOff.
        Assert.Equal("Torn", Ui(Function() CStr(details.dgrdItems.Rows.Cast(Of DataGridViewRow).Single().Cells("DataGridViewTextBoxColumn7").Value)))
        Confirm(Sub() details.btnCancel.PerformClick())
        Wait(viewing)
    End Sub

    <Fact>
    Public Sub DeletingAWriteOffRemovesItAndItsItems()
        RecordWriteOff("10001", "Roof leak")
        RecordWriteOff("10002", "Dropped")
        LogIn()
        Run(Sub() Forms.frmMain.mnuDamagedStock.PerformClick())
        Dim list = Ui(Function() Forms.frmDamageStock)
        Run(Sub() ClickRow(list.dgrdItems, 0))
        ' Deleting 10001 removes its header and its DamageStockItem line and leaves 10002 listed.
        Confirm(Sub() list.btnDelete.PerformClick(), "Deleted Successfully")
        Assert.Equal(1, Ui(Function() list.dgrdItems.Rows.Count))
        Assert.Equal(0, Query("Select * from DamageStock where AdjustmentNo='10001'").Rows.Count)
        Assert.Equal(0, Query("Select * from DamageStockItem where ItemAdjustmentNo='10001'").Rows.Count)
    End Sub

    <Fact>
    Public Sub PrintAllAndPrintSelectedShowTheWriteOffsInTheReport()
        RecordWriteOff("10001", "Roof leak")
        RecordWriteOff("10002", "Dropped")
        LogIn()
        Run(Sub() Forms.frmMain.mnuDamagedStock.PerformClick())
        Dim list = Ui(Function() Forms.frmDamageStock)
        Run(Sub() list.PrintAllToolStripMenuItem.PerformClick())
        ' Print All shows both write-offs; Print Selected then narrows the report to the clicked
        ' one and its one item line.
        Assert.Equal(2, Ui(Function() Viewed(list.CrystalReportViewer1, "DamageStock", 0).Length))
        Run(Sub()
                ClickRow(list.dgrdItems, 1)
                list.PrintSelectedToolStripMenuItem.PerformClick()
            End Sub)
        Assert.Equal(1, Ui(Function() Viewed(list.CrystalReportViewer1, "DamageStock", 0).Length))
        Assert.Equal(1, Ui(Function() Viewed(list.CrystalReportViewer1, "DamageStockItem", 0).Length))
    End Sub
End Class
