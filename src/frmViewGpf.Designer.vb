<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmViewGpf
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmViewGpf))
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.IdDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DesignationDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GpfNoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FbsNoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.HbaNoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GpfAmtDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FbsAmtDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.HbaAmtDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GisNoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GisAmtDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DeductionsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.StaffDetailsDataSet10 = New WindowsApplication1.StaffDetailsDataSet10()
        Me.DeductionsTableAdapter = New WindowsApplication1.StaffDetailsDataSet10TableAdapters.DeductionsTableAdapter()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lblofficeName = New System.Windows.Forms.Label()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DeductionsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StaffDetailsDataSet10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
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
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IdDataGridViewTextBoxColumn, Me.NameDataGridViewTextBoxColumn, Me.DesignationDataGridViewTextBoxColumn, Me.GpfNoDataGridViewTextBoxColumn, Me.FbsNoDataGridViewTextBoxColumn, Me.HbaNoDataGridViewTextBoxColumn, Me.GpfAmtDataGridViewTextBoxColumn, Me.FbsAmtDataGridViewTextBoxColumn, Me.HbaAmtDataGridViewTextBoxColumn, Me.GisNoDataGridViewTextBoxColumn, Me.GisAmtDataGridViewTextBoxColumn})
        Me.DataGridView1.DataSource = Me.DeductionsBindingSource
        Me.DataGridView1.Location = New System.Drawing.Point(10, 75)
        Me.DataGridView1.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.Size = New System.Drawing.Size(1184, 522)
        Me.DataGridView1.TabIndex = 0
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
        'GpfNoDataGridViewTextBoxColumn
        '
        Me.GpfNoDataGridViewTextBoxColumn.DataPropertyName = "GpfNo"
        Me.GpfNoDataGridViewTextBoxColumn.HeaderText = "Gpf A/c No."
        Me.GpfNoDataGridViewTextBoxColumn.Name = "GpfNoDataGridViewTextBoxColumn"
        Me.GpfNoDataGridViewTextBoxColumn.ReadOnly = True
        Me.GpfNoDataGridViewTextBoxColumn.Width = 90
        '
        'FbsNoDataGridViewTextBoxColumn
        '
        Me.FbsNoDataGridViewTextBoxColumn.DataPropertyName = "GpfAmt"
        Me.FbsNoDataGridViewTextBoxColumn.HeaderText = "Gpf Subs."
        Me.FbsNoDataGridViewTextBoxColumn.Name = "FbsNoDataGridViewTextBoxColumn"
        Me.FbsNoDataGridViewTextBoxColumn.ReadOnly = True
        Me.FbsNoDataGridViewTextBoxColumn.Width = 83
        '
        'HbaNoDataGridViewTextBoxColumn
        '
        Me.HbaNoDataGridViewTextBoxColumn.DataPropertyName = "GisNo"
        Me.HbaNoDataGridViewTextBoxColumn.HeaderText = "GIC A/c No."
        Me.HbaNoDataGridViewTextBoxColumn.Name = "HbaNoDataGridViewTextBoxColumn"
        Me.HbaNoDataGridViewTextBoxColumn.ReadOnly = True
        Me.HbaNoDataGridViewTextBoxColumn.Width = 93
        '
        'GpfAmtDataGridViewTextBoxColumn
        '
        Me.GpfAmtDataGridViewTextBoxColumn.DataPropertyName = "GisAmt"
        Me.GpfAmtDataGridViewTextBoxColumn.HeaderText = "GIC Subs."
        Me.GpfAmtDataGridViewTextBoxColumn.Name = "GpfAmtDataGridViewTextBoxColumn"
        Me.GpfAmtDataGridViewTextBoxColumn.ReadOnly = True
        Me.GpfAmtDataGridViewTextBoxColumn.Width = 86
        '
        'FbsAmtDataGridViewTextBoxColumn
        '
        Me.FbsAmtDataGridViewTextBoxColumn.DataPropertyName = "FbsNo"
        Me.FbsAmtDataGridViewTextBoxColumn.HeaderText = "Fbs A/c No."
        Me.FbsAmtDataGridViewTextBoxColumn.Name = "FbsAmtDataGridViewTextBoxColumn"
        Me.FbsAmtDataGridViewTextBoxColumn.ReadOnly = True
        Me.FbsAmtDataGridViewTextBoxColumn.Width = 89
        '
        'HbaAmtDataGridViewTextBoxColumn
        '
        Me.HbaAmtDataGridViewTextBoxColumn.DataPropertyName = "FbsAmt"
        Me.HbaAmtDataGridViewTextBoxColumn.HeaderText = "FBS Premium"
        Me.HbaAmtDataGridViewTextBoxColumn.Name = "HbaAmtDataGridViewTextBoxColumn"
        Me.HbaAmtDataGridViewTextBoxColumn.ReadOnly = True
        Me.HbaAmtDataGridViewTextBoxColumn.Width = 107
        '
        'GisNoDataGridViewTextBoxColumn
        '
        Me.GisNoDataGridViewTextBoxColumn.DataPropertyName = "HbaNo"
        Me.GisNoDataGridViewTextBoxColumn.HeaderText = "HBA A/c No."
        Me.GisNoDataGridViewTextBoxColumn.Name = "GisNoDataGridViewTextBoxColumn"
        Me.GisNoDataGridViewTextBoxColumn.ReadOnly = True
        Me.GisNoDataGridViewTextBoxColumn.Width = 95
        '
        'GisAmtDataGridViewTextBoxColumn
        '
        Me.GisAmtDataGridViewTextBoxColumn.DataPropertyName = "HbaAmt"
        Me.GisAmtDataGridViewTextBoxColumn.HeaderText = "HBA Premium"
        Me.GisAmtDataGridViewTextBoxColumn.Name = "GisAmtDataGridViewTextBoxColumn"
        Me.GisAmtDataGridViewTextBoxColumn.ReadOnly = True
        Me.GisAmtDataGridViewTextBoxColumn.Width = 108
        '
        'DeductionsBindingSource
        '
        Me.DeductionsBindingSource.DataMember = "Deductions"
        Me.DeductionsBindingSource.DataSource = Me.StaffDetailsDataSet10
        '
        'StaffDetailsDataSet10
        '
        Me.StaffDetailsDataSet10.DataSetName = "StaffDetailsDataSet10"
        Me.StaffDetailsDataSet10.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DeductionsTableAdapter
        '
        Me.DeductionsTableAdapter.ClearBeforeFill = True
        '
        'Button1
        '
        Me.Button1.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(557, 615)
        Me.Button1.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(91, 34)
        Me.Button1.TabIndex = 1
        Me.Button1.Text = "CLOSE"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Times New Roman", 20.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Maroon
        Me.Label1.Location = New System.Drawing.Point(3, 27)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(514, 31)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Gpf, Gis, Fbs, Hba Details of The Staff Of:"
        '
        'lblofficeName
        '
        Me.lblofficeName.AutoSize = True
        Me.lblofficeName.Font = New System.Drawing.Font("Times New Roman", 20.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblofficeName.ForeColor = System.Drawing.Color.Blue
        Me.lblofficeName.Location = New System.Drawing.Point(510, 27)
        Me.lblofficeName.Name = "lblofficeName"
        Me.lblofficeName.Size = New System.Drawing.Size(328, 31)
        Me.lblofficeName.TabIndex = 183
        Me.lblofficeName.Text = "www.office-records.example"
        '
        'frmViewGpf
        '
        Me.AcceptButton = Me.Button1
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Button1
        Me.ClientSize = New System.Drawing.Size(1204, 661)
        Me.Controls.Add(Me.lblofficeName)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.DataGridView1)
        Me.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MaximizeBox = False
        Me.Name = "frmViewGpf"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Gpf, Gis, Fbs, Hba Details"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DeductionsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StaffDetailsDataSet10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents StaffDetailsDataSet10 As WindowsApplication1.StaffDetailsDataSet10
    Friend WithEvents DeductionsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DeductionsTableAdapter As WindowsApplication1.StaffDetailsDataSet10TableAdapters.DeductionsTableAdapter
    Friend WithEvents IdDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DesignationDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GpfNoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FbsNoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HbaNoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GpfAmtDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FbsAmtDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HbaAmtDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GisNoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GisAmtDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblofficeName As System.Windows.Forms.Label
End Class
