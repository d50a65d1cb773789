Imports System.Data.SqlClient
Public Class frmPurchaseEdit

    Dim conn As New SqlConnection(My.Settings.BravaZaConnectionString)

    Private Sub frmPurchaseEdit_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' The connection is opened before Fill, so the adapter leaves it open when it finishes
            ' instead of closing it.
            If conn.State = ConnectionState.Closed Then conn.Open()
            ' The purchase lines are matched on ItemPurchaseNo; the list sets txtSalesNo before showing this form.
            Dim cmd As New SqlDataAdapter("Select * from PurchaseItem where ItemPurchaseNo=@ItemPurchaseNo", conn)
            cmd.SelectCommand.Parameters.AddWithValue("@ItemPurchaseNo", txtSalesNo.Text)
            Dim ds As New DataSet
            cmd.Fill(ds, "PurchaseItem")
            ' Select * binds every column of the matching lines as stored; a number with no lines
            ' gives an empty grid, not an error.
            dgrdItems.DataSource = ds.Tables(0)
        Catch ex As Exception
            ' A failed query leaves the grid unbound and the form open.
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' Me.Text puts this form's caption into the closing question; answering No keeps the form
        ' open.
        If MsgBox("Are You Sure To Close " & Me.Text & " ?", MsgBoxStyle.YesNo + MsgBoxStyle.Question) = MsgBoxResult.Yes Then
            Me.Close()
        End If
    End Sub

End Class
