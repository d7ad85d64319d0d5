<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmViewLic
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmViewLic))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.IdDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DesignationDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LicNo1DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LicNo2DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LicNo3DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LicNo4DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LicNo5DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LicNo6DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LicNo7DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LicNo8DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LicNo9DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LicNo10DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LicAmt1DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LicAmt2DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LicAmt3DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LicAmt4DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LicAmt5DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LicAmt6DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LicAmt7DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LicAmt8DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LicAmt9DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LicAmt10DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LicTotalDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DeductionsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.StaffDetailsDataSet13 = New WindowsApplication1.StaffDetailsDataSet13()
        Me.DeductionsTableAdapter = New WindowsApplication1.StaffDetailsDataSet13TableAdapters.DeductionsTableAdapter()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.lblofficeName = New System.Windows.Forms.Label()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DeductionsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StaffDetailsDataSet13, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Times New Roman", 24.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Maroon
        Me.Label1.Location = New System.Drawing.Point(12, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(401, 36)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "LIC Details of The Staff Of:"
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
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IdDataGridViewTextBoxColumn, Me.NameDataGridViewTextBoxColumn, Me.DesignationDataGridViewTextBoxColumn, Me.LicNo1DataGridViewTextBoxColumn, Me.LicNo2DataGridViewTextBoxColumn, Me.LicNo3DataGridViewTextBoxColumn, Me.LicNo4DataGridViewTextBoxColumn, Me.LicNo5DataGridViewTextBoxColumn, Me.LicNo6DataGridViewTextBoxColumn, Me.LicNo7DataGridViewTextBoxColumn, Me.LicNo8DataGridViewTextBoxColumn, Me.LicNo9DataGridViewTextBoxColumn, Me.LicNo10DataGridViewTextBoxColumn, Me.LicAmt1DataGridViewTextBoxColumn, Me.LicAmt2DataGridViewTextBoxColumn, Me.LicAmt3DataGridViewTextBoxColumn, Me.LicAmt4DataGridViewTextBoxColumn, Me.LicAmt5DataGridViewTextBoxColumn, Me.LicAmt6DataGridViewTextBoxColumn, Me.LicAmt7DataGridViewTextBoxColumn, Me.LicAmt8DataGridViewTextBoxColumn, Me.LicAmt9DataGridViewTextBoxColumn, Me.LicAmt10DataGridViewTextBoxColumn, Me.LicTotalDataGridViewTextBoxColumn})
        Me.DataGridView1.DataSource = Me.DeductionsBindingSource
        Me.DataGridView1.Location = New System.Drawing.Point(10, 75)
        Me.DataGridView1.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.Size = New System.Drawing.Size(1184, 523)
        Me.DataGridView1.TabIndex = 4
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
        'LicNo1DataGridViewTextBoxColumn
        '
        Me.LicNo1DataGridViewTextBoxColumn.DataPropertyName = "LicNo1"
        Me.LicNo1DataGridViewTextBoxColumn.HeaderText = "Lic 1"
        Me.LicNo1DataGridViewTextBoxColumn.Name = "LicNo1DataGridViewTextBoxColumn"
        Me.LicNo1DataGridViewTextBoxColumn.ReadOnly = True
        Me.LicNo1DataGridViewTextBoxColumn.Width = 57
        '
        'LicNo2DataGridViewTextBoxColumn
        '
        Me.LicNo2DataGridViewTextBoxColumn.DataPropertyName = "LicAmt1"
        Me.LicNo2DataGridViewTextBoxColumn.HeaderText = "Premium"
        Me.LicNo2DataGridViewTextBoxColumn.Name = "LicNo2DataGridViewTextBoxColumn"
        Me.LicNo2DataGridViewTextBoxColumn.ReadOnly = True
        Me.LicNo2DataGridViewTextBoxColumn.Width = 81
        '
        'LicNo3DataGridViewTextBoxColumn
        '
        Me.LicNo3DataGridViewTextBoxColumn.DataPropertyName = "LicNo2"
        Me.LicNo3DataGridViewTextBoxColumn.HeaderText = "Lic 2"
        Me.LicNo3DataGridViewTextBoxColumn.Name = "LicNo3DataGridViewTextBoxColumn"
        Me.LicNo3DataGridViewTextBoxColumn.ReadOnly = True
        Me.LicNo3DataGridViewTextBoxColumn.Width = 57
        '
        'LicNo4DataGridViewTextBoxColumn
        '
        Me.LicNo4DataGridViewTextBoxColumn.DataPropertyName = "LicAmt2"
        Me.LicNo4DataGridViewTextBoxColumn.HeaderText = "Premium"
        Me.LicNo4DataGridViewTextBoxColumn.Name = "LicNo4DataGridViewTextBoxColumn"
        Me.LicNo4DataGridViewTextBoxColumn.ReadOnly = True
        Me.LicNo4DataGridViewTextBoxColumn.Width = 81
        '
        'LicNo5DataGridViewTextBoxColumn
        '
        Me.LicNo5DataGridViewTextBoxColumn.DataPropertyName = "LicNo3"
        Me.LicNo5DataGridViewTextBoxColumn.HeaderText = "Lic 3"
        Me.LicNo5DataGridViewTextBoxColumn.Name = "LicNo5DataGridViewTextBoxColumn"
        Me.LicNo5DataGridViewTextBoxColumn.ReadOnly = True
        Me.LicNo5DataGridViewTextBoxColumn.Width = 57
        '
        'LicNo6DataGridViewTextBoxColumn
        '
        Me.LicNo6DataGridViewTextBoxColumn.DataPropertyName = "LicAmt3"
        Me.LicNo6DataGridViewTextBoxColumn.HeaderText = "Premium"
        Me.LicNo6DataGridViewTextBoxColumn.Name = "LicNo6DataGridViewTextBoxColumn"
        Me.LicNo6DataGridViewTextBoxColumn.ReadOnly = True
        Me.LicNo6DataGridViewTextBoxColumn.Width = 81
        '
        'LicNo7DataGridViewTextBoxColumn
        '
        Me.LicNo7DataGridViewTextBoxColumn.DataPropertyName = "LicNo4"
        Me.LicNo7DataGridViewTextBoxColumn.HeaderText = "Lic 4"
        Me.LicNo7DataGridViewTextBoxColumn.Name = "LicNo7DataGridViewTextBoxColumn"
        Me.LicNo7DataGridViewTextBoxColumn.ReadOnly = True
        Me.LicNo7DataGridViewTextBoxColumn.Width = 57
        '
        'LicNo8DataGridViewTextBoxColumn
        '
        Me.LicNo8DataGridViewTextBoxColumn.DataPropertyName = "LicAmt4"
        Me.LicNo8DataGridViewTextBoxColumn.HeaderText = "Premium"
        Me.LicNo8DataGridViewTextBoxColumn.Name = "LicNo8DataGridViewTextBoxColumn"
        Me.LicNo8DataGridViewTextBoxColumn.ReadOnly = True
        Me.LicNo8DataGridViewTextBoxColumn.Width = 81
        '
        'LicNo9DataGridViewTextBoxColumn
        '
        Me.LicNo9DataGridViewTextBoxColumn.DataPropertyName = "LicNo5"
        Me.LicNo9DataGridViewTextBoxColumn.HeaderText = "Lic 5"
        Me.LicNo9DataGridViewTextBoxColumn.Name = "LicNo9DataGridViewTextBoxColumn"
        Me.LicNo9DataGridViewTextBoxColumn.ReadOnly = True
        Me.LicNo9DataGridViewTextBoxColumn.Width = 57
        '
        'LicNo10DataGridViewTextBoxColumn
        '
        Me.LicNo10DataGridViewTextBoxColumn.DataPropertyName = "LicAmt5"
        Me.LicNo10DataGridViewTextBoxColumn.HeaderText = "Premium"
        Me.LicNo10DataGridViewTextBoxColumn.Name = "LicNo10DataGridViewTextBoxColumn"
        Me.LicNo10DataGridViewTextBoxColumn.ReadOnly = True
        Me.LicNo10DataGridViewTextBoxColumn.Width = 81
        '
        'LicAmt1DataGridViewTextBoxColumn
        '
        Me.LicAmt1DataGridViewTextBoxColumn.DataPropertyName = "LicNo6"
        Me.LicAmt1DataGridViewTextBoxColumn.HeaderText = "Lic 6"
        Me.LicAmt1DataGridViewTextBoxColumn.Name = "LicAmt1DataGridViewTextBoxColumn"
        Me.LicAmt1DataGridViewTextBoxColumn.ReadOnly = True
        Me.LicAmt1DataGridViewTextBoxColumn.Width = 57
        '
        'LicAmt2DataGridViewTextBoxColumn
        '
        Me.LicAmt2DataGridViewTextBoxColumn.DataPropertyName = "LicAmt6"
        Me.LicAmt2DataGridViewTextBoxColumn.HeaderText = "Premium"
        Me.LicAmt2DataGridViewTextBoxColumn.Name = "LicAmt2DataGridViewTextBoxColumn"
        Me.LicAmt2DataGridViewTextBoxColumn.ReadOnly = True
        Me.LicAmt2DataGridViewTextBoxColumn.Width = 81
        '
        'LicAmt3DataGridViewTextBoxColumn
        '
        Me.LicAmt3DataGridViewTextBoxColumn.DataPropertyName = "LicNo7"
        Me.LicAmt3DataGridViewTextBoxColumn.HeaderText = "Lic 7"
        Me.LicAmt3DataGridViewTextBoxColumn.Name = "LicAmt3DataGridViewTextBoxColumn"
        Me.LicAmt3DataGridViewTextBoxColumn.ReadOnly = True
        Me.LicAmt3DataGridViewTextBoxColumn.Width = 57
        '
        'LicAmt4DataGridViewTextBoxColumn
        '
        Me.LicAmt4DataGridViewTextBoxColumn.DataPropertyName = "LicAmt7"
        Me.LicAmt4DataGridViewTextBoxColumn.HeaderText = "Premium"
        Me.LicAmt4DataGridViewTextBoxColumn.Name = "LicAmt4DataGridViewTextBoxColumn"
        Me.LicAmt4DataGridViewTextBoxColumn.ReadOnly = True
        Me.LicAmt4DataGridViewTextBoxColumn.Width = 81
        '
        'LicAmt5DataGridViewTextBoxColumn
        '
        Me.LicAmt5DataGridViewTextBoxColumn.DataPropertyName = "LicNo8"
        Me.LicAmt5DataGridViewTextBoxColumn.HeaderText = "Lic 8"
        Me.LicAmt5DataGridViewTextBoxColumn.Name = "LicAmt5DataGridViewTextBoxColumn"
        Me.LicAmt5DataGridViewTextBoxColumn.ReadOnly = True
        Me.LicAmt5DataGridViewTextBoxColumn.Width = 57
        '
        'LicAmt6DataGridViewTextBoxColumn
        '
        Me.LicAmt6DataGridViewTextBoxColumn.DataPropertyName = "LicAmt8"
        Me.LicAmt6DataGridViewTextBoxColumn.HeaderText = "Premium"
        Me.LicAmt6DataGridViewTextBoxColumn.Name = "LicAmt6DataGridViewTextBoxColumn"
        Me.LicAmt6DataGridViewTextBoxColumn.ReadOnly = True
        Me.LicAmt6DataGridViewTextBoxColumn.Width = 81
        '
        'LicAmt7DataGridViewTextBoxColumn
        '
        Me.LicAmt7DataGridViewTextBoxColumn.DataPropertyName = "LicNo9"
        Me.LicAmt7DataGridViewTextBoxColumn.HeaderText = "Lic 9"
        Me.LicAmt7DataGridViewTextBoxColumn.Name = "LicAmt7DataGridViewTextBoxColumn"
        Me.LicAmt7DataGridViewTextBoxColumn.ReadOnly = True
        Me.LicAmt7DataGridViewTextBoxColumn.Width = 57
        '
        'LicAmt8DataGridViewTextBoxColumn
        '
        Me.LicAmt8DataGridViewTextBoxColumn.DataPropertyName = "LicAmt9"
        Me.LicAmt8DataGridViewTextBoxColumn.HeaderText = "Premium"
        Me.LicAmt8DataGridViewTextBoxColumn.Name = "LicAmt8DataGridViewTextBoxColumn"
        Me.LicAmt8DataGridViewTextBoxColumn.ReadOnly = True
        Me.LicAmt8DataGridViewTextBoxColumn.Width = 81
        '
        'LicAmt9DataGridViewTextBoxColumn
        '
        Me.LicAmt9DataGridViewTextBoxColumn.DataPropertyName = "LicNo10"
        Me.LicAmt9DataGridViewTextBoxColumn.HeaderText = "Lic 10"
        Me.LicAmt9DataGridViewTextBoxColumn.Name = "LicAmt9DataGridViewTextBoxColumn"
        Me.LicAmt9DataGridViewTextBoxColumn.ReadOnly = True
        Me.LicAmt9DataGridViewTextBoxColumn.Width = 63
        '
        'LicAmt10DataGridViewTextBoxColumn
        '
        Me.LicAmt10DataGridViewTextBoxColumn.DataPropertyName = "LicAmt10"
        Me.LicAmt10DataGridViewTextBoxColumn.HeaderText = "Premium"
        Me.LicAmt10DataGridViewTextBoxColumn.Name = "LicAmt10DataGridViewTextBoxColumn"
        Me.LicAmt10DataGridViewTextBoxColumn.ReadOnly = True
        Me.LicAmt10DataGridViewTextBoxColumn.Width = 81
        '
        'LicTotalDataGridViewTextBoxColumn
        '
        Me.LicTotalDataGridViewTextBoxColumn.DataPropertyName = "LicTotal"
        Me.LicTotalDataGridViewTextBoxColumn.HeaderText = "TOTAL"
        Me.LicTotalDataGridViewTextBoxColumn.Name = "LicTotalDataGridViewTextBoxColumn"
        Me.LicTotalDataGridViewTextBoxColumn.ReadOnly = True
        Me.LicTotalDataGridViewTextBoxColumn.Width = 72
        '
        'DeductionsBindingSource
        '
        Me.DeductionsBindingSource.DataMember = "Deductions"
        Me.DeductionsBindingSource.DataSource = Me.StaffDetailsDataSet13
        '
        'StaffDetailsDataSet13
        '
        Me.StaffDetailsDataSet13.DataSetName = "StaffDetailsDataSet13"
        Me.StaffDetailsDataSet13.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DeductionsTableAdapter
        '
        Me.DeductionsTableAdapter.ClearBeforeFill = True
        '
        'Button1
        '
        Me.Button1.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(555, 614)
        Me.Button1.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(95, 35)
        Me.Button1.TabIndex = 5
        Me.Button1.Text = "CLOSE"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'lblofficeName
        '
        Me.lblofficeName.AutoSize = True
        Me.lblofficeName.Font = New System.Drawing.Font("Times New Roman", 24.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblofficeName.ForeColor = System.Drawing.Color.Blue
        Me.lblofficeName.Location = New System.Drawing.Point(402, 9)
        Me.lblofficeName.Name = "lblofficeName"
        Me.lblofficeName.Size = New System.Drawing.Size(384, 36)
        Me.lblofficeName.TabIndex = 183
        Me.lblofficeName.Text = "www.zendatix.blogspot.com"
        '
        'frmViewLic
        '
        Me.AcceptButton = Me.Button1
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Button1
        Me.ClientSize = New System.Drawing.Size(1204, 661)
        Me.Controls.Add(Me.lblofficeName)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.Label1)
        Me.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MaximizeBox = False
        Me.Name = "frmViewLic"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmViewLic"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DeductionsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StaffDetailsDataSet13, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents StaffDetailsDataSet13 As WindowsApplication1.StaffDetailsDataSet13
    Friend WithEvents DeductionsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DeductionsTableAdapter As WindowsApplication1.StaffDetailsDataSet13TableAdapters.DeductionsTableAdapter
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents IdDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DesignationDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LicNo1DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LicNo2DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LicNo3DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LicNo4DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LicNo5DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LicNo6DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LicNo7DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LicNo8DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LicNo9DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LicNo10DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LicAmt1DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LicAmt2DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LicAmt3DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LicAmt4DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LicAmt5DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LicAmt6DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LicAmt7DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LicAmt8DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LicAmt9DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LicAmt10DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LicTotalDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents lblofficeName As System.Windows.Forms.Label
End Class
