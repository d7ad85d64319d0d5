<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmViewPersonal2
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmViewPersonal2))
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.DataGridView1 = New System.Windows.Forms.DataGridView
        Me.IdDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.NameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DesignationDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Personal14DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Personal15DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Personal16DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Personal17DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Personal18DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Personal19DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Personal20DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Personal21DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Personal22DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Personal23DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Personal24DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Personal25DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PersonalBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.StaffDetailsDataSet5 = New WindowsApplication1.StaffDetailsDataSet5
        Me.StaffDetailsDataSet = New WindowsApplication1.StaffDetailsDataSet2
        Me.StaffDetailsDataSetBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PersonalTableAdapter = New WindowsApplication1.StaffDetailsDataSet5TableAdapters.PersonalTableAdapter
        Me.Button1 = New System.Windows.Forms.Button
        Me.lblofficeName = New System.Windows.Forms.Label
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PersonalBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StaffDetailsDataSet5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StaffDetailsDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StaffDetailsDataSetBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Blue
        Me.Label2.Location = New System.Drawing.Point(1096, 46)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(96, 25)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "(Page 2)"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Times New Roman", 21.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Maroon
        Me.Label1.Location = New System.Drawing.Point(0, 4)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(423, 32)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "Personal Details Of The Staff Of:"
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
        Me.DataGridView1.BackgroundColor = System.Drawing.SystemColors.Control
        Me.DataGridView1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IdDataGridViewTextBoxColumn, Me.NameDataGridViewTextBoxColumn, Me.DesignationDataGridViewTextBoxColumn, Me.Personal14DataGridViewTextBoxColumn, Me.Personal15DataGridViewTextBoxColumn, Me.Personal16DataGridViewTextBoxColumn, Me.Personal17DataGridViewTextBoxColumn, Me.Personal18DataGridViewTextBoxColumn, Me.Personal19DataGridViewTextBoxColumn, Me.Personal20DataGridViewTextBoxColumn, Me.Personal21DataGridViewTextBoxColumn, Me.Personal22DataGridViewTextBoxColumn, Me.Personal23DataGridViewTextBoxColumn, Me.Personal24DataGridViewTextBoxColumn, Me.Personal25DataGridViewTextBoxColumn})
        Me.DataGridView1.DataSource = Me.PersonalBindingSource
        Me.DataGridView1.Location = New System.Drawing.Point(11, 75)
        Me.DataGridView1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.Size = New System.Drawing.Size(1183, 535)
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
        'Personal14DataGridViewTextBoxColumn
        '
        Me.Personal14DataGridViewTextBoxColumn.DataPropertyName = "Personal14"
        Me.Personal14DataGridViewTextBoxColumn.HeaderText = "Driv Lic No"
        Me.Personal14DataGridViewTextBoxColumn.Name = "Personal14DataGridViewTextBoxColumn"
        Me.Personal14DataGridViewTextBoxColumn.ReadOnly = True
        Me.Personal14DataGridViewTextBoxColumn.Width = 71
        '
        'Personal15DataGridViewTextBoxColumn
        '
        Me.Personal15DataGridViewTextBoxColumn.DataPropertyName = "Personal15"
        Me.Personal15DataGridViewTextBoxColumn.HeaderText = "PAN No"
        Me.Personal15DataGridViewTextBoxColumn.Name = "Personal15DataGridViewTextBoxColumn"
        Me.Personal15DataGridViewTextBoxColumn.ReadOnly = True
        Me.Personal15DataGridViewTextBoxColumn.Width = 68
        '
        'Personal16DataGridViewTextBoxColumn
        '
        Me.Personal16DataGridViewTextBoxColumn.DataPropertyName = "Personal16"
        Me.Personal16DataGridViewTextBoxColumn.HeaderText = "PEN No"
        Me.Personal16DataGridViewTextBoxColumn.Name = "Personal16DataGridViewTextBoxColumn"
        Me.Personal16DataGridViewTextBoxColumn.ReadOnly = True
        Me.Personal16DataGridViewTextBoxColumn.Width = 68
        '
        'Personal17DataGridViewTextBoxColumn
        '
        Me.Personal17DataGridViewTextBoxColumn.DataPropertyName = "Personal17"
        Me.Personal17DataGridViewTextBoxColumn.HeaderText = "Ele. ID No."
        Me.Personal17DataGridViewTextBoxColumn.Name = "Personal17DataGridViewTextBoxColumn"
        Me.Personal17DataGridViewTextBoxColumn.ReadOnly = True
        Me.Personal17DataGridViewTextBoxColumn.Width = 66
        '
        'Personal18DataGridViewTextBoxColumn
        '
        Me.Personal18DataGridViewTextBoxColumn.DataPropertyName = "Personal18"
        Me.Personal18DataGridViewTextBoxColumn.HeaderText = "Ration Card No."
        Me.Personal18DataGridViewTextBoxColumn.Name = "Personal18DataGridViewTextBoxColumn"
        Me.Personal18DataGridViewTextBoxColumn.ReadOnly = True
        Me.Personal18DataGridViewTextBoxColumn.Width = 91
        '
        'Personal19DataGridViewTextBoxColumn
        '
        Me.Personal19DataGridViewTextBoxColumn.DataPropertyName = "Personal19"
        Me.Personal19DataGridViewTextBoxColumn.HeaderText = "Adhar No."
        Me.Personal19DataGridViewTextBoxColumn.Name = "Personal19DataGridViewTextBoxColumn"
        Me.Personal19DataGridViewTextBoxColumn.ReadOnly = True
        Me.Personal19DataGridViewTextBoxColumn.Width = 79
        '
        'Personal20DataGridViewTextBoxColumn
        '
        Me.Personal20DataGridViewTextBoxColumn.DataPropertyName = "Personal20"
        Me.Personal20DataGridViewTextBoxColumn.HeaderText = "NPR No."
        Me.Personal20DataGridViewTextBoxColumn.Name = "Personal20DataGridViewTextBoxColumn"
        Me.Personal20DataGridViewTextBoxColumn.ReadOnly = True
        Me.Personal20DataGridViewTextBoxColumn.Width = 71
        '
        'Personal21DataGridViewTextBoxColumn
        '
        Me.Personal21DataGridViewTextBoxColumn.DataPropertyName = "Personal21"
        Me.Personal21DataGridViewTextBoxColumn.HeaderText = "Bank Ac. 1"
        Me.Personal21DataGridViewTextBoxColumn.Name = "Personal21DataGridViewTextBoxColumn"
        Me.Personal21DataGridViewTextBoxColumn.ReadOnly = True
        Me.Personal21DataGridViewTextBoxColumn.Width = 72
        '
        'Personal22DataGridViewTextBoxColumn
        '
        Me.Personal22DataGridViewTextBoxColumn.DataPropertyName = "Personal22"
        Me.Personal22DataGridViewTextBoxColumn.HeaderText = "Bank Ac. 2"
        Me.Personal22DataGridViewTextBoxColumn.Name = "Personal22DataGridViewTextBoxColumn"
        Me.Personal22DataGridViewTextBoxColumn.ReadOnly = True
        Me.Personal22DataGridViewTextBoxColumn.Width = 72
        '
        'Personal23DataGridViewTextBoxColumn
        '
        Me.Personal23DataGridViewTextBoxColumn.DataPropertyName = "Personal23"
        Me.Personal23DataGridViewTextBoxColumn.HeaderText = "Assembly Cost."
        Me.Personal23DataGridViewTextBoxColumn.Name = "Personal23DataGridViewTextBoxColumn"
        Me.Personal23DataGridViewTextBoxColumn.ReadOnly = True
        Me.Personal23DataGridViewTextBoxColumn.Width = 103
        '
        'Personal24DataGridViewTextBoxColumn
        '
        Me.Personal24DataGridViewTextBoxColumn.DataPropertyName = "Personal24"
        Me.Personal24DataGridViewTextBoxColumn.HeaderText = "Parliament Const."
        Me.Personal24DataGridViewTextBoxColumn.Name = "Personal24DataGridViewTextBoxColumn"
        Me.Personal24DataGridViewTextBoxColumn.ReadOnly = True
        Me.Personal24DataGridViewTextBoxColumn.Width = 117
        '
        'Personal25DataGridViewTextBoxColumn
        '
        Me.Personal25DataGridViewTextBoxColumn.DataPropertyName = "Personal25"
        Me.Personal25DataGridViewTextBoxColumn.HeaderText = "Blood Group"
        Me.Personal25DataGridViewTextBoxColumn.Name = "Personal25DataGridViewTextBoxColumn"
        Me.Personal25DataGridViewTextBoxColumn.ReadOnly = True
        Me.Personal25DataGridViewTextBoxColumn.Width = 90
        '
        'PersonalBindingSource
        '
        Me.PersonalBindingSource.DataMember = "Personal"
        Me.PersonalBindingSource.DataSource = Me.StaffDetailsDataSet5
        '
        'StaffDetailsDataSet5
        '
        Me.StaffDetailsDataSet5.DataSetName = "StaffDetailsDataSet5"
        Me.StaffDetailsDataSet5.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'StaffDetailsDataSet
        '
        Me.StaffDetailsDataSet.DataSetName = "StaffDetailsDataSet"
        Me.StaffDetailsDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'StaffDetailsDataSetBindingSource
        '
        Me.StaffDetailsDataSetBindingSource.DataSource = Me.StaffDetailsDataSet
        Me.StaffDetailsDataSetBindingSource.Position = 0
        '
        'PersonalTableAdapter
        '
        Me.PersonalTableAdapter.ClearBeforeFill = True
        '
        'Button1
        '
        Me.Button1.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(546, 617)
        Me.Button1.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(112, 32)
        Me.Button1.TabIndex = 7
        Me.Button1.Text = "CLOSE"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'lblofficeName
        '
        Me.lblofficeName.AutoSize = True
        Me.lblofficeName.Font = New System.Drawing.Font("Times New Roman", 22.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblofficeName.ForeColor = System.Drawing.Color.Blue
        Me.lblofficeName.Location = New System.Drawing.Point(429, 5)
        Me.lblofficeName.Name = "lblofficeName"
        Me.lblofficeName.Size = New System.Drawing.Size(358, 35)
        Me.lblofficeName.TabIndex = 183
        Me.lblofficeName.Text = "www.staffoffice.example"
        '
        'frmViewPersonal2
        '
        Me.AcceptButton = Me.Button1
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Button1
        Me.ClientSize = New System.Drawing.Size(1204, 661)
        Me.Controls.Add(Me.lblofficeName)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MaximizeBox = False
        Me.Name = "frmViewPersonal2"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmViewPersonal2"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PersonalBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StaffDetailsDataSet5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StaffDetailsDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StaffDetailsDataSetBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents StaffDetailsDataSetBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents StaffDetailsDataSet As WindowsApplication1.StaffDetailsDataSet2
    Friend WithEvents StaffDetailsDataSet5 As WindowsApplication1.StaffDetailsDataSet5
    Friend WithEvents PersonalBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PersonalTableAdapter As WindowsApplication1.StaffDetailsDataSet5TableAdapters.PersonalTableAdapter
    Friend WithEvents IdDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DesignationDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Personal14DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Personal15DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Personal16DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Personal17DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Personal18DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Personal19DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Personal20DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Personal21DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Personal22DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Personal23DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Personal24DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Personal25DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents lblofficeName As System.Windows.Forms.Label
End Class
