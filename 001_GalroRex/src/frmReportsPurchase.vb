' Builds Crystal Reports of purchase records for viewing on this form, and each handler works the
' same way. It opens a SqlConnection, fills a DataSet with Purchase or PurchaseItem rows chosen by
' one form input, and adds the matching StoreInfo row. It then binds the DataSet to a new report
' object and reveals Panel1. Handlers share no fields, only the form's controls and the
' company-name label on the default frmQuickLaunch instance. Any exception is shown in a message
' box and no report is displayed.
Imports System.Data.SqlClient
Public Class frmReportsPurchase
    ''' <summary>
    ''' Lists every purchase with no filter, sorted by PurchaseNo ascending, on the
    ''' rptPurchaseInvoiceAll layout.
    ''' </summary>
    Private Sub btnSales_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSales.Click
        Try
            ' Every handler builds its own connection to the attached local BravaZa.mdf. A change
            ' to this string must be repeated in each handler.
            Dim connStr As String = My.Settings.BravaZaConnectionString
            Dim conn As New SqlConnection(connStr)
            ' The connection is opened once so both adapters reuse it. SqlDataAdapter.Fill leaves
            ' an already-open connection open, instead of opening and closing it for each query.
            conn.Open()
            Dim sqlQuery As String = "SELECT * FROM Purchase ORDER BY PurchaseNo ASC"

            Dim dad As New SqlDataAdapter(sqlQuery, conn)

            Dim ds As New DataSet

            ' The name passed to Fill becomes the DataTable name inside the DataSet. That name is
            ' how the report finds its data, so it must not be changed on its own.
            dad.Fill(ds, "Purchase")

            sqlQuery = "SELECT * FROM StoreInfo where StoreName= @StoreName"
            Dim da As New SqlDataAdapter(sqlQuery, conn)
            ' StoreInfo is matched exactly to the label text on frmQuickLaunch. If no store has
            ' that name, the StoreInfo table is empty but the purchase rows still reach the
            ' report.
            da.SelectCommand.Parameters.AddWithValue("@StoreName", frmQuickLaunch.lblCompanyName.Text)
            da.Fill(ds, "StoreInfo")
            Dim invoice As New rptPurchaseInvoiceAll
            invoice.SetDataSource(ds)
            CrystalReportViewer1.ReportSource = invoice
            CrystalReportViewer1.Show()
            ' Panel1 is hidden at load and by ToolStripButton3. Every report handler makes it
            ' visible again after binding.
            Panel1.Visible = True
            conn.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub CloudStartMenuButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloudStartMenuButton1.Click

        Try

            Dim connStr As String = My.Settings.BravaZaConnectionString
            Dim conn As New SqlConnection(connStr)
            conn.Open()
            ' Uses the same report as the full list, limited to one purchase date.
            Dim sqlQuery As String = "SELECT * FROM Purchase Where PurchaseDate=@PurchaseDate ORDER BY PurchaseNo ASC"
            Dim dad As New SqlDataAdapter(sqlQuery, conn)
            ' The value is the picker's displayed text, sent as a string. SQL Server must convert
            ' it to PurchaseDate's type, so the picker's display format affects which rows match
            ' exactly.
            dad.SelectCommand.Parameters.AddWithValue("@PurchaseDate", dtpdate.Text)
            Dim ds As New DataSet
            dad.Fill(ds, "Purchase")
            sqlQuery = "SELECT * FROM StoreInfo where StoreName= @StoreName"
            Dim da As New SqlDataAdapter(sqlQuery, conn)
            da.SelectCommand.Parameters.AddWithValue("@StoreName", frmQuickLaunch.lblCompanyName.Text)
            da.Fill(ds, "StoreInfo")
            Dim invoice As New rptPurchaseInvoiceAll
            invoice.SetDataSource(ds)
            CrystalReportViewer1.ReportSource = invoice
            CrystalReportViewer1.Show()
            Panel1.Visible = True
            conn.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub CloudStartMenuButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloudStartMenuButton2.Click

        Try
            Dim connStr As String = My.Settings.BravaZaConnectionString
            Dim conn As New SqlConnection(connStr)
            conn.Open()
            ' BETWEEN includes both ends. From 1 March to 5 March returns purchases dated on the
            ' 1st and the 5th. If the From date is later than the To date, no rows come back.
            Dim sqlQuery As String = "SELECT * FROM Purchase Where PurchaseDate BETWEEN @FromDate AND @ToDate ORDER BY PurchaseNo ASC"
            Dim dad As New SqlDataAdapter(sqlQuery, conn)
            dad.SelectCommand.Parameters.AddWithValue("@FromDate", dtpFrom.Text)
            dad.SelectCommand.Parameters.AddWithValue("@ToDate", dtpTo.Text)
            Dim ds As New DataSet
            dad.Fill(ds, "Purchase")
            sqlQuery = "SELECT * FROM StoreInfo where StoreName= @StoreName"
            Dim da As New SqlDataAdapter(sqlQuery, conn)
            da.SelectCommand.Parameters.AddWithValue("@StoreName", frmQuickLaunch.lblCompanyName.Text)
            da.Fill(ds, "StoreInfo")
            Dim invoice As New rptPurchaseInvoiceAll
            invoice.SetDataSource(ds)
            CrystalReportViewer1.ReportSource = invoice
            CrystalReportViewer1.Show()
            Panel1.Visible = True
            conn.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub CloudStartMenuButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloudStartMenuButton3.Click

        Try
            Dim connStr As String = My.Settings.BravaZaConnectionString
            Dim conn As New SqlConnection(connStr)
            conn.Open()
            ' The parameter is followed by '%' for a prefix match. Typing "Ri" matches "Rice" and
            ' "Ribbon". Any % or _ typed by the user also acts as a LIKE wildcard.
            Dim sqlQuery As String = "SELECT * FROM PurchaseItem Where ItemName LIKE @ItemName + '%'"
            Dim dad As New SqlDataAdapter(sqlQuery, conn)
            dad.SelectCommand.Parameters.AddWithValue("@ItemName", txtItemName.Text)
            Dim ds As New DataSet
            dad.Fill(ds, "PurchaseItem")
            sqlQuery = "SELECT * FROM StoreInfo where StoreName= @StoreName"
            Dim da As New SqlDataAdapter(sqlQuery, conn)
            da.SelectCommand.Parameters.AddWithValue("@StoreName", frmQuickLaunch.lblCompanyName.Text)
            da.Fill(ds, "StoreInfo")
            ' The item report receives a PurchaseItem table and a StoreInfo table, but no Purchase
            ' table.
            Dim invoice As New rptPurchaseItem
            invoice.SetDataSource(ds)
            CrystalReportViewer1.ReportSource = invoice
            CrystalReportViewer1.Show()
            Panel1.Visible = True
            conn.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub txtItemName_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtItemName.KeyPress
        ' Character 13 is the carriage return sent by the Enter key. Pressing Enter in the box
        ' runs the same item search as CloudStartMenuButton3.
        If Asc(e.KeyChar) = 13 Then
            Try
                Dim connStr As String = My.Settings.BravaZaConnectionString
                Dim conn As New SqlConnection(connStr)
                conn.Open()
                Dim sqlQuery As String = "SELECT * FROM PurchaseItem Where ItemName LIKE @ItemName + '%'"
                Dim dad As New SqlDataAdapter(sqlQuery, conn)
                dad.SelectCommand.Parameters.AddWithValue("@ItemName", txtItemName.Text)
                Dim ds As New DataSet
                dad.Fill(ds, "PurchaseItem")
                sqlQuery = "SELECT * FROM StoreInfo where StoreName= @StoreName"
                Dim da As New SqlDataAdapter(sqlQuery, conn)
                da.SelectCommand.Parameters.AddWithValue("@StoreName", frmQuickLaunch.lblCompanyName.Text)
                da.Fill(ds, "StoreInfo")
                Dim invoice As New rptPurchaseItem
                invoice.SetDataSource(ds)
                CrystalReportViewer1.ReportSource = invoice
                CrystalReportViewer1.Show()
                Panel1.Visible = True
                conn.Close()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub

    Private Sub txtItemName_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtItemName.TextChanged

    End Sub

    Private Sub CloudStartMenuButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloudStartMenuButton5.Click

        Try
            Dim connStr As String = My.Settings.BravaZaConnectionString
            Dim conn As New SqlConnection(connStr)
            conn.Open()
            ' The vendor name is read from txtCustomerName and prefix-matched, so "Ab" lists every
            ' vendor whose name starts with those letters.
            Dim sqlQuery As String = "SELECT * FROM Purchase Where VendorName LIKE @VendorName + '%'"
            Dim dad As New SqlDataAdapter(sqlQuery, conn)
            dad.SelectCommand.Parameters.AddWithValue("@VendorName", txtCustomerName.Text)
            Dim ds As New DataSet
            dad.Fill(ds, "Purchase")
            sqlQuery = "SELECT * FROM StoreInfo where StoreName= @StoreName"
            Dim da As New SqlDataAdapter(sqlQuery, conn)
            da.SelectCommand.Parameters.AddWithValue("@StoreName", frmQuickLaunch.lblCompanyName.Text)
            da.Fill(ds, "StoreInfo")
            Dim invoice As New rptPurchaseInvoiceAll
            invoice.SetDataSource(ds)
            CrystalReportViewer1.ReportSource = invoice
            CrystalReportViewer1.Show()
            Panel1.Visible = True
            conn.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Pressing Enter here runs no search. Only CloudStartMenuButton5 runs the vendor query for
    ''' this box.
    ''' </summary>
    Private Sub txtCustomerName_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtCustomerName.KeyPress

    End Sub

    Private Sub txtCustomerName_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCustomerName.TextChanged

    End Sub

    Private Sub CloudStartMenuButton7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloudStartMenuButton7.Click
        ' Answering No leaves the form open and unchanged.
        If MsgBox("Are You Sure To Close " & Me.Text & " ?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question) = MsgBoxResult.Yes Then
            Me.Close()
        End If
    End Sub

    Private Sub CloudStartMenuButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloudStartMenuButton4.Click

        Try
            Dim connStr As String = My.Settings.BravaZaConnectionString
            Dim conn As New SqlConnection(connStr)
            conn.Open()
            ' The purchase header uses a prefix match, while the items query below uses exact
            ' equality on the same text. Entering "10" returns headers for purchases 10, 100 and
            ' 105, but items only for purchase "10".
            Dim sqlQuery As String = "SELECT * FROM Purchase Where PurchaseNo LIKE @PurchaseNo + '%'"
            Dim dad As New SqlDataAdapter(sqlQuery, conn)
            dad.SelectCommand.Parameters.AddWithValue("@PurchaseNo", txtPurchaseNo.Text)
            Dim ds As New DataSet
            dad.Fill(ds, "Purchase")
            ' ItemPurchaseNo links items to their purchase. The parameter name matches the one
            ' above, but each adapter has its own command, so the two do not conflict.
            sqlQuery = "SELECT * FROM PurchaseItem where ItemPurchaseNo=@PurchaseNo"
            Dim da1 As New SqlDataAdapter(sqlQuery, conn)
            da1.SelectCommand.Parameters.AddWithValue("@PurchaseNo", txtPurchaseNo.Text)
            da1.Fill(ds, "PurchaseItem")
            sqlQuery = "SELECT * FROM StoreInfo where StoreName= @StoreName"
            Dim da As New SqlDataAdapter(sqlQuery, conn)
            da.SelectCommand.Parameters.AddWithValue("@StoreName", frmQuickLaunch.lblCompanyName.Text)
            da.Fill(ds, "StoreInfo")
            ' This report is the only one that gets three tables: the Purchase header, its
            ' PurchaseItem rows and StoreInfo.
            Dim invoice As New rptPurchaseInvoice
            invoice.SetDataSource(ds)
            CrystalReportViewer1.ReportSource = invoice
            CrystalReportViewer1.Show()
            Panel1.Visible = True
            conn.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub txtPurchaseNo_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPurchaseNo.TextChanged

    End Sub

    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click
        ' Hiding the panel leaves the viewer's report source assigned. The next report handler
        ' replaces it with a new report object.
        Panel1.Visible = False
    End Sub

    Private Sub frmReportsPurchase_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The panel starts hidden, so nothing shows until one of the report handlers has run.
        Panel1.Visible = False
    End Sub
End Class
