Imports System.Data.SqlClient
Public Class frmItemSet
    Dim conn As New SqlConnection(My.Settings.BravaZaConnectionString)
    Dim str As String

    Private Sub frmItemSet_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' A set is saved as an Items row in category '--'; the binding source's filter lists only those.
        Me.ItemsTableAdapter.Fill(Me.BravaZaDataSet.Items)
    End Sub

    Private Sub btnAddNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddNew.Click
        Try
            If conn.State = ConnectionState.Closed Then conn.Open()
            ' The set takes the next item number: the highest ItemNo plus one, or 10001 in an empty table.
            str = "select * from Items ORDER BY ItemNo DESC"
            Dim da As New SqlDataAdapter(str, conn)
            Dim dt As New DataTable
            da.Fill(dt)
            If dt.Rows.Count = 0 Then
                frmItemSetAdd.txtSetNo.Text = "10001"
            Else
                frmItemSetAdd.txtSetNo.Text = Val(dt.Rows(0).Item(0) + 1)
            End If
            frmItemSetAdd.ShowDialog()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        If MsgBox("Are You Sure To Close " & Me.Text & " ?", MsgBoxStyle.YesNo + MsgBoxStyle.Question) = MsgBoxResult.Yes Then
            Me.Close()
        End If
    End Sub
End Class
