' Lists Author rows from SQL Server in a grid and lets the user filter them, add, edit and delete.
' Every handler uses the form's one connection, conn. A click on the grid sets Flag, and the
' delete button acts only after that click. Adding works out the next author number from the table
' and opens frmAuthorAdd. A double click copies the current row into frmAuthorEdit.
Imports System.Data.SqlClient
Public Class frmAuthor
    ''' <summary>
    ''' Built once from the saved connection string and reused for the whole life of the form.
    ''' </summary>
    Dim conn As New SqlConnection(My.Settings.BravaZaConnectionString)
    Dim str As String
    ''' <summary>
    ''' Starts False and is set True only by a click on the grid. Nothing in this form sets it back,
    ''' so after one click delete works on whatever row is current.
    ''' </summary>
    Dim Flag As Boolean
    Private Sub frmAuthor_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ShowSearchBoxes(Me)
        ' Fills the typed dataset that backs the grid when the form opens.
        Me.AuthorTableAdapter.Fill(Me.BravaZaDataSet.Author)

    End Sub

    Private Sub btnAddNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddNew.Click
        Try
            ' The connection is shared by all handlers. It is opened only when closed, because
            ' opening an open connection throws. It stays open afterwards until the delete path
            ' or the closing of the form closes it.
            If conn.State = ConnectionState.Closed Then
                conn.Open()
            End If
            str = "select * from Author"
            Dim comm As SqlDataAdapter = New SqlDataAdapter(str, conn)
            Dim Source As DataTable = New DataTable()
            comm.Fill(Source)

            ' An empty Author table starts numbering at 10001.
            If Source.Rows.Count = 0 Then
                frmAuthorAdd.txtItemTypeId.Text = "10001"
                frmAuthorAdd.ShowDialog()
            Else
                ' Sorting descending puts the highest AuthorNo in row 0.
                str = "select * from Author ORDER BY AuthorNo DESC"

                Dim comm1 As SqlDataAdapter = New SqlDataAdapter(str, conn)
                Dim Source1 As DataTable = New DataTable()
                comm1.Fill(Source1)
                ' Adds one to the first column of the top row. For example, if the highest
                ' AuthorNo is 10007, the dialog shows 10008.
                frmAuthorAdd.txtItemTypeId.Text = Val(Source1.Rows(0).Item(0) + 1)


                frmAuthorAdd.ShowDialog()
            End If

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try

    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        Try
            ' With no current row, CurrentRow is Nothing, so this throws and the Catch shows the
            ' error.
            Dim Idx As Integer = dgrdAuthor.CurrentRow.Index
            If Flag = True Then
                If MsgBox((frmMain.txtName.Text & ", Are You Sure To Delete Author " & dgrdAuthor.Item(1, Idx).Value) & " Record?", MsgBoxStyle.YesNo + MsgBoxStyle.Question) = MsgBoxResult.Yes Then
                    If conn.State = ConnectionState.Closed Then
                        conn.Open()
                    End If
                    str = "Delete from Author where AuthorNo=@AuthorNo"
                    Dim comm As SqlCommand = New SqlCommand(str, conn)
                    ' The key is read from grid column 0 and sent as a parameter, so its text is
                    ' never part of the SQL string.
                    comm.Parameters.AddWithValue("@AuthorNo", Convert.ToString(dgrdAuthor.Item(0, Idx).Value))
                    comm.ExecuteNonQuery()
                    MsgBox("The Record has Been Deleted Successfully", MsgBoxStyle.Information)
                    ' Reloads the typed dataset so a grid bound to it no longer shows the deleted
                    ' author.
                    Me.AuthorTableAdapter.Fill(Me.BravaZaDataSet.Author)
                    ' After a search or Show All, the grid is bound to a separate DataTable that
                    ' the refill above does not touch. Deleting the row there removes it from the
                    ' grid as well.
                    If TypeOf dgrdAuthor.DataSource Is DataTable Then DirectCast(dgrdAuthor.Rows(Idx).DataBoundItem, DataRowView).Row.Delete()
                    ' Only this path and the closing of the form close the shared connection.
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

    Private Sub dgrdAuthor_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgrdAuthor.CellContentClick

    End Sub

    Private Sub dgrdAuthor_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgrdAuthor.Click
        ' Any click on the grid, even outside a row, turns on deletion.
        Flag = True
    End Sub

    Private Sub dgrdAuthor_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgrdAuthor.DoubleClick
        Try
            Dim Idx As Integer = dgrdAuthor.CurrentRow.Index
            ' Columns 0, 1 and 2 are AuthorNo, AuthorName and City, in that order. Any error here
            ' is shown in a message.
            frmAuthorEdit.txtItemTypeId.Text = CType(dgrdAuthor.Item(0, Idx).Value, String)
            frmAuthorEdit.txtName.Text = CType(dgrdAuthor.Item(1, Idx).Value, String)
            frmAuthorEdit.txtAdditionalNotes.Text = CType(dgrdAuthor.Item(2, Idx).Value, String)
            frmAuthorEdit.ShowDialog()

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try

    End Sub

    Private Sub txtName_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtName.Click
    End Sub

    Private Sub txtName_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtName.TextChanged
        Try
            If conn.State = ConnectionState.Closed Then
                conn.Open()
            End If
            ' Matches names that start with the typed text, so "Ab" finds "Abbott". Empty text
            ' matches every non-null name. A % or _ typed by the user still acts as a LIKE
            ' wildcard.
            Dim comm As New SqlDataAdapter("Select * from Author where AuthorName LIKE @Name + '%'", conn)
            comm.SelectCommand.Parameters.AddWithValue("@Name", txtName.Text)
            Dim dset As New DataSet()
            comm.Fill(dset, "Author")
            ' Binds the grid to a new table with each keystroke. From then on the grid is no
            ' longer bound to the typed dataset.
            Me.dgrdAuthor.DataSource = dset.Tables(0)

        Catch ex As Exception
            MsgBox(ex.Message)

        End Try
    
    End Sub

    Private Sub txtBatchNo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtBatchNo.Click

    End Sub

    Private Sub txtBatchNo_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtBatchNo.TextChanged
        Try
            If conn.State = ConnectionState.Closed Then
                conn.Open()
            End If
            ' Works the same way as the name search, but matches on the start of City.
            Dim comm As New SqlDataAdapter("Select * from Author where City LIKE @City + '%'", conn)
            comm.SelectCommand.Parameters.AddWithValue("@City", txtBatchNo.Text)
            Dim dset As New DataSet()
            comm.Fill(dset, "Author")
            Me.dgrdAuthor.DataSource = dset.Tables(0)

        Catch ex As Exception
            MsgBox(ex.Message)

        End Try

    End Sub

    Private Sub btnShowAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnShowAll.Click
        Try
            If conn.State = ConnectionState.Closed Then
                conn.Open()
            End If
            ' Unlike the load-time fill, this gives a new table sorted ascending by AuthorNo and
            ' replaces any search result.
            Dim comm As New SqlDataAdapter("Select * from Author ORDER BY AuthorNo", conn)
            Dim dset As New DataSet()
            comm.Fill(dset, "Author")
            Me.dgrdAuthor.DataSource = dset.Tables(0)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    

    Private Sub frmAuthor_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Releases the shared connection. Close does not throw if it is already closed.
        conn.Close()
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        ' Closing runs only after the user confirms, and it then raises FormClosed, which closes
        ' the connection.
        If MsgBox("Are You Sure To Close " & Me.Text & " ?", MsgBoxStyle.YesNo + MsgBoxStyle.Question) = MsgBoxResult.Yes Then
            Me.Close()
        End If
    End Sub
End Class
