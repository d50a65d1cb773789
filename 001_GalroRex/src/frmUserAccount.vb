Imports System.Data.SqlClient

''' <summary>
''' Lists user accounts from the UserAccount table in a grid and lets the user search, show all,
''' add, edit and delete them. All database handlers share one connection. Each handler opens it
''' only if it is closed and leaves it open, and the FormClosed handler closes it. A click on the
''' grid sets Flag, which the delete handler checks before doing anything. Search and show-all bind
''' the grid to a new DataTable, while delete refills the typed dataset and binds the grid back to
''' its binding source.
''' </summary>
Public Class frmUserAccount

    Dim conn As New SqlConnection(My.Settings.BravaZaConnectionString)
    Dim str As String
    ''' <summary>
    ''' Starts False and is set to True by any click on the grid. Nothing here sets it back to
    ''' False.
    ''' </summary>
    Dim Flag As Boolean

    Private Sub frmUserAccount_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ShowSearchBoxes(Me)
        ' Loads every UserAccount row into the typed dataset table that the grid starts out
        ' showing.
        Me.UserAccountTableAdapter.Fill(Me.BravaZaDataSet.UserAccount)

    End Sub

    Private Sub btnAddNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddNew.Click

        ' Opens the add form modally, so this returns only after it closes. The grid is not
        ' refilled afterwards.
        frmUserAdd.ShowDialog()

    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click

        ' The two MsgBoxStyle flags are added to make one style. Only Yes closes the form.
        If MsgBox(" Are You Sure To Close " & Me.Text & " ?", MsgBoxStyle.YesNo + MsgBoxStyle.Question) = MsgBoxResult.Yes Then

            Me.Close()
        End If

    End Sub

    Private Sub frmUserAccount_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Closes the shared connection that any earlier handler may have left open.
        conn.Close()
    End Sub

    Private Sub btnShowAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnShowAll.Click
        Try
            If conn.State = ConnectionState.Closed Then
                conn.Open()
            End If

            Dim da As New SqlDataAdapter("Select * from UserAccount", conn)
            Dim ds As New DataSet
            da.Fill(ds, "UserAccount")
            ' Binding straight to the new table replaces the binding-source binding until a delete
            ' rebinds it.
            dgrdUserAccount.DataSource = ds.Tables(0)

        Catch ex As Exception
            MsgBox(ex.Message)

        End Try

    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        Try
            ' If the grid has no current row, CurrentRow is Nothing and reading Index throws. The
            ' Catch below then shows that message.
            Dim i As Integer = dgrdUserAccount.CurrentRow.Index

            If Flag Then

                ' Column 0 holds the user name. It appears in the prompt and is also the key for
                ' the DELETE.
                If MsgBox("Are You Sure To Delete User Name " & dgrdUserAccount(0, i).Value & " Record?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                    If conn.State = ConnectionState.Closed Then
                        conn.Open()

                    End If

                    str = "Delete from UserAccount where UserName=@UserName"
                    Dim cmd As New SqlCommand(str, conn)
                    cmd.Parameters.AddWithValue("@UserName", dgrdUserAccount(0, i).Value)
                    cmd.ExecuteNonQuery()

                    MsgBox("The Record has Been Deleted Successfully", MsgBoxStyle.Information)

                    ' Refills the typed table and rebinds to the binding source, so the grid shows
                    ' all rows again even if a search result was on screen.
                    Me.UserAccountTableAdapter.Fill(Me.BravaZaDataSet.UserAccount)
                    dgrdUserAccount.DataSource = UserAccountBindingSource
                Else
                    MsgBox("Delete Procedure Was Cancelled", MsgBoxStyle.Exclamation)
                End If

            Else
                ' Reached only if the grid has never been clicked since the form was created.
                MsgBox("Please Select A Record First", MsgBoxStyle.Critical, "No Record Selected")


            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub dgrdUserAccount_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgrdUserAccount.CellContentClick

    End Sub

    Private Sub dgrdUserAccount_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dgrdUserAccount.Click
        Flag = True
    End Sub

    Private Sub dgrdUserAccount_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgrdUserAccount.DoubleClick

        ' Skips the edit when the grid has no current row, for example when a search returned
        ' nothing.
        If dgrdUserAccount.CurrentRow Is Nothing Then Exit Sub
        Dim i As Integer = dgrdUserAccount.CurrentRow.Index

        ' Grid columns 0 to 4 are read as user name, first name, last name, designation and
        ' password. Convert.ToString turns DBNull or Nothing cells into text instead of throwing.
        frmUserEdit.txtUserName.Text = Convert.ToString(dgrdUserAccount(0, i).Value)
        frmUserEdit.txtFirstName.Text = Convert.ToString(dgrdUserAccount(1, i).Value)
        frmUserEdit.txtLastName.Text = Convert.ToString(dgrdUserAccount(2, i).Value)
        frmUserEdit.cboDesignation.Text = Convert.ToString(dgrdUserAccount(3, i).Value)
        frmUserEdit.txtPassword.Text = Convert.ToString(dgrdUserAccount(4, i).Value)
        ' The stored password fills both fields, so the confirmation matches unless the user
        ' changes one of them.
        frmUserEdit.txtConfirmPassword.Text = Convert.ToString(dgrdUserAccount(4, i).Value)

        frmUserEdit.ShowDialog()
    End Sub

    Private Sub txtUserName_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtUserName.TextChanged
        Try

            If conn.State = ConnectionState.Closed Then
                conn.Open()
            End If

            ' Prefix match done in SQL. Typing "jo" gives the pattern "jo%", which matches "john".
            ' Empty text gives "%", which matches every non-null user name.
            Dim da As New SqlDataAdapter("Select * from UserAccount where UserName LIKE @UserName + '%'", conn)
            da.SelectCommand.Parameters.AddWithValue("@UserName", txtUserName.Text)
            Dim ds As New DataSet
            da.Fill(ds, "UserAccount")
            dgrdUserAccount.DataSource = ds.Tables(0)

        Catch ex As Exception
            MsgBox(ex.Message)

        End Try

    End Sub

    Private Sub txtFirstName_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFirstName.TextChanged
        Try

            If conn.State = ConnectionState.Closed Then
                conn.Open()
            End If

            ' Same prefix search on FirstName. Each search box replaces the grid contents by
            ' itself, so the filters do not combine.
            Dim da As New SqlDataAdapter("Select * from UserAccount where FirstName LIKE @FirstName + '%'", conn)
            da.SelectCommand.Parameters.AddWithValue("@FirstName", txtFirstName.Text)
            Dim ds As New DataSet
            da.Fill(ds, "UserAccount")
            dgrdUserAccount.DataSource = ds.Tables(0)

        Catch ex As Exception
            MsgBox(ex.Message)

        End Try

    End Sub

    Private Sub txtLastName_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtLastName.TextChanged
        Try

            If conn.State = ConnectionState.Closed Then
                conn.Open()
            End If

            ' Same prefix search on LastName, with the same replacement of the grid contents.
            Dim da As New SqlDataAdapter("Select * from UserAccount where LastName LIKE @LastName + '%'", conn)
            da.SelectCommand.Parameters.AddWithValue("@LastName", txtLastName.Text)
            Dim ds As New DataSet
            da.Fill(ds, "UserAccount")
            dgrdUserAccount.DataSource = ds.Tables(0)

        Catch ex As Exception
            MsgBox(ex.Message)

        End Try

    End Sub
End Class
