' A lookup dialog lists rows of the Items table in a grid and narrows them with a prefix search on
' one column per search box. It copies the chosen row into frmDamageStockAdd and then closes. The
' form's single connection opens on the first search and is reused by every later search until
' FormClosed closes it. Each search replaces the grid's data source, which fires DataSourceChanged
' and clears Flag. The toolbar Select button then needs a fresh click on the new results, while a
' double-click copies the current row without that check.
Imports System.Data.SqlClient
Public Class frmDamageStockSelectItem
    ''' <summary>
    ''' All four search handlers share this connection, and a handler opens it only when it finds it
    ''' closed.
    ''' </summary>
    Dim conn As New SqlConnection(My.Settings.BravaZaConnectionString)
    Dim str As String
    Private Sub frmDamageStockSelectItem_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ShowSearchBoxes(Me)
        ' The first fill goes through the designer's table adapter rather than conn, so the
        ' counter starts at the size of the full list.
        Me.ItemsTableAdapter.Fill(Me.BravaZaDataSet.Items)

        txtTotalItems.Text = dgrdItems.RowCount
    End Sub
    Private Sub frmDamageStockSelectItem_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        conn.Close()
    End Sub
    Private Sub txtISBN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtISBN.Click

    End Sub

    ''' <summary>
    ''' Runs on every keystroke and queries the database again each time. The text gets a trailing
    ''' %, so typing "ab" gives the pattern "ab%" and matches titles that start with ab. Clearing
    ''' the box gives "%", which matches every row whose BookTitle is not NULL. Any % or _ the user
    ''' types also acts as a wildcard.
    ''' </summary>
    Private Sub txtISBN_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtISBN.TextChanged
        Try

            If conn.State = ConnectionState.Closed Then
                conn.Open()
            End If
            ' Because conn is already open, Fill leaves it open afterwards, so the same open
            ' connection carries over from one search to the next.
            Dim da As SqlDataAdapter = New SqlDataAdapter("Select * from Items where BookTitle LIKE @Search", conn)
            da.SelectCommand.Parameters.AddWithValue("@Search", txtISBN.Text & "%")
            Dim ds As DataSet = New DataSet
            da.Fill(ds, "Items")
            ' Each search builds a new DataSet, and binding it here replaces the previous results
            ' and fires DataSourceChanged.
            dgrdItems.DataSource = ds.Tables(0)
            txtTotalItems.Text = dgrdItems.RowCount
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub txtBookCategory_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtBookCategory.Click

    End Sub

    ''' <summary>
    ''' Runs the same prefix search as the title box, this time on BookCategory.
    ''' </summary>
    Private Sub txtBookCategory_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtBookCategory.TextChanged
        Try

            If conn.State = ConnectionState.Closed Then
                conn.Open()
            End If
            Dim da As SqlDataAdapter = New SqlDataAdapter("Select * from Items where BookCategory LIKE @Search", conn)
            da.SelectCommand.Parameters.AddWithValue("@Search", txtBookCategory.Text & "%")
            Dim ds As DataSet = New DataSet
            da.Fill(ds, "Items")
            dgrdItems.DataSource = ds.Tables(0)
            txtTotalItems.Text = dgrdItems.RowCount
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub txtPublisher_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPublisher.Click

    End Sub

    ''' <summary>
    ''' Runs the same prefix search, but the column it filters is Size.
    ''' </summary>
    Private Sub txtPublisher_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPublisher.TextChanged
        Try

            If conn.State = ConnectionState.Closed Then
                conn.Open()
            End If
            Dim da As SqlDataAdapter = New SqlDataAdapter("Select * from Items where Size LIKE @Search", conn)
            da.SelectCommand.Parameters.AddWithValue("@Search", txtPublisher.Text & "%")
            Dim ds As DataSet = New DataSet
            da.Fill(ds, "Items")
            dgrdItems.DataSource = ds.Tables(0)
            txtTotalItems.Text = dgrdItems.RowCount
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub txtAuthor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtAuthor.Click

    End Sub

    ''' <summary>
    ''' Runs the same prefix search on the Standard column.
    ''' </summary>
    Private Sub txtAuthor_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtAuthor.TextChanged
        Try

            If conn.State = ConnectionState.Closed Then
                conn.Open()
            End If
            Dim da As SqlDataAdapter = New SqlDataAdapter("Select * from Items where Standard LIKE @Search", conn)
            da.SelectCommand.Parameters.AddWithValue("@Search", txtAuthor.Text & "%")
            Dim ds As DataSet = New DataSet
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
    ''' Set by any click on the grid and cleared when the grid is refilled, so Select needs a click
    ''' on the current results.
    ''' </summary>
    Dim Flag As Boolean
    Private Sub dgrdItems_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dgrdItems.Click
        Flag = True
    End Sub
    Private Sub dgrdItems_DataSourceChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgrdItems.DataSourceChanged
        Flag = False
    End Sub


    Private Sub dgrdItems_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgrdItems.DoubleClick
        Try

            Dim index As Integer
            ' An empty grid has no current row, so this throws. A message is shown and the
            ' dialog stays open.
            index = dgrdItems.CurrentRow.Index
            ' Columns 0, 2, 7 and 9 are read by position, so reordering the Items columns or the
            ' grid's columns changes what ends up in each field of frmDamageStockAdd.
            frmDamageStockAdd.txtItemNo.Text = dgrdItems.Item(0, index).Value
            frmDamageStockAdd.txtItemName.Text = dgrdItems.Item(2, index).Value
            frmDamageStockAdd.txtCostPrice.Text = dgrdItems.Item(7, index).Value
            frmDamageStockAdd.txtQtyInStock.Text = dgrdItems.Item(9, index).Value


            ' Closing raises FormClosed, which closes conn.
            Me.Close()

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        Try
            ' A click anywhere on the grid, even on a header, sets Flag. This check therefore only
            ' catches the case of no click since the last refill, not an empty grid, which falls
            ' through to the Catch below.
            If Flag = True Then
                Dim index As Integer
                index = dgrdItems.CurrentRow.Index

                frmDamageStockAdd.txtItemNo.Text = dgrdItems.Item(0, index).Value
                frmDamageStockAdd.txtItemName.Text = dgrdItems.Item(2, index).Value
                frmDamageStockAdd.txtCostPrice.Text = dgrdItems.Item(7, index).Value
                frmDamageStockAdd.txtQtyInStock.Text = dgrdItems.Item(9, index).Value


                Me.Close()
            Else
                MsgBox("Please Select Record First!", MsgBoxStyle.Critical)
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click
        ' Asks for confirmation and names the form by its caption. Answering No leaves the dialog
        ' open.
        If MsgBox("Are You Sure To Close " + Me.Text + " ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            Me.Close()
        End If
    End Sub
End Class
