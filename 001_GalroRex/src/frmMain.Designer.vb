<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.mnuFile = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuDashboard = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuExit = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuCatalogue = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuItems = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuItemTypes = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuItemSets = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuAuthors = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuPublishers = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuPeople = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuCustomers = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuVendors = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuBuying = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuPurchases = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuPurchaseOrders = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuPurchaseReturns = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuSelling = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuSales = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuExchange = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuDamagedStock = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuMoney = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuAccountHeads = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuAccounts = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuVendorPayments = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuUsers = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuReports = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuReportsAccounts = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuReportsDamageStock = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuReportsItems = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuReportsPurchases = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuReportsPurchaseReturns = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuReportsSales = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuReportsVendorPayments = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuHelp = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuLicenseInfo = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuUpdates = New System.Windows.Forms.ToolStripMenuItem
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.txtName = New System.Windows.Forms.TextBox
        Me.txtEmail = New System.Windows.Forms.TextBox
        Me.txtPhoneNo = New System.Windows.Forms.TextBox
        Me.txtCountry = New System.Windows.Forms.TextBox
        Me.NotifyIcon2 = New System.Windows.Forms.NotifyIcon(Me.components)
        Me.AutomaticUpdater1 = New Updater.AutomaticUpdater
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuFile, Me.mnuCatalogue, Me.mnuPeople, Me.mnuBuying, Me.mnuSelling, Me.mnuMoney, Me.mnuReports, Me.mnuHelp})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(800, 24)
        Me.MenuStrip1.TabIndex = 0
        '
        'mnuFile
        '
        Me.mnuFile.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuDashboard, Me.mnuExit})
        Me.mnuFile.Name = "mnuFile"
        Me.mnuFile.Text = "File"
        '
        'mnuDashboard
        '
        Me.mnuDashboard.Name = "mnuDashboard"
        Me.mnuDashboard.Text = "Dashboard"
        '
        'mnuExit
        '
        Me.mnuExit.Name = "mnuExit"
        Me.mnuExit.Text = "Exit"
        '
        'mnuCatalogue
        '
        Me.mnuCatalogue.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuItems, Me.mnuItemTypes, Me.mnuItemSets, Me.mnuAuthors, Me.mnuPublishers})
        Me.mnuCatalogue.Name = "mnuCatalogue"
        Me.mnuCatalogue.Text = "Catalogue"
        '
        'mnuItems
        '
        Me.mnuItems.Name = "mnuItems"
        Me.mnuItems.Text = "Items"
        '
        'mnuItemTypes
        '
        Me.mnuItemTypes.Name = "mnuItemTypes"
        Me.mnuItemTypes.Text = "Item Types"
        '
        'mnuItemSets
        '
        Me.mnuItemSets.Name = "mnuItemSets"
        Me.mnuItemSets.Text = "Item Sets"
        '
        'mnuAuthors
        '
        Me.mnuAuthors.Name = "mnuAuthors"
        Me.mnuAuthors.Text = "Authors"
        '
        'mnuPublishers
        '
        Me.mnuPublishers.Name = "mnuPublishers"
        Me.mnuPublishers.Text = "Publishers"
        '
        'mnuPeople
        '
        Me.mnuPeople.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuCustomers, Me.mnuVendors})
        Me.mnuPeople.Name = "mnuPeople"
        Me.mnuPeople.Text = "People"
        '
        'mnuCustomers
        '
        Me.mnuCustomers.Name = "mnuCustomers"
        Me.mnuCustomers.Text = "Customers"
        '
        'mnuVendors
        '
        Me.mnuVendors.Name = "mnuVendors"
        Me.mnuVendors.Text = "Vendors"
        '
        'mnuBuying
        '
        Me.mnuBuying.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuPurchases, Me.mnuPurchaseOrders, Me.mnuPurchaseReturns})
        Me.mnuBuying.Name = "mnuBuying"
        Me.mnuBuying.Text = "Buying"
        '
        'mnuPurchases
        '
        Me.mnuPurchases.Name = "mnuPurchases"
        Me.mnuPurchases.Text = "Purchases"
        '
        'mnuPurchaseOrders
        '
        Me.mnuPurchaseOrders.Name = "mnuPurchaseOrders"
        Me.mnuPurchaseOrders.Text = "Purchase Orders"
        '
        'mnuPurchaseReturns
        '
        Me.mnuPurchaseReturns.Name = "mnuPurchaseReturns"
        Me.mnuPurchaseReturns.Text = "Purchase Returns"
        '
        'mnuSelling
        '
        Me.mnuSelling.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuSales, Me.mnuExchange, Me.mnuDamagedStock})
        Me.mnuSelling.Name = "mnuSelling"
        Me.mnuSelling.Text = "Selling"
        '
        'mnuSales
        '
        Me.mnuSales.Name = "mnuSales"
        Me.mnuSales.Text = "Sales"
        '
        'mnuExchange
        '
        Me.mnuExchange.Name = "mnuExchange"
        Me.mnuExchange.Text = "Exchange"
        '
        'mnuDamagedStock
        '
        Me.mnuDamagedStock.Name = "mnuDamagedStock"
        Me.mnuDamagedStock.Text = "Damaged Stock"
        '
        'mnuMoney
        '
        Me.mnuMoney.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuAccountHeads, Me.mnuAccounts, Me.mnuVendorPayments, Me.mnuUsers})
        Me.mnuMoney.Name = "mnuMoney"
        Me.mnuMoney.Text = "Accounts"
        '
        'mnuAccountHeads
        '
        Me.mnuAccountHeads.Name = "mnuAccountHeads"
        Me.mnuAccountHeads.Text = "Account Heads"
        '
        'mnuAccounts
        '
        Me.mnuAccounts.Name = "mnuAccounts"
        Me.mnuAccounts.Text = "Accounts"
        '
        'mnuVendorPayments
        '
        Me.mnuVendorPayments.Name = "mnuVendorPayments"
        Me.mnuVendorPayments.Text = "Vendor Payments"
        '
        'mnuUsers
        '
        Me.mnuUsers.Name = "mnuUsers"
        Me.mnuUsers.Text = "Users"
        '
        'mnuReports
        '
        Me.mnuReports.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuReportsAccounts, Me.mnuReportsDamageStock, Me.mnuReportsItems, Me.mnuReportsPurchases, Me.mnuReportsPurchaseReturns, Me.mnuReportsSales, Me.mnuReportsVendorPayments})
        Me.mnuReports.Name = "mnuReports"
        Me.mnuReports.Text = "Reports"
        '
        'mnuReportsAccounts
        '
        Me.mnuReportsAccounts.Name = "mnuReportsAccounts"
        Me.mnuReportsAccounts.Text = "Accounts"
        '
        'mnuReportsDamageStock
        '
        Me.mnuReportsDamageStock.Name = "mnuReportsDamageStock"
        Me.mnuReportsDamageStock.Text = "Damaged Stock"
        '
        'mnuReportsItems
        '
        Me.mnuReportsItems.Name = "mnuReportsItems"
        Me.mnuReportsItems.Text = "Items"
        '
        'mnuReportsPurchases
        '
        Me.mnuReportsPurchases.Name = "mnuReportsPurchases"
        Me.mnuReportsPurchases.Text = "Purchases"
        '
        'mnuReportsPurchaseReturns
        '
        Me.mnuReportsPurchaseReturns.Name = "mnuReportsPurchaseReturns"
        Me.mnuReportsPurchaseReturns.Text = "Purchase Returns"
        '
        'mnuReportsSales
        '
        Me.mnuReportsSales.Name = "mnuReportsSales"
        Me.mnuReportsSales.Text = "Sales"
        '
        'mnuReportsVendorPayments
        '
        Me.mnuReportsVendorPayments.Name = "mnuReportsVendorPayments"
        Me.mnuReportsVendorPayments.Text = "Vendor Payments"
        '
        'mnuHelp
        '
        Me.mnuHelp.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuLicenseInfo, Me.mnuUpdates})
        Me.mnuHelp.Name = "mnuHelp"
        Me.mnuHelp.Text = "Help"
        '
        'mnuLicenseInfo
        '
        Me.mnuLicenseInfo.Name = "mnuLicenseInfo"
        Me.mnuLicenseInfo.Text = "Licence Information"
        '
        'mnuUpdates
        '
        Me.mnuUpdates.Name = "mnuUpdates"
        Me.mnuUpdates.Text = "Updates"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 43)
        Me.Label1.Name = "Label1"
        Me.Label1.Text = "User"
        '
        'txtName
        '
        Me.txtName.Location = New System.Drawing.Point(90, 40)
        Me.txtName.Name = "txtName"
        Me.txtName.ReadOnly = True
        Me.txtName.Size = New System.Drawing.Size(220, 20)
        Me.txtName.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 71)
        Me.Label2.Name = "Label2"
        Me.Label2.Text = "Email"
        '
        'txtEmail
        '
        Me.txtEmail.Location = New System.Drawing.Point(90, 68)
        Me.txtEmail.Name = "txtEmail"
        Me.txtEmail.ReadOnly = True
        Me.txtEmail.Size = New System.Drawing.Size(220, 20)
        Me.txtEmail.TabIndex = 2
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(12, 99)
        Me.Label3.Name = "Label3"
        Me.Label3.Text = "Phone No."
        '
        'txtPhoneNo
        '
        Me.txtPhoneNo.Location = New System.Drawing.Point(90, 96)
        Me.txtPhoneNo.Name = "txtPhoneNo"
        Me.txtPhoneNo.ReadOnly = True
        Me.txtPhoneNo.Size = New System.Drawing.Size(220, 20)
        Me.txtPhoneNo.TabIndex = 3
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(12, 127)
        Me.Label4.Name = "Label4"
        Me.Label4.Text = "Country"
        '
        'txtCountry
        '
        Me.txtCountry.Location = New System.Drawing.Point(90, 124)
        Me.txtCountry.Name = "txtCountry"
        Me.txtCountry.ReadOnly = True
        Me.txtCountry.Size = New System.Drawing.Size(220, 20)
        Me.txtCountry.TabIndex = 4
        '
        'NotifyIcon2
        '
        Me.NotifyIcon2.Text = "Shop Manager"
        Me.NotifyIcon2.Visible = True
        '
        'frmMain
        '
        Me.ClientSize = New System.Drawing.Size(800, 600)
        Me.Controls.Add(Me.txtCountry)
        Me.Controls.Add(Me.txtPhoneNo)
        Me.Controls.Add(Me.txtEmail)
        Me.Controls.Add(Me.txtName)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "frmMain"
        Me.Text = "Shop Manager"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents mnuFile As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuDashboard As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuExit As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuCatalogue As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuItems As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuItemTypes As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuItemSets As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuAuthors As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuPublishers As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuPeople As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuCustomers As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuVendors As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuBuying As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuPurchases As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuPurchaseOrders As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuPurchaseReturns As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuSelling As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuSales As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuExchange As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuDamagedStock As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuMoney As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuAccountHeads As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuAccounts As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuVendorPayments As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuUsers As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuReports As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuReportsAccounts As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuReportsDamageStock As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuReportsItems As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuReportsPurchases As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuReportsPurchaseReturns As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuReportsSales As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuReportsVendorPayments As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuHelp As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuLicenseInfo As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuUpdates As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtName As System.Windows.Forms.TextBox
    Friend WithEvents txtEmail As System.Windows.Forms.TextBox
    Friend WithEvents txtPhoneNo As System.Windows.Forms.TextBox
    Friend WithEvents txtCountry As System.Windows.Forms.TextBox
    Friend WithEvents NotifyIcon2 As System.Windows.Forms.NotifyIcon
    Friend WithEvents AutomaticUpdater1 As Updater.AutomaticUpdater
End Class
