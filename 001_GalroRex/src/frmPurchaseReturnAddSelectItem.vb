Imports System.Data.SqlClient
Public Class frmPurchaseReturnAddSelectItem
    ''' <summary>
    ''' One connection is shared by all four search handlers; each opens it only if it is closed,
    ''' and nothing in this form closes it.
    ''' </summary>
    Dim conn As New SqlConnection(My.Settings.BravaZaConnectionString)
    Dim str As String
    ''' <summary>
    ''' Set by any click on the grid and reset when the grid is refilled, so Select refuses until
    ''' the current results have been clicked.
    ''' </summary>
    Dim Flag As Boolean

    ''' <summary>
    ''' Before any search is typed, the whole Items table is filled into the typed dataset.
    ''' </summary>
    Private Sub frmPurchaseReturnAddSelectItem_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ShowSearchBoxes(Me)
        Me.ItemsTableAdapter.Fill(Me.BravaZaDataSet.Items)
    End Sub

    Private Sub txtISBN_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtISBN.Click

    End Sub
    ''' <summary>
    ''' Each keystroke reruns the query and builds a new DataSet, so the grid always shows only the
    ''' newest result. The text is sent as a parameter, but it still feeds a LIKE pattern: typing
    ''' "Ma" matches names beginning with "Ma", and a typed % or _ still acts as a wildcard. Empty
    ''' text matches every row whose ItemName is not null.
    ''' </summary>
    Private Sub txtISBN_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtISBN.TextChanged
        Try
            If conn.State = ConnectionState.Closed Then conn.Open()
            Dim DBalter As New SqlDataAdapter("Select * from Items where ItemName LIKE @Search + '%'", conn)
            DBalter.SelectCommand.Parameters.AddWithValue("@Search", txtISBN.Text)
            Dim Ds As New DataSet()
            DBalter.Fill(Ds, "Items")
            ' Replacing the DataSource raises DataSourceChanged, which clears Flag. A row clicked
            ' before this keystroke therefore no longer counts for Select.
            dgrdItems.DataSource = Ds.Tables(0)
            txtTotalItems.Text = dgrdItems.RowCount
        Catch ex As Exception
            ' A failed open or query shows the error text and leaves the grid with its previous
            ' rows.
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub txtBookCategory_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtBookCategory.Click

    End Sub
    ''' <summary>
    ''' Works the same as the ItemName search, but matches a prefix of ItemCategory.
    ''' </summary>
    Private Sub txtBookCategory_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtBookCategory.TextChanged
        Try
            If conn.State = ConnectionState.Closed Then conn.Open()
            Dim DBalter As New SqlDataAdapter("Select * from Items where ItemCategory LIKE @Search + '%'", conn)
            DBalter.SelectCommand.Parameters.AddWithValue("@Search", txtBookCategory.Text)
            Dim Ds As New DataSet()
            DBalter.Fill(Ds, "Items")
            dgrdItems.DataSource = Ds.Tables(0)
            txtTotalItems.Text = dgrdItems.RowCount
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub txtPublisher_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPublisher.Click

    End Sub
    ''' <summary>
    ''' Works the same as the ItemName search, but matches a prefix of the Size column.
    ''' </summary>
    Private Sub txtPublisher_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPublisher.TextChanged
        Try
            If conn.State = ConnectionState.Closed Then conn.Open()
            Dim DBalter As New SqlDataAdapter("Select * from Items where Size LIKE @Search + '%'", conn)
            DBalter.SelectCommand.Parameters.AddWithValue("@Search", txtPublisher.Text)
            Dim Ds As New DataSet()
            DBalter.Fill(Ds, "Items")
            dgrdItems.DataSource = Ds.Tables(0)
            txtTotalItems.Text = dgrdItems.RowCount
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub txtAuthor_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAuthor.Click

    End Sub
    ''' <summary>
    ''' Works the same as the ItemName search, but matches a prefix of the Standard column.
    ''' </summary>
    Private Sub txtAuthor_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAuthor.TextChanged
        Try
            If conn.State = ConnectionState.Closed Then conn.Open()
            Dim DBalter As New SqlDataAdapter("Select * from Items where Standard LIKE @Search + '%'", conn)
            DBalter.SelectCommand.Parameters.AddWithValue("@Search", txtAuthor.Text)
            Dim Ds As New DataSet()
            DBalter.Fill(Ds, "Items")
            dgrdItems.DataSource = Ds.Tables(0)
            txtTotalItems.Text = dgrdItems.RowCount
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub dgrdItems_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgrdItems.CellContentClick

    End Sub

    Private Sub dgrdItems_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgrdItems.Click
        Flag = True
    End Sub
    Private Sub dgrdItems_DataSourceChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgrdItems.DataSourceChanged
        Flag = False
    End Sub

    ''' <summary>
    ''' Double-clicking skips the Flag check, because the double-click itself picks the row.
    ''' </summary>
    Private Sub dgrdItems_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgrdItems.DoubleClick
        Try
            Dim i As Integer = dgrdItems.CurrentRow.Index
            i = dgrdItems.CurrentRow.Index
            ' Cells are read by column position in the Items result, so a change in the table's
            ' column order changes what reaches the other form. Cells 0, 9, 7 and 2 fill item
            ' number, stock quantity, sale price and item name.
            frmPurchaseReturnAdd.txtItemNo.Text = dgrdItems.Item(0, i).Value.ToString()
            frmPurchaseReturnAdd.txtQtyInStock.Text = dgrdItems.Item(9, i).Value.ToString()
            frmPurchaseReturnAdd.txtSalePrice.Text = dgrdItems.Item(7, i).Value.ToString() 'db column no
            frmPurchaseReturnAdd.txtItemName.Text = dgrdItems.Item(2, i).Value.ToString() 'db column no
            ' If there is no current row or a cell is null, the exception skips Close and shows no
            ' message, so the window stays open.
            Me.Close()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Select copies the same four cells as a double-click, but only after the grid has been
    ''' clicked since its last refill.
    ''' </summary>
    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        Try
            If Flag = True Then
                Dim i As Integer = dgrdItems.CurrentRow.Index
                frmPurchaseReturnAdd.txtItemNo.Text = dgrdItems.Item(0, i).Value.ToString()
                frmPurchaseReturnAdd.txtQtyInStock.Text = dgrdItems.Item(9, i).Value.ToString()
                frmPurchaseReturnAdd.txtSalePrice.Text = dgrdItems.Item(7, i).Value.ToString() 'db column no
                frmPurchaseReturnAdd.txtItemName.Text = dgrdItems.Item(2, i).Value.ToString() 'db column no
                Me.Close()
            Else
                MsgBox("Please Select Record First!", MsgBoxStyle.Critical)
            End If
        Catch ex As Exception
            ' Unlike the double-click, a failure here is reported to the user.
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click
        ' Closing asks for confirmation first, and the prompt quotes the form's caption.
        If MsgBox("Are You Sure To Close " & Me.Text & " ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            Me.Close()
        End If
    End Sub
End Class
