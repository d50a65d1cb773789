''' <summary>
''' Drives the student and vendor screens end to end. Each test seeds the Customer or Vendor table
''' with the same positional INSERTs the program uses, logs in, and opens the screen from the main
''' menu. It then checks the grid, the add and edit dialogs, the database rows, or the report
''' viewer. Clicks that open a dialog or a prompt are launched with Start, so the test can fill the
''' dialog and answer the prompts with Answer before it calls Wait on them. The inner save click is
''' always awaited before the outer click that opened the dialog.
''' </summary>
Public Class CustomersAndVendorsTests
    Inherits ShopTest

    ' The program's own INSERTs (frmCustomersAdd, frmVendorsAdd).
    Private Sub AddStudent(no As String, name As String, std As String, phone As String)
        ' Values are bound by position as number, name, std and phone, so they must follow the
        ' Customer table's column order.
        Execute("Insert Into Customer Values(@p0,@p1,@p2,@p3)", no, name, std, phone)
    End Sub

    ''' <summary>
    ''' The last value is the vendor's amount. The tests seed 250 to check that an edit keeps it,
    ''' and expect 0 for a vendor added through the screen.
    ''' </summary>
    Private Sub AddVendor(no As String, name As String, address As String, city As String, phone As String, amount As Decimal)
        ' Six values bound by position, so they must follow the Vendor table's column order.
        Execute("Insert Into Vendor Values(@p0,@p1,@p2,@p3,@p4,@p5)", no, name, address, city, phone, amount)
    End Sub

    <Fact>
    Public Sub StudentsAreListedAndShowAllSortsThem()
        ' The rows are inserted out of number order so that Show All's sort is visible: the grid
        ' must end up as 10001 then 10002.
        AddStudent("10002", "Nimal", "5", "0771")
        AddStudent("10001", "Kamal", "4", "0772")
        LogIn()
        Run(Sub() Forms.frmMain.mnuCustomers.PerformClick())
        ' Column 1 holds the name. Only the count and membership of the first listing are checked,
        ' not its order.
        Dim listed = Ui(Function() Column(Forms.frmCustomers.dgrdCustomers, 1))
        Assert.Equal(2, listed.Length)
        Assert.Contains("Kamal", listed)
        Run(Sub() Forms.frmCustomers.btnShowAll.PerformClick())
        ' Column 0 holds the number. After Show All, 10001 comes first even though it was inserted
        ' second.
        Assert.Equal({"10001", "10002"}, Ui(Function() Column(Forms.frmCustomers.dgrdCustomers, 0)))
    End Sub

    <Fact>
    Public Sub StudentsAreFoundByNumberNameAndStandard()
        AddStudent("10001", "Kamal", "4", "0771")
        AddStudent("10002", "Nimal", "5", "0772")
        AddStudent("20001", "Kumari", "5", "0773")
        LogIn()
        Run(Sub() Forms.frmMain.mnuCustomers.PerformClick())
        ' The grid is fetched once and read after each filter, because typing into a box refreshes
        ' that same control without any button.
        Dim grid = Ui(Function() Forms.frmCustomers.dgrdCustomers)
        ' "100" keeps 10001 and 10002 and drops 20001.
        Run(Sub() Forms.frmCustomers.txtItemNo.Text = "100")
        Assert.Equal({"10001", "10002"}, Ui(Function() Column(grid, 0)))
        ' txtSalesDate filters by name on this screen. Kumari (20001) comes back although "100"
        ' excluded it a moment earlier, so the boxes do not combine: the grid reflects only the
        ' box just changed.
        Run(Sub() Forms.frmCustomers.txtSalesDate.Text = "K")
        Assert.Equal({"Kamal", "Kumari"}, Ui(Function() Column(grid, 1)))
        ' txtCity filters on std here: Nimal and Kumari are in 5, while Kamal is in 4 and drops
        ' out.
        Run(Sub() Forms.frmCustomers.txtCity.Text = "5")
        Assert.Equal({"Nimal", "Kumari"}, Ui(Function() Column(grid, 1)))
    End Sub

    <Fact>
    Public Sub AddingAStudentTakesTheNextNumberAndSavesIt()
        ' With 10041 as the only, and so highest, number, the add dialog is expected to propose
        ' 10042.
        AddStudent("10041", "Kamal", "4", "0771")
        LogIn()
        Run(Sub() Forms.frmMain.mnuCustomers.PerformClick())
        ' Started rather than run, because the click opens a dialog that the test must drive
        ' before the click finishes; it is awaited last.
        Dim adding = Start(Sub() Forms.frmCustomers.btnAddNew.PerformClick())
        Dim dialog = WaitFor(Of frmCustomersAdd)()
        Assert.Equal("10042", Ui(Function() dialog.txtCustomerNo.Text))
        Run(Sub()
                dialog.txtName.Text = "Nimal"
                dialog.txtCity.Text = "6"
                dialog.txtPhoneNo.Text = "0779"
            End Sub)
        Dim saving = Start(Sub() dialog.btnSave.PerformClick())
        ' The first prompt must mention Save. Answering Yes leads to a second prompt that OK
        ' dismisses.
        Assert.Contains("Save", Answer("Yes"))
        Answer("OK")
        Wait(saving)
        Wait(adding)
        ' The row is read back under the proposed number 10042, which shows that the save used it
        ' along with the typed name, std and phone.
        Dim row = Query("Select StudentName, Std, PhoneNo from Customer where StudentNo='10042'").Rows(0)
        Assert.Equal({"Nimal", "6", "0779"}, row.ItemArray.Select(Function(v) CStr(v)).ToArray())
        ' The grid behind the dialog has been refreshed to include the new student.
        Assert.Contains("Nimal", Ui(Function() Column(Forms.frmCustomers.dgrdCustomers, 1)))
    End Sub

    <Fact>
    Public Sub EditingAStudentUpdatesItsRow()
        AddStudent("10001", "Kamal", "4", "0771")
        AddStudent("10002", "Nimal", "5", "0772")
        LogIn()
        Run(Sub() Forms.frmMain.mnuCustomers.PerformClick())
        ' ClickRow with True, unlike the plain selection in the delete test, opens the edit
        ' dialog. Row 1 is 10002, and the dialog must be filled from that row.
        Dim editing = Start(Sub() ClickRow(Forms.frmCustomers.dgrdCustomers, 1, True))
        Dim dialog = WaitFor(Of frmCustomersEdit)()
        Assert.Equal({"10002", "Nimal", "5", "0772"}, Ui(Function() {dialog.txtCustomerNo.Text, dialog.txtName.Text, dialog.txtCity.Text, dialog.txtPhoneNo.Text}))
        Run(Sub()
                dialog.txtName.Text = "Nimal Perera"
                dialog.txtCity.Text = "6"
            End Sub)
        Dim saving = Start(Sub() dialog.btnSave.PerformClick())
        ' The confirmation for an edit mentions Update, not Save.
        Assert.Contains("Update", Answer("Yes"))
        Answer("OK")
        Wait(saving)
        Wait(editing)
        ' Only the changed name and std differ; the number stays 10002.
        Assert.Equal(1, Query("Select * from Customer where StudentNo='10002' and StudentName='Nimal Perera' and Std='6'").Rows.Count)
        ' The other student is left untouched by the update.
        Assert.Equal(1, Query("Select * from Customer where StudentName='Kamal'").Rows.Count)
        Assert.Contains("Nimal Perera", Ui(Function() Column(Forms.frmCustomers.dgrdCustomers, 1)))
    End Sub

    <Fact>
    Public Sub DeletingAStudentRemovesTheClickedRow()
        AddStudent("10001", "Kamal", "4", "0771")
        AddStudent("10002", "Nimal", "5", "0772")
        LogIn()
        Run(Sub() Forms.frmMain.mnuCustomers.PerformClick())
        ' Show All fixes the order first, so row 0 is 10001 (Kamal).
        Run(Sub()
                Forms.frmCustomers.btnShowAll.PerformClick()
                ClickRow(Forms.frmCustomers.dgrdCustomers, 0)
            End Sub)
        Dim deleting = Start(Sub() Forms.frmCustomers.btnDelete.PerformClick())
        ' The delete confirmation names the student about to be removed.
        Assert.Contains("Kamal", Answer("Yes"))
        Answer("OK")
        Wait(deleting)
        Assert.Equal(0, Query("Select * from Customer where StudentNo='10001'").Rows.Count)
        ' The grid is refreshed down to the one remaining student.
        Assert.Equal({"Nimal"}, Ui(Function() Column(Forms.frmCustomers.dgrdCustomers, 1)))
    End Sub

    <Fact>
    Public Sub VendorsAreListedAndShowAllSortsThem()
        ' Inserted out of order with different amounts, so the sort after Show All is visible.
        AddVendor("10002", "Sarasavi", "12 Main St", "Kandy", "0811", 250D)
        AddVendor("10001", "Godage", "5 Lake Rd", "Colombo", "0112", 0D)
        LogIn()
        Run(Sub() Forms.frmMain.mnuVendors.PerformClick())
        Dim listed = Ui(Function() Column(Forms.frmVendors.dgrdVendors, 1))
        Assert.Equal(2, listed.Length)
        Assert.Contains("Sarasavi", listed)
        Run(Sub() Forms.frmVendors.btnShowAll.PerformClick())
        Assert.Equal({"10001", "10002"}, Ui(Function() Column(Forms.frmVendors.dgrdVendors, 0)))
    End Sub

    <Fact>
    Public Sub VendorsAreFoundByNumberNameAndCity()
        AddVendor("10001", "Godage", "5 Lake Rd", "Colombo", "0112", 0D)
        AddVendor("10002", "Sarasavi", "12 Main St", "Kandy", "0811", 0D)
        AddVendor("20001", "Gunasena", "8 Hill St", "Kandy", "0812", 0D)
        LogIn()
        Run(Sub() Forms.frmMain.mnuVendors.PerformClick())
        Dim grid = Ui(Function() Forms.frmVendors.dgrdVendors)
        ' "100" keeps 10001 and 10002 and drops 20001.
        Run(Sub() Forms.frmVendors.txtVendorNo.Text = "100")
        Assert.Equal({"10001", "10002"}, Ui(Function() Column(grid, 0)))
        ' "G" brings back Gunasena (20001), so the name box does not keep the earlier number
        ' filter.
        Run(Sub() Forms.frmVendors.txtVendorName.Text = "G")
        Assert.Equal({"Godage", "Gunasena"}, Ui(Function() Column(grid, 1)))
        ' "Kan" matches Sarasavi and Gunasena by city. Godage drops out although it matched "G",
        ' again showing only the last box counts.
        Run(Sub() Forms.frmVendors.txtCity.Text = "Kan")
        Assert.Equal({"Sarasavi", "Gunasena"}, Ui(Function() Column(grid, 1)))
    End Sub

    <Fact>
    Public Sub AddingAVendorTakesTheNextNumberAndOwesNothing()
        LogIn()
        Run(Sub() Forms.frmMain.mnuVendors.PerformClick())
        Dim adding = Start(Sub() Forms.frmVendors.btnAddNew.PerformClick())
        Dim dialog = WaitFor(Of frmVendorsAdd)()
        ' With an empty Vendor table, the first number offered is 10001.
        Assert.Equal("10001", Ui(Function() dialog.txtVendorNo.Text))
        Run(Sub()
                dialog.txtName.Text = "Godage"
                dialog.txtAddress.Text = "5 Lake Rd"
                dialog.txtCity.Text = "Colombo"
                dialog.txtPhoneNo.Text = "0112"
            End Sub)
        Dim saving = Start(Sub() dialog.btnSave.PerformClick())
        Assert.Contains("Save", Answer("Yes"))
        Answer("OK")
        Wait(saving)
        Wait(adding)
        Dim row = Query("Select VendorName, Address, City, PhoneNo, Amount from Vendor where VendorNo='10001'").Rows(0)
        ' The first four columns are compared as text. Amount is left for the next line, where it
        ' is compared as a Decimal.
        Assert.Equal({"Godage", "5 Lake Rd", "Colombo", "0112"}, row.ItemArray.Take(4).Select(Function(v) CStr(v)).ToArray())
        ' A vendor added through the screen starts with an amount of 0.
        Assert.Equal(0D, CDec(row("Amount")))
        Assert.Contains("Godage", Ui(Function() Column(Forms.frmVendors.dgrdVendors, 1)))
    End Sub

    <Fact>
    Public Sub EditingAVendorUpdatesItsDetailsAndKeepsWhatIsOwed()
        AddVendor("10001", "Godage", "5 Lake Rd", "Colombo", "0112", 0D)
        AddVendor("10002", "Sarasavi", "12 Main St", "Kandy", "0811", 250D)
        LogIn()
        Run(Sub() Forms.frmMain.mnuVendors.PerformClick())
        Dim editing = Start(Sub() ClickRow(Forms.frmVendors.dgrdVendors, 1, True))
        Dim dialog = WaitFor(Of frmVendorsEdit)()
        Assert.Equal({"10002", "Sarasavi", "12 Main St", "Kandy", "0811"}, Ui(Function() {dialog.txtVendorNo.Text, dialog.txtName.Text, dialog.txtAddress.Text, dialog.txtCity.Text, dialog.txtPhoneNo.Text}))
        ' The edit dialog shows the stored amount of 250.
        Assert.Equal(250D, Ui(Function() CDec(dialog.txtAmount.Text)))
        Run(Sub()
                dialog.txtAddress.Text = "40 Peradeniya Rd"
                dialog.txtPhoneNo.Text = "0819"
            End Sub)
        Dim saving = Start(Sub() dialog.btnSave.PerformClick())
        Assert.Contains("Update", Answer("Yes"))
        Answer("OK")
        Wait(saving)
        Wait(editing)
        ' The update changes the address and phone but keeps the name and Amount=250.
        Assert.Equal(1, Query("Select * from Vendor where VendorNo='10002' and VendorName='Sarasavi' and Address='40 Peradeniya Rd' and PhoneNo='0819' and Amount=250").Rows.Count)
        ' The other vendor keeps its address.
        Assert.Equal(1, Query("Select * from Vendor where VendorNo='10001' and Address='5 Lake Rd'").Rows.Count)
    End Sub

    <Fact>
    Public Sub DeletingAVendorRemovesTheClickedRow()
        AddVendor("10001", "Godage", "5 Lake Rd", "Colombo", "0112", 0D)
        AddVendor("10002", "Sarasavi", "12 Main St", "Kandy", "0811", 0D)
        LogIn()
        Run(Sub() Forms.frmMain.mnuVendors.PerformClick())
        Run(Sub()
                Forms.frmVendors.btnShowAll.PerformClick()
                ' After Show All, row 1 is 10002 (Sarasavi), which the delete prompt must name.
                ClickRow(Forms.frmVendors.dgrdVendors, 1)
            End Sub)
        Dim deleting = Start(Sub() Forms.frmVendors.btnDelete.PerformClick())
        Assert.Contains("Sarasavi", Answer("Yes"))
        Answer("OK")
        Wait(deleting)
        Assert.Equal(0, Query("Select * from Vendor where VendorNo='10002'").Rows.Count)
        ' Only Godage is left in the refreshed grid.
        Assert.Equal({"Godage"}, Ui(Function() Column(Forms.frmVendors.dgrdVendors, 1)))
    End Sub

    <Fact>
    Public Sub PrintAllShowsEveryVendorInTheViewer()
        AddVendor("10002", "Sarasavi", "12 Main St", "Kandy", "0811", 250D)
        AddVendor("10001", "Godage", "5 Lake Rd", "Colombo", "0112", 0D)
        LogIn()
        ' The dashboard shows the store's name on its first tick; the report picks the store by it.
        WaitFor(Function(f) TypeOf f Is frmQuickLaunch AndAlso CType(f, frmQuickLaunch).lblCompanyName.Text = "Book Store")
        Run(Sub() Forms.frmMain.mnuVendors.PerformClick())
        ' Print All must reveal Panel1, the panel that holds the report viewer.
        Run(Sub() Forms.frmVendors.PrintAllToolStripMenuItem.PerformClick())
        Assert.True(Ui(Function() Forms.frmVendors.Panel1.Visible))
        ' The viewer's Vendor rows come out in number order, although 10002 was inserted first.
        Assert.Equal({"10001", "10002"}, Ui(Function() Viewed(Forms.frmVendors.CrystalReportViewer1, "Vendor", 0)))
        ' The store's details appear as the single StoreInfo row.
        Assert.Equal({"Book Store"}, Ui(Function() Viewed(Forms.frmVendors.CrystalReportViewer1, "StoreInfo", 0)))
    End Sub

    <Fact>
    Public Sub PrintSelectedShowsTheClickedVendorInTheViewer()
        AddVendor("10001", "Godage", "5 Lake Rd", "Colombo", "0112", 0D)
        AddVendor("10002", "Sarasavi", "12 Main St", "Kandy", "0811", 250D)
        LogIn()
        Run(Sub() Forms.frmMain.mnuVendors.PerformClick())
        ' Selecting row 1 picks 10002, so only that vendor reaches the viewer.
        Run(Sub() ClickRow(Forms.frmVendors.dgrdVendors, 1))
        Run(Sub() Forms.frmVendors.PrintSelectedToolStripMenuItem.PerformClick())
        Assert.Equal({"10002"}, Ui(Function() Viewed(Forms.frmVendors.CrystalReportViewer1, "Vendor", 0)))
    End Sub
End Class
