<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmScales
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmScales))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.SlNoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ScalesOfPay2004DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RevisedScalesOfPay2009DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ScalesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.StaffDetailsDataSet1 = New WindowsApplication1.StaffDetailsDataSet2()
        Me.ScalesTableAdapter = New WindowsApplication1.StaffDetailsDataSet2TableAdapters.ScalesTableAdapter()
        Me.btnClose = New System.Windows.Forms.Button()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ScalesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StaffDetailsDataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Times New Roman", 20.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Red
        Me.Label1.Location = New System.Drawing.Point(182, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(529, 31)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "The Pre-Revised And Revised Scales Of Pay"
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
        Me.DataGridView1.BackgroundColor = System.Drawing.Color.Bisque
        Me.DataGridView1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView1.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.Raised
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.SlNoDataGridViewTextBoxColumn, Me.ScalesOfPay2004DataGridViewTextBoxColumn, Me.RevisedScalesOfPay2009DataGridViewTextBoxColumn})
        Me.DataGridView1.DataSource = Me.ScalesBindingSource
        Me.DataGridView1.Location = New System.Drawing.Point(13, 56)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.Size = New System.Drawing.Size(866, 555)
        Me.DataGridView1.TabIndex = 1
        '
        'SlNoDataGridViewTextBoxColumn
        '
        Me.SlNoDataGridViewTextBoxColumn.DataPropertyName = "Sl No"
        Me.SlNoDataGridViewTextBoxColumn.HeaderText = "Sl No"
        Me.SlNoDataGridViewTextBoxColumn.Name = "SlNoDataGridViewTextBoxColumn"
        Me.SlNoDataGridViewTextBoxColumn.ReadOnly = True
        Me.SlNoDataGridViewTextBoxColumn.Width = 54
        '
        'ScalesOfPay2004DataGridViewTextBoxColumn
        '
        Me.ScalesOfPay2004DataGridViewTextBoxColumn.DataPropertyName = "Scales of Pay 2004"
        Me.ScalesOfPay2004DataGridViewTextBoxColumn.HeaderText = "Scales of Pay 2004"
        Me.ScalesOfPay2004DataGridViewTextBoxColumn.Name = "ScalesOfPay2004DataGridViewTextBoxColumn"
        Me.ScalesOfPay2004DataGridViewTextBoxColumn.ReadOnly = True
        Me.ScalesOfPay2004DataGridViewTextBoxColumn.Width = 92
        '
        'RevisedScalesOfPay2009DataGridViewTextBoxColumn
        '
        Me.RevisedScalesOfPay2009DataGridViewTextBoxColumn.DataPropertyName = "Revised Scales of Pay 2009"
        Me.RevisedScalesOfPay2009DataGridViewTextBoxColumn.HeaderText = "Revised Scales of Pay 2009"
        Me.RevisedScalesOfPay2009DataGridViewTextBoxColumn.Name = "RevisedScalesOfPay2009DataGridViewTextBoxColumn"
        Me.RevisedScalesOfPay2009DataGridViewTextBoxColumn.ReadOnly = True
        Me.RevisedScalesOfPay2009DataGridViewTextBoxColumn.Width = 111
        '
        'ScalesBindingSource
        '
        Me.ScalesBindingSource.DataMember = "Scales"
        Me.ScalesBindingSource.DataSource = Me.StaffDetailsDataSet1
        '
        'StaffDetailsDataSet1
        '
        Me.StaffDetailsDataSet1.DataSetName = "StaffDetailsDataSet1"
        Me.StaffDetailsDataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ScalesTableAdapter
        '
        Me.ScalesTableAdapter.ClearBeforeFill = True
        '
        'btnClose
        '
        Me.btnClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnClose.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClose.Location = New System.Drawing.Point(388, 630)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(116, 33)
        Me.btnClose.TabIndex = 2
        Me.btnClose.Text = "CLOSE"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'frmScales
        '
        Me.AcceptButton = Me.btnClose
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnClose
        Me.ClientSize = New System.Drawing.Size(892, 673)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmScales"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Pay Scales"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ScalesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StaffDetailsDataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents StaffDetailsDataSet1 As WindowsApplication1.StaffDetailsDataSet2
    Friend WithEvents ScalesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ScalesTableAdapter As WindowsApplication1.StaffDetailsDataSet2TableAdapters.ScalesTableAdapter
    Friend WithEvents SlNoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ScalesOfPay2004DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RevisedScalesOfPay2009DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents btnClose As System.Windows.Forms.Button
End Class
