' Lets the user pick a row from the Items table and copy its values into the fields of
' frmPurchaseAdd. On load, the table adapter fills the grid. Each of four text boxes then runs a
' prefix search on its own column, and each search replaces the grid's data source with a new
' DataSet. A double-click, or the toolbar button after a click, copies columns 0, 9, 7 and 2 of
' the current row and closes the form. Flag records whether the grid has been clicked since its
' data last changed.
Imports System.Data.SqlClient

Public Class frmPurchaseAddSelectItem

    ''' <summary>
    ''' Shared by all four search handlers. Each handler opens it only while it is Closed, so the
    ''' first search opens it and later searches reuse it.
    ''' </summary>
    Dim conn As New SqlConnection(My.Settings.BravaZaConnectionString)
    Dim str As String
    ''' <summary>
    ''' Set by a grid click and cleared whenever the grid is rebound. The toolbar select button
    ''' copies nothing while it is False.
    ''' </summary>
    Dim Flag As Boolean

    Private Sub frmPurchaseAddSelectItem_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ShowSearchBoxes(Me)
        Me.ItemsTableAdapter.Fill(Me.BravaZaDataSet.Items)

    End Sub

    Private Sub txtISBN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtISBN.Click

    End Sub

    Private Sub txtISBN_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtISBN.TextChanged
        Try
            If conn.State = ConnectionState.Closed Then
                conn.Open()
            End If
            ' Prefix match: typing "Ab" returns rows whose ItemName starts with "Ab", and an empty
            ' box becomes LIKE '%', which matches every non-null ItemName. The text is passed as a
            ' parameter, so a typed % or _ still works as a wildcard.
            Dim da As New SqlDataAdapter("Select * from Items where ItemName LIKE @Search + '%'", conn)
            da.SelectCommand.Parameters.AddWithValue("@Search", txtISBN.Text)
            Dim DS As New DataSet
            da.Fill(DS, "Items")
            ' Rebinding raises DataSourceChanged, which resets Flag, so the user must click a row
            ' in the new results before using the toolbar button.
            dgrdItems.DataSource = DS.Tables(0)
            txtTotalItems.Text = dgrdItems.RowCount
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub txtBookCategory_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtBookCategory.Click

    End Sub

    Private Sub txtBookCategory_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtBookCategory.TextChanged
        Try
            If conn.State = ConnectionState.Closed Then
                conn.Open()
            End If
            ' Same search pattern, matched against the ItemCategory column.
            Dim da As New SqlDataAdapter("Select * from Items where ItemCategory LIKE @Search + '%'", conn)
            da.SelectCommand.Parameters.AddWithValue("@Search", txtBookCategory.Text)
            Dim DS As New DataSet
            da.Fill(DS, "Items")
            dgrdItems.DataSource = DS.Tables(0)
            txtTotalItems.Text = dgrdItems.RowCount
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub txtPublisher_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPublisher.Click

    End Sub

    Private Sub txtPublisher_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPublisher.TextChanged

        Try
            If conn.State = ConnectionState.Closed Then
                conn.Open()
            End If
            ' Same search pattern, but this box filters on the Size column.
            Dim da As New SqlDataAdapter("Select * from Items where Size LIKE @Search + '%'", conn)
            da.SelectCommand.Parameters.AddWithValue("@Search", txtPublisher.Text)
            Dim DS As New DataSet
            da.Fill(DS, "Items")
            dgrdItems.DataSource = DS.Tables(0)
            txtTotalItems.Text = dgrdItems.RowCount
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub txtAuthor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtAuthor.Click

    End Sub

    Private Sub txtAuthor_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAuthor.TextChanged
        Try
            If conn.State = ConnectionState.Closed Then
                conn.Open()
            End If
            ' Same search pattern, but this box filters on the Standard column.
            Dim da As New SqlDataAdapter("Select * from Items where Standard LIKE @Search + '%'", conn)
            da.SelectCommand.Parameters.AddWithValue("@Search", txtAuthor.Text)
            Dim DS As New DataSet
            da.Fill(DS, "Items")
            dgrdItems.DataSource = DS.Tables(0)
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
    ''' <summary>
    ''' Rows chosen before a rebind no longer count as selected, whether the rebind comes from a
    ''' search or anything else.
    ''' </summary>
    Private Sub dgrdItems_DataSourceChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgrdItems.DataSourceChanged
        Flag = False
    End Sub

    Private Sub dgrdItems_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgrdItems.DoubleClick
        Try
            ' CurrentRow is Nothing when the grid has no rows, and the resulting exception is
            ' swallowed below, so a double-click on an empty grid does nothing.
            Dim row As Integer = dgrdItems.CurrentRow.Index

            row = dgrdItems.CurrentRow.Index
            ' Columns are read by position: 0 is the item number, 9 the quantity in stock, 7 the
            ' sale price and 2 the name. The Items column order, used by both the adapter and
            ' Select *, must keep these positions.
            frmPurchaseAdd.txtItemNo.Text = dgrdItems.Item(0, row).Value
            frmPurchaseAdd.txtQtyInStock.Text = dgrdItems.Item(9, row).Value
            frmPurchaseAdd.txtSalePrice.Text = dgrdItems.Item(7, row).Value
            frmPurchaseAdd.txtItemName.Text = dgrdItems.Item(2, row).Value
            ' Closing here returns the user to frmPurchaseAdd, whose boxes now hold the copied
            ' values.
            Me.Close()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        Try
            ' Flag is False until the user clicks the grid, and again after every rebind, so this
            ' branch needs an explicit click.
            If Flag = True Then
                Dim row As Integer = dgrdItems.CurrentRow.Index
                frmPurchaseAdd.txtItemNo.Text = dgrdItems.Item(0, row).Value
                frmPurchaseAdd.txtQtyInStock.Text = dgrdItems.Item(9, row).Value
                frmPurchaseAdd.txtSalePrice.Text = dgrdItems.Item(7, row).Value
                frmPurchaseAdd.txtItemName.Text = dgrdItems.Item(2, row).Value
                Me.Close()
            Else
                MsgBox("Please Select Record First!", vbCritical)
            End If
        Catch ex As Exception
            MsgBox(ex.Message, vbCritical)
        End Try
    End Sub

  
    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click
        ' The form closes only on Yes; No leaves it open with the current search intact.
        If MsgBox("Are You Sure To Close " & Me.Text & " ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            Me.Close()
        End If
    End Sub
End Class
