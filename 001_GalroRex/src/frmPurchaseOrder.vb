' Lists purchase orders in a grid and lets the user add, edit, delete, filter and print them. One
' form-level connection is opened on demand by most handlers and reused, while the print handlers
' open their own. The filter handlers and Show All fill a fresh table and rebind the grid; load
' and delete refill the typed dataset behind the binding source instead. A click on the grid sets
' Flag, which delete and print-selected check before acting on the current row. Adding works out
' the next order number before opening the add dialog, and double-clicking copies the current row
' into the edit dialog.
Imports System.Data.SqlClient
Imports System.Data.OleDb
Public Class frmPurchaseOrder
    ''' <summary>
    ''' Shared by the add, show-all, delete and filter handlers; each opens it only when it is
    ''' closed, and only the delete path closes it again, so it usually stays open between events.
    ''' </summary>
    Dim conn As New SqlConnection(My.Settings.BravaZaConnectionString)
    ''' <summary>
    ''' Holds the SQL text of the current command and is overwritten by each handler that builds a
    ''' query.
    ''' </summary>
    Dim str As String
    ''' <summary>
    ''' Becomes True on the first grid click and stays True for the life of the form; delete and
    ''' print-selected refuse to act while it is False.
    ''' </summary>
    Dim Flag As Boolean

    Private Sub frmPurchaseOrder_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ShowSearchBoxes(Me)
        ' The grid starts bound to the typed dataset, so it shows every purchase order until a
        ' filter or Show All rebinds it.
        Me.PurchaseOrderTableAdapter.Fill(Me.BravaZaDataSet.PurchaseOrder)
        ' The report panel stays hidden until one of the print handlers shows it.
        Panel1.Visible = False
    End Sub

    Private Sub btnAddNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddNew.Click
        Try
            If conn.State = ConnectionState.Closed Then
                conn.Open()
            End If
            str = "select * from PurchaseOrder"
            Dim da As New SqlDataAdapter(str, conn)
            Dim dt As New DataTable
            da.Fill(dt)
            ' With no orders yet, numbering starts at 10001.
            If dt.Rows.Count = 0 Then
                frmPurchaseOrderAdd.txtSalesNo.Text = "10001"
                frmPurchaseOrderAdd.txtDate.Text = Format(Now, "yyyy/MM/dd")
                frmPurchaseOrderAdd.txtVendorNo.Select() 'Set the focus on the VendorNo Textbox
                frmPurchaseOrderAdd.ShowDialog()
            Else
                ' Sorting descending puts the highest order number in row 0, which the next step
                ' reads.
                str = "select * from PurchaseOrder ORDER BY PurchaseOrderNo DESC"
                Dim da1 As New SqlDataAdapter(str, conn)
                Dim dt1 As New DataTable
                da1.Fill(dt1)
                ' The first column of the top row is treated as the highest number; with 10007
                ' there, the add dialog shows 10008.
                frmPurchaseOrderAdd.txtSalesNo.Text = Val(dt1.Rows(0)(0) + 1)
                frmPurchaseOrderAdd.txtDate.Text = Format(Now, "yyyy/MM/dd")
                frmPurchaseOrderAdd.txtVendorNo.Select() 'Set the focus on the VendorNo Textbox
                frmPurchaseOrderAdd.ShowDialog()
            End If
        Catch ex As Exception
            ' Any failure, such as the connection not opening, is reported in a message box and no
            ' dialog opens.
            MsgBox(ex.Message, vbCritical, "Telvonex Pharmacy Manager")
        End Try
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click

        ' The question is addressed to the user by the name shown on the quick launch form;
        ' answering No leaves the form open.
        If MsgBox("" & frmQuickLaunch.lblFullName.Text & ", Are You Sure To Close " & Me.Text & " ?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Telvonex Pharmacy Manager") = MsgBoxResult.Yes Then


            Me.Close()
        Else
            ' DO NOT CLOSE THE FORM
        End If

    End Sub

    Private Sub dgrdItems_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgrdItems.CellContentClick

    End Sub

    Private Sub dgrdItems_Click(ByVal sender As Object, ByVal e As EventArgs) Handles dgrdItems.Click
        Flag = True
    End Sub
    Private Sub dgrdItems_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles dgrdItems.DoubleClick
        Dim n As Integer
        ' The row the user double-clicked is read by index, and its first six cells are taken in
        ' grid column order.
        n = dgrdItems.CurrentRow.Index


        ' The edit dialog depends on the grid keeping this column order: number, date, vendor
        ' number, vendor name, address, description.
        frmPurchaseOrderEdit.txtSalesNo.Text = dgrdItems.Item(0, n).Value
        frmPurchaseOrderEdit.txtDate.Text = dgrdItems.Item(1, n).Value
        frmPurchaseOrderEdit.txtVendorNo.Text = dgrdItems.Item(2, n).Value
        frmPurchaseOrderEdit.txtVendorName.Text = dgrdItems.Item(3, n).Value
        frmPurchaseOrderEdit.txtAddress.Text = dgrdItems.Item(4, n).Value
        frmPurchaseOrderEdit.txtDescription.Text = dgrdItems.Item(5, n).Value

        frmPurchaseOrderEdit.ShowDialog()
    End Sub

    Private Sub txtItemNo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtItemNo.Click

    End Sub

    Private Sub txtItemNo_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtItemNo.KeyPress

    End Sub

    Private Sub txtSalesDate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSalesDate.Click

    End Sub

    Private Sub txtSalesDate_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtSalesDate.KeyPress
        If Asc(e.KeyChar) = 13 Then
        End If
    End Sub

    Private Sub btnShowAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnShowAll.Click
        Try

            If (conn.State = ConnectionState.Closed) Then
                conn.Open()
            Else
            End If

            ' Rebinds the grid to all orders in ascending number order, replacing any filtered
            ' view.
            Dim da As New SqlDataAdapter("Select * from PurchaseOrder ORDER BY PurchaseOrderNo Asc", conn)
            Dim ds As New DataSet
            da.Fill(ds, "PurchaseOrder")
            dgrdItems.DataSource = (ds.Tables(0))
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        Try
            Dim n As Integer
            ' The current row is read before the Flag check, so an empty grid can raise an error
            ' here that the Catch reports.
            n = dgrdItems.CurrentRow.Index

            ' Flag only shows that the grid has been clicked at some point, not that the current
            ' row was picked by that click.
            If Flag = True Then
                ' The confirmation names the value in the third column of the current row.
                If MsgBox(frmQuickLaunch.lblFullName.Text & ", Are You Sure To Delete " & dgrdItems.Item(2, n).Value & " Record?. " & Chr(13) & " You Will Not Be Able To Restore It Once The Record is Deleted.", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                    If (conn.State = ConnectionState.Closed) Then
                        conn.Open()
                    Else
                    End If
                    ' The order row is removed by its number, the value in the first column of the
                    ' current row.
                    str = "Delete from PurchaseOrder where PurchaseOrderNo=@PurchaseOrderNo"
                    Dim cmd As New SqlCommand(str, conn)
                    cmd.Parameters.AddWithValue("@PurchaseOrderNo", dgrdItems.Item(0, n).Value)
                    cmd.ExecuteNonQuery()
                    ' Item rows are tied to the order through POItemNo holding the same order
                    ' number, so they are removed with the same value.
                    str = "Delete from PurchaseOrderItem where POItemNo=@POItemNo"
                    Dim cmd1 As New SqlCommand(str, conn)
                    cmd1.Parameters.AddWithValue("@POItemNo", dgrdItems.Item(0, n).Value)
                    cmd1.ExecuteNonQuery()
                    MsgBox("The Record has Been Deleted Successfully", MsgBoxStyle.Information)

                    ' This refills the typed dataset behind the BindingSource and shows it again
                    ' in place of a filter or Show All table.
                    Me.PurchaseOrderTableAdapter.Fill(Me.BravaZaDataSet.PurchaseOrder)
                    dgrdItems.DataSource = PurchaseOrderBindingSource

                    ' Closing here means the next handler that uses the shared connection reopens
                    ' it.
                    conn.Close()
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

    Private Sub PrintAllToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintAllToolStripMenuItem.Click
        Try

            ' Printing uses its own connection, so it neither depends on nor changes the state of
            ' the shared one.
            Dim strr As String = My.Settings.BravaZaConnectionString
            Dim connn As SqlConnection = New SqlConnection(strr)
            connn.Open()
            'I used a dataset for CrystalReportViewer  
            Dim sq As String = "SELECT * FROM PurchaseOrder ORDER By PurchaseOrderNo ASC"
            Dim da As SqlDataAdapter = New SqlDataAdapter(sq, connn)
            Dim ds As DataSet = New DataSet
            ' The table name given to Fill is the name the report looks up in the DataSet, so it
            ' must match the report's table.
            da.Fill(ds, "PurchaseOrder")

            ' Store details are chosen by the company name shown on the quick launch form; if none
            ' matches, the StoreInfo table is empty.
            sq = "SELECT * FROM StoreInfo where StoreName= @StoreName"
            Dim da2 As SqlDataAdapter = New SqlDataAdapter(sq, connn)
            da2.SelectCommand.Parameters.AddWithValue("@StoreName", frmQuickLaunch.lblCompanyName.Text)
            da2.Fill(ds, "StoreInfo")


            Dim rpt As rptPurchaseOrderAll = New rptPurchaseOrderAll
            ' All tables go to the report in one DataSet, so the report gets the order rows and
            ' store details together.
            rpt.SetDataSource(ds)

            CrystalReportViewer1.ReportSource = rpt
            CrystalReportViewer1.Show()
            ' The viewer is inside Panel1, so the panel must be made visible for the report to
            ' appear; ToolStripButton3 hides it again.
            Panel1.Visible = True

            ' The report is printed straight after it is shown.
            CrystalReportViewer1.PrintReport()
            connn.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub PrintSelectedToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintSelectedToolStripMenuItem.Click
        Try

            ' Without a grid click there is no row to print, so an error message is shown instead.
            If Flag = True Then
                Dim n As Integer
                n = dgrdItems.CurrentRow.Index
                Dim strr As String = My.Settings.BravaZaConnectionString
                Dim connn As SqlConnection = New SqlConnection(strr)
                connn.Open()
                'I used a dataset for CrystalReportViewer  
                Dim sq As String = "SELECT * FROM PurchaseOrder where PurchaseOrderNo=@PurchaseOrderNo"
                Dim da As SqlDataAdapter = New SqlDataAdapter(sq, connn)
                ' Only the order in the current row is loaded, selected by the number in its first
                ' column.
                da.SelectCommand.Parameters.AddWithValue("@PurchaseOrderNo", dgrdItems.Item(0, n).Value)
                Dim ds As DataSet = New DataSet
                da.Fill(ds, "PurchaseOrder")


                ' Items are selected by POItemNo equal to the order number, the same link the
                ' delete handler uses.
                sq = "SELECT * FROM PurchaseOrderItem where POItemNo=@POItemNo"
                Dim da1 As SqlDataAdapter = New SqlDataAdapter(sq, connn)
                da1.SelectCommand.Parameters.AddWithValue("@POItemNo", dgrdItems.Item(0, n).Value)
                da1.Fill(ds, "PurchaseOrderItem")


                sq = "SELECT * FROM StoreInfo where StoreName= @StoreName"
                Dim da2 As SqlDataAdapter = New SqlDataAdapter(sq, connn)
                da2.SelectCommand.Parameters.AddWithValue("@StoreName", frmQuickLaunch.lblCompanyName.Text)
                da2.Fill(ds, "StoreInfo")


                Dim rpt As rptPurchaseOrder = New rptPurchaseOrder
                rpt.SetDataSource(ds)

                CrystalReportViewer1.ReportSource = rpt
                CrystalReportViewer1.Show()
                Panel1.Visible = True

                CrystalReportViewer1.PrintReport()

                connn.Close()
            Else
                MsgBox("No Records Selected!", MsgBoxStyle.Critical, "Error!")
            End If
        Catch ex As Exception
            MsgBox(ex.Message)

        End Try
    End Sub

    Private Sub txtItemNo_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtItemNo.TextChanged
        Try
            'Show the purchase orders whose number starts with the entered text
            If (conn.State = ConnectionState.Closed) Then
                conn.Open()
            Else
            End If

            ' The text is passed as a parameter and a wildcard is appended, so typing 1000 matches
            ' 10000 through 10009, and an empty box matches every order.
            Dim da As New SqlDataAdapter("Select * from PurchaseOrder where PurchaseOrderNo LIKE @Search + '%'", conn)
            da.SelectCommand.Parameters.AddWithValue("@Search", txtItemNo.Text)
            Dim ds As New DataSet
            da.Fill(ds, "PurchaseOrder")
            ' Each keystroke rebinds the grid to a new table, replacing whatever view was shown
            ' before.
            dgrdItems.DataSource = (ds.Tables(0))
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub txtSalesDate_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSalesDate.TextChanged
        Try
            'Show the purchase orders whose date starts with the entered text
            If (conn.State = ConnectionState.Closed) Then
                conn.Open()
            Else
            End If

            ' Matches orders whose PurchaseDate starts with the typed text; clearing the box
            ' brings back every order.
            Dim da As New SqlDataAdapter("Select * from PurchaseOrder where PurchaseDate LIKE @Search + '%'", conn)
            da.SelectCommand.Parameters.AddWithValue("@Search", txtSalesDate.Text)
            Dim ds As New DataSet
            da.Fill(ds, "PurchaseOrder")
            dgrdItems.DataSource = (ds.Tables(0))
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub ToolStripTextBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripTextBox1.Click

    End Sub

    Private Sub ToolStripTextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripTextBox1.TextChanged

        Try
            'Show the purchase orders whose vendor name starts with the entered text
            If (conn.State = ConnectionState.Closed) Then
                conn.Open()
            Else
            End If

            ' Matches vendor names that begin with the typed text, using the same prefix pattern
            ' as the other filters.
            Dim da As New SqlDataAdapter("Select * from PurchaseOrder where VendorName LIKE @Search + '%'", conn)
            da.SelectCommand.Parameters.AddWithValue("@Search", ToolStripTextBox1.Text)
            Dim ds As New DataSet
            da.Fill(ds, "PurchaseOrder")
            dgrdItems.DataSource = (ds.Tables(0))
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click
        ' Hides the report viewer panel and returns the form to the grid view.
        Panel1.Visible = False
    End Sub
End Class
