' Lets the user pick a vendor for the purchase-return entry form. Typing in either search box
' reloads the grid with vendors whose name or city starts with the typed text. Picking a row
' copies its vendor fields into frmPurchaseReturnAdd and closes this form. A double-click picks
' the current row at once, but the toolbar button works only after a click on the grid has set
' Flag, and every refill of the grid clears Flag.
Imports System.Data.SqlClient
Public Class frmPurchaseReturnAddSelectVendor
    ''' <summary>
    ''' Opened by the first search, then left open and reused by both search handlers.
    ''' </summary>
    Dim conn As New SqlConnection(My.Settings.BravaZaConnectionString)
    Dim str As String
    ''' <summary>
    ''' True only after a click on the grid since its rows were last replaced.
    ''' </summary>
    Dim Flag As Boolean
    Private Sub frmPurchaseReturnAddSelectVendor_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ShowSearchBoxes(Me)
        ' Shows the full vendor list before any search text is typed.
        Me.VendorTableAdapter.Fill(Me.BravaZaDataSet.Vendor)
    End Sub
    Private Sub txtISBN_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtISBN.Click

    End Sub
    Private Sub txtISBN_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtISBN.TextChanged
        Try
            If conn.State = ConnectionState.Closed Then
                conn.Open()
            End If
            ' Appending '%' gives a prefix match, so "Ab" matches names such as "Abbot"; empty
            ' text matches every row with a non-null name.
            Dim a As New SqlDataAdapter("Select * from Vendor where VendorName LIKE @Search + '%'", conn)
            a.SelectCommand.Parameters.AddWithValue("@Search", txtISBN.Text)
            Dim ds As New DataSet
            a.Fill(ds, "Vendor")

            ' Replacing the DataSource raises DataSourceChanged, which clears Flag.
            dgrdItems.DataSource = ds.Tables(0)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub txtBookCategory_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtBookCategory.Click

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
            Dim i As Integer
            i = dgrdItems.CurrentRow.Index
            ' Cells are read by position: 0 is the vendor number, 1 the name, 2 and 3 are joined
            ' with ", " as the address, and 5 is the amount.
            frmPurchaseReturnAdd.txtVendorNo.Text = dgrdItems(0, i).Value()
            frmPurchaseReturnAdd.txtVendorName.Text = dgrdItems(1, i).Value()
            frmPurchaseReturnAdd.txtAddress.Text = dgrdItems(2, i).Value() & ", " & dgrdItems(3, i).Value()
            frmPurchaseReturnAdd.txtVendorAmount.Text = dgrdItems(5, i).Value()
            frmPurchaseReturnAdd.txtItemNo.Select()
            Close()

        Catch ex As Exception
        End Try
    End Sub
    Private Sub txtBookCategory_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtBookCategory.TextChanged
        Try
            If conn.State = ConnectionState.Closed Then
                conn.Open()
            End If
            ' Same as the name search, but matches the start of City.
            Dim a As New SqlDataAdapter("Select * from Vendor where City LIKE @Search + '%'", conn)
            a.SelectCommand.Parameters.AddWithValue("@Search", txtBookCategory.Text)
            Dim ds As New DataSet
            a.Fill(ds, "Vendor")

            dgrdItems.DataSource = ds.Tables(0)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        Try
            ' A click on the grid since the last refill is required, so a stale or unclicked row
            ' is not copied.
            If Flag = True Then
                Dim i As Integer
                i = dgrdItems.CurrentRow.Index
                frmPurchaseReturnAdd.txtVendorNo.Text = dgrdItems(0, i).Value()
                frmPurchaseReturnAdd.txtVendorName.Text = dgrdItems(1, i).Value()
                frmPurchaseReturnAdd.txtAddress.Text = dgrdItems(2, i).Value() & ", " & dgrdItems(3, i).Value()
                frmPurchaseReturnAdd.txtVendorAmount.Text = dgrdItems(5, i).Value()
                frmPurchaseReturnAdd.txtItemNo.Select()

                Me.Close()
                Flag = False
            Else
                MsgBox("Please Select Record First!", MsgBoxStyle.Critical)
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click
        ' Closes only when the user answers Yes.
        If MsgBox("Are You Sure To Close " & Me.Text & " ?", MsgBoxStyle.YesNo + MsgBoxStyle.Question) = MsgBoxResult.Yes Then
            Me.Close()
        End If
    End Sub

End Class
