' Lists the rows of the Category table in a grid and lets the user add, edit, delete and search
' them. Load fills the form's typed dataset, while Show All and typing in the name box rebind the
' grid to a new DataTable instead. Add and double-click open separate add and edit forms,
' pre-filled with the next id or with the chosen row's values. Delete acts only after the grid has
' been clicked at least once. Every handler shares one connection, opening it when it is closed.
Imports System.Data.SqlClient
Public Class frmItemTypes
    Dim conn As New SqlConnection(My.Settings.BravaZaConnectionString)
    Dim str As String
    ''' <summary>
    ''' Set by any click on the grid and never reset here, so one click permits every later delete.
    ''' </summary>
    Dim Flag As Boolean
    Private Sub btnAddNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddNew.Click
        Try
            ' The shared connection may still be open if an earlier delete failed before closing
            ' it.
            If conn.State = ConnectionState.Closed Then conn.Open()
            str = "select * from Category"
            Dim da As New SqlDataAdapter(str, conn)
            Dim dt As New DataTable
            da.Fill(dt)
            ' An empty table starts numbering at 10001.
            If dt.Rows.Count = 0 Then
                frmItemTypesAdd.txtItemTypeId.Text = "10001"
                frmItemTypesAdd.ShowDialog()
            Else
                str = "select * from Category ORDER BY CategoryId DESC"
                Dim da1 As New SqlDataAdapter(str, conn)
                Dim dt1 As New DataTable
                da1.Fill(dt1)
                ' With rows sorted descending, row 0, column 0 holds the highest CategoryId, so
                ' 10007 yields 10008 as the proposed id.
                frmItemTypesAdd.txtItemTypeId.Text = Val(dt1.Rows(0)(0) + 1)
                frmItemTypesAdd.ShowDialog()
            End If

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        Finally
            conn.Close()
        End Try
    End Sub

    Private Sub frmItemTypes_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ShowSearchBoxes(Me)
        ' Fills the typed dataset's Category table through the designer adapter.
        Me.CategoryTableAdapter.Fill(Me.BravaZaDataSet.Category)

    End Sub

    Private Sub dgrdItemTypes_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgrdItemTypes.CellContentClick

    End Sub

    Private Sub dgrdItemTypes_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgrdItemTypes.Click
        Flag = True
    End Sub

    Private Sub dgrdItemTypes_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgrdItemTypes.DoubleClick
        ' A double-click on an empty grid has no current row, so nothing is opened.
        If dgrdItemTypes.CurrentRow Is Nothing Then Exit Sub
        Dim index As Integer = dgrdItemTypes.CurrentRow.Index
        frmItemTypesEdit.txtItemTypeId.Text = dgrdItemTypes.Item(0, index).Value
        frmItemTypesEdit.txtName.Text = dgrdItemTypes.Item(1, index).Value
        ' The notes column may be null, and Convert.ToString turns a database null into empty text
        ' rather than failing on assignment.
        frmItemTypesEdit.txtAdditionalNotes.Text = Convert.ToString(dgrdItemTypes.Item(2, index).Value)
        frmItemTypesEdit.ShowDialog()
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        If MsgBox("Are You Sure To Close " + Me.Text + " ?", MsgBoxStyle.YesNo + MsgBoxStyle.Question) = MsgBoxResult.Yes Then
            Me.Close()
        Else : Exit Sub
        End If
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        Try
            ' With no current row this throws, and the Catch below shows the error message.
            Dim index As Integer = dgrdItemTypes.CurrentRow.Index
            If Flag = True Then
                If MsgBox(frmMain.txtName.Text & ", " & "Are You Sure To Delete Item Types " & dgrdItemTypes.Item(1, index).Value & " Record?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                    If conn.State = ConnectionState.Closed Then conn.Open()
                    str = "Delete from Category where CategoryId=@CategoryId"
                    Dim cmds As New SqlCommand(str, conn)
                    ' Deletes by the id in the selected row's first column.
                    cmds.Parameters.AddWithValue("@CategoryId", dgrdItemTypes.Item(0, index).Value)
                    cmds.ExecuteNonQuery()
                    MsgBox("The Record has Been Deleted Successfully", MsgBoxStyle.Information)
                    ' After Show All or a search, the grid is bound to a plain DataTable, so the
                    ' row is also marked deleted there to drop it from view. Under the original
                    ' binding this step is skipped.
                    If TypeOf dgrdItemTypes.DataSource Is DataTable Then DirectCast(dgrdItemTypes.Rows(index).DataBoundItem, DataRowView).Row.Delete()
                    Me.CategoryTableAdapter.Fill(Me.BravaZaDataSet.Category)
                    ' This handler has no Finally, so an exception above leaves the connection
                    ' open for the next handler to find.
                    conn.Close()
                Else : MsgBox("Delete Procedure Was Cancelled", MsgBoxStyle.Exclamation)
                    Exit Sub
                End If
            Else : MsgBox("Please Select A Record First", MsgBoxStyle.Critical, "No Record Selected")
                Exit Sub
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub txtItemTypeId_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub txtItemTypeId_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)

    End Sub

    Private Sub txtName_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtName.Click

    End Sub

    Private Sub txtName_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtName.KeyPress

    End Sub

    Private Sub btnShowAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnShowAll.Click
        Try

            If conn.State = ConnectionState.Closed Then conn.Open()
            Dim adp As New SqlDataAdapter("Select * from Category ORDER BY CategoryId", conn)
            Dim ds As New DataSet
            adp.Fill(ds, "Category")
            ' Replaces whatever the grid was bound to with a fresh table ordered by ascending id.
            dgrdItemTypes.DataSource = ds.Tables(0)
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            conn.Close()
        End Try
    End Sub

    Private Sub txtName_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtName.TextChanged
        Try
            If conn.State = ConnectionState.Closed Then conn.Open()
            ' Runs on every keystroke as a prefix match, so "Dr" matches "Drinks". An empty box
            ' matches every row.
            Dim adp As New SqlDataAdapter("Select * from Category where Category LIKE @Category + '%'", conn)
            adp.SelectCommand.Parameters.AddWithValue("@Category", txtName.Text)
            Dim ds As New DataSet
            adp.Fill(ds, "Category")
            dgrdItemTypes.DataSource = ds.Tables(0)
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            conn.Close()
        End Try
    End Sub
End Class
