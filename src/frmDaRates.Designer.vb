<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDaRates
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmDaRates))
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.SlNoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DaOldDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DaNewDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GpfFromDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GpfToDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.InCashDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.WithdrawDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OrderNoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DaRatesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.StaffDetailsDataSet14 = New WindowsApplication1.StaffDetailsDataSet14()
        Me.DaRatesTableAdapter = New WindowsApplication1.StaffDetailsDataSet14TableAdapters.DaRatesTableAdapter()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtSlno = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtOldDa = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtNewDa = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txtGpfFrom = New System.Windows.Forms.TextBox()
        Me.txtGpfTo = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.txtInCash = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.txtWithdraw = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.txtOrder = New System.Windows.Forms.TextBox()
        Me.btnSave = New System.Windows.Forms.Button()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DaRatesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StaffDetailsDataSet14, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.SlNoDataGridViewTextBoxColumn, Me.DaOldDataGridViewTextBoxColumn, Me.DaNewDataGridViewTextBoxColumn, Me.GpfFromDataGridViewTextBoxColumn, Me.GpfToDataGridViewTextBoxColumn, Me.InCashDataGridViewTextBoxColumn, Me.WithdrawDataGridViewTextBoxColumn, Me.OrderNoDataGridViewTextBoxColumn})
        Me.DataGridView1.DataSource = Me.DaRatesBindingSource
        Me.DataGridView1.Location = New System.Drawing.Point(25, 41)
        Me.DataGridView1.Margin = New System.Windows.Forms.Padding(4)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.Size = New System.Drawing.Size(1032, 444)
        Me.DataGridView1.TabIndex = 0
        Me.DataGridView1.TabStop = False
        '
        'SlNoDataGridViewTextBoxColumn
        '
        Me.SlNoDataGridViewTextBoxColumn.DataPropertyName = "SlNo"
        Me.SlNoDataGridViewTextBoxColumn.HeaderText = "Sl. No."
        Me.SlNoDataGridViewTextBoxColumn.Name = "SlNoDataGridViewTextBoxColumn"
        Me.SlNoDataGridViewTextBoxColumn.ReadOnly = True
        Me.SlNoDataGridViewTextBoxColumn.Width = 73
        '
        'DaOldDataGridViewTextBoxColumn
        '
        Me.DaOldDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.DaOldDataGridViewTextBoxColumn.DataPropertyName = "DaOld"
        Me.DaOldDataGridViewTextBoxColumn.HeaderText = "Old DA"
        Me.DaOldDataGridViewTextBoxColumn.Name = "DaOldDataGridViewTextBoxColumn"
        Me.DaOldDataGridViewTextBoxColumn.ReadOnly = True
        Me.DaOldDataGridViewTextBoxColumn.Width = 58
        '
        'DaNewDataGridViewTextBoxColumn
        '
        Me.DaNewDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.DaNewDataGridViewTextBoxColumn.DataPropertyName = "DaNew"
        Me.DaNewDataGridViewTextBoxColumn.HeaderText = "New DA"
        Me.DaNewDataGridViewTextBoxColumn.Name = "DaNewDataGridViewTextBoxColumn"
        Me.DaNewDataGridViewTextBoxColumn.ReadOnly = True
        Me.DaNewDataGridViewTextBoxColumn.Width = 84
        '
        'GpfFromDataGridViewTextBoxColumn
        '
        Me.GpfFromDataGridViewTextBoxColumn.DataPropertyName = "GpfFrom"
        Me.GpfFromDataGridViewTextBoxColumn.HeaderText = "GPF (From)"
        Me.GpfFromDataGridViewTextBoxColumn.Name = "GpfFromDataGridViewTextBoxColumn"
        Me.GpfFromDataGridViewTextBoxColumn.ReadOnly = True
        Me.GpfFromDataGridViewTextBoxColumn.Width = 103
        '
        'GpfToDataGridViewTextBoxColumn
        '
        Me.GpfToDataGridViewTextBoxColumn.DataPropertyName = "GpfTo"
        Me.GpfToDataGridViewTextBoxColumn.HeaderText = "GPF (To)"
        Me.GpfToDataGridViewTextBoxColumn.Name = "GpfToDataGridViewTextBoxColumn"
        Me.GpfToDataGridViewTextBoxColumn.ReadOnly = True
        Me.GpfToDataGridViewTextBoxColumn.Width = 87
        '
        'InCashDataGridViewTextBoxColumn
        '
        Me.InCashDataGridViewTextBoxColumn.DataPropertyName = "InCash"
        Me.InCashDataGridViewTextBoxColumn.HeaderText = "In Cash"
        Me.InCashDataGridViewTextBoxColumn.Name = "InCashDataGridViewTextBoxColumn"
        Me.InCashDataGridViewTextBoxColumn.ReadOnly = True
        Me.InCashDataGridViewTextBoxColumn.Width = 79
        '
        'WithdrawDataGridViewTextBoxColumn
        '
        Me.WithdrawDataGridViewTextBoxColumn.DataPropertyName = "Withdraw"
        Me.WithdrawDataGridViewTextBoxColumn.HeaderText = "Withdrawl Allowed"
        Me.WithdrawDataGridViewTextBoxColumn.Name = "WithdrawDataGridViewTextBoxColumn"
        Me.WithdrawDataGridViewTextBoxColumn.ReadOnly = True
        Me.WithdrawDataGridViewTextBoxColumn.Width = 144
        '
        'OrderNoDataGridViewTextBoxColumn
        '
        Me.OrderNoDataGridViewTextBoxColumn.DataPropertyName = "OrderNo"
        Me.OrderNoDataGridViewTextBoxColumn.HeaderText = "Order No."
        Me.OrderNoDataGridViewTextBoxColumn.Name = "OrderNoDataGridViewTextBoxColumn"
        Me.OrderNoDataGridViewTextBoxColumn.ReadOnly = True
        Me.OrderNoDataGridViewTextBoxColumn.Width = 94
        '
        'DaRatesBindingSource
        '
        Me.DaRatesBindingSource.DataMember = "DaRates"
        Me.DaRatesBindingSource.DataSource = Me.StaffDetailsDataSet14
        '
        'StaffDetailsDataSet14
        '
        Me.StaffDetailsDataSet14.DataSetName = "StaffDetailsDataSet14"
        Me.StaffDetailsDataSet14.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DaRatesTableAdapter
        '
        Me.DaRatesTableAdapter.ClearBeforeFill = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Times New Roman", 25.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Red
        Me.Label1.Location = New System.Drawing.Point(297, -3)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(395, 38)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Dearness Allowance Rates"
        '
        'Button1
        '
        Me.Button1.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Button1.Location = New System.Drawing.Point(491, 630)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(95, 32)
        Me.Button1.TabIndex = 9
        Me.Button1.Text = "CLOSE"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Location = New System.Drawing.Point(25, 525)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(60, 60)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Sl. No."
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtSlno
        '
        Me.txtSlno.Location = New System.Drawing.Point(25, 587)
        Me.txtSlno.MaxLength = 4
        Me.txtSlno.Name = "txtSlno"
        Me.txtSlno.Size = New System.Drawing.Size(60, 26)
        Me.txtSlno.TabIndex = 0
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Times New Roman", 20.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Blue
        Me.Label3.Location = New System.Drawing.Point(19, 489)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(167, 31)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "Add New DA"
        '
        'Label4
        '
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.Location = New System.Drawing.Point(86, 525)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(114, 30)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "DA Rate (%)"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtOldDa
        '
        Me.txtOldDa.Location = New System.Drawing.Point(86, 587)
        Me.txtOldDa.MaxLength = 4
        Me.txtOldDa.Name = "txtOldDa"
        Me.txtOldDa.Size = New System.Drawing.Size(57, 26)
        Me.txtOldDa.TabIndex = 1
        '
        'Label5
        '
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label5.Location = New System.Drawing.Point(86, 555)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(57, 30)
        Me.Label5.TabIndex = 3
        Me.Label5.Text = "Old"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label6.Location = New System.Drawing.Point(143, 555)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(57, 30)
        Me.Label6.TabIndex = 3
        Me.Label6.Text = "New"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtNewDa
        '
        Me.txtNewDa.Location = New System.Drawing.Point(143, 587)
        Me.txtNewDa.MaxLength = 4
        Me.txtNewDa.Name = "txtNewDa"
        Me.txtNewDa.Size = New System.Drawing.Size(57, 26)
        Me.txtNewDa.TabIndex = 2
        '
        'Label7
        '
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label7.Location = New System.Drawing.Point(201, 525)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(187, 30)
        Me.Label7.TabIndex = 3
        Me.Label7.Text = "To GPF (mm/yyyy)"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label8
        '
        Me.Label8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label8.Location = New System.Drawing.Point(201, 555)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(93, 30)
        Me.Label8.TabIndex = 3
        Me.Label8.Text = "From"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label9
        '
        Me.Label9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label9.Location = New System.Drawing.Point(295, 555)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(93, 30)
        Me.Label9.TabIndex = 3
        Me.Label9.Text = "To"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtGpfFrom
        '
        Me.txtGpfFrom.Location = New System.Drawing.Point(201, 587)
        Me.txtGpfFrom.MaxLength = 10
        Me.txtGpfFrom.Name = "txtGpfFrom"
        Me.txtGpfFrom.Size = New System.Drawing.Size(93, 26)
        Me.txtGpfFrom.TabIndex = 3
        '
        'txtGpfTo
        '
        Me.txtGpfTo.Location = New System.Drawing.Point(295, 587)
        Me.txtGpfTo.MaxLength = 10
        Me.txtGpfTo.Name = "txtGpfTo"
        Me.txtGpfTo.Size = New System.Drawing.Size(93, 26)
        Me.txtGpfTo.TabIndex = 4
        '
        'Label10
        '
        Me.Label10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label10.Location = New System.Drawing.Point(389, 525)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(121, 60)
        Me.Label10.TabIndex = 3
        Me.Label10.Text = "In Cash" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(dd/mm/yyyy)"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtInCash
        '
        Me.txtInCash.Location = New System.Drawing.Point(389, 587)
        Me.txtInCash.MaxLength = 10
        Me.txtInCash.Name = "txtInCash"
        Me.txtInCash.Size = New System.Drawing.Size(121, 26)
        Me.txtInCash.TabIndex = 5
        '
        'Label11
        '
        Me.Label11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label11.Location = New System.Drawing.Point(511, 525)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(117, 60)
        Me.Label11.TabIndex = 3
        Me.Label11.Text = "Withdrawl" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Allowed" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(dd/mm/yyyy)"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtWithdraw
        '
        Me.txtWithdraw.Location = New System.Drawing.Point(511, 587)
        Me.txtWithdraw.MaxLength = 10
        Me.txtWithdraw.Name = "txtWithdraw"
        Me.txtWithdraw.Size = New System.Drawing.Size(117, 26)
        Me.txtWithdraw.TabIndex = 6
        '
        'Label12
        '
        Me.Label12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label12.Location = New System.Drawing.Point(629, 525)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(336, 60)
        Me.Label12.TabIndex = 3
        Me.Label12.Text = "Order No. and Date"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtOrder
        '
        Me.txtOrder.Location = New System.Drawing.Point(629, 587)
        Me.txtOrder.Name = "txtOrder"
        Me.txtOrder.Size = New System.Drawing.Size(336, 26)
        Me.txtOrder.TabIndex = 7
        '
        'btnSave
        '
        Me.btnSave.Enabled = False
        Me.btnSave.Location = New System.Drawing.Point(971, 583)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(86, 30)
        Me.btnSave.TabIndex = 8
        Me.btnSave.Text = "SAVE"
        Me.btnSave.UseVisualStyleBackColor = True
        '
        'frmDaRates
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 19.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Button1
        Me.ClientSize = New System.Drawing.Size(1077, 671)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.txtGpfTo)
        Me.Controls.Add(Me.txtWithdraw)
        Me.Controls.Add(Me.txtOrder)
        Me.Controls.Add(Me.txtInCash)
        Me.Controls.Add(Me.txtGpfFrom)
        Me.Controls.Add(Me.txtNewDa)
        Me.Controls.Add(Me.txtOldDa)
        Me.Controls.Add(Me.txtSlno)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.DataGridView1)
        Me.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.MaximizeBox = False
        Me.Name = "frmDaRates"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "DA Rates"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DaRatesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StaffDetailsDataSet14, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents StaffDetailsDataSet14 As WindowsApplication1.StaffDetailsDataSet14
    Friend WithEvents DaRatesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DaRatesTableAdapter As WindowsApplication1.StaffDetailsDataSet14TableAdapters.DaRatesTableAdapter
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents SlNoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DaOldDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DaNewDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GpfFromDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GpfToDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents InCashDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents WithdrawDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OrderNoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtSlno As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtOldDa As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtNewDa As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txtGpfFrom As System.Windows.Forms.TextBox
    Friend WithEvents txtGpfTo As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents txtInCash As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents txtWithdraw As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents txtOrder As System.Windows.Forms.TextBox
    Friend WithEvents btnSave As System.Windows.Forms.Button
End Class
