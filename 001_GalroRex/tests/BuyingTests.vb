Imports System.Reflection

''' <summary>
''' Purchases, purchase orders and purchase returns, through the forms that frmMain's Buying menu
''' opens. Vendors and items are recorded first with the INSERTs of the vendor and item screens.
''' </summary>
Public Class BuyingTests
    Inherits ShopTest

    ''' <summary>
    ''' Seeds one vendor and two items that the stock and balance checks below build on. V1 starts
    ''' with an Amount of 1000. I1 costs 12.5, with 40 in stock worth 500 (12.5 × 40). I2 costs 20,
    ''' with 10 in stock worth 200.
    ''' </summary>
    Private Sub RecordVendorAndItems()
        Execute("Insert Into Vendor Values(@p0,@p1,@p2,@p3,@p4,@p5)", "V1", "Acme Books", "1 Main St", "Leeds", "0113", 1000)
        Execute("Insert Into Items values (@p0,@p1,@p2,@p3,@p4,@p5,@p6,@p7,@p8,@p9,@p10,@p11)", "I1", "Text", "Algebra", "Std 5", "A4", "Penguin", "Smith", 12.5, 15, "40", 500, "")
        Execute("Insert Into Items values (@p0,@p1,@p2,@p3,@p4,@p5,@p6,@p7,@p8,@p9,@p10,@p11)", "I2", "Text", "Biology", "Std 6", "A5", "Orbit", "Jones", 20, 25, "10", 200, "")
    End Sub

    ''' <summary>Presses Enter in a box; on the UI thread.</summary>
    Private Shared Sub PressEnter(box As TextBox)
        ' ChrW(13) is the carriage return that the Enter key produces in a KeyPress event, so the
        ' form's number lookup runs as if the key had been typed.
        Raise(box, "OnKeyPress", New KeyPressEventArgs(ChrW(13)))
    End Sub

    ''' <summary>Picks the first row of the selector that a click opens as a dialog.</summary>
    Private Sub PickFrom(Of T As Form)(click As Action, grid As Func(Of T, DataGridView))
        ' The click goes through Start rather than Run because the dialog it opens holds the click
        ' until a row is chosen. The test waits on it only after the row has been clicked, and
        ' waiting earlier would hang.
        Dim picking = Start(click)
        Dim picker = WaitFor(Of T)()
        ' The grid selector lets each caller name the picker's grid. Row 0 is clicked twice, and
        ' that second click is what takes the row and closes the dialog.
        Run(Sub() ClickRow(grid(picker), 0, True))
        Wait(picking)
    End Sub

    ''' <summary>Adds the line in the add form's item boxes, answering its confirmation.</summary>
    Private Sub AddLine(click As Action)
        ' The Add button asks for confirmation before the line joins the form's grid. The started
        ' click can finish only after the question containing "Add Items" is answered Yes.
        Dim adding = Start(click)
        Assert.Contains("Add Items", Answer("Yes"))
        Wait(adding)
    End Sub

    ''' <summary>Saves the add form, answering its confirmation and the success message.</summary>
    Private Sub Save(click As Action)
        ' Saving shows two message boxes in turn, first the Save question and then the success
        ' notice. They are answered in that order, and only then is the click waited on.
        Dim saving = Start(click)
        Assert.Contains("Save", Answer("Yes"))
        Assert.Contains("Added Successfully", Answer("OK"))
        Wait(saving)
    End Sub

    ''' <summary>
    ''' Writes a finished purchase straight to the tables. The vendor parameter goes into the vendor
    ''' name column, while the vendor number is V1 in each case.
    ''' </summary>
    Private Sub RecordPurchase(no As String, vendor As String)
        ' The date ends in the last digit of the number, so 10001 and 10002 fall on different days
        ' that the date search can tell apart. The figures add up: 225 is the two lines below (125
        ' + 100), plus 10 misc, less 5 discount, giving 230.
        Execute("insert into Purchase values (@p0,@p1,@p2,@p3,@p4,@p5,@p6,@p7,@p8)", no, "2024/03/0" & no.Last(), "V1", vendor, "1 Main St, Leeds", 225, 10, 5, 230)
        Execute("Insert into PurchaseItem values(@p0,@p1,@p2,@p3,@p4,@p5)", no, "I1", "Algebra", "10", 12.5, 125)
        Execute("Insert into PurchaseItem values(@p0,@p1,@p2,@p3,@p4,@p5)", no, "I2", "Biology", "5", 20, 100)
    End Sub

    <Fact>
    Public Sub RecordingAPurchaseRaisesStockAndTheVendorsBalance()
        RecordVendorAndItems()
        LogIn()
        ' frmPurchase is opened from the Buying menu first, because the Add New button used next
        ' is on that list form.
        Run(Sub() Forms.frmMain.mnuPurchases.PerformClick())
        ' This click stays pending while frmPurchaseAdd is open and is joined only after the save,
        ' further down.
        Dim adding = Start(Sub() Forms.frmPurchase.btnAddNew.PerformClick())
        Dim add = WaitFor(Of frmPurchaseAdd)()
        ' The vendor picked from the list is changed for one typed by number.
        PickFrom(Of frmPurchaseAddSelectVendor)(Sub() add.btnSelectVendor.PerformClick(), Function(f) f.dgrdItems)
        Assert.Equal("Acme Books", Ui(Function() add.txtVendorName.Text))
        ' V2 is inserted while the add form is already open, so the lookup by number has to read
        ' the Vendor table when Enter is pressed. That lookup replaces the picked V1, as the saved
        ' VendorNo shows.
        Execute("Insert Into Vendor Values(@p0,@p1,@p2,@p3,@p4,@p5)", "V2", "Brill", "2 Low St", "York", "0904", 500)
        Run(Sub()
                add.txtVendorNo.Text = "V2"
                PressEnter(add.txtVendorNo)
            End Sub)
        ' One item picked from the list, one typed by number.
        PickFrom(Of frmPurchaseAddSelectItem)(Sub() add.btnSelectItem.PerformClick(), Function(f) f.dgrdItems)
        ' A quantity of 10 for I1, the item picked from the list, at its cost of 12.5 gives the
        ' 125 line.
        Run(Sub() add.txtSaleQty.Text = "10")
        AddLine(Sub() add.btnAdd.PerformClick())
        ' Its quantity is typed before the number is looked up.
        Run(Sub()
                add.txtItemNo.Text = "I2"
                add.txtSaleQty.Text = "5"
                PressEnter(add.txtItemNo)
            End Sub)
        ' The lookup fills the name, the stock of 10 and the cost price shown to two decimals. The
        ' quantity of 5 typed before Enter is kept for the line, which comes to 5 × 20 = 100.
        Assert.Equal({"Biology", "10", "20.00"}, Ui(Function() {add.txtItemName.Text, add.txtQtyInStock.Text, add.txtSalePrice.Text}))
        AddLine(Sub() add.btnAdd.PerformClick())
        Run(Sub()
                add.txtMisc.Text = "10"
                add.txtDiscount.Text = "5"
            End Sub)
        ' Misc and discount are set before saving: 225 + 10 − 5 = 230.
        Save(Sub() add.btnSave.PerformClick())
        Wait(adding)

        ' Stock rises by each purchased quantity, and stock value by each line amount. I1 goes 40
        ' + 10 = 50 and 500 + 125 = 625. I2 goes 10 + 5 = 15 and 200 + 100 = 300.
        Dim items = Query("Select ItemNo, Quantity, StockValue from Items order by ItemNo")
        Assert.Equal({"50", "625"}, {CStr(items.Rows(0)(1)), CDec(items.Rows(0)(2)).ToString("0")})
        Assert.Equal({"15", "300"}, {CStr(items.Rows(1)(1)), CDec(items.Rows(1)(2)).ToString("0")})
        ' The first purchase in an empty table is numbered 10001.
        Dim lines = Query("Select ItemNo, Qty, ItemAmount from PurchaseItem where ItemPurchaseNo='10001' order by ItemNo")
        Assert.Equal(2, lines.Rows.Count)
        Assert.Equal(125D, CDec(lines.Rows(0)(2)))
        Assert.Equal(100D, CDec(lines.Rows(1)(2)))
        Dim header = Query("Select VendorNo, Amount, TotalAmount from Purchase where PurchaseNo='10001'")
        Assert.Equal("V2", header.Rows(0)(0))
        Assert.Equal({225D, 230D}, {CDec(header.Rows(0)(1)), CDec(header.Rows(0)(2))})
        ' Only the vendor bought from is credited. V1 stays at 1000, and V2 goes from 500 to 500 +
        ' 230 = 730.
        Assert.Equal({1000D, 730D}, Query("Select Amount from Vendor order by VendorNo").Rows.Cast(Of DataRow)().Select(Function(r) CDec(r(0))).ToArray())
        ' The list form shows the new purchase once the add form closes.
        Assert.Equal(1, Ui(Function() Forms.frmPurchase.dgrdItems.Rows.Count))
    End Sub

    <Fact>
    Public Sub TheTrialStopsTheSixthPurchase()
        RecordVendorAndItems()
        ' Five purchases already on record; the trial allows no more.
        For i = 1 To 5
            RecordPurchase("1000" & i, "Acme Books")
        Next
        LogIn()
        Run(Sub() Forms.frmMain.mnuPurchases.PerformClick())
        Dim adding = Start(Sub() Forms.frmPurchase.btnAddNew.PerformClick())
        ' The trial notice comes before any add form and is answered OK. The activation form
        ' follows it, and closing that form ends the Add New click.
        Assert.Contains("Trial", Answer("OK"))
        Dim activate = WaitFor(Of frmActivate)()
        Run(Sub() activate.Close())
        Wait(adding)
        ' Checks for a visible add form only, so a hidden instance would not fail the test.
        Assert.False(Ui(Function() Application.OpenForms.OfType(Of frmPurchaseAdd)().Any(Function(f) f.Visible)))
    End Sub

    <Fact>
    Public Sub PurchasesAreListedSearchedAndViewedWithTheirLines()
        RecordVendorAndItems()
        RecordPurchase("10001", "Acme Books")
        RecordPurchase("10002", "Brill")
        LogIn()
        Run(Sub() Forms.frmMain.mnuPurchases.PerformClick())
        Dim list = WaitFor(Of frmPurchase)()
        Assert.Equal(2, Ui(Function() list.dgrdItems.Rows.Count))
        ' The box named txtCity filters on the vendor name column: "Bri" keeps only 10002,
        ' recorded for Brill.
        Run(Sub() list.txtCity.Text = "Bri")
        Assert.Equal("10002", Ui(Function() CStr(list.dgrdItems.Item(0, 0).Value)))
        Assert.Equal(1, Ui(Function() list.dgrdItems.Rows.Count))
        ' Each box's search replaces the one before. "Bri" is still in txtCity, yet 10001 (Acme
        ' Books) shows for its date.
        Run(Sub() list.txtSalesDate.Text = "2024/03/01")
        Assert.Equal("10001", Ui(Function() CStr(list.dgrdItems.Item(0, 0).Value)))
        ' Both purchase numbers contain "1000", so the number search brings back the two rows.
        Run(Sub() list.txtItemNo.Text = "1000")
        Assert.Equal(2, Ui(Function() list.dgrdItems.Rows.Count))

        ' Row 1 in list order is 10002. Clicking it twice opens the view form as a dialog, so the
        ' click is started and joined after the view closes.
        Dim viewing = Start(Sub() ClickRow(list.dgrdItems, 1, True))
        Dim view = WaitFor(Of frmPurchaseEdit)()
        ' The total shows with two decimals: 230 becomes "230.00".
        Assert.Equal({"10002", "Brill", "230.00"}, Ui(Function() {view.txtSalesNo.Text, view.txtVendorName.Text, view.txtTotalAmount.Text}))
        ' Column 1 of the view grid holds each line's item number.
        Assert.Equal({"I1", "I2"}, Ui(Function() view.dgrdItems.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CStr(r.Cells(1).Value)).ToArray()))
        Dim closing = Start(Sub() view.btnCancel.PerformClick())
        ' Cancel asks before closing. Both the cancel click and the double-click that opened the
        ' view are joined after the answer.
        Assert.Contains("Close", Answer("Yes"))
        Wait(closing)
        Wait(viewing)
    End Sub

    <Fact>
    Public Sub DeletingAPurchaseRemovesItAndItsLines()
        RecordVendorAndItems()
        RecordPurchase("10001", "Acme Books")
        LogIn()
        Run(Sub() Forms.frmMain.mnuPurchases.PerformClick())
        Dim list = WaitFor(Of frmPurchase)()
        ' Selecting and deleting share one started call, because the delete blocks on its
        ' confirmation until the answers below are given.
        Dim deleting = Start(Sub()
                                 ClickRow(list.dgrdItems, 0)
                                 list.btnDelete.PerformClick()
                             End Sub)
        Assert.Contains("Delete", Answer("Yes"))
        Assert.Contains("Deleted Successfully", Answer("OK"))
        Wait(deleting)
        Assert.Equal(0, Query("Select * from Purchase").Rows.Count)
        ' Deleting a purchase also removes its PurchaseItem lines.
        Assert.Equal(0, Query("Select * from PurchaseItem").Rows.Count)
        Assert.Equal(0, Ui(Function() list.dgrdItems.Rows.Count))
    End Sub

    <Fact>
    Public Sub PrintAllAndPrintSelectedShowThePurchasesInTheReport()
        RecordVendorAndItems()
        RecordPurchase("10001", "Acme Books")
        RecordPurchase("10002", "Brill")
        LogIn()
        Run(Sub() Forms.frmMain.mnuPurchases.PerformClick())
        Dim list = WaitFor(Of frmPurchase)()
        Run(Sub() list.PrintAllToolStripMenuItem.PerformClick())
        ' Print All makes Panel1, which holds the report viewer, visible.
        Assert.True(Ui(Function() list.Panel1.Visible))
        ' Print All puts both purchase headers into the report's Purchase table.
        Assert.Equal(2, Ui(Function() Viewed(list.CrystalReportViewer1, "Purchase", 0).Length))
        Run(Sub()
                ClickRow(list.dgrdItems, 0)
                list.PrintSelectedToolStripMenuItem.PerformClick()
            End Sub)
        ' Print Selected narrows the report to row 0, purchase 10001, whose two lines fill
        ' PurchaseItem.
        Assert.Equal(1, Ui(Function() Viewed(list.CrystalReportViewer1, "Purchase", 0).Length))
        Assert.Equal(2, Ui(Function() Viewed(list.CrystalReportViewer1, "PurchaseItem", 0).Length))
    End Sub

    Private Sub RecordOrder(no As String, vendor As String)
        ' Writes an order with "--" as its description. Line quantities are text, and the author
        ' and publisher columns are copied from the item.
        Execute("insert into PurchaseOrder values (@p0,@p1,@p2,@p3,@p4,@p5)", no, "2024/04/0" & no.Last(), "V1", vendor, "1 Main St, Leeds", "--")
        Execute("Insert into PurchaseOrderItem values(@p0,@p1,@p2,@p3,@p4,@p5,@p6)", no, "I1", "Algebra", "A4", "Smith", "Penguin", "3")
        Execute("Insert into PurchaseOrderItem values(@p0,@p1,@p2,@p3,@p4,@p5,@p6)", no, "I2", "Biology", "A5", "Jones", "Orbit", "2")
    End Sub

    <Fact>
    Public Sub RecordingAPurchaseOrderSavesItsLinesAndLeavesStockAlone()
        RecordVendorAndItems()
        LogIn()
        Run(Sub() Forms.frmMain.mnuPurchaseOrders.PerformClick())
        Dim adding = Start(Sub() Forms.frmPurchaseOrder.btnAddNew.PerformClick())
        Dim add = WaitFor(Of frmPurchaseOrderAdd)()
        PickFrom(Of frmPurchaseOrderAddSelectVendor)(Sub() add.btnSelectVendor.PerformClick(), Function(f) f.dgrdItems)
        ' The item list opens modeless; its Select button takes the clicked row.
        Run(Sub() add.btnSelect.PerformClick())
        ' WaitFor is enough here, with no Start, because this item list opens modeless and the
        ' Select click returns at once.
        Dim picker = WaitFor(Of frmPurchaseOrderAddSelectItem)()
        Run(Sub()
                ClickRow(picker.dgrdItems, 0)
                ' ToolStripButton1 takes the row that was clicked and copies it into the add form.
                picker.ToolStripButton1.PerformClick()
            End Sub)
        Run(Sub() add.txtSaleQty.Text = "3")
        AddLine(Sub() add.btnAdd.PerformClick())
        ' Unlike the purchase test, Enter is pressed before the quantity is typed, and the line
        ' still takes 2.
        Run(Sub()
                add.txtItemNo.Text = "I2"
                PressEnter(add.txtItemNo)
                add.txtSaleQty.Text = "2"
            End Sub)
        ' On this form the box named txtQtyInStock shows the item's author, Jones, and
        ' txtPublisher shows Orbit.
        Assert.Equal({"Biology", "Jones", "Orbit"}, Ui(Function() {add.txtItemName.Text, add.txtQtyInStock.Text, add.txtPublisher.Text}))
        AddLine(Sub() add.btnAdd.PerformClick())
        Save(Sub() add.btnSave.PerformClick())
        Wait(adding)

        Dim header = Query("Select VendorNo, VendorName from PurchaseOrder where PurchaseOrderNo='10001'")
        Assert.Equal({"V1", "Acme Books"}, {CStr(header.Rows(0)(0)), CStr(header.Rows(0)(1))})
        Dim lines = Query("Select ItemNo, ItemName, Author, Publisher, Qty from PurchaseOrderItem where POItemNo='10001' order by ItemNo")
        ' Each order line stores the item's number, name, author and publisher with the ordered
        ' quantity.
        Assert.Equal({"I1", "Algebra", "Smith", "Penguin", "3"}, lines.Rows(0).ItemArray.Select(Function(v) CStr(v)).ToArray())
        Assert.Equal({"I2", "Biology", "Jones", "Orbit", "2"}, lines.Rows(1).ItemArray.Select(Function(v) CStr(v)).ToArray())
        ' Orders leave Items alone: stock stays at 40 and 10.
        Assert.Equal({"40", "10"}, Query("Select Quantity from Items order by ItemNo").Rows.Cast(Of DataRow)().Select(Function(r) CStr(r(0))).ToArray())
        Assert.Equal(1, Ui(Function() Forms.frmPurchaseOrder.dgrdItems.Rows.Count))
    End Sub

    <Fact>
    Public Sub PurchaseOrdersAreListedSearchedAndViewedWithTheirLines()
        RecordVendorAndItems()
        RecordOrder("10001", "Acme Books")
        RecordOrder("10002", "Brill")
        LogIn()
        Run(Sub() Forms.frmMain.mnuPurchaseOrders.PerformClick())
        Dim list = WaitFor(Of frmPurchaseOrder)()
        Assert.Equal(2, Ui(Function() list.dgrdItems.Rows.Count))
        ' ToolStripTextBox1 filters orders by vendor name, as txtCity does for purchases.
        Run(Sub() list.ToolStripTextBox1.Text = "Bri")
        Assert.Equal("10002", Ui(Function() CStr(list.dgrdItems.Item(0, 0).Value)))
        Assert.Equal(1, Ui(Function() list.dgrdItems.Rows.Count))
        Run(Sub() list.txtSalesDate.Text = "2024/04/01")
        Assert.Equal("10001", Ui(Function() CStr(list.dgrdItems.Item(0, 0).Value)))
        Run(Sub() list.txtItemNo.Text = "1000")
        Assert.Equal(2, Ui(Function() list.dgrdItems.Rows.Count))

        Dim viewing = Start(Sub() ClickRow(list.dgrdItems, 1, True))
        Dim view = WaitFor(Of frmPurchaseOrderEdit)()
        ' The description recorded as "--" is shown as it stands.
        Assert.Equal({"10002", "Brill", "--"}, Ui(Function() {view.txtSalesNo.Text, view.txtVendorName.Text, view.txtDescription.Text}))
        Assert.Equal({"I1", "I2"}, Ui(Function() view.dgrdItems.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CStr(r.Cells(1).Value)).ToArray()))
        Dim closing = Start(Sub() view.btnCancel.PerformClick())
        Assert.Contains("Close", Answer("Yes"))
        Wait(closing)
        Wait(viewing)
    End Sub

    <Fact>
    Public Sub DeletingAPurchaseOrderRemovesItAndItsLines()
        RecordVendorAndItems()
        RecordOrder("10001", "Acme Books")
        LogIn()
        Run(Sub() Forms.frmMain.mnuPurchaseOrders.PerformClick())
        Dim list = WaitFor(Of frmPurchaseOrder)()
        Dim deleting = Start(Sub()
                                 ClickRow(list.dgrdItems, 0)
                                 list.btnDelete.PerformClick()
                             End Sub)
        Assert.Contains("Delete", Answer("Yes"))
        Assert.Contains("Deleted Successfully", Answer("OK"))
        Wait(deleting)
        Assert.Equal(0, Query("Select * from PurchaseOrder").Rows.Count)
        Assert.Equal(0, Query("Select * from PurchaseOrderItem").Rows.Count)
        Assert.Equal(0, Ui(Function() list.dgrdItems.Rows.Count))
    End Sub

    <Fact>
    Public Sub PrintAllAndPrintSelectedShowThePurchaseOrdersInTheReport()
        RecordVendorAndItems()
        RecordOrder("10001", "Acme Books")
        RecordOrder("10002", "Brill")
        LogIn()
        Run(Sub() Forms.frmMain.mnuPurchaseOrders.PerformClick())
        Dim list = WaitFor(Of frmPurchaseOrder)()
        Run(Sub() list.PrintAllToolStripMenuItem.PerformClick())
        Assert.True(Ui(Function() list.Panel1.Visible))
        Assert.Equal(2, Ui(Function() Viewed(list.CrystalReportViewer1, "PurchaseOrder", 0).Length))
        Run(Sub()
                ClickRow(list.dgrdItems, 0)
                list.PrintSelectedToolStripMenuItem.PerformClick()
            End Sub)
        Assert.Equal(1, Ui(Function() Viewed(list.CrystalReportViewer1, "PurchaseOrder", 0).Length))
        Assert.Equal(2, Ui(Function() Viewed(list.CrystalReportViewer1, "PurchaseOrderItem", 0).Length))
    End Sub

    Private Sub RecordReturn(no As String, vendor As String)
        ' One return line: 4 of I1 at 12.5, for 50.
        Execute("insert into PurchaseReturn values (@p0,@p1,@p2,@p3,@p4,@p5)", no, "2024/05/0" & no.Last(), "V1", vendor, "1 Main St, Leeds", 50)
        Execute("Insert into PurchaseReturnItem values(@p0,@p1,@p2,@p3,@p4,@p5)", no, "I1", "Algebra", "4", 12.5, 50)
    End Sub

    <Fact>
    Public Sub RecordingAPurchaseReturnLowersStockAndTheVendorsBalance()
        RecordVendorAndItems()
        LogIn()
        Run(Sub() Forms.frmMain.mnuPurchaseReturns.PerformClick())
        Dim adding = Start(Sub() Forms.frmPurchaseReturn.btnAddNew.PerformClick())
        Dim add = WaitFor(Of frmPurchaseReturnAdd)()
        PickFrom(Of frmPurchaseReturnAddSelectVendor)(Sub() add.btnSelectVendor.PerformClick(), Function(f) f.dgrdItems)
        ' The quantity is typed before the item is picked.
        Run(Sub() add.txtSaleQty.Text = "4")
        ' The quantity of 4 typed before the pick survives the pick and is used for the line.
        PickFrom(Of frmPurchaseReturnAddSelectItem)(Sub() add.btnSelectItem.PerformClick(), Function(f) f.dgrdItems)
        AddLine(Sub() add.btnAdd.PerformClick())
        Save(Sub() add.btnSave.PerformClick())
        Wait(adding)

        Dim item = Query("Select Quantity, StockValue from Items where ItemNo='I1'")
        ' A return takes its quantity and amount off the item: 40 − 4 = 36 and 500 − 50 = 450.
        Assert.Equal({"36", "450"}, {CStr(item.Rows(0)(0)), CDec(item.Rows(0)(1)).ToString("0")})
        Dim lines = Query("Select ItemNo, Qty, ItemAmount from PurchaseReturnItem where ReturnNo='10001'")
        Assert.Equal({"I1", "4", "50"}, {CStr(lines.Rows(0)(0)), CStr(lines.Rows(0)(1)), CDec(lines.Rows(0)(2)).ToString("0")})
        Assert.Equal(50D, CDec(Query("Select Amount from PurchaseReturn where PurchaseReturnNo='10001'").Rows(0)(0)))
        ' The vendor's Amount falls by the return's 50: 1000 − 50 = 950.
        Assert.Equal(950D, CDec(Query("Select Amount from Vendor where VendorNo='V1'").Rows(0)(0)))
        Assert.Equal(1, Ui(Function() Forms.frmPurchaseReturn.dgrdItems.Rows.Count))
    End Sub

    <Fact>
    Public Sub PurchaseReturnsAreListedSearchedAndViewedWithTheirLines()
        RecordVendorAndItems()
        RecordReturn("10001", "Acme Books")
        RecordReturn("10002", "Brill")
        LogIn()
        Run(Sub() Forms.frmMain.mnuPurchaseReturns.PerformClick())
        Dim list = WaitFor(Of frmPurchaseReturn)()
        Assert.Equal(2, Ui(Function() list.dgrdItems.Rows.Count))
        Run(Sub() list.txtCity.Text = "Bri")
        Assert.Equal("10002", Ui(Function() CStr(list.dgrdItems.Item(0, 0).Value)))
        Assert.Equal(1, Ui(Function() list.dgrdItems.Rows.Count))
        Run(Sub() list.txtSalesDate.Text = "2024/05/01")
        Assert.Equal("10001", Ui(Function() CStr(list.dgrdItems.Item(0, 0).Value)))
        Run(Sub() list.txtItemNo.Text = "1000")
        Assert.Equal(2, Ui(Function() list.dgrdItems.Rows.Count))

        Dim viewing = Start(Sub() ClickRow(list.dgrdItems, 1, True))
        Dim view = WaitFor(Of frmPurchaseReturnEdit)()
        Assert.Equal({"10002", "Brill", "50.00"}, Ui(Function() {view.txtSalesNo.Text, view.txtVendorName.Text, view.txtAmount.Text}))
        ' Each recorded return has one line, so the view grid holds only I1.
        Assert.Equal({"I1"}, Ui(Function() view.dgrdItems.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CStr(r.Cells(1).Value)).ToArray()))
        Dim closing = Start(Sub() view.btnCancel.PerformClick())
        Assert.Contains("Close", Answer("Yes"))
        Wait(closing)
        Wait(viewing)
    End Sub

    <Fact>
    Public Sub DeletingAPurchaseReturnRemovesItAndItsLines()
        RecordVendorAndItems()
        RecordReturn("10001", "Acme Books")
        LogIn()
        Run(Sub() Forms.frmMain.mnuPurchaseReturns.PerformClick())
        Dim list = WaitFor(Of frmPurchaseReturn)()
        Dim deleting = Start(Sub()
                                 ClickRow(list.dgrdItems, 0)
                                 list.btnDelete.PerformClick()
                             End Sub)
        Assert.Contains("Delete", Answer("Yes"))
        Assert.Contains("Deleted Successfully", Answer("OK"))
        Wait(deleting)
        Assert.Equal(0, Query("Select * from PurchaseReturn").Rows.Count)
        Assert.Equal(0, Query("Select * from PurchaseReturnItem").Rows.Count)
        Assert.Equal(0, Ui(Function() list.dgrdItems.Rows.Count))
    End Sub

    <Fact>
    Public Sub PrintAllAndPrintSelectedShowThePurchaseReturnsInTheReport()
        RecordVendorAndItems()
        RecordReturn("10001", "Acme Books")
        RecordReturn("10002", "Brill")
        LogIn()
        Run(Sub() Forms.frmMain.mnuPurchaseReturns.PerformClick())
        Dim list = WaitFor(Of frmPurchaseReturn)()
        Run(Sub() list.PrintAllToolStripMenuItem.PerformClick())
        Assert.True(Ui(Function() list.Panel1.Visible))
        Assert.Equal(2, Ui(Function() Viewed(list.CrystalReportViewer1, "PurchaseReturn", 0).Length))
        Run(Sub()
                ClickRow(list.dgrdItems, 0)
                list.PrintSelectedToolStripMenuItem.PerformClick()
            End Sub)
        Assert.Equal(1, Ui(Function() Viewed(list.CrystalReportViewer1, "PurchaseReturn", 0).Length))
        ' The selected return has one line, so PurchaseReturnItem holds one row, where the
        ' purchase and order reports hold two.
        Assert.Equal(1, Ui(Function() Viewed(list.CrystalReportViewer1, "PurchaseReturnItem", 0).Length))
    End Sub
End Class
