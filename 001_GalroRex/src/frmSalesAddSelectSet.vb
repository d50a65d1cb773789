Imports System.Data.SqlClient
Public Class frmSalesAddSelectSet

    Dim conn As New SqlConnection(My.Settings.BravaZaConnectionString)
    Dim str As String
    Dim Flag As Boolean

    Private Sub frmSalesAddSelectSet_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ShowSearchBoxes(Me)
        Me.ItemSetTableAdapter.Fill(Me.BravaZaDataSet.ItemSet)

    End Sub

    Private Sub txtISBN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtISBN.Click
        Try
            ' The shared connection is opened only when closed, and the Finally block closes it
            ' after every search, so each click starts from a closed connection.
            If conn.State = ConnectionState.Closed Then
                conn.Open()
            End If

            Dim Adp As New SqlDataAdapter("Select * from ItemSet where Standard LIKE @Standard", conn)
            ' The trailing wildcard makes this a prefix match: typing "97" finds every Standard
            ' that begins with "97", and an empty box matches all rows with a non-null Standard.
            Adp.SelectCommand.Parameters.AddWithValue("@Standard", txtISBN.Text & "%")
            Dim Ds As New DataSet

            Adp.Fill(Ds, "ItemSet")
            dgrdItems.DataSource = Ds.Tables(0)
            txtTotalItems.Text = dgrdItems.RowCount
        Catch ex As Exception
            ' On any database error the message is shown and the grid keeps its previous data.
            MsgBox(ex.Message)
        Finally
            conn.Close()
        End Try
    End Sub

    Private Sub dgrdItems_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgrdItems.CellContentClick

    End Sub

    Private Sub dgrdItems_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgrdItems.DoubleClick
        Try
            ' If no row is current, the exception is caught and ignored.
            Dim val As Integer = dgrdItems.CurrentRow.Index
        Catch ex As Exception

        End Try
    End Sub
End Class
