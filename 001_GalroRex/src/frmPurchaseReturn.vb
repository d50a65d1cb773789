' Lists purchase returns in a grid and lets the user search, add, edit, delete and print them. One
' form-level connection is opened on demand by the search, add and delete handlers and is left
' open, while each print handler opens and closes its own. Clicking the grid sets Flag, and delete
' and print-selected both require it before acting on the current row; a completed delete clears
' it. Adding works out the next return number and passes it to frmPurchaseReturnAdd, and
' double-clicking passes the row to frmPurchaseReturnEdit. Reports appear in CrystalReportViewer1
' inside Panel1, which stays hidden until a print and is hidden again by ToolStripButton3.
Imports System.Data.SqlClient
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared

Public Class frmPurchaseReturn
    ''' <summary>
    ''' Used by the search, add and delete handlers; each opens it only when it is closed, and none
    ''' of them closes it.
    ''' </summary>
    Dim conn As New SqlConnection(My.Settings.BravaZaConnectionString)
    Dim str As String
    ''' <summary>
    ''' Becomes True once the grid has been clicked. Delete and print-selected refuse to run while
    ''' it is False, and only a completed delete resets it.
    ''' </summary>
    Dim Flag As Boolean

    Private Sub frmPurchaseReturn_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ShowSearchBoxes(Me)
        ' Loads all PurchaseReturn rows into the typed dataset; Panel1, which holds the report
        ' viewer, starts hidden.
        Me.PurchaseReturnTableAdapter.Fill(Me.BravaZaDataSet.PurchaseReturn)
        Panel1.Visible = False
    End Sub

    Private Sub btnAddNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddNew.Click
        Try
            If conn.State = ConnectionState.Closed Then conn.Open()
            str = "select * from PurchaseReturn"
            Dim da As New SqlDataAdapter(str, conn)
            Dim dt As New DataTable
            ' The whole table is read only to learn whether any return exists yet.
            da.Fill(dt)
            ' ''THIS IS FIRST RECORD, LICENSE NOT REQUIRED
            If dt.Rows.Count = 0 Then
                ' Numbering starts at 10001, and the date is today's in yyyy/MM/dd form.
                frmPurchaseReturnAdd.txtSalesNo.Text = "10001"
                frmPurchaseReturnAdd.txtDate.Text = Format(Now, "yyyy/MM/dd")
                frmPurchaseReturnAdd.txtVendorNo.Select()
                frmPurchaseReturnAdd.ShowDialog()
            Else
                If SL.isRegistered() = True Then
                    str = "select * from PurchaseReturn ORDER BY PurchaseReturnNo DESC"
                    Dim da2 As New SqlDataAdapter(str, conn)
                    Dim dt2 As New DataTable
                    da2.Fill(dt2)
                    ' The new number is the first column of the row with the largest
                    ' PurchaseReturnNo, plus one; for example, 10007 gives 10008.
                    frmPurchaseReturnAdd.txtSalesNo.Text = Val(dt2.Rows(0)(0) + 1)
                    frmPurchaseReturnAdd.txtDate.Text = Format(Now, "yyyy/MM/dd")
                    frmPurchaseReturnAdd.txtVendorNo.Select()
                    frmPurchaseReturnAdd.ShowDialog()
                Else
                    str = "select * from PurchaseReturn"
                    Dim da3 As New SqlDataAdapter(str, conn)
                    Dim dt3 As New DataTable
                    da3.Fill(dt3)
                    ' The row count caps additions here. With 5 or more rows the add form never
                    ' opens and frmActivate is shown instead; with 1 to 4 rows the number is
                    ' worked out as in the branch above.
                    If dt3.Rows.Count >= 5 Then
                        MsgBox("You Cannot Add More Than 5 Purchase in Trial Version", MsgBoxStyle.Critical)
                        frmActivate.ShowDialog()
                    Else
                        str = "select * from PurchaseReturn ORDER BY PurchaseReturnNo DESC"
                        Dim da2 As New SqlDataAdapter(str, conn)
                        Dim dt2 As New DataTable
                        da2.Fill(dt2)
                        frmPurchaseReturnAdd.txtSalesNo.Text = Val(dt2.Rows(0)(0) + 1)
                        frmPurchaseReturnAdd.txtDate.Text = Format(Now, "yyyy/MM/dd")
                        frmPurchaseReturnAdd.txtVendorNo.Select()
                        frmPurchaseReturnAdd.ShowDialog()
                    End If
                End If
            End If

        Catch ex As Exception
            ' Any error from the queries is reported in a message box.
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub dgrdItems_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgrdItems.CellContentClick

    End Sub

    Private Sub dgrdItems_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgrdItems.Click
        ' Any click on the grid counts as a selection, including a click on a header or an empty
        ' area.
        Flag = True
    End Sub

    Private Sub dgrdItems_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgrdItems.DoubleClick
        ' An exception, such as a double click when there is no current row, ends the handler
        ' without a message.
        Try
            Dim number As Integer
            number = dgrdItems.CurrentRow.Index
            ' Columns are read by position 0 to 5, so the grid's column order must match the edit
            ' form's fields: number, date, vendor number, vendor name, address, amount.
            frmPurchaseReturnEdit.txtSalesNo.Text = dgrdItems.Item(0, number).Value
            frmPurchaseReturnEdit.txtDate.Text = dgrdItems.Item(1, number).Value
            frmPurchaseReturnEdit.txtVendorNo.Text = dgrdItems.Item(2, number).Value
            frmPurchaseReturnEdit.txtVendorName.Text = dgrdItems.Item(3, number).Value
            frmPurchaseReturnEdit.txtAddress.Text = dgrdItems.Item(4, number).Value
            frmPurchaseReturnEdit.txtAmount.Text = dgrdItems.Item(5, number).Value

            frmPurchaseReturnEdit.ShowDialog()

        Catch ex As Exception

        End Try
    End Sub

    Private Sub txtItemNo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtItemNo.Click

    End Sub

    Private Sub txtItemNo_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtItemNo.TextChanged
        Try
            If conn.State = ConnectionState.Closed Then conn.Open()
            ' This is a prefix match: typing 100 lists returns whose number starts with 100, such
            ' as 10001 and 10045. The result table replaces the grid's data source, so the binding
            ' source is no longer shown until a delete rebinds it.
            Dim da As New SqlDataAdapter("Select * from PurchaseReturn where PurchaseReturnNo LIKE @Search + '%'", conn)
            da.SelectCommand.Parameters.AddWithValue("@Search", txtItemNo.Text)
            Dim ds As New DataSet
            da.Fill(ds, "PurchaseReturn")
            dgrdItems.DataSource = ds.Tables(0)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub txtSalesDate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSalesDate.Click

    End Sub

    Private Sub txtSalesDate_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSalesDate.TextChanged
        Try
            If conn.State = ConnectionState.Closed Then conn.Open()
            ' Same prefix search as the number box, applied to ReturnDate.
            Dim da As New SqlDataAdapter("Select * from PurchaseReturn where ReturnDate LIKE @Search + '%'", conn)
            da.SelectCommand.Parameters.AddWithValue("@Search", txtSalesDate.Text)
            Dim ds As New DataSet
            da.Fill(ds, "PurchaseReturn")
            dgrdItems.DataSource = ds.Tables(0)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub txtCity_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCity.Click

    End Sub

    Private Sub txtCity_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCity.TextChanged
        Try
            If conn.State = ConnectionState.Closed Then conn.Open()
            ' This box searches VendorName by prefix.
            Dim da As New SqlDataAdapter("Select * from PurchaseReturn where VendorName LIKE @Search + '%'", conn)
            da.SelectCommand.Parameters.AddWithValue("@Search", txtCity.Text)
            Dim ds As New DataSet
            da.Fill(ds, "PurchaseReturn")
            dgrdItems.DataSource = ds.Tables(0)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub btnShowAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnShowAll.Click
        Try
            If conn.State = ConnectionState.Closed Then conn.Open()
            ' Lists every return in ascending number order and replaces any filtered result.
            Dim da As New SqlDataAdapter("Select * from PurchaseReturn ORDER BY PurchaseReturnNo ASC", conn)
            Dim ds As New DataSet
            da.Fill(ds, "PurchaseReturn")
            dgrdItems.DataSource = ds.Tables(0)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        Try
            Dim number As Integer
            ' The row index is read before Flag is checked, so a grid with no current row throws
            ' here, and the catch shows the error.
            number = dgrdItems.CurrentRow.Index
            If Flag = True Then
                Dim result As MsgBoxResult
                result = MsgBox(frmQuickLaunch.lblFullName.Text & ", Are You Sure To Delete Selected Record?. " & vbCr & " You Will Not Be Able To Restore It Once The Record is Deleted.", MsgBoxStyle.Question + MsgBoxStyle.YesNo)
                If result = MsgBoxResult.Yes Then
                    If conn.State = ConnectionState.Closed Then conn.Open()
                    str = "Delete from PurchaseReturn where PurchaseReturnNo=@ReturnNo"
                    Dim cmdu As New SqlCommand(str, conn)
                    ' The header row is deleted first, then its PurchaseReturnItem rows keyed by
                    ' the same number; both commands use column 0 of the current row.
                    cmdu.Parameters.AddWithValue("@ReturnNo", Convert.ToString(dgrdItems.Item(0, number).Value))
                    cmdu.ExecuteNonQuery()
                    ' delete items
                    str = "Delete from PurchaseReturnItem where ReturnNo=@ReturnNo"
                    Dim cmdu2 As New SqlCommand(str, conn)
                    cmdu2.Parameters.AddWithValue("@ReturnNo", Convert.ToString(dgrdItems.Item(0, number).Value))
                    cmdu2.ExecuteNonQuery()
                    MsgBox("The Record has Been Deleted Successfully", MsgBoxStyle.Information)
                    ' Refilling the typed dataset and rebinding the grid to the binding source
                    ' replaces any search result with the full, updated list.
                    Me.PurchaseReturnTableAdapter.Fill(Me.BravaZaDataSet.PurchaseReturn)
                    dgrdItems.DataSource = PurchaseReturnBindingSource
                    Flag = False

                Else
                    MsgBox("Delete Procedure Was Cancelled", MsgBoxStyle.Exclamation)
                End If

            Else
                MsgBox("Please Select A Record First", MsgBoxStyle.Critical, "No Record Selected")

            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Dim result As MsgBoxResult
        ' Closing requires a Yes, and the form's title is shown in the prompt.
        result = MsgBox("Are You Sure To Close " & Me.Text & " ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo)
        If result = MsgBoxResult.Yes Then
            Close()
        End If
    End Sub

    Private Sub PrintAllToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintAllToolStripMenuItem.Click
        Try
            'create connection string
            Dim strConn As String
            strConn = My.Settings.BravaZaConnectionString

            ' This local connection is separate from the form-level field and is closed once the
            ' report is bound.
            Dim conn As New SqlConnection(strConn)
            'Open Connection
            conn.Open()
            'Data set
            Dim ds As New DataSet
            'Data adapters
            Dim str As String


            str = "SELECT * FROM PurchaseReturn ORDER BY PurchaseReturnNo ASC"
            Dim da As SqlDataAdapter = New SqlDataAdapter(str, conn)
            'Fill DataSet
            da.Fill(ds, "PurchaseReturn")


            'SELECT STORE INFO

            str = "SELECT * FROM StoreInfo where StoreName= @StoreName"
            Dim da2 As SqlDataAdapter = New SqlDataAdapter(str, conn)
            ' Store details come from the row whose StoreName equals the company name shown on
            ' frmQuickLaunch, so the report's store data depends on that label.
            da2.SelectCommand.Parameters.AddWithValue("@StoreName", frmQuickLaunch.lblCompanyName.Text)
            'Fill DataSet
            da2.Fill(ds, "StoreInfo")

            Dim report As New rptPurchaseReturnAll


            ' Both tables go to rptPurchaseReturnAll in one DataSet, named PurchaseReturn and
            ' StoreInfo.
            report.SetDataSource(ds)
            CrystalReportViewer1.ReportSource = report
            CrystalReportViewer1.Show()
            ' The viewer stays out of sight with Panel1 until this point.
            Panel1.Visible = True
            conn.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub PrintSelectedToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintSelectedToolStripMenuItem.Click
        ' A prior grid click is required. The current row's number then selects one header, its
        ' item rows and the store info for rptPurchaseReturn.
        If Flag = True Then
            Try
                'create connection string
                Dim strConn As String
                strConn = My.Settings.BravaZaConnectionString

                Dim conn As New SqlConnection(strConn)
                'Open Connection
                conn.Open()
                Dim number As Integer
                number = dgrdItems.CurrentRow.Index
                'Data set
                Dim ds As New DataSet
                'Data adapters
                Dim str As String


                str = "SELECT * FROM PurchaseReturn Where PurchaseReturnNo=@ReturnNo"
                Dim da As SqlDataAdapter = New SqlDataAdapter(str, conn)
                ' Column 0 of the current row supplies the return number for both the header and
                ' the item queries.
                da.SelectCommand.Parameters.AddWithValue("@ReturnNo", Convert.ToString(dgrdItems.Item(0, number).Value))
                'Fill DataSet
                da.Fill(ds, "PurchaseReturn")

                ' connects items
                str = "SELECT * FROM PurchaseReturnItem where ReturnNo=@ReturnNo"
                Dim da3 As SqlDataAdapter = New SqlDataAdapter(str, conn)
                da3.SelectCommand.Parameters.AddWithValue("@ReturnNo", Convert.ToString(dgrdItems.Item(0, number).Value))
                'Fill DataSet
                da3.Fill(ds, "PurchaseReturnItem")


                'SELECT STORE INFO

                str = "SELECT * FROM StoreInfo where StoreName= @StoreName"
                Dim da2 As SqlDataAdapter = New SqlDataAdapter(str, conn)
                da2.SelectCommand.Parameters.AddWithValue("@StoreName", frmQuickLaunch.lblCompanyName.Text)
                'Fill DataSet
                da2.Fill(ds, "StoreInfo")

                Dim report As New rptPurchaseReturn


                report.SetDataSource(ds)
                CrystalReportViewer1.ReportSource = report
                CrystalReportViewer1.Show()
                Panel1.Visible = True
                conn.Close()

            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        Else
            MsgBox("Please Select Record First!", MsgBoxStyle.Critical)
        End If
    End Sub

    ''' <summary>
    ''' Hides Panel1 to close the report view; the report stays assigned to the viewer.
    ''' </summary>
    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click
        Panel1.Visible = False
    End Sub
End Class
