' Edits one row of the Items table. On load, the author, publisher and category lists are filled
' while the values already placed in the boxes are kept. The two text-change handlers keep the
' stock value equal to cost times quantity. Saving runs a parameterised UPDATE keyed by the item
' number on the shared connection, then refills frmItems' Items table and closes the form.
Imports System.Data.SqlClient
Public Class frmItemsEdit
    ''' <summary>
    ''' Opened only inside the save handler and closed after a successful update; the state check
    ''' there lets a retry after a failed save reuse a connection left open.
    ''' </summary>
    Dim conn As New SqlConnection(My.Settings.BravaZaConnectionString)
    Dim str As String
    Dim Flag As Boolean
    ''' <summary>
    ''' Only controls directly on the form are visited, so boxes inside panels or group boxes keep
    ''' their text; any error is skipped and the loop continues.
    ''' </summary>
    Public Sub clearAllFields()
        On Error Resume Next
        Dim c As Object
        For Each c In Me.Controls
            If TypeOf c Is TextBox Or TypeOf c Is ComboBox Then
                c.Text = ""
            End If
        Next
    End Sub

    Private Sub frmItemsEdit_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Filling the bound tables moves each box to the first row, so the values frmItems set
        ' are put back afterwards. The item type comes in the Tag, as the type list keeps only a
        ' text that it holds.
        Dim itemType As String = cmbItemTypes.Tag
        Dim publisher As String = cmbPublisher.Text
        Dim author As String = cmbCompany.Text
        Me.AuthorTableAdapter.Fill(Me.BravaZaDataSet.Author)
        Me.PublisherTableAdapter.Fill(Me.BravaZaDataSet.Publisher)
        Me.CategoryTableAdapter.Fill(Me.BravaZaDataSet.Category)
        cmbItemTypes.Text = itemType
        cmbPublisher.Text = publisher
        cmbCompany.Text = author

    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Dim cmd As SqlCommand
        Try
            ' Answering No writes nothing and closes the form after the notice.
            If MsgBox("Are You Sure To Save The Record", MsgBoxStyle.YesNo + MsgBoxStyle.Question) = MsgBoxResult.Yes Then
                If conn.State = ConnectionState.Closed Then
                    conn.Open()
                End If
                str = "Update Items set ItemName=@ItemName,Author=@Author,Standard=@Standard,Size=@Size,Publisher=@Publisher,CostPrice=@CostPrice,SellingPrice=@SellingPrice,Quantity=@Quantity,StockValue=@StockValue,AdditionalNotes=@AdditionalNotes where ItemNo=(@ItemNo)"
                cmd = New SqlCommand(str, conn)
                cmd.Parameters.AddWithValue("@ItemName", txtName.Text)
                cmd.Parameters.AddWithValue("@Author", cmbCompany.Text)
                cmd.Parameters.AddWithValue("@Standard", txtStd.Text)
                cmd.Parameters.AddWithValue("@Size", txtSize.Text)
                cmd.Parameters.AddWithValue("@Publisher", cmbPublisher.Text)
                cmd.Parameters.AddWithValue("@CostPrice", txtCostPrice.Text)
                cmd.Parameters.AddWithValue("@SellingPrice", txtSellingPrice.Text)
                cmd.Parameters.AddWithValue("@Quantity", txtQtyAvailable.Text)
                cmd.Parameters.AddWithValue("@StockValue", txtStockValue.Text)
                cmd.Parameters.AddWithValue("@AdditionalNotes", txtAdditionalNotes.Text)
                ' Only the row whose ItemNo matches this box changes; if none matches, zero rows
                ' update and the success message still appears.
                cmd.Parameters.AddWithValue("@ItemNo", txtItemNo.Text)
                cmd.ExecuteNonQuery()
                MsgBox("Records Updated Successfully", MsgBoxStyle.Information)
                ' Refilling frmItems' table makes its grid show the new values, since this form
                ' changed the database directly.
                frmItems.ItemsTableAdapter.Fill(frmItems.BravaZaDataSet.Items)
                clearAllFields()
                conn.Close()
                Me.Close()
            Else
                MsgBox("No Modifications Have Taken Place!", MsgBoxStyle.Information, "No Modifications!")
                Me.Close()
            End If
        Catch ex As Exception
            ' Errors from opening, the update or the refill are shown here and the form stays
            ' open.
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        If MsgBox("Are You Sure To Close " & Me.Text & " ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            Me.Close()
        End If

    End Sub

    Private Sub txtCostPrice_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCostPrice.TextChanged
        Try
            ' For example, cost 12.5 and quantity 4 give 50. If either box is empty or not
            ' numeric, CDbl throws and the stock value keeps its last text.
            txtStockValue.Text = Val(CDbl(txtCostPrice.Text) * CDbl(txtQtyAvailable.Text))
        Catch ex As Exception

        End Try
    End Sub

    Private Sub txtQtyAvailable_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtQtyAvailable.TextChanged
        Try
            ' Same formula as the cost handler, so editing either box recomputes the value.
            txtStockValue.Text = Val(CDbl(txtCostPrice.Text) * CDbl(txtQtyAvailable.Text))
        Catch ex As Exception

        End Try
    End Sub
End Class
