Imports System.Data.SqlClient
Public Class frmPublisher
    ''' <summary>
    ''' A single connection object is shared by every handler on this form; each handler opens it
    ''' only if it is currently closed, so the handlers can run in any order.
    ''' </summary>
    Dim conn As New SqlConnection(My.Settings.BravaZaConnectionString)
    Dim str As String
    ''' <summary>
    ''' Flag becomes True on the first click on the grid and is not cleared afterwards; the delete
    ''' handler refuses to run until it is set.
    ''' </summary>
    Dim Flag As Boolean
    Private Sub frmPublisher_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ShowSearchBoxes(Me)
        ' Loads the whole Publisher table into the typed dataset behind PublisherBindingSource,
        ' which the grid shows when the form opens.
        Me.PublisherTableAdapter.Fill(Me.BravaZaDataSet.Publisher)

    End Sub
    Private Sub btnAddNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddNew.Click
        Try
            ' The shared connection is opened on demand and stays open until a delete or closing the form closes it.
            If conn.State = ConnectionState.Closed Then conn.Open()
            str = "select * from Publisher"
            Dim da As New SqlDataAdapter(str, conn)
            Dim dt As New DataTable
            da.Fill(dt)
            ' With no publishers yet, numbering starts at 10001.
            If dt.Rows.Count = 0 Then
                frmPublisherAdd.txtPublisherNo.Text = "10001"
                frmPublisherAdd.ShowDialog()
            Else
                str = "select * from Publisher ORDER BY PublisherNo DESC"
                Dim da1 As New SqlDataAdapter(str, conn)
                Dim dt1 As New DataTable
                da1.Fill(dt1)
                ' Row 0 of the descending list holds the highest PublisherNo, and the next number
                ' is that value plus one, so 10007 gives 10008.
                frmPublisherAdd.txtPublisherNo.Text = Val(dt1.Rows(0).Item(0) + 1)
                frmPublisherAdd.ShowDialog()
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        Try
            ' If the grid has no current row, this throws, and the Catch below shows the error
            ' message.
            Dim i As Integer = dgrdPublisher.CurrentRow.Index()
            If Flag = True Then
                ' Column 1 supplies the name in the prompt; column 0 supplies the key used to
                ' delete the row.
                If MsgBox("Are You Sure To Delete Publisher " & dgrdPublisher.Item(1, i).Value & " Record?", MsgBoxStyle.YesNo + MsgBoxStyle.Question) = MsgBoxResult.Yes Then
                    If conn.State = ConnectionState.Closed Then conn.Open()
                    str = "Delete from Publisher where PublisherNo=@PublisherNo"
                    Dim cmd As New SqlCommand(str, conn)
                    cmd.Parameters.AddWithValue("@PublisherNo", dgrdPublisher.Item(0, i).Value)
                    cmd.ExecuteNonQuery()
                    MsgBox("The Record has Been Deleted Successfully", MsgBoxStyle.Information)
                    ' The publisher list is refilled and rebound so the deleted row disappears from
                    ' the grid.
                    Me.PublisherTableAdapter.Fill(BravaZaDataSet.Publisher)
                    dgrdPublisher.DataSource = PublisherBindingSource
                    ' Closing the connection here is harmless, because the next handler that needs
                    ' it reopens it.
                    conn.Close()
                Else
                    MsgBox("Delete Procedure Was Cancelled", MsgBoxStyle.Exclamation)
                End If
            Else
                MsgBox("Please Select A Record First", MsgBoxStyle.Critical, "No Record Selected")
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub dgrdPublisher_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgrdPublisher.CellContentClick

    End Sub

    Private Sub dgrdPublisher_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgrdPublisher.Click
        Flag = True
    End Sub

    Private Sub dgrdPublisher_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgrdPublisher.DoubleClick
        Try

            Dim i As Integer
            i = dgrdPublisher.CurrentRow.Index
            ' Grid columns 0 to 5 are copied in order into the edit form's fields, so this relies
            ' on the grid keeping that column order.
            frmPublisherEdit.txtPublisherNo.Text = dgrdPublisher.Item(0, i).Value
            frmPublisherEdit.txtPublisherName.Text = dgrdPublisher.Item(1, i).Value
            frmPublisherEdit.txtAddress.Text = dgrdPublisher.Item(2, i).Value
            frmPublisherEdit.txtCity.Text = dgrdPublisher.Item(3, i).Value
            frmPublisherEdit.txtPhone.Text = dgrdPublisher.Item(4, i).Value
            frmPublisherEdit.txtCountry.Text = dgrdPublisher.Item(5, i).Value
            ' ShowDialog blocks until the edit form closes, and this handler does not reload the
            ' grid afterwards.
            frmPublisherEdit.ShowDialog()

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub txtName_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtName.Click

    End Sub

    Private Sub txtName_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtName.TextChanged
        Try
            If conn.State = ConnectionState.Closed Then conn.Open()
            ' Each keystroke runs a new prefix search on the Publisher column. For example, typing
            ' "Pe" lists rows whose Publisher starts with "Pe". The grid is then bound to a new
            ' DataTable in place of PublisherBindingSource.
            Dim da As New SqlDataAdapter("Select * from Publisher where " & "Publisher" & " LIKE @Name + '%'", conn)
            da.SelectCommand.Parameters.AddWithValue("@Name", txtName.Text)
            Dim ds As New DataSet
            da.Fill(ds, "Publisher")
            dgrdPublisher.DataSource = ds.Tables(0)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub txtBatchNo_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtBatchNo.Click

    End Sub

    Private Sub txtBatchNo_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtBatchNo.TextChanged
        Try
            If conn.State = ConnectionState.Closed Then conn.Open()
            ' This search works like the name search but filters on the City column, using
            ' whatever is typed in txtBatchNo.
            Dim da As New SqlDataAdapter("Select * from Publisher where " & "City" & " LIKE @City + '%'", conn)
            da.SelectCommand.Parameters.AddWithValue("@City", txtBatchNo.Text)
            Dim ds As New DataSet
            da.Fill(ds, "Publisher")
            dgrdPublisher.DataSource = ds.Tables(0)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub btnShowAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnShowAll.Click
        Try
            If conn.State = ConnectionState.Closed Then conn.Open()
            ' All rows are reloaded into a new untyped DataSet rather than the typed dataset that
            ' was filled at load.
            Dim da As New SqlDataAdapter("Select * from Publisher", conn)
            Dim ds As New DataSet
            da.Fill(ds, "Publisher")
            dgrdPublisher.DataSource = ds.Tables(0)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        ' The form closes only when the user answers Yes, which then raises FormClosed.
        If MsgBox("Are You Sure To Close " & Me.Text & " ?", MsgBoxStyle.YesNo + MsgBoxStyle.Question) = MsgBoxResult.Yes Then Me.Close()
    End Sub

    Private Sub frmPublisher_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Releases the shared connection when the form closes, whether it was left open by adding,
        ' searching or showing all rows.
        conn.Close()
    End Sub
End Class
