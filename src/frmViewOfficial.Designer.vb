<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmViewOfficial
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmViewOfficial))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.IdDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DesignationDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Official1DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Official2DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Official3DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Official4DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Official5DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Official6DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Official7DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Official8DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Official9DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Official10DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Official11DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Official12DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Official13DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OfficialBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.StaffDetailsDataSet7 = New WindowsApplication1.StaffDetailsDataSet7()
        Me.OfficialTableAdapter = New WindowsApplication1.StaffDetailsDataSet7TableAdapters.OfficialTableAdapter()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.lblofficeName = New System.Windows.Forms.Label()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OfficialBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StaffDetailsDataSet7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Times New Roman", 22.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Maroon
        Me.Label1.Location = New System.Drawing.Point(3, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(421, 35)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Official Details Of The Staff Of:"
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
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IdDataGridViewTextBoxColumn, Me.NameDataGridViewTextBoxColumn, Me.DesignationDataGridViewTextBoxColumn, Me.Official1DataGridViewTextBoxColumn, Me.Official2DataGridViewTextBoxColumn, Me.Official3DataGridViewTextBoxColumn, Me.Official4DataGridViewTextBoxColumn, Me.Official5DataGridViewTextBoxColumn, Me.Official6DataGridViewTextBoxColumn, Me.Official7DataGridViewTextBoxColumn, Me.Official8DataGridViewTextBoxColumn, Me.Official9DataGridViewTextBoxColumn, Me.Official10DataGridViewTextBoxColumn, Me.Official11DataGridViewTextBoxColumn, Me.Official12DataGridViewTextBoxColumn, Me.Official13DataGridViewTextBoxColumn})
        Me.DataGridView1.DataSource = Me.OfficialBindingSource
        Me.DataGridView1.Location = New System.Drawing.Point(10, 75)
        Me.DataGridView1.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.Size = New System.Drawing.Size(1184, 532)
        Me.DataGridView1.TabIndex = 3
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
        'Official1DataGridViewTextBoxColumn
        '
        Me.Official1DataGridViewTextBoxColumn.DataPropertyName = "Official1"
        Me.Official1DataGridViewTextBoxColumn.HeaderText = "Date of Birth"
        Me.Official1DataGridViewTextBoxColumn.Name = "Official1DataGridViewTextBoxColumn"
        Me.Official1DataGridViewTextBoxColumn.ReadOnly = True
        Me.Official1DataGridViewTextBoxColumn.Width = 93
        '
        'Official2DataGridViewTextBoxColumn
        '
        Me.Official2DataGridViewTextBoxColumn.DataPropertyName = "Official2"
        Me.Official2DataGridViewTextBoxColumn.HeaderText = "Date of Entry"
        Me.Official2DataGridViewTextBoxColumn.Name = "Official2DataGridViewTextBoxColumn"
        Me.Official2DataGridViewTextBoxColumn.ReadOnly = True
        Me.Official2DataGridViewTextBoxColumn.Width = 94
        '
        'Official3DataGridViewTextBoxColumn
        '
        Me.Official3DataGridViewTextBoxColumn.DataPropertyName = "Official3"
        Me.Official3DataGridViewTextBoxColumn.HeaderText = "Continuous Service"
        Me.Official3DataGridViewTextBoxColumn.Name = "Official3DataGridViewTextBoxColumn"
        Me.Official3DataGridViewTextBoxColumn.ReadOnly = True
        Me.Official3DataGridViewTextBoxColumn.Width = 124
        '
        'Official4DataGridViewTextBoxColumn
        '
        Me.Official4DataGridViewTextBoxColumn.DataPropertyName = "Official4"
        Me.Official4DataGridViewTextBoxColumn.HeaderText = "Present Dept."
        Me.Official4DataGridViewTextBoxColumn.Name = "Official4DataGridViewTextBoxColumn"
        Me.Official4DataGridViewTextBoxColumn.ReadOnly = True
        Me.Official4DataGridViewTextBoxColumn.Width = 95
        '
        'Official5DataGridViewTextBoxColumn
        '
        Me.Official5DataGridViewTextBoxColumn.DataPropertyName = "Official5"
        Me.Official5DataGridViewTextBoxColumn.HeaderText = "Present Post"
        Me.Official5DataGridViewTextBoxColumn.Name = "Official5DataGridViewTextBoxColumn"
        Me.Official5DataGridViewTextBoxColumn.ReadOnly = True
        Me.Official5DataGridViewTextBoxColumn.Width = 89
        '
        'Official6DataGridViewTextBoxColumn
        '
        Me.Official6DataGridViewTextBoxColumn.DataPropertyName = "Official6"
        Me.Official6DataGridViewTextBoxColumn.HeaderText = "Present Office"
        Me.Official6DataGridViewTextBoxColumn.Name = "Official6DataGridViewTextBoxColumn"
        Me.Official6DataGridViewTextBoxColumn.ReadOnly = True
        Me.Official6DataGridViewTextBoxColumn.Width = 99
        '
        'Official7DataGridViewTextBoxColumn
        '
        Me.Official7DataGridViewTextBoxColumn.DataPropertyName = "Official7"
        Me.Official7DataGridViewTextBoxColumn.HeaderText = "Scale of Pay"
        Me.Official7DataGridViewTextBoxColumn.Name = "Official7DataGridViewTextBoxColumn"
        Me.Official7DataGridViewTextBoxColumn.ReadOnly = True
        Me.Official7DataGridViewTextBoxColumn.Width = 71
        '
        'Official8DataGridViewTextBoxColumn
        '
        Me.Official8DataGridViewTextBoxColumn.DataPropertyName = "Official8"
        Me.Official8DataGridViewTextBoxColumn.HeaderText = "Basic Pay"
        Me.Official8DataGridViewTextBoxColumn.Name = "Official8DataGridViewTextBoxColumn"
        Me.Official8DataGridViewTextBoxColumn.ReadOnly = True
        Me.Official8DataGridViewTextBoxColumn.Width = 76
        '
        'Official9DataGridViewTextBoxColumn
        '
        Me.Official9DataGridViewTextBoxColumn.DataPropertyName = "Official9"
        Me.Official9DataGridViewTextBoxColumn.HeaderText = "Date of Increment"
        Me.Official9DataGridViewTextBoxColumn.Name = "Official9DataGridViewTextBoxColumn"
        Me.Official9DataGridViewTextBoxColumn.ReadOnly = True
        Me.Official9DataGridViewTextBoxColumn.Width = 116
        '
        'Official10DataGridViewTextBoxColumn
        '
        Me.Official10DataGridViewTextBoxColumn.DataPropertyName = "Official10"
        Me.Official10DataGridViewTextBoxColumn.HeaderText = "Date of Retirement"
        Me.Official10DataGridViewTextBoxColumn.Name = "Official10DataGridViewTextBoxColumn"
        Me.Official10DataGridViewTextBoxColumn.ReadOnly = True
        Me.Official10DataGridViewTextBoxColumn.Width = 122
        '
        'Official11DataGridViewTextBoxColumn
        '
        Me.Official11DataGridViewTextBoxColumn.DataPropertyName = "Official11"
        Me.Official11DataGridViewTextBoxColumn.HeaderText = "SDO Code"
        Me.Official11DataGridViewTextBoxColumn.Name = "Official11DataGridViewTextBoxColumn"
        Me.Official11DataGridViewTextBoxColumn.ReadOnly = True
        Me.Official11DataGridViewTextBoxColumn.Width = 82
        '
        'Official12DataGridViewTextBoxColumn
        '
        Me.Official12DataGridViewTextBoxColumn.DataPropertyName = "Official12"
        Me.Official12DataGridViewTextBoxColumn.HeaderText = "DDO Code"
        Me.Official12DataGridViewTextBoxColumn.Name = "Official12DataGridViewTextBoxColumn"
        Me.Official12DataGridViewTextBoxColumn.ReadOnly = True
        Me.Official12DataGridViewTextBoxColumn.Width = 83
        '
        'Official13DataGridViewTextBoxColumn
        '
        Me.Official13DataGridViewTextBoxColumn.DataPropertyName = "Official13"
        Me.Official13DataGridViewTextBoxColumn.HeaderText = "GE No."
        Me.Official13DataGridViewTextBoxColumn.Name = "Official13DataGridViewTextBoxColumn"
        Me.Official13DataGridViewTextBoxColumn.ReadOnly = True
        Me.Official13DataGridViewTextBoxColumn.Width = 64
        '
        'OfficialBindingSource
        '
        Me.OfficialBindingSource.DataMember = "Official"
        Me.OfficialBindingSource.DataSource = Me.StaffDetailsDataSet7
        '
        'StaffDetailsDataSet7
        '
        Me.StaffDetailsDataSet7.DataSetName = "StaffDetailsDataSet7"
        Me.StaffDetailsDataSet7.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'OfficialTableAdapter
        '
        Me.OfficialTableAdapter.ClearBeforeFill = True
        '
        'Button1
        '
        Me.Button1.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(552, 613)
        Me.Button1.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(100, 36)
        Me.Button1.TabIndex = 4
        Me.Button1.Text = "CLOSE"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'lblofficeName
        '
        Me.lblofficeName.AutoSize = True
        Me.lblofficeName.Font = New System.Drawing.Font("Times New Roman", 22.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblofficeName.ForeColor = System.Drawing.Color.Blue
        Me.lblofficeName.Location = New System.Drawing.Point(418, 9)
        Me.lblofficeName.Name = "lblofficeName"
        Me.lblofficeName.Size = New System.Drawing.Size(358, 35)
        Me.lblofficeName.TabIndex = 183
        Me.lblofficeName.Text = "www.zendatix.blogspot.com"
        '
        'frmViewOfficial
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
        Me.Name = "frmViewOfficial"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Official Details"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OfficialBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StaffDetailsDataSet7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents StaffDetailsDataSet7 As WindowsApplication1.StaffDetailsDataSet7
    Friend WithEvents OfficialBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents OfficialTableAdapter As WindowsApplication1.StaffDetailsDataSet7TableAdapters.OfficialTableAdapter
    Friend WithEvents IdDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DesignationDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Official1DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Official2DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Official3DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Official4DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Official5DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Official6DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Official7DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Official8DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Official9DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Official10DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Official11DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Official12DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Official13DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents lblofficeName As System.Windows.Forms.Label
End Class
