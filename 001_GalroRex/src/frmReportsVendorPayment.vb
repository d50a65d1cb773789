' Builds Crystal vendor-payment reports from SQL Server and shows them in a viewer inside a panel
' that stays hidden until a report loads. Each report button opens its own connection from the
' application settings and fills a fresh DataSet with named tables. It then adds the StoreInfo row
' for the company name shown on frmQuickLaunch and binds the DataSet to a new report instance.
' Three buttons feed the summary report: all payments, payments by vendor-number prefix, and
' payments by period prefix. A fourth button feeds the detail report with payments, purchases and
' returns for one exact vendor number, and any failure is shown in a message box instead of being
' raised.
Imports System.Data.SqlClient

Public Class frmReportsVendorPayment

    Private Sub frmReportsVendorPayment_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The panel holding the viewer starts hidden; only a successful report load shows it, and
        ' the toolbar button hides it again.
        Me.Panel1.Visible = False
    End Sub

    Private Sub btnSales_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSales.Click
        Try
            Dim str As String = My.Settings.BravaZaConnectionString
            Dim strSQL As String
            Using con As New SqlConnection(str)

                con.Open()
                ' Every payment row is loaded with no filter, so the report size grows with the
                ' whole VendorPayment table.
                strSQL = "SELECT * FROM VendorPayment ORDER BY PaymentId ASC"
                Dim adpt As New SqlDataAdapter(strSQL, con)

                Dim ds As New DataSet
                ' Crystal matches the report's tables to the DataSet by these table names, so
                ' "VendorPayment" and "StoreInfo" must stay as the report expects.
                adpt.Fill(ds, "VendorPayment")


                strSQL = "SELECT * FROM StoreInfo where StoreName= @StoreName"
                Dim StoreInfoAdapter As New SqlDataAdapter(strSQL, con)
                ' The store is looked up by the label text on frmQuickLaunch; if no StoreInfo row
                ' has that exact name, the table is empty and the report's store fields have no
                ' data.
                StoreInfoAdapter.SelectCommand.Parameters.AddWithValue("@StoreName", frmQuickLaunch.lblCompanyName.Text)
                StoreInfoAdapter.Fill(ds, "StoreInfo")

                Dim Rpt As New rptVendorPaymentAll
                Rpt.SetDataSource(ds)
                Me.CrystalReportViewer1.ReportSource = Rpt
                Me.CrystalReportViewer1.Show()
                ' Reached only when every query succeeded; an exception skips this line, so the
                ' panel keeps its previous visibility.
                Me.Panel1.Visible = True

            End Using
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub CloudStartMenuButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloudStartMenuButton1.Click
        Try
            Dim str As String = My.Settings.BravaZaConnectionString
            Dim strSQL As String
            Using con As New SqlConnection(str)

                con.Open()
                ' Prefix match: "V1" returns V1, V10 and V123, while an empty box becomes '%' and
                ' returns every payment. A '%' or '_' typed by the user also acts as a wildcard.
                strSQL = "SELECT * FROM VendorPayment Where VendorNo LIKE @VendorNo + '%' ORDER BY PaymentId ASC"
                Dim adpt As New SqlDataAdapter(strSQL, con)
                adpt.SelectCommand.Parameters.AddWithValue("@VendorNo", txtVendorNo.Text)

                Dim ds As New DataSet
                adpt.Fill(ds, "VendorPayment")


                strSQL = "SELECT * FROM StoreInfo where StoreName= @StoreName"
                Dim StoreInfoAdapter As New SqlDataAdapter(strSQL, con)
                StoreInfoAdapter.SelectCommand.Parameters.AddWithValue("@StoreName", frmQuickLaunch.lblCompanyName.Text)
                StoreInfoAdapter.Fill(ds, "StoreInfo")

                Dim Rpt As New rptVendorPaymentAll
                Rpt.SetDataSource(ds)
                Me.CrystalReportViewer1.ReportSource = Rpt
                Me.CrystalReportViewer1.Show()
                Me.Panel1.Visible = True

            End Using
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub CloudStartMenuButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloudStartMenuButton2.Click
        Try
            Dim str As String = My.Settings.BravaZaConnectionString
            Dim qryVendorPayment As String
            Dim qryPurchase As String
            Dim qryPurchaseReturn As String
            Using con As New SqlConnection(str)
                con.Open()
                ' Unlike the summary buttons, every query here matches the vendor number exactly,
                ' so an empty box finds only rows whose VendorNo is empty.
                qryVendorPayment = "SELECT DISTINCT dbo.VendorPayment.PaymentId, dbo.VendorPayment.PayDate, dbo.VendorPayment.Period, dbo.VendorPayment.PaymentMode, dbo.VendorPayment.ChequeNo, dbo.VendorPayment.AmountPaid FROM dbo.VendorPayment Where dbo.VendorPayment.VendorNo = @VendorNo"
                Dim ds As New DataSet()

                ' Each table gets its own adapter and its own @VendorNo parameter because a
                ' parameter belongs to a single command.
                Dim VendorPaymentDataAdapter As New SqlDataAdapter(qryVendorPayment, con)
                VendorPaymentDataAdapter.SelectCommand.Parameters.AddWithValue("@VendorNo", txtVendorNo1.Text)
                VendorPaymentDataAdapter.Fill(ds, "VendorPayment")

                qryPurchase = "SELECT DISTINCT dbo.Purchase.PurchaseNo, dbo.Purchase.PurchaseDate, dbo.Purchase.VendorNo, dbo.Purchase.VendorName, dbo.Purchase.TotalAmount FROM dbo.Purchase Where dbo.Purchase.VendorNo = @VendorNo"
                Dim PurchaseDataAdapter As New SqlDataAdapter(qryPurchase, con)
                PurchaseDataAdapter.SelectCommand.Parameters.AddWithValue("@VendorNo", txtVendorNo1.Text)
                ' Purchases and returns go into separate tables of the same DataSet so the detail
                ' report can show them beside the payments for one vendor.
                PurchaseDataAdapter.Fill(ds, "Purchase")
                qryPurchaseReturn = "SELECT DISTINCT dbo.PurchaseReturn.PurchaseReturnNo, dbo.PurchaseReturn.ReturnDate, dbo.PurchaseReturn.Amount FROM dbo.PurchaseReturn WHERE dbo.PurchaseReturn.VendorNo = @VendorNo"
                Dim PurchaseReturnDataAdapter As New SqlDataAdapter(qryPurchaseReturn, con)
                PurchaseReturnDataAdapter.SelectCommand.Parameters.AddWithValue("@VendorNo", txtVendorNo1.Text)
                PurchaseReturnDataAdapter.Fill(ds, "PurchaseReturn")

                Dim StoreInfoqry As String = "SELECT * FROM StoreInfo where StoreName= @StoreName"
                Dim StoreInfoAdapter As New SqlDataAdapter(StoreInfoqry, con)
                StoreInfoAdapter.SelectCommand.Parameters.AddWithValue("@StoreName", frmQuickLaunch.lblCompanyName.Text)
                StoreInfoAdapter.Fill(ds, "StoreInfo")

                If con.State = ConnectionState.Closed Then
                    con.Open()
                End If
                ' The detail report uses rptVendorPaymentDetail and needs all four tables filled
                ' above, not only the two the summary report uses.
                Dim Rpt As New rptVendorPaymentDetail
                Rpt.SetDataSource(ds)
                Me.CrystalReportViewer1.ReportSource = Rpt
                Me.CrystalReportViewer1.Show()
                Me.Panel1.Visible = True
            End Using
            Me.Panel1.Visible = True
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub CloudStartMenuButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloudStartMenuButton3.Click
        Try
            Dim str As String = My.Settings.BravaZaConnectionString
            Dim strSQL As String
            Using con As New SqlConnection(str)

                con.Open()
                ' Prefix match on Period, so typing the start of a Period value selects every
                ' payment whose period begins with it; an empty box returns all rows.
                strSQL = "SELECT * FROM VendorPayment Where Period LIKE @Period + '%' ORDER BY PaymentId ASC"
                Dim adpt As New SqlDataAdapter(strSQL, con)
                adpt.SelectCommand.Parameters.AddWithValue("@Period", txtMonth.Text)

                Dim ds As New DataSet
                adpt.Fill(ds, "VendorPayment")


                strSQL = "SELECT * FROM StoreInfo where StoreName= @StoreName"
                Dim StoreInfoAdapter As New SqlDataAdapter(strSQL, con)
                StoreInfoAdapter.SelectCommand.Parameters.AddWithValue("@StoreName", frmQuickLaunch.lblCompanyName.Text)
                StoreInfoAdapter.Fill(ds, "StoreInfo")

                Dim Rpt As New rptVendorPaymentAll
                Rpt.SetDataSource(ds)
                Me.CrystalReportViewer1.ReportSource = Rpt
                Me.CrystalReportViewer1.Show()
                Me.Panel1.Visible = True

            End Using
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub CloudStartMenuButton7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloudStartMenuButton7.Click
        ' The form closes only on Yes; No leaves it open with any report still loaded.
        If MsgBox("Are You Sure To Close " & Me.Text & " ?", MsgBoxStyle.YesNo + MsgBoxStyle.Question) = MsgBoxResult.Yes Then
            Me.Close()
            Exit Sub
        End If
    End Sub

    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click
        ' Only hides the panel; the viewer keeps its report source until another button assigns a
        ' new one.
        Me.Panel1.Visible = False
    End Sub
End Class
