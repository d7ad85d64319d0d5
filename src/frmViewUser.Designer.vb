<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmViewUser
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.dgvViewUser = New System.Windows.Forms.DataGridView()
        Me.SlNoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UsernameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UsernameBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.StaffDetailsDataSet21 = New WindowsApplication1.StaffDetailsDataSet21()
        Me.UsernameTableAdapter = New WindowsApplication1.StaffDetailsDataSet21TableAdapters.UsernameTableAdapter()
        Me.Button1 = New System.Windows.Forms.Button()
        CType(Me.dgvViewUser, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UsernameBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StaffDetailsDataSet21, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Times New Roman", 21.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Maroon
        Me.Label1.Location = New System.Drawing.Point(12, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(98, 32)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Users"
        '
        'dgvViewUser
        '
        Me.dgvViewUser.AllowUserToAddRows = False
        Me.dgvViewUser.AllowUserToDeleteRows = False
        Me.dgvViewUser.AllowUserToResizeColumns = False
        Me.dgvViewUser.AllowUserToResizeRows = False
        Me.dgvViewUser.AutoGenerateColumns = False
        Me.dgvViewUser.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.dgvViewUser.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.dgvViewUser.BackgroundColor = System.Drawing.SystemColors.Control
        Me.dgvViewUser.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.dgvViewUser.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvViewUser.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.SlNoDataGridViewTextBoxColumn, Me.UsernameDataGridViewTextBoxColumn})
        Me.dgvViewUser.DataSource = Me.UsernameBindingSource
        Me.dgvViewUser.Location = New System.Drawing.Point(12, 60)
        Me.dgvViewUser.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.dgvViewUser.Name = "dgvViewUser"
        Me.dgvViewUser.ReadOnly = True
        Me.dgvViewUser.Size = New System.Drawing.Size(360, 300)
        Me.dgvViewUser.TabIndex = 1
        '
        'SlNoDataGridViewTextBoxColumn
        '
        Me.SlNoDataGridViewTextBoxColumn.DataPropertyName = "SlNo"
        Me.SlNoDataGridViewTextBoxColumn.HeaderText = "Sl No"
        Me.SlNoDataGridViewTextBoxColumn.Name = "SlNoDataGridViewTextBoxColumn"
        Me.SlNoDataGridViewTextBoxColumn.ReadOnly = True
        Me.SlNoDataGridViewTextBoxColumn.Width = 60
        '
        'UsernameDataGridViewTextBoxColumn
        '
        Me.UsernameDataGridViewTextBoxColumn.DataPropertyName = "Username"
        Me.UsernameDataGridViewTextBoxColumn.HeaderText = "User Name"
        Me.UsernameDataGridViewTextBoxColumn.Name = "UsernameDataGridViewTextBoxColumn"
        Me.UsernameDataGridViewTextBoxColumn.ReadOnly = True
        Me.UsernameDataGridViewTextBoxColumn.Width = 90
        '
        'UsernameBindingSource
        '
        Me.UsernameBindingSource.DataMember = "Username"
        Me.UsernameBindingSource.DataSource = Me.StaffDetailsDataSet21
        '
        'StaffDetailsDataSet21
        '
        Me.StaffDetailsDataSet21.DataSetName = "StaffDetailsDataSet21"
        Me.StaffDetailsDataSet21.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'UsernameTableAdapter
        '
        Me.UsernameTableAdapter.ClearBeforeFill = True
        '
        'Button1
        '
        Me.Button1.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(137, 372)
        Me.Button1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(110, 37)
        Me.Button1.TabIndex = 2
        Me.Button1.Text = "CLOSE"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'frmViewUser
        '
        Me.AcceptButton = Me.Button1
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Button1
        Me.ClientSize = New System.Drawing.Size(384, 421)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.dgvViewUser)
        Me.Controls.Add(Me.Label1)
        Me.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MaximizeBox = False
        Me.Name = "frmViewUser"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Users"
        CType(Me.dgvViewUser, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UsernameBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StaffDetailsDataSet21, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents dgvViewUser As System.Windows.Forms.DataGridView
    Friend WithEvents StaffDetailsDataSet21 As WindowsApplication1.StaffDetailsDataSet21
    Friend WithEvents UsernameBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents UsernameTableAdapter As WindowsApplication1.StaffDetailsDataSet21TableAdapters.UsernameTableAdapter
    Friend WithEvents SlNoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents UsernameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Button1 As System.Windows.Forms.Button
End Class
