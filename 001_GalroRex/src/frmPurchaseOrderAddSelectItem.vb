' Lets the user pick one row from the Items table and copies its values into the item fields of
' frmPurchaseOrderAdd. On load the grid shows every item. Each of the four search boxes re-queries
' Items on one column and rebinds the grid, refreshing the item count. A double-click, or the
' Select button after a grid click has set Flag, copies the current row into the other form and
' closes this one.
Imports System.Data.SqlClient
Public Class frmPurchaseOrderAddSelectItem

    ''' <summary>
    ''' Shared by all four search handlers. Each opens it only when it is closed, so later searches
    ''' reuse the open connection; the shown code never closes it.
    ''' </summary>
    Dim conn As New SqlConnection(My.Settings.BravaZaConnectionString)
    Dim str As String
    Private Sub frmPurchaseOrderAddSelectItem_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ShowSearchBoxes(Me)
        ' Loads every Items row into the typed dataset before any search text is entered.
        Me.ItemsTableAdapter.Fill(Me.BravaZaDataSet.Items)

    End Sub

    Private Sub txtISBN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtISBN.Click


    End Sub

    Private Sub txtISBN_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtISBN.TextChanged

        Try

            If conn.State = ConnectionState.Closed Then
                conn.Open()
            End If

            Dim da As New SqlDataAdapter("Select * from Items where ItemName LIKE @Search", conn)
            ' The appended % makes a prefix match: "Ha" becomes "Ha%" and matches names starting
            ' with Ha. An empty box gives "%", which matches every non-null ItemName. The
            ' parameter keeps typed text out of the SQL itself, but a typed % or _ still acts as a
            ' wildcard.
            da.SelectCommand.Parameters.AddWithValue("@Search", txtISBN.Text & "%")

            Dim ds As New DataSet

            da.Fill(ds, "Items")
            ' Binding a fresh table raises DataSourceChanged, which clears Flag, so a click on the
            ' earlier results no longer enables Select.
            dgrdItems.DataSource = ds.Tables(0)

            ' The Integer row count is converted implicitly to text for the box.
            txtTotalItems.Text = dgrdItems.RowCount

        Catch ex As Exception

            ' On a failed query the grid keeps its previous results.
            MsgBox(ex.Message)

        End Try

    End Sub

    Private Sub txtBookCategory_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtBookCategory.Click

    End Sub

    Private Sub txtBookCategory_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtBookCategory.TextChanged
        Try

            If conn.State = ConnectionState.Closed Then
                conn.Open()
            End If

            ' Same prefix search as the name box, but on ItemCategory.
            Dim da As New SqlDataAdapter("Select * from Items where ItemCategory LIKE @Search", conn)
            da.SelectCommand.Parameters.AddWithValue("@Search", txtBookCategory.Text & "%")

            Dim ds As New DataSet

            da.Fill(ds, "Items")
            dgrdItems.DataSource = ds.Tables(0)

            txtTotalItems.Text = dgrdItems.RowCount

        Catch ex As Exception

            MsgBox(ex.Message)

        End Try

    End Sub

    Private Sub txtPublisher_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPublisher.Click

    End Sub

    Private Sub txtPublisher_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPublisher.TextChanged
        Try

            If conn.State = ConnectionState.Closed Then
                conn.Open()
            End If

            ' Although named for publisher, this box filters the Size column.
            Dim da As New SqlDataAdapter("Select * from Items where Size LIKE @Search", conn)
            da.SelectCommand.Parameters.AddWithValue("@Search", txtPublisher.Text & "%")

            Dim ds As New DataSet

            da.Fill(ds, "Items")
            dgrdItems.DataSource = ds.Tables(0)

            txtTotalItems.Text = dgrdItems.RowCount

        Catch ex As Exception

            MsgBox(ex.Message)

        End Try

    End Sub

    Private Sub txtAuthor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtAuthor.Click

    End Sub

    Private Sub txtAuthor_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtAuthor.TextChanged
        Try

            If conn.State = ConnectionState.Closed Then
                conn.Open()
            End If

            ' This box filters the Standard column.
            Dim da As New SqlDataAdapter("Select * from Items where Standard LIKE @Search", conn)
            da.SelectCommand.Parameters.AddWithValue("@Search", txtAuthor.Text & "%")

            Dim ds As New DataSet

            da.Fill(ds, "Items")

            dgrdItems.DataSource = ds.Tables(0)

            txtTotalItems.Text = dgrdItems.RowCount

        Catch ex As Exception

            MsgBox(ex.Message)

        End Try

    End Sub

    Private Sub dgrdItems_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgrdItems.CellContentClick

    End Sub
    ''' <summary>
    ''' Set only by a grid click and cleared when the grid is refilled, so Select needs a click on
    ''' the current results.
    ''' </summary>
    Dim Flag As Boolean

    Private Sub dgrdItems_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dgrdItems.Click
        Flag = True
    End Sub
    Private Sub dgrdItems_DataSourceChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgrdItems.DataSourceChanged
        Flag = False
    End Sub

    Private Sub dgrdItems_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dgrdItems.DoubleClick

        Try
            ' When the grid has no current row, CurrentRow is Nothing and this line throws. The
            ' empty Catch then leaves the form open with no message.
            Dim indexrow As Integer = dgrdItems.CurrentRow.Index

            ' Cells are read by fixed position: 0 item number, 6 quantity in stock, 5 publisher
            ' box, 2 item name, 4 size. These rely on the column order of Items as returned by
            ' Select *, so reordering the table's columns shifts every field.
            frmPurchaseOrderAdd.txtItemNo.Text = dgrdItems.Item(0, indexrow).Value
            frmPurchaseOrderAdd.txtQtyInStock.Text = dgrdItems.Item(6, indexrow).Value
            frmPurchaseOrderAdd.txtPublisher.Text = dgrdItems.Item(5, indexrow).Value
            frmPurchaseOrderAdd.txtItemName.Text = dgrdItems.Item(2, indexrow).Value
            frmPurchaseOrderAdd.txtSize.Text = dgrdItems.Item(4, indexrow).Value

            Me.Close()

        Catch ex As Exception

        End Try
    End Sub

    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        Try
            ' Flag is true only after a click on the grid's current data source. Without that
            ' click the user gets a warning instead of a silent copy of whatever row happens to be
            ' current.
            If Flag Then
                Dim indexrow As Integer = dgrdItems.CurrentRow.Index

                frmPurchaseOrderAdd.txtItemNo.Text = dgrdItems.Item(0, indexrow).Value
                frmPurchaseOrderAdd.txtQtyInStock.Text = dgrdItems.Item(6, indexrow).Value
                frmPurchaseOrderAdd.txtPublisher.Text = dgrdItems.Item(5, indexrow).Value
                frmPurchaseOrderAdd.txtItemName.Text = dgrdItems.Item(2, indexrow).Value
                frmPurchaseOrderAdd.txtSize.Text = dgrdItems.Item(4, indexrow).Value

                Me.Close()
            Else
                MsgBox("Please Select Record First!", MsgBoxStyle.Critical)
            End If
        Catch ex As Exception
            ' Unlike the double-click path, a failure here is shown to the user.
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try

    End Sub

    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click
        ' Closing without picking needs confirmation. The other form's fields stay unchanged.
        If MsgBox("Are You Sure To Close " & Me.Text & " ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            Me.Close()
        End If
    End Sub
End Class
