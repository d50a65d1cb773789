Imports System.Data.SqlClient
Public Class frmItems
    ''' <summary>
    ''' One connection is shared by every handler and stays open between them. Each handler opens it
    ''' only when it is Closed, because opening an already open SqlConnection throws.
    ''' </summary>
    Dim conn As New SqlConnection(My.Settings.BravaZaConnectionString)
    'Creating a new SQL connection called conn to connect to the database
    Dim str As String
    'Declares str as a string

    Dim Flag As Boolean
    'Creates a flag that is set once the datagridview is clicked, so Delete and Print Selected work on the current row only


    Private Sub frmItems_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ShowSearchBoxes(Me)
        ' Only rows whose ItemCategory is not '--' are listed at start-up, while Show All lists
        ' every row. The grid takes a new DataTable here instead of ItemsBindingSource, and since
        ' AutoGenerateColumns is off, the query's column names must match each grid column's
        ' DataPropertyName.
        Try
            'Try Statement starts here

            If conn.State = ConnectionState.Closed Then conn.Open()
            'Checks if the connection is closed and opens it if so

            Dim da As New SqlDataAdapter("Select * from Items where ItemCategory NOT IN ('--')", conn)
            'Sends query to the sql database

            Dim ds As New DataSet
            'Declares a new data set type

            da.Fill(ds, "Items")
            'Fills the data set with details from the database

            dgrdItems.DataSource = ds.Tables(0)
            'Gives the datagridview a datasource

            Panel1.Visible = False
            'Set Panel1 to invisible
        Catch ex As Exception
            'Catch Statement starts here

            MsgBox(ex.Message)
            'Shows a Message Box

        End Try
        'Catch Statement ends here
    End Sub

    ''' <summary>
    ''' Chooses the next item number and opens the add form. An empty table starts numbering at
    ''' 10001. Otherwise the number is the highest ItemNo plus one, and the trial limit applies when
    ''' not registered.
    ''' </summary>
    Private Sub btnAddNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddNew.Click
        Try
            'Try Statement Starts here

            If conn.State = ConnectionState.Closed Then conn.Open()
            'Checks if the connection is closed and opens it if so

            str = "select * from Items"
            'Sql Query

            Dim da As New SqlDataAdapter(str, conn)
            'Sends query to the sql database

            Dim dt As New DataTable
            'Declares a new data table

            da.Fill(dt)
            'Fills the data table with details from the database


            If dt.Rows.Count = 0 Then
                'If Statement starts here

                frmItemsAdd.txtItemNo.Text = "10001"
                'Sets frmItemsAdd.txtItemNo.Text to "10001"

                frmItemsAdd.ShowDialog()
                'Shows frmItemsAdd form in ShowDialog mode
            Else
                ' The registered branch skips the five-item count, so it never blocks an add.
                If SL.isRegistered = True Then
                    ' Sorting descending puts the highest ItemNo in row 0. Item(0) is read as the
                    ' item number, so ItemNo must stay the first column of the table. For example,
                    ' a highest number of 10007 gives 10008.
                    str = "Select * from Items ORDER BY ItemNo DESC"
                    'Sql Query

                    Dim da1 As New SqlDataAdapter(str, conn)
                    'Sends query to the sql database

                    Dim dt1 As New DataTable
                    'Declares a new data table

                    da1.Fill(dt1)
                    'Fills the data table with details from the database

                    frmItemsAdd.txtItemNo.Text = Val(dt1.Rows(0).Item(0) + 1)
                    'Sets frmItemsAdd.txtItemNo.Text to the highest item number + 1

                    frmItemsAdd.ShowDialog()
                    'Shows frmItemsAdd form in ShowDialog mode
                Else
                    ' The trial count covers every row, including '--' category rows hidden at
                    ' start-up. With 5 or more rows the add is refused; with 4 it goes ahead.
                    str = "select * from Items"
                    'Sql Query

                    Dim da1 As New SqlDataAdapter(str, conn)
                    'Sends query to the sql database

                    Dim dt1 As New DataTable
                    'Declares a new data table

                    da1.Fill(dt1)
                    'Fills the data table with details from the database

                    If dt1.Rows.Count >= 5 Then
                        ' When refused, the add form is never opened and only the activation
                        ' dialog is offered.
                        MsgBox("You Cannot Add More Than 5 Items in Trial Version", MsgBoxStyle.Critical)
                        frmActivate.ShowDialog()
                    Else
                        ' This uses the same highest-plus-one rule as the registered branch. For
                        ' example, with four items up to 10004, the new item gets 10005.
                        str = "select * from Items ORDER BY ItemNo DESC"
                        'Sql Query

                        Dim da2 As New SqlDataAdapter(str, conn)
                        'Sends query to the sql database

                        Dim dt2 As New DataTable
                        'Declares a new data table

                        da2.Fill(dt2)
                        'Fills the data table with details from the database

                        frmItemsAdd.txtItemNo.Text = Val(dt2.Rows(0).Item(0) + 1)
                        'Sets frmItemsAdd.txtItemNo.Text to the highest item number + 1

                        frmItemsAdd.ShowDialog()
                        'Shows frmItemsAdd form in ShowDialog mode
                    End If

                End If
            End If
        Catch ex As Exception
            'Catch Statement Starts here

            MsgBox(ex.Message, MsgBoxStyle.Critical)
            'Shows a Message Box
        End Try
        'Try Statement Ends here
    End Sub

    ''' <summary>
    ''' The form has no control box, so this button is the usual way to close it. The prompt takes
    ''' the user's name from frmQuickLaunch.
    ''' </summary>
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        If MsgBox("" & frmQuickLaunch.lblFullName.Text & ", Are You Sure To Close " & Me.Text & " ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = vbYes Then
            Me.Close()
            'Closes the form
        End If
    End Sub

    ''' <summary>
    ''' Lists every row in ascending ItemNo order, with no category exclusion. Clearing the Item No
    ''' box raises txtItemNo_TextChanged when it held text, and that handler then reloads the grid
    ''' with its own query.
    ''' </summary>
    Private Sub btnShowAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnShowAll.Click
        Try
            'Try Statement Starts here

            If conn.State = ConnectionState.Closed Then conn.Open()
            'Checks if the connection is closed and opens it if so

            Dim da As New SqlDataAdapter("Select * from Items ORDER BY ItemNo ASC", conn)
            'Sends query to the sql database

            Dim ds As New DataSet
            'Declares a new data set type

            da.Fill(ds, "Items")
            'Fills the data set with details from the database

            dgrdItems.DataSource = ds.Tables(0)
            'Gives the datagridview a datasource

            txtItemNo.Text = ""
            'Sets Item No text to nothing
        Catch ex As Exception
            'Catch Statement Starts here

            MsgBox(ex.Message)
            'Shows a Message Box
        End Try
        'Catch Statement ends here
    End Sub

    ''' <summary>
    ''' CurrentRow is read before the Flag check, so an empty grid throws here, and the catch shows
    ''' that message. Flag stays True after the first grid click, so later deletes act on whatever
    ''' row is current.
    ''' </summary>
    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        Try
            'Try Statement Starts here

            Dim currentRow As Integer
            'Declares CurrentRow as an Integer

            currentRow = dgrdItems.CurrentRow.Index
            'Finds the CurrentRow index

            If Flag = True Then
                ' Grid column 2 is ItemName and column 0 is ItemNo, following the designer column
                ' order. Reordering the grid columns changes what is named and what is deleted.
                If MsgBox("" & frmQuickLaunch.lblFullName.Text & ", Are You Sure To Delete Book Title '" & dgrdItems.Item(2, currentRow).Value & "' Record?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = vbYes Then
                    'Shows a Message Box

                    If conn.State = ConnectionState.Closed Then conn.Open()
                    'Checks if the connection is closed and opens it if so

                    str = "Delete from Items where ItemNo=@ItemNo"
                    'Sql Query

                    Dim cmd As New SqlCommand(str, conn)
                    'Sends query to the sql database

                    cmd.Parameters.AddWithValue("@ItemNo", dgrdItems.Item(0, currentRow).Value)
                    'Passes the item number of the current row

                    cmd.ExecuteNonQuery()
                    'Executes the query

                    MsgBox("The Record has Been Deleted Successfully", MsgBoxStyle.Information)
                    'Shows a Message Box

                    DirectCast(dgrdItems.Rows(currentRow).DataBoundItem, DataRowView).Row.Delete()
                    'Removes the deleted record from the list shown in the datagridview

                    Me.ItemsTableAdapter.Fill(Me.BravaZaDataSet.Items)
                    'Sets ItemsTableAdapter to fill BravaZaDataSet.Items in the Telvonex Data Set

                Else
                    ' Cancelling leaves the database and the grid as they were.
                    MsgBox("Delete Procedure Was Cancelled", MsgBoxStyle.Exclamation)
                    'Shows a Message Box
                End If
            Else
                MsgBox("Please Select A Record First", MsgBoxStyle.Critical, "No Record Selected")
                'Shows a Message Box
            End If
        Catch ex As Exception
            'Catch Statement Starts here

            MsgBox(ex.Message)
            'Shows a Message Box
        End Try
        'Catch Statement Ends here
    End Sub

    Private Sub btnPrint_ButtonClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnPrint.ButtonClick
    End Sub

    ''' <summary>
    ''' Builds a report of every item, ordered by ItemNo. The DataSet table names "Items" and
    ''' "StoreInfo" must match the tables rptItems expects.
    ''' </summary>
    Private Sub PrintAllToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintAllToolStripMenuItem.Click
        Try
            Dim Myconnection As SqlConnection
            Dim datasetItems As DataSet
            Dim daItems As SqlDataAdapter
            Dim daStoreInfo As SqlDataAdapter
            Dim sqlSelect As String

            Dim conStr As String = My.Settings.BravaZaConnectionString
            ' A separate connection is used here, so the shared conn keeps its state.
            Myconnection = New SqlConnection(conStr)
            Myconnection.Open()

            sqlSelect = "SELECT * FROM Items ORDER BY ItemNo ASC"
            daItems = New SqlDataAdapter(sqlSelect, Myconnection)
            datasetItems = New DataSet
            daItems.Fill(datasetItems, "Items")

            ' StoreInfo is matched on the company name shown in frmQuickLaunch. If no store has
            ' that name, the report gets an empty StoreInfo table.
            sqlSelect = "SELECT * FROM StoreInfo where StoreName= @StoreName"
            daStoreInfo = New SqlDataAdapter(sqlSelect, Myconnection)
            daStoreInfo.SelectCommand.Parameters.AddWithValue("@StoreName", frmQuickLaunch.lblCompanyName.Text)
            daStoreInfo.Fill(datasetItems, "StoreInfo")

            Dim RptAll As New rptItems
            RptAll.SetDataSource(datasetItems)
            CrystalReportViewer1.ReportSource = RptAll
            CrystalReportViewer1.Show()
            ' Panel1 is in front of the grid and fills the same area, so showing it hides the list
            ' until its Close button is pressed.
            Panel1.Visible = True
            Myconnection.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Reports only the current row, looked up again by its ItemNo from grid column 0. It needs
    ''' Flag, so at least one grid click must have happened first.
    ''' </summary>
    Private Sub PrintSelectedToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintSelectedToolStripMenuItem.Click
        Try
            If Flag = True Then
                Dim Myconnection As SqlConnection
                Dim datasetItems As DataSet
                Dim daItems As SqlDataAdapter
                Dim daStoreInfo As SqlDataAdapter
                Dim sqlSelect As String

                Dim conStr As String = My.Settings.BravaZaConnectionString
                Myconnection = New SqlConnection(conStr)
                Myconnection.Open()
                Try

                    Dim currentRow As Integer
                    currentRow = dgrdItems.CurrentRow.Index

                    sqlSelect = "SELECT * FROM Items Where ItemNo=@ItemNo"
                    daItems = New SqlDataAdapter(sqlSelect, Myconnection)
                    daItems.SelectCommand.Parameters.AddWithValue("@ItemNo", dgrdItems.Item(0, currentRow).Value)
                    datasetItems = New DataSet
                    daItems.Fill(datasetItems, "Items")

                    sqlSelect = "SELECT * FROM StoreInfo where StoreName= @StoreName"
                    daStoreInfo = New SqlDataAdapter(sqlSelect, Myconnection)
                    daStoreInfo.SelectCommand.Parameters.AddWithValue("@StoreName", frmQuickLaunch.lblCompanyName.Text)
                    daStoreInfo.Fill(datasetItems, "StoreInfo")

                    ' rptItemsSelected reads the same two table names as the Print All report.
                    Dim RptSelected As New rptItemsSelected
                    RptSelected.SetDataSource(datasetItems)
                    CrystalReportViewer1.ReportSource = RptSelected
                    CrystalReportViewer1.Show()
                    Panel1.Visible = True
                Finally
                    Myconnection.Close()
                End Try
            Else
                MsgBox("No Record Selected", MsgBoxStyle.Critical)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub PrintLabelToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        'Sub Was Not Needed, Hence Removed From The Front End
    End Sub

    Private Sub dgrdItems_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgrdItems.CellContentClick
        'This Event Handler Was Created Automaticaly
    End Sub

    ''' <summary>
    ''' Any click on the grid sets this, including a click on a header or an empty area. Nothing in
    ''' this form clears it.
    ''' </summary>
    Private Sub dgrdItems_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dgrdItems.Click
        Flag = True
    End Sub

    ''' <summary>
    ''' Copies the current row into the edit form by column position: 0 ItemNo, 1 ItemCategory, 2
    ''' ItemName, 3 Standard, 4 Size, 5 Publisher, 6 Author, 7 CostPrice, 8 SellingPrice, 9
    ''' Quantity, 10 StockValue, 11 AdditionalNotes. Author goes into cmbCompany. Any exception,
    ''' including an empty grid, is reported as "No Records To Display".
    ''' </summary>
    Private Sub dgrdItems_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dgrdItems.DoubleClick
        Try
            'Try Statement Starts here

            Dim currentRow As Integer
            'Declares CurrentRow as an Integer

            currentRow = dgrdItems.CurrentRow.Index
            'Finds the CurrentRow index

            frmItemsEdit.txtItemNo.Text = dgrdItems.Item(0, currentRow).Value
            'Sets frmItemsEdit.txtItemNo.Text to the first column of the current row

            frmItemsEdit.cmbItemTypes.Tag = dgrdItems.Item(1, currentRow).Value
            'Hands frmItemsEdit the second column of the current row, the item type that its Load selects

            frmItemsEdit.txtName.Text = dgrdItems.Item(2, currentRow).Value
            'Sets frmItemsEdit.txtName.Text to the third column of the current row

            frmItemsEdit.txtStd.Text = dgrdItems.Item(3, currentRow).Value
            'Sets frmItemsEdit.txtStd.Text to the fourth column of the current row

            frmItemsEdit.txtSize.Text = dgrdItems.Item(4, currentRow).Value
            'Sets frmItemsEdit.txtSize.Text to the fifth column of the current row

            frmItemsEdit.cmbPublisher.Text = dgrdItems.Item(5, currentRow).Value
            'Sets frmItemsEdit.cmbPublisher.Text to the sixth column of the current row

            frmItemsEdit.cmbCompany.Text = dgrdItems.Item(6, currentRow).Value
            'Sets frmItemsEdit.cmbCompany.Text to the seventh column of the current row

            frmItemsEdit.txtCostPrice.Text = dgrdItems.Item(7, currentRow).Value
            'Sets frmItemsEdit.txtCostPrice.Text to the eighth column of the current row

            frmItemsEdit.txtSellingPrice.Text = dgrdItems.Item(8, currentRow).Value
            'Sets frmItemsEdit.txtSellingPrice.Text to the ninth column of the current row

            frmItemsEdit.txtQtyAvailable.Text = dgrdItems.Item(9, currentRow).Value
            'Sets frmItemsEdit.txtQtyAvailable.Text to the tenth column of the current row

            frmItemsEdit.txtStockValue.Text = dgrdItems.Item(10, currentRow).Value
            'Sets frmItemsEdit.txtStockValue.Text to the eleventh column of the current row

            frmItemsEdit.txtAdditionalNotes.Text = dgrdItems.Item(11, currentRow).Value
            'Sets frmItemsEdit.txtAdditionalNotes.Text to the twelfth column of the current row

            frmItemsEdit.ShowDialog()
            'Shows frmItemsEdit form in ShowDialog mode

        Catch ex As Exception
            'Catch Statement Starts here

            MsgBox("No Records To Display", MsgBoxStyle.Critical)
            'Shows a Message Box
        End Try
        'Catch Statement Ends here
    End Sub

    ''' <summary>
    ''' Each filter box runs its own query on every keystroke and replaces the grid. Filters are not
    ''' combined, so the box edited last decides what is shown.
    ''' </summary>
    Private Sub txtName_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtName.TextChanged
        Try
            'Try Statement Starts here

            If conn.State = ConnectionState.Closed Then conn.Open()
            'Checks if the connection is closed and opens it if so

            Dim da As New SqlDataAdapter("Select * from Items where ItemName LIKE @Search + '%'", conn)
            ' The text is a prefix match. An empty box matches every row whose ItemName is not
            ' NULL, and % or _ typed by the user act as LIKE wildcards.
            da.SelectCommand.Parameters.AddWithValue("@Search", txtName.Text)
            'Sends query to the sql database

            Dim ds As New DataSet
            'Declares a new data set type

            da.Fill(ds, "Items")
            'Fills the data set with details from the database

            dgrdItems.DataSource = ds.Tables(0)
            'Gives the datagridview a datasource

        Catch ex As Exception
            'Catch Statement Starts here

            MsgBox(ex.Message)
            'Shows a Message Box

        End Try
        'Catch Statement Ends here
    End Sub

    Private Sub txtItemNo_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtItemNo.TextChanged
        Try
            'Try Statement Starts here

            If conn.State = ConnectionState.Closed Then conn.Open()
            'Checks if the connection is closed and opens it if so

            Dim da As New SqlDataAdapter("Select * from Items where ItemNo LIKE @Search + '%'", conn)
            ' ItemNo is matched as text by prefix. For example, typing 1000 keeps 10000 to 10009.
            da.SelectCommand.Parameters.AddWithValue("@Search", txtItemNo.Text)
            'Sends query to the sql database

            Dim ds As New DataSet
            'Declares a new data set type

            da.Fill(ds, "Items")
            'Fills the data set with details from the database

            dgrdItems.DataSource = ds.Tables(0)
            'Gives the datagridview a datasource

        Catch ex As Exception
            'Catch Statement Starts here

            MsgBox(ex.Message)
            'Shows a Message Box

        End Try
        'Catch Statement Ends here
    End Sub

    Private Sub txtName_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtName.Click
    End Sub

    Private Sub txtBatchNo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtBatchNo.Click
    End Sub

    Private Sub txtBatchNo_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtBatchNo.TextChanged
        Try
            'Try Statement Starts here

            If conn.State = ConnectionState.Closed Then conn.Open()
            'Checks if the connection is closed and opens it if so

            Dim da As New SqlDataAdapter("Select * from Items where Author LIKE @Search + '%'", conn)
            ' The box named txtBatchNo sits under the "Author :" label and filters the Author
            ' column.
            da.SelectCommand.Parameters.AddWithValue("@Search", txtBatchNo.Text)
            'Sends query to the sql database

            Dim ds As New DataSet
            'Declares a new data set type

            da.Fill(ds, "Items")
            'Fills the data set with details from the database

            dgrdItems.DataSource = ds.Tables(0)
            'Gives the datagridview a datasource

        Catch ex As Exception
            'Catch Statement Starts here

            MsgBox(ex.Message)
            'Shows a Message Box

        End Try
        'Catch Statement Ends here
    End Sub
    Private Sub txtPublisher_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPublisher.Click
    End Sub

    Private Sub txtPublisher_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPublisher.TextChanged
        Try
            'Try Statement Starts here

            If conn.State = ConnectionState.Closed Then conn.Open()
            'Checks if the connection is closed and opens it if so

            Dim da As New SqlDataAdapter("Select * from Items where Publisher LIKE @Search + '%'", conn)
            da.SelectCommand.Parameters.AddWithValue("@Search", txtPublisher.Text)
            'Sends query to the sql database

            Dim ds As New DataSet
            'Declares a new data set type

            da.Fill(ds, "Items")
            'Fills the data set with details from the database

            dgrdItems.DataSource = ds.Tables(0)
            'Gives the datagridview a datasource

        Catch ex As Exception
            'Catch Statement Starts here

            MsgBox(ex.Message)
            'Shows a Message Box

        End Try
        'Catch Statement Ends here
    End Sub
    Private Sub txtYear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtYear.Click
    End Sub

    Private Sub txtYear_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtYear.TextChanged
        Try
            'Try Statement Starts here

            If conn.State = ConnectionState.Closed Then conn.Open()
            'Checks if the connection is closed and opens it if so

            Dim da As New SqlDataAdapter("Select * from Items where Standard LIKE @Search + '%'", conn)
            ' The box named txtYear sits under the "Standard :" label and filters the Standard
            ' column.
            da.SelectCommand.Parameters.AddWithValue("@Search", txtYear.Text)
            'Sends query to the sql database

            Dim ds As New DataSet
            'Declares a new data set type

            da.Fill(ds, "Items")
            'Fills the data set with details from the database

            dgrdItems.DataSource = ds.Tables(0)
            'Gives the datagridview a datasource

        Catch ex As Exception
            'Catch Statement Starts here

            MsgBox(ex.Message)
            'Shows a Message Box

        End Try
        'Catch Statement Ends here
    End Sub

    Private Sub txtCategory_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCategory.Click
    End Sub

    Private Sub txtCategory_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCategory.TextChanged
        Try
            'Try Statement Starts here

            If conn.State = ConnectionState.Closed Then conn.Open()
            'Checks if the connection is closed and opens it if so

            Dim da As New SqlDataAdapter("Select * from Items where ItemCategory LIKE @Search + '%'", conn)
            ' This matches ItemCategory by prefix, so rows in category '--' appear here even
            ' though the start-up list leaves them out.
            da.SelectCommand.Parameters.AddWithValue("@Search", txtCategory.Text)
            'Sends query to the sql database

            Dim ds As New DataSet
            'Declares a new data set type

            da.Fill(ds, "Items")
            'Fills the data set with details from the database

            dgrdItems.DataSource = ds.Tables(0)
            'Gives the datagridview a datasource

        Catch ex As Exception
            'Catch Statement Starts here

            MsgBox(ex.Message)
            'Shows a Message Box

        End Try
        'Catch Statement Ends here
    End Sub

    Private Sub txtItemNo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtItemNo.Click
    End Sub

    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click
        ' Hiding the panel brings the grid back into view. The report stays assigned to the viewer
        ' until the next print replaces it.
        Panel1.Visible = False
        'Sets Panel1 to invisible
    End Sub
End Class
