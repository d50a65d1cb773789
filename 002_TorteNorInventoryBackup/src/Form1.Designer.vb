<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.btnBackup = New CloudToolkitN6.Windows.Vista.CloudStartMenuButton()
        Me.btnRestore = New CloudToolkitN6.Windows.Vista.CloudStartMenuButton()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'btnBackup
        '
        Me.btnBackup.AnimationOpacityChange = 0.1R
        Me.btnBackup.BackColor = System.Drawing.Color.Transparent
        Me.btnBackup.ButtonText = "Backup"
        Me.btnBackup.ClickedColors_1 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnBackup.ClickedColors_2 = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnBackup.ClickedColors_3 = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnBackup.ClickedColors_4 = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnBackup.ControlOpacity = 255
        Me.btnBackup.CornerRadius = 8
        Me.btnBackup.DrawHoverOverIcon = False
        Me.btnBackup.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBackup.ForeColor = System.Drawing.Color.White
        Me.btnBackup.GlowColor = System.Drawing.Color.MidnightBlue
        Me.btnBackup.Icon = Nothing
        Me.btnBackup.IsAnimated = True
        Me.btnBackup.Location = New System.Drawing.Point(70, 85)
        Me.btnBackup.MaximumGlowOpacity = 0.8R
        Me.btnBackup.Name = "btnBackup"
        Me.btnBackup.NormalColors_1 = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnBackup.NormalColors_2 = System.Drawing.Color.Navy
        Me.btnBackup.NormalColors_3 = System.Drawing.Color.Navy
        Me.btnBackup.NormalColors_4 = System.Drawing.Color.Navy
        Me.btnBackup.Size = New System.Drawing.Size(214, 64)
        Me.btnBackup.StartMenuIndex = 0
        Me.btnBackup.TabIndex = 7
        Me.btnBackup.TextCentered = True
        Me.btnBackup.TextDistanceFromBorder = 5
        Me.btnBackup.TextIconRelation = CloudToolkitN6.Windows.Vista.CloudStartMenuButton.TextIconRelation_Enum.IconLeft_TextRight
        '
        'btnRestore
        '
        Me.btnRestore.AnimationOpacityChange = 0.1R
        Me.btnRestore.BackColor = System.Drawing.Color.Transparent
        Me.btnRestore.ButtonText = "Restore"
        Me.btnRestore.ClickedColors_1 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnRestore.ClickedColors_2 = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnRestore.ClickedColors_3 = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnRestore.ClickedColors_4 = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnRestore.ControlOpacity = 255
        Me.btnRestore.CornerRadius = 8
        Me.btnRestore.DrawHoverOverIcon = False
        Me.btnRestore.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRestore.ForeColor = System.Drawing.Color.White
        Me.btnRestore.GlowColor = System.Drawing.Color.MidnightBlue
        Me.btnRestore.Icon = Nothing
        Me.btnRestore.IsAnimated = True
        Me.btnRestore.Location = New System.Drawing.Point(70, 182)
        Me.btnRestore.MaximumGlowOpacity = 0.8R
        Me.btnRestore.Name = "btnRestore"
        Me.btnRestore.NormalColors_1 = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnRestore.NormalColors_2 = System.Drawing.Color.Navy
        Me.btnRestore.NormalColors_3 = System.Drawing.Color.Navy
        Me.btnRestore.NormalColors_4 = System.Drawing.Color.Navy
        Me.btnRestore.Size = New System.Drawing.Size(214, 64)
        Me.btnRestore.StartMenuIndex = 0
        Me.btnRestore.TabIndex = 8
        Me.btnRestore.TextCentered = True
        Me.btnRestore.TextDistanceFromBorder = 5
        Me.btnRestore.TextIconRelation = CloudToolkitN6.Windows.Vista.CloudStartMenuButton.TextIconRelation_Enum.IconLeft_TextRight
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(39, 34)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(172, 18)
        Me.Label1.TabIndex = 9
        Me.Label1.Text = "Backup And Restore"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(357, 319)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.btnRestore)
        Me.Controls.Add(Me.btnBackup)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Backup And Restore"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnBackup As CloudToolkitN6.Windows.Vista.CloudStartMenuButton
    Friend WithEvents btnRestore As CloudToolkitN6.Windows.Vista.CloudStartMenuButton
    Friend WithEvents Label1 As System.Windows.Forms.Label

End Class
