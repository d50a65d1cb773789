' Shows a quick-launch dashboard. On load it shows the license state, the logged-in user's name
' and designation from UserAccount, and the login date and time. A licensed copy then forces an
' update check and mails a usage report; a trial copy shows a balloon tip and mails the same
' report. One SqlConnection is shared by every query, and the field str holds the last SQL text.
' Timer1's tick fills the store labels and five business totals from SQL sums, plots them on
' Chart1, and then stops the timer.
Imports System.Data.SqlClient
Imports System.Net.Mail

Public Class frmQuickLaunch
    ''' <summary>
    ''' Load and Timer1_Tick both use this connection. Each query opens it only when its state is
    ''' Closed, and nothing here closes it, so it stays open after the first query.
    ''' </summary>
    Dim conn As New SqlConnection(My.Settings.BravaZaConnectionString)
    ''' <summary>
    ''' Every query overwrites this SQL text. The trial-version report body reads it, so the report
    ''' carries whatever text was stored last.
    ''' </summary>
    Dim str As String
    Private Flag As Boolean
    Private Sub frmQuickLaunch_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            If SL.isRegistered Then
                Label12.Text = "Software Activated."
                Label11.Text = SL.SerialKey
                Button1.Text = "Cancel Registration"
                ' Button1_Click chooses its path by comparing against this caption, so the two
                ' captions here must match its checks exactly.
                Button1.Visible = False
                PictureBox1.Visible = True
            Else
                Label12.Text = "Software Not Activated."
                Label11.Text = "Not Available"
                Button1.Text = "Activate Now"
            End If
            If conn.State = ConnectionState.Closed Then
                conn.Open()
            End If
            str = "Select * from UserAccount Where UserName=@UserName"
            Dim da As New SqlDataAdapter(str, conn)
            ' The user name comes from the login form's text box and is passed as a parameter
            ' rather than joined into the SQL string.
            da.SelectCommand.Parameters.AddWithValue("@UserName", frmLogin.txtUserName.Text)
            Dim dt As New DataTable
            da.Fill(dt)
            ' Columns are read by position, so reordering UserAccount columns changes what appears
            ' here. If no row matches, Rows(0) throws; the catch shows the message, and the labels
            ' after this line keep their previous text.
            lblFullName.Text = dt.Rows(0).Item(1) & " " & dt.Rows(0).Item(2)
            lblDesignation.Text = dt.Rows(0).Item(3)
            lblDate.Text = Format(Now, "dddd, dd MMMM, yyyy")
            ' The format uses a 12-hour clock with an AM/PM marker, so 14:05:09 shows as 02:05:09
            ' PM.
            lblLoginTime.Text = Format(Now, "hh:mm:ss tt")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        ' Any failure in this block is swallowed silently, so the update check and usage report
        ' never raise an error to the user.
        Try
            If SL.isRegistered Then
                frmMain.AutomaticUpdater1.ForceCheckForUpdate()
                Dim msg As New MailMessage
                msg.From = New MailAddress("usage@vendor.example")
                msg.To.Add("reports@vendor.example")
                msg.Subject = "Usage Detail of " & Application.ProductName & " Dt: " & Format(Now, "dd/MM/yyyy") & " From Computer " & Environment.MachineName & ""
                ' The store labels are filled by Timer1_Tick, and the frmMain text boxes are
                ' filled the same way. The report therefore contains whatever those controls show
                ' at the moment Load runs.
                msg.Body = "Below is the User Information " & vbCr & vbCr & "Date: " & Format(Now, "dd/MM/yyyy") & vbCr & "Time: " & Format(Now, "hh:mm:ss tt") & " " & vbCr & "Status Message: " & SL.SerialKey & vbCr & _
                    "Reference: " & SL.Reference & vbCr & "User Info: " & Environment.UserName & vbCr & "User Domain Name: " & Environment.UserDomainName & vbCr & "Store Name: " & Me.lblCompanyName.Text & vbCr & "Address: " & Me.lblAddress.Text & vbCr & "City: " & Me.lblCity.Text & vbCr & "User Name: " & Me.lblFullName.Text & " " & vbCr & "Email: " & frmMain.txtEmail.Text & vbCr & "Phone No. " & frmMain.txtPhoneNo.Text & vbCr & "Country: " & frmMain.txtCountry.Text & ""

                Dim smt As New SmtpClient("smtp.vendor.example", 25)
                smt.EnableSsl = True
                smt.DeliveryMethod = SmtpDeliveryMethod.Network
                smt.Credentials = New System.Net.NetworkCredential("usage@vendor.example", "SMTP_PASSWORD")
                ' The timeout is 20000 ms, or 20 seconds. Send is synchronous, so the form's load
                ' can stall for up to that long while the server is unreachable.
                smt.Timeout = 20000
                ' If sending fails here, control jumps to the outer empty catch, and the
                ' last-check date below is not shown.
                smt.Send(msg)
            Else
                frmMain.NotifyIcon2.BalloonTipTitle = "Update Checking Failed"
                frmMain.NotifyIcon2.BalloonTipText = "Software Cannot Check For Update In Trial Version.."
                ' The balloon is requested for 30000 ms, which is 30 seconds.
                frmMain.NotifyIcon2.ShowBalloonTip(30000)
                frmMain.NotifyIcon2.BalloonTipIcon = ToolTipIcon.Error
                'Sending Message While Anyone Open Trial Version
                Try
                    Dim msg As New MailMessage
                    msg.From = New MailAddress("usage@vendor.example")
                    msg.To.Add("reports@vendor.example")
                    msg.Subject = "Usage Detail of " & Application.ProductName & " Dt: " & Format(Now, "dd/MM/yyyy") & " From Computer: " & Environment.MachineName & ""
                    msg.Body = "Below is the User Information " & vbCr & vbCr & "Date: " & Format(Now, "dd/MM/yyyy") & vbCr & "Time: " & Format(Now, "hh:mm:ss tt") & " " & vbCr & "Status Message: " & str & vbCr & _
                        "Reference: " & SL.Reference & vbCr & "User Info: " & Environment.UserName & vbCr & "User Domain Name: " & Environment.UserDomainName & vbCr & "Store Name: " & Me.lblCompanyName.Text & vbCr & "Address: " & Me.lblAddress.Text & vbCr & "City: " & Me.lblCity.Text & vbCr & "User Name: " & Me.lblFullName.Text & " " & vbCr & "Email: " & frmMain.txtEmail.Text & vbCr & "Phone No. " & frmMain.txtPhoneNo.Text & vbCr & "Country: " & frmMain.txtCountry.Text & ""
                    Dim smt As New SmtpClient("smtp.vendor.example", 25)
                    smt.EnableSsl = True
                    smt.DeliveryMethod = SmtpDeliveryMethod.Network
                    smt.Credentials = New System.Net.NetworkCredential("usage@vendor.example", "SMTP_PASSWORD")
                    smt.Timeout = 20000
                    ' The inner empty catch keeps a trial send failure inside this branch, so the
                    ' last-check date below is still written.
                    smt.Send(msg)
                Catch ex As Exception

                End Try
            End If
            ' This reads the updater's last check date into a label on frmUpdates. In the licensed
            ' case, it follows the forced check above.
            frmUpdates.lblCheckForUpdates.Text = frmMain.AutomaticUpdater1.LastCheckDate
        Catch ex As Exception

        End Try
 

    End Sub

    'Timer For Label Time Section
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        lblTime.Text = Format(Now, "hh:mm:ss tt")

        ' Every block below uses its own Try, so one failed query leaves only its own labels
        ' unchanged and the others still run.
        Try
            If conn.State = ConnectionState.Closed Then
                conn.Open()
            End If
            str = "Select * from StoreInfo"
            Dim da As New SqlDataAdapter(str, conn)
            Dim dt As New DataTable
            da.Fill(dt)
            ' StoreInfo columns are read by position from the first row only. An empty table
            ' throws, and the labels and frmMain fields keep their prior values.
            Me.lblCompanyName.Text = dt.Rows(0).Item(0)
            Me.lblAddress.Text = dt.Rows(0).Item(1)
            Me.lblCity.Text = dt.Rows(0).Item(3)
            frmMain.txtEmail.Text = dt.Rows(0).Item(14)
            frmMain.txtCountry.Text = dt.Rows(0).Item(6)
            frmMain.txtPhoneNo.Text = dt.Rows(0).Item(7)
        Catch ex As Exception

        End Try

        'Getting Business Status Total Sale Value
        Try
            If conn.State = ConnectionState.Closed Then
                conn.Open()
            End If
            ' SUM over an empty table still returns one row, but with a NULL value. Converting
            ' that DBNull to label text throws, so the label keeps its old text. The same holds
            ' for the four sums that follow.
            str = "Select SUM (TotalAmount) as 'Sum' from Sales"
            Dim da As New SqlDataAdapter(str, conn)
            Dim dt As New DataTable
            da.Fill(dt)
            lblSaleValue.Text = dt.Rows(0).Item(0)
        Catch ex As Exception

        End Try
        'Getting Business Status Total Purchase Value
        Try
            If conn.State = ConnectionState.Closed Then
                conn.Open()
            End If
            str = "Select SUM(TotalAmount) as 'Sum' from Purchase"
            Dim da As New SqlDataAdapter(str, conn)
            Dim dt As New DataTable
            da.Fill(dt)
            lblPurchaseValue.Text = dt.Rows(0).Item(0)
        Catch ex As Exception

        End Try
        'Getting Business Status Total Purchase Return
        Try
            If conn.State = ConnectionState.Closed Then
                conn.Open()
            End If
            str = "Select SUM(Amount) as 'Sum' from PurchaseReturn"
            Dim da As New SqlDataAdapter(str, conn)
            Dim dt As New DataTable
            da.Fill(dt)
            lblPurchaseReturn.Text = dt.Rows(0).Item(0)
        Catch ex As Exception

        End Try
        'Getting Business Status Total Amount of Damage Stock
        Try
            If conn.State = ConnectionState.Closed Then
                conn.Open()
            End If
            str = "Select SUM(Amount) as 'Sum' from DamageStock"
            Dim da As New SqlDataAdapter(str, conn)
            Dim dt As New DataTable
            da.Fill(dt)
            lblDamageStock.Text = dt.Rows(0).Item(0)
        Catch ex As Exception

        End Try
        'Getting Business Status Total Stock Value
        Try
            If conn.State = ConnectionState.Closed Then
                conn.Open()
            End If
            str = "Select SUM(StockValue) as 'Sum' from Items"
            Dim da As New SqlDataAdapter(str, conn)
            Dim dt As New DataTable
            da.Fill(dt)
            lblStockValue.Text = dt.Rows(0).Item(0)
        Catch ex As Exception

        End Try
        Try
            ' Each series receives one point taken from its label's text, which must convert to a
            ' number. The first failure skips the remaining series, because all five share this
            ' Try.
            Chart1.Series("Stock Value").Points.AddY(lblStockValue.Text)
            Chart1.Series("Damage Stock").Points.AddY(lblDamageStock.Text)
            Chart1.Series("Purchase Return").Points.AddY(lblPurchaseReturn.Text)
            Chart1.Series("Total Purchase").Points.AddY(lblPurchaseValue.Text)
            Chart1.Series("Total Sale").Points.AddY(lblSaleValue.Text)

        Catch ex As Exception

        End Try
        ' Stopping here means the dashboard figures are loaded once per timer start and are not
        ' refreshed afterwards.
        Timer1.Stop()
    End Sub
    'Button To Activate Or Cancel The License Of Software
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' The handler reads the clicked button from sender and chooses its action by the button's
        ' current caption.
        Dim b As Button = CType(sender, Button)
        If b.Text = "Activate Now" Then
            frmActivate.ShowDialog()
        Else
            ' The label and caption change only when CancelRegistration returns True; otherwise
            ' nothing on the form changes.
            If SL.CancelRegistration Then
                Label1.Text = "Software not Activated."
                b.Text = "Activate Now"
            End If
        End If
    End Sub
  
    Private Sub GroupBox1_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox1.Enter
        
    End Sub

    ''' <summary>
    ''' Despite its name, this handler is bound to lblPurchaseReturn.Click. Its body is empty, so
    ''' the click does nothing.
    ''' </summary>
    Private Sub lblTaxPayable_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblPurchaseReturn.Click

    End Sub

    ''' <summary>
    ''' Despite its name, this handler is bound to lblDamageStock.Click, and its body is also empty.
    ''' </summary>
    Private Sub lblAdditionalTaxPayable_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblDamageStock.Click

    End Sub

    Private Sub lblPurchaseValue_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblPurchaseValue.Click

    End Sub

    Private Sub lblPurchaseValue_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblPurchaseValue.TextChanged

    End Sub

    Private Sub lblPurchaseReturn_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblPurchaseReturn.TextChanged

    End Sub

    Private Sub lblStockValue_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblStockValue.Click

    End Sub

    Private Sub lblStockValue_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblStockValue.TextChanged

    End Sub

    Private Sub lblDamageStock_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblDamageStock.TextChanged

    End Sub

    Private Sub lblSaleValue_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblSaleValue.Click

    End Sub

    Private Sub lblSaleValue_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblSaleValue.TextChanged

    End Sub
End Class
