' Lets the user pick an account from AccountMaster and copies its number and name into
' frmAccountsExpenses. The grid is first filled through the table adapter, and typing in either
' search box rebinds it to a prefix-filtered query over one shared connection. Flag, set by a grid
' click and cleared on every rebind, gates the button path, while double-click skips that check.
Imports System.Data.SqlClient
Public Class frmAccountsExpensesSelectAccount
    ''' <summary>
    ''' Shared by both search handlers; it is opened on the first search and closed only when the
    ''' form closes.
    ''' </summary>
    Dim conn As New SqlConnection(My.Settings.BravaZaConnectionString)

    Dim str As String
    ''' <summary>
    ''' True only after a grid click since the last data source change.
    ''' </summary>
    Dim Flag As Boolean

    Private Sub frmAccountsExpensesSelectAccount_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ShowSearchBoxes(Me)
        Me.AccountMasterTableAdapter.Fill(Me.BravaZaDataSet.AccountMaster)

    End Sub

    Private Sub dgrdAccountMaster_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgrdAccountMaster.CellContentClick

    End Sub

    Private Sub dgrdAccountMaster_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgrdAccountMaster.Click
        Flag = True
    End Sub
    Private Sub dgrdAccountMaster_DataSourceChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgrdAccountMaster.DataSourceChanged
        ' A search rebinds the grid, so a row clicked before it may be gone; clearing Flag forces
        ' a fresh click.
        Flag = False
    End Sub

    Private Sub dgrdAccountMaster_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgrdAccountMaster.DoubleClick
        Try
            Dim i As Integer
            ' CurrentRow is Nothing on an empty grid; the exception lands in the empty Catch and
            ' the form stays open.
            i = dgrdAccountMaster.CurrentRow.Index
            ' Column 0 is read as the account number and column 1 as the name, so reordering grid
            ' columns changes what is copied.
            frmAccountsExpenses.txtAccountNo.Text = dgrdAccountMaster.Item(0, i).Value
            frmAccountsExpenses.txtAccountName.Text = dgrdAccountMaster.Item(1, i).Value
            Me.Close()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnAddNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddNew.Click
        If Flag = True Then
            Try
                Dim i As Integer
                i = dgrdAccountMaster.CurrentRow.Index
                frmAccountsExpenses.txtAccountNo.Text = dgrdAccountMaster.Item(0, i).Value
                frmAccountsExpenses.txtAccountName.Text = dgrdAccountMaster.Item(1, i).Value
                Me.Close()
            Catch ex As Exception

            End Try
        Else
            MsgBox("Please Select Record First !", MsgBoxStyle.Critical)
            Exit Sub
        End If
    End Sub


    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        If MsgBox("Are You Sure To Close This Interface ?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question) = vbYes Then
            Me.Close()
        End If
    End Sub

    Private Sub txtAccountNo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtAccountNo.Click

    End Sub

    Private Sub txtAccountNo_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtAccountNo.TextChanged
        Try
            ' Opens only when closed, so later keystrokes reuse the already open connection.
            If conn.State = ConnectionState.Closed Then
                conn.Open()
            End If
            Dim ad As SqlDataAdapter
            ' '%' is appended in SQL, so typing "10" matches "10" and "105", and an empty box
            ' matches every row.
            ad = New SqlDataAdapter("Select * from AccountMaster where AccountNo LIKE @AccountNo + '%'", conn)
            ad.SelectCommand.Parameters.AddWithValue("@AccountNo", txtAccountNo.Text)
            Dim ds As New DataSet
            ad.Fill(ds, "AccountMaster")
            ' Rebinding raises DataSourceChanged, which resets Flag.
            dgrdAccountMaster.DataSource = ds.Tables(0)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try

    End Sub

    Private Sub txtAccountName_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtAccountName.Click

    End Sub

    Private Sub txtAccountName_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtAccountName.TextChanged
        Try
            If conn.State = ConnectionState.Closed Then
                conn.Open()
            End If
            Dim ad As SqlDataAdapter
            ' Same prefix match as the number search, applied to AccountName.
            ad = New SqlDataAdapter("Select * from AccountMaster where AccountName LIKE @AccountName + '%'", conn)
            ad.SelectCommand.Parameters.AddWithValue("@AccountName", txtAccountName.Text)
            Dim ds As New DataSet
            ad.Fill(ds, "AccountMaster")
            dgrdAccountMaster.DataSource = ds.Tables(0)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try

    End Sub

    Private Sub frmAccountsExpensesSelectAccount_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        conn.Close()
    End Sub

End Class
