<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCustomers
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
Me.components = New System.ComponentModel.Container
Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCustomers))
Me.dgrdCustomers = New System.Windows.Forms.DataGridView
Me.ToolStrip2 = New System.Windows.Forms.ToolStrip
Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel
Me.txtItemNo = New System.Windows.Forms.ToolStripTextBox
Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
Me.ToolStripLabel2 = New System.Windows.Forms.ToolStripLabel
Me.txtSalesDate = New System.Windows.Forms.ToolStripTextBox
Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator
Me.ToolStripLabel3 = New System.Windows.Forms.ToolStripLabel
Me.txtCity = New System.Windows.Forms.ToolStripTextBox
Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator
Me.btnShowAll = New System.Windows.Forms.ToolStripButton
Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
Me.btnAddNew = New System.Windows.Forms.ToolStripButton
Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
Me.btnDelete = New System.Windows.Forms.ToolStripButton
Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator
Me.btnClose = New System.Windows.Forms.ToolStripButton
Me.BravaZaDataSet = New GalroRex.BravaZaDataSet
Me.CustomerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
Me.CustomerTableAdapter = New GalroRex.BravaZaDataSetTableAdapters.CustomerTableAdapter
Me.StudentNoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
Me.StudentNameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
Me.StdDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn
CType(Me.dgrdCustomers, System.ComponentModel.ISupportInitialize).BeginInit()
Me.ToolStrip2.SuspendLayout()
Me.ToolStrip1.SuspendLayout()
CType(Me.BravaZaDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.CustomerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
Me.SuspendLayout()
'
'dgrdCustomers
'
Me.dgrdCustomers.AllowUserToAddRows = False
Me.dgrdCustomers.AllowUserToDeleteRows = False
Me.dgrdCustomers.AutoGenerateColumns = False
DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
DataGridViewCellStyle1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
Me.dgrdCustomers.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
Me.dgrdCustomers.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
Me.dgrdCustomers.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.StudentNoDataGridViewTextBoxColumn, Me.StudentNameDataGridViewTextBoxColumn, Me.StdDataGridViewTextBoxColumn, Me.DataGridViewTextBoxColumn5})
Me.dgrdCustomers.DataSource = Me.CustomerBindingSource
DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
DataGridViewCellStyle2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
Me.dgrdCustomers.DefaultCellStyle = DataGridViewCellStyle2
Me.dgrdCustomers.Dock = System.Windows.Forms.DockStyle.Fill
Me.dgrdCustomers.Location = New System.Drawing.Point(0, 66)
Me.dgrdCustomers.Name = "dgrdCustomers"
Me.dgrdCustomers.ReadOnly = True
DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
DataGridViewCellStyle3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
Me.dgrdCustomers.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
Me.dgrdCustomers.Size = New System.Drawing.Size(1024, 680)
Me.dgrdCustomers.TabIndex = 21
'
'ToolStrip2
'
Me.ToolStrip2.BackColor = System.Drawing.Color.White
Me.ToolStrip2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.ToolStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripLabel1, Me.txtItemNo, Me.ToolStripSeparator2, Me.ToolStripLabel2, Me.txtSalesDate, Me.ToolStripSeparator5, Me.ToolStripLabel3, Me.txtCity, Me.ToolStripSeparator4, Me.btnShowAll})
Me.ToolStrip2.Location = New System.Drawing.Point(0, 41)
Me.ToolStrip2.Name = "ToolStrip2"
Me.ToolStrip2.Size = New System.Drawing.Size(1024, 25)
Me.ToolStrip2.TabIndex = 20
Me.ToolStrip2.Text = "ToolStrip2"
'
'ToolStripLabel1
'
Me.ToolStripLabel1.Name = "ToolStripLabel1"
Me.ToolStripLabel1.Size = New System.Drawing.Size(79, 22)
Me.ToolStripLabel1.Text = "Student No :"
'
'txtItemNo
'
Me.txtItemNo.BackColor = System.Drawing.Color.WhiteSmoke
Me.txtItemNo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
Me.txtItemNo.Name = "txtItemNo"
Me.txtItemNo.Size = New System.Drawing.Size(100, 25)
'
'ToolStripSeparator2
'
Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 25)
'
'ToolStripLabel2
'
Me.ToolStripLabel2.Name = "ToolStripLabel2"
Me.ToolStripLabel2.Size = New System.Drawing.Size(97, 22)
Me.ToolStripLabel2.Text = "Student Name :"
'
'txtSalesDate
'
Me.txtSalesDate.BackColor = System.Drawing.Color.WhiteSmoke
Me.txtSalesDate.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
Me.txtSalesDate.Name = "txtSalesDate"
Me.txtSalesDate.Size = New System.Drawing.Size(100, 25)
'
'ToolStripSeparator5
'
Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
Me.ToolStripSeparator5.Size = New System.Drawing.Size(6, 25)
'
'ToolStripLabel3
'
Me.ToolStripLabel3.Name = "ToolStripLabel3"
Me.ToolStripLabel3.Size = New System.Drawing.Size(68, 22)
Me.ToolStripLabel3.Text = "Standard :"
'
'txtCity
'
Me.txtCity.BackColor = System.Drawing.Color.WhiteSmoke
Me.txtCity.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
Me.txtCity.Name = "txtCity"
Me.txtCity.Size = New System.Drawing.Size(100, 25)
'
'ToolStripSeparator4
'
Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
Me.ToolStripSeparator4.Size = New System.Drawing.Size(6, 25)
'
'btnShowAll
'
Me.btnShowAll.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.btnShowAll.ForeColor = System.Drawing.Color.White
Me.btnShowAll.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
Me.btnShowAll.ImageTransparentColor = System.Drawing.Color.Magenta
Me.btnShowAll.Name = "btnShowAll"
Me.btnShowAll.Size = New System.Drawing.Size(60, 22)
Me.btnShowAll.Text = "&Show All"
Me.btnShowAll.TextImageRelation = System.Windows.Forms.TextImageRelation.Overlay
'
'ToolStrip1
'
Me.ToolStrip1.BackColor = System.Drawing.Color.White
Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnAddNew, Me.ToolStripSeparator1, Me.btnDelete, Me.ToolStripSeparator6, Me.btnClose})
Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
Me.ToolStrip1.Name = "ToolStrip1"
Me.ToolStrip1.Size = New System.Drawing.Size(1024, 41)
Me.ToolStrip1.TabIndex = 19
Me.ToolStrip1.Text = "ToolStrip1"
'
'btnAddNew
'
Me.btnAddNew.Font = New System.Drawing.Font("Cambria", 11.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.btnAddNew.ForeColor = System.Drawing.Color.White
Me.btnAddNew.Image = CType(resources.GetObject("btnAddNew.Image"), System.Drawing.Image)
Me.btnAddNew.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
Me.btnAddNew.ImageTransparentColor = System.Drawing.Color.Magenta
Me.btnAddNew.Name = "btnAddNew"
Me.btnAddNew.Size = New System.Drawing.Size(128, 38)
Me.btnAddNew.Text = "&Add New"
Me.btnAddNew.TextImageRelation = System.Windows.Forms.TextImageRelation.Overlay
'
'ToolStripSeparator1
'
Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 41)
'
'btnDelete
'
Me.btnDelete.Font = New System.Drawing.Font("Cambria", 11.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.btnDelete.ForeColor = System.Drawing.Color.White
Me.btnDelete.Image = CType(resources.GetObject("btnDelete.Image"), System.Drawing.Image)
Me.btnDelete.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
Me.btnDelete.ImageTransparentColor = System.Drawing.Color.Magenta
Me.btnDelete.Name = "btnDelete"
Me.btnDelete.Size = New System.Drawing.Size(128, 38)
Me.btnDelete.Text = "&Delete"
Me.btnDelete.TextImageRelation = System.Windows.Forms.TextImageRelation.Overlay
'
'ToolStripSeparator6
'
Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
Me.ToolStripSeparator6.Size = New System.Drawing.Size(6, 41)
'
'btnClose
'
Me.btnClose.Font = New System.Drawing.Font("Cambria", 11.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.btnClose.ForeColor = System.Drawing.Color.White
Me.btnClose.Image = CType(resources.GetObject("btnClose.Image"), System.Drawing.Image)
Me.btnClose.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
Me.btnClose.ImageTransparentColor = System.Drawing.Color.Magenta
Me.btnClose.Name = "btnClose"
Me.btnClose.Size = New System.Drawing.Size(128, 38)
Me.btnClose.Text = "Close"
Me.btnClose.TextImageRelation = System.Windows.Forms.TextImageRelation.Overlay
'
'BravaZaDataSet
'
Me.BravaZaDataSet.DataSetName = "BravaZaDataSet"
Me.BravaZaDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
'
'CustomerBindingSource
'
Me.CustomerBindingSource.DataMember = "Customer"
Me.CustomerBindingSource.DataSource = Me.BravaZaDataSet
'
'CustomerTableAdapter
'
Me.CustomerTableAdapter.ClearBeforeFill = True
'
'StudentNoDataGridViewTextBoxColumn
'
Me.StudentNoDataGridViewTextBoxColumn.DataPropertyName = "StudentNo"
Me.StudentNoDataGridViewTextBoxColumn.HeaderText = "StudentNo"
Me.StudentNoDataGridViewTextBoxColumn.Name = "StudentNoDataGridViewTextBoxColumn"
Me.StudentNoDataGridViewTextBoxColumn.ReadOnly = True
'
'StudentNameDataGridViewTextBoxColumn
'
Me.StudentNameDataGridViewTextBoxColumn.DataPropertyName = "StudentName"
Me.StudentNameDataGridViewTextBoxColumn.HeaderText = "StudentName"
Me.StudentNameDataGridViewTextBoxColumn.Name = "StudentNameDataGridViewTextBoxColumn"
Me.StudentNameDataGridViewTextBoxColumn.ReadOnly = True
'
'StdDataGridViewTextBoxColumn
'
Me.StdDataGridViewTextBoxColumn.DataPropertyName = "Std"
Me.StdDataGridViewTextBoxColumn.HeaderText = "Std"
Me.StdDataGridViewTextBoxColumn.Name = "StdDataGridViewTextBoxColumn"
Me.StdDataGridViewTextBoxColumn.ReadOnly = True
'
'DataGridViewTextBoxColumn5
'
Me.DataGridViewTextBoxColumn5.DataPropertyName = "PhoneNo"
Me.DataGridViewTextBoxColumn5.HeaderText = "PhoneNo"
Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
Me.DataGridViewTextBoxColumn5.ReadOnly = True
'
'frmCustomers
'
Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
Me.ClientSize = New System.Drawing.Size(1024, 746)
Me.ControlBox = False
Me.Controls.Add(Me.dgrdCustomers)
Me.Controls.Add(Me.ToolStrip2)
Me.Controls.Add(Me.ToolStrip1)
Me.Name = "frmCustomers"
Me.Text = "Student"
CType(Me.dgrdCustomers, System.ComponentModel.ISupportInitialize).EndInit()
Me.ToolStrip2.ResumeLayout(False)
Me.ToolStrip2.PerformLayout()
Me.ToolStrip1.ResumeLayout(False)
Me.ToolStrip1.PerformLayout()
CType(Me.BravaZaDataSet, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.CustomerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
Me.ResumeLayout(False)
Me.PerformLayout()

End Sub
    Friend WithEvents dgrdCustomers As System.Windows.Forms.DataGridView
    Friend WithEvents ToolStrip2 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents txtItemNo As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripLabel2 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents txtSalesDate As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents btnShowAll As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents btnAddNew As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents btnDelete As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents btnClose As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripLabel3 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents txtCity As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CustomerNoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CustomerTypesDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CustomerNameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AddressDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CityDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StateDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ZipDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CountryDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PhoneNoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BravaZaDataSet As GalroRex.BravaZaDataSet
    Friend WithEvents CustomerBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CustomerTableAdapter As GalroRex.BravaZaDataSetTableAdapters.CustomerTableAdapter
    Friend WithEvents StudentNoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StudentNameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StdDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
