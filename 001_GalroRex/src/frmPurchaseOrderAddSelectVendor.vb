' A vendor picker for frmPurchaseOrderAdd. On load it fills the grid from the typed dataset.
' Typing in either search box rebinds the grid to vendors whose name or city starts with the typed
' text. Double-clicking a row, or clicking a row and then the first toolbar button, copies the row
' into frmPurchaseOrderAdd's vendor number, name and address boxes and closes this form. Flag
' links these steps: a grid click sets it, and every rebinding clears it.
Imports System.Data.SqlClient
Public Class frmPurchaseOrderAddSelectVendor
    ''' <summary>
    ''' The connection opens on the first search and then stays open for the form's lifetime,
    ''' because each search handler opens it only when it is Closed.
    ''' </summary>
    Dim conn As New SqlConnection(My.Settings.BravaZaConnectionString)
    Dim str As String
    Private Sub frmPurchaseOrderAddSelectVendor_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ShowSearchBoxes(Me)
        Me.VendorTableAdapter.Fill(Me.BravaZaDataSet.Vendor)

    End Sub
    Private Sub txtISBN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtISBN.Click

    End Sub
    Private Sub txtISBN_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtISBN.TextChanged
        Try
            Dim dta As SqlDataAdapter
            Dim ds As DataSet

            If conn.State = ConnectionState.Closed Then
                conn.Open()
            End If

            dta = New SqlDataAdapter("Select * from Vendor where VendorName LIKE @VendorName", conn)
            ' The appended % makes this a prefix match. For example, "Ma" matches "Manila Books"
            ' but not "Alma". An empty box matches every vendor name that is not null.
            dta.SelectCommand.Parameters.AddWithValue("@VendorName", txtISBN.Text & "%")
            ds = New DataSet
            dta.Fill(ds, "Vendor")
            dgrdItems.DataSource = ds.Tables(0)

            ' Shows the grid's row count after the new result table is bound.
            txtTotalItems.Text = dgrdItems.RowCount

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub txtBookCategory_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtBookCategory.Click

    End Sub
    Private Sub dgrdItems_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgrdItems.CellContentClick

    End Sub
    Private Sub dgrdItems_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dgrdItems.Click
        Flag = True
    End Sub
    Private Sub dgrdItems_DataSourceChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgrdItems.DataSourceChanged
        ' Any new result set cancels an earlier row click, so the toolbar button refuses until a
        ' row in the current results is clicked.
        Flag = False
    End Sub
    Private Sub dgrdItems_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dgrdItems.DoubleClick
        Try
            Dim get_row As Integer
            ' An empty grid has no CurrentRow, so the exception is swallowed and the form stays
            ' open. Columns 2 and 3 are joined with a comma, so "12 Rizal St" and "Makati" become
            ' "12 Rizal St, Makati".
            get_row = dgrdItems.CurrentRow.Index
            frmPurchaseOrderAdd.txtVendorNo.Text = dgrdItems.Item(0, get_row).Value
            frmPurchaseOrderAdd.txtVendorName.Text = dgrdItems.Item(1, get_row).Value
            frmPurchaseOrderAdd.txtAddress.Text = dgrdItems.Item(2, get_row).Value & ", " & dgrdItems.Item(3, get_row).Value
            Me.Close()
        Catch ex As Exception
        End Try
    End Sub
    Private Sub txtBookCategory_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtBookCategory.TextChanged
        Try
            Dim dta As SqlDataAdapter
            Dim ds As DataSet

            If conn.State = ConnectionState.Closed Then
                conn.Open()
            End If

            dta = New SqlDataAdapter("Select * from Vendor where City LIKE @City", conn)
            dta.SelectCommand.Parameters.AddWithValue("@City", txtBookCategory.Text & "%")
            ds = New DataSet
            dta.Fill(ds, "Vendor")
            dgrdItems.DataSource = ds.Tables(0)

            txtTotalItems.Text = dgrdItems.RowCount

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Dim Flag As Boolean
    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        Try
            ' Flag is set only by clicking the grid after its last rebinding, so a row left
            ' current by rebinding alone is not accepted.
            If Flag = True Then
                Dim get_row As Integer
                get_row = dgrdItems.CurrentRow.Index
                frmPurchaseOrderAdd.txtVendorNo.Text = dgrdItems.Item(0, get_row).Value
                frmPurchaseOrderAdd.txtVendorName.Text = dgrdItems.Item(1, get_row).Value
                frmPurchaseOrderAdd.txtAddress.Text = dgrdItems.Item(2, get_row).Value & ", " & dgrdItems.Item(3, get_row).Value
                Me.Close()
                Flag = False
            Else
                MsgBox("Please Select Record First!", MsgBoxStyle.Critical)
            End If
        Catch ex As Exception
        End Try
    End Sub
    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click
        ' Closing asks for confirmation, and nothing is copied back to frmPurchaseOrderAdd.
        If MsgBox("Are You Sure To Close " & Me.Text & " ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            Me.Close()
        End If
    End Sub
End Class
