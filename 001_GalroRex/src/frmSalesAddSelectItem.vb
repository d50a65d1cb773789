' Lets the user pick an item for a sale. The form loads every Items row, and typing into any of
' four search boxes re-queries Items with a prefix match on one column and rebinds the grid to the
' result. Double-clicking a row, or clicking a row and then pressing the first toolbar button,
' copies that row's cells into frmSalesAdd and closes the form. All searches share the one
' SqlConnection field, which is opened on first use and closed when the form closes. Flag records
' whether the grid has been clicked since its data source last changed.
Imports System.Data.SqlClient

Public Class frmSalesAddSelectItem
    ''' <summary>
    ''' Shared by all four search handlers so each keystroke reuses one open connection instead of
    ''' opening a new one.
    ''' </summary>
    Dim conn As New SqlConnection(My.Settings.BravaZaConnectionString)
    Dim str As String
    ''' <summary>
    ''' True only after a grid click that has not been followed by a rebind, which is what the
    ''' select button requires.
    ''' </summary>
    Dim Flag As Boolean
    Private Sub frmSalesAddSelectItem_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ShowSearchBoxes(Me)
        ' Fills the typed dataset's Items table, giving the starting list before any search text
        ' is typed.
        Me.ItemsTableAdapter.Fill(Me.BravaZaDataSet.Items)

    End Sub

    Private Sub frmSalesAddSelectItem_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Ends the connection the search handlers left open.
        conn.Close()
    End Sub

    Private Sub txtISBN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtISBN.Click

    End Sub

    Private Sub txtISBN_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtISBN.TextChanged

        Try
            ' The connection is opened only on the first search and then stays open, because a
            ' data adapter's Fill leaves an already-open connection open.
            If conn.State = ConnectionState.Closed Then
                conn.Open()
            End If
            Dim adp As SqlDataAdapter
            Dim ds As DataSet

            ' Prefix match on ItemName: typing "Ma" matches "Math" and "Maths Guide", and an empty
            ' box becomes '%', which matches every non-null name. Any % or _ typed by the user
            ' acts as a wildcard too.
            adp = New SqlDataAdapter("Select * from Items where ItemName LIKE @search + '%'", conn)
            adp.SelectCommand.Parameters.AddWithValue("@search", txtISBN.Text)
            ds = New DataSet

            adp.Fill(ds, "Items")

            ' Binding a new table raises DataSourceChanged, which clears Flag, so a row clicked
            ' before this search no longer counts as selected.
            dgrdItems.DataSource = ds.Tables(0)
            ' The integer row count is converted implicitly to text.
            txtTotalItems.Text = dgrdItems.RowCount

        Catch ex As Exception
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
            Dim adp As SqlDataAdapter
            Dim ds As DataSet

            ' Same prefix search as the box above, but on ItemCategory.
            adp = New SqlDataAdapter("Select * from Items where ItemCategory LIKE @search + '%'", conn)
            adp.SelectCommand.Parameters.AddWithValue("@search", txtBookCategory.Text)
            ds = New DataSet

            adp.Fill(ds, "Items")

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
            Dim adp As SqlDataAdapter
            Dim ds As DataSet

            ' Same prefix search, filtering on the Size column.
            adp = New SqlDataAdapter("Select * from Items where Size LIKE @search + '%'", conn)
            adp.SelectCommand.Parameters.AddWithValue("@search", txtPublisher.Text)
            ds = New DataSet

            adp.Fill(ds, "Items")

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
            Dim adp As SqlDataAdapter
            Dim ds As DataSet

            ' Same prefix search, filtering on the Standard column.
            adp = New SqlDataAdapter("Select * from Items where Standard LIKE @search + '%'", conn)
            adp.SelectCommand.Parameters.AddWithValue("@search", txtAuthor.Text)
            ds = New DataSet

            adp.Fill(ds, "Items")

            dgrdItems.DataSource = ds.Tables(0)
            txtTotalItems.Text = dgrdItems.RowCount
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub dgrdItems_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgrdItems.CellContentClick

    End Sub

    Private Sub dgrdItems_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dgrdItems.Click
        Flag = True
    End Sub
    Private Sub dgrdItems_DataSourceChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgrdItems.DataSourceChanged
        Flag = False
    End Sub
    Private Sub dgrdItems_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dgrdItems.DoubleClick
        Try

            Dim index As Integer
            ' If there is no current row, or a cell holds a database null, this throws and the
            ' Catch shows the error and leaves the form open.
            index = dgrdItems.CurrentRow.Index
            ' Cells are read by column position, so this depends on the grid's column order: 0 is
            ' the item number, 1 goes to txtAuthor, 2 is the name, 3 goes to txtStd, 7 and 8 are
            ' the cost and sale prices, and 9 is the stock quantity.
            frmSalesAdd.txtItemNo.Text = dgrdItems.Item(0, index).Value
            frmSalesAdd.txtItemName.Text = dgrdItems.Item(2, index).Value
            frmSalesAdd.txtCostPrice.Text = dgrdItems.Item(7, index).Value
            frmSalesAdd.txtSalePrice.Text = dgrdItems.Item(8, index).Value
            frmSalesAdd.txtQtyInStock.Text = dgrdItems.Item(9, index).Value
            frmSalesAdd.txtAuthor.Text = dgrdItems.Item(1, index).Value
            frmSalesAdd.txtStd.Text = dgrdItems.Item(3, index).Value
            Me.Close()


        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try

    End Sub

    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        Try

            ' Refuses to copy until a row has been clicked since the last rebind, so a stale
            ' current row left from an earlier search is not used.
            If Flag = True Then
                Dim ind As Integer
                ind = dgrdItems.CurrentRow.Index

                ' Same column mapping as the double-click handler, and the same exceptions apply
                ' if there is no current row or a cell holds a database null.
                frmSalesAdd.txtItemNo.Text = dgrdItems.Item(0, ind).Value
                frmSalesAdd.txtItemName.Text = dgrdItems.Item(2, ind).Value
                frmSalesAdd.txtCostPrice.Text = dgrdItems.Item(7, ind).Value
                frmSalesAdd.txtSalePrice.Text = dgrdItems.Item(8, ind).Value
                frmSalesAdd.txtQtyInStock.Text = dgrdItems.Item(9, ind).Value
                frmSalesAdd.txtAuthor.Text = dgrdItems.Item(1, ind).Value
                frmSalesAdd.txtStd.Text = dgrdItems.Item(3, ind).Value
                Me.Close()

            Else
                MsgBox("Please Select Record First!", MsgBoxStyle.Critical)
            End If

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try

    End Sub

    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click
        Dim ans As Integer
        ans = MsgBox("Are You Sure To Close " & Me.Text & " ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo)
        ' 6 is the value MsgBox returns for Yes; No leaves the form open.
        If ans = 6 Then
            Me.Close()
        End If
    End Sub
End Class
