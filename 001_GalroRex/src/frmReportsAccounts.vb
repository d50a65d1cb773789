' Builds account reports from the AccountRegister table and shows them in a Crystal Reports viewer
' inside Panel1. There are five report choices: all rows, a single date, a date range, an
' AccountName prefix or a PaidTo prefix. Each button handler opens its own connection from the
' BravaZa settings string and fills one DataSet with "AccountRegister" first and then "StoreInfo".
' It then binds that DataSet to a new report object, assigns it to CrystalReportViewer1 and makes
' Panel1 visible. Panel1 starts hidden on load and ToolStripButton3 hides it again, and any
' exception is shown in a message box.
Imports System.Data.SqlClient
Public Class frmReportsAccounts

  
    Private Sub frmReportsAccounts_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The viewer panel stays hidden until one of the report buttons has built and assigned a
        ' report.
        Panel1.Visible = False

    End Sub

    ''' <summary>
    ''' Unfiltered report: every AccountRegister row, ordered by VoucherNo ascending, laid out with
    ''' rptAccounts.
    ''' </summary>
    Private Sub CloudStartMenuButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloudStartMenuButton1.Click
        Try
            Dim conString As String = My.Settings.BravaZaConnectionString
            Dim conn As New SqlConnection(conString)
            conn.Open()

            Dim sqlSelect1 As String = "SELECT * FROM AccountRegister ORDER BY VoucherNo ASC"
            Dim Da1 As New SqlDataAdapter(sqlSelect1, conn)
            Dim ds As New DataSet()
            ' The name passed to Fill becomes the DataTable name inside ds, so the report receives
            ' the rows under "AccountRegister" and, below, "StoreInfo".
            Da1.Fill(ds, "AccountRegister")

            sqlSelect1 = "SELECT * FROM StoreInfo where StoreName= @StoreName"
            Dim Da2 As New SqlDataAdapter(sqlSelect1, conn)
            ' StoreInfo is narrowed to rows whose StoreName equals the company label on
            ' frmQuickLaunch's default instance; if nothing matches, the StoreInfo table is empty
            ' while the account rows still print.
            Da2.SelectCommand.Parameters.AddWithValue("@StoreName", frmQuickLaunch.lblCompanyName.Text)
            Da2.Fill(ds, "StoreInfo")

            Dim rptDoc As rptAccounts
            rptDoc = New rptAccounts()
            ' SetDataSource hands over the whole DataSet, so both tables filled above reach the
            ' report together.
            rptDoc.SetDataSource(ds)
            Me.CrystalReportViewer1.ReportSource = rptDoc ' the Name of the crystal report viewer object
            Me.CrystalReportViewer1.Show()
            Panel1.Visible = True

            conn.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Single-day report: only rows whose VDate equals the picked date, ordered by VoucherNo.
    ''' </summary>
    Private Sub CloudStartMenuButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloudStartMenuButton2.Click
        Try
            Dim conString As String = My.Settings.BravaZaConnectionString
            Dim conn As New SqlConnection(conString)
            conn.Open()

            Dim sqlSelect1 As String = "SELECT * FROM AccountRegister Where VDate=@VDate ORDER BY VoucherNo ASC"
            Dim Da1 As New SqlDataAdapter(sqlSelect1, conn)
            ' The picker's display text is sent as a string parameter, so SQL Server must convert
            ' that text to compare it with VDate.
            Da1.SelectCommand.Parameters.AddWithValue("@VDate", dtpDate.Text)
            Dim ds As New DataSet()
            Da1.Fill(ds, "AccountRegister")

            sqlSelect1 = "SELECT * FROM StoreInfo where StoreName= @StoreName"
            Dim Da2 As New SqlDataAdapter(sqlSelect1, conn)
            Da2.SelectCommand.Parameters.AddWithValue("@StoreName", frmQuickLaunch.lblCompanyName.Text)
            Da2.Fill(ds, "StoreInfo")

            Dim rptDoc As rptAccounts
            rptDoc = New rptAccounts()
            rptDoc.SetDataSource(ds)
            Me.CrystalReportViewer1.ReportSource = rptDoc ' the Name of the crystal report viewer object
            Me.CrystalReportViewer1.Show()
            Panel1.Visible = True

            conn.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub CloudStartMenuButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloudStartMenuButton5.Click
        Try
            Dim conString As String = My.Settings.BravaZaConnectionString
            Dim conn As New SqlConnection(conString)
            conn.Open()

            ' BETWEEN includes both ends, so a range from the 1st to the 5th returns rows dated on
            ' the 1st and on the 5th as well as the days between; if From is later than To, no
            ' rows come back.
            Dim sqlSelect4 As String = "SELECT * FROM AccountRegister Where VDate BETWEEN @FromDate AND @ToDate ORDER BY VoucherNo ASC"
            Dim Da1 As New SqlDataAdapter(sqlSelect4, conn)
            Da1.SelectCommand.Parameters.AddWithValue("@FromDate", dtpFromDate.Text)
            Da1.SelectCommand.Parameters.AddWithValue("@ToDate", dtpToDate.Text)
            Dim ds As New DataSet()
            Da1.Fill(ds, "AccountRegister")
            sqlSelect4 = "SELECT * FROM StoreInfo where StoreName= @StoreName"
            Dim Da2 As New SqlDataAdapter(sqlSelect4, conn)
            Da2.SelectCommand.Parameters.AddWithValue("@StoreName", frmQuickLaunch.lblCompanyName.Text)
            Da2.Fill(ds, "StoreInfo")

            Dim rptDoc As rptAccounts
            rptDoc = New rptAccounts()
            rptDoc.SetDataSource(ds)
            Me.CrystalReportViewer1.ReportSource = rptDoc
            Me.CrystalReportViewer1.Show()
            Panel1.Visible = True

            conn.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' AccountName search is laid out with rptAccounts1 rather than rptAccounts and has no ORDER
    ''' BY, so row order is left to the server.
    ''' </summary>
    Private Sub CloudStartMenuButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloudStartMenuButton3.Click
        Try
            Dim conString As String = My.Settings.BravaZaConnectionString
            Dim conn As New SqlConnection(conString)
            conn.Open()

            ' Appending '%' makes this a prefix match: typing "Ca" matches "Cash" and "Capital".
            ' Empty text becomes LIKE '%', which matches every row whose AccountName is not NULL.
            Dim sqlSelect4 As String = "SELECT * FROM AccountRegister Where AccountName LIKE @AccountName + '%'"
            Dim Da1 As New SqlDataAdapter(sqlSelect4, conn)
            Da1.SelectCommand.Parameters.AddWithValue("@AccountName", txtAccountName.Text)
            Dim ds As New DataSet()
            Da1.Fill(ds, "AccountRegister")
            sqlSelect4 = "SELECT * FROM StoreInfo where StoreName= @StoreName"
            Dim Da2 As New SqlDataAdapter(sqlSelect4, conn)
            Da2.SelectCommand.Parameters.AddWithValue("@StoreName", frmQuickLaunch.lblCompanyName.Text)
            Da2.Fill(ds, "StoreInfo")

            Dim rptDoc As rptAccounts1
            rptDoc = New rptAccounts1()
            rptDoc.SetDataSource(ds)
            Me.CrystalReportViewer1.ReportSource = rptDoc
            Me.CrystalReportViewer1.Show()
            Panel1.Visible = True

            conn.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub CloudStartMenuButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloudStartMenuButton4.Click
        Try
            Dim conString As String = My.Settings.BravaZaConnectionString
            Dim conn As New SqlConnection(conString)
            conn.Open()

            ' Same prefix rule as the AccountName search, applied to PaidTo, so typing "Jo"
            ' matches "John" and "Jones".
            Dim sqlSelect4 As String = "SELECT * FROM AccountRegister Where PaidTo LIKE @PaidTo + '%'"
            Dim Da1 As New SqlDataAdapter(sqlSelect4, conn)
            Da1.SelectCommand.Parameters.AddWithValue("@PaidTo", txtPaidTo.Text)
            Dim ds As New DataSet()
            Da1.Fill(ds, "AccountRegister")
            sqlSelect4 = "SELECT * FROM StoreInfo where StoreName= @StoreName"
            Dim Da2 As New SqlDataAdapter(sqlSelect4, conn)
            Da2.SelectCommand.Parameters.AddWithValue("@StoreName", frmQuickLaunch.lblCompanyName.Text)
            Da2.Fill(ds, "StoreInfo")

            Dim rptDoc As rptAccounts1
            rptDoc = New rptAccounts1()
            rptDoc.SetDataSource(ds)
            Me.CrystalReportViewer1.ReportSource = rptDoc
            Me.CrystalReportViewer1.Show()
            Panel1.Visible = True

            conn.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        ' Only a Yes answer closes the form; No leaves it open with its current report.
        If MsgBox("Are You Sure To Close " & Me.Text & " ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            Me.Close()
        End If
    End Sub

    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click
        ' Hiding the panel does not clear ReportSource; the next report button replaces the report
        ' and shows the panel again.
        Panel1.Visible = False
    End Sub
End Class
