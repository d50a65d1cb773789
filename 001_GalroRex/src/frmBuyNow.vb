''' <summary>How to buy a licence; no purchase is made from here.</summary>
Public Class frmBuyNow

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
End Class
