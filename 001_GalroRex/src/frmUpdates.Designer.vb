<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmUpdates
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label
        Me.lblCheckForUpdates = New System.Windows.Forms.Label
        Me.btnCheckNow = New System.Windows.Forms.Button
        Me.btnClose = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(20, 20)
        Me.Label1.Text = "Last checked for updates:"
        Me.Label1.Name = "Label1"
        '
        'lblCheckForUpdates
        '
        Me.lblCheckForUpdates.AutoSize = True
        Me.lblCheckForUpdates.Location = New System.Drawing.Point(20, 45)
        Me.lblCheckForUpdates.Text = "Never"
        Me.lblCheckForUpdates.Name = "lblCheckForUpdates"
        '
        'btnCheckNow
        '
        Me.btnCheckNow.Location = New System.Drawing.Point(20, 85)
        Me.btnCheckNow.Size = New System.Drawing.Size(150, 28)
        Me.btnCheckNow.TabIndex = 0
        Me.btnCheckNow.Text = "Check Now"
        Me.btnCheckNow.Name = "btnCheckNow"
        '
        'btnClose
        '
        Me.btnClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnClose.Location = New System.Drawing.Point(250, 85)
        Me.btnClose.Size = New System.Drawing.Size(90, 28)
        Me.btnClose.TabIndex = 1
        Me.btnClose.Text = "Close"
        Me.btnClose.Name = "btnClose"
        '
        'frmUpdates
        '
        Me.ClientSize = New System.Drawing.Size(360, 130)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.btnCheckNow)
        Me.Controls.Add(Me.lblCheckForUpdates)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.Name = "frmUpdates"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Updates"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblCheckForUpdates As System.Windows.Forms.Label
    Friend WithEvents btnCheckNow As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button
End Class
