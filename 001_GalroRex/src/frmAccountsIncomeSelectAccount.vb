' A lookup form for picking an account from AccountMaster and copying its number and name into the
' txtAccountNo and txtAccountName boxes of frmAccountsIncome. On load, the grid shows the whole
' table through the table adapter. Typing in either search box re-queries by prefix and rebinds
' the grid to a new table. The shared connection is opened by the first search and closed when the
' form closes. A row is chosen by double-clicking it, or with the button after a grid click has
' set Flag.
Imports System.Data.SqlClient

Public Class frmAccountsIncomeSelectAccount
    Dim conn As New SqlConnection(My.Settings.BravaZaConnectionString)
    Dim str As String
    ''' <summary>
    ''' Set by a click on the grid and cleared each time the grid is rebound, so btnAddNew only
    ''' accepts a row clicked since the last search.
    ''' </summary>
    Dim Flag As Boolean

    Private Sub frmAccountsIncomeSelectAccount_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ShowSearchBoxes(Me)
        Me.AccountMasterTableAdapter.Fill(Me.BravaZaDataSet.AccountMaster)

    End Sub

    Private Sub dgrdAccountMaster_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgrdAccountMaster.CellContentClick

    End Sub

    Private Sub dgrdAccountMaster_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgrdAccountMaster.Click
        Flag = True
    End Sub
    Private Sub dgrdAccountMaster_DataSourceChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgrdAccountMaster.DataSourceChanged
        Flag = False
    End Sub

    Private Sub dgrdAccountMaster_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgrdAccountMaster.DoubleClick
        Try
            ' Column 0 is taken as the account number and column 1 as the name. If the grid has no
            ' current row, the exception is swallowed and the form stays open.
            Dim R As Integer = dgrdAccountMaster.CurrentRow.Index
            frmAccountsIncome.txtAccountNo.Text = CType(dgrdAccountMaster(0, R).Value, String)
            frmAccountsIncome.txtAccountName.Text = CType(dgrdAccountMaster(1, R).Value, String)
            Me.Close()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub btnAddNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddNew.Click
        ' Without a click after the last rebind, the user is warned and nothing is copied.
        If Flag = True Then
            Try
                Dim R As Integer = dgrdAccountMaster.CurrentRow.Index
                frmAccountsIncome.txtAccountNo.Text = CType(dgrdAccountMaster(0, R).Value, String)
                frmAccountsIncome.txtAccountName.Text = CType(dgrdAccountMaster(1, R).Value, String)
                Me.Close()
            Catch ex As Exception
            End Try
        Else
            MsgBox("Please Select Record First !", MsgBoxStyle.Critical)
            Exit Sub
        End If
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        ' Only a Yes answer closes the form.
        If MsgBox("Are You Sure To Close This Interface ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            Me.Close()
        Else
            Exit Sub
        End If
    End Sub

    Private Sub txtAccountNo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtAccountNo.Click

    End Sub

    Private Sub txtAccountNo_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtAccountNo.TextChanged
        Try
            ' The connection stays open across later keystrokes until FormClosed runs.
            If conn.State = ConnectionState.Closed Then conn.Open()
            ' The text goes in as a parameter with '%' appended in SQL, so "10" matches numbers
            ' starting with 10, and an empty box matches every row.
            Dim Cmd As New SqlDataAdapter("Select * from AccountMaster where AccountNo LIKE @AccountNo + '%'", conn)
            Cmd.SelectCommand.Parameters.AddWithValue("@AccountNo", txtAccountNo.Text)
            Dim Da As New DataSet
            Cmd.Fill(Da, "AccountMaster")
            ' Binding a new table raises DataSourceChanged, which clears Flag.
            Me.dgrdAccountMaster.DataSource = Da.Tables(0)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub txtAccountName_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtAccountName.Click

    End Sub

    Private Sub txtAccountName_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtAccountName.TextChanged
        Try
            If conn.State = ConnectionState.Closed Then conn.Open()
            ' The two search boxes filter independently, and each search replaces the other's
            ' result rather than narrowing it.
            Dim Cmd As New SqlDataAdapter("Select * from AccountMaster where AccountName LIKE @AccountName + '%'", conn)
            Cmd.SelectCommand.Parameters.AddWithValue("@AccountName", txtAccountName.Text)
            Dim Da As New DataSet
            Cmd.Fill(Da, "AccountMaster")
            Me.dgrdAccountMaster.DataSource = Da.Tables(0)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub frmAccountsIncomeSelectAccount_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        conn.Close()
    End Sub
End Class
