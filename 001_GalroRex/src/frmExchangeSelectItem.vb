' Lets the user find a row in the Items table and copy its details into frmExchange's text boxes.
' Four search boxes each run a prefix LIKE query on one column over the shared connection, rebind
' the grid to the result and show its row count. A row is taken either by double-clicking the grid
' or by the toolbar Select button, which also requires a grid click since the grid was last bound.
' Both paths write fixed grid column positions into frmExchange and then close this form, which
' closes the connection.
Imports System.Data.SqlClient
Public Class frmExchangeSelectItem
    ''' <summary>
    ''' All four searches share this one connection. It is opened on the first search and stays
    ''' open until the form closes, so each handler opens it only while it is Closed.
    ''' </summary>
    Dim conn As New SqlConnection(My.Settings.BravaZaConnectionString)
    Dim str As String
    Private Sub frmExchangeSelectItem_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ShowSearchBoxes(Me)
        ' The typed dataset is filled with every Items row at load, while each search later sets
        ' the grid's DataSource to a new untyped table.
        Me.ItemsTableAdapter.Fill(Me.BravaZaDataSet.Items)

    End Sub
    Private Sub frmExchangeSelectItem_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        ' Runs however the form closes, including both Select paths and the close button, so the
        ' connection opened by the first search is released here; if no search ran, the connection
        ' was never opened.
        conn.Close()
    End Sub
    Private Sub txtISBN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtISBN.Click

    End Sub

    Private Sub txtISBN_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtISBN.TextChanged
        Try

            If conn.State = ConnectionState.Closed Then
                conn.Open()
            End If
            Dim adpt As New SqlDataAdapter("Select * from Items where ItemName LIKE @ItemName", conn)
            ' The typed text becomes a prefix pattern: typing Ab sends Ab%, which matches names
            ' beginning with Ab, and clearing the box sends just %, which matches every row whose
            ' ItemName is not null. A % or _ typed by the user also acts as a wildcard.
            adpt.SelectCommand.Parameters.AddWithValue("@ItemName", txtISBN.Text & "%")
            Dim myds As New DataSet
            adpt.Fill(myds, "Items")
            ' A new DataSet is built on every keystroke, and assigning its table raises
            ' DataSourceChanged, which clears Flag, so an earlier grid click no longer counts as a
            ' selection.
            dgrdItems.DataSource = myds.Tables(0)
            txtTotalItems.Text = dgrdItems.RowCount
        Catch ex As Exception
            ' A failed open or query shows the message and leaves the grid on its previous result.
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
            Dim adpt As New SqlDataAdapter("Select * from Items where ItemCategory LIKE @ItemCategory", conn)
            ' Same prefix search as the ItemName box but on ItemCategory, so the text Fic gives
            ' the pattern Fic%.
            adpt.SelectCommand.Parameters.AddWithValue("@ItemCategory", txtBookCategory.Text & "%")
            Dim myds As New DataSet
            adpt.Fill(myds, "Items")
            dgrdItems.DataSource = myds.Tables(0)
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
            Dim adpt As New SqlDataAdapter("Select * from Items where Size LIKE @Size", conn)
            ' This box filters the Size column with the same prefix pattern.
            adpt.SelectCommand.Parameters.AddWithValue("@Size", txtPublisher.Text & "%")
            Dim myds As New DataSet
            adpt.Fill(myds, "Items")
            dgrdItems.DataSource = myds.Tables(0)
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
            Dim adpt As New SqlDataAdapter("Select * from Items where Standard LIKE @Standard", conn)
            ' This box filters the Standard column, again by prefix.
            adpt.SelectCommand.Parameters.AddWithValue("@Standard", txtAuthor.Text & "%")
            Dim myds As New DataSet
            adpt.Fill(myds, "Items")
            dgrdItems.DataSource = myds.Tables(0)
            txtTotalItems.Text = dgrdItems.RowCount
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub dgrdItems_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgrdItems.CellContentClick

    End Sub
    ''' <summary>
    ''' Set by any click on the grid and cleared after a successful Select or when the grid is
    ''' refilled. While it is False, Select shows a prompt instead.
    ''' </summary>
    Dim Flag As Boolean
    Private Sub dgrdItems_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dgrdItems.Click
        ' Any click on the grid, including headers or empty area, sets Flag without checking that
        ' a row is current.
        Flag = True
    End Sub
    Private Sub dgrdItems_DataSourceChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgrdItems.DataSourceChanged
        Flag = False
    End Sub

    Private Sub dgrdItems_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dgrdItems.DoubleClick
        Try
            ' Double-click does not check Flag. With no current row, CurrentRow is Nothing, and
            ' the exception is caught and shown.
            Dim currentrowindex As Integer = dgrdItems.CurrentRow.Index
            ' Cells are read by position, so the bound table's column order decides each field:
            ' column 0 goes to txtItemNo, 2 to txtItemName, 7 and 8 to the prices, 9 to stock and
            ' 3 to txtAuthor. A DBNull cell fails conversion to text, and fields already set keep
            ' their new values while this form stays open.
            frmExchange.txtItemNo.Text = dgrdItems.Item(0, currentrowindex).Value
            frmExchange.txtItemName.Text = dgrdItems.Item(2, currentrowindex).Value
            frmExchange.txtCostPrice.Text = dgrdItems.Item(7, currentrowindex).Value
            frmExchange.txtSalePrice.Text = dgrdItems.Item(8, currentrowindex).Value
            frmExchange.txtQtyInStock.Text = dgrdItems.Item(9, currentrowindex).Value
            frmExchange.txtAuthor.Text = dgrdItems.Item(3, currentrowindex).Value
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        Try
            ' Copies the same six cells as double-click, but only after a grid click since the
            ' last rebind.
            If Flag = True Then
                Dim currentrowindex As Integer = dgrdItems.CurrentRow.Index
                frmExchange.txtItemNo.Text = dgrdItems.Item(0, currentrowindex).Value
                frmExchange.txtItemName.Text = dgrdItems.Item(2, currentrowindex).Value
                frmExchange.txtCostPrice.Text = dgrdItems.Item(7, currentrowindex).Value
                frmExchange.txtSalePrice.Text = dgrdItems.Item(8, currentrowindex).Value
                frmExchange.txtQtyInStock.Text = dgrdItems.Item(9, currentrowindex).Value
                frmExchange.txtAuthor.Text = dgrdItems.Item(3, currentrowindex).Value
                Flag = False
                Me.Close()
            Else
                MsgBox("Please Select Record First!", MsgBoxStyle.Critical)
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click
        ' The prompt names the form by its title; answering No leaves the form open with its grid
        ' and connection unchanged.
        If MsgBox("Are You Sure To Close " & Me.Text & " ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            Me.Close()
        End If
    End Sub
End Class
