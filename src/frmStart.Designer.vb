<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmStart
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmStart))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.NewStaffToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ViwTheStaffToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AddNewStaffToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DeleteStaffToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FindToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuDeleteStaff = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuRestoreStaff = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.StaffDetailsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ViewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PersonalToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Page1ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Page2ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FamilyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OfficialToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DeductionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GpfToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SliToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LicToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AddToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ScaleToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NewScalesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MasterScaleToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StatScaleToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PTAToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PTAToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CCAToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DARatesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrintDAToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BillDetailsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ViewToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.AddToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuUser = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuAddUser = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuViewUser = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuDeleteUser = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpFileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.LogOutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.lblofficeName = New System.Windows.Forms.Label()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.SystemColors.Control
        Me.MenuStrip1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MenuStrip1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewStaffToolStripMenuItem, Me.StaffDetailsToolStripMenuItem, Me.ScaleToolStripMenuItem, Me.ExitToolStripMenuItem, Me.mnuUser, Me.HelpToolStripMenuItem, Me.ExitToolStripMenuItem1})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1362, 27)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'NewStaffToolStripMenuItem
        '
        Me.NewStaffToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ViwTheStaffToolStripMenuItem, Me.AddNewStaffToolStripMenuItem, Me.DeleteStaffToolStripMenuItem, Me.FindToolStripMenuItem, Me.mnuDeleteStaff, Me.mnuRestoreStaff, Me.ToolStripMenuItem1})
        Me.NewStaffToolStripMenuItem.Name = "NewStaffToolStripMenuItem"
        Me.NewStaffToolStripMenuItem.Size = New System.Drawing.Size(56, 23)
        Me.NewStaffToolStripMenuItem.Text = "Staff"
        '
        'ViwTheStaffToolStripMenuItem
        '
        Me.ViwTheStaffToolStripMenuItem.Name = "ViwTheStaffToolStripMenuItem"
        Me.ViwTheStaffToolStripMenuItem.Size = New System.Drawing.Size(189, 24)
        Me.ViwTheStaffToolStripMenuItem.Text = "View"
        '
        'AddNewStaffToolStripMenuItem
        '
        Me.AddNewStaffToolStripMenuItem.Name = "AddNewStaffToolStripMenuItem"
        Me.AddNewStaffToolStripMenuItem.Size = New System.Drawing.Size(189, 24)
        Me.AddNewStaffToolStripMenuItem.Text = "Add"
        '
        'DeleteStaffToolStripMenuItem
        '
        Me.DeleteStaffToolStripMenuItem.Name = "DeleteStaffToolStripMenuItem"
        Me.DeleteStaffToolStripMenuItem.Size = New System.Drawing.Size(189, 24)
        Me.DeleteStaffToolStripMenuItem.Text = "Edit"
        '
        'FindToolStripMenuItem
        '
        Me.FindToolStripMenuItem.Name = "FindToolStripMenuItem"
        Me.FindToolStripMenuItem.Size = New System.Drawing.Size(189, 24)
        Me.FindToolStripMenuItem.Text = "Find"
        '
        'mnuDeleteStaff
        '
        Me.mnuDeleteStaff.Name = "mnuDeleteStaff"
        Me.mnuDeleteStaff.Size = New System.Drawing.Size(189, 24)
        Me.mnuDeleteStaff.Text = "Delete"
        Me.mnuDeleteStaff.Visible = False
        '
        'mnuRestoreStaff
        '
        Me.mnuRestoreStaff.Name = "mnuRestoreStaff"
        Me.mnuRestoreStaff.Size = New System.Drawing.Size(189, 24)
        Me.mnuRestoreStaff.Text = "Restore"
        Me.mnuRestoreStaff.Visible = False
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(189, 24)
        Me.ToolStripMenuItem1.Text = "Name of Office"
        '
        'StaffDetailsToolStripMenuItem
        '
        Me.StaffDetailsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ViewToolStripMenuItem, Me.AddToolStripMenuItem})
        Me.StaffDetailsToolStripMenuItem.Name = "StaffDetailsToolStripMenuItem"
        Me.StaffDetailsToolStripMenuItem.Size = New System.Drawing.Size(73, 23)
        Me.StaffDetailsToolStripMenuItem.Text = "Details"
        '
        'ViewToolStripMenuItem
        '
        Me.ViewToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PersonalToolStripMenuItem, Me.FamilyToolStripMenuItem, Me.OfficialToolStripMenuItem, Me.DeductionsToolStripMenuItem})
        Me.ViewToolStripMenuItem.Name = "ViewToolStripMenuItem"
        Me.ViewToolStripMenuItem.Size = New System.Drawing.Size(115, 24)
        Me.ViewToolStripMenuItem.Text = "View"
        '
        'PersonalToolStripMenuItem
        '
        Me.PersonalToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Page1ToolStripMenuItem, Me.Page2ToolStripMenuItem})
        Me.PersonalToolStripMenuItem.Name = "PersonalToolStripMenuItem"
        Me.PersonalToolStripMenuItem.Size = New System.Drawing.Size(166, 24)
        Me.PersonalToolStripMenuItem.Text = "Personal"
        '
        'Page1ToolStripMenuItem
        '
        Me.Page1ToolStripMenuItem.Name = "Page1ToolStripMenuItem"
        Me.Page1ToolStripMenuItem.Size = New System.Drawing.Size(130, 24)
        Me.Page1ToolStripMenuItem.Text = "Page 1"
        '
        'Page2ToolStripMenuItem
        '
        Me.Page2ToolStripMenuItem.Name = "Page2ToolStripMenuItem"
        Me.Page2ToolStripMenuItem.Size = New System.Drawing.Size(130, 24)
        Me.Page2ToolStripMenuItem.Text = "Page 2"
        '
        'FamilyToolStripMenuItem
        '
        Me.FamilyToolStripMenuItem.Name = "FamilyToolStripMenuItem"
        Me.FamilyToolStripMenuItem.Size = New System.Drawing.Size(166, 24)
        Me.FamilyToolStripMenuItem.Text = "Family"
        '
        'OfficialToolStripMenuItem
        '
        Me.OfficialToolStripMenuItem.Name = "OfficialToolStripMenuItem"
        Me.OfficialToolStripMenuItem.Size = New System.Drawing.Size(166, 24)
        Me.OfficialToolStripMenuItem.Text = "Official"
        '
        'DeductionsToolStripMenuItem
        '
        Me.DeductionsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.GpfToolStripMenuItem, Me.SliToolStripMenuItem, Me.LicToolStripMenuItem})
        Me.DeductionsToolStripMenuItem.Name = "DeductionsToolStripMenuItem"
        Me.DeductionsToolStripMenuItem.Size = New System.Drawing.Size(166, 24)
        Me.DeductionsToolStripMenuItem.Text = "Deductions"
        '
        'GpfToolStripMenuItem
        '
        Me.GpfToolStripMenuItem.Name = "GpfToolStripMenuItem"
        Me.GpfToolStripMenuItem.Size = New System.Drawing.Size(150, 24)
        Me.GpfToolStripMenuItem.Text = "Gpf,Gis,..."
        '
        'SliToolStripMenuItem
        '
        Me.SliToolStripMenuItem.Name = "SliToolStripMenuItem"
        Me.SliToolStripMenuItem.Size = New System.Drawing.Size(150, 24)
        Me.SliToolStripMenuItem.Text = "Sli"
        '
        'LicToolStripMenuItem
        '
        Me.LicToolStripMenuItem.Name = "LicToolStripMenuItem"
        Me.LicToolStripMenuItem.Size = New System.Drawing.Size(150, 24)
        Me.LicToolStripMenuItem.Text = "Lic"
        '
        'AddToolStripMenuItem
        '
        Me.AddToolStripMenuItem.Name = "AddToolStripMenuItem"
        Me.AddToolStripMenuItem.Size = New System.Drawing.Size(115, 24)
        Me.AddToolStripMenuItem.Text = "Add"
        '
        'ScaleToolStripMenuItem
        '
        Me.ScaleToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewScalesToolStripMenuItem, Me.MasterScaleToolStripMenuItem, Me.StatScaleToolStripMenuItem, Me.PTAToolStripMenuItem, Me.PTAToolStripMenuItem1, Me.CCAToolStripMenuItem, Me.DARatesToolStripMenuItem, Me.PrintDAToolStripMenuItem})
        Me.ScaleToolStripMenuItem.Name = "ScaleToolStripMenuItem"
        Me.ScaleToolStripMenuItem.Size = New System.Drawing.Size(161, 23)
        Me.ScaleToolStripMenuItem.Text = "Pay Revision 2009"
        '
        'NewScalesToolStripMenuItem
        '
        Me.NewScalesToolStripMenuItem.Name = "NewScalesToolStripMenuItem"
        Me.NewScalesToolStripMenuItem.Size = New System.Drawing.Size(175, 24)
        Me.NewScalesToolStripMenuItem.Text = "Scale"
        '
        'MasterScaleToolStripMenuItem
        '
        Me.MasterScaleToolStripMenuItem.Name = "MasterScaleToolStripMenuItem"
        Me.MasterScaleToolStripMenuItem.Size = New System.Drawing.Size(175, 24)
        Me.MasterScaleToolStripMenuItem.Text = "Master Scale"
        '
        'StatScaleToolStripMenuItem
        '
        Me.StatScaleToolStripMenuItem.Name = "StatScaleToolStripMenuItem"
        Me.StatScaleToolStripMenuItem.Size = New System.Drawing.Size(175, 24)
        Me.StatScaleToolStripMenuItem.Text = "Stat Scale"
        '
        'PTAToolStripMenuItem
        '
        Me.PTAToolStripMenuItem.Name = "PTAToolStripMenuItem"
        Me.PTAToolStripMenuItem.Size = New System.Drawing.Size(175, 24)
        Me.PTAToolStripMenuItem.Text = "HRA"
        '
        'PTAToolStripMenuItem1
        '
        Me.PTAToolStripMenuItem1.Name = "PTAToolStripMenuItem1"
        Me.PTAToolStripMenuItem1.Size = New System.Drawing.Size(175, 24)
        Me.PTAToolStripMenuItem1.Text = "PTA"
        '
        'CCAToolStripMenuItem
        '
        Me.CCAToolStripMenuItem.Name = "CCAToolStripMenuItem"
        Me.CCAToolStripMenuItem.Size = New System.Drawing.Size(175, 24)
        Me.CCAToolStripMenuItem.Text = "CCA"
        '
        'DARatesToolStripMenuItem
        '
        Me.DARatesToolStripMenuItem.Name = "DARatesToolStripMenuItem"
        Me.DARatesToolStripMenuItem.Size = New System.Drawing.Size(175, 24)
        Me.DARatesToolStripMenuItem.Text = "DA Rates"
        '
        'PrintDAToolStripMenuItem
        '
        Me.PrintDAToolStripMenuItem.Name = "PrintDAToolStripMenuItem"
        Me.PrintDAToolStripMenuItem.Size = New System.Drawing.Size(175, 24)
        Me.PrintDAToolStripMenuItem.Text = "Print DA"
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BillDetailsToolStripMenuItem})
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(54, 23)
        Me.ExitToolStripMenuItem.Text = "Bills"
        '
        'BillDetailsToolStripMenuItem
        '
        Me.BillDetailsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ViewToolStripMenuItem1, Me.AddToolStripMenuItem1})
        Me.BillDetailsToolStripMenuItem.Name = "BillDetailsToolStripMenuItem"
        Me.BillDetailsToolStripMenuItem.Size = New System.Drawing.Size(158, 24)
        Me.BillDetailsToolStripMenuItem.Text = "Bill Details"
        '
        'ViewToolStripMenuItem1
        '
        Me.ViewToolStripMenuItem1.Name = "ViewToolStripMenuItem1"
        Me.ViewToolStripMenuItem1.Size = New System.Drawing.Size(115, 24)
        Me.ViewToolStripMenuItem1.Text = "View"
        '
        'AddToolStripMenuItem1
        '
        Me.AddToolStripMenuItem1.Name = "AddToolStripMenuItem1"
        Me.AddToolStripMenuItem1.Size = New System.Drawing.Size(115, 24)
        Me.AddToolStripMenuItem1.Text = "Add"
        '
        'mnuUser
        '
        Me.mnuUser.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuAddUser, Me.mnuViewUser, Me.mnuDeleteUser})
        Me.mnuUser.Name = "mnuUser"
        Me.mnuUser.Size = New System.Drawing.Size(57, 23)
        Me.mnuUser.Text = "User"
        Me.mnuUser.Visible = False
        '
        'mnuAddUser
        '
        Me.mnuAddUser.Name = "mnuAddUser"
        Me.mnuAddUser.Size = New System.Drawing.Size(149, 24)
        Me.mnuAddUser.Text = "Add User"
        Me.mnuAddUser.Visible = False
        '
        'mnuViewUser
        '
        Me.mnuViewUser.Name = "mnuViewUser"
        Me.mnuViewUser.Size = New System.Drawing.Size(149, 24)
        Me.mnuViewUser.Text = "View"
        Me.mnuViewUser.Visible = False
        '
        'mnuDeleteUser
        '
        Me.mnuDeleteUser.Name = "mnuDeleteUser"
        Me.mnuDeleteUser.Size = New System.Drawing.Size(149, 24)
        Me.mnuDeleteUser.Text = "Delete"
        Me.mnuDeleteUser.Visible = False
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HelpFileToolStripMenuItem})
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(56, 23)
        Me.HelpToolStripMenuItem.Text = "Help"
        '
        'HelpFileToolStripMenuItem
        '
        Me.HelpFileToolStripMenuItem.Name = "HelpFileToolStripMenuItem"
        Me.HelpFileToolStripMenuItem.Size = New System.Drawing.Size(144, 24)
        Me.HelpFileToolStripMenuItem.Text = "Help File"
        '
        'ExitToolStripMenuItem1
        '
        Me.ExitToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LogOutToolStripMenuItem, Me.ExitToolStripMenuItem2})
        Me.ExitToolStripMenuItem1.Name = "ExitToolStripMenuItem1"
        Me.ExitToolStripMenuItem1.Size = New System.Drawing.Size(50, 23)
        Me.ExitToolStripMenuItem1.Text = "Exit"
        '
        'LogOutToolStripMenuItem
        '
        Me.LogOutToolStripMenuItem.Name = "LogOutToolStripMenuItem"
        Me.LogOutToolStripMenuItem.Size = New System.Drawing.Size(139, 24)
        Me.LogOutToolStripMenuItem.Text = "Log Out"
        '
        'ExitToolStripMenuItem2
        '
        Me.ExitToolStripMenuItem2.Name = "ExitToolStripMenuItem2"
        Me.ExitToolStripMenuItem2.Size = New System.Drawing.Size(139, 24)
        Me.ExitToolStripMenuItem2.Text = "Exit"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Ivory
        Me.Label2.Font = New System.Drawing.Font("Arial Black", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Red
        Me.Label2.Location = New System.Drawing.Point(407, 650)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(582, 23)
        Me.Label2.TabIndex = 181
        Me.Label2.Text = "Prepared By: ""zendatix blog"" Team - www.zendatix.example"
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 1
        '
        'lblofficeName
        '
        Me.lblofficeName.AutoSize = True
        Me.lblofficeName.Font = New System.Drawing.Font("Times New Roman", 20.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblofficeName.ForeColor = System.Drawing.Color.Blue
        Me.lblofficeName.Location = New System.Drawing.Point(616, -5)
        Me.lblofficeName.Name = "lblofficeName"
        Me.lblofficeName.Size = New System.Drawing.Size(328, 31)
        Me.lblofficeName.TabIndex = 182
        Me.lblofficeName.Text = "www.zendatix.example"
        '
        'frmStart
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BackgroundImage = My.Resources.Resources.sasthamkotta_lake_
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(1362, 742)
        Me.Controls.Add(Me.lblofficeName)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "frmStart"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Staff Details"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents NewStaffToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StaffDetailsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ViwTheStaffToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AddNewStaffToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DeleteStaffToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents ScaleToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NewScalesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MasterScaleToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StatScaleToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ViewToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AddToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PTAToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PTAToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PersonalToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Page1ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Page2ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FamilyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OfficialToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DeductionsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GpfToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SliToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LicToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CCAToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DARatesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FindToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuDeleteStaff As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuUser As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BillDetailsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuAddUser As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuViewUser As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuDeleteUser As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpFileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LogOutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuRestoreStaff As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents lblofficeName As System.Windows.Forms.Label
    Friend WithEvents ViewToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AddToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrintDAToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

End Class
