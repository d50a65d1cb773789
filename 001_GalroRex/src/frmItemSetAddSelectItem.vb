''' <summary>
''' Lets the user pick an item from the Items list and copies its number, name and price into
''' frmItemSetAdd's text boxes, then closes. Load fills Items from the database, and a double-click
''' on the grid does what the Select button does.
''' </summary>
Public Class frmItemSetAddSelectItem
    Private Sub frmItemSetAddSelectItem_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.ItemsTableAdapter.Fill(Me.BravaZaDataSet.Items)
    End Sub

    Private Sub dgrdItems_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgrdItems.DoubleClick
        btnSelect.PerformClick()
    End Sub

    Private Sub btnSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelect.Click
        Try
            ' Cells follow the designer's column order: 0 ItemNo, 2 ItemName, 3 SellingPrice.
            Dim index As Integer = dgrdItems.CurrentRow.Index
            frmItemSetAdd.txtItemNo.Text = dgrdItems.Item(0, index).Value
            frmItemSetAdd.txtItemName.Text = dgrdItems.Item(2, index).Value
            frmItemSetAdd.txtPrice.Text = dgrdItems.Item(3, index).Value
            Me.Close()
        Catch ex As Exception
            ' Reached when the grid has no current row, since CurrentRow is then Nothing and
            ' reading Index throws.
            MsgBox("Please Select Record First!", MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
End Class
