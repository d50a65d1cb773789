' Account register screen: it lists the AccountRegister table in a grid, filters it by month,
' account number or account name, and deletes or prints the selected voucher. It also opens the
' income and expense entry forms with the next receipt number filled in. A single form-level
' SqlConnection is opened the first time a handler needs it and is left open for later handlers,
' while the print handlers open and dispose their own connection. Flag links grid selection to the
' delete and print-selected actions: a grid click sets it, and those actions refuse to run until
' it is set.
Imports System.Data.SqlClient
Public Class frmAccounts
    ''' <summary>
    ''' Shared by every handler except the print ones; each checks State and opens it only when
    ''' Closed, so it stays open after first use.
    ''' </summary>
    Dim conn As New SqlClient.SqlConnection(My.Settings.BravaZaConnectionString)
    Dim str As String
    ''' <summary>
    ''' Set by a grid click and cleared only after a successful delete, so a cancelled delete or a
    ''' print leaves the row counted as selected.
    ''' </summary>
    Dim Flag As Boolean

    Private Sub frmAccounts_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ShowSearchBoxes(Me)
        ' Binds the grid through the designer's typed dataset; the search handlers later replace
        ' the grid's DataSource with plain DataTables.
        Me.AccountRegisterTableAdapter.Fill(Me.BravaZaDataSet.AccountRegister)
        ' Panel1 holds the report viewer and stays hidden until a print command fills it.
        Panel1.Visible = False
    End Sub

    Private Sub btnExpenses_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExpenses.Click
        Try
            If conn.State = ConnectionState.Closed Then conn.Open()

            str = "Select * from AccountRegister"
            Dim cmd As New SqlDataAdapter(str, conn)
            Dim ds As New DataTable
            cmd.Fill(ds)
            ' An empty register starts numbering at 100001.
            If ds.Rows.Count = 0 Then
                frmAccountsExpenses.txtReceiptNo.Text = "100001"
                frmAccountsExpenses.txtDate.Text = Format(Now, "yyyy/MM/dd")
                frmAccountsExpenses.txtMonth.Text = Format(Now, "MMMM")
                frmAccountsExpenses.ShowDialog()

            Else
                ' When SL.isRegistered is not True, the expense form opens only while the register
                ' holds fewer than two rows; otherwise frmActivate is shown instead.
                If (SL.isRegistered = True) Then
                    str = "Select * from AccountRegister ORDER BY VoucherNo DESC"
                    Dim app As New SqlDataAdapter(str, conn)
                    Dim dt As New DataTable
                    app.Fill(dt)
                    'get max sno
                    frmAccountsExpenses.txtReceiptNo.Text = Val(dt.Rows(0).Item(0) + 1)
                    frmAccountsExpenses.txtDate.Text = Format(Now, "yyyy/MM/dd")
                    frmAccountsExpenses.txtMonth.Text = Format(Now, "MMMM")
                    frmAccountsExpenses.ShowDialog()
                Else
                    str = "Select * from AccountRegister"
                    Dim cmd3 As New SqlDataAdapter(str, conn)
                    Dim ds3 As New DataTable
                    cmd3.Fill(ds3)
                    ' Every row is counted here, income as well as expense, because the query has
                    ' no filter.
                    If (ds3.Rows.Count >= 2) Then
                        frmActivate.ShowDialog()
                    Else
                        str = "Select * from AccountRegister ORDER BY VoucherNo DESC"
                        Dim app As New SqlDataAdapter(str, conn)
                        Dim dt As New DataTable
                        app.Fill(dt)
                        'get max sno
                        frmAccountsExpenses.txtReceiptNo.Text = Val(dt.Rows(0).Item(0) + 1)
                        frmAccountsExpenses.txtDate.Text = Format(Now, "MM/dd/yyyy")
                        frmAccountsExpenses.txtMonth.Text = Format(Now, "MMMM")
                        frmAccountsExpenses.ShowDialog()
                    End If
                End If

            End If

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        If (MsgBox("Are You Sure To Close This Interface ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes) Then
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Works like the expense button but without the registration check, so income entries are
    ''' never limited by SL.isRegistered.
    ''' </summary>
    Private Sub btnIncome_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnIncome.Click
        Try
            If conn.State = ConnectionState.Closed Then conn.Open()

            str = "Select * from AccountRegister"
            Dim cmd As New SqlDataAdapter(str, conn)
            Dim ds As New DataTable
            cmd.Fill(ds)
            If ds.Rows.Count = 0 Then
                frmAccountsIncome.txtReceiptNo.Text = "100001"
                frmAccountsIncome.txtDate.Text = Format(Now, "yyyy/MM/dd")
                frmAccountsIncome.txtMonth.Text = Format(Now, "MMMM")
                frmAccountsIncome.ShowDialog()

            Else
                str = "Select * from AccountRegister ORDER BY VoucherNo DESC"
                Dim app As New SqlDataAdapter(str, conn)
                Dim dt As New DataTable
                app.Fill(dt)
                'get max sno
                frmAccountsIncome.txtReceiptNo.Text = Val(dt.Rows(0).Item(0) + 1)
                frmAccountsIncome.txtDate.Text = Format(Now, "yyyy/MM/dd")
                frmAccountsIncome.txtMonth.Text = Format(Now, "MMMM")
                frmAccountsIncome.ShowDialog()
            End If

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub dgrdAccountRegister_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgrdAccountRegister.CellContentClick

    End Sub

    ''' <summary>
    ''' A plain click marks a row as chosen; delete and print-selected read the current row only
    ''' when this flag is set.
    ''' </summary>
    Private Sub dgrdAccountRegister_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgrdAccountRegister.Click
        Flag = True
    End Sub

    Private Sub dgrdAccountRegister_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgrdAccountRegister.DoubleClick
        Try
            Dim Ind As Integer
            ' Throws if the grid has no current row; the empty Catch below then makes the
            ' double-click do nothing.
            Ind = dgrdAccountRegister.CurrentRow.Index
            ' Cells are copied by position 0 to 10, so this mapping depends on the grid's column
            ' order matching the detail form's fields.
            frmAccountsDetails.txtReceiptNo.Text = dgrdAccountRegister.Item(0, Ind).Value
            frmAccountsDetails.txtDate.Text = (dgrdAccountRegister.Item(1, Ind).Value)
            frmAccountsDetails.txtMonth.Text = (dgrdAccountRegister.Item(2, Ind).Value)
            frmAccountsDetails.txtAccountNo.Text = dgrdAccountRegister.Item(3, Ind).Value
            frmAccountsDetails.txtAccountName.Text = dgrdAccountRegister.Item(4, Ind).Value
            frmAccountsDetails.cmbPaymentMode.Text = dgrdAccountRegister.Item(5, Ind).Value
            frmAccountsDetails.txtPaidTo.Text = dgrdAccountRegister.Item(6, Ind).Value
            frmAccountsDetails.txtChequeNo.Text = dgrdAccountRegister.Item(7, Ind).Value
            frmAccountsDetails.txtIncome.Text = dgrdAccountRegister.Item(8, Ind).Value
            frmAccountsDetails.txtAmount.Text = dgrdAccountRegister.Item(9, Ind).Value
            frmAccountsDetails.txtDescription.Text = dgrdAccountRegister.Item(10, Ind).Value
            frmAccountsDetails.ShowDialog()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub txtMonth_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtMonth.Click

    End Sub

    Private Sub txtMonth_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtMonth.TextChanged
        Try
            If conn.State = ConnectionState.Closed Then conn.Open()
            ' Prefix match on Period; an empty box becomes LIKE '%', which returns every row with
            ' a non-null Period.
            Dim cmd As New SqlDataAdapter("Select * from AccountRegister where Period LIKE @Period + '%'", conn)
            cmd.SelectCommand.Parameters.AddWithValue("@Period", txtMonth.Text)
            Dim ds As New DataSet
            cmd.Fill(ds, "AccountRegister")
            ' Rebinding to a fresh table detaches the grid from AccountRegisterBindingSource until
            ' a delete rebinds it; query errors are swallowed and leave the grid as it was.
            dgrdAccountRegister.DataSource = ds.Tables(0)

        Catch ex As Exception

        End Try
    End Sub

    Private Sub txtAccountNo_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAccountNo.Click

    End Sub

    Private Sub txtAccountNo_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAccountNo.TextChanged
        Try
            If conn.State = ConnectionState.Closed Then conn.Open()
            ' Same prefix search as the month box, applied to AccountNo.
            Dim cmd As New SqlDataAdapter("Select * from AccountRegister where AccountNo LIKE @AccountNo + '%'", conn)
            cmd.SelectCommand.Parameters.AddWithValue("@AccountNo", txtAccountNo.Text)
            Dim ds As New DataSet
            cmd.Fill(ds, "AccountRegister")
            dgrdAccountRegister.DataSource = ds.Tables(0)

        Catch ex As Exception

        End Try
    End Sub

    Private Sub txtAccountName_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAccountName.Click

    End Sub

    Private Sub txtAccountName_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAccountName.TextChanged
        Try
            If conn.State = ConnectionState.Closed Then conn.Open()
            ' Same prefix search applied to AccountName.
            Dim cmd As New SqlDataAdapter("Select * from AccountRegister where AccountName LIKE @AccountName + '%'", conn)
            cmd.SelectCommand.Parameters.AddWithValue("@AccountName", txtAccountName.Text)
            Dim ds As New DataSet
            cmd.Fill(ds, "AccountRegister")
            dgrdAccountRegister.DataSource = ds.Tables(0)

        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnShowAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnShowAll.Click
        Try
            If conn.State = ConnectionState.Closed Then conn.Open()
            ' Reloads the whole table into a new DataTable rather than refilling the typed
            ' dataset.
            Dim cmd As New SqlDataAdapter("Select * from AccountRegister", conn)
            Dim ds As New DataSet
            cmd.Fill(ds, "AccountRegister")
            dgrdAccountRegister.DataSource = ds.Tables(0)

        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        Try
            Dim Ind As Integer
            ' Read before the Flag test, so with no current row the exception message is shown
            ' instead of the selection prompt.
            Ind = dgrdAccountRegister.CurrentRow.Index
            If conn.State = ConnectionState.Closed Then conn.Open()

            If Flag = True Then
                If (MsgBox("Are You Sure To Delete Record ?", MsgBoxStyle.YesNo + MsgBoxStyle.Question) = MsgBoxResult.Yes) Then
                    str = "Delete From AccountRegister Where VoucherNo=@VoucherNo"
                    Dim cmd As New SqlCommand(str, conn)
                    ' The voucher number in column 0 identifies the row to delete.
                    cmd.Parameters.AddWithValue("@VoucherNo", dgrdAccountRegister.Item(0, Ind).Value)
                    cmd.ExecuteNonQuery()
                    MsgBox("Record Deleted Successfully!", MsgBoxStyle.Information)
                    ' Refills the typed dataset and rebinds the grid to its binding source,
                    ' undoing any search filter that was active.
                    Me.AccountRegisterTableAdapter.Fill(Me.BravaZaDataSet.AccountRegister)
                    dgrdAccountRegister.DataSource = AccountRegisterBindingSource
                    Flag = False
                Else
                    MsgBox("Delete Process Cancelled By User!", MsgBoxStyle.Exclamation)
                End If
            Else
                MsgBox("Please Select Record First!", MsgBoxStyle.Critical)
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub PrintAllToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintAllToolStripMenuItem.Click
        Try

            Dim connect As String = My.Settings.BravaZaConnectionString
            ' A separate connection scoped to this Using block, so the report load does not depend
            ' on the shared connection's state.
            Using cn As New System.Data.SqlClient.SqlConnection(connect)
                cn.Open()

                Dim str1 As String
                str1 = "SELECT * FROM AccountRegister ORDER BY VoucherNo ASC"
                Dim cmd1 As New System.Data.SqlClient.SqlDataAdapter(str1, cn)
                Dim ds3 As New System.Data.DataSet
                cmd1.Fill(ds3, "AccountRegister")

                ' Both tables go into one DataSet under the names AccountRegister and StoreInfo,
                ' which the report reads from.
                str1 = "SELECT * FROM StoreInfo where StoreName= @StoreName"
                Dim cmd2 As New System.Data.SqlClient.SqlDataAdapter(str1, cn)
                ' The store row is matched on the company name currently shown on frmQuickLaunch;
                ' if no store has that name, StoreInfo is empty.
                cmd2.SelectCommand.Parameters.AddWithValue("@StoreName", frmQuickLaunch.lblCompanyName.Text)
                cmd2.Fill(ds3, "StoreInfo")

                ' rptAccounts receives every voucher in ascending VoucherNo order; the
                ' selected-record print uses rptAccounts1 instead.
                Dim r As New rptAccounts()
                r.SetDataSource(ds3)
                CrystalReportViewer1.ReportSource = r
                CrystalReportViewer1.Show()
                Panel1.Visible = True

            End Using

        Catch ex As Exception


            MsgBox(ex.Message)

        End Try
    End Sub

    Private Sub PrintSelectedToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintSelectedToolStripMenuItem.Click
        Try
            ' Requires a prior grid click; Flag is not cleared afterwards, so repeated prints
            ' reuse the current row without another click.
            If Flag = True Then

                Dim connect As String = My.Settings.BravaZaConnectionString
                Using cn As New System.Data.SqlClient.SqlConnection(connect)
                    cn.Open()
                    Dim Ind As Integer
                    Ind = dgrdAccountRegister.CurrentRow.Index
                    Dim str1 As String
                    str1 = "SELECT * FROM AccountRegister Where VoucherNo=@VoucherNo"
                    Dim cmd1 As New System.Data.SqlClient.SqlDataAdapter(str1, cn)
                    ' The voucher number is taken from grid column 0 of the current row, matching
                    ' the delete handler.
                    cmd1.SelectCommand.Parameters.AddWithValue("@VoucherNo", dgrdAccountRegister.Item(0, Ind).Value)
                    Dim ds3 As New System.Data.DataSet
                    cmd1.Fill(ds3, "AccountRegister")

                    str1 = "SELECT * FROM StoreInfo where StoreName= @StoreName"
                    Dim cmd2 As New System.Data.SqlClient.SqlDataAdapter(str1, cn)
                    cmd2.SelectCommand.Parameters.AddWithValue("@StoreName", frmQuickLaunch.lblCompanyName.Text)
                    cmd2.Fill(ds3, "StoreInfo")

                    Dim r As New rptAccounts1()
                    r.SetDataSource(ds3)
                    CrystalReportViewer1.ReportSource = r
                    CrystalReportViewer1.Show()
                    Panel1.Visible = True
                End Using
            Else
                MsgBox("Please Select Record First", MsgBoxStyle.Critical)
            End If


        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click
        ' Hides the report panel; the viewer keeps its last report until the next print replaces
        ' it.
        Panel1.Visible = False
    End Sub
End Class
