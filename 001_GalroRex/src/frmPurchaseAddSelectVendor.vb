' A vendor picker for the purchase-entry form. On load it fills the grid's vendor table, and each
' keystroke in either search box reruns a prefix query on the Vendor table, by name or by city,
' and rebinds the grid to the result. Choosing a row copies its vendor number, name, joined
' address and amount into frmPurchaseAdd's text boxes and closes this form. A row can be chosen by
' double-click, or by the toolbar button after a click. Flag records whether a row was clicked
' since the grid was last rebound.
Imports System.Data.Sql
Imports System.Data.SqlClient


Public Class frmPurchaseAddSelectVendor
    ''' <summary>
    ''' Both search handlers share this connection. It is opened on the first search and left open
    ''' for later queries.
    ''' </summary>
    Dim conn As New SqlConnection(My.Settings.BravaZaConnectionString)
    Dim str As String
    ''' <summary>
    ''' A grid click sets this True, and every rebind of the grid resets it to False. The toolbar
    ''' button therefore only transfers a row picked from the current results.
    ''' </summary>
    Dim Flag As Boolean
    Private Sub frmPurchaseAddSelectVendor_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ShowSearchBoxes(Me)
        Me.VendorTableAdapter.Fill(Me.BravaZaDataSet.Vendor)
    End Sub

    Private Sub txtISBN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtISBN.Click

    End Sub
    Private Sub txtISBN_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtISBN.TextChanged
        Try
            If conn.State = ConnectionState.Closed Then
                conn.Open()
            End If
            ' The parameter is joined with '%' in SQL, so typing "Ab" matches names beginning with
            ' "Ab", and an empty box matches every vendor.
            Dim da As New SqlDataAdapter("Select * from Vendor where VendorName LIKE @VendorName + '%'", conn)
            da.SelectCommand.Parameters.AddWithValue("@VendorName", txtISBN.Text)
            Dim ds As New DataSet
            da.Fill(ds, "Vendor")
            dgrdItems.DataSource = ds.Tables(0)

        Catch ex As Exception
            MsgBox(ex.Message)

        End Try

    End Sub

    Private Sub txtBookCategory_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtBookCategory.Click

    End Sub

    Private Sub dgrdItems_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgrdItems.CellContentClick

    End Sub

    Private Sub dgrdItems_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgrdItems.Click
        Flag = True
    End Sub
    Private Sub dgrdItems_DataSourceChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgrdItems.DataSourceChanged
        Flag = False
    End Sub

    Private Sub dgrdItems_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgrdItems.DoubleClick
        Try
            Dim i As Integer = dgrdItems.CurrentRow.Index
            ' Values are read by column position: 0 is the number, 1 the name, 2 and 3 are joined
            ' with ", " as the address, and 5 is the amount. Column 4 is not copied. This depends
            ' on Select * returning the table's columns in order.
            frmPurchaseAdd.txtVendorNo.Text = dgrdItems.Item(0, i).Value
            frmPurchaseAdd.txtVendorName.Text = dgrdItems.Item(1, i).Value
            frmPurchaseAdd.txtAddress.Text = dgrdItems.Item(2, i).Value & ", " & dgrdItems.Item(3, i).Value
            frmPurchaseAdd.txtVendorAmount.Text = dgrdItems.Item(5, i).Value
            ' The second Select runs last, so focus ends on txtItemNo.
            frmPurchaseAdd.txtSaleQty.Select()
            frmPurchaseAdd.txtItemNo.Select()
            Me.Close()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub txtBookCategory_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtBookCategory.TextChanged
        Try
            If conn.State = ConnectionState.Closed Then
                conn.Open()
            End If
            ' Same prefix search as the name box, but on City, so "Ka" lists vendors in cities
            ' beginning with "Ka".
            Dim da As New SqlDataAdapter("Select * from Vendor where City LIKE @City + '%'", conn)
            da.SelectCommand.Parameters.AddWithValue("@City", txtBookCategory.Text)
            Dim ds As New DataSet
            da.Fill(ds, "Vendor")
            dgrdItems.DataSource = ds.Tables(0)

        Catch ex As Exception
            MsgBox(ex.Message)

        End Try
    End Sub

    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        Try


            ' If no row was clicked, or a new search rebound the grid after the click, this shows
            ' a warning instead of copying.
            If Flag = True Then
                Dim i As Integer = dgrdItems.CurrentRow.Index
                frmPurchaseAdd.txtVendorNo.Text = dgrdItems.Item(0, i).Value
                frmPurchaseAdd.txtVendorName.Text = dgrdItems.Item(1, i).Value
                frmPurchaseAdd.txtAddress.Text = dgrdItems.Item(2, i).Value & ", " & dgrdItems.Item(3, i).Value
                frmPurchaseAdd.txtVendorAmount.Text = dgrdItems.Item(5, i).Value
                frmPurchaseAdd.txtItemNo.Select()
                frmPurchaseAdd.txtSaleQty.Select()
                Me.Close()
                Flag = False
            Else
                MsgBox("Please Select Record First!", MsgBoxStyle.Critical)
            End If

        Catch ex As Exception

        End Try
    End Sub

    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click

        ' The form closes only when the user answers Yes.
        If MsgBox("Are You Sure To Close " & Me.Text & " ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            Me.Close()

        End If
    End Sub
End Class
