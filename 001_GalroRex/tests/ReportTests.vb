''' <summary>
''' Checks the report screens by seeding tables with the program's own INSERTs and opening a screen
''' from the main menu through Open. Each test then sets the screen's date pickers or text boxes,
''' clicks one of its buttons, and reads back what the report viewer shows through Shown. Each Add
''' helper takes only the fields the tests filter on or identify rows by, and fills the remaining
''' columns with fixed values, so rows differ only where a filter should separate them. Open waits
''' for the dashboard's store name before opening the screen. Shown asserts that the viewer is
''' visible and shows that store before returning one column of one table. Rows are inserted out of
''' order or around date boundaries, so that sorting and inclusive ranges show up in the expected
''' arrays.
''' </summary>
Public Class ReportTests
    Inherits ShopTest

    ' The program's own INSERTs (frmAccountsExpenses, frmDamageStockAdd, frmItemsAdd, frmPurchaseAdd,
    ' frmPurchaseReturnAdd, frmSalesAdd, frmVendorsPaymentAdd).
    Private Sub AddExpense(voucher As String, day As String, account As String, paidTo As String)
        ' Eleven values go in by position, with the literal '0' as the ninth. Apart from voucher,
        ' day, account and paid-to, every expense gets the same values.
        Execute("Insert Into AccountRegister Values (@p0,@p1,@p2,@p3,@p4,@p5,@p6,@p7,'0',@p8,@p9)",
                voucher, day, "May", "20001", account, "Cash", paidTo, "--", "100", "--")
    End Sub

    Private Sub AddDamage(no As String, day As String)
        ' Every damage entry has the same text and value, so only its number and day tell entries
        ' apart.
        Execute("Insert Into DamageStock values (@p0,@p1,@p2,@p3)", no, day, "Torn", 50D)
    End Sub

    Private Sub AddDamagedItem(no As String, item As String)
        ' The item name is the third value, which is why the damaged-items test reads column 2.
        Execute("Insert into DamageStockItem values(@p0,@p1,@p2,@p3,@p4,@p5,@p6)", no, "1001", item, "1", 50D, 50D, "Torn")
    End Sub

    Private Sub AddItem(no As String, category As String, name As String, std As String, publisher As String, author As String)
        ' Twelve values by position: the name is third, std fourth, publisher sixth and author
        ' seventh. The numeric columns are the same for every item.
        Execute("Insert Into Items values (@p0,@p1,@p2,@p3,@p4,@p5,@p6,@p7,@p8,@p9,@p10,@p11)",
                no, category, name, std, "A4", publisher, author, 100D, 150D, "10", 1000D, "--")
    End Sub

    Private Sub AddPurchase(no As String, day As String, vendorNo As String, vendor As String)
        ' Every purchase carries the same fixed totals. The vendor number and name vary so that
        ' the vendor filter and the vendor statement can pick rows.
        Execute("insert into Purchase values (@p0,@p1,@p2,@p3,@p4,@p5,@p6,@p7,@p8)", no, day, vendorNo, vendor, "Leeds", 500D, 0D, 0D, 500D)
    End Sub

    Private Sub AddPurchasedItem(no As String, item As String)
        ' Each purchased item has the same second value, quantity and price. The name is the third
        ' value, read as column 2.
        Execute("Insert into PurchaseItem values(@p0,@p1,@p2,@p3,@p4,@p5)", no, "1001", item, "5", 100D, 500D)
    End Sub

    Private Sub AddReturn(no As String, day As String, vendorNo As String, vendor As String)
        ' Returns follow the same shape as purchases, with one fixed amount, so only number, day
        ' and vendor vary.
        Execute("insert into PurchaseReturn values (@p0,@p1,@p2,@p3,@p4,@p5)", no, day, vendorNo, vendor, "Leeds", 100D)
    End Sub

    Private Sub AddReturnedItem(no As String, item As String)
        ' The name is again the third value, read as column 2 by the returned-items test.
        Execute("Insert into PurchaseReturnItem values(@p0,@p1,@p2,@p3,@p4,@p5)", no, "1001", item, "1", 100D, 100D)
    End Sub

    Private Sub AddSale(no As String, day As String, customer As String)
        ' Every sale shares the same fixed values; only the sale number, day and customer name
        ' vary.
        Execute("insert into Sales values (@p0,@p1,@p2,@p3,@p4,@p5,@p6,@p7,@p8)", no, day, "10001", customer, "Leeds", "admin", 150D, 0D, 150D)
    End Sub

    Private Sub AddSoldItem(no As String, item As String, std As String)
        ' std is the fourth value and the sale number the first. The by-item and by-std tests read
        ' column 0, so they see sale numbers.
        Execute("Insert into SalesItem values(@p0,@p1,@p2,@p3,@p4,@p5,@p6)", no, "1001", item, std, "1", 150D, 150D)
    End Sub

    Private Sub AddPayment(id As String, period As String, vendorNo As String)
        ' The date value is fixed. The period text, such as "May/24", and the vendor number are
        ' what the month and vendor filters see.
        Execute("Insert Into VendorPayment Values(@p0,@p1,@p2,@p3,@p4,@p5,@p6,@p7,@p8,@p9,@p10,@p11)",
                id, "2024/05/01", period, vendorNo, "Godage", "Leeds", 500D, 200D, 300D, "Cash", "N/A", "--")
    End Sub

    ''' <summary>Logs in, waits for the dashboard to show the store's name (the reports pick the store by it), and opens a report screen from the menu.</summary>
    Private Function Open(Of T As Form)(menu As Func(Of ToolStripMenuItem)) As T
        ' Every report test starts from a fresh log-in through this helper.
        LogIn()
        ' Without this wait, a report could be built before the label names the store, and Shown's
        ' StoreInfo check would then fail.
        WaitUntil(Function() Forms.frmQuickLaunch.lblCompanyName.Text = "Book Store")
        ' menu is a function and is called only here, so the menu item is looked up after log-in
        ' rather than when the caller writes the lambda.
        Run(Sub() menu().PerformClick())
        ' Hands back the open report screen of type T, so tests can reach its own controls.
        Return WaitFor(Of T)()
    End Function

    ''' <summary>The rows that the screen's report viewer shows for one table, once the report is on show with the store's details.</summary>
    Private Function Shown(screen As Form, table As String, Optional index As Integer = 0) As String()
        ' Controls.Find with True also searches nested containers. Single fails the test unless
        ' exactly one control has that name.
        Dim viewer = Ui(Function() screen.Controls.Find("CrystalReportViewer1", True).Single())
        ' The container around the viewer must be shown, not just the viewer, for the report to
        ' count as on show.
        Assert.True(Ui(Function() viewer.Parent.Visible), "The report is not on show")
        ' Every report must carry the store as its one StoreInfo row, even when the filter finds
        ' nothing.
        Assert.Equal({"Book Store"}, Ui(Function() Viewed(viewer, "StoreInfo", 0)))
        ' index picks the column to read; the default of 0 is the first column of each row of that
        ' table.
        Return Ui(Function() Viewed(viewer, table, index))
    End Function

    ' Accounts

    <Fact>
    Public Sub AccountsReportListsEveryVoucherInOrder()
        AddExpense("100002", "2024/05/02", "Rent", "Kamal")
        AddExpense("100001", "2024/05/01", "Light", "Nimal")
        Dim screen = Open(Of frmReportsAccounts)(Function() Forms.frmMain.mnuReportsAccounts)
        ' On this screen, CloudStartMenuButton1 lists every voucher. They come out as 100001 then
        ' 100002, although they were inserted in reverse.
        Run(Sub() screen.CloudStartMenuButton1.PerformClick())
        Assert.Equal({"100001", "100002"}, Shown(screen, "AccountRegister"))
    End Sub

    <Fact>
    Public Sub AccountsReportOfOneDay()
        AddExpense("100001", "2024/05/01", "Rent", "Kamal")
        AddExpense("100002", "2024/05/02", "Rent", "Kamal")
        Dim screen = Open(Of frmReportsAccounts)(Function() Forms.frmMain.mnuReportsAccounts)
        Run(Sub()
                ' Only the voucher dated 2024/05/02 matches the chosen day.
                screen.dtpDate.Value = #5/2/2024#
                screen.CloudStartMenuButton2.PerformClick()
            End Sub)
        Assert.Equal({"100002"}, Shown(screen, "AccountRegister"))
    End Sub

    <Fact>
    Public Sub AccountsReportBetweenTwoDaysTakesBothEnds()
        AddExpense("100001", "2024/04/30", "Rent", "Kamal")
        AddExpense("100002", "2024/05/01", "Rent", "Kamal")
        AddExpense("100003", "2024/05/03", "Rent", "Kamal")
        AddExpense("100004", "2024/05/04", "Rent", "Kamal")
        Dim screen = Open(Of frmReportsAccounts)(Function() Forms.frmMain.mnuReportsAccounts)
        Run(Sub()
                ' A range from 5/1 to 5/3 keeps both end days (100002 and 100003) and drops 4/30
                ' and 5/4, so the range includes both ends.
                screen.dtpFromDate.Value = #5/1/2024#
                screen.dtpToDate.Value = #5/3/2024#
                screen.CloudStartMenuButton5.PerformClick()
            End Sub)
        Assert.Equal({"100002", "100003"}, Shown(screen, "AccountRegister"))
    End Sub

    <Fact>
    Public Sub AccountsReportByAccountName()
        AddExpense("100001", "2024/05/01", "Rent", "Kamal")
        AddExpense("100002", "2024/05/01", "Light", "Kamal")
        AddExpense("100003", "2024/05/01", "Repairs", "Kamal")
        Dim screen = Open(Of frmReportsAccounts)(Function() Forms.frmMain.mnuReportsAccounts)
        Run(Sub()
                ' "Re" matches Rent and Repairs but not Light.
                screen.txtAccountName.Text = "Re"
                screen.CloudStartMenuButton3.PerformClick()
            End Sub)
        Assert.Equal({"100001", "100003"}, Shown(screen, "AccountRegister"))
    End Sub

    <Fact>
    Public Sub AccountsReportByPaidTo()
        AddExpense("100001", "2024/05/01", "Rent", "Kamal")
        AddExpense("100002", "2024/05/01", "Rent", "Nimal")
        Dim screen = Open(Of frmReportsAccounts)(Function() Forms.frmMain.mnuReportsAccounts)
        Run(Sub()
                ' "Ni" keeps only the expense paid to Nimal.
                screen.txtPaidTo.Text = "Ni"
                screen.CloudStartMenuButton4.PerformClick()
            End Sub)
        Assert.Equal({"100002"}, Shown(screen, "AccountRegister"))
    End Sub

    ' Damaged stock

    <Fact>
    Public Sub DamagedStockReportListsEveryEntry()
        AddDamage("1001", "2024/05/01")
        AddDamage("1002", "2024/05/02")
        Dim screen = Open(Of frmReportsDamageStock)(Function() Forms.frmMain.mnuReportsDamageStock)
        ' On this screen, btnSales lists every damage entry in number order.
        Run(Sub() screen.btnSales.PerformClick())
        Assert.Equal({"1001", "1002"}, Shown(screen, "DamageStock"))
    End Sub

    <Fact>
    Public Sub DamagedStockReportOfOneDay()
        AddDamage("1001", "2024/05/01")
        AddDamage("1002", "2024/05/02")
        Dim screen = Open(Of frmReportsDamageStock)(Function() Forms.frmMain.mnuReportsDamageStock)
        Run(Sub()
                ' Only 1001, dated 5/1, falls on the chosen day.
                screen.dtpdate.Value = #5/1/2024#
                screen.CloudStartMenuButton1.PerformClick()
            End Sub)
        Assert.Equal({"1001"}, Shown(screen, "DamageStock"))
    End Sub

    <Fact>
    Public Sub DamagedStockReportBetweenTwoDays()
        AddDamage("1001", "2024/04/30")
        AddDamage("1002", "2024/05/01")
        AddDamage("1003", "2024/05/03")
        AddDamage("1004", "2024/05/04")
        Dim screen = Open(Of frmReportsDamageStock)(Function() Forms.frmMain.mnuReportsDamageStock)
        Run(Sub()
                ' As with accounts, both 5/1 and 5/3 are included, and the days on either side are
                ' not.
                screen.dtpFrom.Value = #5/1/2024#
                screen.dtpTo.Value = #5/3/2024#
                screen.CloudStartMenuButton2.PerformClick()
            End Sub)
        Assert.Equal({"1002", "1003"}, Shown(screen, "DamageStock"))
    End Sub

    <Fact>
    Public Sub DamagedItemsReportByName()
        AddDamagedItem("1001", "Maths 5")
        AddDamagedItem("1002", "Science 5")
        AddDamagedItem("1003", "Maths 6")
        Dim screen = Open(Of frmReportsDamageStock)(Function() Forms.frmMain.mnuReportsDamageStock)
        Run(Sub()
                ' "Ma" keeps both Maths items and drops Science 5. Column 2 is where the item name
                ' sits.
                screen.txtItemName.Text = "Ma"
                screen.CloudStartMenuButton3.PerformClick()
            End Sub)
        Assert.Equal({"Maths 5", "Maths 6"}, Shown(screen, "DamageStockItem", 2))
    End Sub

    ' Items

    <Fact>
    Public Sub StockReportListsEveryItemInOrder()
        AddItem("1002", "Text Book", "Science", "5", "Godage", "Perera")
        AddItem("1001", "Text Book", "Maths", "5", "Godage", "Perera")
        Dim screen = Open(Of frmReportsItem)(Function() Forms.frmMain.mnuReportsItems)
        ' Items come out by number, although 1002 was inserted first.
        Run(Sub() screen.btnSales.PerformClick())
        Assert.Equal({"1001", "1002"}, Shown(screen, "Items"))
    End Sub

    <Fact>
    Public Sub StockReportByItemName()
        AddItem("1001", "Text Book", "Maths", "5", "Godage", "Perera")
        AddItem("1002", "Text Book", "Science", "5", "Godage", "Perera")
        Dim screen = Open(Of frmReportsItem)(Function() Forms.frmMain.mnuReportsItems)
        Run(Sub()
                ' "Sci" matches only Science, item 1002.
                screen.txtItemName.Text = "Sci"
                screen.CloudStartMenuButton3.PerformClick()
            End Sub)
        Assert.Equal({"1002"}, Shown(screen, "Items"))
        ' Enter in the name box shows the same report.
        Run(Sub()
                screen.txtItemName.Text = "Mat"
                ' ChrW(13) is the carriage return that Enter produces. Raising OnKeyPress directly
                ' delivers it without a real key press, and "Mat" must then give item 1001.
                Raise(screen.txtItemName, "OnKeyPress", New KeyPressEventArgs(ChrW(13)))
            End Sub)
        Assert.Equal({"1001"}, Shown(screen, "Items"))
    End Sub

    <Fact>
    Public Sub StockReportByAuthor()
        AddItem("1001", "Text Book", "Maths", "5", "Godage", "Perera")
        AddItem("1002", "Text Book", "Science", "5", "Godage", "Silva")
        Dim screen = Open(Of frmReportsItem)(Function() Forms.frmMain.mnuReportsItems)
        Run(Sub()
                ' On this screen, txtManufacturer filters by author: "Sil" matches Silva only.
                screen.txtManufacturer.Text = "Sil"
                screen.CloudStartMenuButton4.PerformClick()
            End Sub)
        Assert.Equal({"1002"}, Shown(screen, "Items"))
    End Sub

    <Fact>
    Public Sub StockReportByPublisher()
        AddItem("1001", "Text Book", "Maths", "5", "Godage", "Perera")
        AddItem("1002", "Text Book", "Science", "5", "Sarasavi", "Perera")
        Dim screen = Open(Of frmReportsItem)(Function() Forms.frmMain.mnuReportsItems)
        Run(Sub()
                ' "God" keeps the item published by Godage and drops the one from Sarasavi.
                screen.txtPublisher.Text = "God"
                screen.CloudStartMenuButton1.PerformClick()
            End Sub)
        Assert.Equal({"1001"}, Shown(screen, "Items"))
    End Sub

    <Fact>
    Public Sub StockReportByStandard()
        AddItem("1001", "Text Book", "Maths", "5", "Godage", "Perera")
        AddItem("1002", "Text Book", "Science", "6", "Godage", "Perera")
        Dim screen = Open(Of frmReportsItem)(Function() Forms.frmMain.mnuReportsItems)
        Run(Sub()
                ' std 6 keeps only Science, item 1002.
                screen.txtStd.Text = "6"
                screen.CloudStartMenuButton2.PerformClick()
            End Sub)
        Assert.Equal({"1002"}, Shown(screen, "Items"))
    End Sub

    <Fact>
    Public Sub StockReportByCategory()
        AddItem("1001", "Text Book", "Maths", "5", "Godage", "Perera")
        AddItem("1002", "Stationery", "Pencil", "5", "Atlas", "--")
        Dim screen = Open(Of frmReportsItem)(Function() Forms.frmMain.mnuReportsItems)
        Run(Sub()
                ' "Stat" keeps the Stationery item and drops the Text Book.
                screen.txtCategory.Text = "Stat"
                screen.CloudStartMenuButton5.PerformClick()
            End Sub)
        Assert.Equal({"1002"}, Shown(screen, "Items"))
    End Sub

    ' Purchases

    <Fact>
    Public Sub PurchaseReportListsEveryPurchaseInOrder()
        AddPurchase("1002", "2024/05/02", "10001", "Godage")
        AddPurchase("1001", "2024/05/01", "10001", "Godage")
        Dim screen = Open(Of frmReportsPurchase)(Function() Forms.frmMain.mnuReportsPurchases)
        ' Purchases come out by number, although 1002 was inserted first.
        Run(Sub() screen.btnSales.PerformClick())
        Assert.Equal({"1001", "1002"}, Shown(screen, "Purchase"))
    End Sub

    <Fact>
    Public Sub PurchaseReportOfOneDay()
        AddPurchase("1001", "2024/05/01", "10001", "Godage")
        AddPurchase("1002", "2024/05/02", "10001", "Godage")
        Dim screen = Open(Of frmReportsPurchase)(Function() Forms.frmMain.mnuReportsPurchases)
        Run(Sub()
                ' Only purchase 1002 is dated 5/2.
                screen.dtpdate.Value = #5/2/2024#
                screen.CloudStartMenuButton1.PerformClick()
            End Sub)
        Assert.Equal({"1002"}, Shown(screen, "Purchase"))
    End Sub

    <Fact>
    Public Sub PurchaseReportBetweenTwoDays()
        AddPurchase("1001", "2024/04/30", "10001", "Godage")
        AddPurchase("1002", "2024/05/01", "10001", "Godage")
        AddPurchase("1003", "2024/05/03", "10001", "Godage")
        AddPurchase("1004", "2024/05/04", "10001", "Godage")
        Dim screen = Open(Of frmReportsPurchase)(Function() Forms.frmMain.mnuReportsPurchases)
        Run(Sub()
                ' 1002 and 1003 sit on the two end days and are kept; 4/30 and 5/4 are not.
                screen.dtpFrom.Value = #5/1/2024#
                screen.dtpTo.Value = #5/3/2024#
                screen.CloudStartMenuButton2.PerformClick()
            End Sub)
        Assert.Equal({"1002", "1003"}, Shown(screen, "Purchase"))
    End Sub

    <Fact>
    Public Sub PurchaseReportByVendor()
        AddPurchase("1001", "2024/05/01", "10001", "Godage")
        AddPurchase("1002", "2024/05/01", "10002", "Sarasavi")
        Dim screen = Open(Of frmReportsPurchase)(Function() Forms.frmMain.mnuReportsPurchases)
        Run(Sub()
                ' On this screen, txtCustomerName filters by vendor name: "Sara" keeps purchase
                ' 1002.
                screen.txtCustomerName.Text = "Sara"
                screen.CloudStartMenuButton5.PerformClick()
            End Sub)
        Assert.Equal({"1002"}, Shown(screen, "Purchase"))
    End Sub

    <Fact>
    Public Sub PurchaseReportByItem()
        AddPurchasedItem("1001", "Maths 5")
        AddPurchasedItem("1001", "Science 5")
        AddPurchasedItem("1002", "Maths 6")
        Dim screen = Open(Of frmReportsPurchase)(Function() Forms.frmMain.mnuReportsPurchases)
        Run(Sub()
                ' Purchase 1001 has two items, but only its Maths 5 matches "Ma", alongside Maths
                ' 6 from 1002.
                screen.txtItemName.Text = "Ma"
                screen.CloudStartMenuButton3.PerformClick()
            End Sub)
        Assert.Equal({"Maths 5", "Maths 6"}, Shown(screen, "PurchaseItem", 2))
    End Sub

    <Fact>
    Public Sub PurchaseInvoiceShowsThePurchaseAndItsItems()
        AddPurchase("1001", "2024/05/01", "10001", "Godage")
        AddPurchasedItem("1001", "Maths 5")
        AddPurchasedItem("1001", "Science 5")
        AddPurchase("1002", "2024/05/01", "10001", "Godage")
        AddPurchasedItem("1002", "Maths 6")
        Dim screen = Open(Of frmReportsPurchase)(Function() Forms.frmMain.mnuReportsPurchases)
        Run(Sub()
                ' CloudStartMenuButton4 builds the invoice for one purchase number. The header
                ' table holds 1001 alone, and the item table holds its two items, without Maths 6
                ' from 1002.
                screen.txtPurchaseNo.Text = "1001"
                screen.CloudStartMenuButton4.PerformClick()
            End Sub)
        Assert.Equal({"1001"}, Shown(screen, "Purchase"))
        Assert.Equal({"Maths 5", "Science 5"}, Shown(screen, "PurchaseItem", 2))
    End Sub

    ' Purchase returns

    <Fact>
    Public Sub ReturnReportListsEveryReturnInOrder()
        AddReturn("1002", "2024/05/02", "10001", "Godage")
        AddReturn("1001", "2024/05/01", "10001", "Godage")
        Dim screen = Open(Of frmReportsPurchaseReturn)(Function() Forms.frmMain.mnuReportsPurchaseReturns)
        ' Returns come out by number, although 1002 was inserted first.
        Run(Sub() screen.btnSales.PerformClick())
        Assert.Equal({"1001", "1002"}, Shown(screen, "PurchaseReturn"))
    End Sub

    <Fact>
    Public Sub ReturnReportOfOneDay()
        AddReturn("1001", "2024/05/01", "10001", "Godage")
        AddReturn("1002", "2024/05/02", "10001", "Godage")
        Dim screen = Open(Of frmReportsPurchaseReturn)(Function() Forms.frmMain.mnuReportsPurchaseReturns)
        Run(Sub()
                ' Only return 1001 is dated 5/1.
                screen.dtpdate.Value = #5/1/2024#
                screen.CloudStartMenuButton1.PerformClick()
            End Sub)
        Assert.Equal({"1001"}, Shown(screen, "PurchaseReturn"))
    End Sub

    <Fact>
    Public Sub ReturnReportBetweenTwoDays()
        AddReturn("1001", "2024/04/30", "10001", "Godage")
        AddReturn("1002", "2024/05/01", "10001", "Godage")
        AddReturn("1003", "2024/05/03", "10001", "Godage")
        AddReturn("1004", "2024/05/04", "10001", "Godage")
        Dim screen = Open(Of frmReportsPurchaseReturn)(Function() Forms.frmMain.mnuReportsPurchaseReturns)
        Run(Sub()
                ' Both end days are kept, giving 1002 and 1003.
                screen.dtpFrom.Value = #5/1/2024#
                screen.dtpTo.Value = #5/3/2024#
                screen.CloudStartMenuButton2.PerformClick()
            End Sub)
        Assert.Equal({"1002", "1003"}, Shown(screen, "PurchaseReturn"))
    End Sub

    <Fact>
    Public Sub ReturnReportByVendor()
        AddReturn("1001", "2024/05/01", "10001", "Godage")
        AddReturn("1002", "2024/05/01", "10002", "Sarasavi")
        Dim screen = Open(Of frmReportsPurchaseReturn)(Function() Forms.frmMain.mnuReportsPurchaseReturns)
        Run(Sub()
                ' "God" keeps the return from Godage, 1001.
                screen.txtCustomerName.Text = "God"
                screen.CloudStartMenuButton5.PerformClick()
            End Sub)
        Assert.Equal({"1001"}, Shown(screen, "PurchaseReturn"))
    End Sub

    <Fact>
    Public Sub ReturnReportByItem()
        AddReturnedItem("1001", "Maths 5")
        AddReturnedItem("1001", "Science 5")
        AddReturnedItem("1002", "Science 6")
        Dim screen = Open(Of frmReportsPurchaseReturn)(Function() Forms.frmMain.mnuReportsPurchaseReturns)
        Run(Sub()
                ' "Sci" keeps Science 5 from return 1001 and Science 6 from 1002, and drops Maths
                ' 5.
                screen.txtItemName.Text = "Sci"
                screen.CloudStartMenuButton3.PerformClick()
            End Sub)
        Assert.Equal({"Science 5", "Science 6"}, Shown(screen, "PurchaseReturnItem", 2))
    End Sub

    <Fact>
    Public Sub ReturnNoteShowsTheReturnAndItsItems()
        AddReturn("1001", "2024/05/01", "10001", "Godage")
        AddReturnedItem("1001", "Maths 5")
        AddReturn("1002", "2024/05/01", "10001", "Godage")
        AddReturnedItem("1002", "Science 5")
        AddReturnedItem("1002", "Science 6")
        Dim screen = Open(Of frmReportsPurchaseReturn)(Function() Forms.frmMain.mnuReportsPurchaseReturns)
        Run(Sub()
                ' The return note for 1002 shows its header and both of its items, but not Maths 5
                ' from return 1001.
                screen.txtPurchaseNo.Text = "1002"
                screen.CloudStartMenuButton4.PerformClick()
            End Sub)
        Assert.Equal({"1002"}, Shown(screen, "PurchaseReturn"))
        Assert.Equal({"Science 5", "Science 6"}, Shown(screen, "PurchaseReturnItem", 2))
    End Sub

    ' Sales

    <Fact>
    Public Sub SalesReportListsEverySaleInOrder()
        AddSale("1002", "2024/05/02", "Kamal")
        AddSale("1001", "2024/05/01", "Nimal")
        Dim screen = Open(Of frmReportsSales)(Function() Forms.frmMain.mnuReportsSales)
        ' Sales come out by number, although 1002 was inserted first.
        Run(Sub() screen.btnSales.PerformClick())
        Assert.Equal({"1001", "1002"}, Shown(screen, "Sales"))
    End Sub

    <Fact>
    Public Sub SalesReportOfOneDay()
        AddSale("1001", "2024/05/01", "Kamal")
        AddSale("1002", "2024/05/02", "Kamal")
        Dim screen = Open(Of frmReportsSales)(Function() Forms.frmMain.mnuReportsSales)
        Run(Sub()
                ' Only sale 1002 is dated 5/2.
                screen.dtpdate.Value = #5/2/2024#
                screen.CloudStartMenuButton1.PerformClick()
            End Sub)
        Assert.Equal({"1002"}, Shown(screen, "Sales"))
    End Sub

    <Fact>
    Public Sub SalesReportBetweenTwoDays()
        AddSale("1001", "2024/04/30", "Kamal")
        AddSale("1002", "2024/05/01", "Kamal")
        AddSale("1003", "2024/05/03", "Kamal")
        AddSale("1004", "2024/05/04", "Kamal")
        Dim screen = Open(Of frmReportsSales)(Function() Forms.frmMain.mnuReportsSales)
        Run(Sub()
                ' Both end days are kept, giving 1002 and 1003.
                screen.dtpFrom.Value = #5/1/2024#
                screen.dtpTo.Value = #5/3/2024#
                screen.CloudStartMenuButton2.PerformClick()
            End Sub)
        Assert.Equal({"1002", "1003"}, Shown(screen, "Sales"))
    End Sub

    <Fact>
    Public Sub SalesReportByStudent()
        AddSale("1001", "2024/05/01", "Kamal")
        AddSale("1002", "2024/05/01", "Nimal")
        AddSale("1003", "2024/05/01", "Kumari")
        Dim screen = Open(Of frmReportsSales)(Function() Forms.frmMain.mnuReportsSales)
        Run(Sub()
                ' "K" matches Kamal and Kumari but not Nimal.
                screen.txtCustomerName.Text = "K"
                screen.CloudStartMenuButton5.PerformClick()
            End Sub)
        Assert.Equal({"1001", "1003"}, Shown(screen, "Sales"))
    End Sub

    <Fact>
    Public Sub SalesReportByItem()
        AddSoldItem("1001", "Maths 5", "5")
        AddSoldItem("1002", "Science 5", "5")
        AddSoldItem("1003", "Maths 6", "6")
        Dim screen = Open(Of frmReportsSales)(Function() Forms.frmMain.mnuReportsSales)
        Run(Sub()
                ' Column 0 of SalesItem is the sale number, so the Maths items are reported as
                ' sales 1001 and 1003.
                screen.txtItemName.Text = "Ma"
                screen.CloudStartMenuButton3.PerformClick()
            End Sub)
        Assert.Equal({"1001", "1003"}, Shown(screen, "SalesItem"))
    End Sub

    <Fact>
    Public Sub SalesReportByStandardMatchesItWhole()
        AddSoldItem("1001", "Maths 1", "1")
        AddSoldItem("1002", "Maths 10", "10")
        AddSoldItem("1003", "Science 1", "1")
        Dim screen = Open(Of frmReportsSales)(Function() Forms.frmMain.mnuReportsSales)
        Run(Sub()
                ' On this screen, txtManufacturer filters by std. "1" keeps sales 1001 and 1003
                ' and leaves out 1002, whose std is 10, so std must match in full.
                screen.txtManufacturer.Text = "1"
                screen.CloudStartMenuButton4.PerformClick()
            End Sub)
        Assert.Equal({"1001", "1003"}, Shown(screen, "SalesItem"))
    End Sub

    <Fact>
    Public Sub SalesInvoiceShowsTheSaleAndItsItems()
        AddSale("1001", "2024/05/01", "Kamal")
        AddSoldItem("1001", "Maths 5", "5")
        AddSoldItem("1001", "Science 5", "5")
        AddSale("1002", "2024/05/01", "Nimal")
        AddSoldItem("1002", "Maths 6", "6")
        Dim screen = Open(Of frmReportsSales)(Function() Forms.frmMain.mnuReportsSales)
        Run(Sub()
                screen.txtSalesNo.Text = "1001"
                ' CloudStartMenuButton6 builds the invoice for sale 1001: its header row, and its
                ' two items without Maths 6 from 1002.
                screen.CloudStartMenuButton6.PerformClick()
            End Sub)
        Assert.Equal({"1001"}, Shown(screen, "Sales"))
        Assert.Equal({"Maths 5", "Science 5"}, Shown(screen, "SalesItem", 2))
    End Sub

    ' Vendor payments

    <Fact>
    Public Sub VendorPaymentReportListsEveryPaymentInOrder()
        AddPayment("10002", "May/24", "10001")
        AddPayment("10001", "April/24", "10002")
        Dim screen = Open(Of frmReportsVendorPayment)(Function() Forms.frmMain.mnuReportsVendorPayments)
        ' Payments come out by their own number, although 10002 was inserted first.
        Run(Sub() screen.btnSales.PerformClick())
        Assert.Equal({"10001", "10002"}, Shown(screen, "VendorPayment"))
    End Sub

    <Fact>
    Public Sub VendorPaymentReportByVendorNumber()
        AddPayment("10001", "May/24", "10001")
        AddPayment("10002", "May/24", "20001")
        AddPayment("10003", "June/24", "10001")
        Dim screen = Open(Of frmReportsVendorPayment)(Function() Forms.frmMain.mnuReportsVendorPayments)
        Run(Sub()
                ' "10001" selects the payments to vendor 10001 (payments 10001 and 10003), but not
                ' the one to 20001.
                screen.txtVendorNo.Text = "10001"
                screen.CloudStartMenuButton1.PerformClick()
            End Sub)
        Assert.Equal({"10001", "10003"}, Shown(screen, "VendorPayment"))
    End Sub

    <Fact>
    Public Sub VendorPaymentReportByMonth()
        AddPayment("10001", "May/24", "10001")
        AddPayment("10002", "April/24", "10001")
        AddPayment("10003", "May/24", "10002")
        Dim screen = Open(Of frmReportsVendorPayment)(Function() Forms.frmMain.mnuReportsVendorPayments)
        Run(Sub()
                ' "May" matches both May/24 periods and leaves out April/24.
                screen.txtMonth.Text = "May"
                screen.CloudStartMenuButton3.PerformClick()
            End Sub)
        Assert.Equal({"10001", "10003"}, Shown(screen, "VendorPayment"))
    End Sub

    <Fact>
    Public Sub VendorStatementShowsTheVendorsPaymentsPurchasesAndReturns()
        AddPayment("10001", "May/24", "10001")
        ' Vendor 100011 begins with 10001, so its absence from the statement shows that the vendor
        ' number is matched in full.
        AddPayment("10002", "May/24", "100011")
        AddPurchase("1001", "2024/05/01", "10001", "Godage")
        AddPurchase("1002", "2024/05/01", "10002", "Sarasavi")
        AddReturn("1001", "2024/05/02", "10001", "Godage")
        AddReturn("1002", "2024/05/02", "10002", "Sarasavi")
        Dim screen = Open(Of frmReportsVendorPayment)(Function() Forms.frmMain.mnuReportsVendorPayments)
        Run(Sub()
                ' txtVendorNo1, not txtVendorNo, feeds the statement button.
                screen.txtVendorNo1.Text = "10001"
                screen.CloudStartMenuButton2.PerformClick()
            End Sub)
        ' The statement fills three tables from one click, and each must hold only vendor 10001's
        ' row.
        Assert.Equal({"10001"}, Shown(screen, "VendorPayment"))
        Assert.Equal({"1001"}, Shown(screen, "Purchase"))
        Assert.Equal({"1001"}, Shown(screen, "PurchaseReturn"))
    End Sub

    ' A filter that finds nothing

    <Fact>
    Public Sub AFilterThatMatchesNothingShowsAnEmptyReport()
        AddPurchase("1001", "2024/05/01", "10001", "Godage")
        Dim screen = Open(Of frmReportsPurchase)(Function() Forms.frmMain.mnuReportsPurchases)
        Run(Sub()
                ' Nothing matches "Nobody", yet Shown still requires a visible viewer and the
                ' store row, so an empty report still counts as shown.
                screen.txtCustomerName.Text = "Nobody"
                screen.CloudStartMenuButton5.PerformClick()
            End Sub)
        Assert.Empty(Shown(screen, "Purchase"))
    End Sub
End Class
