<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmViewSli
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmViewSli))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.IdDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DesignationDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SliNo1DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SliNo2DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SliNo3DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SliNo4DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SliNo5DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SliNo6DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SliNo7DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SliAmt1DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SliAmt2DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SliAmt3DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SliAmt4DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SliAmt5DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SliAmt6DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SliAmt7DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DeductionsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.StaffDetailsDataSet12 = New WindowsApplication1.StaffDetailsDataSet12()
        Me.DeductionsTableAdapter = New WindowsApplication1.StaffDetailsDataSet12TableAdapters.DeductionsTableAdapter()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.lblofficeName = New System.Windows.Forms.Label()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DeductionsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StaffDetailsDataSet12, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Times New Roman", 24.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Maroon
        Me.Label1.Location = New System.Drawing.Point(2, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(223, 36)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "SLI Details Of:"
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AllowUserToResizeColumns = False
        Me.DataGridView1.AllowUserToResizeRows = False
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.DataGridView1.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IdDataGridViewTextBoxColumn, Me.NameDataGridViewTextBoxColumn, Me.DesignationDataGridViewTextBoxColumn, Me.SliNo1DataGridViewTextBoxColumn, Me.SliNo2DataGridViewTextBoxColumn, Me.SliNo3DataGridViewTextBoxColumn, Me.SliNo4DataGridViewTextBoxColumn, Me.SliNo5DataGridViewTextBoxColumn, Me.SliNo6DataGridViewTextBoxColumn, Me.SliNo7DataGridViewTextBoxColumn, Me.SliAmt1DataGridViewTextBoxColumn, Me.SliAmt2DataGridViewTextBoxColumn, Me.SliAmt3DataGridViewTextBoxColumn, Me.SliAmt4DataGridViewTextBoxColumn, Me.SliAmt5DataGridViewTextBoxColumn, Me.SliAmt6DataGridViewTextBoxColumn, Me.SliAmt7DataGridViewTextBoxColumn})
        Me.DataGridView1.DataSource = Me.DeductionsBindingSource
        Me.DataGridView1.Location = New System.Drawing.Point(15, 75)
        Me.DataGridView1.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.Size = New System.Drawing.Size(1184, 526)
        Me.DataGridView1.TabIndex = 6
        '
        'IdDataGridViewTextBoxColumn
        '
        Me.IdDataGridViewTextBoxColumn.DataPropertyName = "Id"
        Me.IdDataGridViewTextBoxColumn.HeaderText = "Id"
        Me.IdDataGridViewTextBoxColumn.Name = "IdDataGridViewTextBoxColumn"
        Me.IdDataGridViewTextBoxColumn.ReadOnly = True
        Me.IdDataGridViewTextBoxColumn.Width = 42
        '
        'NameDataGridViewTextBoxColumn
        '
        Me.NameDataGridViewTextBoxColumn.DataPropertyName = "Name"
        Me.NameDataGridViewTextBoxColumn.HeaderText = "Name"
        Me.NameDataGridViewTextBoxColumn.Name = "NameDataGridViewTextBoxColumn"
        Me.NameDataGridViewTextBoxColumn.ReadOnly = True
        Me.NameDataGridViewTextBoxColumn.Width = 63
        '
        'DesignationDataGridViewTextBoxColumn
        '
        Me.DesignationDataGridViewTextBoxColumn.DataPropertyName = "Designation"
        Me.DesignationDataGridViewTextBoxColumn.HeaderText = "Designation"
        Me.DesignationDataGridViewTextBoxColumn.Name = "DesignationDataGridViewTextBoxColumn"
        Me.DesignationDataGridViewTextBoxColumn.ReadOnly = True
        Me.DesignationDataGridViewTextBoxColumn.Width = 96
        '
        'SliNo1DataGridViewTextBoxColumn
        '
        Me.SliNo1DataGridViewTextBoxColumn.DataPropertyName = "SliNo1"
        Me.SliNo1DataGridViewTextBoxColumn.HeaderText = "Sli 1"
        Me.SliNo1DataGridViewTextBoxColumn.Name = "SliNo1DataGridViewTextBoxColumn"
        Me.SliNo1DataGridViewTextBoxColumn.ReadOnly = True
        Me.SliNo1DataGridViewTextBoxColumn.Width = 57
        '
        'SliNo2DataGridViewTextBoxColumn
        '
        Me.SliNo2DataGridViewTextBoxColumn.DataPropertyName = "SliAmt1"
        Me.SliNo2DataGridViewTextBoxColumn.HeaderText = "Premium"
        Me.SliNo2DataGridViewTextBoxColumn.Name = "SliNo2DataGridViewTextBoxColumn"
        Me.SliNo2DataGridViewTextBoxColumn.ReadOnly = True
        Me.SliNo2DataGridViewTextBoxColumn.Width = 81
        '
        'SliNo3DataGridViewTextBoxColumn
        '
        Me.SliNo3DataGridViewTextBoxColumn.DataPropertyName = "SliNo2"
        Me.SliNo3DataGridViewTextBoxColumn.HeaderText = "Sli 2"
        Me.SliNo3DataGridViewTextBoxColumn.Name = "SliNo3DataGridViewTextBoxColumn"
        Me.SliNo3DataGridViewTextBoxColumn.ReadOnly = True
        Me.SliNo3DataGridViewTextBoxColumn.Width = 57
        '
        'SliNo4DataGridViewTextBoxColumn
        '
        Me.SliNo4DataGridViewTextBoxColumn.DataPropertyName = "SliAmt2"
        Me.SliNo4DataGridViewTextBoxColumn.HeaderText = "Premium"
        Me.SliNo4DataGridViewTextBoxColumn.Name = "SliNo4DataGridViewTextBoxColumn"
        Me.SliNo4DataGridViewTextBoxColumn.ReadOnly = True
        Me.SliNo4DataGridViewTextBoxColumn.Width = 81
        '
        'SliNo5DataGridViewTextBoxColumn
        '
        Me.SliNo5DataGridViewTextBoxColumn.DataPropertyName = "SliNo3"
        Me.SliNo5DataGridViewTextBoxColumn.HeaderText = "Sli 3"
        Me.SliNo5DataGridViewTextBoxColumn.Name = "SliNo5DataGridViewTextBoxColumn"
        Me.SliNo5DataGridViewTextBoxColumn.ReadOnly = True
        Me.SliNo5DataGridViewTextBoxColumn.Width = 57
        '
        'SliNo6DataGridViewTextBoxColumn
        '
        Me.SliNo6DataGridViewTextBoxColumn.DataPropertyName = "SliAmt3"
        Me.SliNo6DataGridViewTextBoxColumn.HeaderText = "Premium"
        Me.SliNo6DataGridViewTextBoxColumn.Name = "SliNo6DataGridViewTextBoxColumn"
        Me.SliNo6DataGridViewTextBoxColumn.ReadOnly = True
        Me.SliNo6DataGridViewTextBoxColumn.Width = 81
        '
        'SliNo7DataGridViewTextBoxColumn
        '
        Me.SliNo7DataGridViewTextBoxColumn.DataPropertyName = "SliNo4"
        Me.SliNo7DataGridViewTextBoxColumn.HeaderText = "Sli 4"
        Me.SliNo7DataGridViewTextBoxColumn.Name = "SliNo7DataGridViewTextBoxColumn"
        Me.SliNo7DataGridViewTextBoxColumn.ReadOnly = True
        Me.SliNo7DataGridViewTextBoxColumn.Width = 57
        '
        'SliAmt1DataGridViewTextBoxColumn
        '
        Me.SliAmt1DataGridViewTextBoxColumn.DataPropertyName = "SliAmt4"
        Me.SliAmt1DataGridViewTextBoxColumn.HeaderText = "Premium"
        Me.SliAmt1DataGridViewTextBoxColumn.Name = "SliAmt1DataGridViewTextBoxColumn"
        Me.SliAmt1DataGridViewTextBoxColumn.ReadOnly = True
        Me.SliAmt1DataGridViewTextBoxColumn.Width = 81
        '
        'SliAmt2DataGridViewTextBoxColumn
        '
        Me.SliAmt2DataGridViewTextBoxColumn.DataPropertyName = "SliNo5"
        Me.SliAmt2DataGridViewTextBoxColumn.HeaderText = "Sli 5"
        Me.SliAmt2DataGridViewTextBoxColumn.Name = "SliAmt2DataGridViewTextBoxColumn"
        Me.SliAmt2DataGridViewTextBoxColumn.ReadOnly = True
        Me.SliAmt2DataGridViewTextBoxColumn.Width = 57
        '
        'SliAmt3DataGridViewTextBoxColumn
        '
        Me.SliAmt3DataGridViewTextBoxColumn.DataPropertyName = "SliAmt5"
        Me.SliAmt3DataGridViewTextBoxColumn.HeaderText = "Premium"
        Me.SliAmt3DataGridViewTextBoxColumn.Name = "SliAmt3DataGridViewTextBoxColumn"
        Me.SliAmt3DataGridViewTextBoxColumn.ReadOnly = True
        Me.SliAmt3DataGridViewTextBoxColumn.Width = 81
        '
        'SliAmt4DataGridViewTextBoxColumn
        '
        Me.SliAmt4DataGridViewTextBoxColumn.DataPropertyName = "SliNo6"
        Me.SliAmt4DataGridViewTextBoxColumn.HeaderText = "Sli 6"
        Me.SliAmt4DataGridViewTextBoxColumn.Name = "SliAmt4DataGridViewTextBoxColumn"
        Me.SliAmt4DataGridViewTextBoxColumn.ReadOnly = True
        Me.SliAmt4DataGridViewTextBoxColumn.Width = 57
        '
        'SliAmt5DataGridViewTextBoxColumn
        '
        Me.SliAmt5DataGridViewTextBoxColumn.DataPropertyName = "SliAmt6"
        Me.SliAmt5DataGridViewTextBoxColumn.HeaderText = "Premium"
        Me.SliAmt5DataGridViewTextBoxColumn.Name = "SliAmt5DataGridViewTextBoxColumn"
        Me.SliAmt5DataGridViewTextBoxColumn.ReadOnly = True
        Me.SliAmt5DataGridViewTextBoxColumn.Width = 81
        '
        'SliAmt6DataGridViewTextBoxColumn
        '
        Me.SliAmt6DataGridViewTextBoxColumn.DataPropertyName = "SliNo7"
        Me.SliAmt6DataGridViewTextBoxColumn.HeaderText = "Sli 7"
        Me.SliAmt6DataGridViewTextBoxColumn.Name = "SliAmt6DataGridViewTextBoxColumn"
        Me.SliAmt6DataGridViewTextBoxColumn.ReadOnly = True
        Me.SliAmt6DataGridViewTextBoxColumn.Width = 57
        '
        'SliAmt7DataGridViewTextBoxColumn
        '
        Me.SliAmt7DataGridViewTextBoxColumn.DataPropertyName = "SliAmt7"
        Me.SliAmt7DataGridViewTextBoxColumn.HeaderText = "Premium"
        Me.SliAmt7DataGridViewTextBoxColumn.Name = "SliAmt7DataGridViewTextBoxColumn"
        Me.SliAmt7DataGridViewTextBoxColumn.ReadOnly = True
        Me.SliAmt7DataGridViewTextBoxColumn.Width = 81
        '
        'DeductionsBindingSource
        '
        Me.DeductionsBindingSource.DataMember = "Deductions"
        Me.DeductionsBindingSource.DataSource = Me.StaffDetailsDataSet12
        '
        'StaffDetailsDataSet12
        '
        Me.StaffDetailsDataSet12.DataSetName = "StaffDetailsDataSet12"
        Me.StaffDetailsDataSet12.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DeductionsTableAdapter
        '
        Me.DeductionsTableAdapter.ClearBeforeFill = True
        '
        'Button1
        '
        Me.Button1.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(554, 617)
        Me.Button1.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(106, 32)
        Me.Button1.TabIndex = 7
        Me.Button1.Text = "CLOSE"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'lblofficeName
        '
        Me.lblofficeName.AutoSize = True
        Me.lblofficeName.Font = New System.Drawing.Font("Times New Roman", 24.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblofficeName.ForeColor = System.Drawing.Color.Blue
        Me.lblofficeName.Location = New System.Drawing.Point(217, 8)
        Me.lblofficeName.Name = "lblofficeName"
        Me.lblofficeName.Size = New System.Drawing.Size(384, 36)
        Me.lblofficeName.TabIndex = 183
        Me.lblofficeName.Text = "www.zendatix.blogspot.com"
        '
        'frmViewSli
        '
        Me.AcceptButton = Me.Button1
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Button1
        Me.ClientSize = New System.Drawing.Size(1214, 671)
        Me.Controls.Add(Me.lblofficeName)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.Label1)
        Me.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MaximizeBox = False
        Me.Name = "frmViewSli"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Sli Details"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DeductionsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StaffDetailsDataSet12, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents StaffDetailsDataSet12 As WindowsApplication1.StaffDetailsDataSet12
    Friend WithEvents DeductionsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DeductionsTableAdapter As WindowsApplication1.StaffDetailsDataSet12TableAdapters.DeductionsTableAdapter
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents IdDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DesignationDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SliNo1DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SliNo2DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SliNo3DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SliNo4DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SliNo5DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SliNo6DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SliNo7DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SliAmt1DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SliAmt2DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SliAmt3DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SliAmt4DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SliAmt5DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SliAmt6DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SliAmt7DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents lblofficeName As System.Windows.Forms.Label
End Class
