' Keeps the damage stock list: on load it fills the DamageStock table of the typed dataset, and
' its handlers open the add and edit dialogs, delete a record together with its item rows, or show
' Crystal reports in Panel1, which starts hidden. Adding finds the next adjustment number by
' reading the highest AdjustmentNo row. The Flag field, set by a click on the grid, gates delete
' and print-selected, and only a completed delete clears it. The shared conn is opened on demand
' by add and delete, while each print handler opens and closes its own connection.
Imports System.Data.SqlClient
Imports System.Data.OleDb
Public Class frmDamageStock

    ''' <summary>
    ''' Shared by the add and delete handlers; each opens it only when it is closed, and only the
    ''' delete path closes it again.
    ''' </summary>
    Private conn As SqlConnection = New SqlConnection(My.Settings.BravaZaConnectionString)
    Dim str As String
    ''' <summary>
    ''' True after any click on the grid, so a record counts as chosen until a delete succeeds, even
    ''' across later prints.
    ''' </summary>
    Private Flag As Boolean
    Private Sub frmDamageStock_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.DamageStockTableAdapter.Fill(Me.BravaZaDataSet.DamageStock)
        Panel1.Visible = False
    End Sub

    Private Sub btnAddNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddNew.Click
        Try
        
    
              ' Opening only when closed lets repeated clicks reuse a connection left open by an
              ' earlier add.
              If conn.State = ConnectionState.Closed Then
              conn.Open()
             End If


        str = "select * from DamageStock"
        Dim stm As SqlDataAdapter = New SqlDataAdapter(str, conn)
        Dim tbl As New DataTable
        stm.Fill(tbl)


        ' With no rows yet, numbering starts at 10001 and the handler returns before the sorted
        ' query.
        If tbl.Rows.Count = 0 Then
            frmDamageStockAdd.txtAdjustmentId.Text = 10001
            frmDamageStockAdd.txtDate.Text = Format(Now, "yyyy/MM/dd")
            frmDamageStockAdd.txtEnteredBy.Text = frmQuickLaunch.lblFullName.Text
            frmDamageStockAdd.txtDescription.Select()
            frmDamageStockAdd.ShowDialog()

            Exit Sub
        End If

        ' Descending order puts the highest AdjustmentNo in row 0; the value in its first column
        ' plus one becomes the new id, so 10007 gives 10008.
        str = "select * from DamageStock ORDER BY AdjustmentNo DESC"
        Dim mstm As SqlDataAdapter = New SqlDataAdapter(str, conn)
        Dim mTbl As New DataTable
        mstm.Fill(mTbl)
            frmDamageStockAdd.txtAdjustmentId.Text = Val(mTbl.Rows(0).Item(0) + 1)
            frmDamageStockAdd.txtDate.Text = Format(Now, "yyyy/MM/dd")
            frmDamageStockAdd.txtEnteredBy.Text = frmQuickLaunch.lblFullName.Text
            frmDamageStockAdd.txtDescription.Select()
            ' ShowDialog blocks until the add form closes; this list is not refilled afterwards.
            frmDamageStockAdd.ShowDialog()
       
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        ' The form closes only on Yes; No leaves it open unchanged.
        If MsgBox("Are You Sure To Close " & Me.Text & " ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = Windows.Forms.DialogResult.Yes Then Me.Close()
    End Sub

    Private Sub dgrdItems_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgrdItems.CellContentClick

    End Sub

    Private Sub dgrdItems_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgrdItems.Click
        Flag = True
    End Sub

    Private Sub dgrdItems_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgrdItems.DoubleClick
        Try
            ' With no current row this throws, and the catch shows the message instead of opening
            ' the editor.
            Dim row = dgrdItems.CurrentRow.Index
            ' Grid columns 0 to 3 map in order to id, date, description and total.
            frmDamageStockEdit.txtAdjustmentId.Text = dgrdItems.Item(0, row).Value
            frmDamageStockEdit.txtDate.Text = dgrdItems.Item(1, row).Value
            frmDamageStockEdit.txtDescription.Text = dgrdItems.Item(2, row).Value
            frmDamageStockEdit.txtTotalAmount.Text = dgrdItems.Item(3, row).Value
            frmDamageStockEdit.ShowDialog()
           

        Catch Expects As Exception

            MsgBox(Expects.Message, MsgBoxStyle.Critical)

        End Try
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        Try
            ' The row index is read before the Flag check, so an empty grid reports the exception
            ' message rather than the selection prompt.
            Dim row = dgrdItems.CurrentRow.Index

            If Flag = True Then
                If MsgBox("Are You Sure To Delete Selected Record?. " & vbCr + " You Will Not Be Able To Restore It Once The Record is Deleted.", vbQuestion + vbYesNo) = vbYes Then
                    If conn.State = ConnectionState.Closed Then conn.Open()
                    ' The header row goes first, then the items sharing its number; the two
                    ' commands run separately, so if the second fails the first is already
                    ' applied.
                    str = "Delete from DamageStock where AdjustmentNo=@AdjustmentNo"
                    Dim stm As SqlCommand = New SqlCommand(str, conn)
                    stm.Parameters.AddWithValue("@AdjustmentNo", dgrdItems.Item(0, row).Value)
                    stm.ExecuteNonQuery()
                    str = "Delete from DamageStockItem where ItemAdjustmentNo=@AdjustmentNo"
                    Dim stm2 As SqlCommand = New SqlCommand(str, conn)
                    stm2.Parameters.AddWithValue("@AdjustmentNo", dgrdItems.Item(0, row).Value)
                    stm2.ExecuteNonQuery()

                    MsgBox("The Record has Been Deleted Successfully", MsgBoxStyle.Information)
                    ' Refilling the dataset table refreshes the list, and clearing Flag forces a
                    ' new click before another delete.
                    Me.DamageStockTableAdapter.Fill(Me.BravaZaDataSet.DamageStock)
                    conn.Close()
                    Flag = False
                Else
                    MsgBox("Delete Procedure Was Cancelled", MsgBoxStyle.Exclamation)
                End If
            Else
                MsgBox("Please Select A Record First", vbCritical, "No Record Selected")
            End If

        Catch Expects As Exception
            MsgBox(Expects.Message)
        End Try
    End Sub

    Private Sub PrintAllToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintAllToolStripMenuItem.Click
        Try


            ' A separate connection, so printing does not touch the state of conn.
            Dim strconString As String = My.Settings.BravaZaConnectionString
            Dim conString As New SqlConnection

            conString.ConnectionString = strconString
            conString.Open()

            Dim strSQL As String = "SELECT * FROM DamageStock "

            Dim daStock As SqlDataAdapter = New SqlDataAdapter(strSQL, conString)
            Dim tbl As DataSet = New DataSet()

            ' The table names given to Fill name the DataTables in the one DataSet handed to the
            ' report.
            daStock.Fill(tbl, "DamageStock")

           
            strSQL = "SELECT * FROM StoreInfo where StoreName= @StoreName"
            Dim daStore As SqlDataAdapter = New SqlDataAdapter(strSQL, conString)
            ' The store header row is picked by the company name shown on the quick launch form;
            ' with no match the StoreInfo table stays empty.
            daStore.SelectCommand.Parameters.AddWithValue("@StoreName", frmQuickLaunch.lblCompanyName.Text)

            daStore.Fill(tbl, "StoreInfo")


            Dim rpt As New rptDamageStockAll
            rpt.SetDataSource(tbl)

            CrystalReportViewer1.ReportSource = rpt

            CrystalReportViewer1.Show()
            ' The viewer lives in Panel1, so the panel must be shown for the report to appear.
            Panel1.Visible = True
            conString.Close()
        Catch Expects As Exception
            MsgBox(Expects.Message, MsgBoxStyle.OkOnly)
        End Try
    End Sub

    Private Sub PrintSelectedToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintSelectedToolStripMenuItem.Click
        Try

            ' Printing one record needs a prior grid click, the same gate as delete.
            If Flag = True Then


                Dim row = dgrdItems.CurrentRow.Index

                Dim strconStringx As String = My.Settings.BravaZaConnectionString
                Dim conStringx As New SqlConnection
                conStringx.ConnectionString = strconStringx
                conStringx.Open()

                Dim strSQLx As String = "SELECT * FROM DamageStock Where AdjustmentNo=@AdjustmentNo"

                Dim DamageStock As SqlDataAdapter = New SqlDataAdapter(strSQLx, conStringx)
                ' The same AdjustmentNo selects the header row here and its item rows below.
                DamageStock.SelectCommand.Parameters.AddWithValue("@AdjustmentNo", dgrdItems.Item(0, row).Value)
                Dim tbl As DataSet = New DataSet()

                DamageStock.Fill(tbl, "DamageStock")

                strSQLx = "SELECT * FROM DamageStockItem where ItemAdjustmentNo=@AdjustmentNo"
                Dim DamageStockItems As SqlDataAdapter = New SqlDataAdapter(strSQLx, conStringx)
                DamageStockItems.SelectCommand.Parameters.AddWithValue("@AdjustmentNo", dgrdItems.Item(0, row).Value)

                DamageStockItems.Fill(tbl, "DamageStockItem")


                strSQLx = "SELECT * FROM StoreInfo where StoreName= @StoreName"

                Dim StoreInfo As SqlDataAdapter = New SqlDataAdapter(strSQLx, conStringx)
                StoreInfo.SelectCommand.Parameters.AddWithValue("@StoreName", frmQuickLaunch.lblCompanyName.Text)

                StoreInfo.Fill(tbl, "StoreInfo")

                Dim rpt As New rptDamageStock
                rpt.SetDataSource(tbl)

                CrystalReportViewer1.ReportSource = rpt

                CrystalReportViewer1.Show()
                Panel1.Visible = True

                conStringx.Close()
            Else
                MsgBox("No Records Selected!", vbCritical, "Error!")

            End If
           
        Catch Expects As Exception
            MsgBox(Expects.Message, MsgBoxStyle.OkOnly)
        End Try
    End Sub

    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click
        ' Hides the report panel again; the viewer keeps its last report source until the next
        ' print.
        Panel1.Visible = False
    End Sub
End Class
