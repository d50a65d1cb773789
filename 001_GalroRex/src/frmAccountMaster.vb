' Maintains the AccountMaster table from a grid form. On open it loads all accounts, and as the
' user types it filters the grid by the start of the account number or name. It also opens
' separate add and edit dialogs and deletes the selected row after the user confirms. Most
' database work goes through one form-level SqlConnection that each handler opens only when it is
' closed, so it stays open across handlers, while the print handlers open and close their own
' connection. A single click on the grid sets Flag, which delete and print-selected need before
' they act, and they read the account number from column 0 of the current row.
Imports System.Data.OleDb
Imports System.Data
Imports System.Data.SqlClient

Public Class frmAccountMaster

    ''' <summary>
    ''' Shared by every handler except the print ones; each opens it only if it is closed, so later
    ''' handlers reuse the open connection.
    ''' </summary>
    Dim conn As New SqlConnection(My.Settings.BravaZaConnectionString)
    Dim str As String
    ''' <summary>
    ''' Set by any click on the grid and cleared only after a successful delete, so it means a row
    ''' has been clicked since the last delete.
    ''' </summary>
    Dim Flag As Boolean

    Private Sub frmAccountMaster_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ShowSearchBoxes(Me)
        ' Fills the designer dataset that AccountMasterBindingSource exposes; the search handlers
        ' later replace the grid's DataSource with their own tables.
        Me.AccountMasterTableAdapter.Fill(Me.BravaZaDataSet.AccountMaster)


    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        If MsgBox("Are You Sure To Close This Interface ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            Me.Close()

        End If

    End Sub

    Private Sub btnAddNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddNew.Click
        Try
            If conn.State = ConnectionState.Closed Then conn.Open()
            str = "Select * from AccountMaster"
            Dim Adp As New SqlDataAdapter(str, conn)
            Dim Tbl As New DataTable
            Adp.Fill(Tbl)
            ' An empty table starts numbering at 10001.
            If Tbl.Rows.Count = 0 Then
                frmAccountMasterAdd.txtAccountNo.Text = "10001"
                frmAccountMasterAdd.ShowDialog()
            Else
                ' Descending order puts the highest AccountNo first, so the first column of row 0
                ' is the largest existing number.
                str = "Select * from AccountMaster ORDER BY AccountNo DESC"
                Dim Adp1 As New SqlDataAdapter(str, conn)
                Dim Tbl1 As New DataTable
                Adp1.Fill(Tbl1)
                ' The next number is that value plus one, so if the top row holds 10007 the add
                ' dialog opens with 10008.
                frmAccountMasterAdd.txtAccountNo.Text = Val(Tbl1.Rows(0).Item(0) + 1)
                frmAccountMasterAdd.ShowDialog()
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub dgrdAccountMaster_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgrdAccountMaster.CellContentClick

    End Sub

    Private Sub dgrdAccountMaster_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dgrdAccountMaster.Click
        Flag = True

    End Sub

    Private Sub dgrdAccountMaster_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dgrdAccountMaster.DoubleClick
        Try
            ' If no row is current, this throws, and the empty Catch ends the handler without
            ' opening the editor.
            Dim Index As Integer = dgrdAccountMaster.CurrentRow.Index
            ' Columns 0, 1 and 2 are taken as AccountNo, AccountName and Description, in that
            ' order.
            frmAccountMasterEdit.txtAccountNo.Text = dgrdAccountMaster.Item(0, Index).Value
            frmAccountMasterEdit.txtAccountName.Text = dgrdAccountMaster.Item(1, Index).Value
            frmAccountMasterEdit.txtDescription.Text = dgrdAccountMaster.Item(2, Index).Value
            frmAccountMasterEdit.ShowDialog()

        Catch ex As Exception

        End Try
    End Sub

    Private Sub txtAccountNo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtAccountNo.Click

    End Sub

    Private Sub txtAccountNo_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtAccountNo.TextChanged
        Try
            If conn.State = ConnectionState.Closed Then conn.Open()
            ' Appending '%' to the parameter gives a prefix match: typing 100 matches 10001 and
            ' 10023, and an empty box matches every row.
            Dim Adp As New SqlDataAdapter("Select * from AccountMaster where AccountNo LIKE @AccountNo + '%'", conn)
            Adp.SelectCommand.Parameters.AddWithValue("@AccountNo", txtAccountNo.Text)
            Dim Ds As New DataSet
            Adp.Fill(Ds, "AccountMaster")
            ' The grid now shows this standalone table, not the binding source, so later
            ' TableAdapter fills do not change what is displayed.
            dgrdAccountMaster.DataSource = Ds.Tables(0)
        Catch ex As Exception
        End Try
    End Sub

    Private Sub txtAccountName_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtAccountName.Click

    End Sub

    Private Sub txtAccountName_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtAccountName.TextChanged
        Try
            If conn.State = ConnectionState.Closed Then conn.Open()
            ' Same prefix search as the account number box, but on AccountName; both boxes replace
            ' the grid contents independently rather than combining filters.
            Dim Adp As New SqlDataAdapter("Select * from AccountMaster where AccountName LIKE @AccountName + '%'", conn)
            Adp.SelectCommand.Parameters.AddWithValue("@AccountName", txtAccountName.Text)
            Dim Ds As New DataSet
            Adp.Fill(Ds, "AccountMaster")
            dgrdAccountMaster.DataSource = Ds.Tables(0)
        Catch ex As Exception
        End Try

    End Sub

    Private Sub btnShowAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnShowAll.Click
        Try
            If conn.State = ConnectionState.Closed Then conn.Open()
            ' Rebinds the grid to a fresh unfiltered table, which clears any search result.
            Dim Adp As New SqlDataAdapter("Select * from AccountMaster", conn)
            Dim Ds As New DataSet
            Adp.Fill(Ds, "AccountMaster")
            dgrdAccountMaster.DataSource = Ds.Tables(0)
        Catch ex As Exception
        End Try


    End Sub

    ''' <summary>
    ''' The list is reloaded after a delete, so the deleted row leaves the grid.
    ''' </summary>
    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        Try
            ' Read before the Flag check, so with no current row the exception message appears
            ' instead of the "select record" prompt.
            Dim mIndex As Integer = dgrdAccountMaster.CurrentRow.Index
            If conn.State = ConnectionState.Closed Then conn.Open()
            If Flag = True Then
                If MsgBox("Are You Sure To Delete Record ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                    str = "Delete From AccountMaster Where AccountNo=@AccountNo"
                    Dim Cmd As New SqlCommand(str, conn)
                    ' The key comes from column 0 of the current row, which is not necessarily the
                    ' row that set Flag.
                    Cmd.Parameters.AddWithValue("@AccountNo", dgrdAccountMaster.Item(0, mIndex).Value)
                    Cmd.ExecuteNonQuery()
                    MsgBox("Record Deleted Successfully!", MsgBoxStyle.Information)
                    Me.AccountMasterTableAdapter.Fill(Me.BravaZaDataSet.AccountMaster)
                    ' Rebinding is needed because a search may have left the grid on its own
                    ' DataTable, which the Fill above does not update.
                    dgrdAccountMaster.DataSource = AccountMasterBindingSource
                    ' Clearing Flag makes the user click a row again before the next delete or
                    ' print-selected.
                    Flag = False
                Else
                    MsgBox("Delete Process Cancelled By User!", MsgBoxStyle.Exclamation)

                End If
            Else
                MsgBox("Please Select Record First!", MsgBoxStyle.Critical)
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try


    End Sub

    Private Sub PrintAllToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintAllToolStripMenuItem.Click
        Try

            Dim ConnStr = My.Settings.BravaZaConnectionString

            Dim sqlConn As New SqlConnection(ConnStr)
            ' Uses a separate connection rather than the shared one and closes it before leaving
            ' the Try block.
            sqlConn.Open()    'Open a database connection
            Dim cmdStr As String = "SELECT * FROM AccountMaster"    'get those records
            Dim dataAdapter1 As New SqlDataAdapter(cmdStr, sqlConn)
            Dim ds As New DataSet()
            dataAdapter1.Fill(ds, "AccountMaster")

            'Next Select Second Only Required Table's Record 
            cmdStr = "SELECT * FROM CollegeInfo where CollegeName= @CollegeName"
            Dim dataAdapter2 As New SqlDataAdapter(cmdStr, sqlConn)
            ' The college row is chosen by the name shown on frmQuickLaunch's label, so that form
            ' must hold the right name when this runs.
            dataAdapter2.SelectCommand.Parameters.AddWithValue("@CollegeName", frmQuickLaunch.lblCompanyName.Text)
            ' Both tables end up in one DataSet, named AccountMaster and CollegeInfo.
            dataAdapter2.Fill(ds, "CollegeInfo")
            sqlConn.Close()   'close the database connection
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try

    End Sub

    Private Sub PrintSelectedToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintSelectedToolStripMenuItem.Click
        Try
            If Flag = True Then
                Dim ConnStr = My.Settings.BravaZaConnectionString

                Dim sqlConn As New SqlConnection(ConnStr)
                sqlConn.Open()    'Open a database connection
                Dim mIndex = dgrdAccountMaster.CurrentRow.Index
                Dim cmdStr As String = "SELECT * FROM AccountMaster where AccountNo=@AccountNo"
                Dim dataAdapter1 As New SqlDataAdapter(cmdStr, sqlConn)    'get those records
                ' Limits the account table to the single account in column 0 of the current grid
                ' row.
                dataAdapter1.SelectCommand.Parameters.AddWithValue("@AccountNo", dgrdAccountMaster.Item(0, mIndex).Value)
                Dim ds As New DataSet()
                dataAdapter1.Fill(ds, "AccountMaster")

                'Next Select Second Only Required Table's Record 
                cmdStr = "SELECT * FROM CollegeInfo where CollegeName= @CollegeName"
                Dim dataAdapter2 As New SqlDataAdapter(cmdStr, sqlConn)
                dataAdapter2.SelectCommand.Parameters.AddWithValue("@CollegeName", frmQuickLaunch.lblCompanyName.Text)
                dataAdapter2.Fill(ds, "CollegeInfo")
                sqlConn.Close()   'close the database connection
            Else
                ' Reached when no grid row has been clicked since the form opened or since the
                ' last delete.
                MsgBox("Please Select Record First !", MsgBoxStyle.Critical)

            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try


    End Sub
End Class
