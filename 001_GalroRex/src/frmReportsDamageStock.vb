''' <summary>
''' Builds damage-stock reports in a Crystal Reports viewer, filtered four ways: all rows, one
''' adjustment date, a date range, or an item-name prefix. Each report handler opens its own SQL
''' connection from the application settings. It fills one DataSet with the matching damage rows
''' plus the StoreInfo row for the company name shown on frmQuickLaunch, binds that DataSet to a new
''' report object and shows Panel1, which holds the viewer. Panel1 starts hidden on load and is
''' hidden again by the toolbar button, so the viewer appears only after a report is built. Filter
''' values come straight from form controls, and errors go to a message box instead of being raised.
''' </summary>
Public Class frmReportsDamageStock
    Private Sub btnSales_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSales.Click
        Try
            Dim cn As SqlClient.SqlConnection
            Dim da4 As SqlClient.SqlDataAdapter
            Dim da3 As SqlClient.SqlDataAdapter
            Dim ds As DataSet
            Dim strSQL As String
            Dim rpt As rptDamageStockAll
            Dim connectionString As String = My.Settings.BravaZaConnectionString

            Try
                cn = New SqlClient.SqlConnection(connectionString)
                cn.Open()

                ' Unfiltered query: every DamageStock row is loaded, so the report grows with the
                ' table.
                strSQL = "SELECT * FROM DamageStock "
                da4 = New SqlClient.SqlDataAdapter(strSQL, cn)
                ds = New DataSet()
                ' Both fills share ds under distinct table names, so the single SetDataSource call
                ' gives the report the damage rows and the store header in one DataSet.
                da4.Fill(ds, "DamageStock")

                ' ********************* Company Information ********************************
                strSQL = "SELECT * FROM StoreInfo where StoreName= @StoreName"
                da3 = New SqlClient.SqlDataAdapter(strSQL, cn)
                ' The store name is read from a label on frmQuickLaunch, so that form's default
                ' instance must already show the current company; if no row matches, the StoreInfo
                ' table is simply empty.
                da3.SelectCommand.Parameters.AddWithValue("@StoreName", frmQuickLaunch.lblCompanyName.Text)
                da3.Fill(ds, "StoreInfo")

                rpt = New rptDamageStockAll
                rpt.SetDataSource(ds)
                ' The previous report source is captured before the swap and disposed only after
                ' the viewer points at the new report, so the viewer never holds a disposed
                ' document.
                Dim oldReport As Object = CrystalReportViewer1.ReportSource
                CrystalReportViewer1.ReportSource = rpt
                If TypeOf oldReport Is IDisposable Then DirectCast(oldReport, IDisposable).Dispose()
                CrystalReportViewer1.Show()
                Me.Panel1.Visible = True
                cn.Close()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub CloudStartMenuButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloudStartMenuButton1.Click
        Try
            Dim cn As SqlClient.SqlConnection
            Dim da4 As SqlClient.SqlDataAdapter
            Dim da3 As SqlClient.SqlDataAdapter
            Dim ds As DataSet
            Dim strSQL As String
            Dim rpt As rptDamageStockAll
            Dim connectionString As String = My.Settings.BravaZaConnectionString

            Try
                cn = New SqlClient.SqlConnection(connectionString)
                cn.Open()

                strSQL = "SELECT * FROM DamageStock Where AdjustmentDate=@AdjustmentDate"
                da4 = New SqlClient.SqlDataAdapter(strSQL, cn)
                ' The picker's display text is sent as a string parameter, and SQL Server converts
                ' it for the comparison. A row matches only if its AdjustmentDate equals the
                ' converted value exactly, and the conversion depends on the picker's text format
                ' being one the server can parse.
                da4.SelectCommand.Parameters.AddWithValue("@AdjustmentDate", dtpdate.Text)
                ds = New DataSet()
                da4.Fill(ds, "DamageStock")

                ' ********************* Company Information ********************************
                strSQL = "SELECT * FROM StoreInfo where StoreName= @StoreName"
                da3 = New SqlClient.SqlDataAdapter(strSQL, cn)
                da3.SelectCommand.Parameters.AddWithValue("@StoreName", frmQuickLaunch.lblCompanyName.Text)
                da3.Fill(ds, "StoreInfo")

                rpt = New rptDamageStockAll
                rpt.SetDataSource(ds)
                CrystalReportViewer1.ReportSource = rpt
                CrystalReportViewer1.Show()
                Me.Panel1.Visible = True
            Catch ex As Exception
                MsgBox(ex.Message)
            Finally
                ' Runs whether or not a fill fails, so the connection is closed on both paths; the
                ' Nothing check covers a constructor that threw before cn was assigned.
                If cn IsNot Nothing Then cn.Close()
            End Try
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub CloudStartMenuButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloudStartMenuButton2.Click
        Try
            Dim cn As SqlClient.SqlConnection
            Dim da4 As SqlClient.SqlDataAdapter
            Dim da3 As SqlClient.SqlDataAdapter
            Dim ds As DataSet
            Dim strSQL As String
            Dim rpt As rptDamageStockAll
            Dim connectionString As String = My.Settings.BravaZaConnectionString

            cn = New SqlClient.SqlConnection(connectionString)
            ' Open sits outside the inner Try, so a failed Open goes straight to the outer Catch
            ' and the Finally never tries to close a connection that was not opened.
            cn.Open()
            Try

                ' BETWEEN includes both ends: from 1 March to 5 March returns rows dated 1 March
                ' and 5 March. If From is later than To, no rows match and the report is empty.
                strSQL = "SELECT * FROM DamageStock Where AdjustmentDate BETWEEN @FromDate AND @ToDate"
                da4 = New SqlClient.SqlDataAdapter(strSQL, cn)
                da4.SelectCommand.Parameters.AddWithValue("@FromDate", dtpFrom.Text)
                da4.SelectCommand.Parameters.AddWithValue("@ToDate", dtpTo.Text)
                ds = New DataSet()
                da4.Fill(ds, "DamageStock")

                ' ********************* Company Information ********************************
                strSQL = "SELECT * FROM StoreInfo where StoreName= @StoreName"
                da3 = New SqlClient.SqlDataAdapter(strSQL, cn)
                da3.SelectCommand.Parameters.AddWithValue("@StoreName", frmQuickLaunch.lblCompanyName.Text)
                da3.Fill(ds, "StoreInfo")

                rpt = New rptDamageStockAll
                rpt.SetDataSource(ds)
                CrystalReportViewer1.ReportSource = rpt
                CrystalReportViewer1.Show()
                Me.Panel1.Visible = True
            Finally
                cn.Close()
            End Try
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub txtItemName_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        ' Closes only on Yes; the prompt uses the form's caption so the user sees which window is
        ' closing.
        If MsgBox("Are You Sure To Close " & Me.Text & " ?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question) = MsgBoxResult.Yes Then
            Me.Close()
        End If
    End Sub

    Private Sub frmReportsDamageStock_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Hidden at load so the viewer area stays out of sight until a report handler fills it.
        Me.Panel1.Visible = False
    End Sub

    Private Sub CloudStartMenuButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloudStartMenuButton3.Click
        Try
            Dim cn As SqlClient.SqlConnection
            Dim da4 As SqlClient.SqlDataAdapter
            Dim da3 As SqlClient.SqlDataAdapter
            Dim ds As DataSet
            Dim strSQL As String
            ' This handler uses the item-level report class and the DamageStockItem table, not the
            ' date-based DamageStock report.
            Dim rpt As rptDamageStockItem
            Dim connectionString As String = My.Settings.BravaZaConnectionString

            cn = New SqlClient.SqlConnection(connectionString)
            cn.Open()

            ' A prefix match: "Sug" matches "Sugar" and "Sugar Brown". An empty text box leaves
            ' the pattern as '%', which matches every item. Because the user's text becomes part
            ' of the LIKE pattern, any % or _ they type acts as a wildcard.
            strSQL = "SELECT * FROM DamageStockItem Where ItemName LIKE @ItemName + '%'"
            da4 = New SqlClient.SqlDataAdapter(strSQL, cn)
            da4.SelectCommand.Parameters.AddWithValue("@ItemName", txtItemName.Text)
            ds = New DataSet()
            da4.Fill(ds, "DamageStockItem")

            ' ********************* Company Information ********************************
            strSQL = "SELECT * FROM StoreInfo where StoreName= @StoreName"
            da3 = New SqlClient.SqlDataAdapter(strSQL, cn)
            da3.SelectCommand.Parameters.AddWithValue("@StoreName", frmQuickLaunch.lblCompanyName.Text)
            da3.Fill(ds, "StoreInfo")

            rpt = New rptDamageStockItem
            rpt.SetDataSource(ds)
            CrystalReportViewer1.ReportSource = rpt
            CrystalReportViewer1.Show()
            Me.Panel1.Visible = True
            ' The connection is closed here at the end of the success path, after the report has
            ' been bound.
            cn.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub txtItemName_TextChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtItemName.TextChanged

    End Sub

    Private Sub CloudStartMenuButton3_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles CloudStartMenuButton3.KeyPress
        ' Character code 13 is Enter. Pressing it while the button has focus runs the same item
        ' search as CloudStartMenuButton3_Click; every other key is ignored.
        If (Asc(e.KeyChar) = 13) Then
            Try
                Dim cn As SqlClient.SqlConnection
                Dim da4 As SqlClient.SqlDataAdapter
                Dim da3 As SqlClient.SqlDataAdapter
                Dim ds As DataSet
                Dim strSQL As String
                Dim rpt As rptDamageStockItem
                Dim connectionString As String = My.Settings.BravaZaConnectionString

                cn = New SqlClient.SqlConnection(connectionString)
                cn.Open()

                strSQL = "SELECT * FROM DamageStockItem Where ItemName LIKE @ItemName + '%'"
                da4 = New SqlClient.SqlDataAdapter(strSQL, cn)
                da4.SelectCommand.Parameters.AddWithValue("@ItemName", txtItemName.Text)
                ds = New DataSet()
                da4.Fill(ds, "DamageStockItem")

                ' ********************* Company Information ********************************
                strSQL = "SELECT * FROM StoreInfo where StoreName= @StoreName"
                da3 = New SqlClient.SqlDataAdapter(strSQL, cn)
                da3.SelectCommand.Parameters.AddWithValue("@StoreName", frmQuickLaunch.lblCompanyName.Text)
                da3.Fill(ds, "StoreInfo")

                rpt = New rptDamageStockItem
                rpt.SetDataSource(ds)
                CrystalReportViewer1.ReportSource = rpt
                CrystalReportViewer1.Show()
                Me.Panel1.Visible = True
                cn.Close()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub

    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click
        ' Hides the viewer without clearing its report source; the next report handler assigns a
        ' new report and shows the panel again.
        Me.Panel1.Visible = False
    End Sub
End Class
