Imports System.Data.SqlClient
''' <summary>
''' Fills dgrdItems with the DamageStockItem rows whose ItemAdjustmentNo matches txtAdjustmentId
''' when the form loads, and shows any error in a message box. The form-level connection is opened
''' only for this query and closed in Finally. Cancel closes the form only after a Yes confirmation.
''' </summary>
Public Class frmDamageStockEdit

    Private Sub frmDamageStockEdit_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Opening only when Closed avoids an error if the connection is already open.
            If conn.State = ConnectionState.Closed Then conn.Open()
            Dim cmd As New SqlDataAdapter("Select * from DamageStockItem where ItemAdjustmentNo=@ItemAdjustmentNo", conn)
            ' Load reads txtAdjustmentId.Text, so the caller must set it before the form is first
            ' shown.
            cmd.SelectCommand.Parameters.AddWithValue("@ItemAdjustmentNo", txtAdjustmentId.Text)
            Dim ds2 As New DataSet
            cmd.Fill(ds2, "DamageStockItem")
            dgrdItems.DataSource = ds2.Tables(0)
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            conn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Field initializers run at construction, so conn exists before Load uses it.
    ''' </summary>
    Dim conn As New SqlConnection(My.Settings.BravaZaConnectionString)
    Dim str As String
    Dim Flag As Boolean

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        If MsgBox("Are You Sure To Close " & Me.Text & " ?", MsgBoxStyle.YesNo + MsgBoxStyle.Question) = MsgBoxResult.Yes Then
            Me.Close()
        End If
    End Sub

End Class
