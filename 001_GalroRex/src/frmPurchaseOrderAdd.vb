' Builds a purchase order from vendor and item lookups. Pressing Enter in a vendor or ISBN box
' runs a lookup that fills the related boxes. btnAdd inserts each item straight into
' PurchaseOrderItem under the txtSalesNo value and echoes it into dgrdItems. btnSave then inserts
' the PurchaseOrder header with the same txtSalesNo, refreshes frmPurchaseOrder and closes the
' form. Every handler uses the one shared connection and overwrites str before building its
' command. Item rows are written as they are added, before the header, and cancelling leaves those
' rows in place.
Imports System.Data.SqlClient
Imports System.Windows.Forms.ToolTip


Public Class frmPurchaseOrderAdd
    ''' <summary>
    ''' One connection is shared by every handler here. Each handler opens it only if closed, and
    ''' only a confirmed save or a confirmed cancel closes it again.
    ''' </summary>
    Dim conn As New SqlConnection(My.Settings.BravaZaConnectionString)
    ''' <summary>
    ''' Holds the SQL text of the latest command; each handler assigns it before use, so nothing
    ''' carries over between handlers.
    ''' </summary>
    Dim str As String
    Dim Flag As Boolean
   
    
    Private Sub frmPurchaseOrderAdd_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.DoubleClick

    End Sub

    

    Private Sub frmPurchaseOrderAdd_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
       
    End Sub

    ''' <summary>
    ''' Blanks each TextBox and ComboBox that is a direct child of the form; controls inside panels
    ''' or group boxes are not in Me.Controls and keep their text.
    ''' </summary>
    Sub clearAllFields()

        ' Lets the loop carry on past any control whose Text cannot be set.
        On Error Resume Next
        Dim X As Object
        For Each X In Me.Controls
            ' X is declared as Object, so X.Text is resolved at run time; Or evaluates both TypeOf
            ' tests.
            If TypeOf X Is TextBox Or TypeOf X Is ComboBox Then X.Text = ""
        Next X
        

    End Sub
    Private Sub txtVendorNo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtVendorNo.Click
        
    End Sub

    Private Sub txtVendorNo_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtVendorNo.KeyDown

    End Sub

    Private Sub txtVendorNo_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtVendorNo.KeyPress
        ' Only Enter (character code 13) starts the lookup; other keys pass through, and Enter is
        ' not marked handled.
        If Asc(e.KeyChar) = 13 Then
            Try
                If conn.State = ConnectionState.Closed Then conn.Open()
                str = "Select * from Vendor Where VendorNo=@VendorNo"
                Dim adp As New SqlDataAdapter(str, conn)
                adp.SelectCommand.Parameters.AddWithValue("@VendorNo", txtVendorNo.Text)
                Dim dt As New DataTable
                ' Fill uses the connection opened above and leaves it open afterwards.
                adp.Fill(dt)
                ' On no match, only the message is shown and the other boxes keep their old
                ' values.
                If dt.Rows.Count = 0 Then
                    MsgBox("No Vendor Exists with This Vendor No.", MsgBoxStyle.Critical)
                Else
                    ' Vendor columns are read by position: 1 is the name, and 2 and 3 are joined
                    ' by ", " into the address, so "North Road" and "Springfield" give "North
                    ' Road, Springfield". Only the first matching row is used.
                    txtVendorName.Text = dt.Rows(0).Item(1)
                    txtAddress.Text = dt.Rows(0).Item(2) & ", " & dt.Rows(0).Item(3)
                    ' Focus moves on to the item number so entry continues without the mouse.
                    txtItemNo.Select()
                End If

            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub

    Private Sub txtVendorNo_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtVendorNo.TextChanged

    End Sub

    Private Sub dgrd_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)

    End Sub

   

    Private Sub txtItemNo_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtItemNo.Click
        
    End Sub

    Private Sub txtItemNo_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtItemNo.KeyPress
        ' Uses the same Enter-key pattern as the vendor lookup, matching on ISBN.
        If Asc(e.KeyChar) = 13 Then
            Try
                If conn.State = ConnectionState.Closed Then conn.Open()
                str = "Select * from Items Where ISBN=@ISBN"
                Dim adp As New SqlDataAdapter(str, conn)
                adp.SelectCommand.Parameters.AddWithValue("@ISBN", txtItemNo.Text)
                Dim dt As New DataTable
                adp.Fill(dt)
                If dt.Rows.Count = 0 Then
                    MsgBox("No Item Exists with This ISBN", MsgBoxStyle.Critical)
                Else
                    ' Items columns are read by position: 2 ItemName, 6 Author, 5 Publisher.
                    txtItemName.Text = dt.Rows(0).Item(2)
                    txtQtyInStock.Text = dt.Rows(0).Item(6)
                    txtPublisher.Text = dt.Rows(0).Item(5)
                    ' Focus goes to the quantity box, which btnAdd checks next.
                    txtSaleQty.Select()
                End If

            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub

    Private Sub txtItemNo_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtItemNo.TextChanged

    End Sub

    Private Sub dgrdSelectItems_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)

    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        
        Try
            ' Only the item number and quantity are checked, so name, size and publisher may still
            ' be empty if no lookup was done.
            If txtItemNo.Text = "" Then
                MsgBox("Please Enter Item No.", MsgBoxStyle.Critical)
                Exit Sub
            End If
            ' Text that is not a number, or is zero or negative, is rejected. Other text reaches
            ' the insert as typed.
            Dim qty As Decimal
            ' For example, "abc" fails the parse and "0" fails the sign test. "2.5" passes and is
            ' stored as the text "2.5".
            If Not Decimal.TryParse(txtSaleQty.Text, qty) OrElse qty <= 0 Then
                MsgBox("Purchase Qty. Cannot Be Empty Or Zero!", MsgBoxStyle.Critical)
                Exit Sub
            End If
            If MsgBox("Are You Sure To Add Items ? ", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                 If conn.State = ConnectionState.Closed Then conn.Open()
                ' The insert names no columns, so its seven values must match the column count and
                ' order of PurchaseOrderItem. Every parameter is bound from box text.
                str = "Insert into PurchaseOrderItem values(@SalesNo,@ItemNo,@ItemName,@Size,@QtyInStock,@Publisher,@SaleQty)"
                Dim cmd As New SqlCommand(str, conn)
                cmd.Parameters.AddWithValue("@SalesNo", txtSalesNo.Text)
                cmd.Parameters.AddWithValue("@ItemNo", txtItemNo.Text)
                cmd.Parameters.AddWithValue("@ItemName", txtItemName.Text)
                cmd.Parameters.AddWithValue("@Size", txtSize.Text)
                cmd.Parameters.AddWithValue("@QtyInStock", txtQtyInStock.Text)
                cmd.Parameters.AddWithValue("@Publisher", txtPublisher.Text)
                cmd.Parameters.AddWithValue("@SaleQty", txtSaleQty.Text)
                ' The grid row is added only after the insert succeeds. If it throws, the Catch
                ' shows the error and the boxes keep their values for a retry.
                cmd.ExecuteNonQuery()
                ' Rows.Add returns the index of the new row. Cells 0 to 5 follow the grid column
                ' order ItemNo, ItemName, Size, Author, Publisher, Qty.
                Dim Row As Integer = dgrdItems.Rows.Add
                dgrdItems.Item(0, Row).Value = txtItemNo.Text
                dgrdItems.Item(1, Row).Value = txtItemName.Text
                dgrdItems.Item(2, Row).Value = txtSize.Text
                dgrdItems.Item(3, Row).Value = txtQtyInStock.Text
                dgrdItems.Item(4, Row).Value = txtPublisher.Text
                dgrdItems.Item(5, Row).Value = txtSaleQty.Text
                ' txtSalesNo and the vendor boxes are not cleared, so the next item goes into the
                ' same order.
                txtItemNo.Text = ""
                txtItemName.Clear()
                txtQtyInStock.Clear()
                txtSaleQty.Clear()
                txtPublisher.Clear()
                txtSize.Clear()
            Else
                MsgBox("The Process Was Cancelled", MsgBoxStyle.Information, "No Modification!")
            End If


        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' The prompt shows the form caption. Answering No leaves both the form and the connection
        ' open.
        If MsgBox("Are You Sure To Close " & Me.Text & " ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            conn.Close()
            Me.Close()
        End If
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
       
        Try
            ' Only the vendor number is checked; the sales number and date go into the insert
            ' unchecked.
            If txtVendorNo.Text = "" Then
                MsgBox("Please Enter Vendor Info. First", MsgBoxStyle.Critical)
                Exit Sub
            End If
            ' The "--" placeholder is written before the confirm, so it stays in the box even if
            ' the user answers No.
            If txtDescription.Text = "" Then txtDescription.Text = "--"


            If MsgBox("Are you Sure To Save The Records ?", MsgBoxStyle.YesNo + MsgBoxStyle.Question) = MsgBoxResult.Yes Then
                If conn.State = ConnectionState.Closed Then conn.Open()
                ' The insert names no columns, so its values follow the PurchaseOrder column
                ' order; the date is sent as the text typed in txtDate.
                str = "insert into PurchaseOrder values (@SalesNo,@Date,@VendorNo,@VendorName,@Address,@Description)"
                Dim cmd As New SqlCommand(str, conn)
                cmd.Parameters.AddWithValue("@SalesNo", txtSalesNo.Text)
                cmd.Parameters.AddWithValue("@Date", txtDate.Text)
                cmd.Parameters.AddWithValue("@VendorNo", txtVendorNo.Text)
                cmd.Parameters.AddWithValue("@VendorName", txtVendorName.Text)
                cmd.Parameters.AddWithValue("@Address", txtAddress.Text)
                cmd.Parameters.AddWithValue("@Description", txtDescription.Text)
                cmd.ExecuteNonQuery()
                MsgBox("Records Added Successfully", MsgBoxStyle.Information)
                clearAllFields()
                ' Reloads the PurchaseOrder table behind frmPurchaseOrder so the new header
                ' appears there.
                frmPurchaseOrder.PurchaseOrderTableAdapter.Fill(frmPurchaseOrder.BravaZaDataSet.PurchaseOrder)
                dgrdItems.Rows.Clear()
                conn.Close()
                Me.Close()
            Else
                ' 48 is the value of MsgBoxStyle.Exclamation.
                MsgBox("Process Was Cancelled!!", 48)
            End If


        Catch ex As Exception
            ' A failed insert leaves the form open with all entered values, so the save can be
            ' tried again.
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub btnSelectVendor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelectVendor.Click
        ' Opens the vendor picker modally through its default instance. This handler reads nothing
        ' back from it.
        frmPurchaseOrderAddSelectVendor.ShowDialog()

    End Sub

    ''' <summary>
    ''' Reverse vendor lookup by exact name. It fills the number and address and leaves the typed
    ''' name as entered.
    ''' </summary>
    Private Sub txtVendorName_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtVendorName.KeyPress
        If Asc(e.KeyChar) = 13 Then
            Try
                If conn.State = ConnectionState.Closed Then conn.Open()
                str = "Select * from Vendor Where VendorName=@VendorName"
                Dim adp As New SqlDataAdapter(str, conn)
                adp.SelectCommand.Parameters.AddWithValue("@VendorName", txtVendorName.Text)
                Dim dt As New DataTable
                adp.Fill(dt)
                If dt.Rows.Count = 0 Then
                    MsgBox("No Vendor Found with This Vendor Name.", MsgBoxStyle.Critical)
                Else
                    ' Column 0 holds the vendor number; the address uses the same columns 2 and 3
                    ' as the lookup by number.
                    txtVendorNo.Text = dt.Rows(0).Item(0)
                    txtAddress.Text = dt.Rows(0).Item(2) & ", " & dt.Rows(0).Item(3)
                    txtItemNo.Select()
                End If

            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub

    Private Sub txtVendorName_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtVendorName.TextChanged

    End Sub

    Private Sub ToolTip1_Popup(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PopupEventArgs) Handles ToolTip1.Popup

    End Sub

    Private Sub btnSelectVendor_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelectVendor.MouseHover

        
        ' These properties belong to ToolTip1 as a whole, so after the first hover every control
        ' it serves shows this title and icon.
        Me.ToolTip1.ToolTipTitle = "Click To Select Vendor"
        Me.ToolTip1.ToolTipIcon = ToolTipIcon.Info
        Me.ToolTip1.UseAnimation = True
        Me.ToolTip1.ShowAlways = True
    End Sub

    Private Sub btnSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelect.Click
        ' Unlike the vendor picker, Show opens the item picker without blocking, so this form
        ' still takes input while the picker is open.
        frmPurchaseOrderAddSelectItem.Show()

    End Sub
End Class
