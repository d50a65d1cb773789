' Lets the user browse, search, delete and print vendor payment records from the VendorPayment
' table, and hands new or chosen rows to separate add and edit dialogs. A single connection field
' is opened on demand by the add, search, show-all and delete handlers and left open, while the
' print handlers open and close their own. The grid's data source switches between the designer
' binding source and plain tables filled by the search and show-all queries. Clicking the grid
' sets Flag, which delete and print-selected require before they act, and only a successful delete
' clears it again.
Imports System.Data.SqlClient

Public Class frmVendorPayment
    ''' <summary>
    ''' Shared by add, search, show-all and delete; each checks State and opens it only when closed,
    ''' and nothing in this form closes it.
    ''' </summary>
    Dim conn As New SqlClient.SqlConnection(My.Settings.BravaZaConnectionString)
    ''' <summary>
    ''' Scratch SQL text reused by the add and delete handlers.
    ''' </summary>
    Dim str As String
    ''' <summary>
    ''' Set by a grid click and cleared after a delete; it guards delete and print-selected so they
    ''' act only after the user has clicked the grid.
    ''' </summary>
    Dim Flag As Boolean
    Private Sub frmVendorPayment_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ShowSearchBoxes(Me)
        ' Loads the full table into the typed dataset behind the grid's designer binding, and
        ' hides the report panel until a print handler shows it.
        Me.VendorPaymentTableAdapter.Fill(Me.BravaZaDataSet.VendorPayment)
        Panel1.Visible = False

    End Sub

    Private Sub btnAddNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddNew.Click
        Try
            If conn.State = ConnectionState.Closed Then conn.Open()
            str = "select * from VendorPayment"
            Dim ad As New SqlDataAdapter(str, conn)
            Dim dt As New DataTable
            ad.Fill(dt)
            ' With no rows the first id is fixed at 10001; otherwise the next id is derived from
            ' the current highest one.
            If dt.Rows.Count = 0 Then
                frmVendorsPaymentAdd.txtPaymentId.Text = "10001"
                ' The period is the current month written as the full month name, a slash and a
                ' two-digit year.
                frmVendorsPaymentAdd.txtPeriod.Text = Format(Now(), "MMMM/yy")


                frmVendorsPaymentAdd.ShowDialog()
            Else
                ' Reads the table again sorted descending so that row 0 holds the largest
                ' PaymentId.
                str = "select * from VendorPayment ORDER BY PaymentId DESC"
                Dim ad1 As New SqlDataAdapter(str, conn)
                Dim dt1 As New DataTable
                ad1.Fill(dt1)

                ' Takes the first column of that top row and adds one, so a top PaymentId of 10007
                ' gives 10008. The add dialog only shows this value, and saving is left to that
                ' form.
                frmVendorsPaymentAdd.txtPaymentId.Text = Val(dt1.Rows(0)(0) + 1)
                frmVendorsPaymentAdd.txtPeriod.Text = Format(Now(), "MMMM/yy")


                frmVendorsPaymentAdd.ShowDialog()
            End If

        Catch ex As Exception
            ' Any failure in the queries or in the dialog ends up here as a message box.
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try

    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        ' The confirmation text joins the full name shown on frmQuickLaunch with this form's
        ' caption.
        If MsgBox("" & frmQuickLaunch.lblFullName.Text & ", Are You Sure To Close " & Text & " ?", vbYesNo + vbQuestion) = vbYes Then
            Me.Close()
        End If
    End Sub

    Private Sub dgrdVendors_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgrdVendors.CellContentClick

    End Sub

    Private Sub dgrdVendors_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgrdVendors.Click
        ' Any click on the grid counts as a selection, including one on a header or on empty
        ' space.
        Flag = True
    End Sub

    Private Sub dgrdVendors_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgrdVendors.DoubleClick
        Try
            Dim selected As Integer
            ' CurrentRow is Nothing when the grid has no rows, so this raises and the handler
            ' drops into the catch.
            selected = dgrdVendors.CurrentRow.Index
            ' Columns are copied by position from 0 to 11, so the edit form depends on the grid
            ' keeping this order: id, date, period, vendor number, vendor name, address, amount to
            ' pay, amount paid, balance, payment mode, cheque number and description.
            frmVendorsPaymentEdit.txtPaymentId.Text = dgrdVendors.Item(0, selected).Value
            frmVendorsPaymentEdit.dtpDate.Text = dgrdVendors.Item(1, selected).Value
            frmVendorsPaymentEdit.txtPeriod.Text = dgrdVendors.Item(2, selected).Value
            frmVendorsPaymentEdit.txtVendorNo.Text = dgrdVendors.Item(3, selected).Value
            frmVendorsPaymentEdit.txtVendorName.Text = dgrdVendors.Item(4, selected).Value
            frmVendorsPaymentEdit.txtAddress.Text = dgrdVendors.Item(5, selected).Value
            frmVendorsPaymentEdit.txtAmountToPay.Text = dgrdVendors.Item(6, selected).Value
            frmVendorsPaymentEdit.txtAmountPaid.Text = dgrdVendors.Item(7, selected).Value
            frmVendorsPaymentEdit.txtBalanceAmount.Text = dgrdVendors.Item(8, selected).Value
            frmVendorsPaymentEdit.cmbPaymentMode.Text = dgrdVendors.Item(9, selected).Value
            frmVendorsPaymentEdit.txtChequeNo.Text = dgrdVendors.Item(10, selected).Value
            frmVendorsPaymentEdit.txtDescription.Text = dgrdVendors.Item(11, selected).Value


            ' The dialog is modal, so this handler waits for it to close, and it does not refresh
            ' the grid afterwards.
            frmVendorsPaymentEdit.ShowDialog()

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub txtVendorNo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtVendorNo.Click

    End Sub

    Private Sub txtVendorNo_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtVendorNo.TextChanged
        Try
            If conn.State = ConnectionState.Closed Then conn.Open()
            ' A prefix match: the typed text plus a trailing wildcard, passed as a parameter. An
            ' empty box matches every row whose VendorNo is not null.
            Dim adp As New SqlClient.SqlDataAdapter("Select * from VendorPayment where VendorNo LIKE @VendorNo + '%'", conn)
            adp.SelectCommand.Parameters.AddWithValue("@VendorNo", txtVendorNo.Text)
            Dim ds As New DataSet
            adp.Fill(ds, "VendorPayment")
            ' Replaces the grid source with the new table, which detaches the grid from the
            ' binding source set at design time.
            dgrdVendors.DataSource = ds.Tables(0)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub txtVendorName_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtVendorName.Click

    End Sub

    Private Sub txtVendorName_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtVendorName.TextChanged
        Try
            If conn.State = ConnectionState.Closed Then conn.Open()
            ' The same prefix search as the vendor number box, applied to VendorName.
            Dim adp As New SqlClient.SqlDataAdapter("Select * from VendorPayment where VendorName LIKE @VendorName + '%'", conn)
            adp.SelectCommand.Parameters.AddWithValue("@VendorName", txtVendorName.Text)
            Dim ds As New DataSet
            adp.Fill(ds, "VendorPayment")
            dgrdVendors.DataSource = ds.Tables(0)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub txtCity_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    Private Sub btnShowAll_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnShowAll.Click
        Try
            If conn.State = ConnectionState.Closed Then conn.Open()
            ' Reloads every row in ascending id order into a fresh table, which drops any search
            ' filter.
            Dim adp As New SqlDataAdapter("Select * from VendorPayment ORDER BY PaymentId ASC", conn)
            Dim ds As New DataSet
            adp.Fill(ds, "VendorPayment")
            dgrdVendors.DataSource = ds.Tables(0)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click

        Try
            Dim selected As Integer
            ' Read before the Flag check, so an empty grid fails here and goes to the catch.
            selected = dgrdVendors.CurrentRow.Index
            If Flag = True Then
                If MsgBox("Are You Sure To Delete Selected Record ?", vbQuestion + vbYesNo) = vbYes Then
                    If conn.State = ConnectionState.Closed Then conn.Open()

                    str = "Delete From VendorPayment Where PaymentId=(@PaymentId)"


                    Dim cmd As New SqlCommand(str, conn)
                    ' Deletes by the id in column 0 of the current row.
                    cmd.Parameters.AddWithValue("@PaymentId", dgrdVendors.Item(0, selected).Value)
                    cmd.ExecuteNonQuery()

                    MsgBox("Record Deleted Successfully", vbInformation)

                    ' Refills the typed dataset and rebinds the grid to its binding source,
                    ' undoing any search or show-all table that was bound earlier.
                    Me.VendorPaymentTableAdapter.Fill(Me.BravaZaDataSet.VendorPayment)
                    dgrdVendors.DataSource = VendorPaymentBindingSource
                    Flag = False
                Else
                    MsgBox("Delete Process Cancelled By User", MsgBoxStyle.Exclamation)

                End If
            Else
                MsgBox("Please Select Record First", MsgBoxStyle.Critical)
            End If


        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub PrintAllToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PrintAllToolStripMenuItem.Click


        Try

            Dim strconnection As String = My.Settings.BravaZaConnectionString
            ' Uses its own connection, opened and closed inside this handler, separate from the
            ' shared field.
            Dim connec As New SqlClient.SqlConnection(strconnection)
            connec.Open()

            Dim sqlstring As String = "SELECT * FROM VendorPayment ORDER BY PaymentId ASC"

            Dim myDataAdapter As SqlClient.SqlDataAdapter = New SqlClient.SqlDataAdapter(sqlstring, connec)
            Dim mydataset As DataSet = New DataSet
            myDataAdapter.Fill(mydataset, "VendorPayment")

            ' Store details come from the StoreInfo row whose name equals the company name label
            ' on frmQuickLaunch, and both tables are loaded into one dataset under the names
            ' VendorPayment and StoreInfo.
            sqlstring = "SELECT * FROM StoreInfo where StoreName= @StoreName"
            Dim StoreDataAdapter As SqlClient.SqlDataAdapter = New SqlClient.SqlDataAdapter(sqlstring, connec)
            StoreDataAdapter.SelectCommand.Parameters.AddWithValue("@StoreName", frmQuickLaunch.lblCompanyName.Text)
            StoreDataAdapter.Fill(mydataset, "StoreInfo")


            ' The report is bound to the whole dataset, so it gets both tables at once.
            Dim report As New rptVendorPaymentAll
            report.SetDataSource(mydataset)

            CrystalReportViewer1.ReportSource = report
            CrystalReportViewer1.Show()

            ' Panel1 holds the viewer and stays visible until ToolStripButton3 hides it.
            Me.Panel1.Visible = True
            connec.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub ToolStripButton3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click
        ' Hides the report panel and returns the view to the grid.
        Panel1.Visible = False

    End Sub

    Private Sub PrintSelectedToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PrintSelectedToolStripMenuItem.Click


        Try
            ' Like delete, this needs an earlier click on the grid.
            If Flag = True Then

                Dim strconnection As String = My.Settings.BravaZaConnectionString
                Dim connec As New SqlClient.SqlConnection(strconnection)
                connec.Open()
                Dim selected As Integer
                selected = dgrdVendors.CurrentRow.Index

                ' Uses the same report as print-all, but VendorPayment here holds only the row
                ' whose id matches column 0 of the current grid row.
                Dim sqlstring As String = "SELECT * FROM VendorPayment Where PaymentId=@PaymentId"

                Dim myDataAdapter As SqlClient.SqlDataAdapter = New SqlClient.SqlDataAdapter(sqlstring, connec)
                myDataAdapter.SelectCommand.Parameters.AddWithValue("@PaymentId", dgrdVendors.Item(0, selected).Value)
                Dim mydataset As DataSet = New DataSet
                myDataAdapter.Fill(mydataset, "VendorPayment")

                sqlstring = "SELECT * FROM StoreInfo where StoreName= @StoreName"
                Dim StoreDataAdapter As SqlClient.SqlDataAdapter = New SqlClient.SqlDataAdapter(sqlstring, connec)
                StoreDataAdapter.SelectCommand.Parameters.AddWithValue("@StoreName", frmQuickLaunch.lblCompanyName.Text)
                StoreDataAdapter.Fill(mydataset, "StoreInfo")


                Dim report As New rptVendorPaymentAll
                report.SetDataSource(mydataset)

                CrystalReportViewer1.ReportSource = report
                CrystalReportViewer1.Show()


                Me.Panel1.Visible = True
                connec.Close()
            Else
                MsgBox("Please Select Record First!!", MsgBoxStyle.Critical)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
