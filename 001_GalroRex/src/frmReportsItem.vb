' Shows item reports in a Crystal Reports viewer, either listing every item or filtering items by
' a typed prefix of name, author, publisher, standard or category. Each report handler follows the
' same path: it opens a new connection from the application settings, fills one DataSet with an
' Items table and a StoreInfo table, binds that DataSet to a report object and reveals the viewer
' and Panel1. The StoreInfo row is picked by the company name shown on frmQuickLaunch, so that
' label must hold the store name when a report runs. The viewer and panel start hidden on load,
' and a toolbar button hides the panel again.
Imports System.Data.SqlClient
Public Class frmReportsItem
    Dim conn As New SqlConnection(My.Settings.BravaZaConnectionString)
    Dim str As String
    Dim Flag As Boolean
    ''' <summary>
    ''' Lists every item, sorted by ItemNo ascending, in the rptItems layout. No text box is read,
    ''' so any filters typed into the form are ignored.
    ''' </summary>
    Private Sub btnSales_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSales.Click

        Try

            Dim str As String
            str = My.Settings.BravaZaConnectionString
            ' The Using block closes and disposes the connection once the report is bound, and
            ' also when any step throws, before control reaches the Catch.
            Using conn As New SqlConnection(str)
                conn.Open()

                str = "SELECT * FROM Items ORDER BY ItemNo ASC"
                Dim da As New SqlDataAdapter(str, conn)
                Dim ds As New DataSet
                ' Fill names this table Items, and the StoreInfo query below adds a second table
                ' to the same DataSet. A single SetDataSource call then hands the report both the
                ' item rows and the store details.
                da.Fill(ds, "Items")

                str = "SELECT * FROM StoreInfo where StoreName= @StoreName"
                Dim da2 As New SqlDataAdapter(str, conn)
                ' The store name is read from a label on frmQuickLaunch through its default
                ' instance. If no StoreInfo row matches that text, the table is filled with no
                ' rows and the report is still shown.
                da2.SelectCommand.Parameters.AddWithValue("@StoreName", frmQuickLaunch.lblCompanyName.Text)
                da2.Fill(ds, "StoreInfo")

                Dim report As New rptItems 'report class we have created

                report.SetDataSource(ds) 'binding dataset to report
                ' Assigning ReportSource gives the viewer its report, and Show sets the viewer
                ' visible, reversing the Visible = False set at load.
                Me.CrystalReportViewer1.ReportSource = report
                Me.CrystalReportViewer1.Show()
                ' Panel1 is hidden at load and by ToolStripButton3, so setting it visible here
                ' brings the report area back for every new report.
                Me.Panel1.Visible = True
            End Using

        Catch ex As Exception
            ' Any failure while connecting, filling or binding is shown only as its message text.
            ' The viewer keeps whatever report it showed before.
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Filters by item name and renders with rptItemsSelected rather than rptItems. Pressing Enter
    ''' in txtItemName runs the same query.
    ''' </summary>
    Private Sub CloudStartMenuButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloudStartMenuButton3.Click
        Try
            Dim str As String
            str = My.Settings.BravaZaConnectionString
            Using conn As New SqlConnection(str)
                conn.Open()


                ' Appending '%' to the parameter makes a prefix match: typing Ma finds Mango and
                ' Matches, and an empty box matches every item whose ItemName is not NULL. A % or
                ' _ typed by the user keeps its LIKE wildcard meaning.
                str = "SELECT * FROM Items Where ItemName LIKE @Filter + '%'"
                Dim da As New SqlDataAdapter(str, conn)
                ' The typed text travels as a parameter value, not as part of the SQL text.
                ' AddWithValue types it from the .NET String, so it is sent as nvarchar.
                da.SelectCommand.Parameters.AddWithValue("@Filter", txtItemName.Text)
                Dim ds As New DataSet
                da.Fill(ds, "Items")

                str = "SELECT * FROM StoreInfo where StoreName= @StoreName"
                Dim da2 As New SqlDataAdapter(str, conn)
                da2.SelectCommand.Parameters.AddWithValue("@StoreName", frmQuickLaunch.lblCompanyName.Text)
                da2.Fill(ds, "StoreInfo")

                Dim report As New rptItemsSelected 'report class we have created

                report.SetDataSource(ds) 'binding dataset to report
                Me.CrystalReportViewer1.ReportSource = report
                Me.CrystalReportViewer1.Show()
                Me.Panel1.Visible = True
            End Using

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub txtItemName_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtItemName.KeyPress
        ' Only the Enter key, character code 13, runs the query; every other key reaches the text
        ' box unchanged.
        If (Asc(e.KeyChar) = 13) Then
            Try

                Dim str As String
                str = My.Settings.BravaZaConnectionString
                Using conn As New SqlConnection(str)
                    conn.Open()

                    str = "SELECT * FROM Items where ItemName LIKE @Filter + '%'"
                    Dim da As New SqlDataAdapter(str, conn)
                    da.SelectCommand.Parameters.AddWithValue("@Filter", txtItemName.Text)
                    Dim ds As New DataSet
                    da.Fill(ds, "Items")


                    str = "SELECT * FROM StoreInfo where StoreName= @StoreName"
                    Dim da2 As New SqlDataAdapter(str, conn)
                    da2.SelectCommand.Parameters.AddWithValue("@StoreName", frmQuickLaunch.lblCompanyName.Text)
                    da2.Fill(ds, "StoreInfo")

                    ' Enter shows the same report as the item name button.
                    Dim report As New rptItemsSelected
                    report.SetDataSource(ds)
                    Me.CrystalReportViewer1.ReportSource = report
                    Me.CrystalReportViewer1.Show()
                    Me.Panel1.Visible = True
                End Using

            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub

    Private Sub txtItemName_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtItemName.TextChanged


    End Sub

    ''' <summary>
    ''' Reads txtManufacturer and matches it as a prefix against the Author column, then renders
    ''' with rptItems.
    ''' </summary>
    Private Sub CloudStartMenuButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloudStartMenuButton4.Click
        Try

            Dim str As String
            str = My.Settings.BravaZaConnectionString
            Using conn As New SqlConnection(str)
                conn.Open()


                ' Items whose Author is NULL never match, even when the box is empty.
                str = "SELECT * FROM Items Where Author LIKE @Filter + '%'"
                Dim da As New SqlDataAdapter(str, conn)
                da.SelectCommand.Parameters.AddWithValue("@Filter", txtManufacturer.Text)
                Dim ds As New DataSet
                da.Fill(ds, "Items")

                str = "SELECT * FROM StoreInfo where StoreName= @StoreName"
                Dim da2 As New SqlDataAdapter(str, conn)
                da2.SelectCommand.Parameters.AddWithValue("@StoreName", frmQuickLaunch.lblCompanyName.Text)
                da2.Fill(ds, "StoreInfo")


                Dim report As New rptItems 'report class we have created

                report.SetDataSource(ds) 'binding dataset to report
                Me.CrystalReportViewer1.ReportSource = report
                Me.CrystalReportViewer1.Show()
                Me.Panel1.Visible = True
            End Using

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub txtManufacturer_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtManufacturer.TextChanged

    End Sub

    Private Sub frmReportsItem_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Both the viewer and its panel stay hidden until a report handler binds a report and
        ' shows them.
        Me.CrystalReportViewer1.Visible = False
        Me.Panel1.Visible = False
    End Sub

    ''' <summary>
    ''' Reads txtPublisher as a prefix filter on the Publisher column, following the same pattern as
    ''' the other filters.
    ''' </summary>
    Private Sub CloudStartMenuButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloudStartMenuButton1.Click
        Try

            Dim str As String
            str = My.Settings.BravaZaConnectionString
            Using conn As New SqlConnection(str)
                conn.Open()

                str = "SELECT * FROM Items Where Publisher LIKE @Filter + '%'"
                Dim da As New SqlDataAdapter(str, conn)
                da.SelectCommand.Parameters.AddWithValue("@Filter", txtPublisher.Text)
                Dim ds As New DataSet
                da.Fill(ds, "Items")

                str = "SELECT * FROM StoreInfo where StoreName= @StoreName"
                Dim da2 As New SqlDataAdapter(str, conn)
                da2.SelectCommand.Parameters.AddWithValue("@StoreName", frmQuickLaunch.lblCompanyName.Text)
                da2.Fill(ds, "StoreInfo")


                Dim report As New rptItems 'report class we have created

                report.SetDataSource(ds) 'binding dataset to report
                Me.CrystalReportViewer1.ReportSource = report
                Me.CrystalReportViewer1.Show()
                Me.Panel1.Visible = True
            End Using

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub CloudStartMenuButton7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloudStartMenuButton7.Click
        ' The prompt includes the form's caption. Choosing No leaves the form open and untouched.
        If MsgBox("Are You Sure To Close " & Me.Text & " ?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question) = MsgBoxResult.Yes Then
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Reads txtStd as a prefix filter on the Standard column and renders with rptItems.
    ''' </summary>
    Private Sub CloudStartMenuButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloudStartMenuButton2.Click
        Try

            Dim str As String
            str = My.Settings.BravaZaConnectionString
            Using conn As New SqlConnection(str)
                conn.Open()

                str = "SELECT * FROM Items Where Standard LIKE @Filter + '%'"
                Dim da As New SqlDataAdapter(str, conn)
                da.SelectCommand.Parameters.AddWithValue("@Filter", txtStd.Text)
                Dim ds As New DataSet
                da.Fill(ds, "Items")

                str = "SELECT * FROM StoreInfo where StoreName= @StoreName"
                Dim da2 As New SqlDataAdapter(str, conn)
                da2.SelectCommand.Parameters.AddWithValue("@StoreName", frmQuickLaunch.lblCompanyName.Text)
                da2.Fill(ds, "StoreInfo")

                Dim report As New rptItems 'report class we have created

                report.SetDataSource(ds) 'binding dataset to report
                Me.CrystalReportViewer1.ReportSource = report
                Me.CrystalReportViewer1.Show()
                Me.Panel1.Visible = True
            End Using

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Reads txtCategory as a prefix filter on the ItemCategory column and renders with rptItems.
    ''' </summary>
    Private Sub CloudStartMenuButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloudStartMenuButton5.Click
        Try

            Dim str As String
            str = My.Settings.BravaZaConnectionString
            Using conn As New SqlConnection(str)
                conn.Open()

                str = "SELECT * FROM Items Where ItemCategory LIKE @Filter + '%'"
                Dim da As New SqlDataAdapter(str, conn)
                da.SelectCommand.Parameters.AddWithValue("@Filter", txtCategory.Text)
                Dim ds As New DataSet
                da.Fill(ds, "Items")

                str = "SELECT * FROM StoreInfo where StoreName= @StoreName"
                Dim da2 As New SqlDataAdapter(str, conn)
                da2.SelectCommand.Parameters.AddWithValue("@StoreName", frmQuickLaunch.lblCompanyName.Text)
                da2.Fill(ds, "StoreInfo")

                Dim report As New rptItems 'report class we have created

                report.SetDataSource(ds) 'binding dataset to report
                Me.CrystalReportViewer1.ReportSource = report
                Me.CrystalReportViewer1.Show()
                Me.Panel1.Visible = True
            End Using

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click
        ' Hides only Panel1. CrystalReportViewer1 keeps its ReportSource until another report
        ' handler assigns a new one.
        Panel1.Visible = False
    End Sub
End Class
