Imports System.Data.SqlClient
Public Class frmSalesEdit

    Private Sub frmSalesEdit_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' conn is a field declared below this method; field initialisers run when the form is
            ' constructed, so it exists before Load.
            If conn.State = ConnectionState.Closed Then conn.Open()
            ' The sale's lines carry its number in SalesItemNo; frmSales sets txtSalesNo before showing.
            Dim cmd As New SqlDataAdapter("Select * from SalesItem where SalesItemNo=@SalesItemNo", conn)
            cmd.SelectCommand.Parameters.AddWithValue("@SalesItemNo", txtSalesNo.Text)
            Dim ds2 As New DataSet
            ' Fill leaves the connection open because it was opened here first.
            cmd.Fill(ds2, "SalesItem")
            ' Every SalesItem column is shown as stored, bound from the table Fill just added.
            dgrdItems.DataSource = ds2.Tables(0)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Dim conn As New SqlConnection(My.Settings.BravaZaConnectionString)

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' The caption from Me.Text names the form, and No keeps it open.
        If MsgBox("Are You Sure To Close " & Me.Text & " ?", MsgBoxStyle.YesNo + MsgBoxStyle.Question) = MsgBoxResult.Yes Then
            Me.Close()
        End If
    End Sub

End Class
