<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmViewBills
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmViewBills))
        Me.cboYear = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lblOfficeName = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.dgvBillDetails = New System.Windows.Forms.DataGridView()
        Me.SlNo2DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BillNoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ParticularsDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.HeadOfAcDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GrossDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NetDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DateDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TreasuryDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BillDetailsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.StaffDetailsDataSet24 = New WindowsApplication1.StaffDetailsDataSet24()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.BillDetailsTableAdapter = New WindowsApplication1.StaffDetailsDataSet24TableAdapters.BillDetailsTableAdapter()
        CType(Me.dgvBillDetails, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BillDetailsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StaffDetailsDataSet24, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'cboYear
        '
        Me.cboYear.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboYear.Font = New System.Drawing.Font("Times New Roman", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboYear.FormattingEnabled = True
        Me.cboYear.Items.AddRange(New Object() {"2000 - 01", "2001 - 02", "2002 - 03", "2003 - 04", "2004 - 05", "2005 - 06", "2006 - 07", "2007 - 08", "2008 - 09", "2009 - 10", "2010 - 11", "2011 - 12", "2012 - 13", "2013 - 14", "2014 - 15", "2015 - 16", "2016 - 17", "2017 - 18", "2018 - 19", "2019 - 20", "2020 - 21"})
        Me.cboYear.Location = New System.Drawing.Point(186, 75)
        Me.cboYear.Name = "cboYear"
        Me.cboYear.Size = New System.Drawing.Size(109, 31)
        Me.cboYear.TabIndex = 4
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Times New Roman", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(35, 78)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(145, 25)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "Select Year:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblOfficeName
        '
        Me.lblOfficeName.AutoSize = True
        Me.lblOfficeName.Font = New System.Drawing.Font("Times New Roman", 25.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOfficeName.ForeColor = System.Drawing.Color.OrangeRed
        Me.lblOfficeName.Location = New System.Drawing.Point(368, 19)
        Me.lblOfficeName.Name = "lblOfficeName"
        Me.lblOfficeName.Size = New System.Drawing.Size(407, 38)
        Me.lblOfficeName.TabIndex = 2
        Me.lblOfficeName.Text = "www.staffoffice.example"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Times New Roman", 25.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.OrangeRed
        Me.Label1.Location = New System.Drawing.Point(145, 19)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(232, 38)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Bill Details of :"
        '
        'dgvBillDetails
        '
        Me.dgvBillDetails.AllowUserToAddRows = False
        Me.dgvBillDetails.AllowUserToDeleteRows = False
        Me.dgvBillDetails.AllowUserToResizeColumns = False
        Me.dgvBillDetails.AllowUserToResizeRows = False
        Me.dgvBillDetails.AutoGenerateColumns = False
        Me.dgvBillDetails.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.dgvBillDetails.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.dgvBillDetails.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvBillDetails.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.SlNo2DataGridViewTextBoxColumn, Me.BillNoDataGridViewTextBoxColumn, Me.ParticularsDataGridViewTextBoxColumn, Me.HeadOfAcDataGridViewTextBoxColumn, Me.GrossDataGridViewTextBoxColumn, Me.NetDataGridViewTextBoxColumn, Me.DateDataGridViewTextBoxColumn, Me.TreasuryDataGridViewTextBoxColumn})
        Me.dgvBillDetails.DataSource = Me.BillDetailsBindingSource
        Me.dgvBillDetails.Location = New System.Drawing.Point(40, 133)
        Me.dgvBillDetails.Name = "dgvBillDetails"
        Me.dgvBillDetails.ReadOnly = True
        Me.dgvBillDetails.Size = New System.Drawing.Size(1146, 514)
        Me.dgvBillDetails.TabIndex = 6
        Me.dgvBillDetails.TabStop = False
        '
        'SlNo2DataGridViewTextBoxColumn
        '
        Me.SlNo2DataGridViewTextBoxColumn.DataPropertyName = "SlNo2"
        Me.SlNo2DataGridViewTextBoxColumn.HeaderText = "Sl. No."
        Me.SlNo2DataGridViewTextBoxColumn.Name = "SlNo2DataGridViewTextBoxColumn"
        Me.SlNo2DataGridViewTextBoxColumn.ReadOnly = True
        Me.SlNo2DataGridViewTextBoxColumn.Width = 68
        '
        'BillNoDataGridViewTextBoxColumn
        '
        Me.BillNoDataGridViewTextBoxColumn.DataPropertyName = "BillNo"
        Me.BillNoDataGridViewTextBoxColumn.HeaderText = "Bill No"
        Me.BillNoDataGridViewTextBoxColumn.Name = "BillNoDataGridViewTextBoxColumn"
        Me.BillNoDataGridViewTextBoxColumn.ReadOnly = True
        Me.BillNoDataGridViewTextBoxColumn.Width = 54
        '
        'ParticularsDataGridViewTextBoxColumn
        '
        Me.ParticularsDataGridViewTextBoxColumn.DataPropertyName = "Particulars"
        Me.ParticularsDataGridViewTextBoxColumn.HeaderText = "Particulars"
        Me.ParticularsDataGridViewTextBoxColumn.Name = "ParticularsDataGridViewTextBoxColumn"
        Me.ParticularsDataGridViewTextBoxColumn.ReadOnly = True
        '
        'HeadOfAcDataGridViewTextBoxColumn
        '
        Me.HeadOfAcDataGridViewTextBoxColumn.DataPropertyName = "HeadOfAc"
        Me.HeadOfAcDataGridViewTextBoxColumn.HeaderText = "Head Of Account"
        Me.HeadOfAcDataGridViewTextBoxColumn.Name = "HeadOfAcDataGridViewTextBoxColumn"
        Me.HeadOfAcDataGridViewTextBoxColumn.ReadOnly = True
        Me.HeadOfAcDataGridViewTextBoxColumn.Width = 125
        '
        'GrossDataGridViewTextBoxColumn
        '
        Me.GrossDataGridViewTextBoxColumn.DataPropertyName = "Gross"
        Me.GrossDataGridViewTextBoxColumn.HeaderText = "Gross Amount"
        Me.GrossDataGridViewTextBoxColumn.Name = "GrossDataGridViewTextBoxColumn"
        Me.GrossDataGridViewTextBoxColumn.ReadOnly = True
        Me.GrossDataGridViewTextBoxColumn.Width = 111
        '
        'NetDataGridViewTextBoxColumn
        '
        Me.NetDataGridViewTextBoxColumn.DataPropertyName = "Net"
        Me.NetDataGridViewTextBoxColumn.HeaderText = "Net Amount"
        Me.NetDataGridViewTextBoxColumn.Name = "NetDataGridViewTextBoxColumn"
        Me.NetDataGridViewTextBoxColumn.ReadOnly = True
        Me.NetDataGridViewTextBoxColumn.Width = 98
        '
        'DateDataGridViewTextBoxColumn
        '
        Me.DateDataGridViewTextBoxColumn.DataPropertyName = "Date"
        Me.DateDataGridViewTextBoxColumn.HeaderText = "Date of Encashment"
        Me.DateDataGridViewTextBoxColumn.Name = "DateDataGridViewTextBoxColumn"
        Me.DateDataGridViewTextBoxColumn.ReadOnly = True
        Me.DateDataGridViewTextBoxColumn.Width = 143
        '
        'TreasuryDataGridViewTextBoxColumn
        '
        Me.TreasuryDataGridViewTextBoxColumn.DataPropertyName = "Treasury"
        Me.TreasuryDataGridViewTextBoxColumn.HeaderText = "Name of Treasury"
        Me.TreasuryDataGridViewTextBoxColumn.Name = "TreasuryDataGridViewTextBoxColumn"
        Me.TreasuryDataGridViewTextBoxColumn.ReadOnly = True
        Me.TreasuryDataGridViewTextBoxColumn.Width = 130
        '
        'BillDetailsBindingSource
        '
        Me.BillDetailsBindingSource.DataMember = "BillDetails"
        Me.BillDetailsBindingSource.DataSource = Me.StaffDetailsDataSet24
        '
        'StaffDetailsDataSet24
        '
        Me.StaffDetailsDataSet24.DataSetName = "StaffDetailsDataSet24"
        Me.StaffDetailsDataSet24.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'btnClose
        '
        Me.btnClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnClose.Location = New System.Drawing.Point(905, 75)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(109, 35)
        Me.btnClose.TabIndex = 7
        Me.btnClose.Text = "CLOSE"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'BillDetailsTableAdapter
        '
        Me.BillDetailsTableAdapter.ClearBeforeFill = True
        '
        'frmViewBills
        '
        Me.AcceptButton = Me.btnClose
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnClose
        Me.ClientSize = New System.Drawing.Size(1214, 671)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.dgvBillDetails)
        Me.Controls.Add(Me.cboYear)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.lblOfficeName)
        Me.Controls.Add(Me.Label1)
        Me.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmViewBills"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "View Bill Details"
        CType(Me.dgvBillDetails, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BillDetailsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StaffDetailsDataSet24, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents cboYear As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lblOfficeName As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents dgvBillDetails As System.Windows.Forms.DataGridView
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents StaffDetailsDataSet24 As WindowsApplication1.StaffDetailsDataSet24
    Friend WithEvents BillDetailsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents BillDetailsTableAdapter As WindowsApplication1.StaffDetailsDataSet24TableAdapters.BillDetailsTableAdapter
    Friend WithEvents SlNo2DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BillNoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ParticularsDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HeadOfAcDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GrossDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NetDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DateDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TreasuryDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
