' Maintains the Vendor table from a grid form: it lists, filters, adds, edits, deletes and prints
' vendor rows. Every query handler except the two print handlers reuses the one form-level
' connection, opening it only when it is closed. Add and edit go through the separate add and edit
' dialogs, which are pre-filled here before being shown modally. A click on the grid sets a flag
' that delete and print-selected check before acting on the current row. The search boxes and Show
' All rebind the grid to fresh query results, and delete restores the designer binding afterwards.
Imports System.Data.SqlClient
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared

Public Class frmVendors
    ''' <summary>
    ''' Shared by the add, delete, show-all and search handlers; it is opened on first use and then
    ''' left open for later handlers.
    ''' </summary>
    Dim conn As New SqlConnection(My.Settings.BravaZaConnectionString)
    Dim str As String
    ''' <summary>
    ''' Becomes True once the grid has been clicked; delete and print-selected show an error message
    ''' instead of acting while it is False.
    ''' </summary>
    Dim Flag As Boolean

    Private Sub frmVendors_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ShowSearchBoxes(Me)
        ' Fills the designer dataset that VendorBindingSource exposes to the grid; the report
        ' panel starts hidden until a print is requested.
        Me.VendorTableAdapter.Fill(Me.BravaZaDataSet.Vendor)
        Panel1.Visible = False
    End Sub

    ''' <summary>
    ''' Works out the next vendor number before opening the add dialog, so the user does not type
    ''' it.
    ''' </summary>
    Private Sub btnAddNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddNew.Click
        Try
            If conn.State = ConnectionState.Closed Then
                conn.Open()
            End If
            str = "select * from Vendor"
            Dim da As New SqlDataAdapter(str, conn)
            Dim dt As New DataTable
            da.Fill(dt)
            ' With an empty table, numbering starts at 10001.
            If dt.Rows.Count = 0 Then
                frmVendorsAdd.txtVendorNo.Text = "10001"
                frmVendorsAdd.ShowDialog()
            Else
                ' Sorting descending puts the highest VendorNo in the first row.
                str = "select * from Vendor ORDER BY VendorNo DESC"
                Dim da1 As New SqlDataAdapter(str, conn)
                Dim dt1 As New DataTable
                da1.Fill(dt1)
                ' Column 0 is taken as VendorNo, so the new number is the highest plus one: with a
                ' highest of 10007 the dialog shows 10008.
                frmVendorsAdd.txtVendorNo.Text = Val(dt1.Rows(0).Item(0) + 1)
                frmVendorsAdd.ShowDialog()
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        If MsgBox("" & frmQuickLaunch.lblFullName.Text & ", Are You Sure To Close " & Me.Text & " ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            Me.Close()
        End If
    End Sub

    Private Sub dgrdVendors_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgrdVendors.CellContentClick

    End Sub

    Private Sub dgrdVendors_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dgrdVendors.Click
        Flag = True
    End Sub

    ''' <summary>
    ''' Copies the current row into the edit dialog by column position, so columns 0 to 5 must stay
    ''' in the order number, name, address, city, phone, amount.
    ''' </summary>
    Private Sub dgrdVendors_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dgrdVendors.DoubleClick
        Dim i As Integer
        If Me.dgrdVendors.CurrentRow Is Nothing Then Exit Sub
        i = Me.dgrdVendors.CurrentRow.Index
        frmVendorsEdit.txtVendorNo.Text = dgrdVendors(0, i).Value
        frmVendorsEdit.txtName.Text = dgrdVendors(1, i).Value
        frmVendorsEdit.txtAddress.Text = dgrdVendors(2, i).Value
        frmVendorsEdit.txtCity.Text = dgrdVendors(3, i).Value
        frmVendorsEdit.txtPhoneNo.Text = dgrdVendors(4, i).Value
        frmVendorsEdit.txtAmount.Text = dgrdVendors(5, i).Value
        frmVendorsEdit.ShowDialog()
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        Try
            Dim i As Integer
            ' The row index is read before the flag is checked, so a grid with no current row
            ' fails here and the error goes to the Catch message box.
            i = Me.dgrdVendors.CurrentRow.Index
            If Flag = True Then
                If MsgBox("" & frmQuickLaunch.lblFullName.Text & ", Are You Sure To Delete " & dgrdVendors(1, i).Value & " Record?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                    If conn.State = ConnectionState.Closed Then
                        conn.Open()
                    End If
                    str = "Delete from Vendor where VendorNo=@VendorNo"
                    Dim cmd As New SqlCommand(str, conn)
                    cmd.Parameters.AddWithValue("@VendorNo", dgrdVendors(0, i).Value)
                    ' The key comes from column 0 of the current row and is passed as a parameter
                    ' rather than built into the SQL text.
                    cmd.ExecuteNonQuery()
                    MsgBox("The Record has Been Deleted Successfully", MsgBoxStyle.Information)
                    ' Reloads the designer dataset and rebinds through VendorBindingSource,
                    ' because a search or Show All may have pointed the grid at a standalone table
                    ' that would not show the deletion.
                    Me.VendorTableAdapter.Fill(Me.BravaZaDataSet.Vendor)
                    dgrdVendors.DataSource = VendorBindingSource
                Else
                    MsgBox("Delete Procedure Was Cancelled", MsgBoxStyle.Exclamation)
                End If
            Else
                MsgBox("Please Select A Record First", MsgBoxStyle.Critical, "No Record Selected")
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub txtVendorNo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtVendorNo.Click

    End Sub

    Private Sub txtVendorNo_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtVendorNo.KeyPress

    End Sub

    Private Sub txtVendorName_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtVendorName.Click

    End Sub

    Private Sub txtVendorName_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtVendorName.KeyPress

    End Sub

    Private Sub txtCity_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCity.Click

    End Sub

    Private Sub txtCity_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtCity.KeyPress

    End Sub

    Private Sub btnShowAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnShowAll.Click
        Try
            If conn.State = ConnectionState.Closed Then
                conn.Open()
            End If
            ' Binds the grid directly to a new table in ascending VendorNo order, which replaces
            ' whatever binding a search left in place.
            Dim da As New SqlDataAdapter("Select * from Vendor ORDER BY VendorNo ASC", conn)
            Dim ds As New DataSet
            da.Fill(ds, "Vendor")
            dgrdVendors.DataSource = ds.Tables(0)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    ''' <summary>
    ''' Builds a report of every vendor, shows it in the panel and sends it straight to the printer.
    ''' </summary>
    Private Sub PrintAllToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintAllToolStripMenuItem.Click
        Try
            Dim conStr As String = My.Settings.BravaZaConnectionString
            Dim con As SqlConnection = New SqlConnection(conStr)
            con.Open()

            Dim strvendors As String = "SELECT * FROM Vendor ORDER BY VendorNo ASC"
            Dim adpvendors As SqlDataAdapter = New SqlDataAdapter(strvendors, con)
            Dim ds As DataSet = New DataSet
            ' The names passed to Fill, "Vendor" and "StoreInfo", name the two tables that are
            ' handed to the report together in a single DataSet.
            adpvendors.Fill(ds, "Vendor")


            Dim storeinfo As String = "SELECT * FROM StoreInfo where StoreName= @StoreName"
            Dim storeinfoadp As SqlDataAdapter = New SqlDataAdapter(storeinfo, con)
            ' Store details are selected by the company name displayed on the quick-launch form,
            ' so only that store's row reaches the report header.
            storeinfoadp.SelectCommand.Parameters.AddWithValue("@StoreName", frmQuickLaunch.lblCompanyName.Text)
            storeinfoadp.Fill(ds, "StoreInfo")

            Dim Report As New rptVendors
            Report.SetDataSource(ds)
            CrystalReportViewer1.ReportSource = Report
            CrystalReportViewer1.Show()
            ' Panel1 holds the viewer; it stays visible after printing until ToolStripButton3
            ' hides it again.
            Panel1.Visible = True
            CrystalReportViewer1.PrintReport()
            con.Close()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    ''' <summary>
    ''' Does the same as print-all, but filters the Vendor table to the VendorNo in column 0 of the
    ''' current grid row.
    ''' </summary>
    Private Sub PrintSelectedToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintSelectedToolStripMenuItem.Click
        Try
            If Flag = True Then
                Dim i As Integer
                i = dgrdVendors.CurrentRow.Index
                Dim conStr As String = My.Settings.BravaZaConnectionString
                Dim con As SqlConnection = New SqlConnection(conStr)
                con.Open()

                Dim strVendors As String = "SELECT * FROM Vendor where VendorNo=@VendorNo"
                Dim adpVendors As SqlDataAdapter = New SqlDataAdapter(strVendors, con)
                adpVendors.SelectCommand.Parameters.AddWithValue("@VendorNo", dgrdVendors(0, i).Value)
                Dim ds As DataSet = New DataSet
                adpVendors.Fill(ds, "Vendor")


                Dim storeinfo As String = "SELECT * FROM StoreInfo where StoreName= @StoreName"
                Dim storeinfoadp As SqlDataAdapter = New SqlDataAdapter(storeinfo, con)
                storeinfoadp.SelectCommand.Parameters.AddWithValue("@StoreName", frmQuickLaunch.lblCompanyName.Text)
                storeinfoadp.Fill(ds, "StoreInfo")

                Dim Report As New rptVendors
                Report.SetDataSource(ds)
                CrystalReportViewer1.ReportSource = Report
                CrystalReportViewer1.Show()
                Panel1.Visible = True
                CrystalReportViewer1.PrintReport()
                con.Close()
            Else
                MsgBox("No Records Selected!", MsgBoxStyle.Critical, "Error!")
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    ''' <summary>
    ''' Each search box runs a prefix match as the user types: typing "100" matches vendor numbers
    ''' such as 10001 and 10099.
    ''' </summary>
    Private Sub txtVendorNo_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtVendorNo.TextChanged
        Try
            If conn.State = ConnectionState.Closed Then
                conn.Open()
            End If
            Dim da As New SqlDataAdapter("Select * from Vendor where VendorNo LIKE @VendorNo", conn)
            ' Appending % makes the match a prefix search, and an empty box becomes just %, which
            ' lists every vendor. A % or _ typed by the user still acts as a LIKE wildcard.
            da.SelectCommand.Parameters.AddWithValue("@VendorNo", txtVendorNo.Text & "%")
            Dim ds As New DataSet
            da.Fill(ds, "Vendor")
            dgrdVendors.DataSource = ds.Tables(0)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub txtVendorName_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtVendorName.TextChanged
        Try
            If conn.State = ConnectionState.Closed Then
                conn.Open()
            End If
            ' Filters on the VendorName column with the same prefix rule; each keystroke runs a
            ' new query.
            Dim da As New SqlDataAdapter("Select * from Vendor where VendorName LIKE @VendorName", conn)
            da.SelectCommand.Parameters.AddWithValue("@VendorName", txtVendorName.Text & "%")
            Dim ds As New DataSet
            da.Fill(ds, "Vendor")
            dgrdVendors.DataSource = ds.Tables(0)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub txtCity_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCity.TextChanged
        Try
            If conn.State = ConnectionState.Closed Then
                conn.Open()
            End If
            ' Filters on City, again replacing the grid's data source with the query result.
            Dim da As New SqlDataAdapter("Select * from Vendor where City LIKE @City", conn)
            da.SelectCommand.Parameters.AddWithValue("@City", txtCity.Text & "%")
            Dim ds As New DataSet
            da.Fill(ds, "Vendor")
            dgrdVendors.DataSource = ds.Tables(0)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    ''' <summary>
    ''' Hides the report panel and viewer so the grid is uncovered again.
    ''' </summary>
    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click
        Panel1.Visible = False
    End Sub
End Class
