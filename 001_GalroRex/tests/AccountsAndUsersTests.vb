''' <summary>
''' Drives the running application through its forms and checks account heads, the accounts
''' register, vendor payments and user accounts, both in the grids and by querying the tables. Each
''' test seeds rows with the helpers below, logs in, and opens a screen from frmMain's menu. A click
''' that stops on a modal question is begun with Start, each box is replied to with Answer, whose
''' returned text is checked, and Wait then joins the click. Expected values assume the database
''' already holds account heads 10001 Sales and 10002 Purchase, an admin user, and the store name
''' the dashboard shows.
''' </summary>
Public Class AccountsAndUsersTests
    Inherits ShopTest

    ' The program's own INSERTs (frmAccountMasterAdd, frmAccountsIncome, frmVendorsAdd, frmVendorsPaymentAdd, frmUserAdd).
    Private Sub AddAccountHead(no As String, name As String)
        ' Three values in AccountMaster's column order: number, name, and the "--" description
        ' that the add dialog is also expected to store.
        Execute("Insert Into AccountMaster Values(@p0,@p1,@p2)", no, name, "--")
    End Sub

    Private Sub AddIncome(voucher As String, month As String, no As String, name As String, amount As String)
        ' A positional AccountRegister row: voucher, date, period, account number and name, "--"
        ' for payment mode, paid-to and cheque, then income, "0" expenses and the description. An
        ' amount of "300" therefore stores Income 300 and Expenses 0, as the double-click test
        ' reads back.
        Execute("Insert Into AccountRegister Values (@p0,@p1,@p2,@p3,@p4,'--','--','--',@p5,'0',@p6)", voucher, "2024/05/01", month, no, name, amount, "Takings")
    End Sub

    Private Sub AddVendor(no As String, name As String, amount As Decimal)
        ' Vendor columns in the same order frmVendorsAdd uses; amount seeds the balance owed,
        ' which a payment lowers.
        Execute("Insert Into Vendor Values(@p0,@p1,@p2,@p3,@p4,@p5)", no, name, "12 Main St", "Leeds", "0771", amount)
    End Sub

    Private Sub AddPayment(id As String, no As String, name As String, paid As String)
        ' Every seeded payment is against 5000 owed and stores the balance as 5000 minus paid, so
        ' paid "1200" gives "3800". paid must be whole-number text or CInt throws.
        Execute("Insert Into VendorPayment Values(@p0,@p1,@p2,@p3,@p4,@p5,@p6,@p7,@p8,@p9,@p10,@p11)",
                id, "2024/05/01", "May/24", no, name, "12 Main St, Leeds", "5000", paid, CStr(5000 - CInt(paid)), "Cash", "N/A", "--")
    End Sub

    Private Sub AddUser(name As String, first As String, last As String)
        ' UserAccount order is user name, first name, last name, designation, password; every
        ' seeded user is a "User" with the same password.
        Execute("Insert Into UserAccount values (@p0,@p1,@p2,@p3,@p4)", name, first, last, "User", "pw")
    End Sub

    Private Shared Function RowOf(grid As DataGridView, column As Integer, value As String) As Integer
        ' Finds a row by its cell text so tests don't depend on the grid's order; First throws
        ' when no row matches, which fails the test at that point.
        Return grid.Rows.Cast(Of DataGridViewRow)().First(Function(r) CStr(r.Cells(column).Value) = value).Index
    End Function

    ''' <summary>A row's values as text, amounts without trailing zeros.</summary>
    Private Shared Function Texts(row As DataRow) As String()
        ' Decimal columns come back as, for example, 750.00, which "0.##" turns into "750" (and
        ' 12.50 into "12.5"), so expected arrays can be written as plain text.
        Return row.ItemArray.Select(Function(v) If(TypeOf v Is Decimal, CDec(v).ToString("0.##"), CStr(v))).ToArray()
    End Function

    ''' <summary>The dashboard's first timer tick puts the store's name up, which the reports pick StoreInfo by.</summary>
    Private Sub WaitForStoreName()
        Dim dashboard = WaitFor(Of frmQuickLaunch)()
        ' Polls 100 times, 100 ms apart, for about ten seconds before giving up.
        For i = 1 To 100
            If Ui(Function() dashboard.lblCompanyName.Text) = "Book Store" Then Return
            Threading.Thread.Sleep(100)
        Next
        Throw New TimeoutException("The dashboard shows no store name")
    End Sub

    ' Account heads

    <Fact>
    Public Sub AccountHeadsAreListedAndFoundByNumberAndName()
        AddAccountHead("20001", "Rent")
        LogIn()
        Run(Sub() Forms.frmMain.mnuAccountHeads.PerformClick())
        Dim grid = Ui(Function() Forms.frmAccountMaster.dgrdAccountMaster)
        ' Sorted because load order isn't asserted; the list holds the two seeded heads plus the
        ' one added here.
        Assert.Equal({"10001", "10002", "20001"}, Ui(Function() Column(grid, 0).OrderBy(Function(n) n).ToArray()))
        Run(Sub() Forms.frmAccountMaster.txtAccountNo.Text = "100")
        ' The number search "100" keeps both seeded heads, in the grid's own order.
        Assert.Equal({"Sales", "Purchase"}, Ui(Function() Column(grid, 1)))
        Run(Sub() Forms.frmAccountMaster.txtAccountName.Text = "Re")
        ' Typing a name after a number still finds 20001, which does not start with "100", so the
        ' name search is not narrowed by the number box.
        Assert.Equal({"20001"}, Ui(Function() Column(grid, 0)))
    End Sub

    <Fact>
    Public Sub AddingAnAccountHeadTakesTheNextNumberAndSavesIt()
        LogIn()
        Run(Sub() Forms.frmMain.mnuAccountHeads.PerformClick())
        ' Started rather than run because the click returns only once the dialog it opens has
        ' closed.
        Dim adding = Start(Sub() Forms.frmAccountMaster.btnAddNew.PerformClick())
        Dim dialog = WaitFor(Of frmAccountMasterAdd)()
        ' The add dialog proposes the number that follows the seeded 10002.
        Assert.Equal("10003", Ui(Function() dialog.txtAccountNo.Text))
        Run(Sub() dialog.txtAccountName.Text = "Rent")
        Dim saving = Start(Sub() dialog.btnSave.PerformClick())
        ' Answer replies to the open box, and its returned text is checked: first the save
        ' question, then the success notice.
        Assert.Contains("Save", Answer("Yes"))
        Answer("OK")
        ' The save is joined before the add click whose dialog it ran in.
        Wait(saving)
        Wait(adding)
        Dim row = Query("Select AccountName, Description from AccountMaster where AccountNo='10003'").Rows(0)
        ' No description was typed, and the row is expected to hold "--".
        Assert.Equal({"Rent", "--"}, row.ItemArray.Select(Function(v) CStr(v)).ToArray())
        Assert.Contains("Rent", Ui(Function() Column(Forms.frmAccountMaster.dgrdAccountMaster, 1)))
    End Sub

    <Fact>
    Public Sub AnAccountHeadCanBeEditedTwice()
        LogIn()
        Run(Sub() Forms.frmMain.mnuAccountHeads.PerformClick())
        Dim grid = Ui(Function() Forms.frmAccountMaster.dgrdAccountMaster)
        ' The same row is edited twice to check that a second edit, through a fresh dialog, also
        ' saves and refreshes the grid.
        For Each name In {"Takings", "Stock"}
            Dim editing = Start(Sub() ClickRow(grid, RowOf(grid, 0, "10001"), twice:=True))
            Dim dialog = WaitFor(Of frmAccountMasterEdit)()
            Run(Sub() dialog.txtAccountName.Text = name)
            Dim saving = Start(Sub() dialog.btnSave.PerformClick())
            Assert.Contains("Update", Answer("Yes"))
            Assert.Contains("Updated", Answer("OK"))
            Wait(saving)
            Wait(editing)
            Assert.Equal(name, CStr(Query("Select AccountName from AccountMaster where AccountNo='10001'").Rows(0)(0)))
            Assert.Contains(name, Ui(Function() Column(grid, 1)))
        Next
    End Sub

    <Fact>
    Public Sub DeletingAnAccountHeadRemovesIt()
        AddAccountHead("20001", "Rent")
        LogIn()
        Run(Sub() Forms.frmMain.mnuAccountHeads.PerformClick())
        Dim grid = Ui(Function() Forms.frmAccountMaster.dgrdAccountMaster)
        ' A single click selects the row that btnDelete then acts on.
        Run(Sub() ClickRow(grid, RowOf(grid, 0, "20001")))
        Dim deleting = Start(Sub() Forms.frmAccountMaster.btnDelete.PerformClick())
        Assert.Contains("Delete", Answer("Yes"))
        Assert.Contains("Deleted", Answer("OK"))
        Wait(deleting)
        Assert.Equal(0, Query("Select * from AccountMaster where AccountNo='20001'").Rows.Count)
        ' Only the two seeded heads remain.
        Assert.Equal(2, Query("Select * from AccountMaster").Rows.Count)
    End Sub

    ' Accounts register

    <Fact>
    Public Sub AnExpenseIsRecordedToTheAccountPickedWithSelect()
        AddAccountHead("20001", "Rent")
        LogIn()
        Run(Sub() Forms.frmMain.mnuAccounts.PerformClick())
        Dim adding = Start(Sub() Forms.frmAccounts.btnExpenses.PerformClick())
        Dim dialog = WaitFor(Of frmAccountsExpenses)()
        ' On an empty register the first voucher number is 100001.
        Assert.Equal("100001", Ui(Function() dialog.txtReceiptNo.Text))
        Dim picking = Start(Sub() dialog.btnSelectAccount.PerformClick())
        Dim picker = WaitFor(Of frmAccountsExpensesSelectAccount)()
        Run(Sub()
                ClickRow(picker.dgrdAccountMaster, RowOf(picker.dgrdAccountMaster, 0, "20001"))
                picker.btnAddNew.PerformClick()
            End Sub)
        ' Selecting 20001 and pressing the picker's btnAddNew is expected to carry that account
        ' into the expense dialog.
        Wait(picking)
        Run(Sub()
                dialog.cmbPaymentMode.Text = "Cash"
                dialog.txtPaidTo.Text = "Landlord"
                dialog.txtAmount.Text = "750"
                dialog.txtDescription.Text = "May rent"
            End Sub)
        Dim saving = Start(Sub() dialog.btnSave.PerformClick())
        Assert.Contains("Save", Answer("Yes"))
        Assert.Contains("Saved", Answer("OK"))
        Wait(saving)
        Wait(adding)
        Dim row = Query("Select AccountNo, AccountName, PaymentMode, PaidTo, ChequeNo, Income, Expenses, Description from AccountRegister where VoucherNo='100001'").Rows(0)
        ' Cash leaves ChequeNo as "N/A" and Income as 0; the 750 typed goes to Expenses.
        Assert.Equal({"20001", "Rent", "Cash", "Landlord", "N/A", "0", "750", "May rent"}, Texts(row))
        Assert.Contains("100001", Ui(Function() Column(Forms.frmAccounts.dgrdAccountRegister, 0)))
    End Sub

    <Fact>
    Public Sub AnIncomeIsRecordedUnderTheNextVoucherNumber()
        AddIncome("100001", "May", "10001", "Sales", "300")
        LogIn()
        Run(Sub() Forms.frmMain.mnuAccounts.PerformClick())
        Dim adding = Start(Sub() Forms.frmAccounts.btnIncome.PerformClick())
        Dim dialog = WaitFor(Of frmAccountsIncome)()
        ' The next voucher follows the seeded 100001.
        Assert.Equal("100002", Ui(Function() dialog.txtReceiptNo.Text))
        Dim picking = Start(Sub() dialog.btnSelectAccount.PerformClick())
        Dim picker = WaitFor(Of frmAccountsIncomeSelectAccount)()
        Run(Sub()
                ClickRow(picker.dgrdAccountMaster, RowOf(picker.dgrdAccountMaster, 0, "10001"))
                picker.btnAddNew.PerformClick()
            End Sub)
        Wait(picking)
        Run(Sub()
                dialog.txtAmount.Text = "1200"
                dialog.txtDescription.Text = "Book fair"
            End Sub)
        Dim saving = Start(Sub() dialog.btnSave.PerformClick())
        Assert.Contains("Save", Answer("Yes"))
        Assert.Contains("Saved", Answer("OK"))
        Wait(saving)
        Wait(adding)
        Dim row = Query("Select AccountNo, AccountName, Income, Expenses, Description from AccountRegister where VoucherNo='100002'").Rows(0)
        Assert.Equal({"10001", "Sales", "1200", "0", "Book fair"}, Texts(row))
    End Sub

    <Fact>
    Public Sub AnAmountThatIsNotANumberIsRefusedByTheDatabase()
        LogIn()
        Run(Sub() Forms.frmMain.mnuAccounts.PerformClick())
        Dim adding = Start(Sub() Forms.frmAccounts.btnIncome.PerformClick())
        Dim dialog = WaitFor(Of frmAccountsIncome)()
        Run(Sub()
                dialog.txtAccountNo.Text = "10001"
                dialog.txtAccountName.Text = "Sales"
                ' The expected message is SQL Server's own conversion error, so "12x" gets as far
                ' as the INSERT.
                dialog.txtAmount.Text = "12x"
                dialog.txtDescription.Text = "Book fair"
            End Sub)
        Dim saving = Start(Sub() dialog.btnSave.PerformClick())
        Answer("Yes")
        Assert.Contains("Error converting data type nvarchar to numeric.", Answer("OK"))
        Wait(saving)
        ' The failed save stores no row and the dialog stays open, so it is closed through its own
        ' confirmation.
        Assert.Equal(0, Query("Select * from AccountRegister").Rows.Count)
        Dim closing = Start(Sub() dialog.btnClose.PerformClick())
        Answer("Yes")
        Wait(closing)
        Wait(adding)
    End Sub

    <Fact>
    Public Sub AVoucherIsShownOnADoubleClick()
        AddIncome("100001", "May", "10001", "Sales", "300")
        LogIn()
        Run(Sub() Forms.frmMain.mnuAccounts.PerformClick())
        Dim viewing = Start(Sub() ClickRow(Forms.frmAccounts.dgrdAccountRegister, 0, twice:=True))
        Dim voucher = WaitFor(Of frmAccountsDetails)()
        Assert.Equal({"100001", "2024/05/01", "May", "10001", "Sales", "--", "--", "Takings"},
                     Ui(Function() {voucher.txtReceiptNo, voucher.txtDate, voucher.txtMonth, voucher.txtAccountNo, voucher.txtAccountName, voucher.cmbPaymentMode, voucher.txtPaidTo, voucher.txtDescription}.Select(Function(c) c.Text).ToArray()))
        ' Val compares the amounts as numbers whatever their formatting; the amount box holds 0,
        ' matching the seeded expenses.
        Assert.Equal({300.0, 0.0}, Ui(Function() {Val(voucher.txtIncome.Text), Val(voucher.txtAmount.Text)}))
        Dim closing = Start(Sub() voucher.btnClose.PerformClick())
        Answer("Yes")
        Wait(closing)
        Wait(viewing)
    End Sub

    <Fact>
    Public Sub VouchersAreFoundByPeriodNumberAndName()
        AddAccountHead("20001", "Rent")
        AddIncome("100001", "May", "10001", "Sales", "300")
        AddIncome("100002", "June", "10001", "Sales", "400")
        AddIncome("100003", "May", "20001", "Rent", "500")
        LogIn()
        Run(Sub() Forms.frmMain.mnuAccounts.PerformClick())
        Dim grid = Ui(Function() Forms.frmAccounts.dgrdAccountRegister)
        Run(Sub() Forms.frmAccounts.txtMonth.Text = "Ma")
        ' The month search "Ma" matches May, not June.
        Assert.Equal({"100001", "100003"}, Ui(Function() Column(grid, 0)))
        Run(Sub() Forms.frmAccounts.txtAccountNo.Text = "100")
        ' 100002 is a June voucher yet reappears, so the number search replaces the month filter
        ' rather than adding to it.
        Assert.Equal({"100001", "100002"}, Ui(Function() Column(grid, 0)))
        Run(Sub() Forms.frmAccounts.txtAccountName.Text = "Re")
        Assert.Equal({"100003"}, Ui(Function() Column(grid, 0)))
    End Sub

    <Fact>
    Public Sub DeletingAVoucherRemovesIt()
        AddIncome("100001", "May", "10001", "Sales", "300")
        AddIncome("100002", "May", "10001", "Sales", "400")
        LogIn()
        Run(Sub() Forms.frmMain.mnuAccounts.PerformClick())
        Dim grid = Ui(Function() Forms.frmAccounts.dgrdAccountRegister)
        Run(Sub() ClickRow(grid, RowOf(grid, 0, "100002")))
        Dim deleting = Start(Sub() Forms.frmAccounts.btnDelete.PerformClick())
        Assert.Contains("Delete", Answer("Yes"))
        Assert.Contains("Deleted", Answer("OK"))
        Wait(deleting)
        ' Only the voucher that wasn't selected is left.
        Assert.Equal({"100001"}, Query("Select VoucherNo from AccountRegister").Rows.Cast(Of DataRow)().Select(Function(r) CStr(r(0))).ToArray())
    End Sub

    <Fact>
    Public Sub PrintAllAndPrintSelectedShowTheirVouchers()
        AddIncome("100002", "May", "10001", "Sales", "400")
        AddIncome("100001", "May", "10001", "Sales", "300")
        LogIn()
        WaitForStoreName()
        Run(Sub() Forms.frmMain.mnuAccounts.PerformClick())
        Dim viewer = Ui(Function() Forms.frmAccounts.CrystalReportViewer1)
        Run(Sub() Forms.frmAccounts.PrintAllToolStripMenuItem.PerformClick())
        Assert.True(Ui(Function() Forms.frmAccounts.Panel1.Visible))
        ' The vouchers were seeded out of order, and the report is expected to list them
        ' ascending, together with the single StoreInfo row.
        Assert.Equal({"100001", "100002"}, Ui(Function() Viewed(viewer, "AccountRegister", 0)))
        Assert.Equal({"Book Store"}, Ui(Function() Viewed(viewer, "StoreInfo", 0)))
        Run(Sub()
                Forms.frmAccounts.ToolStripButton3.PerformClick()
                ClickRow(Forms.frmAccounts.dgrdAccountRegister, RowOf(Forms.frmAccounts.dgrdAccountRegister, 0, "100002"))
                Forms.frmAccounts.PrintSelectedToolStripMenuItem.PerformClick()
            End Sub)
        ' Once a grid row is chosen, Print Selected narrows the report to that voucher alone.
        Assert.Equal({"100002"}, Ui(Function() Viewed(viewer, "AccountRegister", 0)))
    End Sub

    ' Vendor payments

    <Fact>
    Public Sub PayingAVendorSavesThePaymentTheBalanceAndAnExpenseVoucher()
        AddVendor("10001", "Abbott Books", 5000)
        LogIn()
        Run(Sub() Forms.frmMain.mnuVendorPayments.PerformClick())
        Dim adding = Start(Sub() Forms.frmVendorPayment.btnAddNew.PerformClick())
        Dim dialog = WaitFor(Of frmVendorsPaymentAdd)()
        ' The first payment id on an empty VendorPayment table is 10001.
        Assert.Equal("10001", Ui(Function() dialog.txtPaymentId.Text))
        Dim picking = Start(Sub() dialog.btnSelectVendor.PerformClick())
        Dim picker = WaitFor(Of frmVendorsPaymentAddSelectVendor)()
        Run(Sub()
                ' The picker's first row is the only vendor seeded; ToolStripButton1 is expected
                ' to take it into the dialog.
                ClickRow(picker.dgrdItems, 0)
                picker.ToolStripButton1.PerformClick()
            End Sub)
        Wait(picking)
        Run(Sub()
                dialog.txtAmountPaid.Text = "1200"
                dialog.cmbPaymentMode.Text = "Cash"
                ' A date one month back lets the period check below tell the payment's month from
                ' the current one.
                dialog.dtpDate.Value = Today.AddMonths(-1)
            End Sub)
        ' The balance is the amount owed minus the amount paid: 5000 - 1200 = 3800. The address
        ' shows street and city joined by a comma.
        Assert.Equal({"Abbott Books", "12 Main St, Leeds", "3800"}, Ui(Function() {dialog.txtVendorName.Text, dialog.txtAddress.Text, dialog.txtBalanceAmount.Text}))
        Dim saving = Start(Sub() dialog.btnSave.PerformClick())
        Assert.Contains("Save", Answer("Yes"))
        Assert.Contains("Added", Answer("OK"))
        Wait(saving)
        Wait(adding)
        Assert.Equal({"10001", "Abbott Books", "5000", "1200", "3800", "Cash", "N/A"},
                     Texts(Query("Select VendorNo, VendorName, AmountToPay, AmountPaid, Balance, PaymentMode, ChequeNo from VendorPayment where PaymentId='10001'").Rows(0)))
        ' The vendor's Amount drops to the same 3800.
        Assert.Equal(3800D, CDec(Query("Select Amount from Vendor where VendorNo='10001'").Rows(0)(0)))
        ' The voucher is filed under the month of the payment's date.
        Assert.Equal({"100001", Format(Today.AddMonths(-1), "MMMM"), "10002", "Purchase", "Abbott Books", "0", "1200", "Vendor Payment through Payment Id 10001"},
                     Texts(Query("Select VoucherNo, Period, AccountNo, AccountName, PaidTo, Income, Expenses, Description from AccountRegister").Rows(0)))
        Assert.Contains("10001", Ui(Function() Column(Forms.frmVendorPayment.dgrdVendors, 0)))
    End Sub

    <Fact>
    Public Sub VendorPaymentsAreListedAndFoundByVendorNumberAndName()
        AddPayment("10002", "20001", "Cabot", "100")
        AddPayment("10001", "10001", "Abbott Books", "200")
        LogIn()
        Run(Sub() Forms.frmMain.mnuVendorPayments.PerformClick())
        Dim grid = Ui(Function() Forms.frmVendorPayment.dgrdVendors)
        ' Only the count is checked before Show All, not the order.
        Assert.Equal(2, Ui(Function() Column(grid, 0).Length))
        Run(Sub() Forms.frmVendorPayment.btnShowAll.PerformClick())
        ' Show All lists the payments by id, whatever order they were inserted in.
        Assert.Equal({"10001", "10002"}, Ui(Function() Column(grid, 0)))
        Run(Sub() Forms.frmVendorPayment.txtVendorNo.Text = "2")
        ' The vendor number search "2" keeps only the payment for vendor 20001; column 4 holds the
        ' vendor name.
        Assert.Equal({"Cabot"}, Ui(Function() Column(grid, 4)))
        Run(Sub() Forms.frmVendorPayment.txtVendorName.Text = "Ab")
        ' Typing a name after a number still finds 10001, so the name search replaces the number
        ' search.
        Assert.Equal({"10001"}, Ui(Function() Column(grid, 0)))
    End Sub

    <Fact>
    Public Sub AVendorPaymentIsShownOnADoubleClick()
        AddPayment("10001", "10001", "Abbott Books", "1200")
        LogIn()
        Run(Sub() Forms.frmMain.mnuVendorPayments.PerformClick())
        Dim viewing = Start(Sub() ClickRow(Forms.frmVendorPayment.dgrdVendors, 0, twice:=True))
        Dim shown = WaitFor(Of frmVendorsPaymentEdit)()
        Assert.Equal({"10001", "May/24", "10001", "Abbott Books", "12 Main St, Leeds", "Cash", "N/A"},
                     Ui(Function() {shown.txtPaymentId, shown.txtPeriod, shown.txtVendorNo, shown.txtVendorName, shown.txtAddress, shown.cmbPaymentMode, shown.txtChequeNo}.Select(Function(c) c.Text).ToArray()))
        ' The seeded 5000 owed and 1200 paid show a 3800 balance, compared through Val so
        ' formatting doesn't matter.
        Assert.Equal({5000.0, 1200.0, 3800.0}, Ui(Function() {Val(shown.txtAmountToPay.Text), Val(shown.txtAmountPaid.Text), Val(shown.txtBalanceAmount.Text)}))
        Dim closing = Start(Sub() shown.btnClose.PerformClick())
        Answer("Yes")
        Wait(closing)
        Wait(viewing)
    End Sub

    <Fact>
    Public Sub DeletingAVendorPaymentRemovesItFromTheList()
        AddPayment("10001", "10001", "Abbott Books", "200")
        AddPayment("10002", "20001", "Cabot", "100")
        LogIn()
        Run(Sub() Forms.frmMain.mnuVendorPayments.PerformClick())
        Dim grid = Ui(Function() Forms.frmVendorPayment.dgrdVendors)
        Run(Sub() ClickRow(grid, RowOf(grid, 0, "10002")))
        Dim deleting = Start(Sub() Forms.frmVendorPayment.btnDelete.PerformClick())
        Assert.Contains("Delete", Answer("Yes"))
        Assert.Contains("Deleted", Answer("OK"))
        Wait(deleting)
        Assert.Equal(0, Query("Select * from VendorPayment where PaymentId='10002'").Rows.Count)
        ' The grid is refreshed after the delete.
        Assert.Equal({"10001"}, Ui(Function() Column(grid, 0)))
    End Sub

    <Fact>
    Public Sub PrintingVendorPaymentsShowsThem()
        AddPayment("10002", "20001", "Cabot", "100")
        AddPayment("10001", "10001", "Abbott Books", "200")
        LogIn()
        WaitForStoreName()
        Run(Sub() Forms.frmMain.mnuVendorPayments.PerformClick())
        Dim viewer = Ui(Function() Forms.frmVendorPayment.CrystalReportViewer1)
        Run(Sub() Forms.frmVendorPayment.PrintAllToolStripMenuItem.PerformClick())
        ' Both payments are listed in id order, along with the one StoreInfo row.
        Assert.Equal({"10001", "10002"}, Ui(Function() Viewed(viewer, "VendorPayment", 0)))
        Assert.Equal({"Book Store"}, Ui(Function() Viewed(viewer, "StoreInfo", 0)))
        Run(Sub()
                Forms.frmVendorPayment.ToolStripButton3.PerformClick()
                ClickRow(Forms.frmVendorPayment.dgrdVendors, RowOf(Forms.frmVendorPayment.dgrdVendors, 0, "10002"))
                Forms.frmVendorPayment.PrintSelectedToolStripMenuItem.PerformClick()
            End Sub)
        Assert.Equal({"10002"}, Ui(Function() Viewed(viewer, "VendorPayment", 0)))
    End Sub

    ' Users

    <Fact>
    Public Sub UsersAreListedAndFoundByUserFirstAndLastName()
        AddUser("kamal", "Kamal", "Perera")
        AddUser("nimal", "Nimal", "Silva")
        LogIn()
        Run(Sub() Forms.frmMain.mnuUsers.PerformClick())
        Dim grid = Ui(Function() Forms.frmUserAccount.dgrdUserAccount)
        ' admin is the account the database starts with.
        Assert.Equal({"admin", "kamal", "nimal"}, Ui(Function() Column(grid, 0).OrderBy(Function(n) n).ToArray()))
        Run(Sub() Forms.frmUserAccount.txtUserName.Text = "k")
        Assert.Equal({"kamal"}, Ui(Function() Column(grid, 0)))
        Run(Sub() Forms.frmUserAccount.txtFirstName.Text = "N")
        ' The first-name search "N" finds nimal even though "k" is still in the user-name box.
        Assert.Equal({"nimal"}, Ui(Function() Column(grid, 0)))
        Run(Sub() Forms.frmUserAccount.txtLastName.Text = "Ad")
        ' The last-name search "Ad" is expected to find only admin.
        Assert.Equal({"admin"}, Ui(Function() Column(grid, 0)))
    End Sub

    <Fact>
    Public Sub AddingAUserRefusesATakenNameAndTheNewUserCanLogIn()
        LogIn()
        Run(Sub() Forms.frmMain.mnuUsers.PerformClick())
        Dim adding = Start(Sub() Forms.frmUserAccount.btnAddNew.PerformClick())
        Dim dialog = WaitFor(Of frmUserAdd)()
        Run(Sub() dialog.txtUserName.Text = "admin")
        ' A user name that already exists disables Save and shows "Not Available".
        Assert.False(Ui(Function() dialog.btnSave.Enabled))
        Assert.Contains("Not Available", Ui(Function() dialog.lblError.Text))
        ' A name is taken only by an account of that very name, not by one it begins.
        Run(Sub() dialog.txtUserName.Text = "adm")
        Assert.True(Ui(Function() dialog.btnSave.Enabled))
        Run(Sub()
                dialog.txtUserName.Text = "kamal"
                dialog.txtFirstName.Text = "Kamal"
                dialog.txtLastName.Text = "Perera"
                dialog.cboDesignation.Text = "User"
                dialog.txtPassword.Text = "secret"
                dialog.txtConfirmPassword.Text = "secret"
            End Sub)
        ' With every field filled and the name free, Save stays enabled.
        Assert.True(Ui(Function() dialog.btnSave.Enabled))
        Dim saving = Start(Sub() dialog.btnSave.PerformClick())
        Assert.Contains("Save", Answer("Yes"))
        Assert.Contains("Added", Answer("OK"))
        Wait(saving)
        Wait(adding)
        Assert.Contains("kamal", Ui(Function() Column(Forms.frmUserAccount.dgrdUserAccount, 0)))
        LogIn("kamal", "secret")
        ' Logging in as the new user shows first and last name joined by a space.
        Assert.Equal("Kamal Perera", Ui(Function() Forms.frmMain.txtName.Text))
    End Sub

    <Fact>
    Public Sub EditingAUserUpdatesItsRow()
        AddUser("kamal", "Kamal", "Perera")
        LogIn()
        Run(Sub() Forms.frmMain.mnuUsers.PerformClick())
        Dim grid = Ui(Function() Forms.frmUserAccount.dgrdUserAccount)
        Dim editing = Start(Sub() ClickRow(grid, RowOf(grid, 0, "kamal"), twice:=True))
        Dim dialog = WaitFor(Of frmUserEdit)()
        ' The dialog opens with the row's values, including the stored password in the confirm
        ' box.
        Assert.Equal({"kamal", "Kamal", "Perera", "User", "pw"}, Ui(Function() {dialog.txtUserName.Text, dialog.txtFirstName.Text, dialog.txtLastName.Text, dialog.cboDesignation.Text, dialog.txtConfirmPassword.Text}))
        Run(Sub()
                dialog.txtLastName.Text = "Fernando"
                dialog.cboDesignation.Text = "Administrator"
                dialog.txtPassword.Text = "new"
            End Sub)
        Dim refused = Start(Sub() dialog.btnSave.PerformClick())
        ' The mismatch is caught before the Yes/No question, so only an OK box appears.
        Assert.Contains("Do Not Match", Answer("OK"))
        Wait(refused)
        Run(Sub() dialog.txtConfirmPassword.Text = "new")
        Dim saving = Start(Sub() dialog.btnSave.PerformClick())
        Assert.Contains("Update", Answer("Yes"))
        Assert.Contains("Updated", Answer("OK"))
        Wait(saving)
        Wait(editing)
        ' FirstName was left untouched and stays as it was; the other three columns take the
        ' edited values.
        Assert.Equal({"Kamal", "Fernando", "Administrator", "new"}, Texts(Query("Select FirstName, LastName, Designation, Password from UserAccount where UserName='kamal'").Rows(0)))
        ' Column 2 holds the last name.
        Assert.Contains("Fernando", Ui(Function() Column(grid, 2)))
    End Sub

    <Fact>
    Public Sub DeletingAUserRemovesIt()
        AddUser("kamal", "Kamal", "Perera")
        LogIn()
        Run(Sub() Forms.frmMain.mnuUsers.PerformClick())
        Dim grid = Ui(Function() Forms.frmUserAccount.dgrdUserAccount)
        Run(Sub() ClickRow(grid, RowOf(grid, 0, "kamal")))
        Dim deleting = Start(Sub() Forms.frmUserAccount.btnDelete.PerformClick())
        ' The delete question names the user being removed.
        Assert.Contains("kamal", Answer("Yes"))
        Assert.Contains("Deleted", Answer("OK"))
        Wait(deleting)
        Assert.Equal(0, Query("Select * from UserAccount where UserName='kamal'").Rows.Count)
        ' Only admin is left in the refreshed grid.
        Assert.Equal({"admin"}, Ui(Function() Column(grid, 0)))
    End Sub
End Class
