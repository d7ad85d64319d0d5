<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmViewFamily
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmViewFamily))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.IdDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DesignationDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Family1DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Family2DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Family3DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Family4DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Family5DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ChildName1DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ChildName2DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ChildName3DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ChildName4DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ChildName5DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FamilyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.StaffDetailsDataSet6 = New WindowsApplication1.StaffDetailsDataSet6()
        Me.FamilyTableAdapter = New WindowsApplication1.StaffDetailsDataSet6TableAdapters.FamilyTableAdapter()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.lblofficeName = New System.Windows.Forms.Label()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FamilyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StaffDetailsDataSet6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Times New Roman", 21.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Maroon
        Me.Label1.Location = New System.Drawing.Point(3, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(403, 32)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Family Details Of The Staff Of:"
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.DataGridView1.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.DataGridView1.BackgroundColor = System.Drawing.SystemColors.Control
        Me.DataGridView1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IdDataGridViewTextBoxColumn, Me.NameDataGridViewTextBoxColumn, Me.DesignationDataGridViewTextBoxColumn, Me.Family1DataGridViewTextBoxColumn, Me.Family2DataGridViewTextBoxColumn, Me.Family3DataGridViewTextBoxColumn, Me.Family4DataGridViewTextBoxColumn, Me.Family5DataGridViewTextBoxColumn, Me.ChildName1DataGridViewTextBoxColumn, Me.ChildName2DataGridViewTextBoxColumn, Me.ChildName3DataGridViewTextBoxColumn, Me.ChildName4DataGridViewTextBoxColumn, Me.ChildName5DataGridViewTextBoxColumn})
        Me.DataGridView1.DataSource = Me.FamilyBindingSource
        Me.DataGridView1.GridColor = System.Drawing.SystemColors.ButtonShadow
        Me.DataGridView1.Location = New System.Drawing.Point(11, 75)
        Me.DataGridView1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.Size = New System.Drawing.Size(1191, 527)
        Me.DataGridView1.TabIndex = 2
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
        'Family1DataGridViewTextBoxColumn
        '
        Me.Family1DataGridViewTextBoxColumn.DataPropertyName = "Family1"
        Me.Family1DataGridViewTextBoxColumn.HeaderText = "Name of Father"
        Me.Family1DataGridViewTextBoxColumn.Name = "Family1DataGridViewTextBoxColumn"
        Me.Family1DataGridViewTextBoxColumn.ReadOnly = True
        Me.Family1DataGridViewTextBoxColumn.Width = 105
        '
        'Family2DataGridViewTextBoxColumn
        '
        Me.Family2DataGridViewTextBoxColumn.DataPropertyName = "Family2"
        Me.Family2DataGridViewTextBoxColumn.HeaderText = "Name of Mother"
        Me.Family2DataGridViewTextBoxColumn.Name = "Family2DataGridViewTextBoxColumn"
        Me.Family2DataGridViewTextBoxColumn.ReadOnly = True
        Me.Family2DataGridViewTextBoxColumn.Width = 108
        '
        'Family3DataGridViewTextBoxColumn
        '
        Me.Family3DataGridViewTextBoxColumn.DataPropertyName = "Family3"
        Me.Family3DataGridViewTextBoxColumn.HeaderText = "Name of Spouse"
        Me.Family3DataGridViewTextBoxColumn.Name = "Family3DataGridViewTextBoxColumn"
        Me.Family3DataGridViewTextBoxColumn.ReadOnly = True
        Me.Family3DataGridViewTextBoxColumn.Width = 107
        '
        'Family4DataGridViewTextBoxColumn
        '
        Me.Family4DataGridViewTextBoxColumn.DataPropertyName = "Family4"
        Me.Family4DataGridViewTextBoxColumn.HeaderText = "Occupation of Spouse"
        Me.Family4DataGridViewTextBoxColumn.Name = "Family4DataGridViewTextBoxColumn"
        Me.Family4DataGridViewTextBoxColumn.ReadOnly = True
        Me.Family4DataGridViewTextBoxColumn.Width = 99
        '
        'Family5DataGridViewTextBoxColumn
        '
        Me.Family5DataGridViewTextBoxColumn.DataPropertyName = "Family5"
        Me.Family5DataGridViewTextBoxColumn.HeaderText = "Office"
        Me.Family5DataGridViewTextBoxColumn.Name = "Family5DataGridViewTextBoxColumn"
        Me.Family5DataGridViewTextBoxColumn.ReadOnly = True
        Me.Family5DataGridViewTextBoxColumn.Width = 65
        '
        'ChildName1DataGridViewTextBoxColumn
        '
        Me.ChildName1DataGridViewTextBoxColumn.DataPropertyName = "ChildName1"
        Me.ChildName1DataGridViewTextBoxColumn.HeaderText = "Child Name 1"
        Me.ChildName1DataGridViewTextBoxColumn.Name = "ChildName1DataGridViewTextBoxColumn"
        Me.ChildName1DataGridViewTextBoxColumn.ReadOnly = True
        Me.ChildName1DataGridViewTextBoxColumn.Width = 88
        '
        'ChildName2DataGridViewTextBoxColumn
        '
        Me.ChildName2DataGridViewTextBoxColumn.DataPropertyName = "ChildName2"
        Me.ChildName2DataGridViewTextBoxColumn.HeaderText = "Child Name 2"
        Me.ChildName2DataGridViewTextBoxColumn.Name = "ChildName2DataGridViewTextBoxColumn"
        Me.ChildName2DataGridViewTextBoxColumn.ReadOnly = True
        Me.ChildName2DataGridViewTextBoxColumn.Width = 88
        '
        'ChildName3DataGridViewTextBoxColumn
        '
        Me.ChildName3DataGridViewTextBoxColumn.DataPropertyName = "ChildName3"
        Me.ChildName3DataGridViewTextBoxColumn.HeaderText = "Child Name 3"
        Me.ChildName3DataGridViewTextBoxColumn.Name = "ChildName3DataGridViewTextBoxColumn"
        Me.ChildName3DataGridViewTextBoxColumn.ReadOnly = True
        Me.ChildName3DataGridViewTextBoxColumn.Width = 88
        '
        'ChildName4DataGridViewTextBoxColumn
        '
        Me.ChildName4DataGridViewTextBoxColumn.DataPropertyName = "ChildName4"
        Me.ChildName4DataGridViewTextBoxColumn.HeaderText = "Child Name 4"
        Me.ChildName4DataGridViewTextBoxColumn.Name = "ChildName4DataGridViewTextBoxColumn"
        Me.ChildName4DataGridViewTextBoxColumn.ReadOnly = True
        Me.ChildName4DataGridViewTextBoxColumn.Width = 88
        '
        'ChildName5DataGridViewTextBoxColumn
        '
        Me.ChildName5DataGridViewTextBoxColumn.DataPropertyName = "ChildName5"
        Me.ChildName5DataGridViewTextBoxColumn.HeaderText = "Child Name 5"
        Me.ChildName5DataGridViewTextBoxColumn.Name = "ChildName5DataGridViewTextBoxColumn"
        Me.ChildName5DataGridViewTextBoxColumn.ReadOnly = True
        Me.ChildName5DataGridViewTextBoxColumn.Width = 88
        '
        'FamilyBindingSource
        '
        Me.FamilyBindingSource.DataMember = "Family"
        Me.FamilyBindingSource.DataSource = Me.StaffDetailsDataSet6
        '
        'StaffDetailsDataSet6
        '
        Me.StaffDetailsDataSet6.DataSetName = "StaffDetailsDataSet6"
        Me.StaffDetailsDataSet6.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'FamilyTableAdapter
        '
        Me.FamilyTableAdapter.ClearBeforeFill = True
        '
        'Button1
        '
        Me.Button1.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(549, 610)
        Me.Button1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(107, 38)
        Me.Button1.TabIndex = 3
        Me.Button1.Text = "CLOSE"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'lblofficeName
        '
        Me.lblofficeName.AutoSize = True
        Me.lblofficeName.Font = New System.Drawing.Font("Times New Roman", 21.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblofficeName.ForeColor = System.Drawing.Color.Blue
        Me.lblofficeName.Location = New System.Drawing.Point(398, 24)
        Me.lblofficeName.Name = "lblofficeName"
        Me.lblofficeName.Size = New System.Drawing.Size(344, 32)
        Me.lblofficeName.TabIndex = 183
        Me.lblofficeName.Text = "www.staffoffice.example"
        '
        'frmViewFamily
        '
        Me.AcceptButton = Me.Button1
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Button1
        Me.ClientSize = New System.Drawing.Size(1214, 672)
        Me.Controls.Add(Me.lblofficeName)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.Label1)
        Me.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MaximizeBox = False
        Me.Name = "frmViewFamily"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Family Details"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FamilyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StaffDetailsDataSet6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents StaffDetailsDataSet6 As WindowsApplication1.StaffDetailsDataSet6
    Friend WithEvents FamilyBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents FamilyTableAdapter As WindowsApplication1.StaffDetailsDataSet6TableAdapters.FamilyTableAdapter
    Friend WithEvents IdDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DesignationDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Family1DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Family2DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Family3DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Family4DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Family5DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ChildName1DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ChildName2DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ChildName3DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ChildName4DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ChildName5DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents lblofficeName As System.Windows.Forms.Label
End Class
