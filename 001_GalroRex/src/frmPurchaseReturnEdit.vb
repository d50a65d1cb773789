Imports System.Data.SqlClient
Public Class frmPurchaseReturnEdit

    Dim conn As New SqlConnection(My.Settings.BravaZaConnectionString)

    Private Sub frmPurchaseReturnEdit_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Because the connection is already open when Fill runs, the adapter does not close it
            ' afterwards.
            If conn.State = ConnectionState.Closed Then conn.Open()
            ' The return lines are matched on ReturnNo; the list sets txtSalesNo before showing this form.
            Dim cmd As New SqlDataAdapter("Select * from PurchaseReturnItem where ReturnNo=@ReturnNo", conn)
            cmd.SelectCommand.Parameters.AddWithValue("@ReturnNo", txtSalesNo.Text)
            Dim ds As New DataSet
            cmd.Fill(ds, "PurchaseReturnItem")
            ' Table 0 is the PurchaseReturnItem table that Fill just added, and all of its columns
            ' are bound as they are stored.
            dgrdItems.DataSource = ds.Tables(0)
        Catch ex As Exception
            ' A failed load is only reported; the grid stays empty and the form stays open.
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' Me.Text puts the caption into the question, and answering No keeps the form open.
        If MsgBox("Are You Sure To Close " & Me.Text & " ?", MsgBoxStyle.YesNo + MsgBoxStyle.Question) = MsgBoxResult.Yes Then
            Me.Close()
        End If
    End Sub

End Class
