''' <summary>
''' The main window, shown after login. It holds the logged-in user's name and the store's
''' contact details that other forms read, opens the dashboard, and has a menu entry for each
''' screen that nothing else opens. Closing it ends the program.
''' </summary>
Public Class frmMain

    ''' <summary>
    ''' frmLogin sets txtName before calling Show, so the user's name is already in place when the
    ''' dashboard opens alongside this window.
    ''' </summary>
    Private Sub frmMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        frmQuickLaunch.Show()
    End Sub

    ''' <summary>
    ''' frmLogin is only hidden after login, so closing this window alone would leave the program
    ''' running; Application.Exit ends it.
    ''' </summary>
    Private Sub frmMain_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Application.Exit()
    End Sub

    ''' <summary>
    ''' Goes through the default instance: if the dashboard is already open, Show opens no second
    ''' copy; if it was closed, a new one is created.
    ''' </summary>
    Private Sub mnuDashboard_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuDashboard.Click
        frmQuickLaunch.Show()
    End Sub

    ''' <summary>
    ''' Closing this form raises FormClosed, which exits the whole program.
    ''' </summary>
    Private Sub mnuExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuExit.Click
        Me.Close()
    End Sub

    ' Catalogue
    Private Sub mnuItems_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuItems.Click
        ' Every menu handler below shows its screen modeless through the form's default instance,
        ' so several screens can be open at once, each through its one default instance.
        frmItems.Show()
    End Sub

    Private Sub mnuItemTypes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuItemTypes.Click
        ' Item types are rows of the Category table, as frmItemTypesAdd and frmItemTypesEdit save
        ' them.
        frmItemTypes.Show()
    End Sub

    Private Sub mnuItemSets_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuItemSets.Click
        ' Item sets are stored as Items rows in category '--', which is how frmItemSet lists them.
        frmItemSet.Show()
    End Sub

    Private Sub mnuAuthors_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuAuthors.Click
        frmAuthor.Show()
    End Sub

    Private Sub mnuPublishers_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuPublishers.Click
        frmPublisher.Show()
    End Sub

    ' Customers and vendors
    Private Sub mnuCustomers_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuCustomers.Click
        ' The customer screen works on the Customer table, whose editable columns are the student
        ' fields StudentNo, StudentName, Std and PhoneNo.
        frmCustomers.Show()
    End Sub

    Private Sub mnuVendors_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuVendors.Click
        frmVendors.Show()
    End Sub

    ' Buying
    Private Sub mnuPurchases_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuPurchases.Click
        frmPurchase.Show()
    End Sub

    Private Sub mnuPurchaseOrders_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuPurchaseOrders.Click
        frmPurchaseOrder.Show()
    End Sub

    Private Sub mnuPurchaseReturns_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuPurchaseReturns.Click
        frmPurchaseReturn.Show()
    End Sub

    ' Selling
    Private Sub mnuSales_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuSales.Click
        frmSales.Show()
    End Sub

    Private Sub mnuExchange_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuExchange.Click
        frmExchange.Show()
    End Sub

    Private Sub mnuDamagedStock_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuDamagedStock.Click
        frmDamageStock.Show()
    End Sub

    ' Accounts and users
    Private Sub mnuAccountHeads_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuAccountHeads.Click
        frmAccountMaster.Show()
    End Sub

    Private Sub mnuAccounts_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuAccounts.Click
        ' Opens the voucher register; frmAccountsDetails shows one voucher copied from its grid.
        frmAccounts.Show()
    End Sub

    Private Sub mnuVendorPayments_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuVendorPayments.Click
        frmVendorPayment.Show()
    End Sub

    Private Sub mnuUsers_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuUsers.Click
        ' User accounts are the UserAccount rows that frmLogin checks user names and passwords
        ' against.
        frmUserAccount.Show()
    End Sub

    ' Reports
    Private Sub mnuReportsAccounts_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuReportsAccounts.Click
        frmReportsAccounts.Show()
    End Sub

    Private Sub mnuReportsDamageStock_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuReportsDamageStock.Click
        frmReportsDamageStock.Show()
    End Sub

    Private Sub mnuReportsItems_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuReportsItems.Click
        frmReportsItem.Show()
    End Sub

    Private Sub mnuReportsPurchases_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuReportsPurchases.Click
        frmReportsPurchase.Show()
    End Sub

    Private Sub mnuReportsPurchaseReturns_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuReportsPurchaseReturns.Click
        frmReportsPurchaseReturn.Show()
    End Sub

    Private Sub mnuReportsSales_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuReportsSales.Click
        frmReportsSales.Show()
    End Sub

    Private Sub mnuReportsVendorPayments_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuReportsVendorPayments.Click
        frmReportsVendorPayment.Show()
    End Sub

    ' Help
    Private Sub mnuLicenseInfo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuLicenseInfo.Click
        ' The licence window reads the registration state in its Load, so a newly opened one shows
        ' the state after any activation.
        frmLicenseInfo.Show()
    End Sub

    Private Sub mnuUpdates_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuUpdates.Click
        frmUpdates.Show()
    End Sub
End Class
