Partial Class frmDetails
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmDetails))
        Me.tabDetails = New System.Windows.Forms.TabControl()
        Me.TabPersonal = New System.Windows.Forms.TabPage()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Personal12 = New System.Windows.Forms.ComboBox()
        Me.Personal1 = New System.Windows.Forms.ComboBox()
        Me.Personal21 = New System.Windows.Forms.TextBox()
        Me.Personal20 = New System.Windows.Forms.TextBox()
        Me.Personal18 = New System.Windows.Forms.TextBox()
        Me.Personal19 = New System.Windows.Forms.TextBox()
        Me.Personal17 = New System.Windows.Forms.TextBox()
        Me.Personal26 = New System.Windows.Forms.TextBox()
        Me.Personal24 = New System.Windows.Forms.TextBox()
        Me.Personal9 = New System.Windows.Forms.TextBox()
        Me.Personal25 = New System.Windows.Forms.TextBox()
        Me.Personal11 = New System.Windows.Forms.TextBox()
        Me.Personal10 = New System.Windows.Forms.TextBox()
        Me.Personal23 = New System.Windows.Forms.TextBox()
        Me.Personal8 = New System.Windows.Forms.TextBox()
        Me.Personal22 = New System.Windows.Forms.TextBox()
        Me.Personal7 = New System.Windows.Forms.TextBox()
        Me.Personal5 = New System.Windows.Forms.TextBox()
        Me.Personal16 = New System.Windows.Forms.TextBox()
        Me.Personal4 = New System.Windows.Forms.TextBox()
        Me.Personal15 = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.Label85 = New System.Windows.Forms.Label()
        Me.Label86 = New System.Windows.Forms.Label()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.Label111 = New System.Windows.Forms.Label()
        Me.Label94 = New System.Windows.Forms.Label()
        Me.Label91 = New System.Windows.Forms.Label()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Personal3 = New System.Windows.Forms.TextBox()
        Me.Personal14 = New System.Windows.Forms.TextBox()
        Me.Personal2 = New System.Windows.Forms.TextBox()
        Me.Personal6 = New System.Windows.Forms.TextBox()
        Me.Personal13 = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TabFamily = New System.Windows.Forms.TabPage()
        Me.Label104 = New System.Windows.Forms.Label()
        Me.Family5 = New System.Windows.Forms.TextBox()
        Me.Family4 = New System.Windows.Forms.TextBox()
        Me.Family3 = New System.Windows.Forms.TextBox()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.Family2 = New System.Windows.Forms.TextBox()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.ChildEdn5 = New System.Windows.Forms.TextBox()
        Me.ChildAge5 = New System.Windows.Forms.TextBox()
        Me.ChildEdn4 = New System.Windows.Forms.TextBox()
        Me.ChildAge4 = New System.Windows.Forms.TextBox()
        Me.ChildEdn3 = New System.Windows.Forms.TextBox()
        Me.ChildAge3 = New System.Windows.Forms.TextBox()
        Me.ChildEdn2 = New System.Windows.Forms.TextBox()
        Me.ChildAge2 = New System.Windows.Forms.TextBox()
        Me.ChildEdn1 = New System.Windows.Forms.TextBox()
        Me.ChildAge1 = New System.Windows.Forms.TextBox()
        Me.ChildName5 = New System.Windows.Forms.TextBox()
        Me.ChildName4 = New System.Windows.Forms.TextBox()
        Me.ChildName3 = New System.Windows.Forms.TextBox()
        Me.Label83 = New System.Windows.Forms.Label()
        Me.ChildName2 = New System.Windows.Forms.TextBox()
        Me.Label82 = New System.Windows.Forms.Label()
        Me.ChildName1 = New System.Windows.Forms.TextBox()
        Me.Label81 = New System.Windows.Forms.Label()
        Me.Family1 = New System.Windows.Forms.TextBox()
        Me.Label80 = New System.Windows.Forms.Label()
        Me.Label84 = New System.Windows.Forms.Label()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.TabOfficial = New System.Windows.Forms.TabPage()
        Me.Label105 = New System.Windows.Forms.Label()
        Me.Official13 = New System.Windows.Forms.TextBox()
        Me.Label98 = New System.Windows.Forms.Label()
        Me.Official12 = New System.Windows.Forms.TextBox()
        Me.Label97 = New System.Windows.Forms.Label()
        Me.Official11 = New System.Windows.Forms.TextBox()
        Me.Label96 = New System.Windows.Forms.Label()
        Me.Label93 = New System.Windows.Forms.Label()
        Me.Label92 = New System.Windows.Forms.Label()
        Me.Label90 = New System.Windows.Forms.Label()
        Me.Label89 = New System.Windows.Forms.Label()
        Me.Label88 = New System.Windows.Forms.Label()
        Me.Label113 = New System.Windows.Forms.Label()
        Me.Label110 = New System.Windows.Forms.Label()
        Me.Label87 = New System.Windows.Forms.Label()
        Me.Official10 = New System.Windows.Forms.TextBox()
        Me.Official9 = New System.Windows.Forms.TextBox()
        Me.Official8 = New System.Windows.Forms.TextBox()
        Me.Official6 = New System.Windows.Forms.TextBox()
        Me.Official5 = New System.Windows.Forms.TextBox()
        Me.Official4 = New System.Windows.Forms.TextBox()
        Me.Official3 = New System.Windows.Forms.TextBox()
        Me.Official7 = New System.Windows.Forms.TextBox()
        Me.Official1 = New System.Windows.Forms.TextBox()
        Me.Official2 = New System.Windows.Forms.TextBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label95 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label112 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.TabGpf = New System.Windows.Forms.TabPage()
        Me.Label106 = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.HbaNo = New System.Windows.Forms.TextBox()
        Me.FbsNo = New System.Windows.Forms.TextBox()
        Me.GpfNo = New System.Windows.Forms.TextBox()
        Me.HbaAmt = New System.Windows.Forms.TextBox()
        Me.GpfTotal = New System.Windows.Forms.TextBox()
        Me.FbsAmt = New System.Windows.Forms.TextBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.GpfAmt = New System.Windows.Forms.TextBox()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.LicTotal = New System.Windows.Forms.TextBox()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.LicNo10 = New System.Windows.Forms.TextBox()
        Me.LicNo5 = New System.Windows.Forms.TextBox()
        Me.LicNo9 = New System.Windows.Forms.TextBox()
        Me.LicNo4 = New System.Windows.Forms.TextBox()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.LicNo8 = New System.Windows.Forms.TextBox()
        Me.LicNo3 = New System.Windows.Forms.TextBox()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.LicNo7 = New System.Windows.Forms.TextBox()
        Me.LicNo2 = New System.Windows.Forms.TextBox()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.LicNo6 = New System.Windows.Forms.TextBox()
        Me.LicNo1 = New System.Windows.Forms.TextBox()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.LicAmt10 = New System.Windows.Forms.TextBox()
        Me.LicAmt5 = New System.Windows.Forms.TextBox()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.LicAmt9 = New System.Windows.Forms.TextBox()
        Me.LicAmt4 = New System.Windows.Forms.TextBox()
        Me.LicAmt8 = New System.Windows.Forms.TextBox()
        Me.LicAmt3 = New System.Windows.Forms.TextBox()
        Me.LicAmt7 = New System.Windows.Forms.TextBox()
        Me.LicAmt2 = New System.Windows.Forms.TextBox()
        Me.LicAmt6 = New System.Windows.Forms.TextBox()
        Me.LicAmt1 = New System.Windows.Forms.TextBox()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.SliTotal = New System.Windows.Forms.TextBox()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.GisNo = New System.Windows.Forms.TextBox()
        Me.GisAmt = New System.Windows.Forms.TextBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.SliNO7 = New System.Windows.Forms.TextBox()
        Me.SliNO6 = New System.Windows.Forms.TextBox()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.SliNO5 = New System.Windows.Forms.TextBox()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.SliNO4 = New System.Windows.Forms.TextBox()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.SliNO3 = New System.Windows.Forms.TextBox()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.SliNO2 = New System.Windows.Forms.TextBox()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.SliNO1 = New System.Windows.Forms.TextBox()
        Me.SliAmt7 = New System.Windows.Forms.TextBox()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.SliAmt6 = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.SliAmt5 = New System.Windows.Forms.TextBox()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.SliAmt4 = New System.Windows.Forms.TextBox()
        Me.SliAmt3 = New System.Windows.Forms.TextBox()
        Me.SliAmt2 = New System.Windows.Forms.TextBox()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.SliAmt1 = New System.Windows.Forms.TextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.TabService = New System.Windows.Forms.TabPage()
        Me.DgvService = New System.Windows.Forms.DataGridView()
        Me.SlNoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Service1DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Service2DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Service3DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Service4DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Service5DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ServiceBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.StaffDetailsDataSet3 = New WindowsApplication1.StaffDetailsDataSet3()
        Me.Label109 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label108 = New System.Windows.Forms.Label()
        Me.Label107 = New System.Windows.Forms.Label()
        Me.Service3 = New System.Windows.Forms.TextBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label99 = New System.Windows.Forms.Label()
        Me.btnAdd = New System.Windows.Forms.Button()
        Me.txtSlno = New System.Windows.Forms.TextBox()
        Me.Service1 = New System.Windows.Forms.TextBox()
        Me.Service5 = New System.Windows.Forms.TextBox()
        Me.Label100 = New System.Windows.Forms.Label()
        Me.Label103 = New System.Windows.Forms.Label()
        Me.Service2 = New System.Windows.Forms.TextBox()
        Me.Service4 = New System.Windows.Forms.TextBox()
        Me.Label101 = New System.Windows.Forms.Label()
        Me.Label102 = New System.Windows.Forms.Label()
        Me.btnBack = New System.Windows.Forms.Button()
        Me.btnClear = New System.Windows.Forms.Button()
        Me.btnSave = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.txtId = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.txtDesignation = New System.Windows.Forms.TextBox()
        Me.txtName = New System.Windows.Forms.TextBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.ServiceTableAdapter = New WindowsApplication1.StaffDetailsDataSet3TableAdapters.ServiceTableAdapter()
        Me.lblOfficeName = New System.Windows.Forms.Label()
        Me.tabDetails.SuspendLayout()
        Me.TabPersonal.SuspendLayout()
        Me.TabFamily.SuspendLayout()
        Me.TabOfficial.SuspendLayout()
        Me.TabGpf.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.TabService.SuspendLayout()
        CType(Me.DgvService, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ServiceBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StaffDetailsDataSet3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'tabDetails
        '
        Me.tabDetails.Controls.Add(Me.TabPersonal)
        Me.tabDetails.Controls.Add(Me.TabFamily)
        Me.tabDetails.Controls.Add(Me.TabOfficial)
        Me.tabDetails.Controls.Add(Me.TabGpf)
        Me.tabDetails.Controls.Add(Me.TabService)
        Me.tabDetails.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tabDetails.Location = New System.Drawing.Point(20, 82)
        Me.tabDetails.Name = "tabDetails"
        Me.tabDetails.SelectedIndex = 0
        Me.tabDetails.Size = New System.Drawing.Size(989, 510)
        Me.tabDetails.TabIndex = 175
        '
        'TabPersonal
        '
        Me.TabPersonal.BackColor = System.Drawing.SystemColors.Menu
        Me.TabPersonal.Controls.Add(Me.Label9)
        Me.TabPersonal.Controls.Add(Me.Personal12)
        Me.TabPersonal.Controls.Add(Me.Personal1)
        Me.TabPersonal.Controls.Add(Me.Personal21)
        Me.TabPersonal.Controls.Add(Me.Personal20)
        Me.TabPersonal.Controls.Add(Me.Personal18)
        Me.TabPersonal.Controls.Add(Me.Personal19)
        Me.TabPersonal.Controls.Add(Me.Personal17)
        Me.TabPersonal.Controls.Add(Me.Personal26)
        Me.TabPersonal.Controls.Add(Me.Personal24)
        Me.TabPersonal.Controls.Add(Me.Personal9)
        Me.TabPersonal.Controls.Add(Me.Personal25)
        Me.TabPersonal.Controls.Add(Me.Personal11)
        Me.TabPersonal.Controls.Add(Me.Personal10)
        Me.TabPersonal.Controls.Add(Me.Personal23)
        Me.TabPersonal.Controls.Add(Me.Personal8)
        Me.TabPersonal.Controls.Add(Me.Personal22)
        Me.TabPersonal.Controls.Add(Me.Personal7)
        Me.TabPersonal.Controls.Add(Me.Personal5)
        Me.TabPersonal.Controls.Add(Me.Personal16)
        Me.TabPersonal.Controls.Add(Me.Personal4)
        Me.TabPersonal.Controls.Add(Me.Personal15)
        Me.TabPersonal.Controls.Add(Me.Label18)
        Me.TabPersonal.Controls.Add(Me.Label16)
        Me.TabPersonal.Controls.Add(Me.Label66)
        Me.TabPersonal.Controls.Add(Me.Label63)
        Me.TabPersonal.Controls.Add(Me.Label61)
        Me.TabPersonal.Controls.Add(Me.Label85)
        Me.TabPersonal.Controls.Add(Me.Label86)
        Me.TabPersonal.Controls.Add(Me.Label62)
        Me.TabPersonal.Controls.Add(Me.Label111)
        Me.TabPersonal.Controls.Add(Me.Label94)
        Me.TabPersonal.Controls.Add(Me.Label91)
        Me.TabPersonal.Controls.Add(Me.Label65)
        Me.TabPersonal.Controls.Add(Me.Label14)
        Me.TabPersonal.Controls.Add(Me.Label60)
        Me.TabPersonal.Controls.Add(Me.Label64)
        Me.TabPersonal.Controls.Add(Me.Label13)
        Me.TabPersonal.Controls.Add(Me.Label59)
        Me.TabPersonal.Controls.Add(Me.Label12)
        Me.TabPersonal.Controls.Add(Me.Label11)
        Me.TabPersonal.Controls.Add(Me.Label15)
        Me.TabPersonal.Controls.Add(Me.Personal3)
        Me.TabPersonal.Controls.Add(Me.Personal14)
        Me.TabPersonal.Controls.Add(Me.Personal2)
        Me.TabPersonal.Controls.Add(Me.Personal6)
        Me.TabPersonal.Controls.Add(Me.Personal13)
        Me.TabPersonal.Controls.Add(Me.Label8)
        Me.TabPersonal.Controls.Add(Me.Label7)
        Me.TabPersonal.Controls.Add(Me.Label6)
        Me.TabPersonal.Controls.Add(Me.Label5)
        Me.TabPersonal.Controls.Add(Me.Label4)
        Me.TabPersonal.Controls.Add(Me.Label3)
        Me.TabPersonal.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.TabPersonal.Location = New System.Drawing.Point(4, 29)
        Me.TabPersonal.Name = "TabPersonal"
        Me.TabPersonal.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPersonal.Size = New System.Drawing.Size(981, 477)
        Me.TabPersonal.TabIndex = 0
        Me.TabPersonal.Text = "Personal"
        '
        'Label9
        '
        Me.Label9.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Algerian", 20.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Red
        Me.Label9.Location = New System.Drawing.Point(10, 10)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(276, 30)
        Me.Label9.TabIndex = 172
        Me.Label9.Text = "PERSONAL DETAILS"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Personal12
        '
        Me.Personal12.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Personal12.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Personal12.FormattingEnabled = True
        Me.Personal12.Items.AddRange(New Object() {"MARRIED", "UNMARRIED"})
        Me.Personal12.Location = New System.Drawing.Point(210, 403)
        Me.Personal12.Name = "Personal12"
        Me.Personal12.Size = New System.Drawing.Size(162, 27)
        Me.Personal12.TabIndex = 11
        '
        'Personal1
        '
        Me.Personal1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Personal1.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Personal1.Items.AddRange(New Object() {"MALE", "FEMALE"})
        Me.Personal1.Location = New System.Drawing.Point(210, 50)
        Me.Personal1.Name = "Personal1"
        Me.Personal1.Size = New System.Drawing.Size(98, 27)
        Me.Personal1.TabIndex = 0
        '
        'Personal21
        '
        Me.Personal21.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Personal21.Location = New System.Drawing.Point(686, 275)
        Me.Personal21.MaxLength = 100
        Me.Personal21.Name = "Personal21"
        Me.Personal21.Size = New System.Drawing.Size(162, 26)
        Me.Personal21.TabIndex = 20
        '
        'Personal20
        '
        Me.Personal20.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Personal20.Location = New System.Drawing.Point(686, 243)
        Me.Personal20.MaxLength = 100
        Me.Personal20.Name = "Personal20"
        Me.Personal20.Size = New System.Drawing.Size(162, 26)
        Me.Personal20.TabIndex = 19
        '
        'Personal18
        '
        Me.Personal18.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Personal18.Location = New System.Drawing.Point(686, 179)
        Me.Personal18.MaxLength = 100
        Me.Personal18.Name = "Personal18"
        Me.Personal18.Size = New System.Drawing.Size(162, 26)
        Me.Personal18.TabIndex = 17
        '
        'Personal19
        '
        Me.Personal19.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Personal19.Location = New System.Drawing.Point(686, 211)
        Me.Personal19.MaxLength = 100
        Me.Personal19.Name = "Personal19"
        Me.Personal19.Size = New System.Drawing.Size(162, 26)
        Me.Personal19.TabIndex = 18
        '
        'Personal17
        '
        Me.Personal17.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Personal17.Location = New System.Drawing.Point(686, 147)
        Me.Personal17.MaxLength = 100
        Me.Personal17.Name = "Personal17"
        Me.Personal17.Size = New System.Drawing.Size(162, 26)
        Me.Personal17.TabIndex = 16
        '
        'Personal26
        '
        Me.Personal26.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Personal26.Location = New System.Drawing.Point(686, 434)
        Me.Personal26.MaxLength = 100
        Me.Personal26.Name = "Personal26"
        Me.Personal26.Size = New System.Drawing.Size(255, 26)
        Me.Personal26.TabIndex = 25
        '
        'Personal24
        '
        Me.Personal24.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Personal24.Location = New System.Drawing.Point(686, 371)
        Me.Personal24.MaxLength = 100
        Me.Personal24.Name = "Personal24"
        Me.Personal24.Size = New System.Drawing.Size(255, 26)
        Me.Personal24.TabIndex = 23
        '
        'Personal9
        '
        Me.Personal9.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Personal9.Location = New System.Drawing.Point(210, 307)
        Me.Personal9.MaxLength = 100
        Me.Personal9.Name = "Personal9"
        Me.Personal9.Size = New System.Drawing.Size(255, 26)
        Me.Personal9.TabIndex = 8
        '
        'Personal25
        '
        Me.Personal25.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Personal25.Location = New System.Drawing.Point(686, 403)
        Me.Personal25.MaxLength = 100
        Me.Personal25.Name = "Personal25"
        Me.Personal25.Size = New System.Drawing.Size(162, 26)
        Me.Personal25.TabIndex = 24
        '
        'Personal11
        '
        Me.Personal11.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Personal11.Location = New System.Drawing.Point(210, 371)
        Me.Personal11.MaxLength = 100
        Me.Personal11.Name = "Personal11"
        Me.Personal11.Size = New System.Drawing.Size(162, 26)
        Me.Personal11.TabIndex = 10
        '
        'Personal10
        '
        Me.Personal10.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Personal10.Location = New System.Drawing.Point(210, 339)
        Me.Personal10.MaxLength = 100
        Me.Personal10.Name = "Personal10"
        Me.Personal10.Size = New System.Drawing.Size(162, 26)
        Me.Personal10.TabIndex = 9
        '
        'Personal23
        '
        Me.Personal23.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Personal23.Location = New System.Drawing.Point(686, 339)
        Me.Personal23.MaxLength = 100
        Me.Personal23.Name = "Personal23"
        Me.Personal23.Size = New System.Drawing.Size(255, 26)
        Me.Personal23.TabIndex = 22
        '
        'Personal8
        '
        Me.Personal8.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Personal8.Location = New System.Drawing.Point(210, 275)
        Me.Personal8.MaxLength = 100
        Me.Personal8.Name = "Personal8"
        Me.Personal8.Size = New System.Drawing.Size(255, 26)
        Me.Personal8.TabIndex = 7
        '
        'Personal22
        '
        Me.Personal22.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Personal22.Location = New System.Drawing.Point(686, 307)
        Me.Personal22.MaxLength = 100
        Me.Personal22.Name = "Personal22"
        Me.Personal22.Size = New System.Drawing.Size(162, 26)
        Me.Personal22.TabIndex = 21
        '
        'Personal7
        '
        Me.Personal7.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Personal7.Location = New System.Drawing.Point(210, 243)
        Me.Personal7.MaxLength = 100
        Me.Personal7.Name = "Personal7"
        Me.Personal7.Size = New System.Drawing.Size(162, 26)
        Me.Personal7.TabIndex = 6
        '
        'Personal5
        '
        Me.Personal5.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Personal5.Location = New System.Drawing.Point(210, 179)
        Me.Personal5.MaxLength = 100
        Me.Personal5.Name = "Personal5"
        Me.Personal5.Size = New System.Drawing.Size(255, 26)
        Me.Personal5.TabIndex = 4
        '
        'Personal16
        '
        Me.Personal16.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Personal16.Location = New System.Drawing.Point(686, 115)
        Me.Personal16.MaxLength = 100
        Me.Personal16.Name = "Personal16"
        Me.Personal16.Size = New System.Drawing.Size(162, 26)
        Me.Personal16.TabIndex = 15
        '
        'Personal4
        '
        Me.Personal4.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Personal4.Location = New System.Drawing.Point(210, 147)
        Me.Personal4.MaxLength = 100
        Me.Personal4.Name = "Personal4"
        Me.Personal4.Size = New System.Drawing.Size(255, 26)
        Me.Personal4.TabIndex = 3
        '
        'Personal15
        '
        Me.Personal15.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Personal15.Location = New System.Drawing.Point(686, 83)
        Me.Personal15.MaxLength = 100
        Me.Personal15.Name = "Personal15"
        Me.Personal15.Size = New System.Drawing.Size(162, 26)
        Me.Personal15.TabIndex = 14
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.Blue
        Me.Label18.Location = New System.Drawing.Point(46, 246)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(93, 20)
        Me.Label18.TabIndex = 163
        Me.Label18.Text = "7. Pincode"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.Blue
        Me.Label16.Location = New System.Drawing.Point(46, 437)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(148, 20)
        Me.Label16.TabIndex = 163
        Me.Label16.Text = "13. Qualifications"
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label66.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label66.ForeColor = System.Drawing.Color.Blue
        Me.Label66.Location = New System.Drawing.Point(487, 310)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(184, 20)
        Me.Label66.TabIndex = 162
        Me.Label66.Text = "22. Bank A/c No.  -  2."
        '
        'Label63
        '
        Me.Label63.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label63.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label63.ForeColor = System.Drawing.Color.Blue
        Me.Label63.Location = New System.Drawing.Point(487, 342)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(175, 21)
        Me.Label63.TabIndex = 162
        Me.Label63.Text = "23. Assembly Const."
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label61.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label61.ForeColor = System.Drawing.Color.Blue
        Me.Label61.Location = New System.Drawing.Point(487, 278)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(184, 20)
        Me.Label61.TabIndex = 162
        Me.Label61.Text = "21. Bank A/c No.  -  1."
        '
        'Label85
        '
        Me.Label85.AutoSize = True
        Me.Label85.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label85.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label85.ForeColor = System.Drawing.Color.Blue
        Me.Label85.Location = New System.Drawing.Point(487, 406)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(140, 20)
        Me.Label85.TabIndex = 162
        Me.Label85.Text = "25. Blood Group"
        '
        'Label86
        '
        Me.Label86.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label86.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label86.ForeColor = System.Drawing.Color.Blue
        Me.Label86.Location = New System.Drawing.Point(487, 436)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(193, 23)
        Me.Label86.TabIndex = 162
        Me.Label86.Text = "26. E mail ID"
        '
        'Label62
        '
        Me.Label62.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label62.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label62.ForeColor = System.Drawing.Color.Blue
        Me.Label62.Location = New System.Drawing.Point(487, 373)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(193, 23)
        Me.Label62.TabIndex = 162
        Me.Label62.Text = "24. Parliament Const."
        '
        'Label111
        '
        Me.Label111.AutoSize = True
        Me.Label111.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label111.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label111.ForeColor = System.Drawing.Color.Blue
        Me.Label111.Location = New System.Drawing.Point(487, 246)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(107, 20)
        Me.Label111.TabIndex = 162
        Me.Label111.Text = "20. NPR No."
        '
        'Label94
        '
        Me.Label94.AutoSize = True
        Me.Label94.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label94.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label94.ForeColor = System.Drawing.Color.Blue
        Me.Label94.Location = New System.Drawing.Point(487, 182)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(167, 20)
        Me.Label94.TabIndex = 162
        Me.Label94.Text = "18. Ration Card No."
        '
        'Label91
        '
        Me.Label91.AutoSize = True
        Me.Label91.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label91.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label91.ForeColor = System.Drawing.Color.Blue
        Me.Label91.Location = New System.Drawing.Point(487, 214)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(119, 20)
        Me.Label91.TabIndex = 162
        Me.Label91.Text = "19. Adhar No."
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label65.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label65.ForeColor = System.Drawing.Color.Blue
        Me.Label65.Location = New System.Drawing.Point(487, 150)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(166, 20)
        Me.Label65.TabIndex = 162
        Me.Label65.Text = "17. Electoral ID No."
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Blue
        Me.Label14.Location = New System.Drawing.Point(46, 406)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(151, 20)
        Me.Label14.TabIndex = 164
        Me.Label14.Text = "12. Marital Status"
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label60.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label60.ForeColor = System.Drawing.Color.Blue
        Me.Label60.Location = New System.Drawing.Point(487, 118)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(106, 20)
        Me.Label60.TabIndex = 162
        Me.Label60.Text = "16. PEN No."
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label64.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label64.ForeColor = System.Drawing.Color.Blue
        Me.Label64.Location = New System.Drawing.Point(487, 86)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(106, 20)
        Me.Label64.TabIndex = 162
        Me.Label64.Text = "15. PAN No."
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Blue
        Me.Label13.Location = New System.Drawing.Point(46, 374)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(123, 20)
        Me.Label13.TabIndex = 163
        Me.Label13.Text = "11. Mobile No."
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label59.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label59.ForeColor = System.Drawing.Color.Blue
        Me.Label59.Location = New System.Drawing.Point(487, 53)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(193, 20)
        Me.Label59.TabIndex = 162
        Me.Label59.Text = "14. Driving Licence No."
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Blue
        Me.Label12.Location = New System.Drawing.Point(46, 342)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(122, 20)
        Me.Label12.TabIndex = 162
        Me.Label12.Text = "10. Phone No."
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Blue
        Me.Label11.Location = New System.Drawing.Point(46, 310)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(86, 20)
        Me.Label11.TabIndex = 161
        Me.Label11.Text = "9. District"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Blue
        Me.Label15.Location = New System.Drawing.Point(46, 278)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(72, 20)
        Me.Label15.TabIndex = 160
        Me.Label15.Text = "8. Taluk"
        '
        'Personal3
        '
        Me.Personal3.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Personal3.Location = New System.Drawing.Point(210, 115)
        Me.Personal3.MaxLength = 100
        Me.Personal3.Name = "Personal3"
        Me.Personal3.Size = New System.Drawing.Size(255, 26)
        Me.Personal3.TabIndex = 2
        '
        'Personal14
        '
        Me.Personal14.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Personal14.Location = New System.Drawing.Point(686, 50)
        Me.Personal14.MaxLength = 100
        Me.Personal14.Name = "Personal14"
        Me.Personal14.Size = New System.Drawing.Size(162, 26)
        Me.Personal14.TabIndex = 13
        '
        'Personal2
        '
        Me.Personal2.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Personal2.Location = New System.Drawing.Point(210, 83)
        Me.Personal2.MaxLength = 100
        Me.Personal2.Name = "Personal2"
        Me.Personal2.Size = New System.Drawing.Size(255, 26)
        Me.Personal2.TabIndex = 1
        '
        'Personal6
        '
        Me.Personal6.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Personal6.Location = New System.Drawing.Point(210, 211)
        Me.Personal6.MaxLength = 100
        Me.Personal6.Name = "Personal6"
        Me.Personal6.Size = New System.Drawing.Size(255, 26)
        Me.Personal6.TabIndex = 5
        '
        'Personal13
        '
        Me.Personal13.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Personal13.Location = New System.Drawing.Point(210, 434)
        Me.Personal13.MaxLength = 100
        Me.Personal13.Name = "Personal13"
        Me.Personal13.Size = New System.Drawing.Size(255, 26)
        Me.Personal13.TabIndex = 12
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Blue
        Me.Label8.Location = New System.Drawing.Point(46, 214)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(118, 20)
        Me.Label8.TabIndex = 146
        Me.Label8.Text = "6. Post Office"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Blue
        Me.Label7.Location = New System.Drawing.Point(46, 182)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(123, 20)
        Me.Label7.TabIndex = 145
        Me.Label7.Text = "5. Panchayath"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Blue
        Me.Label6.Location = New System.Drawing.Point(46, 150)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(73, 20)
        Me.Label6.TabIndex = 144
        Me.Label6.Text = "4. Place"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Blue
        Me.Label5.Location = New System.Drawing.Point(46, 118)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(122, 20)
        Me.Label5.TabIndex = 143
        Me.Label5.Text = "3. Ward Name"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Blue
        Me.Label4.Location = New System.Drawing.Point(46, 86)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(132, 20)
        Me.Label4.TabIndex = 142
        Me.Label4.Text = "2. House Name"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Blue
        Me.Label3.Location = New System.Drawing.Point(46, 53)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(59, 20)
        Me.Label3.TabIndex = 141
        Me.Label3.Text = "1. Sex"
        '
        'TabFamily
        '
        Me.TabFamily.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.TabFamily.Controls.Add(Me.Label104)
        Me.TabFamily.Controls.Add(Me.Family5)
        Me.TabFamily.Controls.Add(Me.Family4)
        Me.TabFamily.Controls.Add(Me.Family3)
        Me.TabFamily.Controls.Add(Me.Label75)
        Me.TabFamily.Controls.Add(Me.Family2)
        Me.TabFamily.Controls.Add(Me.Label74)
        Me.TabFamily.Controls.Add(Me.Label72)
        Me.TabFamily.Controls.Add(Me.Label73)
        Me.TabFamily.Controls.Add(Me.Label71)
        Me.TabFamily.Controls.Add(Me.ChildEdn5)
        Me.TabFamily.Controls.Add(Me.ChildAge5)
        Me.TabFamily.Controls.Add(Me.ChildEdn4)
        Me.TabFamily.Controls.Add(Me.ChildAge4)
        Me.TabFamily.Controls.Add(Me.ChildEdn3)
        Me.TabFamily.Controls.Add(Me.ChildAge3)
        Me.TabFamily.Controls.Add(Me.ChildEdn2)
        Me.TabFamily.Controls.Add(Me.ChildAge2)
        Me.TabFamily.Controls.Add(Me.ChildEdn1)
        Me.TabFamily.Controls.Add(Me.ChildAge1)
        Me.TabFamily.Controls.Add(Me.ChildName5)
        Me.TabFamily.Controls.Add(Me.ChildName4)
        Me.TabFamily.Controls.Add(Me.ChildName3)
        Me.TabFamily.Controls.Add(Me.Label83)
        Me.TabFamily.Controls.Add(Me.ChildName2)
        Me.TabFamily.Controls.Add(Me.Label82)
        Me.TabFamily.Controls.Add(Me.ChildName1)
        Me.TabFamily.Controls.Add(Me.Label81)
        Me.TabFamily.Controls.Add(Me.Family1)
        Me.TabFamily.Controls.Add(Me.Label80)
        Me.TabFamily.Controls.Add(Me.Label84)
        Me.TabFamily.Controls.Add(Me.Label78)
        Me.TabFamily.Controls.Add(Me.Label79)
        Me.TabFamily.Controls.Add(Me.Label77)
        Me.TabFamily.Controls.Add(Me.Label76)
        Me.TabFamily.Controls.Add(Me.Label70)
        Me.TabFamily.Location = New System.Drawing.Point(4, 29)
        Me.TabFamily.Name = "TabFamily"
        Me.TabFamily.Size = New System.Drawing.Size(981, 477)
        Me.TabFamily.TabIndex = 3
        Me.TabFamily.Text = "Family"
        '
        'Label104
        '
        Me.Label104.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label104.AutoSize = True
        Me.Label104.Font = New System.Drawing.Font("Algerian", 20.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label104.ForeColor = System.Drawing.Color.Red
        Me.Label104.Location = New System.Drawing.Point(10, 10)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(236, 30)
        Me.Label104.TabIndex = 173
        Me.Label104.Text = "FAMILY DETAILS"
        Me.Label104.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Family5
        '
        Me.Family5.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Family5.Location = New System.Drawing.Point(220, 383)
        Me.Family5.MaxLength = 100
        Me.Family5.Name = "Family5"
        Me.Family5.Size = New System.Drawing.Size(215, 26)
        Me.Family5.TabIndex = 4
        '
        'Family4
        '
        Me.Family4.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Family4.Location = New System.Drawing.Point(220, 331)
        Me.Family4.MaxLength = 100
        Me.Family4.Name = "Family4"
        Me.Family4.Size = New System.Drawing.Size(215, 26)
        Me.Family4.TabIndex = 3
        '
        'Family3
        '
        Me.Family3.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Family3.Location = New System.Drawing.Point(220, 277)
        Me.Family3.MaxLength = 100
        Me.Family3.Name = "Family3"
        Me.Family3.Size = New System.Drawing.Size(215, 26)
        Me.Family3.TabIndex = 2
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.ForeColor = System.Drawing.Color.Blue
        Me.Label75.Location = New System.Drawing.Point(58, 386)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(158, 20)
        Me.Label75.TabIndex = 0
        Me.Label75.Text = "(iii) Name of Office"
        '
        'Family2
        '
        Me.Family2.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Family2.Location = New System.Drawing.Point(220, 179)
        Me.Family2.MaxLength = 100
        Me.Family2.Name = "Family2"
        Me.Family2.Size = New System.Drawing.Size(215, 26)
        Me.Family2.TabIndex = 1
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.ForeColor = System.Drawing.Color.Blue
        Me.Label74.Location = New System.Drawing.Point(58, 334)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(125, 20)
        Me.Label74.TabIndex = 0
        Me.Label74.Text = "(ii) Occupation"
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label72.ForeColor = System.Drawing.Color.Blue
        Me.Label72.Location = New System.Drawing.Point(34, 244)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(164, 20)
        Me.Label72.TabIndex = 0
        Me.Label72.Text = "3. Spouse's Details"
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.ForeColor = System.Drawing.Color.Blue
        Me.Label73.Location = New System.Drawing.Point(58, 280)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(76, 20)
        Me.Label73.TabIndex = 0
        Me.Label73.Text = "(i) Name"
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.ForeColor = System.Drawing.Color.Blue
        Me.Label71.Location = New System.Drawing.Point(34, 182)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(149, 20)
        Me.Label71.TabIndex = 0
        Me.Label71.Text = "2. Mother's Name"
        '
        'ChildEdn5
        '
        Me.ChildEdn5.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChildEdn5.Location = New System.Drawing.Point(825, 382)
        Me.ChildEdn5.MaxLength = 100
        Me.ChildEdn5.Name = "ChildEdn5"
        Me.ChildEdn5.Size = New System.Drawing.Size(145, 26)
        Me.ChildEdn5.TabIndex = 19
        '
        'ChildAge5
        '
        Me.ChildAge5.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChildAge5.Location = New System.Drawing.Point(695, 382)
        Me.ChildAge5.MaxLength = 10
        Me.ChildAge5.Name = "ChildAge5"
        Me.ChildAge5.Size = New System.Drawing.Size(124, 26)
        Me.ChildAge5.TabIndex = 18
        '
        'ChildEdn4
        '
        Me.ChildEdn4.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChildEdn4.Location = New System.Drawing.Point(825, 340)
        Me.ChildEdn4.MaxLength = 100
        Me.ChildEdn4.Name = "ChildEdn4"
        Me.ChildEdn4.Size = New System.Drawing.Size(145, 26)
        Me.ChildEdn4.TabIndex = 16
        '
        'ChildAge4
        '
        Me.ChildAge4.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChildAge4.Location = New System.Drawing.Point(695, 340)
        Me.ChildAge4.MaxLength = 10
        Me.ChildAge4.Name = "ChildAge4"
        Me.ChildAge4.Size = New System.Drawing.Size(124, 26)
        Me.ChildAge4.TabIndex = 15
        '
        'ChildEdn3
        '
        Me.ChildEdn3.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChildEdn3.Location = New System.Drawing.Point(825, 298)
        Me.ChildEdn3.MaxLength = 100
        Me.ChildEdn3.Name = "ChildEdn3"
        Me.ChildEdn3.Size = New System.Drawing.Size(145, 26)
        Me.ChildEdn3.TabIndex = 13
        '
        'ChildAge3
        '
        Me.ChildAge3.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChildAge3.Location = New System.Drawing.Point(695, 298)
        Me.ChildAge3.MaxLength = 10
        Me.ChildAge3.Name = "ChildAge3"
        Me.ChildAge3.Size = New System.Drawing.Size(124, 26)
        Me.ChildAge3.TabIndex = 12
        '
        'ChildEdn2
        '
        Me.ChildEdn2.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChildEdn2.Location = New System.Drawing.Point(825, 256)
        Me.ChildEdn2.MaxLength = 100
        Me.ChildEdn2.Name = "ChildEdn2"
        Me.ChildEdn2.Size = New System.Drawing.Size(145, 26)
        Me.ChildEdn2.TabIndex = 10
        '
        'ChildAge2
        '
        Me.ChildAge2.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChildAge2.Location = New System.Drawing.Point(695, 256)
        Me.ChildAge2.MaxLength = 10
        Me.ChildAge2.Name = "ChildAge2"
        Me.ChildAge2.Size = New System.Drawing.Size(124, 26)
        Me.ChildAge2.TabIndex = 9
        '
        'ChildEdn1
        '
        Me.ChildEdn1.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChildEdn1.Location = New System.Drawing.Point(825, 214)
        Me.ChildEdn1.MaxLength = 100
        Me.ChildEdn1.Name = "ChildEdn1"
        Me.ChildEdn1.Size = New System.Drawing.Size(145, 26)
        Me.ChildEdn1.TabIndex = 7
        '
        'ChildAge1
        '
        Me.ChildAge1.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChildAge1.Location = New System.Drawing.Point(695, 214)
        Me.ChildAge1.MaxLength = 10
        Me.ChildAge1.Name = "ChildAge1"
        Me.ChildAge1.Size = New System.Drawing.Size(124, 26)
        Me.ChildAge1.TabIndex = 6
        '
        'ChildName5
        '
        Me.ChildName5.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChildName5.Location = New System.Drawing.Point(474, 382)
        Me.ChildName5.MaxLength = 100
        Me.ChildName5.Name = "ChildName5"
        Me.ChildName5.Size = New System.Drawing.Size(215, 26)
        Me.ChildName5.TabIndex = 17
        '
        'ChildName4
        '
        Me.ChildName4.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChildName4.Location = New System.Drawing.Point(474, 340)
        Me.ChildName4.MaxLength = 100
        Me.ChildName4.Name = "ChildName4"
        Me.ChildName4.Size = New System.Drawing.Size(215, 26)
        Me.ChildName4.TabIndex = 14
        '
        'ChildName3
        '
        Me.ChildName3.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChildName3.Location = New System.Drawing.Point(474, 298)
        Me.ChildName3.MaxLength = 100
        Me.ChildName3.Name = "ChildName3"
        Me.ChildName3.Size = New System.Drawing.Size(215, 26)
        Me.ChildName3.TabIndex = 11
        '
        'Label83
        '
        Me.Label83.AutoSize = True
        Me.Label83.ForeColor = System.Drawing.Color.Blue
        Me.Label83.Location = New System.Drawing.Point(448, 382)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(24, 20)
        Me.Label83.TabIndex = 0
        Me.Label83.Text = "5."
        '
        'ChildName2
        '
        Me.ChildName2.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChildName2.Location = New System.Drawing.Point(474, 256)
        Me.ChildName2.MaxLength = 100
        Me.ChildName2.Name = "ChildName2"
        Me.ChildName2.Size = New System.Drawing.Size(215, 26)
        Me.ChildName2.TabIndex = 8
        '
        'Label82
        '
        Me.Label82.AutoSize = True
        Me.Label82.ForeColor = System.Drawing.Color.Blue
        Me.Label82.Location = New System.Drawing.Point(448, 340)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(24, 20)
        Me.Label82.TabIndex = 0
        Me.Label82.Text = "4."
        '
        'ChildName1
        '
        Me.ChildName1.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChildName1.Location = New System.Drawing.Point(474, 214)
        Me.ChildName1.MaxLength = 100
        Me.ChildName1.Name = "ChildName1"
        Me.ChildName1.Size = New System.Drawing.Size(215, 26)
        Me.ChildName1.TabIndex = 5
        '
        'Label81
        '
        Me.Label81.AutoSize = True
        Me.Label81.ForeColor = System.Drawing.Color.Blue
        Me.Label81.Location = New System.Drawing.Point(448, 298)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(24, 20)
        Me.Label81.TabIndex = 0
        Me.Label81.Text = "3."
        '
        'Family1
        '
        Me.Family1.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Family1.Location = New System.Drawing.Point(220, 131)
        Me.Family1.MaxLength = 100
        Me.Family1.Name = "Family1"
        Me.Family1.Size = New System.Drawing.Size(215, 26)
        Me.Family1.TabIndex = 0
        '
        'Label80
        '
        Me.Label80.AutoSize = True
        Me.Label80.ForeColor = System.Drawing.Color.Blue
        Me.Label80.Location = New System.Drawing.Point(448, 256)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(24, 20)
        Me.Label80.TabIndex = 0
        Me.Label80.Text = "2."
        '
        'Label84
        '
        Me.Label84.AutoSize = True
        Me.Label84.ForeColor = System.Drawing.Color.Blue
        Me.Label84.Location = New System.Drawing.Point(825, 174)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(104, 40)
        Me.Label84.TabIndex = 0
        Me.Label84.Text = "Educational" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Status"
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.ForeColor = System.Drawing.Color.Blue
        Me.Label78.Location = New System.Drawing.Point(691, 165)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(112, 40)
        Me.Label78.TabIndex = 0
        Me.Label78.Text = "Date of Birth" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(dd/mm/yyyy)"
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.ForeColor = System.Drawing.Color.Blue
        Me.Label79.Location = New System.Drawing.Point(448, 214)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(24, 20)
        Me.Label79.TabIndex = 0
        Me.Label79.Text = "1."
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.ForeColor = System.Drawing.Color.Blue
        Me.Label77.Location = New System.Drawing.Point(470, 187)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(55, 20)
        Me.Label77.TabIndex = 0
        Me.Label77.Text = "Name"
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label76.ForeColor = System.Drawing.Color.Blue
        Me.Label76.Location = New System.Drawing.Point(448, 146)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(169, 20)
        Me.Label76.TabIndex = 0
        Me.Label76.Text = "4. Children's Details"
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.ForeColor = System.Drawing.Color.Blue
        Me.Label70.Location = New System.Drawing.Point(34, 134)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(141, 20)
        Me.Label70.TabIndex = 0
        Me.Label70.Text = "1.Father's Name"
        '
        'TabOfficial
        '
        Me.TabOfficial.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.TabOfficial.Controls.Add(Me.Label105)
        Me.TabOfficial.Controls.Add(Me.Official13)
        Me.TabOfficial.Controls.Add(Me.Label98)
        Me.TabOfficial.Controls.Add(Me.Official12)
        Me.TabOfficial.Controls.Add(Me.Label97)
        Me.TabOfficial.Controls.Add(Me.Official11)
        Me.TabOfficial.Controls.Add(Me.Label96)
        Me.TabOfficial.Controls.Add(Me.Label93)
        Me.TabOfficial.Controls.Add(Me.Label92)
        Me.TabOfficial.Controls.Add(Me.Label90)
        Me.TabOfficial.Controls.Add(Me.Label89)
        Me.TabOfficial.Controls.Add(Me.Label88)
        Me.TabOfficial.Controls.Add(Me.Label113)
        Me.TabOfficial.Controls.Add(Me.Label110)
        Me.TabOfficial.Controls.Add(Me.Label87)
        Me.TabOfficial.Controls.Add(Me.Official10)
        Me.TabOfficial.Controls.Add(Me.Official9)
        Me.TabOfficial.Controls.Add(Me.Official8)
        Me.TabOfficial.Controls.Add(Me.Official6)
        Me.TabOfficial.Controls.Add(Me.Official5)
        Me.TabOfficial.Controls.Add(Me.Official4)
        Me.TabOfficial.Controls.Add(Me.Official3)
        Me.TabOfficial.Controls.Add(Me.Official7)
        Me.TabOfficial.Controls.Add(Me.Official1)
        Me.TabOfficial.Controls.Add(Me.Official2)
        Me.TabOfficial.Controls.Add(Me.Label25)
        Me.TabOfficial.Controls.Add(Me.Label95)
        Me.TabOfficial.Controls.Add(Me.Label26)
        Me.TabOfficial.Controls.Add(Me.Label20)
        Me.TabOfficial.Controls.Add(Me.Label27)
        Me.TabOfficial.Controls.Add(Me.Label68)
        Me.TabOfficial.Controls.Add(Me.Label67)
        Me.TabOfficial.Controls.Add(Me.Label19)
        Me.TabOfficial.Controls.Add(Me.Label29)
        Me.TabOfficial.Controls.Add(Me.Label112)
        Me.TabOfficial.Controls.Add(Me.Label30)
        Me.TabOfficial.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TabOfficial.Location = New System.Drawing.Point(4, 29)
        Me.TabOfficial.Name = "TabOfficial"
        Me.TabOfficial.Size = New System.Drawing.Size(981, 477)
        Me.TabOfficial.TabIndex = 1
        Me.TabOfficial.Text = "Official"
        '
        'Label105
        '
        Me.Label105.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label105.AutoSize = True
        Me.Label105.BackColor = System.Drawing.Color.Honeydew
        Me.Label105.Font = New System.Drawing.Font("Algerian", 20.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label105.ForeColor = System.Drawing.Color.Red
        Me.Label105.Location = New System.Drawing.Point(10, 10)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(257, 30)
        Me.Label105.TabIndex = 176
        Me.Label105.Text = "OFFICIAL DETAILS"
        Me.Label105.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Official13
        '
        Me.Official13.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Official13.Location = New System.Drawing.Point(742, 431)
        Me.Official13.MaxLength = 100
        Me.Official13.Name = "Official13"
        Me.Official13.Size = New System.Drawing.Size(123, 26)
        Me.Official13.TabIndex = 12
        '
        'Label98
        '
        Me.Label98.AutoSize = True
        Me.Label98.BackColor = System.Drawing.Color.Honeydew
        Me.Label98.Location = New System.Drawing.Point(672, 434)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(67, 20)
        Me.Label98.TabIndex = 174
        Me.Label98.Text = "GE No."
        '
        'Official12
        '
        Me.Official12.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Official12.Location = New System.Drawing.Point(485, 431)
        Me.Official12.MaxLength = 100
        Me.Official12.Name = "Official12"
        Me.Official12.Size = New System.Drawing.Size(123, 26)
        Me.Official12.TabIndex = 11
        '
        'Label97
        '
        Me.Label97.AutoSize = True
        Me.Label97.BackColor = System.Drawing.Color.Honeydew
        Me.Label97.Location = New System.Drawing.Point(389, 434)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(95, 20)
        Me.Label97.TabIndex = 174
        Me.Label97.Text = "DDO Code"
        '
        'Official11
        '
        Me.Official11.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Official11.Location = New System.Drawing.Point(213, 431)
        Me.Official11.MaxLength = 100
        Me.Official11.Name = "Official11"
        Me.Official11.Size = New System.Drawing.Size(123, 26)
        Me.Official11.TabIndex = 10
        '
        'Label96
        '
        Me.Label96.AutoSize = True
        Me.Label96.BackColor = System.Drawing.Color.Honeydew
        Me.Label96.Location = New System.Drawing.Point(116, 434)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(94, 20)
        Me.Label96.TabIndex = 174
        Me.Label96.Text = "SDO Code"
        '
        'Label93
        '
        Me.Label93.BackColor = System.Drawing.Color.Honeydew
        Me.Label93.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label93.ForeColor = System.Drawing.Color.Maroon
        Me.Label93.Location = New System.Drawing.Point(697, 229)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(95, 20)
        Me.Label93.TabIndex = 173
        Me.Label93.Text = "dd/mm/yyyy"
        Me.Label93.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label92
        '
        Me.Label92.BackColor = System.Drawing.Color.Honeydew
        Me.Label92.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label92.ForeColor = System.Drawing.Color.Maroon
        Me.Label92.Location = New System.Drawing.Point(697, 166)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(95, 20)
        Me.Label92.TabIndex = 173
        Me.Label92.Text = "dd/mm/yyyy"
        Me.Label92.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label90
        '
        Me.Label90.BackColor = System.Drawing.Color.Honeydew
        Me.Label90.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label90.ForeColor = System.Drawing.Color.Maroon
        Me.Label90.Location = New System.Drawing.Point(354, 354)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(95, 20)
        Me.Label90.TabIndex = 173
        Me.Label90.Text = "dd/mm/yyyy"
        Me.Label90.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label89
        '
        Me.Label89.BackColor = System.Drawing.Color.Honeydew
        Me.Label89.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label89.ForeColor = System.Drawing.Color.Maroon
        Me.Label89.Location = New System.Drawing.Point(354, 291)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(95, 20)
        Me.Label89.TabIndex = 173
        Me.Label89.Text = "dd/mm/yyyy"
        Me.Label89.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label88
        '
        Me.Label88.BackColor = System.Drawing.Color.Honeydew
        Me.Label88.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label88.ForeColor = System.Drawing.Color.Maroon
        Me.Label88.Location = New System.Drawing.Point(354, 229)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(95, 20)
        Me.Label88.TabIndex = 173
        Me.Label88.Text = "dd/mm/yyyy"
        Me.Label88.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label113
        '
        Me.Label113.BackColor = System.Drawing.Color.Honeydew
        Me.Label113.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label113.ForeColor = System.Drawing.Color.Maroon
        Me.Label113.Location = New System.Drawing.Point(354, 41)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(95, 20)
        Me.Label113.TabIndex = 173
        Me.Label113.Text = "dd/mm/yyyy"
        Me.Label113.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label110
        '
        Me.Label110.BackColor = System.Drawing.Color.Honeydew
        Me.Label110.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label110.ForeColor = System.Drawing.Color.Maroon
        Me.Label110.Location = New System.Drawing.Point(354, 104)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(95, 20)
        Me.Label110.TabIndex = 173
        Me.Label110.Text = "dd/mm/yyyy"
        Me.Label110.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label87
        '
        Me.Label87.BackColor = System.Drawing.Color.Honeydew
        Me.Label87.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label87.ForeColor = System.Drawing.Color.Maroon
        Me.Label87.Location = New System.Drawing.Point(354, 167)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(95, 20)
        Me.Label87.TabIndex = 173
        Me.Label87.Text = "dd/mm/yyyy"
        Me.Label87.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Official10
        '
        Me.Official10.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.Official10.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Official10.Location = New System.Drawing.Point(696, 252)
        Me.Official10.MaxLength = 10
        Me.Official10.Name = "Official10"
        Me.Official10.Size = New System.Drawing.Size(96, 26)
        Me.Official10.TabIndex = 9
        '
        'Official9
        '
        Me.Official9.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.Official9.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Official9.Location = New System.Drawing.Point(696, 189)
        Me.Official9.MaxLength = 10
        Me.Official9.Name = "Official9"
        Me.Official9.Size = New System.Drawing.Size(96, 26)
        Me.Official9.TabIndex = 8
        '
        'Official8
        '
        Me.Official8.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.Official8.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Official8.Location = New System.Drawing.Point(696, 126)
        Me.Official8.MaxLength = 10
        Me.Official8.Name = "Official8"
        Me.Official8.Size = New System.Drawing.Size(96, 26)
        Me.Official8.TabIndex = 7
        '
        'Official6
        '
        Me.Official6.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.Official6.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Official6.Location = New System.Drawing.Point(353, 378)
        Me.Official6.MaxLength = 10
        Me.Official6.Name = "Official6"
        Me.Official6.Size = New System.Drawing.Size(96, 26)
        Me.Official6.TabIndex = 5
        '
        'Official5
        '
        Me.Official5.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.Official5.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Official5.Location = New System.Drawing.Point(353, 315)
        Me.Official5.MaxLength = 10
        Me.Official5.Name = "Official5"
        Me.Official5.Size = New System.Drawing.Size(96, 26)
        Me.Official5.TabIndex = 4
        '
        'Official4
        '
        Me.Official4.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.Official4.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Official4.Location = New System.Drawing.Point(353, 252)
        Me.Official4.MaxLength = 10
        Me.Official4.Name = "Official4"
        Me.Official4.Size = New System.Drawing.Size(96, 26)
        Me.Official4.TabIndex = 3
        '
        'Official3
        '
        Me.Official3.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.Official3.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Official3.Location = New System.Drawing.Point(353, 189)
        Me.Official3.MaxLength = 10
        Me.Official3.Name = "Official3"
        Me.Official3.Size = New System.Drawing.Size(96, 26)
        Me.Official3.TabIndex = 2
        '
        'Official7
        '
        Me.Official7.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Official7.Location = New System.Drawing.Point(696, 63)
        Me.Official7.MaxLength = 100
        Me.Official7.Name = "Official7"
        Me.Official7.Size = New System.Drawing.Size(242, 26)
        Me.Official7.TabIndex = 6
        '
        'Official1
        '
        Me.Official1.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Official1.Location = New System.Drawing.Point(353, 63)
        Me.Official1.MaxLength = 10
        Me.Official1.Name = "Official1"
        Me.Official1.Size = New System.Drawing.Size(96, 26)
        Me.Official1.TabIndex = 0
        '
        'Official2
        '
        Me.Official2.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Official2.Location = New System.Drawing.Point(353, 126)
        Me.Official2.MaxLength = 10
        Me.Official2.Name = "Official2"
        Me.Official2.Size = New System.Drawing.Size(96, 26)
        Me.Official2.TabIndex = 1
        '
        'Label25
        '
        Me.Label25.BackColor = System.Drawing.Color.Honeydew
        Me.Label25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label25.Location = New System.Drawing.Point(485, 128)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(207, 23)
        Me.Label25.TabIndex = 152
        Me.Label25.Text = "8. Basic Pay"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label95
        '
        Me.Label95.AutoSize = True
        Me.Label95.BackColor = System.Drawing.Color.Honeydew
        Me.Label95.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label95.ForeColor = System.Drawing.Color.DarkMagenta
        Me.Label95.Location = New System.Drawing.Point(462, 395)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(218, 25)
        Me.Label95.TabIndex = 151
        Me.Label95.Text = "For Gazetted Officers"
        '
        'Label26
        '
        Me.Label26.BackColor = System.Drawing.Color.Honeydew
        Me.Label26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label26.Location = New System.Drawing.Point(485, 191)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(207, 23)
        Me.Label26.TabIndex = 151
        Me.Label26.Text = "9. Date of increment"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.Color.Honeydew
        Me.Label20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label20.Location = New System.Drawing.Point(42, 254)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(306, 23)
        Me.Label20.TabIndex = 150
        Me.Label20.Text = "4. Date of Entry in the Present Dept."
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label27
        '
        Me.Label27.BackColor = System.Drawing.Color.Honeydew
        Me.Label27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label27.Location = New System.Drawing.Point(485, 254)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(207, 23)
        Me.Label27.TabIndex = 150
        Me.Label27.Text = "10. Date of Retirement"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label68
        '
        Me.Label68.BackColor = System.Drawing.Color.Honeydew
        Me.Label68.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label68.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label68.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label68.Location = New System.Drawing.Point(42, 380)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(306, 23)
        Me.Label68.TabIndex = 149
        Me.Label68.Text = "6. Date of Entry in the Present office"
        Me.Label68.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label67
        '
        Me.Label67.BackColor = System.Drawing.Color.Honeydew
        Me.Label67.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label67.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label67.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label67.Location = New System.Drawing.Point(42, 191)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(306, 23)
        Me.Label67.TabIndex = 148
        Me.Label67.Text = "3. Date of Continuous Service"
        Me.Label67.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.Color.Honeydew
        Me.Label19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label19.Location = New System.Drawing.Point(485, 65)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(207, 23)
        Me.Label19.TabIndex = 148
        Me.Label19.Text = "7. Scale of Pay"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label29
        '
        Me.Label29.BackColor = System.Drawing.Color.Honeydew
        Me.Label29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label29.Location = New System.Drawing.Point(42, 317)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(306, 23)
        Me.Label29.TabIndex = 148
        Me.Label29.Text = "5. Date of Entry in the Present Post."
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label112
        '
        Me.Label112.BackColor = System.Drawing.Color.Honeydew
        Me.Label112.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label112.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label112.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label112.Location = New System.Drawing.Point(42, 65)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(306, 23)
        Me.Label112.TabIndex = 147
        Me.Label112.Text = "1. Date of Birth"
        Me.Label112.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label30
        '
        Me.Label30.BackColor = System.Drawing.Color.Honeydew
        Me.Label30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label30.Location = New System.Drawing.Point(42, 128)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(306, 23)
        Me.Label30.TabIndex = 147
        Me.Label30.Text = "2. Date of Entry in Service"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TabGpf
        '
        Me.TabGpf.BackColor = System.Drawing.Color.Khaki
        Me.TabGpf.Controls.Add(Me.Label106)
        Me.TabGpf.Controls.Add(Me.GroupBox3)
        Me.TabGpf.Controls.Add(Me.GroupBox2)
        Me.TabGpf.Controls.Add(Me.GroupBox1)
        Me.TabGpf.Location = New System.Drawing.Point(4, 29)
        Me.TabGpf.Name = "TabGpf"
        Me.TabGpf.Size = New System.Drawing.Size(981, 477)
        Me.TabGpf.TabIndex = 2
        Me.TabGpf.Text = "Deductions"
        Me.TabGpf.UseVisualStyleBackColor = True
        '
        'Label106
        '
        Me.Label106.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label106.AutoSize = True
        Me.Label106.Font = New System.Drawing.Font("Algerian", 20.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label106.ForeColor = System.Drawing.Color.Red
        Me.Label106.Location = New System.Drawing.Point(10, 10)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(282, 30)
        Me.Label106.TabIndex = 213
        Me.Label106.Text = "DEDUCTION DETAILS"
        Me.Label106.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.Color.PowderBlue
        Me.GroupBox3.Controls.Add(Me.HbaNo)
        Me.GroupBox3.Controls.Add(Me.FbsNo)
        Me.GroupBox3.Controls.Add(Me.GpfNo)
        Me.GroupBox3.Controls.Add(Me.HbaAmt)
        Me.GroupBox3.Controls.Add(Me.GpfTotal)
        Me.GroupBox3.Controls.Add(Me.FbsAmt)
        Me.GroupBox3.Controls.Add(Me.Label24)
        Me.GroupBox3.Controls.Add(Me.Label38)
        Me.GroupBox3.Controls.Add(Me.Label28)
        Me.GroupBox3.Controls.Add(Me.GpfAmt)
        Me.GroupBox3.Controls.Add(Me.Label36)
        Me.GroupBox3.Controls.Add(Me.Label39)
        Me.GroupBox3.Controls.Add(Me.Label34)
        Me.GroupBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.ForeColor = System.Drawing.Color.Red
        Me.GroupBox3.Location = New System.Drawing.Point(20, 62)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(310, 401)
        Me.GroupBox3.TabIndex = 212
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "GPF,FBS"
        '
        'HbaNo
        '
        Me.HbaNo.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HbaNo.Location = New System.Drawing.Point(61, 250)
        Me.HbaNo.MaxLength = 100
        Me.HbaNo.Name = "HbaNo"
        Me.HbaNo.Size = New System.Drawing.Size(138, 26)
        Me.HbaNo.TabIndex = 4
        '
        'FbsNo
        '
        Me.FbsNo.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FbsNo.Location = New System.Drawing.Point(61, 180)
        Me.FbsNo.MaxLength = 100
        Me.FbsNo.Name = "FbsNo"
        Me.FbsNo.Size = New System.Drawing.Size(138, 26)
        Me.FbsNo.TabIndex = 2
        '
        'GpfNo
        '
        Me.GpfNo.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GpfNo.Location = New System.Drawing.Point(61, 110)
        Me.GpfNo.MaxLength = 100
        Me.GpfNo.Name = "GpfNo"
        Me.GpfNo.Size = New System.Drawing.Size(138, 26)
        Me.GpfNo.TabIndex = 0
        '
        'HbaAmt
        '
        Me.HbaAmt.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.HbaAmt.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HbaAmt.Location = New System.Drawing.Point(205, 250)
        Me.HbaAmt.MaxLength = 10
        Me.HbaAmt.Name = "HbaAmt"
        Me.HbaAmt.Size = New System.Drawing.Size(60, 26)
        Me.HbaAmt.TabIndex = 5
        '
        'GpfTotal
        '
        Me.GpfTotal.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.GpfTotal.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GpfTotal.ForeColor = System.Drawing.Color.Purple
        Me.GpfTotal.Location = New System.Drawing.Point(205, 350)
        Me.GpfTotal.Name = "GpfTotal"
        Me.GpfTotal.ReadOnly = True
        Me.GpfTotal.Size = New System.Drawing.Size(60, 26)
        Me.GpfTotal.TabIndex = 34
        Me.GpfTotal.TabStop = False
        '
        'FbsAmt
        '
        Me.FbsAmt.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.FbsAmt.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FbsAmt.Location = New System.Drawing.Point(205, 180)
        Me.FbsAmt.MaxLength = 10
        Me.FbsAmt.Name = "FbsAmt"
        Me.FbsAmt.Size = New System.Drawing.Size(60, 26)
        Me.FbsAmt.TabIndex = 3
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Arial Black", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.Purple
        Me.Label24.Location = New System.Drawing.Point(129, 350)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(68, 23)
        Me.Label24.TabIndex = 248
        Me.Label24.Text = "TOTAL"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.ForeColor = System.Drawing.Color.Blue
        Me.Label38.Location = New System.Drawing.Point(71, 87)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(107, 20)
        Me.Label38.TabIndex = 248
        Me.Label38.Text = "Account No."
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.ForeColor = System.Drawing.Color.Blue
        Me.Label28.Location = New System.Drawing.Point(11, 250)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(46, 20)
        Me.Label28.TabIndex = 247
        Me.Label28.Text = "HBA"
        '
        'GpfAmt
        '
        Me.GpfAmt.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.GpfAmt.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GpfAmt.Location = New System.Drawing.Point(205, 110)
        Me.GpfAmt.MaxLength = 10
        Me.GpfAmt.Name = "GpfAmt"
        Me.GpfAmt.Size = New System.Drawing.Size(60, 26)
        Me.GpfAmt.TabIndex = 1
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.ForeColor = System.Drawing.Color.Blue
        Me.Label36.Location = New System.Drawing.Point(11, 180)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(44, 20)
        Me.Label36.TabIndex = 247
        Me.Label36.Text = "FBS"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.ForeColor = System.Drawing.Color.Blue
        Me.Label39.Location = New System.Drawing.Point(203, 88)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(98, 17)
        Me.Label39.TabIndex = 245
        Me.Label39.Text = "Subscription"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.ForeColor = System.Drawing.Color.Blue
        Me.Label34.Location = New System.Drawing.Point(9, 110)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(45, 20)
        Me.Label34.TabIndex = 244
        Me.Label34.Text = "GPF"
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.PowderBlue
        Me.GroupBox2.Controls.Add(Me.LicTotal)
        Me.GroupBox2.Controls.Add(Me.Label57)
        Me.GroupBox2.Controls.Add(Me.LicNo10)
        Me.GroupBox2.Controls.Add(Me.LicNo5)
        Me.GroupBox2.Controls.Add(Me.LicNo9)
        Me.GroupBox2.Controls.Add(Me.LicNo4)
        Me.GroupBox2.Controls.Add(Me.Label54)
        Me.GroupBox2.Controls.Add(Me.Label49)
        Me.GroupBox2.Controls.Add(Me.LicNo8)
        Me.GroupBox2.Controls.Add(Me.LicNo3)
        Me.GroupBox2.Controls.Add(Me.Label53)
        Me.GroupBox2.Controls.Add(Me.Label48)
        Me.GroupBox2.Controls.Add(Me.LicNo7)
        Me.GroupBox2.Controls.Add(Me.LicNo2)
        Me.GroupBox2.Controls.Add(Me.Label52)
        Me.GroupBox2.Controls.Add(Me.Label47)
        Me.GroupBox2.Controls.Add(Me.LicNo6)
        Me.GroupBox2.Controls.Add(Me.LicNo1)
        Me.GroupBox2.Controls.Add(Me.Label51)
        Me.GroupBox2.Controls.Add(Me.Label46)
        Me.GroupBox2.Controls.Add(Me.Label50)
        Me.GroupBox2.Controls.Add(Me.Label45)
        Me.GroupBox2.Controls.Add(Me.LicAmt10)
        Me.GroupBox2.Controls.Add(Me.LicAmt5)
        Me.GroupBox2.Controls.Add(Me.Label44)
        Me.GroupBox2.Controls.Add(Me.LicAmt9)
        Me.GroupBox2.Controls.Add(Me.LicAmt4)
        Me.GroupBox2.Controls.Add(Me.LicAmt8)
        Me.GroupBox2.Controls.Add(Me.LicAmt3)
        Me.GroupBox2.Controls.Add(Me.LicAmt7)
        Me.GroupBox2.Controls.Add(Me.LicAmt2)
        Me.GroupBox2.Controls.Add(Me.LicAmt6)
        Me.GroupBox2.Controls.Add(Me.LicAmt1)
        Me.GroupBox2.Controls.Add(Me.Label42)
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.ForeColor = System.Drawing.Color.Red
        Me.GroupBox2.Location = New System.Drawing.Point(650, 62)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(310, 401)
        Me.GroupBox2.TabIndex = 177
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "LIC"
        '
        'LicTotal
        '
        Me.LicTotal.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.LicTotal.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LicTotal.ForeColor = System.Drawing.Color.Purple
        Me.LicTotal.Location = New System.Drawing.Point(211, 350)
        Me.LicTotal.Name = "LicTotal"
        Me.LicTotal.ReadOnly = True
        Me.LicTotal.Size = New System.Drawing.Size(60, 26)
        Me.LicTotal.TabIndex = 259
        Me.LicTotal.TabStop = False
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Font = New System.Drawing.Font("Arial Black", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.ForeColor = System.Drawing.Color.Purple
        Me.Label57.Location = New System.Drawing.Point(138, 350)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(68, 23)
        Me.Label57.TabIndex = 260
        Me.Label57.Text = "TOTAL"
        '
        'LicNo10
        '
        Me.LicNo10.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LicNo10.Location = New System.Drawing.Point(69, 295)
        Me.LicNo10.MaxLength = 100
        Me.LicNo10.Name = "LicNo10"
        Me.LicNo10.Size = New System.Drawing.Size(138, 26)
        Me.LicNo10.TabIndex = 18
        '
        'LicNo5
        '
        Me.LicNo5.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LicNo5.Location = New System.Drawing.Point(69, 155)
        Me.LicNo5.MaxLength = 100
        Me.LicNo5.Name = "LicNo5"
        Me.LicNo5.Size = New System.Drawing.Size(138, 26)
        Me.LicNo5.TabIndex = 8
        '
        'LicNo9
        '
        Me.LicNo9.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LicNo9.Location = New System.Drawing.Point(69, 267)
        Me.LicNo9.MaxLength = 100
        Me.LicNo9.Name = "LicNo9"
        Me.LicNo9.Size = New System.Drawing.Size(138, 26)
        Me.LicNo9.TabIndex = 16
        '
        'LicNo4
        '
        Me.LicNo4.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LicNo4.Location = New System.Drawing.Point(69, 127)
        Me.LicNo4.MaxLength = 100
        Me.LicNo4.Name = "LicNo4"
        Me.LicNo4.Size = New System.Drawing.Size(138, 26)
        Me.LicNo4.TabIndex = 6
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.ForeColor = System.Drawing.Color.Blue
        Me.Label54.Location = New System.Drawing.Point(25, 295)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(38, 22)
        Me.Label54.TabIndex = 250
        Me.Label54.Text = "10."
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.ForeColor = System.Drawing.Color.Blue
        Me.Label49.Location = New System.Drawing.Point(36, 153)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(27, 22)
        Me.Label49.TabIndex = 251
        Me.Label49.Text = "5."
        '
        'LicNo8
        '
        Me.LicNo8.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LicNo8.Location = New System.Drawing.Point(69, 239)
        Me.LicNo8.MaxLength = 100
        Me.LicNo8.Name = "LicNo8"
        Me.LicNo8.Size = New System.Drawing.Size(138, 26)
        Me.LicNo8.TabIndex = 14
        '
        'LicNo3
        '
        Me.LicNo3.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LicNo3.Location = New System.Drawing.Point(69, 99)
        Me.LicNo3.MaxLength = 100
        Me.LicNo3.Name = "LicNo3"
        Me.LicNo3.Size = New System.Drawing.Size(138, 26)
        Me.LicNo3.TabIndex = 4
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.ForeColor = System.Drawing.Color.Blue
        Me.Label53.Location = New System.Drawing.Point(36, 265)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(27, 22)
        Me.Label53.TabIndex = 249
        Me.Label53.Text = "9."
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.ForeColor = System.Drawing.Color.Blue
        Me.Label48.Location = New System.Drawing.Point(36, 125)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(27, 22)
        Me.Label48.TabIndex = 248
        Me.Label48.Text = "4."
        '
        'LicNo7
        '
        Me.LicNo7.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LicNo7.Location = New System.Drawing.Point(69, 211)
        Me.LicNo7.MaxLength = 100
        Me.LicNo7.Name = "LicNo7"
        Me.LicNo7.Size = New System.Drawing.Size(138, 26)
        Me.LicNo7.TabIndex = 12
        '
        'LicNo2
        '
        Me.LicNo2.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LicNo2.Location = New System.Drawing.Point(69, 71)
        Me.LicNo2.MaxLength = 100
        Me.LicNo2.Name = "LicNo2"
        Me.LicNo2.Size = New System.Drawing.Size(138, 26)
        Me.LicNo2.TabIndex = 2
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.ForeColor = System.Drawing.Color.Blue
        Me.Label52.Location = New System.Drawing.Point(36, 237)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(27, 22)
        Me.Label52.TabIndex = 256
        Me.Label52.Text = "8."
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.ForeColor = System.Drawing.Color.Blue
        Me.Label47.Location = New System.Drawing.Point(36, 97)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(27, 22)
        Me.Label47.TabIndex = 257
        Me.Label47.Text = "3."
        '
        'LicNo6
        '
        Me.LicNo6.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LicNo6.Location = New System.Drawing.Point(69, 183)
        Me.LicNo6.MaxLength = 100
        Me.LicNo6.Name = "LicNo6"
        Me.LicNo6.Size = New System.Drawing.Size(138, 26)
        Me.LicNo6.TabIndex = 10
        '
        'LicNo1
        '
        Me.LicNo1.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LicNo1.Location = New System.Drawing.Point(69, 43)
        Me.LicNo1.MaxLength = 100
        Me.LicNo1.Name = "LicNo1"
        Me.LicNo1.Size = New System.Drawing.Size(138, 26)
        Me.LicNo1.TabIndex = 0
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.ForeColor = System.Drawing.Color.Blue
        Me.Label51.Location = New System.Drawing.Point(36, 209)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(27, 22)
        Me.Label51.TabIndex = 252
        Me.Label51.Text = "7."
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.ForeColor = System.Drawing.Color.Blue
        Me.Label46.Location = New System.Drawing.Point(36, 71)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(27, 22)
        Me.Label46.TabIndex = 258
        Me.Label46.Text = "2."
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.ForeColor = System.Drawing.Color.Blue
        Me.Label50.Location = New System.Drawing.Point(36, 181)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(27, 22)
        Me.Label50.TabIndex = 254
        Me.Label50.Text = "6."
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.ForeColor = System.Drawing.Color.Blue
        Me.Label45.Location = New System.Drawing.Point(36, 43)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(27, 22)
        Me.Label45.TabIndex = 255
        Me.Label45.Text = "1."
        '
        'LicAmt10
        '
        Me.LicAmt10.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.LicAmt10.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LicAmt10.Location = New System.Drawing.Point(211, 295)
        Me.LicAmt10.MaxLength = 10
        Me.LicAmt10.Name = "LicAmt10"
        Me.LicAmt10.Size = New System.Drawing.Size(60, 26)
        Me.LicAmt10.TabIndex = 19
        '
        'LicAmt5
        '
        Me.LicAmt5.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.LicAmt5.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LicAmt5.Location = New System.Drawing.Point(211, 155)
        Me.LicAmt5.MaxLength = 10
        Me.LicAmt5.Name = "LicAmt5"
        Me.LicAmt5.Size = New System.Drawing.Size(60, 26)
        Me.LicAmt5.TabIndex = 9
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.ForeColor = System.Drawing.Color.Blue
        Me.Label44.Location = New System.Drawing.Point(99, 22)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(87, 20)
        Me.Label44.TabIndex = 253
        Me.Label44.Text = "Policy No."
        '
        'LicAmt9
        '
        Me.LicAmt9.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.LicAmt9.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LicAmt9.Location = New System.Drawing.Point(211, 267)
        Me.LicAmt9.MaxLength = 10
        Me.LicAmt9.Name = "LicAmt9"
        Me.LicAmt9.Size = New System.Drawing.Size(60, 26)
        Me.LicAmt9.TabIndex = 17
        '
        'LicAmt4
        '
        Me.LicAmt4.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.LicAmt4.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LicAmt4.Location = New System.Drawing.Point(211, 127)
        Me.LicAmt4.MaxLength = 10
        Me.LicAmt4.Name = "LicAmt4"
        Me.LicAmt4.Size = New System.Drawing.Size(60, 26)
        Me.LicAmt4.TabIndex = 7
        '
        'LicAmt8
        '
        Me.LicAmt8.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.LicAmt8.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LicAmt8.Location = New System.Drawing.Point(211, 239)
        Me.LicAmt8.MaxLength = 10
        Me.LicAmt8.Name = "LicAmt8"
        Me.LicAmt8.Size = New System.Drawing.Size(60, 26)
        Me.LicAmt8.TabIndex = 15
        '
        'LicAmt3
        '
        Me.LicAmt3.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.LicAmt3.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LicAmt3.Location = New System.Drawing.Point(211, 99)
        Me.LicAmt3.MaxLength = 10
        Me.LicAmt3.Name = "LicAmt3"
        Me.LicAmt3.Size = New System.Drawing.Size(60, 26)
        Me.LicAmt3.TabIndex = 5
        '
        'LicAmt7
        '
        Me.LicAmt7.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.LicAmt7.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LicAmt7.Location = New System.Drawing.Point(211, 211)
        Me.LicAmt7.MaxLength = 10
        Me.LicAmt7.Name = "LicAmt7"
        Me.LicAmt7.Size = New System.Drawing.Size(60, 26)
        Me.LicAmt7.TabIndex = 13
        '
        'LicAmt2
        '
        Me.LicAmt2.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.LicAmt2.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LicAmt2.Location = New System.Drawing.Point(211, 71)
        Me.LicAmt2.MaxLength = 10
        Me.LicAmt2.Name = "LicAmt2"
        Me.LicAmt2.Size = New System.Drawing.Size(60, 26)
        Me.LicAmt2.TabIndex = 3
        '
        'LicAmt6
        '
        Me.LicAmt6.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.LicAmt6.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LicAmt6.Location = New System.Drawing.Point(211, 183)
        Me.LicAmt6.MaxLength = 10
        Me.LicAmt6.Name = "LicAmt6"
        Me.LicAmt6.Size = New System.Drawing.Size(60, 26)
        Me.LicAmt6.TabIndex = 11
        '
        'LicAmt1
        '
        Me.LicAmt1.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.LicAmt1.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LicAmt1.Location = New System.Drawing.Point(211, 43)
        Me.LicAmt1.MaxLength = 10
        Me.LicAmt1.Name = "LicAmt1"
        Me.LicAmt1.Size = New System.Drawing.Size(60, 26)
        Me.LicAmt1.TabIndex = 1
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.ForeColor = System.Drawing.Color.Blue
        Me.Label42.Location = New System.Drawing.Point(207, 22)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(78, 20)
        Me.Label42.TabIndex = 247
        Me.Label42.Text = "Premium"
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.PowderBlue
        Me.GroupBox1.Controls.Add(Me.SliTotal)
        Me.GroupBox1.Controls.Add(Me.Label56)
        Me.GroupBox1.Controls.Add(Me.GisNo)
        Me.GroupBox1.Controls.Add(Me.GisAmt)
        Me.GroupBox1.Controls.Add(Me.Label23)
        Me.GroupBox1.Controls.Add(Me.SliNO7)
        Me.GroupBox1.Controls.Add(Me.SliNO6)
        Me.GroupBox1.Controls.Add(Me.Label69)
        Me.GroupBox1.Controls.Add(Me.SliNO5)
        Me.GroupBox1.Controls.Add(Me.Label58)
        Me.GroupBox1.Controls.Add(Me.SliNO4)
        Me.GroupBox1.Controls.Add(Me.Label41)
        Me.GroupBox1.Controls.Add(Me.SliNO3)
        Me.GroupBox1.Controls.Add(Me.Label40)
        Me.GroupBox1.Controls.Add(Me.SliNO2)
        Me.GroupBox1.Controls.Add(Me.Label37)
        Me.GroupBox1.Controls.Add(Me.SliNO1)
        Me.GroupBox1.Controls.Add(Me.SliAmt7)
        Me.GroupBox1.Controls.Add(Me.Label35)
        Me.GroupBox1.Controls.Add(Me.SliAmt6)
        Me.GroupBox1.Controls.Add(Me.Label21)
        Me.GroupBox1.Controls.Add(Me.SliAmt5)
        Me.GroupBox1.Controls.Add(Me.Label55)
        Me.GroupBox1.Controls.Add(Me.Label33)
        Me.GroupBox1.Controls.Add(Me.SliAmt4)
        Me.GroupBox1.Controls.Add(Me.SliAmt3)
        Me.GroupBox1.Controls.Add(Me.SliAmt2)
        Me.GroupBox1.Controls.Add(Me.Label43)
        Me.GroupBox1.Controls.Add(Me.SliAmt1)
        Me.GroupBox1.Controls.Add(Me.Label22)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.Red
        Me.GroupBox1.Location = New System.Drawing.Point(335, 62)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(310, 401)
        Me.GroupBox1.TabIndex = 176
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "SLI"
        '
        'SliTotal
        '
        Me.SliTotal.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.SliTotal.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SliTotal.ForeColor = System.Drawing.Color.Purple
        Me.SliTotal.Location = New System.Drawing.Point(212, 350)
        Me.SliTotal.Name = "SliTotal"
        Me.SliTotal.ReadOnly = True
        Me.SliTotal.Size = New System.Drawing.Size(60, 26)
        Me.SliTotal.TabIndex = 250
        Me.SliTotal.TabStop = False
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Font = New System.Drawing.Font("Arial Black", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.ForeColor = System.Drawing.Color.Purple
        Me.Label56.Location = New System.Drawing.Point(140, 350)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(68, 23)
        Me.Label56.TabIndex = 251
        Me.Label56.Text = "TOTAL"
        '
        'GisNo
        '
        Me.GisNo.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GisNo.Location = New System.Drawing.Point(69, 295)
        Me.GisNo.Name = "GisNo"
        Me.GisNo.Size = New System.Drawing.Size(138, 26)
        Me.GisNo.TabIndex = 14
        '
        'GisAmt
        '
        Me.GisAmt.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.GisAmt.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GisAmt.Location = New System.Drawing.Point(212, 295)
        Me.GisAmt.Name = "GisAmt"
        Me.GisAmt.Size = New System.Drawing.Size(60, 26)
        Me.GisAmt.TabIndex = 15
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.Blue
        Me.Label23.Location = New System.Drawing.Point(20, 295)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(41, 20)
        Me.Label23.TabIndex = 249
        Me.Label23.Text = "GIS"
        '
        'SliNO7
        '
        Me.SliNO7.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SliNO7.Location = New System.Drawing.Point(69, 218)
        Me.SliNO7.MaxLength = 100
        Me.SliNO7.Name = "SliNO7"
        Me.SliNO7.Size = New System.Drawing.Size(138, 26)
        Me.SliNO7.TabIndex = 12
        '
        'SliNO6
        '
        Me.SliNO6.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SliNO6.Location = New System.Drawing.Point(69, 189)
        Me.SliNO6.MaxLength = 100
        Me.SliNO6.Name = "SliNO6"
        Me.SliNO6.Size = New System.Drawing.Size(138, 26)
        Me.SliNO6.TabIndex = 10
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label69.ForeColor = System.Drawing.Color.Blue
        Me.Label69.Location = New System.Drawing.Point(34, 216)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(27, 22)
        Me.Label69.TabIndex = 207
        Me.Label69.Text = "7."
        '
        'SliNO5
        '
        Me.SliNO5.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SliNO5.Location = New System.Drawing.Point(69, 160)
        Me.SliNO5.MaxLength = 100
        Me.SliNO5.Name = "SliNO5"
        Me.SliNO5.Size = New System.Drawing.Size(138, 26)
        Me.SliNO5.TabIndex = 8
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.ForeColor = System.Drawing.Color.Blue
        Me.Label58.Location = New System.Drawing.Point(34, 187)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(27, 22)
        Me.Label58.TabIndex = 207
        Me.Label58.Text = "6."
        '
        'SliNO4
        '
        Me.SliNO4.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SliNO4.Location = New System.Drawing.Point(69, 131)
        Me.SliNO4.MaxLength = 100
        Me.SliNO4.Name = "SliNO4"
        Me.SliNO4.Size = New System.Drawing.Size(138, 26)
        Me.SliNO4.TabIndex = 6
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.ForeColor = System.Drawing.Color.Blue
        Me.Label41.Location = New System.Drawing.Point(34, 158)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(27, 22)
        Me.Label41.TabIndex = 207
        Me.Label41.Text = "5."
        '
        'SliNO3
        '
        Me.SliNO3.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SliNO3.Location = New System.Drawing.Point(69, 102)
        Me.SliNO3.MaxLength = 100
        Me.SliNO3.Name = "SliNO3"
        Me.SliNO3.Size = New System.Drawing.Size(138, 26)
        Me.SliNO3.TabIndex = 4
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.ForeColor = System.Drawing.Color.Blue
        Me.Label40.Location = New System.Drawing.Point(34, 129)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(27, 22)
        Me.Label40.TabIndex = 208
        Me.Label40.Text = "4."
        '
        'SliNO2
        '
        Me.SliNO2.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SliNO2.Location = New System.Drawing.Point(69, 73)
        Me.SliNO2.MaxLength = 100
        Me.SliNO2.Name = "SliNO2"
        Me.SliNO2.Size = New System.Drawing.Size(138, 26)
        Me.SliNO2.TabIndex = 2
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.ForeColor = System.Drawing.Color.Blue
        Me.Label37.Location = New System.Drawing.Point(34, 100)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(27, 22)
        Me.Label37.TabIndex = 211
        Me.Label37.Text = "3."
        '
        'SliNO1
        '
        Me.SliNO1.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SliNO1.Location = New System.Drawing.Point(69, 44)
        Me.SliNO1.MaxLength = 100
        Me.SliNO1.Name = "SliNO1"
        Me.SliNO1.Size = New System.Drawing.Size(138, 26)
        Me.SliNO1.TabIndex = 0
        '
        'SliAmt7
        '
        Me.SliAmt7.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.SliAmt7.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SliAmt7.Location = New System.Drawing.Point(212, 219)
        Me.SliAmt7.MaxLength = 10
        Me.SliAmt7.Name = "SliAmt7"
        Me.SliAmt7.Size = New System.Drawing.Size(60, 26)
        Me.SliAmt7.TabIndex = 13
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.ForeColor = System.Drawing.Color.Blue
        Me.Label35.Location = New System.Drawing.Point(34, 71)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(27, 22)
        Me.Label35.TabIndex = 206
        Me.Label35.Text = "2."
        '
        'SliAmt6
        '
        Me.SliAmt6.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.SliAmt6.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SliAmt6.Location = New System.Drawing.Point(212, 190)
        Me.SliAmt6.MaxLength = 10
        Me.SliAmt6.Name = "SliAmt6"
        Me.SliAmt6.Size = New System.Drawing.Size(60, 26)
        Me.SliAmt6.TabIndex = 11
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.Blue
        Me.Label21.Location = New System.Drawing.Point(34, 42)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(27, 22)
        Me.Label21.TabIndex = 209
        Me.Label21.Text = "1."
        '
        'SliAmt5
        '
        Me.SliAmt5.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.SliAmt5.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SliAmt5.Location = New System.Drawing.Point(212, 161)
        Me.SliAmt5.MaxLength = 10
        Me.SliAmt5.Name = "SliAmt5"
        Me.SliAmt5.Size = New System.Drawing.Size(60, 26)
        Me.SliAmt5.TabIndex = 9
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.ForeColor = System.Drawing.Color.Blue
        Me.Label55.Location = New System.Drawing.Point(101, 272)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(87, 20)
        Me.Label55.TabIndex = 210
        Me.Label55.Text = "Policy No."
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.ForeColor = System.Drawing.Color.Blue
        Me.Label33.Location = New System.Drawing.Point(101, 22)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(87, 20)
        Me.Label33.TabIndex = 210
        Me.Label33.Text = "Policy No."
        '
        'SliAmt4
        '
        Me.SliAmt4.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.SliAmt4.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SliAmt4.Location = New System.Drawing.Point(212, 132)
        Me.SliAmt4.MaxLength = 10
        Me.SliAmt4.Name = "SliAmt4"
        Me.SliAmt4.Size = New System.Drawing.Size(60, 26)
        Me.SliAmt4.TabIndex = 7
        '
        'SliAmt3
        '
        Me.SliAmt3.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.SliAmt3.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SliAmt3.Location = New System.Drawing.Point(212, 103)
        Me.SliAmt3.MaxLength = 10
        Me.SliAmt3.Name = "SliAmt3"
        Me.SliAmt3.Size = New System.Drawing.Size(60, 26)
        Me.SliAmt3.TabIndex = 5
        '
        'SliAmt2
        '
        Me.SliAmt2.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.SliAmt2.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SliAmt2.Location = New System.Drawing.Point(212, 74)
        Me.SliAmt2.MaxLength = 10
        Me.SliAmt2.Name = "SliAmt2"
        Me.SliAmt2.Size = New System.Drawing.Size(60, 26)
        Me.SliAmt2.TabIndex = 3
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.ForeColor = System.Drawing.Color.Blue
        Me.Label43.Location = New System.Drawing.Point(212, 272)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(78, 20)
        Me.Label43.TabIndex = 204
        Me.Label43.Text = "Premium"
        '
        'SliAmt1
        '
        Me.SliAmt1.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.SliAmt1.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SliAmt1.Location = New System.Drawing.Point(212, 45)
        Me.SliAmt1.MaxLength = 10
        Me.SliAmt1.Name = "SliAmt1"
        Me.SliAmt1.Size = New System.Drawing.Size(60, 26)
        Me.SliAmt1.TabIndex = 1
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.Blue
        Me.Label22.Location = New System.Drawing.Point(208, 22)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(78, 20)
        Me.Label22.TabIndex = 204
        Me.Label22.Text = "Premium"
        '
        'TabService
        '
        Me.TabService.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TabService.Controls.Add(Me.DgvService)
        Me.TabService.Controls.Add(Me.Label109)
        Me.TabService.Controls.Add(Me.Panel1)
        Me.TabService.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabService.Location = New System.Drawing.Point(4, 29)
        Me.TabService.Name = "TabService"
        Me.TabService.Size = New System.Drawing.Size(981, 477)
        Me.TabService.TabIndex = 4
        Me.TabService.Text = "Service"
        Me.TabService.UseVisualStyleBackColor = True
        '
        'DgvService
        '
        Me.DgvService.AllowUserToAddRows = False
        Me.DgvService.AllowUserToDeleteRows = False
        Me.DgvService.AutoGenerateColumns = False
        Me.DgvService.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.DgvService.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.DgvService.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DgvService.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.SlNoDataGridViewTextBoxColumn, Me.Service1DataGridViewTextBoxColumn, Me.Service2DataGridViewTextBoxColumn, Me.Service3DataGridViewTextBoxColumn, Me.Service4DataGridViewTextBoxColumn, Me.Service5DataGridViewTextBoxColumn})
        Me.DgvService.DataSource = Me.ServiceBindingSource
        Me.DgvService.Location = New System.Drawing.Point(6, 139)
        Me.DgvService.Name = "DgvService"
        Me.DgvService.ReadOnly = True
        Me.DgvService.Size = New System.Drawing.Size(971, 353)
        Me.DgvService.TabIndex = 215
        '
        'SlNoDataGridViewTextBoxColumn
        '
        Me.SlNoDataGridViewTextBoxColumn.DataPropertyName = "SlNo"
        Me.SlNoDataGridViewTextBoxColumn.HeaderText = "SlNo"
        Me.SlNoDataGridViewTextBoxColumn.Name = "SlNoDataGridViewTextBoxColumn"
        Me.SlNoDataGridViewTextBoxColumn.ReadOnly = True
        Me.SlNoDataGridViewTextBoxColumn.Width = 67
        '
        'Service1DataGridViewTextBoxColumn
        '
        Me.Service1DataGridViewTextBoxColumn.DataPropertyName = "Service1"
        Me.Service1DataGridViewTextBoxColumn.HeaderText = "Department"
        Me.Service1DataGridViewTextBoxColumn.Name = "Service1DataGridViewTextBoxColumn"
        Me.Service1DataGridViewTextBoxColumn.ReadOnly = True
        Me.Service1DataGridViewTextBoxColumn.Width = 117
        '
        'Service2DataGridViewTextBoxColumn
        '
        Me.Service2DataGridViewTextBoxColumn.DataPropertyName = "Service2"
        Me.Service2DataGridViewTextBoxColumn.HeaderText = "Name Of Office"
        Me.Service2DataGridViewTextBoxColumn.Name = "Service2DataGridViewTextBoxColumn"
        Me.Service2DataGridViewTextBoxColumn.ReadOnly = True
        Me.Service2DataGridViewTextBoxColumn.Width = 132
        '
        'Service3DataGridViewTextBoxColumn
        '
        Me.Service3DataGridViewTextBoxColumn.DataPropertyName = "Service3"
        Me.Service3DataGridViewTextBoxColumn.HeaderText = "Designation"
        Me.Service3DataGridViewTextBoxColumn.Name = "Service3DataGridViewTextBoxColumn"
        Me.Service3DataGridViewTextBoxColumn.ReadOnly = True
        Me.Service3DataGridViewTextBoxColumn.Width = 119
        '
        'Service4DataGridViewTextBoxColumn
        '
        Me.Service4DataGridViewTextBoxColumn.DataPropertyName = "Service4"
        Me.Service4DataGridViewTextBoxColumn.HeaderText = "From"
        Me.Service4DataGridViewTextBoxColumn.Name = "Service4DataGridViewTextBoxColumn"
        Me.Service4DataGridViewTextBoxColumn.ReadOnly = True
        Me.Service4DataGridViewTextBoxColumn.Width = 69
        '
        'Service5DataGridViewTextBoxColumn
        '
        Me.Service5DataGridViewTextBoxColumn.DataPropertyName = "Service5"
        Me.Service5DataGridViewTextBoxColumn.HeaderText = "To"
        Me.Service5DataGridViewTextBoxColumn.Name = "Service5DataGridViewTextBoxColumn"
        Me.Service5DataGridViewTextBoxColumn.ReadOnly = True
        Me.Service5DataGridViewTextBoxColumn.Width = 52
        '
        'ServiceBindingSource
        '
        Me.ServiceBindingSource.DataMember = "Service"
        Me.ServiceBindingSource.DataSource = Me.StaffDetailsDataSet3
        '
        'StaffDetailsDataSet3
        '
        Me.StaffDetailsDataSet3.DataSetName = "StaffDetailsDataSet3"
        Me.StaffDetailsDataSet3.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Label109
        '
        Me.Label109.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label109.AutoSize = True
        Me.Label109.Font = New System.Drawing.Font("Algerian", 20.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label109.ForeColor = System.Drawing.Color.Red
        Me.Label109.Location = New System.Drawing.Point(10, 10)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(249, 30)
        Me.Label109.TabIndex = 214
        Me.Label109.Text = "SERVICE DETAILS"
        Me.Label109.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.LightBlue
        Me.Panel1.Controls.Add(Me.Label108)
        Me.Panel1.Controls.Add(Me.Label107)
        Me.Panel1.Controls.Add(Me.Service3)
        Me.Panel1.Controls.Add(Me.Label31)
        Me.Panel1.Controls.Add(Me.Label99)
        Me.Panel1.Controls.Add(Me.btnAdd)
        Me.Panel1.Controls.Add(Me.txtSlno)
        Me.Panel1.Controls.Add(Me.Service1)
        Me.Panel1.Controls.Add(Me.Service5)
        Me.Panel1.Controls.Add(Me.Label100)
        Me.Panel1.Controls.Add(Me.Label103)
        Me.Panel1.Controls.Add(Me.Service2)
        Me.Panel1.Controls.Add(Me.Service4)
        Me.Panel1.Controls.Add(Me.Label101)
        Me.Panel1.Controls.Add(Me.Label102)
        Me.Panel1.Location = New System.Drawing.Point(3, 43)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(975, 93)
        Me.Panel1.TabIndex = 11
        '
        'Label108
        '
        Me.Label108.AutoSize = True
        Me.Label108.ForeColor = System.Drawing.Color.Blue
        Me.Label108.Location = New System.Drawing.Point(795, 27)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(104, 17)
        Me.Label108.TabIndex = 6
        Me.Label108.Text = "(dd/mm/yyyy)"
        '
        'Label107
        '
        Me.Label107.AutoSize = True
        Me.Label107.ForeColor = System.Drawing.Color.Blue
        Me.Label107.Location = New System.Drawing.Point(697, 27)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(104, 17)
        Me.Label107.TabIndex = 6
        Me.Label107.Text = "(dd/mm/yyyy)"
        '
        'Service3
        '
        Me.Service3.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Service3.Location = New System.Drawing.Point(510, 44)
        Me.Service3.MaxLength = 100
        Me.Service3.Name = "Service3"
        Me.Service3.Size = New System.Drawing.Size(189, 26)
        Me.Service3.TabIndex = 3
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.ForeColor = System.Drawing.Color.Blue
        Me.Label31.Location = New System.Drawing.Point(13, 21)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(57, 20)
        Me.Label31.TabIndex = 0
        Me.Label31.Text = "Sl.No."
        '
        'Label99
        '
        Me.Label99.AutoSize = True
        Me.Label99.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label99.ForeColor = System.Drawing.Color.Blue
        Me.Label99.Location = New System.Drawing.Point(74, 23)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(104, 20)
        Me.Label99.TabIndex = 0
        Me.Label99.Text = "Department"
        '
        'btnAdd
        '
        Me.btnAdd.Enabled = False
        Me.btnAdd.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAdd.Location = New System.Drawing.Point(885, 44)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(81, 28)
        Me.btnAdd.TabIndex = 6
        Me.btnAdd.Text = "ADD"
        Me.btnAdd.UseVisualStyleBackColor = True
        '
        'txtSlno
        '
        Me.txtSlno.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSlno.Location = New System.Drawing.Point(17, 44)
        Me.txtSlno.MaxLength = 4
        Me.txtSlno.Name = "txtSlno"
        Me.txtSlno.Size = New System.Drawing.Size(55, 26)
        Me.txtSlno.TabIndex = 0
        '
        'Service1
        '
        Me.Service1.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Service1.Location = New System.Drawing.Point(78, 44)
        Me.Service1.MaxLength = 100
        Me.Service1.Name = "Service1"
        Me.Service1.Size = New System.Drawing.Size(210, 26)
        Me.Service1.TabIndex = 1
        '
        'Service5
        '
        Me.Service5.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Service5.Location = New System.Drawing.Point(794, 44)
        Me.Service5.MaxLength = 10
        Me.Service5.Name = "Service5"
        Me.Service5.Size = New System.Drawing.Size(83, 26)
        Me.Service5.TabIndex = 5
        '
        'Label100
        '
        Me.Label100.AutoSize = True
        Me.Label100.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label100.ForeColor = System.Drawing.Color.Blue
        Me.Label100.Location = New System.Drawing.Point(290, 22)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(132, 20)
        Me.Label100.TabIndex = 0
        Me.Label100.Text = "Name Of Office"
        '
        'Label103
        '
        Me.Label103.AutoSize = True
        Me.Label103.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label103.ForeColor = System.Drawing.Color.Blue
        Me.Label103.Location = New System.Drawing.Point(795, 2)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(29, 20)
        Me.Label103.TabIndex = 0
        Me.Label103.Text = "To"
        '
        'Service2
        '
        Me.Service2.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Service2.Location = New System.Drawing.Point(294, 44)
        Me.Service2.MaxLength = 100
        Me.Service2.Name = "Service2"
        Me.Service2.Size = New System.Drawing.Size(210, 26)
        Me.Service2.TabIndex = 2
        '
        'Service4
        '
        Me.Service4.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Service4.Location = New System.Drawing.Point(705, 44)
        Me.Service4.MaxLength = 10
        Me.Service4.Name = "Service4"
        Me.Service4.Size = New System.Drawing.Size(83, 26)
        Me.Service4.TabIndex = 4
        '
        'Label101
        '
        Me.Label101.AutoSize = True
        Me.Label101.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label101.ForeColor = System.Drawing.Color.Blue
        Me.Label101.Location = New System.Drawing.Point(506, 22)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(105, 20)
        Me.Label101.TabIndex = 0
        Me.Label101.Text = "Designation"
        '
        'Label102
        '
        Me.Label102.AutoSize = True
        Me.Label102.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label102.ForeColor = System.Drawing.Color.Blue
        Me.Label102.Location = New System.Drawing.Point(697, 5)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(50, 20)
        Me.Label102.TabIndex = 0
        Me.Label102.Text = "From"
        '
        'btnBack
        '
        Me.btnBack.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnBack.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBack.Location = New System.Drawing.Point(618, 601)
        Me.btnBack.Name = "btnBack"
        Me.btnBack.Size = New System.Drawing.Size(99, 36)
        Me.btnBack.TabIndex = 2
        Me.btnBack.Text = "BACK"
        Me.btnBack.UseVisualStyleBackColor = True
        '
        'btnClear
        '
        Me.btnClear.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClear.Location = New System.Drawing.Point(465, 601)
        Me.btnClear.Name = "btnClear"
        Me.btnClear.Size = New System.Drawing.Size(99, 36)
        Me.btnClear.TabIndex = 1
        Me.btnClear.Text = "CLEAR"
        Me.btnClear.UseVisualStyleBackColor = True
        '
        'btnSave
        '
        Me.btnSave.Enabled = False
        Me.btnSave.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSave.Location = New System.Drawing.Point(312, 601)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(99, 36)
        Me.btnSave.TabIndex = 0
        Me.btnSave.Text = "SAVE"
        Me.btnSave.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial Black", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Red
        Me.Label2.Location = New System.Drawing.Point(500, 642)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(580, 23)
        Me.Label2.TabIndex = 180
        Me.Label2.Text = "Prepared By: ""Sample Staff Tools"" Team - www.staff-tools.example"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Times New Roman", 20.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(18, 6)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(260, 31)
        Me.Label1.TabIndex = 179
        Me.Label1.Text = "Add Staff Details Of:"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.Blue
        Me.Label17.Location = New System.Drawing.Point(40, 51)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(25, 20)
        Me.Label17.TabIndex = 163
        Me.Label17.Text = "Id"
        '
        'txtId
        '
        Me.txtId.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtId.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtId.Location = New System.Drawing.Point(67, 46)
        Me.txtId.MaxLength = 4
        Me.txtId.Name = "txtId"
        Me.txtId.Size = New System.Drawing.Size(69, 27)
        Me.txtId.TabIndex = 0
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Blue
        Me.Label10.Location = New System.Drawing.Point(168, 49)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(55, 20)
        Me.Label10.TabIndex = 162
        Me.Label10.Text = "Name"
        '
        'txtDesignation
        '
        Me.txtDesignation.BackColor = System.Drawing.Color.PeachPuff
        Me.txtDesignation.Enabled = False
        Me.txtDesignation.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDesignation.ForeColor = System.Drawing.Color.DarkRed
        Me.txtDesignation.Location = New System.Drawing.Point(660, 46)
        Me.txtDesignation.Name = "txtDesignation"
        Me.txtDesignation.ReadOnly = True
        Me.txtDesignation.Size = New System.Drawing.Size(329, 27)
        Me.txtDesignation.TabIndex = 1
        '
        'txtName
        '
        Me.txtName.BackColor = System.Drawing.Color.PeachPuff
        Me.txtName.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtName.Enabled = False
        Me.txtName.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtName.ForeColor = System.Drawing.Color.DarkRed
        Me.txtName.Location = New System.Drawing.Point(229, 44)
        Me.txtName.Name = "txtName"
        Me.txtName.ReadOnly = True
        Me.txtName.Size = New System.Drawing.Size(294, 27)
        Me.txtName.TabIndex = 1
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.ForeColor = System.Drawing.Color.Blue
        Me.Label32.Location = New System.Drawing.Point(549, 51)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(105, 20)
        Me.Label32.TabIndex = 164
        Me.Label32.Text = "Designation"
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 1
        '
        'ServiceTableAdapter
        '
        Me.ServiceTableAdapter.ClearBeforeFill = True
        '
        'lblOfficeName
        '
        Me.lblOfficeName.AutoSize = True
        Me.lblOfficeName.Font = New System.Drawing.Font("Times New Roman", 20.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOfficeName.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblOfficeName.Location = New System.Drawing.Point(273, 6)
        Me.lblOfficeName.Name = "lblOfficeName"
        Me.lblOfficeName.Size = New System.Drawing.Size(328, 31)
        Me.lblOfficeName.TabIndex = 179
        Me.lblOfficeName.Text = "www.staff-tools.example"
        '
        'frmDetails
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnBack
        Me.ClientSize = New System.Drawing.Size(1028, 671)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.tabDetails)
        Me.Controls.Add(Me.txtId)
        Me.Controls.Add(Me.btnBack)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.btnClear)
        Me.Controls.Add(Me.txtDesignation)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.txtName)
        Me.Controls.Add(Me.Label32)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.lblOfficeName)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmDetails"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Staff Details"
        Me.tabDetails.ResumeLayout(False)
        Me.TabPersonal.ResumeLayout(False)
        Me.TabPersonal.PerformLayout()
        Me.TabFamily.ResumeLayout(False)
        Me.TabFamily.PerformLayout()
        Me.TabOfficial.ResumeLayout(False)
        Me.TabOfficial.PerformLayout()
        Me.TabGpf.ResumeLayout(False)
        Me.TabGpf.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.TabService.ResumeLayout(False)
        Me.TabService.PerformLayout()
        CType(Me.DgvService, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ServiceBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StaffDetailsDataSet3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
