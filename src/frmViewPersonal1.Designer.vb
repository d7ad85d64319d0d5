<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmViewPersonal1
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmViewPersonal1))
        Me.Label1 = New System.Windows.Forms.Label
        Me.dgvViewPersonal = New System.Windows.Forms.DataGridView
        Me.IdDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.NameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DesignationDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Personal1DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Personal2DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Personal3DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Personal4DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Personal5DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Personal6DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Personal7DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Personal8DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Personal9DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Personal10DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Personal11DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Personal12DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Personal13DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PersonalBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.StaffDetailsDataSet4 = New WindowsApplication1.StaffDetailsDataSet4
        Me.PersonalTableAdapter = New WindowsApplication1.StaffDetailsDataSet4TableAdapters.PersonalTableAdapter
        Me.Button1 = New System.Windows.Forms.Button
        Me.Label2 = New System.Windows.Forms.Label
        Me.lblofficeName = New System.Windows.Forms.Label
        CType(Me.dgvViewPersonal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PersonalBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StaffDetailsDataSet4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Times New Roman", 21.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Maroon
        Me.Label1.Location = New System.Drawing.Point(12, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(423, 32)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Personal Details Of The Staff Of:"
        '
        'dgvViewPersonal
        '
        Me.dgvViewPersonal.AllowUserToAddRows = False
        Me.dgvViewPersonal.AllowUserToDeleteRows = False
        Me.dgvViewPersonal.AllowUserToOrderColumns = True
        Me.dgvViewPersonal.AllowUserToResizeColumns = False
        Me.dgvViewPersonal.AllowUserToResizeRows = False
        Me.dgvViewPersonal.AutoGenerateColumns = False
        Me.dgvViewPersonal.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.dgvViewPersonal.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.dgvViewPersonal.BackgroundColor = System.Drawing.SystemColors.Control
        Me.dgvViewPersonal.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.dgvViewPersonal.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvViewPersonal.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IdDataGridViewTextBoxColumn, Me.NameDataGridViewTextBoxColumn, Me.DesignationDataGridViewTextBoxColumn, Me.Personal1DataGridViewTextBoxColumn, Me.Personal2DataGridViewTextBoxColumn, Me.Personal3DataGridViewTextBoxColumn, Me.Personal4DataGridViewTextBoxColumn, Me.Personal5DataGridViewTextBoxColumn, Me.Personal6DataGridViewTextBoxColumn, Me.Personal7DataGridViewTextBoxColumn, Me.Personal8DataGridViewTextBoxColumn, Me.Personal9DataGridViewTextBoxColumn, Me.Personal10DataGridViewTextBoxColumn, Me.Personal11DataGridViewTextBoxColumn, Me.Personal12DataGridViewTextBoxColumn, Me.Personal13DataGridViewTextBoxColumn})
        Me.dgvViewPersonal.DataSource = Me.PersonalBindingSource
        Me.dgvViewPersonal.Location = New System.Drawing.Point(9, 75)
        Me.dgvViewPersonal.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.dgvViewPersonal.Name = "dgvViewPersonal"
        Me.dgvViewPersonal.Size = New System.Drawing.Size(1183, 528)
        Me.dgvViewPersonal.TabIndex = 1
        '
        'IdDataGridViewTextBoxColumn
        '
        Me.IdDataGridViewTextBoxColumn.DataPropertyName = "Id"
        Me.IdDataGridViewTextBoxColumn.HeaderText = "Id"
        Me.IdDataGridViewTextBoxColumn.Name = "IdDataGridViewTextBoxColumn"
        Me.IdDataGridViewTextBoxColumn.Width = 42
        '
        'NameDataGridViewTextBoxColumn
        '
        Me.NameDataGridViewTextBoxColumn.DataPropertyName = "Name"
        Me.NameDataGridViewTextBoxColumn.HeaderText = "Name"
        Me.NameDataGridViewTextBoxColumn.Name = "NameDataGridViewTextBoxColumn"
        Me.NameDataGridViewTextBoxColumn.Width = 63
        '
        'DesignationDataGridViewTextBoxColumn
        '
        Me.DesignationDataGridViewTextBoxColumn.DataPropertyName = "Designation"
        Me.DesignationDataGridViewTextBoxColumn.HeaderText = "Designation"
        Me.DesignationDataGridViewTextBoxColumn.Name = "DesignationDataGridViewTextBoxColumn"
        Me.DesignationDataGridViewTextBoxColumn.Width = 96
        '
        'Personal1DataGridViewTextBoxColumn
        '
        Me.Personal1DataGridViewTextBoxColumn.DataPropertyName = "Personal1"
        Me.Personal1DataGridViewTextBoxColumn.HeaderText = "Sex"
        Me.Personal1DataGridViewTextBoxColumn.Name = "Personal1DataGridViewTextBoxColumn"
        Me.Personal1DataGridViewTextBoxColumn.Width = 52
        '
        'Personal2DataGridViewTextBoxColumn
        '
        Me.Personal2DataGridViewTextBoxColumn.DataPropertyName = "Personal2"
        Me.Personal2DataGridViewTextBoxColumn.HeaderText = "House Name"
        Me.Personal2DataGridViewTextBoxColumn.Name = "Personal2DataGridViewTextBoxColumn"
        Me.Personal2DataGridViewTextBoxColumn.Width = 99
        '
        'Personal3DataGridViewTextBoxColumn
        '
        Me.Personal3DataGridViewTextBoxColumn.DataPropertyName = "Personal3"
        Me.Personal3DataGridViewTextBoxColumn.HeaderText = "Ward Name"
        Me.Personal3DataGridViewTextBoxColumn.Name = "Personal3DataGridViewTextBoxColumn"
        Me.Personal3DataGridViewTextBoxColumn.Width = 93
        '
        'Personal4DataGridViewTextBoxColumn
        '
        Me.Personal4DataGridViewTextBoxColumn.DataPropertyName = "Personal4"
        Me.Personal4DataGridViewTextBoxColumn.HeaderText = "Place"
        Me.Personal4DataGridViewTextBoxColumn.Name = "Personal4DataGridViewTextBoxColumn"
        Me.Personal4DataGridViewTextBoxColumn.Width = 60
        '
        'Personal5DataGridViewTextBoxColumn
        '
        Me.Personal5DataGridViewTextBoxColumn.DataPropertyName = "Personal5"
        Me.Personal5DataGridViewTextBoxColumn.HeaderText = "Panchayath"
        Me.Personal5DataGridViewTextBoxColumn.Name = "Personal5DataGridViewTextBoxColumn"
        Me.Personal5DataGridViewTextBoxColumn.Width = 93
        '
        'Personal6DataGridViewTextBoxColumn
        '
        Me.Personal6DataGridViewTextBoxColumn.DataPropertyName = "Personal6"
        Me.Personal6DataGridViewTextBoxColumn.HeaderText = "Post Office"
        Me.Personal6DataGridViewTextBoxColumn.Name = "Personal6DataGridViewTextBoxColumn"
        Me.Personal6DataGridViewTextBoxColumn.Width = 90
        '
        'Personal7DataGridViewTextBoxColumn
        '
        Me.Personal7DataGridViewTextBoxColumn.DataPropertyName = "Personal7"
        Me.Personal7DataGridViewTextBoxColumn.HeaderText = "Pincode"
        Me.Personal7DataGridViewTextBoxColumn.Name = "Personal7DataGridViewTextBoxColumn"
        Me.Personal7DataGridViewTextBoxColumn.Width = 73
        '
        'Personal8DataGridViewTextBoxColumn
        '
        Me.Personal8DataGridViewTextBoxColumn.DataPropertyName = "Personal8"
        Me.Personal8DataGridViewTextBoxColumn.HeaderText = "Taluk"
        Me.Personal8DataGridViewTextBoxColumn.Name = "Personal8DataGridViewTextBoxColumn"
        Me.Personal8DataGridViewTextBoxColumn.Width = 63
        '
        'Personal9DataGridViewTextBoxColumn
        '
        Me.Personal9DataGridViewTextBoxColumn.DataPropertyName = "Personal9"
        Me.Personal9DataGridViewTextBoxColumn.HeaderText = "District"
        Me.Personal9DataGridViewTextBoxColumn.Name = "Personal9DataGridViewTextBoxColumn"
        Me.Personal9DataGridViewTextBoxColumn.Width = 72
        '
        'Personal10DataGridViewTextBoxColumn
        '
        Me.Personal10DataGridViewTextBoxColumn.DataPropertyName = "Personal10"
        Me.Personal10DataGridViewTextBoxColumn.HeaderText = "Phone No."
        Me.Personal10DataGridViewTextBoxColumn.Name = "Personal10DataGridViewTextBoxColumn"
        Me.Personal10DataGridViewTextBoxColumn.Width = 86
        '
        'Personal11DataGridViewTextBoxColumn
        '
        Me.Personal11DataGridViewTextBoxColumn.DataPropertyName = "Personal11"
        Me.Personal11DataGridViewTextBoxColumn.HeaderText = "Mobile No"
        Me.Personal11DataGridViewTextBoxColumn.Name = "Personal11DataGridViewTextBoxColumn"
        Me.Personal11DataGridViewTextBoxColumn.Width = 87
        '
        'Personal12DataGridViewTextBoxColumn
        '
        Me.Personal12DataGridViewTextBoxColumn.DataPropertyName = "Personal12"
        Me.Personal12DataGridViewTextBoxColumn.HeaderText = "Marital Status"
        Me.Personal12DataGridViewTextBoxColumn.Name = "Personal12DataGridViewTextBoxColumn"
        Me.Personal12DataGridViewTextBoxColumn.Width = 109
        '
        'Personal13DataGridViewTextBoxColumn
        '
        Me.Personal13DataGridViewTextBoxColumn.DataPropertyName = "Personal13"
        Me.Personal13DataGridViewTextBoxColumn.HeaderText = "Qualifications"
        Me.Personal13DataGridViewTextBoxColumn.Name = "Personal13DataGridViewTextBoxColumn"
        Me.Personal13DataGridViewTextBoxColumn.Width = 108
        '
        'PersonalBindingSource
        '
        Me.PersonalBindingSource.DataMember = "Personal"
        Me.PersonalBindingSource.DataSource = Me.StaffDetailsDataSet4
        '
        'StaffDetailsDataSet4
        '
        Me.StaffDetailsDataSet4.DataSetName = "StaffDetailsDataSet4"
        Me.StaffDetailsDataSet4.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'PersonalTableAdapter
        '
        Me.PersonalTableAdapter.ClearBeforeFill = True
        '
        'Button1
        '
        Me.Button1.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(592, 611)
        Me.Button1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(110, 37)
        Me.Button1.TabIndex = 2
        Me.Button1.Text = "CLOSE"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Blue
        Me.Label2.Location = New System.Drawing.Point(1096, 46)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(96, 25)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "(Page 1)"
        '
        'lblofficeName
        '
        Me.lblofficeName.AutoSize = True
        Me.lblofficeName.Font = New System.Drawing.Font("Times New Roman", 22.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblofficeName.ForeColor = System.Drawing.Color.Blue
        Me.lblofficeName.Location = New System.Drawing.Point(428, 8)
        Me.lblofficeName.Name = "lblofficeName"
        Me.lblofficeName.Size = New System.Drawing.Size(358, 35)
        Me.lblofficeName.TabIndex = 183
        Me.lblofficeName.Text = "www.staff-records.example"
        '
        'frmViewPersonal1
        '
        Me.AcceptButton = Me.Button1
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Button1
        Me.ClientSize = New System.Drawing.Size(1204, 661)
        Me.Controls.Add(Me.lblofficeName)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.dgvViewPersonal)
        Me.Controls.Add(Me.Label1)
        Me.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MaximizeBox = False
        Me.Name = "frmViewPersonal1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Personal Details"
        CType(Me.dgvViewPersonal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PersonalBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StaffDetailsDataSet4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents dgvViewPersonal As System.Windows.Forms.DataGridView
    Friend WithEvents StaffDetailsDataSet4 As WindowsApplication1.StaffDetailsDataSet4
    Friend WithEvents PersonalBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PersonalTableAdapter As WindowsApplication1.StaffDetailsDataSet4TableAdapters.PersonalTableAdapter
    Friend WithEvents IdDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DesignationDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Personal1DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Personal2DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Personal3DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Personal4DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Personal5DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Personal6DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Personal7DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Personal8DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Personal9DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Personal10DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Personal11DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Personal12DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Personal13DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lblofficeName As System.Windows.Forms.Label
End Class
