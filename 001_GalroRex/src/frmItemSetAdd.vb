Imports System.Data.SqlClient
Public Class frmItemSetAdd
    ''' <summary>
    ''' One connection is shared by every handler on the form. Each handler opens it only if it is
    ''' closed, and closes it again when it finishes.
    ''' </summary>
    Dim conn As New SqlConnection(My.Settings.BravaZaConnectionString)
    ''' <summary>
    ''' Holds the SQL text for whichever insert or delete was built last, before it is passed to a
    ''' new SqlCommand.
    ''' </summary>
    Dim str As String
    Dim Flag As Boolean
    Public Sub clearAllFields()
        ' Any error, such as a control whose Text cannot be set, skips to the next statement
        ' instead of stopping the loop.
        On Error Resume Next
        Dim oControl As Object

        ' Me.Controls holds only controls placed directly on the form, so text boxes inside panels
        ' or group boxes are not blanked here.
        Dim ctrlEnumerator As IEnumerator = Me.Controls.GetEnumerator()

        While ctrlEnumerator.MoveNext
            oControl = ctrlEnumerator.Current

            If TypeOf oControl Is TextBox Or TypeOf oControl Is ComboBox Then
                oControl.Text = ""
            End If

        End While

        If TypeOf ctrlEnumerator Is IDisposable Then
            TryCast(ctrlEnumerator, IDisposable).Dispose()
        End If

    End Sub

    ''' <summary>
    ''' Shows the item picker modally, so this handler waits until the picker closes.
    ''' </summary>
    Private Sub btnSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelect.Click
        frmItemSetAddSelectItem.ShowDialog()
    End Sub

    Private Sub txtItemNo_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtItemNo.Click
        frmItemSetAddSelectItem.ShowDialog()
    End Sub

    Private Sub txtItemNo_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtItemNo.GotFocus

    End Sub

    Private Sub txtItemNo_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtItemNo.TextChanged

    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Dim Result As Integer
        ' Choosing Yes deletes every Items_Item row stored under this set number, discarding the
        ' items already added for a set that was not saved, and then closes the form. The form
        ' still closes if the delete fails.
        Result = MsgBox("Are You Sure To Close " & Me.Text & " ?", vbQuestion + vbYesNo)
        If Result = vbYes Then
            Try
                If conn.State = ConnectionState.Closed Then
                    conn.Open()
                End If
                Dim cmd As New SqlCommand("Delete from Items_Item Where SetNo=@SetNo", conn)
                cmd.Parameters.AddWithValue("@SetNo", txtSetNo.Text)
                cmd.ExecuteNonQuery()
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical)
            Finally
                conn.Close()
            End Try
            Me.Close()
        End If
    End Sub


    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click


        Dim cmd As SqlCommand
        Dim result As Integer
        Try
            ' Without a selected item number nothing is inserted and the connection is never
            ' opened.
            If txtItemNo.Text = "" Then
                MsgBox("Please Select Item First", MsgBoxStyle.Critical)
                Exit Sub
            End If

            ' Setting the quantity fires txtItemQty_TextChanged, which recomputes the amount from
            ' the price. For example, a price of 45.5 gives an amount of 45.5.
            If txtItemQty.Text = "" Then
                txtItemQty.Text = "1"
            End If

            ' The connection is opened before the question is asked. Answering No still reaches
            ' Finally, which closes it.
            If conn.State = ConnectionState.Closed Then
                conn.Open()
            End If
            Dim result2 As Integer = MsgBox("Are You Sure To Add This Item Into Item Set?", MsgBoxStyle.Question + MsgBoxStyle.YesNo)
            If result2 = MsgBoxResult.Yes Then
                ' The values are positional, so their order must follow the column order of
                ' Items_Item.
                Me.str = "Insert Into Items_Item values (@SetNo,@ItemNo,@ItemName,@ItemQty,@Price,@Amount)"
                cmd = New SqlCommand(str, conn)
                cmd.Parameters.AddWithValue("@SetNo", txtSetNo.Text)
                cmd.Parameters.AddWithValue("@ItemNo", txtItemNo.Text)
                cmd.Parameters.AddWithValue("@ItemName", txtItemName.Text)
                cmd.Parameters.AddWithValue("@ItemQty", txtItemQty.Text)
                cmd.Parameters.AddWithValue("@Price", txtPrice.Text)
                cmd.Parameters.AddWithValue("@Amount", txtAmount.Text)
                cmd.ExecuteNonQuery()
                ' The grid columns are, in order, item number, name, quantity, price and amount.
                ' dgrdItem_Click reads them back by these same indexes.
                result = dgrdItem.Rows.Add
                dgrdItem.Item(0, result).Value = txtItemNo.Text
                dgrdItem.Item(1, result).Value = txtItemName.Text
                dgrdItem.Item(2, result).Value = txtItemQty.Text
                dgrdItem.Item(3, result).Value = txtPrice.Text
                dgrdItem.Item(4, result).Value = txtAmount.Text

                ' Keeps a running total of the set. Val reads the leading number and gives 0 for
                ' non-numeric text, so a total of 120 plus an amount of 45.5 becomes 165.5.
                txtSellingPrice.Text = Val(txtSellingPrice.Text) + Val(txtAmount.Text)
                txtItemNo.Clear()
                txtItemName.Clear()
                txtPrice.Clear()
                ' Clearing the quantity fires txtItemQty_TextChanged, which may write txtAmount
                ' again. Clearing txtAmount last erases whatever that handler wrote.
                txtItemQty.Clear()
                txtAmount.Clear()
            Else
                MsgBox("Process Cancelled By User!")
            End If

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        Finally
            conn.Close()
        End Try

    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click

        Dim cmd As SqlCommand
        Try
            ' Both checks stop before any database work, and each marks its empty box red.
            If txtStd.Text = "" Then
                MsgBox("Please Enter Std./Class", MsgBoxStyle.Critical)
                txtStd.BackColor = Color.Red

                Exit Sub
            End If
            If txtQty.Text = "" Then
                MsgBox("Please Enter Qty", MsgBoxStyle.Critical)
                txtQty.BackColor = Color.Red
                Exit Sub


            End If
            If conn.State = ConnectionState.Closed Then
                conn.Open()
            End If
            Dim result3 As Integer = MsgBox("Are You Sure To Save Record?", MsgBoxStyle.Question + MsgBoxStyle.YesNo)
            If result3 = vbYes Then

                ' Writes the set's header row. Columns that have no input on this form get the
                ' fixed placeholders '--' or '0.00', and the running total is stored as the
                ' selling price.
                Me.str = "Insert Into Items Values (@SetNo,'--',@SetName,@Std,@Size,'--','--','0.00',@SellingPrice,@Qty,'0.00','--')"
                cmd = New SqlCommand(str, conn)
                cmd.Parameters.AddWithValue("@SetNo", txtSetNo.Text)
                cmd.Parameters.AddWithValue("@SetName", txtSetName.Text)
                cmd.Parameters.AddWithValue("@Std", txtStd.Text)
                cmd.Parameters.AddWithValue("@Size", txtSize.Text)
                cmd.Parameters.AddWithValue("@SellingPrice", txtSellingPrice.Text)
                cmd.Parameters.AddWithValue("@Qty", txtQty.Text)
                cmd.ExecuteNonQuery()

                MsgBox("Item Set Added Successfully", MsgBoxStyle.Information)
                ' Refills frmItemSet's Items table so the new set appears there once this form
                ' closes.
                frmItemSet.ItemsTableAdapter.Fill(frmItemSet.BravaZaDataSet.Items)
                clearAllFields()
                conn.Close()
                Me.Close()
            Else
                MsgBox("Save Process Cancelled By User", MsgBoxStyle.Exclamation)
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try

    End Sub

    Private Sub dgrdItem_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgrdItem.CellContentClick

    End Sub

    Private Sub dgrdItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgrdItem.Click
        Try
            ' If no row is current, CurrentRow is Nothing and the exception is silently ignored,
            ' so the text boxes stay as they were.
            Dim i As Integer = Me.dgrdItem.CurrentRow.Index

            txtItemNo.Text = dgrdItem.Item(0, i).Value
            txtItemName.Text = dgrdItem.Item(1, i).Value
            ' The price is set before the quantity so that the quantity's TextChanged computes
            ' with this row's price. The stored amount then overwrites that result.
            txtPrice.Text = dgrdItem.Item(3, i).Value
            txtItemQty.Text = dgrdItem.Item(2, i).Value
            txtAmount.Text = dgrdItem.Item(4, i).Value
            ' While a grid row is loaded, Add is disabled and Remove is enabled, so the loaded
            ' item can only be removed.
            btnAdd.Enabled = False
            btnRemove.Enabled = True

        Catch ex As Exception
        End Try
    End Sub

    Private Sub btnRemove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRemove.Click
        Dim cmd As SqlCommand
        Try
            If conn.State = ConnectionState.Closed Then
                conn.Open()
            End If
            Dim result As Integer = MsgBox("Are You Sure To Delete Selected Item From Item Set?", MsgBoxStyle.Question + MsgBoxStyle.YesNo)
            If result = MsgBoxResult.Yes Then
                ' This matches on the set number and the item number, so only this set's row
                ' is removed.
                str = "Delete from Items_Item Where SetNo=@SetNo And ItemNo=@ItemNo"


                cmd = New SqlCommand(str, conn)
                cmd.Parameters.AddWithValue("@SetNo", txtSetNo.Text)
                cmd.Parameters.AddWithValue("@ItemNo", txtItemNo.Text)
                cmd.ExecuteNonQuery()

                ' Reverses the addition made in btnAdd_Click using the amount loaded from the
                ' selected row, so 165.5 minus 45.5 gives 120.
                txtSellingPrice.Text = Val(txtSellingPrice.Text) - Val(txtAmount.Text)
                txtItemNo.Clear()
                txtItemName.Clear()
                txtPrice.Clear()
                txtItemQty.Clear()
                txtAmount.Clear()
                ' The grid row is removed only after the database delete succeeds, because an
                ' exception jumps straight to Catch.
                dgrdItem.Rows.Remove(dgrdItem.CurrentRow)
                btnRemove.Enabled = False
                btnAdd.Enabled = True
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            conn.Close()
        End Try
    End Sub

    Private Sub txtItemQty_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtItemQty.TextChanged
        Try
            ' Only quantity edits recompute the amount. Multiplying the two strings converts each
            ' to Double, so "12.5" times "4" gives 50. Empty or non-numeric text throws, the
            ' exception is ignored, and txtAmount is left unchanged.
            txtAmount.Text = Val(txtPrice.Text * txtItemQty.Text)

        Catch ex As Exception

        End Try
    End Sub

    Private Sub frmItemSetAdd_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Starts in adding mode. Remove becomes usable only after a grid row is clicked.
        btnRemove.Enabled = False
        btnAdd.Enabled = True
    End Sub
End Class
