Imports System.Data.SqlClient
Public Class frmPurchaseOrderEdit

    Dim conn As New SqlConnection(My.Settings.BravaZaConnectionString)

    Private Sub frmPurchaseOrderEdit_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Opened here first, so Fill leaves the connection open after loading rather than
            ' closing it.
            If conn.State = ConnectionState.Closed Then conn.Open()
            ' The order lines are matched on POItemNo; the list sets txtSalesNo before showing this form.
            Dim cmd As New SqlDataAdapter("Select * from PurchaseOrderItem where POItemNo=@POItemNo", conn)
            cmd.SelectCommand.Parameters.AddWithValue("@POItemNo", txtSalesNo.Text)
            Dim ds As New DataSet
            cmd.Fill(ds, "PurchaseOrderItem")
            ' The grid takes every PurchaseOrderItem column of the matching lines; no match binds
            ' an empty table rather than raising.
            dgrdItems.DataSource = ds.Tables(0)
        Catch ex As Exception
            ' On any failure the grid stays unbound and the form remains open.
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' The caption in Me.Text names the form in the question; No leaves it open.
        If MsgBox("Are You Sure To Close " & Me.Text & " ?", MsgBoxStyle.YesNo + MsgBoxStyle.Question) = MsgBoxResult.Yes Then
            Me.Close()
        End If
    End Sub

End Class
