' Runs the purchase list screen: it loads the Purchase table into the grid, filters it as the user
' types in three search boxes, and opens the add and edit dialogs after filling in their fields.
' It also deletes a purchase along with its items and shows Crystal reports for all purchases or
' for the selected one. Every database handler except printing reuses the shared connection
' `conn`, opening it only when it is closed. Delete and Print Selected act on the grid's current
' row and also require `Flag`, which only a click on the grid sets.
Imports System.Data.SqlClient
Public Class frmPurchase

    ''' <summary>
    ''' Shared by the add, delete, show-all and search handlers, each of which opens it only if it
    ''' is closed and then leaves it open for the next call.
    ''' </summary>
    Dim conn As New SqlConnection(My.Settings.BravaZaConnectionString)
    Dim str As String
    ''' <summary>
    ''' Becomes True on the first click on the grid and is not set back to False in this form. Until
    ''' then, Delete and Print Selected refuse to act.
    ''' </summary>
    Dim Flag As Boolean

    Private Sub dgrdItems_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgrdItems.CellContentClick

    End Sub

    Private Sub frmPurchase_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ShowSearchBoxes(Me)
        ' Fills the designer dataset, which the grid reaches through PurchaseBindingSource. Search
        ' and Show All later replace that binding with a separate table.
        Me.PurchaseTableAdapter.Fill(Me.BravaZaDataSet.Purchase)

        ' The panel stays hidden until one of the print handlers shows a report in it.
        Panel1.Visible = False

    End Sub
    Private Sub btnAddNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddNew.Click
        Try
            If (conn.State = ConnectionState.Closed) Then
                conn.Open()
            End If
            str = "select * from Purchase"
            Dim da As New SqlDataAdapter(str, conn)
            Dim dt As New DataTable
            da.Fill(dt)
            ' When the table is empty there is no last number to increase, so numbering starts at
            ' 10001.
            If (dt.Rows.Count = 0) Then
                frmPurchaseAdd.txtSalesNo.Text = "10001"
                frmPurchaseAdd.txtDate.Text = Format(Now, "yyyy/MM/dd")
                frmPurchaseAdd.txtVendorNo.Select()
                frmPurchaseAdd.ShowDialog()
            Else
                ' When `SL.isRegistered` is True, no row limit applies. Otherwise the branch below
                ' permits at most five purchases in total.
                If SL.isRegistered Then
                    str = "select * from Purchase ORDER BY PurchaseNo DESC"
                    Dim da1 As New SqlDataAdapter(str, conn)
                    Dim dt1 As New DataTable
                    da1.Fill(dt1)
                    ' Sorting descending puts the highest PurchaseNo in row 0, so the new number
                    ' is one more than it. For example, a top value of 10007 gives 10008.
                    frmPurchaseAdd.txtSalesNo.Text = Val(dt1.Rows(0).Item(0) + 1)
                    frmPurchaseAdd.txtDate.Text = Format(Now, "yyyy/MM/dd")
                    frmPurchaseAdd.txtVendorNo.Select()
                    frmPurchaseAdd.ShowDialog()
                Else
                    str = "select * from Purchase"
                    Dim da100 As New SqlDataAdapter(str, conn)
                    Dim dt100 As New DataTable
                    da100.Fill(dt100)

                    ' Five or more existing rows block the add. The activation dialog opens
                    ' instead, and the add dialog is never shown.
                    If dt100.Rows.Count() >= 5 Then
                        MsgBox("You Cannot Add More Than 5 Purchase in Trial Version", MsgBoxStyle.Critical)
                        frmActivate.ShowDialog()
                        Exit Sub
                    Else
                        str = "select * from Purchase ORDER BY PurchaseNo DESC"
                        Dim da1 As New SqlDataAdapter(str, conn)
                        Dim dt1 As New DataTable
                        da1.Fill(dt1)
                        ' This gives the same next number as the registered branch: the highest
                        ' PurchaseNo plus one.
                        frmPurchaseAdd.txtSalesNo.Text = Val(dt1.Rows(0).Item(0) + 1)
                        frmPurchaseAdd.txtDate.Text = Format(Now, "yyyy/MM/dd")
                        frmPurchaseAdd.txtVendorNo.Select()
                        frmPurchaseAdd.ShowDialog()
                    End If
                End If

            End If
        Catch ex As Exception
            ' Any failure while querying or preparing the dialog is shown to the user, and no
            ' dialog opens.
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub dgrdItems_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgrdItems.Click
        Flag = True
    End Sub

    Private Sub dgrdItems_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgrdItems.DoubleClick
        Try
            Dim ind As Integer
            ind = dgrdItems.CurrentRow.Index
            ' Grid columns 0 to 8 are copied by position, so reordering the grid columns would
            ' fill the edit dialog with the wrong fields.
            frmPurchaseEdit.txtSalesNo.Text = dgrdItems.Item(0, ind).Value
            frmPurchaseEdit.txtDate.Text = dgrdItems.Item(1, ind).Value
            frmPurchaseEdit.txtVendorNo.Text = dgrdItems.Item(2, ind).Value
            frmPurchaseEdit.txtVendorName.Text = dgrdItems.Item(3, ind).Value
            frmPurchaseEdit.txtAddress.Text = dgrdItems.Item(4, ind).Value
            frmPurchaseEdit.txtAmount.Text = dgrdItems.Item(5, ind).Value
            frmPurchaseEdit.txtMisc.Text = dgrdItems.Item(6, ind).Value
            frmPurchaseEdit.txtDiscount.Text = dgrdItems.Item(7, ind).Value
            frmPurchaseEdit.txtTotalAmount.Text = dgrdItems.Item(8, ind).Value

                frmPurchaseEdit.ShowDialog()

        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        If MsgBox("Are You Sure To Close " & Me.Text & " ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            Me.Close()
        End If
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click

        Try
            Dim ind As Integer
            ind = dgrdItems.CurrentRow.Index
            ' `Flag` only shows that the grid was clicked at some point. The row deleted is
            ' whatever row is current now.
            If Flag Then
                ' The confirmation names the value in column 2, not the purchase number that the
                ' delete actually uses.
                If MsgBox(frmQuickLaunch.lblFullName.Text + ", " + "Are You Sure To Delete " & dgrdItems.Item(2, ind).Value & " Record?. " & vbCr & " You Will Not Be Able To Restore It Once The Record is Deleted.", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                    If (conn.State = ConnectionState.Closed) Then
                        conn.Open()
                    End If
                    ' The purchase header is deleted first, and then its items are removed by the
                    ' same number, through two separate commands.
                    str = "Delete from Purchase where PurchaseNo=@PurchaseNo"
                    Dim cmd As New SqlCommand(str, conn)
                    cmd.Parameters.AddWithValue("@PurchaseNo", dgrdItems.Item(0, ind).Value)
                    cmd.ExecuteNonQuery()

                    str = "Delete from PurchaseItem where ItemPurchaseNo=@PurchaseNo"
                    Dim cmd1 As New SqlCommand(str, conn)
                    cmd1.Parameters.AddWithValue("@PurchaseNo", dgrdItems.Item(0, ind).Value)
                    cmd1.ExecuteNonQuery()

                    MsgBox("The Record has Been Deleted Successfully", MsgBoxStyle.Information)
                    ' The adapter is refilled and the grid is rebound to the binding source. A
                    ' search or Show All may have pointed the grid at a detached table, which
                    ' would not reflect the deletion.
                    Me.PurchaseTableAdapter.Fill(Me.BravaZaDataSet.Purchase)
                    dgrdItems.DataSource = PurchaseBindingSource
                Else
                    MsgBox("Delete Procedure Was Cancelled", MsgBoxStyle.Exclamation)
                    Exit Sub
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

    Private Sub txtItemNo_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtItemNo.KeyPress

    End Sub

    Private Sub txtSalesDate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSalesDate.Click

    End Sub

    Private Sub txtSalesDate_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtSalesDate.KeyPress

    End Sub

    Private Sub btnShowAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnShowAll.Click
        Try
            If (conn.State = ConnectionState.Closed) Then
                conn.Open()
            End If
            ' The grid is bound to a new table sorted by ascending PurchaseNo. From then on, the
            ' grid no longer goes through PurchaseBindingSource.
            Dim da As New SqlDataAdapter("Select * from Purchase ORDER BY PurchaseNo ASC", conn)
            Dim ds As New DataSet
            da.Fill(ds, "Purchase")
            dgrdItems.DataSource = ds.Tables(0)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub PrintAllToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintAllToolStripMenuItem.Click
        Try
            ''''''''''Open Data Connection
            Dim strConnString As String
            strConnString = My.Settings.BravaZaConnectionString
            ' Printing uses its own connection, which is opened and closed inside this handler,
            ' instead of the shared `conn`.
            Dim objConn As New SqlConnection(strConnString)
            objConn.Open()
            Dim query As String
            query = "SELECT * FROM Purchase ORDER BY PurchaseNo ASC"
            Dim daInfo As New SqlDataAdapter(query, objConn)

            'Create DataSet Object
            Dim ds As New DataSet
            'Fill DataSet with Data
            daInfo.Fill(ds, "Purchase")

            ' Store details are chosen by matching StoreName to the company name shown on
            ' frmQuickLaunch. If nothing matches, the StoreInfo table is empty.
            query = "SELECT * FROM StoreInfo where StoreName= @StoreName"
            Dim daInfo1 As New SqlDataAdapter(query, objConn)
            daInfo1.SelectCommand.Parameters.AddWithValue("@StoreName", frmQuickLaunch.lblCompanyName.Text)
            daInfo1.Fill(ds, "StoreInfo")

            Dim MyInfoReport As New rptPurchaseInvoiceAll
            ' The report receives one dataset that holds two tables, named "Purchase" and
            ' "StoreInfo".
            MyInfoReport.SetDataSource(ds)
            CrystalReportViewer1.ReportSource = MyInfoReport
            CrystalReportViewer1.Show()
            Panel1.Visible = True


            'Close the Connection
            objConn.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub PrintSelectedToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintSelectedToolStripMenuItem.Click
        Try
            ' Without a prior click on the grid this shows an error and prints nothing.
            If Flag Then
                Dim ind As Integer
                ind = dgrdItems.CurrentRow.Index
                ''''''''''Open Data Connection
                Dim strConnString As String
                strConnString = My.Settings.BravaZaConnectionString
                Dim objConn As New SqlConnection(strConnString)
                objConn.Open()
                Dim query As String
                query = "SELECT * FROM Purchase where PurchaseNo=@PurchaseNo"
                Dim daInfo As New SqlDataAdapter(query, objConn)
                daInfo.SelectCommand.Parameters.AddWithValue("@PurchaseNo", dgrdItems.Item(0, ind).Value)

                'Create DataSet Object
                Dim ds As New DataSet
                'Fill DataSet with Data
                daInfo.Fill(ds, "Purchase")

                ' Line items are fetched by the same purchase number as the header and added to
                ' the same dataset as a third table, "PurchaseItem".
                query = "SELECT * FROM PurchaseItem where ItemPurchaseNo=@PurchaseNo"
                Dim daItemInfo As New SqlDataAdapter(query, objConn)
                daItemInfo.SelectCommand.Parameters.AddWithValue("@PurchaseNo", dgrdItems.Item(0, ind).Value)
                daItemInfo.Fill(ds, "PurchaseItem")

                query = "SELECT * FROM StoreInfo where StoreName= @StoreName"
                Dim daInfo1 As New SqlDataAdapter(query, objConn)
                daInfo1.SelectCommand.Parameters.AddWithValue("@StoreName", frmQuickLaunch.lblCompanyName.Text)
                daInfo1.Fill(ds, "StoreInfo")

                Dim MyInfoReport As New rptPurchaseInvoice
                MyInfoReport.SetDataSource(ds)
                CrystalReportViewer1.ReportSource = MyInfoReport
                CrystalReportViewer1.Show()
                ' This reveals the panel that holds the viewer. ToolStripButton3 hides it again.
                Panel1.Visible = True
                'Close the Connection
                objConn.Close()
            Else
                MsgBox("No Records Selected!", MsgBoxStyle.Critical, "Error!")
                Exit Sub
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub txtItemNo_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtItemNo.TextChanged
        Try
            If (conn.State = ConnectionState.Closed) Then
                conn.Open()
            End If
            ' This is a prefix match: typing "100" lists every purchase whose number starts with
            ' 100. An empty box matches every row that has a PurchaseNo.
            Dim da As New SqlDataAdapter("Select * from Purchase where PurchaseNo LIKE @Search + '%'", conn)
            ' The typed text goes in as a parameter, so characters such as quotes are not treated
            ' as SQL. The '%' wildcard is appended inside the query.
            da.SelectCommand.Parameters.AddWithValue("@Search", txtItemNo.Text)
            Dim ds As New DataSet
            da.Fill(ds, "Purchase")
            dgrdItems.DataSource = ds.Tables(0)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub txtSalesDate_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSalesDate.TextChanged
        Try
            If (conn.State = ConnectionState.Closed) Then
                conn.Open()
            End If
            ' This uses the same prefix filtering as the number search, applied to PurchaseDate.
            ' Matching therefore depends on how the date is written as text, such as the
            ' "yyyy/MM/dd" form the add dialog is given.
            Dim da As New SqlDataAdapter("Select * from Purchase where PurchaseDate LIKE @Search + '%'", conn)
            da.SelectCommand.Parameters.AddWithValue("@Search", txtSalesDate.Text)
            Dim ds As New DataSet
            da.Fill(ds, "Purchase")
            dgrdItems.DataSource = ds.Tables(0)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub txtCity_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCity.Click

    End Sub

    Private Sub txtCity_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCity.TextChanged
        Try
            If (conn.State = ConnectionState.Closed) Then
                conn.Open()
            End If
            ' Although the text box is named `txtCity`, this filter matches the start of
            ' VendorName.
            Dim da As New SqlDataAdapter("Select * from Purchase where VendorName LIKE @Search + '%'", conn)
            da.SelectCommand.Parameters.AddWithValue("@Search", txtCity.Text)
            Dim ds As New DataSet
            da.Fill(ds, "Purchase")
            ' Each keystroke runs a new query and replaces the grid's data source.
            dgrdItems.DataSource = ds.Tables(0)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click
        ' This hides the report panel shown by the print handlers.
        Panel1.Visible = False
    End Sub
End Class
