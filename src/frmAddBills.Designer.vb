<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAddBills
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAddBills))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.cboYear = New System.Windows.Forms.ComboBox()
        Me.txtSlno = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtBillNo = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtParticulars = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtHead = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.txtGross = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txtNet = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txtDate = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.txtTreasury = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.btnSave = New System.Windows.Forms.Button()
        Me.btnClear = New System.Windows.Forms.Button()
        Me.btnClose = New System.Windows.Forms.Button()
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
        Me.StaffDetailsDataSet23 = New WindowsApplication1.StaffDetailsDataSet23()
        Me.BillDetailsTableAdapter = New WindowsApplication1.StaffDetailsDataSet23TableAdapters.BillDetailsTableAdapter()
        Me.lblOfficeName = New System.Windows.Forms.Label()
        CType(Me.dgvBillDetails, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BillDetailsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StaffDetailsDataSet23, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Times New Roman", 25.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Maroon
        Me.Label1.Location = New System.Drawing.Point(136, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(303, 38)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Add Bill Details of :"
        '
        'Label2
        '
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Font = New System.Drawing.Font("Times New Roman", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(22, 58)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(108, 25)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Year"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Font = New System.Drawing.Font("Times New Roman", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(143, 58)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(67, 25)
        Me.Label3.TabIndex = 1
        Me.Label3.Text = "Sl. No."
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cboYear
        '
        Me.cboYear.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboYear.Font = New System.Drawing.Font("Times New Roman", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboYear.FormattingEnabled = True
        Me.cboYear.Items.AddRange(New Object() {"2000 - 01", "2001 - 02", "2002 - 03", "2003 - 04", "2004 - 05", "2005 - 06", "2006 - 07", "2007 - 08", "2008 - 09", "2009 - 10", "2010 - 11", "2011 - 12", "2012 - 13", "2013 - 14", "2014 - 15", "2015 - 16", "2016 - 17", "2017 - 18", "2018 - 19", "2019 - 20", "2020 - 21"})
        Me.cboYear.Location = New System.Drawing.Point(21, 86)
        Me.cboYear.Name = "cboYear"
        Me.cboYear.Size = New System.Drawing.Size(109, 31)
        Me.cboYear.TabIndex = 0
        '
        'txtSlno
        '
        Me.txtSlno.Font = New System.Drawing.Font("Times New Roman", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSlno.Location = New System.Drawing.Point(143, 86)
        Me.txtSlno.MaxLength = 5
        Me.txtSlno.Name = "txtSlno"
        Me.txtSlno.Size = New System.Drawing.Size(67, 30)
        Me.txtSlno.TabIndex = 10
        '
        'Label4
        '
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(22, 129)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(115, 42)
        Me.Label4.TabIndex = 1
        Me.Label4.Text = "Bill No."
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtBillNo
        '
        Me.txtBillNo.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBillNo.Location = New System.Drawing.Point(22, 174)
        Me.txtBillNo.MaxLength = 100
        Me.txtBillNo.Name = "txtBillNo"
        Me.txtBillNo.Size = New System.Drawing.Size(115, 26)
        Me.txtBillNo.TabIndex = 0
        '
        'Label5
        '
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label5.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(138, 129)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(244, 42)
        Me.Label5.TabIndex = 1
        Me.Label5.Text = "Particulars"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtParticulars
        '
        Me.txtParticulars.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtParticulars.Location = New System.Drawing.Point(138, 174)
        Me.txtParticulars.Name = "txtParticulars"
        Me.txtParticulars.Size = New System.Drawing.Size(244, 26)
        Me.txtParticulars.TabIndex = 1
        '
        'Label6
        '
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label6.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(383, 129)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(254, 42)
        Me.Label6.TabIndex = 1
        Me.Label6.Text = "Head of Account"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtHead
        '
        Me.txtHead.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtHead.Location = New System.Drawing.Point(383, 174)
        Me.txtHead.Name = "txtHead"
        Me.txtHead.Size = New System.Drawing.Size(254, 26)
        Me.txtHead.TabIndex = 2
        '
        'Label7
        '
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label7.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(638, 129)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(84, 42)
        Me.Label7.TabIndex = 1
        Me.Label7.Text = "Gross" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Amount"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtGross
        '
        Me.txtGross.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtGross.Location = New System.Drawing.Point(638, 174)
        Me.txtGross.MaxLength = 10
        Me.txtGross.Name = "txtGross"
        Me.txtGross.Size = New System.Drawing.Size(84, 26)
        Me.txtGross.TabIndex = 3
        '
        'Label8
        '
        Me.Label8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label8.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(723, 129)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(84, 42)
        Me.Label8.TabIndex = 1
        Me.Label8.Text = "Net" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Amount"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtNet
        '
        Me.txtNet.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNet.Location = New System.Drawing.Point(723, 174)
        Me.txtNet.MaxLength = 10
        Me.txtNet.Name = "txtNet"
        Me.txtNet.Size = New System.Drawing.Size(84, 26)
        Me.txtNet.TabIndex = 4
        '
        'Label9
        '
        Me.Label9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label9.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(808, 129)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(100, 42)
        Me.Label9.TabIndex = 1
        Me.Label9.Text = "Date of" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Encashment"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtDate
        '
        Me.txtDate.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDate.Location = New System.Drawing.Point(808, 174)
        Me.txtDate.MaxLength = 10
        Me.txtDate.Name = "txtDate"
        Me.txtDate.Size = New System.Drawing.Size(100, 26)
        Me.txtDate.TabIndex = 5
        '
        'Label10
        '
        Me.Label10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label10.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(909, 129)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(282, 42)
        Me.Label10.TabIndex = 1
        Me.Label10.Text = "Name of" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Treasury"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtTreasury
        '
        Me.txtTreasury.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTreasury.Location = New System.Drawing.Point(909, 174)
        Me.txtTreasury.Name = "txtTreasury"
        Me.txtTreasury.Size = New System.Drawing.Size(282, 26)
        Me.txtTreasury.TabIndex = 6
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Times New Roman", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(808, 104)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(100, 25)
        Me.Label11.TabIndex = 1
        Me.Label11.Text = "(dd/mm/yyyy)"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnSave
        '
        Me.btnSave.Enabled = False
        Me.btnSave.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSave.Location = New System.Drawing.Point(431, 214)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(105, 36)
        Me.btnSave.TabIndex = 7
        Me.btnSave.Text = "SAVE"
        Me.btnSave.UseVisualStyleBackColor = True
        '
        'btnClear
        '
        Me.btnClear.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClear.Location = New System.Drawing.Point(555, 214)
        Me.btnClear.Name = "btnClear"
        Me.btnClear.Size = New System.Drawing.Size(105, 36)
        Me.btnClear.TabIndex = 8
        Me.btnClear.Text = "CLEAR"
        Me.btnClear.UseVisualStyleBackColor = True
        '
        'btnClose
        '
        Me.btnClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnClose.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClose.Location = New System.Drawing.Point(676, 214)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(105, 36)
        Me.btnClose.TabIndex = 9
        Me.btnClose.Text = "CLOSE"
        Me.btnClose.UseVisualStyleBackColor = True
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
        Me.dgvBillDetails.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.dgvBillDetails.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleVertical
        Me.dgvBillDetails.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvBillDetails.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.SlNo2DataGridViewTextBoxColumn, Me.BillNoDataGridViewTextBoxColumn, Me.ParticularsDataGridViewTextBoxColumn, Me.HeadOfAcDataGridViewTextBoxColumn, Me.GrossDataGridViewTextBoxColumn, Me.NetDataGridViewTextBoxColumn, Me.DateDataGridViewTextBoxColumn, Me.TreasuryDataGridViewTextBoxColumn})
        Me.dgvBillDetails.DataSource = Me.BillDetailsBindingSource
        Me.dgvBillDetails.Location = New System.Drawing.Point(22, 269)
        Me.dgvBillDetails.Name = "dgvBillDetails"
        Me.dgvBillDetails.ReadOnly = True
        Me.dgvBillDetails.Size = New System.Drawing.Size(1169, 390)
        Me.dgvBillDetails.TabIndex = 12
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
        Me.GrossDataGridViewTextBoxColumn.HeaderText = "Gross"
        Me.GrossDataGridViewTextBoxColumn.Name = "GrossDataGridViewTextBoxColumn"
        Me.GrossDataGridViewTextBoxColumn.ReadOnly = True
        Me.GrossDataGridViewTextBoxColumn.Width = 68
        '
        'NetDataGridViewTextBoxColumn
        '
        Me.NetDataGridViewTextBoxColumn.DataPropertyName = "Net"
        Me.NetDataGridViewTextBoxColumn.HeaderText = "Net"
        Me.NetDataGridViewTextBoxColumn.Name = "NetDataGridViewTextBoxColumn"
        Me.NetDataGridViewTextBoxColumn.ReadOnly = True
        Me.NetDataGridViewTextBoxColumn.Width = 54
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
        Me.BillDetailsBindingSource.DataSource = Me.StaffDetailsDataSet23
        '
        'StaffDetailsDataSet23
        '
        Me.StaffDetailsDataSet23.DataSetName = "StaffDetailsDataSet23"
        Me.StaffDetailsDataSet23.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BillDetailsTableAdapter
        '
        Me.BillDetailsTableAdapter.ClearBeforeFill = True
        '
        'lblOfficeName
        '
        Me.lblOfficeName.AutoSize = True
        Me.lblOfficeName.Font = New System.Drawing.Font("Times New Roman", 25.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOfficeName.ForeColor = System.Drawing.Color.Maroon
        Me.lblOfficeName.Location = New System.Drawing.Point(431, 9)
        Me.lblOfficeName.Name = "lblOfficeName"
        Me.lblOfficeName.Size = New System.Drawing.Size(407, 38)
        Me.lblOfficeName.TabIndex = 0
        Me.lblOfficeName.Text = "www.staff-office.example"
        '
        'frmAddBills
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnClose
        Me.ClientSize = New System.Drawing.Size(1214, 671)
        Me.Controls.Add(Me.dgvBillDetails)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.btnClear)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.txtTreasury)
        Me.Controls.Add(Me.txtDate)
        Me.Controls.Add(Me.txtNet)
        Me.Controls.Add(Me.txtGross)
        Me.Controls.Add(Me.txtHead)
        Me.Controls.Add(Me.txtParticulars)
        Me.Controls.Add(Me.txtBillNo)
        Me.Controls.Add(Me.txtSlno)
        Me.Controls.Add(Me.cboYear)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.lblOfficeName)
        Me.Controls.Add(Me.Label1)
        Me.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MaximizeBox = False
        Me.Name = "frmAddBills"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Add Bill Details"
        CType(Me.dgvBillDetails, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BillDetailsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StaffDetailsDataSet23, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents cboYear As System.Windows.Forms.ComboBox
    Friend WithEvents txtSlno As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtBillNo As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtParticulars As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtHead As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtGross As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtNet As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txtDate As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents txtTreasury As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents btnClear As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents dgvBillDetails As System.Windows.Forms.DataGridView
    Friend WithEvents StaffDetailsDataSet23 As WindowsApplication1.StaffDetailsDataSet23
    Friend WithEvents BillDetailsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents BillDetailsTableAdapter As WindowsApplication1.StaffDetailsDataSet23TableAdapters.BillDetailsTableAdapter
    Friend WithEvents SlNo2DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BillNoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ParticularsDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HeadOfAcDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GrossDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NetDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DateDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TreasuryDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents lblOfficeName As System.Windows.Forms.Label
End Class
