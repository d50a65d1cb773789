' Builds purchase-return reports from SQL Server and shows them in a Crystal Reports viewer inside
' Panel1, which stays hidden until a report has been loaded. Each search handler opens its own
' connection from the BravaZa connection string setting and fills a new DataSet with a filtered
' PurchaseReturn or PurchaseReturnItem table. It then adds the StoreInfo row chosen by the company
' name shown on frmQuickLaunch, binds the DataSet to one of three report classes and reveals the
' panel. Any exception is only shown in a message box, so a failed search leaves the previous
' report and panel state as they were.
Imports System.Data.SqlClient

Public Class frmReportsPurchaseReturn
    ''' <summary>
    ''' Asks for confirmation before closing; answering No returns without changing anything.
    ''' </summary>
    Private Sub CloudStartMenuButton7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloudStartMenuButton7.Click
        Dim AskMessage As MsgBoxResult = MsgBox("Are You Sure To Close " & Me.Text & " ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo)

        If AskMessage = MsgBoxResult.Yes Then
            Me.Close()
        Else : Exit Sub
        End If

    End Sub

    ''' <summary>
    ''' Lists every purchase return with no filter, sorted ascending by return number, using the
    ''' summary report.
    ''' </summary>
    Private Sub btnSales_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSales.Click
        Try
            Dim scon As New System.Data.SqlClient.SqlConnection
            scon.ConnectionString = My.Settings.BravaZaConnectionString
            scon.Open()

            Dim select1 As String = "SELECT * FROM PurchaseReturn ORDER BY PurchaseReturnNo ASC"
            Dim adp1 As New SqlDataAdapter(select1, scon)

            Dim ds1 As New DataSet()
            adp1.Fill(ds1, "PurchaseReturn")

            'For logo 
            select1 = "SELECT * FROM StoreInfo where StoreName= @StoreName"
            ' The StoreInfo row is matched on the label text of frmQuickLaunch, so that form's
            ' label decides which store's details appear; if no name matches, the StoreInfo table
            ' is empty.
            Dim adp2 As New SqlDataAdapter(select1, scon)
            adp2.SelectCommand.Parameters.AddWithValue("@StoreName", frmQuickLaunch.lblCompanyName.Text)

            adp2.Fill(ds1, "StoreInfo")

            ' Both tables were added to ds1 under explicit names, and these are the names the
            ' report's data tables are matched against.
            Dim rpt As New rptPurchaseReturnAll
            rpt.SetDataSource(ds1)
            CrystalReportViewer1.ReportSource = rpt
            CrystalReportViewer1.Show()

            ' The panel is made visible only after the report source is set, so the user never
            ' sees an empty viewer from this path.
            Panel1.Visible = True
            scon.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Shows the returns for the single day picked in dtpdate.
    ''' </summary>
    Private Sub CloudStartMenuButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloudStartMenuButton1.Click
        Try
            Dim scon As New System.Data.SqlClient.SqlConnection
            scon.ConnectionString = My.Settings.BravaZaConnectionString
            scon.Open()

            Dim select1 As String = "SELECT * FROM PurchaseReturn Where ReturnDate=@ReturnDate ORDER BY PurchaseReturnNo ASC"
            Dim adp1 As New SqlDataAdapter(select1, scon)
            ' The picker's display text is sent as a string, and SQL Server converts it when
            ' comparing with ReturnDate, so the result depends on the picker's format being one
            ' the server can parse.
            adp1.SelectCommand.Parameters.AddWithValue("@ReturnDate", dtpdate.Text)

            Dim ds1 As New DataSet()
            adp1.Fill(ds1, "PurchaseReturn")

            'For logo 
            select1 = "SELECT * FROM StoreInfo where StoreName= @StoreName"
            Dim adp3 As New SqlDataAdapter(select1, scon)
            adp3.SelectCommand.Parameters.AddWithValue("@StoreName", frmQuickLaunch.lblCompanyName.Text)

            adp3.Fill(ds1, "StoreInfo")

            Dim rpt As New rptPurchaseReturnAll
            rpt.SetDataSource(ds1)
            CrystalReportViewer1.ReportSource = rpt
            CrystalReportViewer1.Show()

            Panel1.Visible = True
            scon.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Shows the returns from dtpFrom to dtpTo, using the same summary report.
    ''' </summary>
    Private Sub CloudStartMenuButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloudStartMenuButton2.Click
        Try
            Dim scon As New System.Data.SqlClient.SqlConnection
            scon.ConnectionString = My.Settings.BravaZaConnectionString
            scon.Open()

            ' BETWEEN includes both ends; if the From date is later than the To date, no rows
            ' match.
            Dim select1 As String = "SELECT * FROM PurchaseReturn Where ReturnDate BETWEEN @FromDate AND @ToDate ORDER BY PurchaseReturnNo ASC"
            Dim adp1 As New SqlDataAdapter(select1, scon)
            adp1.SelectCommand.Parameters.AddWithValue("@FromDate", dtpFrom.Text)
            adp1.SelectCommand.Parameters.AddWithValue("@ToDate", dtpTo.Text)

            Dim ds1 As New DataSet()
            adp1.Fill(ds1, "PurchaseReturn")

            'For logo 
            select1 = "SELECT * FROM StoreInfo where StoreName= @StoreName"
            Dim adp3 As New SqlDataAdapter(select1, scon)
            adp3.SelectCommand.Parameters.AddWithValue("@StoreName", frmQuickLaunch.lblCompanyName.Text)

            adp3.Fill(ds1, "StoreInfo")

            Dim rpt As New rptPurchaseReturnAll
            rpt.SetDataSource(ds1)
            CrystalReportViewer1.ReportSource = rpt
            CrystalReportViewer1.Show()

            Panel1.Visible = True
            scon.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Builds the item-level report from PurchaseReturnItem, matching item names that start with
    ''' the typed text.
    ''' </summary>
    Private Sub CloudStartMenuButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloudStartMenuButton3.Click
        Try
            Dim scon As New System.Data.SqlClient.SqlConnection
            scon.ConnectionString = My.Settings.BravaZaConnectionString
            scon.Open()

            Dim select1 As String = "SELECT * FROM PurchaseReturnItem Where ItemName LIKE @ItemName"
            Dim adp1 As New SqlDataAdapter(select1, scon)
            ' Appending % makes this a prefix match, so "Bol" finds "Bolt" and "Bolts", and an
            ' empty box gives "%", which matches every non-null name. Any % or _ the user types
            ' also acts as a wildcard.
            adp1.SelectCommand.Parameters.AddWithValue("@ItemName", txtItemName.Text & "%")

            Dim ds1 As New DataSet()
            adp1.Fill(ds1, "PurchaseReturnItem")

            'For logo 
            select1 = "SELECT * FROM StoreInfo where StoreName= @StoreName"
            Dim adp3 As New SqlDataAdapter(select1, scon)
            adp3.SelectCommand.Parameters.AddWithValue("@StoreName", frmQuickLaunch.lblCompanyName.Text)

            adp3.Fill(ds1, "StoreInfo")
            ' The item report receives a PurchaseReturnItem table instead of PurchaseReturn.
            Dim rpt As New rptPurchaseReturnItem
            rpt.SetDataSource(ds1)
            CrystalReportViewer1.ReportSource = rpt
            CrystalReportViewer1.Show()

            Panel1.Visible = True
            scon.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Pressing Enter in the item box runs the same query and report as CloudStartMenuButton3, so a
    ''' change to one copy needs the same change in the other.
    ''' </summary>
    Private Sub txtItemName_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtItemName.KeyPress
        ' Asc of the key character is 13 for Enter, which equals Keys.Enter, so only the Enter key
        ' triggers the search.
        If Asc(e.KeyChar) = Keys.Enter Then
            Try
                Dim scon As New System.Data.SqlClient.SqlConnection
                scon.ConnectionString = My.Settings.BravaZaConnectionString
                scon.Open()

                Dim select1 As String = "SELECT * FROM PurchaseReturnItem Where ItemName LIKE @ItemName"
                Dim adp1 As New SqlDataAdapter(select1, scon)
                adp1.SelectCommand.Parameters.AddWithValue("@ItemName", txtItemName.Text & "%")

                Dim ds1 As New DataSet()
                adp1.Fill(ds1, "PurchaseReturnItem")

                'For logo 
                select1 = "SELECT * FROM StoreInfo where StoreName= @StoreName"
                Dim adp3 As New SqlDataAdapter(select1, scon)
                adp3.SelectCommand.Parameters.AddWithValue("@StoreName", frmQuickLaunch.lblCompanyName.Text)

                adp3.Fill(ds1, "StoreInfo")
                Dim rpt As New rptPurchaseReturnItem
                rpt.SetDataSource(ds1)
                CrystalReportViewer1.ReportSource = rpt
                CrystalReportViewer1.Show()

                Panel1.Visible = True
                scon.Close()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub

    Private Sub txtItemName_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtItemName.TextChanged

    End Sub

    ''' <summary>
    ''' Filters returns by vendor name prefix, but the text is read from txtCustomerName.
    ''' </summary>
    Private Sub CloudStartMenuButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloudStartMenuButton5.Click
        Try
            Dim scon As New System.Data.SqlClient.SqlConnection
            scon.ConnectionString = My.Settings.BravaZaConnectionString
            scon.Open()

            Dim select1 As String = "SELECT * FROM PurchaseReturn Where VendorName LIKE @VendorName"
            Dim adp1 As New SqlDataAdapter(select1, scon)
            adp1.SelectCommand.Parameters.AddWithValue("@VendorName", txtCustomerName.Text & "%")

            Dim ds1 As New DataSet()
            adp1.Fill(ds1, "PurchaseReturn")

            'For logo 
            select1 = "SELECT * FROM StoreInfo where StoreName= @StoreName"
            Dim adp3 As New SqlDataAdapter(select1, scon)
            adp3.SelectCommand.Parameters.AddWithValue("@StoreName", frmQuickLaunch.lblCompanyName.Text)

            adp3.Fill(ds1, "StoreInfo")
            Dim rpt As New rptPurchaseReturnAll
            rpt.SetDataSource(ds1)
            CrystalReportViewer1.ReportSource = rpt
            CrystalReportViewer1.Show()

            Panel1.Visible = True
            scon.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Builds the detailed report for one return, with header rows, item rows and store details in
    ''' one DataSet.
    ''' </summary>
    Private Sub CloudStartMenuButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloudStartMenuButton4.Click
        Try

            Dim scon As New System.Data.SqlClient.SqlConnection
            scon.ConnectionString = My.Settings.BravaZaConnectionString
            scon.Open()


            Dim select1 As String = "SELECT * FROM PurchaseReturn Where PurchaseReturnNo LIKE @PurchaseReturnNo"
            Dim adp1 As New SqlDataAdapter(select1, scon)
            ' The header query is a prefix match, so typing "12" selects returns numbered "12",
            ' "120" and "1234".
            adp1.SelectCommand.Parameters.AddWithValue("@PurchaseReturnNo", txtPurchaseNo.Text & "%")

            Dim ds As New DataSet()
            adp1.Fill(ds, "PurchaseReturn")

            select1 = "SELECT * FROM PurchaseReturnItem where ReturnNo=@ReturnNo"
            Dim adp3 As New SqlDataAdapter(select1, scon)
            ' Item rows use an exact match on the typed number without %, so the header table can
            ' hold several returns while only the exactly matching return contributes items.
            adp3.SelectCommand.Parameters.AddWithValue("@ReturnNo", txtPurchaseNo.Text)
            adp3.Fill(ds, "PurchaseReturnItem")

            'For logo 
            select1 = "SELECT * FROM StoreInfo where StoreName= @StoreName"
            Dim adp2 As New SqlDataAdapter(select1, scon)
            adp2.SelectCommand.Parameters.AddWithValue("@StoreName", frmQuickLaunch.lblCompanyName.Text)

            adp2.Fill(ds, "StoreInfo")

            ' rptPurchaseReturn is the only report given all three tables.
            Dim rpt As New rptPurchaseReturn

            rpt.SetDataSource(ds)
            CrystalReportViewer1.ReportSource = rpt
            CrystalReportViewer1.Show()

            Panel1.Visible = True
            scon.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The panel starts hidden so the viewer appears only after a search succeeds.
    ''' </summary>
    Private Sub frmReportsPurchaseReturn_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Panel1.Visible = False
    End Sub

    ''' <summary>
    ''' Hides the viewer panel again; the loaded report stays assigned, and the next search replaces
    ''' it.
    ''' </summary>
    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click
        Panel1.Visible = False
    End Sub
End Class
