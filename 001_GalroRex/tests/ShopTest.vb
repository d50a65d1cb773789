''' <summary>
''' Base of the screen tests: each test gets the SQL Server stand-in on a free port of 127.0.0.1,
''' with the connection setting pointed at it, over a fresh data folder made from the shipped schema, and
''' leaves no form open behind it. The tests share one collection, so they run one at a time.
''' </summary>
<Collection("Shop")>
Public MustInherit Class ShopTest
    Implements IDisposable

    Private Shared Server As Process
    Private Shared ReadOnly Setting As String = GalroRex.My.MySettings.Default.BravaZaConnectionString
    Protected ReadOnly DataFolder As String = Path.Combine(Path.GetTempPath(), "shop-test-" & Guid.NewGuid().ToString("N"))

    Protected Shared ReadOnly Root As String = Path.GetFullPath(Path.Combine(Path.GetDirectoryName(New Uri(GetType(ShopTest).Assembly.CodeBase).LocalPath), "..", "..", "..", "..", ".."))

    Public Sub New()
        Directory.CreateDirectory(DataFolder)
        File.Copy(Path.Combine(Root, "001_GalroRex", "src", "BravaZa.sql"), Path.Combine(DataFolder, "BravaZa.sql"))
        Dim dll = Directory.GetFiles(Path.Combine(Root, "stubs", "SqlServer", "bin"), "SqlServer.dll", SearchOption.AllDirectories).First()
        Dim free As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
        free.Start()
        Dim port = CType(free.LocalEndpoint, Net.IPEndPoint).Port
        free.Stop()
        GalroRex.My.MySettings.Default("BravaZaConnectionString") = Setting.Replace("127.0.0.1,1433", "127.0.0.1," & port)
        Server = Process.Start(New ProcessStartInfo("dotnet", """" & dll & """ """ & DataFolder & """ " & port) With {.UseShellExecute = False, .RedirectStandardOutput = True})
        Do
            Dim line = Server.StandardOutput.ReadLine()
            If line Is Nothing Then Throw New InvalidOperationException("The SQL Server stand-in did not start")
            If line.Contains("listening") Then Exit Do
        Loop
    End Sub

    ''' <summary>Logs in with the seeded user, as a person does at the start.</summary>
    Protected Sub LogIn(Optional user As String = "admin", Optional password As String = "admin")
        Run(Sub()
                Forms.frmLogin.Show()
                Forms.frmLogin.txtUserName.Text = user
                Forms.frmLogin.txtPassword.Text = password
                Forms.frmLogin.btnLogin.PerformClick()
            End Sub)
    End Sub

    ''' <summary>Runs an SQL query straight on the database, to check what the screens wrote.</summary>
    Protected Function Query(sql As String) As DataTable
        Dim dt As New DataTable
        Using da As New SqlClient.SqlDataAdapter(sql, GalroRex.My.MySettings.Default.BravaZaConnectionString)
            da.Fill(dt)
        End Using
        Return dt
    End Function

    ''' <summary>Runs an SQL statement straight on the database (@p0, @p1 ... take the values), to record what a test needs first.</summary>
    Protected Sub Execute(sql As String, ParamArray values() As Object)
        Using conn As New SqlClient.SqlConnection(GalroRex.My.MySettings.Default.BravaZaConnectionString), cmd As New SqlClient.SqlCommand(sql, conn)
            For i = 0 To values.Length - 1
                cmd.Parameters.AddWithValue("@p" & i, values(i))
            Next
            conn.Open()
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Dispose, not Close: closing frmMain ends the program.
        Run(Sub()
                For Each f In Application.OpenForms.Cast(Of Form).ToList()
                    f.Dispose()
                Next
            End Sub)
        Server.Kill()
        Server.WaitForExit()
        Try
            Directory.Delete(DataFolder, True)
        Catch
        End Try
    End Sub
End Class
