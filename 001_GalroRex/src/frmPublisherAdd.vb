Imports System.Data.SqlClient
''' <summary>
''' Adds one Publisher row from six text boxes and refreshes frmPublisher's list.
''' </summary>
Public Class frmPublisherAdd
    ''' <summary>
    ''' Opened on save only when closed; if the insert throws, the Close after it is skipped and the
    ''' connection stays open for the next try.
    ''' </summary>
    Dim conn As New SqlConnection(My.Settings.BravaZaConnectionString)
    Dim str As String

    ''' <summary>
    ''' Clears only text boxes placed directly on the form; On Error Resume Next skips any control
    ''' that throws.
    ''' </summary>
    Sub clearAllFields()
        On Error Resume Next
        For Each c As Control In Me.Controls
            If TypeOf c Is TextBox Then
                c.Text = ""
            End If
        Next
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Try
            If MsgBox("Are You Sure To Save Record ?", MsgBoxStyle.YesNo + MsgBoxStyle.Question) = MsgBoxResult.Yes Then
                If conn.State = ConnectionState.Closed Then conn.Open()
                ' The values follow Publisher's column order: number, name, address, city, phone, country.
                str = "Insert Into Publisher Values(@PublisherNo,@Publisher,@Address,@City,@PhoneNo,@Country)"
                Dim cmd As New SqlCommand(str, conn)
                ' All six values go as text; the server converts them to Publisher's column types,
                ' and a value it cannot convert makes the insert throw.
                cmd.Parameters.AddWithValue("@PublisherNo", txtPublisherNo.Text)
                cmd.Parameters.AddWithValue("@Publisher", txtPublisherName.Text)
                cmd.Parameters.AddWithValue("@Address", txtAddress.Text)
                cmd.Parameters.AddWithValue("@City", txtCity.Text)
                cmd.Parameters.AddWithValue("@PhoneNo", txtPhone.Text)
                cmd.Parameters.AddWithValue("@Country", txtCountry.Text)
                cmd.ExecuteNonQuery()
                conn.Close()
                MsgBox("Record Added Successfully!", MsgBoxStyle.Information)
                ' Refills the publisher list so the new row shows there.
                frmPublisher.PublisherTableAdapter.Fill(frmPublisher.BravaZaDataSet.Publisher)
                clearAllFields()
                Me.Close()
            Else
                ' Cancel keeps the form and its entries as they are.
                MsgBox("Save Process Cancelled By User!", MsgBoxStyle.Exclamation)
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        If MsgBox("Are You Sure To Close " & Me.Text & " ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            Me.Close()
        End If
    End Sub
End Class
