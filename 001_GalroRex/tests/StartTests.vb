Public Class StartTests
    Inherits ShopTest

    <Fact>
    Public Sub LoggingInOpensTheMainWindowAndTheDashboard()
        LogIn()
        Dim dashboard = WaitFor(Of frmQuickLaunch)()
        Assert.True(Ui(Function() Forms.frmMain.Visible AndAlso Not Forms.frmLogin.Visible))
        Assert.Equal("Store Admin", Ui(Function() dashboard.lblFullName.Text))
    End Sub
End Class
