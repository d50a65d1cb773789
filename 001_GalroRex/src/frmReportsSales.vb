' Builds sales reports on demand. Each button click, or an Enter key in a search box, opens a new
' SQL Server connection and fills a DataSet with matching Sales or SalesItem rows plus the
' StoreInfo row for the current store. That DataSet is bound to a Crystal Reports document and
' shown in the viewer. The store name is read from the label on frmQuickLaunch, so that label must
' already hold the company name. The keyboard and button paths for the same search run the same
' queries, except for the Std filter. Panel1 holds the viewer; it starts hidden, only a loaded
' report makes it visible, and any failure goes to a message box instead.
Imports System.Data.SqlClient
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared

''' <summary>
''' Every report handler works in the same order: open the connection, fill the main table, fill
''' StoreInfo into the same DataSet, then create the report, bind it and show Panel1. The report is
''' bound to the whole DataSet, so each table it uses is filled before SetDataSource is called.
''' </summary>
Public Class frmReportsSales

    Private Sub txtItemName_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtItemName.KeyPress
        ' Key code 13 is the Enter key. Any other keystroke falls through and the box just takes
        ' the character, so the search runs only when the user presses Enter.
        If Asc(e.KeyChar) = 13 Then

            Try

                Dim strconnstring As String = My.Settings.BravaZaConnectionString

                ' The Using block closes the connection once the report is bound, even if a query
                ' throws. The rows are already in the DataSet by then, so closing the connection
                ' does not empty it.
                Using cnn2 As New SqlConnection(strconnstring)

                    cnn2.Open()

                    Dim strsql As String
                    ' The parameter is joined to '%' on the server, so "Cof" becomes "Cof%" and
                    ' matches "Coffee" and "Coffee Mug". An empty box matches every SalesItem row,
                    ' and any % or _ the user types also acts as a wildcard.
                    strsql = "SELECT * FROM SalesItem Where ItemName LIKE @ItemName + '%'"

                    Dim dataadapter As New SqlDataAdapter(strsql, cnn2)
                    dataadapter.SelectCommand.Parameters.AddWithValue("@ItemName", txtItemName.Text)

                    Dim ds As New DataSet
                    ' The name given to Fill becomes the DataTable name. The report finds its
                    ' tables by these names, so they must match the tables the report layout was
                    ' built on.
                    dataadapter.Fill(ds, "SalesItem")

                    ' StoreInfo supplies the store details for the report header. If the company
                    ' label is empty or matches no StoreName, this table is filled with no rows.
                    strsql = "SELECT * FROM StoreInfo where StoreName= @StoreName"

                    Dim dataCompany As New SqlDataAdapter(strsql, cnn2)
                    ' frmQuickLaunch here is VB's default form instance, so the value comes from
                    ' the instance the application treats as default.
                    dataCompany.SelectCommand.Parameters.AddWithValue("@StoreName", frmQuickLaunch.lblCompanyName.Text)

                    dataCompany.Fill(ds, "StoreInfo")

                    ' rptSalesItem is bound to a DataSet holding the SalesItem and StoreInfo
                    ' tables filled above.
                    Dim report As New rptSalesItem

                    report.SetDataSource(ds)
                    CrystalReportViewer1.ReportSource = report
                    CrystalReportViewer1.Show()
                    ' Panel1 is shown last, so a failed query leaves it hidden, or still showing
                    ' the previous report if one was loaded.
                    Panel1.Visible = True

                End Using

            Catch ex As Exception

                ' Errors from opening the connection, either query, or loading the report end
                ' here. Only the message text is shown, nothing is rethrown, and the form stays
                ' usable.
                MsgBox(ex.Message)

            End Try


        End If
    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtItemName.TextChanged

    End Sub

    Private Sub btnSales_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSales.Click

        Try

            Dim strconnstring As String = My.Settings.BravaZaConnectionString

            Using cnn2 As New SqlConnection(strconnstring)

                cnn2.Open()

                Dim strsql As String
                ' There is no filter, so every Sales row is returned, ordered by SalesNo
                ' ascending.
                strsql = "SELECT * FROM Sales ORDER BY SalesNo ASC"

                Dim dataadapter As New SqlDataAdapter(strsql, cnn2)

                Dim ds As New DataSet
                dataadapter.Fill(ds, "Sales")

                strsql = "SELECT * FROM StoreInfo where StoreName= @StoreName"

                Dim dataCompany As New SqlDataAdapter(strsql, cnn2)
                dataCompany.SelectCommand.Parameters.AddWithValue("@StoreName", frmQuickLaunch.lblCompanyName.Text)

                dataCompany.Fill(ds, "StoreInfo")

                ' rptSalesInvoiceAll is shared by the all-sales, single-date, date-range and
                ' customer searches, and each of them fills a "Sales" table plus "StoreInfo".
                Dim report As New rptSalesInvoiceAll

                report.SetDataSource(ds)
                CrystalReportViewer1.ReportSource = report
                CrystalReportViewer1.Show()
                Panel1.Visible = True

            End Using

        Catch ex As Exception

            MsgBox(ex.Message)

        End Try
    End Sub

    Private Sub CloudStartMenuButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloudStartMenuButton1.Click
        Try

            Dim strconnstring As String = My.Settings.BravaZaConnectionString

            Using cnn2 As New SqlConnection(strconnstring)

                cnn2.Open()

                Dim strsql As String
                ' Exact match on SalesDate. The value sent is dtpdate.Text, the picker's displayed
                ' text passed as a string, so the match depends on the server converting that text
                ' to the column's type.
                strsql = "SELECT * FROM Sales Where SalesDate=@SalesDate"

                Dim dataadapter As New SqlDataAdapter(strsql, cnn2)
                dataadapter.SelectCommand.Parameters.AddWithValue("@SalesDate", dtpdate.Text)

                Dim ds As New DataSet
                dataadapter.Fill(ds, "Sales")

                strsql = "SELECT * FROM StoreInfo where StoreName= @StoreName"

                Dim dataCompany As New SqlDataAdapter(strsql, cnn2)
                dataCompany.SelectCommand.Parameters.AddWithValue("@StoreName", frmQuickLaunch.lblCompanyName.Text)

                dataCompany.Fill(ds, "StoreInfo")

                Dim report As New rptSalesInvoiceAll

                report.SetDataSource(ds)
                CrystalReportViewer1.ReportSource = report
                CrystalReportViewer1.Show()
                Panel1.Visible = True

            End Using

        Catch ex As Exception

            MsgBox(ex.Message)

        End Try
    End Sub

    Private Sub CloudStartMenuButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloudStartMenuButton2.Click
        Try

            Dim strconnstring As String = My.Settings.BravaZaConnectionString

            Using cnn2 As New SqlConnection(strconnstring)

                cnn2.Open()

                Dim strsql As String
                ' BETWEEN includes both ends: a range from the 1st to the 5th of a month returns
                ' rows dated the 1st and the 5th as well as those in between. If the From date is
                ' later than the To date, nothing matches and the report is empty.
                strsql = "SELECT * FROM Sales Where SalesDate BETWEEN @FromDate AND @ToDate"

                Dim dataadapter As New SqlDataAdapter(strsql, cnn2)
                dataadapter.SelectCommand.Parameters.AddWithValue("@FromDate", dtpFrom.Text)
                ' Both bounds are the pickers' display text, so they rely on the same server-side
                ' text conversion as the single-date search.
                dataadapter.SelectCommand.Parameters.AddWithValue("@ToDate", dtpTo.Text)

                Dim ds As New DataSet
                dataadapter.Fill(ds, "Sales")

                strsql = "SELECT * FROM StoreInfo where StoreName= @StoreName"

                Dim dataCompany As New SqlDataAdapter(strsql, cnn2)
                dataCompany.SelectCommand.Parameters.AddWithValue("@StoreName", frmQuickLaunch.lblCompanyName.Text)

                dataCompany.Fill(ds, "StoreInfo")

                Dim report As New rptSalesInvoiceAll

                report.SetDataSource(ds)
                CrystalReportViewer1.ReportSource = report
                CrystalReportViewer1.Show()
                Panel1.Visible = True

            End Using

        Catch ex As Exception

            MsgBox(ex.Message)

        End Try
    End Sub

    Private Sub dtpTo_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dtpTo.ValueChanged

    End Sub

    Private Sub dtpFrom_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dtpFrom.ValueChanged

    End Sub

    Private Sub CloudStartMenuButton7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloudStartMenuButton7.Click
        ' Asks before closing and puts the form's caption in the prompt. Answering No leaves the
        ' form open with its current report.
        If (MsgBox("Are You Sure To Close " & Me.Text & " ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo)) = MsgBoxResult.Yes Then
            Me.Close()
        End If
    End Sub

    Private Sub CloudStartMenuButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloudStartMenuButton3.Click
        Try

            Dim strconnstring As String = My.Settings.BravaZaConnectionString

            Using cnn2 As New SqlConnection(strconnstring)

                cnn2.Open()

                Dim strsql As String
                ' Same prefix search as pressing Enter in txtItemName, so the button and the key
                ' give the same rows for the same input.
                strsql = "SELECT * FROM SalesItem Where ItemName LIKE @ItemName + '%'"

                Dim dataadapter As New SqlDataAdapter(strsql, cnn2)
                dataadapter.SelectCommand.Parameters.AddWithValue("@ItemName", txtItemName.Text)

                Dim ds As New DataSet
                dataadapter.Fill(ds, "SalesItem")

                strsql = "SELECT * FROM StoreInfo where StoreName= @StoreName"

                Dim dataCompany As New SqlDataAdapter(strsql, cnn2)
                dataCompany.SelectCommand.Parameters.AddWithValue("@StoreName", frmQuickLaunch.lblCompanyName.Text)

                dataCompany.Fill(ds, "StoreInfo")

                Dim report As New rptSalesItem

                report.SetDataSource(ds)
                CrystalReportViewer1.ReportSource = report
                CrystalReportViewer1.Show()
                Panel1.Visible = True

            End Using

        Catch ex As Exception

            MsgBox(ex.Message)

        End Try
    End Sub

    Private Sub CloudStartMenuButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloudStartMenuButton5.Click
        Try

            Dim strconnstring As String = My.Settings.BravaZaConnectionString

            Using cnn2 As New SqlConnection(strconnstring)

                cnn2.Open()

                Dim strsql As String
                ' Prefix match on the customer: "Jo" becomes "Jo%" and selects every sale whose
                ' CustomerName starts with "Jo". An empty box returns all sales.
                strsql = "SELECT * FROM Sales Where CustomerName LIKE @CustomerName + '%'"

                Dim dataadapter As New SqlDataAdapter(strsql, cnn2)
                dataadapter.SelectCommand.Parameters.AddWithValue("@CustomerName", txtCustomerName.Text)

                Dim ds As New DataSet
                dataadapter.Fill(ds, "Sales")

                strsql = "SELECT * FROM StoreInfo where StoreName= @StoreName"

                Dim dataCompany As New SqlDataAdapter(strsql, cnn2)
                dataCompany.SelectCommand.Parameters.AddWithValue("@StoreName", frmQuickLaunch.lblCompanyName.Text)

                dataCompany.Fill(ds, "StoreInfo")

                Dim report As New rptSalesInvoiceAll

                report.SetDataSource(ds)
                CrystalReportViewer1.ReportSource = report
                CrystalReportViewer1.Show()
                Panel1.Visible = True

            End Using

        Catch ex As Exception

            MsgBox(ex.Message)

        End Try
    End Sub

    Private Sub txtCustomerName_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtCustomerName.KeyPress
        ' Enter in the customer box runs the same query and report as CloudStartMenuButton5.
        If Asc(e.KeyChar) = 13 Then

            Try

                Dim strconnstring As String = My.Settings.BravaZaConnectionString

                Using cnn2 As New SqlConnection(strconnstring)

                    cnn2.Open()

                    Dim strsql As String
                    strsql = "SELECT * FROM Sales Where CustomerName LIKE @CustomerName + '%'"

                    Dim dataadapter As New SqlDataAdapter(strsql, cnn2)
                    dataadapter.SelectCommand.Parameters.AddWithValue("@CustomerName", txtCustomerName.Text)

                    Dim ds As New DataSet
                    dataadapter.Fill(ds, "Sales")

                    strsql = "SELECT * FROM StoreInfo where StoreName= @StoreName"

                    Dim dataCompany As New SqlDataAdapter(strsql, cnn2)
                    dataCompany.SelectCommand.Parameters.AddWithValue("@StoreName", frmQuickLaunch.lblCompanyName.Text)

                    dataCompany.Fill(ds, "StoreInfo")

                    Dim report As New rptSalesInvoiceAll

                    report.SetDataSource(ds)
                    CrystalReportViewer1.ReportSource = report
                    CrystalReportViewer1.Show()
                    Panel1.Visible = True

                End Using

            Catch ex As Exception

                MsgBox(ex.Message)

            End Try


        End If
    End Sub

    Private Sub txtCustomerName_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCustomerName.TextChanged

    End Sub

    Private Sub CloudStartMenuButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloudStartMenuButton4.Click
        Try

            Dim strconnstring As String = My.Settings.BravaZaConnectionString

            Using cnn2 As New SqlConnection(strconnstring)

                cnn2.Open()

                Dim strsql As String
                ' No '%' is added here, so unless the user types wildcards this matches only Std
                ' values equal to the text. Pressing Enter in txtManufacturer does a prefix match,
                ' so the two paths can return different rows for the same input.
                strsql = "SELECT * FROM SalesItem Where Std LIKE @Std"

                Dim dataadapter As New SqlDataAdapter(strsql, cnn2)
                dataadapter.SelectCommand.Parameters.AddWithValue("@Std", txtManufacturer.Text)

                Dim ds As New DataSet
                dataadapter.Fill(ds, "SalesItem")

                strsql = "SELECT * FROM StoreInfo where StoreName= @StoreName"

                Dim dataCompany As New SqlDataAdapter(strsql, cnn2)
                dataCompany.SelectCommand.Parameters.AddWithValue("@StoreName", frmQuickLaunch.lblCompanyName.Text)

                dataCompany.Fill(ds, "StoreInfo")

                Dim report As New rptSalesItem

                report.SetDataSource(ds)
                CrystalReportViewer1.ReportSource = report
                CrystalReportViewer1.Show()
                Panel1.Visible = True

            End Using

        Catch ex As Exception

            MsgBox(ex.Message)

        End Try
    End Sub

    Private Sub txtManufacturer_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtManufacturer.KeyPress
        If Asc(e.KeyChar) = 13 Then

            Try

                Dim strconnstring As String = My.Settings.BravaZaConnectionString

                Using cnn2 As New SqlConnection(strconnstring)

                    cnn2.Open()

                    Dim strsql As String
                    ' Prefix variant of the Std filter: "Ab" becomes "Ab%" and matches every Std
                    ' starting with "Ab".
                    strsql = "SELECT * FROM SalesItem Where Std LIKE @Std + '%'"

                    Dim dataadapter As New SqlDataAdapter(strsql, cnn2)
                    dataadapter.SelectCommand.Parameters.AddWithValue("@Std", txtManufacturer.Text)

                    Dim ds As New DataSet
                    dataadapter.Fill(ds, "SalesItem")

                    strsql = "SELECT * FROM StoreInfo where StoreName= @StoreName"

                    Dim dataCompany As New SqlDataAdapter(strsql, cnn2)
                    dataCompany.SelectCommand.Parameters.AddWithValue("@StoreName", frmQuickLaunch.lblCompanyName.Text)

                    dataCompany.Fill(ds, "StoreInfo")

                    Dim report As New rptSalesItem

                    report.SetDataSource(ds)
                    CrystalReportViewer1.ReportSource = report
                    CrystalReportViewer1.Show()
                    Panel1.Visible = True

                End Using

            Catch ex As Exception

                MsgBox(ex.Message)

            End Try


        End If
    End Sub

    Private Sub txtManufacturer_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtManufacturer.TextChanged

    End Sub

    Private Sub CloudStartMenuButton6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloudStartMenuButton6.Click

        Try
            Dim strconnstring As String = My.Settings.BravaZaConnectionString

            Using cnn2 As New SqlConnection(strconnstring)

                cnn2.Open()

                Dim strsql As String
                ' Sales headers are prefix-matched, so "12" selects every sale whose SalesNo text
                ' starts with 12, such as 12 and 120.
                strsql = "SELECT * FROM Sales where SalesNo LIKE @SalesNo + '%'"

                Dim dataadapter1 As New SqlDataAdapter(strsql, cnn2)
                dataadapter1.SelectCommand.Parameters.AddWithValue("@SalesNo", txtSalesNo.Text)

                Dim ds As New DataSet
                dataadapter1.Fill(ds, "Sales")


                strsql = "SELECT * FROM StoreInfo where StoreName= @StoreName"

                Dim dataadapter2 As New SqlDataAdapter(strsql, cnn2)
                dataadapter2.SelectCommand.Parameters.AddWithValue("@StoreName", frmQuickLaunch.lblCompanyName.Text)

                dataadapter2.Fill(ds, "StoreInfo")

                ' Item lines are matched exactly, unlike the header query. With input "12" the
                ' report gets every header starting with 12, but only the item rows whose
                ' SalesItemNo equals 12.
                strsql = "SELECT * FROM SalesItem where SalesItemNo= @SalesNo"

                Dim dataadapter3 As New SqlDataAdapter(strsql, cnn2)
                ' Each adapter has its own command, so using the parameter name @SalesNo again
                ' here does not clash with the first query.
                dataadapter3.SelectCommand.Parameters.AddWithValue("@SalesNo", txtSalesNo.Text)

                dataadapter3.Fill(ds, "SalesItem")

                ' rptSalesInvoice is the only report on this form fed three tables: Sales,
                ' StoreInfo and SalesItem.
                Dim report As New rptSalesInvoice

                report.SetDataSource(ds)
                CrystalReportViewer1.ReportSource = report
                CrystalReportViewer1.Show()
                Panel1.Visible = True
            End Using

        Catch ex As Exception

            MsgBox(ex.Message)

        End Try
    End Sub

    Private Sub txtSalesNo_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtSalesNo.KeyPress
        ' Enter in txtSalesNo runs the same three queries and the same report as
        ' CloudStartMenuButton6.
        If Asc(e.KeyChar) = 13 Then

            Try

                Dim strconnstring As String = My.Settings.BravaZaConnectionString

                Using cnn2 As New SqlConnection(strconnstring)

                    cnn2.Open()

                    Dim strsql As String
                    strsql = "SELECT * FROM Sales where SalesNo LIKE @SalesNo + '%'"

                    Dim dataadapter1 As New SqlDataAdapter(strsql, cnn2)
                    dataadapter1.SelectCommand.Parameters.AddWithValue("@SalesNo", txtSalesNo.Text)

                    Dim ds As New DataSet
                    dataadapter1.Fill(ds, "Sales")


                    strsql = "SELECT * FROM StoreInfo where StoreName= @StoreName"

                    Dim dataadapter2 As New SqlDataAdapter(strsql, cnn2)
                    dataadapter2.SelectCommand.Parameters.AddWithValue("@StoreName", frmQuickLaunch.lblCompanyName.Text)

                    dataadapter2.Fill(ds, "StoreInfo")

                    strsql = "SELECT * FROM SalesItem where SalesItemNo= @SalesNo"

                    Dim dataadapter3 As New SqlDataAdapter(strsql, cnn2)
                    dataadapter3.SelectCommand.Parameters.AddWithValue("@SalesNo", txtSalesNo.Text)

                    dataadapter3.Fill(ds, "SalesItem")

                    Dim report As New rptSalesInvoice

                    report.SetDataSource(ds)
                    CrystalReportViewer1.ReportSource = report
                    CrystalReportViewer1.Show()
                    Panel1.Visible = True
                End Using

            Catch ex As Exception

                MsgBox(ex.Message)

            End Try


        End If
    End Sub

    Private Sub txtSalesNo_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSalesNo.TextChanged

    End Sub

    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click
        ' Hides the viewer panel but leaves the report assigned to the viewer. The next successful
        ' search replaces that report and shows the panel again.
        Panel1.Visible = False
    End Sub

    Private Sub frmReportsSales_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' The panel starts hidden, so nothing of the viewer shows until a report has loaded.
        Panel1.Visible = False
    End Sub
End Class
