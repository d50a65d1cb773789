' Lets the user pick a vendor for a payment. The grid starts with every Vendor row, and typing in
' txtISBN or txtBookCategory re-queries the Vendor table by name or city prefix and rebinds the
' grid. Choosing a row, by double-click or by ToolStripButton1 after a click, copies its number,
' name, joined address and amount owed into frmVendorsPaymentAdd. It then moves focus to that
' form's paid-amount box and closes this form. Both searches share one connection, opened on first
' use and closed when the form closes.
Imports System.Data
Imports System.Data.Sql
Imports System.Data.SqlClient
Public Class frmVendorsPaymentAddSelectVendor

    ''' <summary>
    ''' Once opened, the connection stays open between searches so each keystroke reuses it;
    ''' FormClosed is the only place it is closed.
    ''' </summary>
    Dim conn As New SqlConnection(My.Settings.BravaZaConnectionString)
    Dim str As String
    Private Sub frmVendorsPaymentAddSelectVendor_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ShowSearchBoxes(Me)
        Me.VendorTableAdapter.Fill(Me.BravaZaDataSet.Vendor)

    End Sub

    Private Sub frmVendorsPaymentAddSelectVendor_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        conn.Close()
    End Sub

    Private Sub txtISBN_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtISBN.Click

    End Sub

    ''' <summary>
    ''' Runs on every keystroke. The LIKE pattern appends % to the typed text, so "Ac" matches
    ''' "Acme", and an empty box matches every name that is not null. Passing the text as a
    ''' parameter keeps quotes in it from breaking the query.
    ''' </summary>
    Private Sub txtISBN_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtISBN.TextChanged
        Try
            If conn.State = ConnectionState.Closed Then
                conn.Open()
            End If
            Dim da As SqlDataAdapter = New SqlDataAdapter("Select * from Vendor where VendorName LIKE @VendorName + '%'", conn)
            da.SelectCommand.Parameters.AddWithValue("@VendorName", txtISBN.Text)
            Dim ds1 As DataSet = New DataSet()
            da.Fill(ds1, "Vendor")
            ' Rebinding raises DataSourceChanged, which clears Flag, so a row clicked before this
            ' search no longer counts as chosen.
            dgrdItems.DataSource = ds1.Tables(0)

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub txtBookCategory_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtBookCategory.Click

    End Sub
    ''' <summary>
    ''' True only after a grid click that follows the latest rebinding; ToolStripButton1 refuses to
    ''' copy a row until then.
    ''' </summary>
    Dim Flag As Boolean

    Private Sub dgrdItems_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgrdItems.CellContentClick

    End Sub

    Private Sub dgrdItems_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgrdItems.Click
        Flag = True
    End Sub
    Private Sub dgrdItems_DataSourceChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgrdItems.DataSourceChanged
        Flag = False
    End Sub

    Private Sub dgrdItems_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgrdItems.DoubleClick
        Try
            ' Cells are read by column position, not name: 0 and 1 give number and name, 2 and 3
            ' are joined with ", " into the address, 5 is the amount to pay, and 4 is skipped.
            Dim a As Integer = dgrdItems.CurrentRow.Index
            frmVendorsPaymentAdd.txtVendorNo.Text = dgrdItems.Item(0, a).Value
            frmVendorsPaymentAdd.txtVendorName.Text = dgrdItems.Item(1, a).Value
            frmVendorsPaymentAdd.txtAddress.Text = dgrdItems.Item(2, a).Value & ", " & dgrdItems.Item(3, a).Value
            frmVendorsPaymentAdd.txtAmountToPay.Text = dgrdItems.Item(5, a).Value
            frmVendorsPaymentAdd.txtAmountPaid.Select()
            Me.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub txtBookCategory_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtBookCategory.TextChanged
        Try
            If conn.State = ConnectionState.Closed Then
                conn.Open()
            End If
            ' Same prefix search as the name box, but on City; the two boxes do not combine, so
            ' whichever was edited last decides the filter.
            Dim da As SqlDataAdapter = New SqlDataAdapter("Select * from Vendor where City LIKE @City + '%'", conn)
            da.SelectCommand.Parameters.AddWithValue("@City", txtBookCategory.Text)
            Dim ds As DataSet = New DataSet()
            da.Fill(ds, "Vendor")
            dgrdItems.DataSource = ds.Tables(0)

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        Try
            ' After a search the grid may still have a current row the user never clicked, so the
            ' button shows an error instead of copying it.
            If Flag = True Then
                Dim a As Integer = dgrdItems.CurrentRow.Index
                frmVendorsPaymentAdd.txtVendorNo.Text = dgrdItems.Item(0, a).Value
                frmVendorsPaymentAdd.txtVendorName.Text = dgrdItems.Item(1, a).Value
                frmVendorsPaymentAdd.txtAddress.Text = dgrdItems.Item(2, a).Value & ", " & dgrdItems.Item(3, a).Value
                frmVendorsPaymentAdd.txtAmountToPay.Text = dgrdItems.Item(5, a).Value
                frmVendorsPaymentAdd.txtAmountPaid.Select()
                Me.Close()
                Flag = False
            Else
                MsgBox("Please Select Record First!", MsgBoxStyle.Critical)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click
        ' Closes only on Yes; No leaves the form and its results as they are.
        If MsgBox("Are You Sure To Close " & Me.Text & " ?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question) = MsgBoxResult.Yes Then
            Me.Close()
        End If
    End Sub
End Class
