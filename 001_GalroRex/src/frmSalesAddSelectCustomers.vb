' Customer picker for a sales entry form: on load it fills the bound Customer table, and typing in
' either search box replaces the grid with a prefix search on student name or on Std. Both
' searches share one connection, which each query opens only if it is closed and always closes
' afterwards. A double-click, or the toolbar button once the grid has been clicked, copies the
' current row's first three cells into frmSalesAdd, focuses the item field on frmSales, and closes
' this form.
Imports System.Data.SqlClient
Public Class frmSalesAddSelectCustomers
    Private Sub frmSalesAddSelectCustomers_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ShowSearchBoxes(Me)
        Me.CustomerTableAdapter.Fill(Me.BravaZaDataSet.Customer)

    End Sub
    ''' <summary>
    ''' Shared by both search handlers, so each one opens it on demand and closes it in Finally,
    ''' leaving it closed between keystrokes.
    ''' </summary>
    Dim conn As New SqlConnection(My.Settings.BravaZaConnectionString)
    Dim str As String
    Private Sub txtISBN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtISBN.Click

    End Sub
    Private Sub txtISBN_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtISBN.TextChanged
        Try
            If conn.State = ConnectionState.Closed Then
                conn.Open()
            End If
            ' The typed text becomes a prefix pattern: "Jo" matches "John" and "Jones", empty text
            ' matches every row, and a typed % or _ acts as a wildcard.
            Dim DataAdapter As New SqlDataAdapter("Select * from Customer where StudentName LIKE @StudentName + '%'", conn)
            DataAdapter.SelectCommand.Parameters.AddWithValue("@StudentName", txtISBN.Text)
            Dim ds As New DataSet
            DataAdapter.Fill(ds, "Customer")
            ' Binding a new table raises DataSourceChanged, which clears Flag.
            Me.dgrdItems.DataSource = ds.Tables(0)

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            conn.Close()
        End Try
    End Sub

    Private Sub txtBookCategory_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtBookCategory.Click

    End Sub

    Private Sub dgrdItems_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgrdItems.CellContentClick

    End Sub
    ''' <summary>
    ''' True only after a grid click since the last data source change, so the toolbar button never
    ''' picks a row the user has not clicked in the current results.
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

            ' With an empty grid CurrentRow is Nothing, and the empty Catch makes the double-click
            ' do nothing.
            Dim j As Integer = dgrdItems.CurrentRow.Index

            ' Cells are read by position: 0 is the customer number, 1 the name, 2 the address.
            frmSalesAdd.txtCustomerNo.Text = Convert.ToString(dgrdItems.Item(0, j).Value)
            frmSalesAdd.txtCustomerName.Text = Convert.ToString(dgrdItems.Item(1, j).Value)
            frmSalesAdd.txtAddress.Text = Convert.ToString(dgrdItems.Item(2, j).Value)
            frmSales.txtItemNo.Select()
            Me.Close()

        Catch ex As Exception

        End Try
    End Sub

    Private Sub txtBookCategory_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtBookCategory.TextChanged
        Try
            If conn.State = ConnectionState.Closed Then
                conn.Open()
            End If
            Dim DataAdapter As New SqlDataAdapter("Select * from Customer where Std LIKE @Std + '%'", conn)
            DataAdapter.SelectCommand.Parameters.AddWithValue("@Std", txtBookCategory.Text)
            Dim ds As New DataSet
            DataAdapter.Fill(ds, "Customer")
            Me.dgrdItems.DataSource = ds.Tables(0)

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            conn.Close()
        End Try
    End Sub

    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        Try
            ' Without a click since the last search, a message is shown and nothing is copied.
            If Flag = True Then
                Dim j As Integer = dgrdItems.CurrentRow.Index

                frmSalesAdd.txtCustomerNo.Text = Convert.ToString(dgrdItems.Item(0, j).Value)
                frmSalesAdd.txtCustomerName.Text = Convert.ToString(dgrdItems.Item(1, j).Value)
                frmSalesAdd.txtAddress.Text = Convert.ToString(dgrdItems.Item(2, j).Value)
                frmSales.txtItemNo.Select()
                Me.Close()
                Flag = False
            Else
                MsgBox("Please Select Record First!", MsgBoxStyle.Critical)

            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click
        ' Closes only if the user confirms.
        If (MsgBox("Are You Sure To Close " + Me.Text + " ?", MsgBoxStyle.Question + vbYesNo) = MsgBoxResult.Yes) Then
            Me.Close()
        End If
    End Sub
End Class
