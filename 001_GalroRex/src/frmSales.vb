' Lists sales records in a grid and lets the user add, edit, delete, search and print them against
' a SQL Server database. One shared connection is opened by the handlers that need it whenever it
' is closed, and is left open afterwards. The print handlers create their own connections instead.
' Clicking a grid row sets Flag, which delete and print-selected require before acting, and a
' successful delete clears it. Searches and Show All replace the grid's DataSource with a fresh
' table, while load and delete refill the designer dataset behind SalesBindingSource.
Imports System.Data
Imports System.Data.SqlClient
Public Class frmSales
    ''' <summary>
    ''' Shared by add, delete, Show All and the three search handlers; each opens it on demand and
    ''' none closes it, so later handlers reuse the already open connection.
    ''' </summary>
    Dim conn As New SqlClient.SqlConnection(My.Settings.BravaZaConnectionString)
    ''' <summary>
    ''' Scratch SQL text reused across handlers; each sets it just before building its command, so
    ''' no value carries over between calls.
    ''' </summary>
    Dim str As String
    ''' <summary>
    ''' Becomes True after a grid click and is checked by delete and print-selected so they act only
    ''' once a row was chosen; a delete resets it to False.
    ''' </summary>
    Dim Flag As Boolean

    ''' <summary>
    ''' Starts the grid with every sale from the designer dataset and hides Panel1, which holds the
    ''' report viewer until a print is requested.
    ''' </summary>
    Private Sub frmSales_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ShowSearchBoxes(Me)
        Me.SalesTableAdapter.Fill(Me.BravaZaDataSet.Sales)
        Panel1.Visible = False
    End Sub

    ''' <summary>
    ''' Works out the next sales number and opens frmSalesAdd with that number, today's date and the
    ''' full name from frmQuickLaunch already filled in.
    ''' </summary>
    Private Sub btnAddNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddNew.Click
        Try
            If conn.State = ConnectionState.Closed Then
                conn.Open()
            End If
            str = "select * from Sales"
            Dim da As New SqlDataAdapter(str, conn)
            Dim dt As New DataTable
            da.Fill(dt)
            ' With no sales yet, numbering starts at 10001 and the add form opens modally.
            If dt.Rows.Count = 0 Then
                frmSalesAdd.txtSalesNo.Text = "10001"
                frmSalesAdd.txtDate.Text = Format(Now, "yyyy/MM/dd")
                frmSalesAdd.txtSoldBy.Text = frmQuickLaunch.lblFullName.Text
                frmSalesAdd.txtCustomerNo.Select()
                frmSalesAdd.ShowDialog()
            Else
                ' Both branches below compute the next number the same way; the other branch first
                ' applies a limit on the row count.
                If SL.isRegistered = True Then
                    str = "select * from Sales ORDER BY SalesNo DESC"
                    Dim da1 As New SqlDataAdapter(str, conn)
                    Dim dt1 As New DataTable
                    da1.Fill(dt1)
                    ' Sorting descending puts the highest SalesNo in the first row, and its first
                    ' column plus one becomes the new number. For example, a top SalesNo of 10004
                    ' gives 10005. Show is non-modal, so this handler returns at once.
                    frmSalesAdd.txtSalesNo.Text = Val(dt1.Rows(0)(0) + 1)
                    frmSalesAdd.txtDate.Text = Format(Now, "yyyy/MM/dd")
                    frmSalesAdd.txtSoldBy.Text = frmQuickLaunch.lblFullName.Text
                    frmSalesAdd.txtCustomerNo.Select()
                    frmSalesAdd.Show()
                Else
                    str = "select * from Sales"
                    Dim da2 As New SqlDataAdapter(str, conn)
                    Dim dt2 As New DataTable
                    da2.Fill(dt2)
                    ' Five or more existing rows block the add: a message appears and frmActivate
                    ' opens modally instead. With four rows the add still goes ahead, numbered
                    ' from the highest SalesNo.
                    If dt2.Rows.Count >= 5 Then
                        MsgBox("You Cannot Add More Than 5 Sales in Trial Version", MsgBoxStyle.Critical)
                        frmActivate.ShowDialog()
                    Else
                        str = "select * from Sales ORDER BY SalesNo DESC"
                        Dim da1 As New SqlDataAdapter(str, conn)
                        Dim dt1 As New DataTable
                        da1.Fill(dt1)
                        frmSalesAdd.txtSalesNo.Text = Val(dt1.Rows(0)(0) + 1)
                        frmSalesAdd.txtDate.Text = Format(Now, "yyyy/MM/dd")
                        frmSalesAdd.txtSoldBy.Text = frmQuickLaunch.lblFullName.Text
                        frmSalesAdd.txtCustomerNo.Select()
                        frmSalesAdd.Show()
                    End If
                End If
            End If

        Catch ex As Exception
            ' Any database error is reported here, and neither frmSalesAdd nor frmActivate is
            ' opened.
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub dgrdItems_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgrdItems.CellContentClick

    End Sub

    ''' <summary>
    ''' Only records that a row was chosen; the row itself is read later from CurrentRow.
    ''' </summary>
    Private Sub dgrdItems_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgrdItems.Click
        Flag = True
    End Sub

    ''' <summary>
    ''' Copies the current row's cells by column position into frmSalesEdit: column 0 to txtSalesNo
    ''' through column 8 to txtTotalAmount. Reordering the grid's columns would put values into the
    ''' wrong boxes.
    ''' </summary>
    Private Sub dgrdItems_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgrdItems.DoubleClick
        Dim i As Integer
        i = dgrdItems.CurrentRow.Index

        frmSalesEdit.txtSalesNo.Text = dgrdItems.Item(0, i).Value
        frmSalesEdit.txtDate.Text = dgrdItems.Item(1, i).Value
        frmSalesEdit.txtCustomerNo.Text = dgrdItems.Item(2, i).Value
        frmSalesEdit.txtCustomerName.Text = dgrdItems.Item(3, i).Value
        frmSalesEdit.txtAddress.Text = dgrdItems.Item(4, i).Value
        frmSalesEdit.txtSoldBy.Text = dgrdItems.Item(5, i).Value
        frmSalesEdit.txtAmount.Text = dgrdItems.Item(6, i).Value
        frmSalesEdit.txtDiscount.Text = dgrdItems.Item(7, i).Value
        frmSalesEdit.txtTotalAmount.Text = dgrdItems.Item(8, i).Value
        frmSalesEdit.ShowDialog()
    End Sub

    Private Sub btnClose_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnClose.Click
        ' The form closes only on a Yes answer; No leaves it open unchanged.
        If MsgBox("Are You Sure To Close " + Me.Text + " ?", MsgBoxStyle.Question Or MsgBoxStyle.YesNo) = vbYes Then
            Me.Close()
        End If
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        Try
            Dim i As Integer
            ' CurrentRow is read before the Flag check; if the grid has no current row this
            ' throws, and the catch shows the error message.
            i = dgrdItems.CurrentRow.Index
            If Flag = True Then
                ' The prompt names the record by column 2's value, while both deletes below use
                ' column 0.
                If MsgBox("Are You Sure To Delete " & dgrdItems.Item(2, i).Value & " Record?." & Chr(13) & "You Will Not Be Able To Restore It Once The Record is Deleted." & Chr(13) & "It May Also Disturb Inventory Tracking..", MsgBoxStyle.YesNo Or MsgBoxStyle.Question, "Attention!!!") = vbYes Then
                    If conn.State = ConnectionState.Closed Then
                        conn.Open()
                    End If

                    str = "Delete from Sales where SalesNo=@SalesNo"
                    Dim sqc As New SqlCommand(str, conn)
                    sqc.Parameters.AddWithValue("@SalesNo", dgrdItems.Item(0, i).Value)
                    sqc.ExecuteNonQuery()

                    ' Line items are removed by matching SalesItemNo against the same column 0
                    ' value used for the Sales row, so both tables are keyed by the sales number.
                    str = "Delete from SalesItem where SalesItemNo=@SalesItemNo"
                    Dim sqc1 As New SqlCommand(str, conn)
                    sqc1.Parameters.AddWithValue("@SalesItemNo", dgrdItems.Item(0, i).Value)
                    sqc1.ExecuteNonQuery()

                    MsgBox("The Record has Been Deleted Successfully", MsgBoxStyle.Information)
                    ' This refills the designer dataset and rebinds the grid to it, in case a search
                    ' has swapped the grid's DataSource.
                    Me.SalesTableAdapter.Fill(Me.BravaZaDataSet.Sales)
                    dgrdItems.DataSource = SalesBindingSource
                    ' Clearing Flag requires another grid click before the next delete or
                    ' print-selected.
                    Flag = False
                Else
                    MsgBox("Delete Procedure Was Cancelled", MsgBoxStyle.Exclamation)
                End If
            Else
                MsgBox("Please Select A Record First", MsgBoxStyle.Critical, "No Record Selected")
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub txtItemNo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtItemNo.Click

    End Sub

    Private Sub txtItemNo_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtItemNo.KeyPress

    End Sub

    Private Sub txtSalesDate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSalesDate.Click

    End Sub

    Private Sub txtSalesDate_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtSalesDate.KeyPress

    End Sub

    ''' <summary>
    ''' Reloads every sale in ascending SalesNo into a new table and binds it directly, replacing
    ''' any search result without going through SalesBindingSource.
    ''' </summary>
    Private Sub btnShowAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnShowAll.Click
        Try
            If conn.State = ConnectionState.Closed Then
                conn.Open()
            End If
            Dim Adapter As New SqlDataAdapter("Select * from Sales ORDER BY SalesNo", conn)
            Dim DTable As New DataSet
            Adapter.Fill(DTable, "Sales")
            dgrdItems.DataSource = DTable.Tables(0)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Builds one dataset holding two tables, Sales and StoreInfo, named through Fill. It hands the
    ''' dataset to rptSalesInvoiceAll, shows the viewer panel and sends the report to the printer.
    ''' </summary>
    Private Sub PrintAllToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintAllToolStripMenuItem.Click
        Try
            Dim strcon As String = My.Settings.BravaZaConnectionString
            Dim cn As SqlClient.SqlConnection = New SqlClient.SqlConnection(strcon)
            cn.Open()
            Dim strsql As String = "SELECT * FROM Sales ORDER BY SalesNo ASC"
            Dim cmd As Data.SqlClient.SqlDataAdapter = New Data.SqlClient.SqlDataAdapter(strsql, cn)
            Dim ds As Data.DataSet = New Data.DataSet
            cmd.Fill(ds, "Sales")

            strsql = "SELECT * FROM StoreInfo where StoreName= @StoreName"
            Dim cmd2 As Data.SqlClient.SqlDataAdapter = New Data.SqlClient.SqlDataAdapter(strsql, cn)
            ' Store details are selected by the company name shown on frmQuickLaunch, so only
            ' StoreInfo rows with that exact name are loaded.
            cmd2.SelectCommand.Parameters.AddWithValue("@StoreName", frmQuickLaunch.lblCompanyName.Text)
            cmd2.Fill(ds, "StoreInfo")

            Dim rpt As New rptSalesInvoiceAll
            rpt.SetDataSource(ds)
            CrystalReportViewer1.ReportSource = rpt
            CrystalReportViewer1.Show()
            Panel1.Visible = True
            CrystalReportViewer1.PrintReport()
            cn.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Prints one invoice for the clicked row. Sales and SalesItem are filtered by the row's column
    ''' 0 value, and StoreInfo by company name. The Using block closes this connection even when
    ''' filling or printing throws.
    ''' </summary>
    Private Sub PrintSelectedToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintSelectedToolStripMenuItem.Click
        Try
            If Flag = True Then
                Dim i As Integer
                i = dgrdItems.CurrentRow.Index
                Dim strconn As String = My.Settings.BravaZaConnectionString
                Using cn As New SqlClient.SqlConnection(strconn)
                    cn.Open()
                    Dim strSql As String = "SELECT * FROM Sales where SalesNo=@SalesNo"
                    Dim cmd As New Data.SqlClient.SqlDataAdapter(strSql, cn)
                    cmd.SelectCommand.Parameters.AddWithValue("@SalesNo", dgrdItems.Item(0, i).Value)
                    Dim ds As Data.DataSet = New Data.DataSet
                    cmd.Fill(ds, "Sales")

                    strSql = "SELECT * FROM StoreInfo where StoreName= @StoreName"
                    Dim cmd2 As Data.SqlClient.SqlDataAdapter = New Data.SqlClient.SqlDataAdapter(strSql, cn)
                    cmd2.SelectCommand.Parameters.AddWithValue("@StoreName", frmQuickLaunch.lblCompanyName.Text)
                    cmd2.Fill(ds, "StoreInfo")

                    ' Line items are found by SalesItemNo equal to the sales number, the same key
                    ' the delete uses.
                    strSql = "SELECT * FROM SalesItem where SalesItemNo= @SalesItemNo"
                    Dim cmd1 As New Data.SqlClient.SqlDataAdapter(strSql, cn)
                    cmd1.SelectCommand.Parameters.AddWithValue("@SalesItemNo", dgrdItems.Item(0, i).Value)
                    cmd1.Fill(ds, "SalesItem")

                    Dim rpt As New rptSalesInvoice
                    rpt.SetDataSource(ds)
                    CrystalReportViewer1.ReportSource = rpt
                    CrystalReportViewer1.Show()
                    Panel1.Visible = True
                    CrystalReportViewer1.PrintReport()
                End Using
            Else
                MsgBox("No Records Selected!", MsgBoxStyle.Critical, "Error!")
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Re-queries on every keystroke and treats the text as a prefix. Typing 100 lists sales
    ''' numbers starting with 100, such as 10012. Clearing the box leaves a lone % pattern that
    ''' matches every row whose SalesNo is not null.
    ''' </summary>
    Private Sub txtItemNo_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtItemNo.TextChanged
        Try
            If conn.State = ConnectionState.Closed Then
                conn.Open()
            End If
            Dim Adapter As New SqlDataAdapter("Select * from Sales where SalesNo LIKE @Search + '%'", conn)
            Adapter.SelectCommand.Parameters.AddWithValue("@Search", txtItemNo.Text)
            Dim DTable As New DataSet
            Adapter.Fill(DTable, "Sales")
            dgrdItems.DataSource = DTable.Tables(0)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same prefix search applied to SalesDate, matching on the start of the stored date text.
    ''' </summary>
    Private Sub txtSalesDate_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSalesDate.TextChanged
        Try
            If conn.State = ConnectionState.Closed Then
                conn.Open()
            End If
            Dim Adapter As New SqlDataAdapter("Select * from Sales where SalesDate LIKE @Search + '%'", conn)
            Adapter.SelectCommand.Parameters.AddWithValue("@Search", txtSalesDate.Text)
            Dim DTable As New DataSet
            Adapter.Fill(DTable, "Sales")
            dgrdItems.DataSource = DTable.Tables(0)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub ToolStripTextBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripTextBox1.Click

    End Sub

    ''' <summary>
    ''' Prefix search on CustomerName driven by the toolbar text box; an empty box again matches
    ''' every row with a customer name.
    ''' </summary>
    Private Sub ToolStripTextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripTextBox1.TextChanged
        Try
            If conn.State = ConnectionState.Closed Then
                conn.Open()
            End If
            Dim Adapter As New SqlDataAdapter("Select * from Sales where CustomerName LIKE @Search + '%'", conn)
            Adapter.SelectCommand.Parameters.AddWithValue("@Search", ToolStripTextBox1.Text)
            Dim DTable As New DataSet
            Adapter.Fill(DTable, "Sales")
            dgrdItems.DataSource = DTable.Tables(0)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Hides the report panel so the grid is visible again after printing.
    ''' </summary>
    Private Sub ToolStripButton3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click
        Panel1.Visible = False
    End Sub
End Class
