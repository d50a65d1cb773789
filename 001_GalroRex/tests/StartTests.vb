''' <summary>
''' Drives the shop program's login, dashboard, activation, licence and update screens through the
''' ShopTest and OnUiThread helpers, each test on a fresh database. A click that ends in a modal
''' dialog or message box is begun with Start. The dialog is then found or answered from the test
''' thread with WaitFor or Answer, and only after that is the click collected with Wait; waiting
''' first would block for the full 30 seconds and fail. Rows a test needs are written with Execute
''' before LogIn, because the dashboard reads them when it opens.
''' </summary>
Public Class StartTests
    Inherits ShopTest

    <Fact>
    Public Sub LoggingInOpensTheMainWindowAndTheDashboard()
        LogIn()
        Dim dashboard = WaitFor(Of frmQuickLaunch)()
        Assert.True(Ui(Function() Forms.frmMain.Visible AndAlso Not Forms.frmLogin.Visible))
        ' The dashboard's labels fill in after the form is visible, so the test polls for the
        ' company name before reading the other labels.
        WaitUntil(Function() dashboard.lblCompanyName.Text = "Book Store")
        Assert.Equal({"Store Admin", "Administrator", "1 Main Street", "Springfield", "Store Admin"},
                     Ui(Function() {dashboard.lblFullName.Text, dashboard.lblDesignation.Text, dashboard.lblAddress.Text, dashboard.lblCity.Text, Forms.frmMain.txtName.Text}))
    End Sub

    <Fact>
    Public Sub AWrongPasswordIsRefused()
        Dim loggingIn = Start(Sub()
                                  Forms.frmLogin.Show()
                                  Forms.frmLogin.txtUserName.Text = "admin"
                                  Forms.frmLogin.txtPassword.Text = "wrong"
                                  Forms.frmLogin.btnLogin.PerformClick()
                              End Sub)
        ' Answer has to run before Wait(loggingIn), because the click stays inside the message box
        ' until OK is pressed.
        Assert.Contains("Invalid", Answer("OK"))
        Wait(loggingIn)
        Assert.True(Ui(Function() Forms.frmLogin.Visible))
        Assert.Empty(Ui(Function() Application.OpenForms.OfType(Of frmMain).ToList()))
    End Sub

    <Fact>
    Public Sub DashboardShowsTheBusinessTotalsAndChartsThem()
        ' The expected totals come from these rows: sales 100.50 + 20 = 120.5 (last column),
        ' purchase 70.25, return 5, damage 3, and stock value 40 + 10 = 50 from the two Items rows
        ' below.
        Execute("Insert Into Sales values('1','2026/12/01','1','A','B','admin',100,0,100.50)")
        Execute("Insert Into Sales values('2','2026/12/01','1','A','B','admin',20,0,20)")
        Execute("Insert Into Purchase values('1','2026/12/01','1','V','X',70,0,0,70.25)")
        Execute("Insert Into PurchaseReturn values('1','2026/12/01','1','V','X',5)")
        Execute("Insert Into DamageStock values('1','2026/12/01','torn',3)")
        Execute("Insert Into Items values('1','Book','A','1','','','',10,12,'4',40,'')")
        Execute("Insert Into Items values('2','Book','B','1','','','',10,12,'1',10,'')")
        LogIn()
        Dim dashboard = WaitFor(Of frmQuickLaunch)()
        ' One point in the Total Sale series marks the dashboard as loaded, and only then are the
        ' labels read.
        WaitUntil(Function() dashboard.Chart1.Series("Total Sale").Points.Count = 1)
        ' The labels are compared as numbers, so their display format does not matter here; the
        ' empty-database test, unlike this one, expects the exact text 0.00.
        Assert.Equal({120.5, 70.25, 5, 3, 50}, Ui(Function() {dashboard.lblSaleValue.Text, dashboard.lblPurchaseValue.Text, dashboard.lblPurchaseReturn.Text, dashboard.lblDamageStock.Text, dashboard.lblStockValue.Text}).Select(Function(t) CDbl(t)))
        Assert.All(Ui(Function() dashboard.Chart1.Series.Select(Function(s) s.Points.Count).ToList()), Sub(n) Assert.Equal(1, n))
        Assert.Equal(120.5, Ui(Function() dashboard.Chart1.Series("Total Sale").Points(0).YValue))
    End Sub

    <Fact>
    Public Sub OnAnEmptyDatabaseTheTotalsStayZero()
        LogIn()
        Dim dashboard = WaitFor(Of frmQuickLaunch)()
        WaitUntil(Function() dashboard.Chart1.Series("Total Sale").Points.Count = 1)
        Assert.All(Ui(Function() {dashboard.lblSaleValue.Text, dashboard.lblPurchaseValue.Text, dashboard.lblPurchaseReturn.Text, dashboard.lblDamageStock.Text, dashboard.lblStockValue.Text}), Sub(t) Assert.Equal("0.00", t))
    End Sub

    <Fact>
    Public Sub AKeyIsRefusedAndTheProgramStaysUnregistered()
        LogIn()
        Dim dashboard = WaitFor(Of frmQuickLaunch)()
        Dim activating = Start(Sub() dashboard.Button1.PerformClick())
        Dim activate = WaitFor(Of frmActivate)()
        Assert.Equal(GalroRex.Module1.SL.Reference, Ui(Function() activate.lblCustRef.Text))
        Assert.NotEqual("", Ui(Function() activate.lblCustRef.Text))
        Dim registering = Start(Sub()
                                    activate.txtSK1.Text = "AAAAA"
                                    activate.txtSK2.Text = "BBBBB"
                                    activate.txtSK3.Text = "CCCCC"
                                    activate.txtSK4.Text = "DDDDD"
                                    activate.btnRegister.PerformClick()
                                End Sub)
        ' The order matters: the message box is answered, then the Register click returns, and
        ' Wait(activating) needs frmActivate's modal loop to have ended after the refused key.
        Assert.Contains("error registering", Answer("OK"))
        Wait(registering)
        Wait(activating)
        Assert.False(GalroRex.Module1.SL.isRegistered)
        Assert.Equal("Activate Now", Ui(Function() dashboard.Button1.Text))
    End Sub

    <Fact>
    Public Sub BuyOpensHowToBuy()
        LogIn()
        Dim dashboard = WaitFor(Of frmQuickLaunch)()
        Dim activating = Start(Sub() dashboard.Button1.PerformClick())
        Dim activate = WaitFor(Of frmActivate)()
        ' The dialogs nest, since frmBuyNow opens from within frmActivate, so they are closed
        ' inner first and their clicks are collected in that order.
        Dim buying = Start(Sub() activate.btnSave.PerformClick())
        Dim buyNow = WaitFor(Of frmBuyNow)()
        Run(Sub() buyNow.btnClose.PerformClick())
        Wait(buying)
        Run(Sub() activate.Close())
        Wait(activating)
    End Sub

    <Fact>
    Public Sub LicenceInformationAndUpdatesShowTheStateAndTheLastCheck()
        LogIn()
        ' Run is used rather than Start because the menu click has to return before WaitFor looks
        ' for the licence form.
        Run(Sub() Forms.frmMain.mnuLicenseInfo.PerformClick())
        Dim licence = WaitFor(Of frmLicenseInfo)()
        Assert.Equal({"Software Not Activated.", "Activate Now"}, Ui(Function() {licence.Label1.Text, licence.Button1.Text}))
        Run(Sub() Forms.frmMain.mnuUpdates.PerformClick())
        Dim updates = WaitFor(Of frmUpdates)()
        Dim checking = Start(Sub() updates.btnCheckNow.PerformClick())
        Assert.Contains("No Update", Answer("OK"))
        Wait(checking)
        Assert.Equal(Today, CDate(Ui(Function() updates.lblCheckForUpdates.Text)).Date)
    End Sub
End Class
