Imports System.Data.SqlClient
Public Class frmCustomers
    ''' <summary>
    ''' All handlers share this one connection. Each opens it only if it is closed, and the
    ''' delete handler and closing the form close it again.
    ''' </summary>
    Dim conn As New SqlConnection(My.Settings.BravaZaConnectionString)
    Dim str As String
    Dim Flag As Boolean
    Private Sub frmCustomers_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ShowSearchBoxes(Me)
        Me.CustomerTableAdapter.Fill(Me.BravaZaDataSet.Customer)

    End Sub

    ''' <summary>
    ''' Closing the form closes the shared connection, whichever handler opened it last.
    ''' </summary>
    Private Sub frmCustomers_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        conn.Close()
    End Sub

    ''' <summary>
    ''' Proposes the next customer number in the add dialog: 10001 for an empty table, otherwise one
    ''' more than the highest number found.
    ''' </summary>
    Private Sub btnAddNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddNew.Click
        Try
            If conn.State = ConnectionState.Closed Then conn.Open()
            ' Every customer row is read only so that its count can be checked.
            str = "select * from Customer"
            Dim da As New SqlDataAdapter(str, conn)
            Dim ds As New DataTable
            da.Fill(ds)
            ' With no rows there is no highest number to build on, so numbering starts at 10001.
            If ds.Rows.Count = 0 Then
                frmCustomersAdd.txtCustomerNo.Text = "10001"
                frmCustomersAdd.ShowDialog()
            Else
                ' Sorting descending puts the highest StudentNo in the first row, so Rows(0) holds
                ' the largest existing number.
                str = "select * from Customer ORDER BY StudentNo DESC"
                Dim da1 As New SqlDataAdapter(str, conn)
                Dim ds1 As New DataTable
                da1.Fill(ds1)
                ' The first column of the top row plus one becomes the suggested number; for
                ' example, a highest value of 10005 gives 10006.
                frmCustomersAdd.txtCustomerNo.Text = Val(ds1.Rows(0).Item(0) + 1)
                frmCustomersAdd.ShowDialog()
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        If MsgBox("Are You Sure To Close " & Me.Text & " ?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, ) = MsgBoxResult.Yes Then Me.Close()
    End Sub

    Private Sub dgrdCustomers_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgrdCustomers.CellContentClick

    End Sub

    ''' <summary>
    ''' Any click on the grid sets Flag, and both the delete and the print-selected handlers check
    ''' it before acting on the current row.
    ''' </summary>
    Private Sub dgrdCustomers_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgrdCustomers.Click
        Flag = True
    End Sub

    ''' <summary>
    ''' Copies the first four columns of the current row into the edit form's text boxes, in grid
    ''' column order, and then opens that form as a modal dialog.
    ''' </summary>
    Private Sub dgrdCustomers_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgrdCustomers.DoubleClick
        Try
            ' When the grid has no current row, CurrentRow is Nothing, so reading Index throws and
            ' the Catch shows the message.
            Dim i As Integer = dgrdCustomers.CurrentRow.Index()
            frmCustomersEdit.txtCustomerNo.Text = dgrdCustomers.Item(0, i).Value
            frmCustomersEdit.txtName.Text = dgrdCustomers.Item(1, i).Value
            frmCustomersEdit.txtCity.Text = dgrdCustomers.Item(2, i).Value
            frmCustomersEdit.txtPhoneNo.Text = dgrdCustomers.Item(3, i).Value
            frmCustomersEdit.ShowDialog()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub txtItemNo_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtItemNo.Click

    End Sub

    Private Sub txtItemNo_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtItemNo.KeyPress

    End Sub

    Private Sub txtSalesDate_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSalesDate.Click

    End Sub

    Private Sub txtSalesDate_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtSalesDate.KeyPress

    End Sub

    Private Sub txtCity_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCity.Click

    End Sub

    Private Sub txtCity_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtCity.KeyPress

    End Sub
    
    ''' <summary>
    ''' Replaces the grid's source with a fresh table of all customers sorted by ascending
    ''' StudentNo, which also clears any filter the search boxes applied.
    ''' </summary>
    Private Sub btnShowAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnShowAll.Click
        Try
            If conn.State = ConnectionState.Closed Then conn.Open()
            Dim cmd As New SqlDataAdapter("Select * from Customer ORDER By StudentNo ASC", conn)
            Dim ds As New DataSet
            cmd.Fill(ds, "Customer")
            dgrdCustomers.DataSource = ds.Tables(0)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The row index is read before the Flag check, so a grid with no current row fails here and
    ''' reports through the Catch even if Flag is False.
    ''' </summary>
    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        Try
            Dim r As Integer = dgrdCustomers.CurrentRow.Index()
            If Flag = True Then
                ' The prompt names the user from the quick launch form's label and the record from
                ' column 1 of the chosen row.
                If MsgBox(frmQuickLaunch.lblFullName.Text & ", Are You Sure To Delete " & dgrdCustomers.Item(1, r).Value & " Record?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                    If conn.State = ConnectionState.Closed Then conn.Open()
                    str = "Delete from Customer where StudentNo=@StudentNo"
                    Dim com As New SqlCommand(str, conn)
                    ' The row is matched by the value in grid column 0, passed as a parameter
                    ' rather than built into the SQL text.
                    com.Parameters.AddWithValue("@StudentNo", dgrdCustomers.Item(0, r).Value)
                    com.ExecuteNonQuery()
                    MsgBox("The Record has Been Deleted Successfully", MsgBoxStyle.Information)
                    ' This refills the designer-bound dataset, and drops the row from a filtered
                    ' table when one is shown, so the deleted row leaves the list.
                    If TypeOf dgrdCustomers.DataSource Is DataTable Then DirectCast(dgrdCustomers.Rows(r).DataBoundItem, DataRowView).Row.Delete()
                    ' The refill runs after the delete has been executed, so the dataset no longer
                    ' contains the removed row.
                    Me.CustomerTableAdapter.Fill(Me.BravaZaDataSet.Customer)
                    conn.Close()
                    ' Clearing Flag means the user must click the grid again before another
                    ' delete; a cancelled delete leaves Flag set.
                    Flag = False
                Else
                    MsgBox("Delete Procedure Was Cancelled", MsgBoxStyle.Exclamation)
                End If

            Else
                MsgBox("Please Select A Record First", MsgBoxStyle.Critical, "No Record Selected")
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub PrintAllToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub PrintSelectedToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Try
            If Flag = True Then
                
            Else
                MsgBox("No Records Selected!", MsgBoxStyle.Critical, "Error!")
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Typing here shows only customers whose StudentNo starts with the typed text, because the SQL
    ''' appends '%' to the parameter; for example, "100" matches 10001 and 10023.
    ''' </summary>
    Private Sub txtItemNo_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtItemNo.TextChanged
        Try
            If conn.State = ConnectionState.Closed Then conn.Open()
            ' An empty box gives the pattern '%', which matches every non-null value, so clearing
            ' the box shows all rows again.
            Dim cmd As New SqlDataAdapter("Select * from Customer where StudentNo LIKE @Filter + '%'", conn)
            cmd.SelectCommand.Parameters.AddWithValue("@Filter", txtItemNo.Text)
            Dim ds As New DataSet
            cmd.Fill(ds, "Customer")
            ' Each keystroke runs a new query and binds a new DataTable, replacing whatever the
            ' grid showed before.
            dgrdCustomers.DataSource = ds.Tables(0)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Works the same way as the StudentNo filter, but matches the start of StudentName against
    ''' this box's text.
    ''' </summary>
    Private Sub txtSalesDate_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSalesDate.TextChanged
        Try
            If conn.State = ConnectionState.Closed Then conn.Open()
            Dim cmd As New SqlDataAdapter("Select * from Customer where StudentName LIKE @Filter + '%'", conn)
            cmd.SelectCommand.Parameters.AddWithValue("@Filter", txtSalesDate.Text)
            Dim ds As New DataSet
            cmd.Fill(ds, "Customer")
            dgrdCustomers.DataSource = ds.Tables(0)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Works the same way as the other filters, but matches the start of the Std column against
    ''' this box's text.
    ''' </summary>
    Private Sub txtCity_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCity.TextChanged
        Try
            If conn.State = ConnectionState.Closed Then conn.Open()
            Dim cmd As New SqlDataAdapter("Select * from Customer where Std LIKE @Filter + '%'", conn)
            cmd.SelectCommand.Parameters.AddWithValue("@Filter", txtCity.Text)
            Dim ds As New DataSet
            cmd.Fill(ds, "Customer")
            dgrdCustomers.DataSource = ds.Tables(0)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

End Class
