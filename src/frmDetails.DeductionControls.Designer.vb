Partial Class frmDetails
    Inherits System.Windows.Forms.Form

#Region "Windows Form Designer generated code "

    Friend WithEvents HbaAmt As System.Windows.Forms.TextBox
    Friend WithEvents GpfTotal As System.Windows.Forms.TextBox
    Friend WithEvents FbsAmt As System.Windows.Forms.TextBox
	Friend WithEvents Label24 As System.Windows.Forms.Label
	Friend WithEvents Label38 As System.Windows.Forms.Label
	Friend WithEvents Label28 As System.Windows.Forms.Label
	Friend WithEvents GpfAmt As System.Windows.Forms.TextBox
	Friend WithEvents Label36 As System.Windows.Forms.Label
	Friend WithEvents Label39 As System.Windows.Forms.Label
	Friend WithEvents Label34 As System.Windows.Forms.Label
	Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
	Friend WithEvents LicTotal As System.Windows.Forms.TextBox
	Friend WithEvents Label57 As System.Windows.Forms.Label
	Friend WithEvents LicNo10 As System.Windows.Forms.TextBox
	Friend WithEvents LicNo5 As System.Windows.Forms.TextBox
	Friend WithEvents LicNo9 As System.Windows.Forms.TextBox
	Friend WithEvents LicNo4 As System.Windows.Forms.TextBox
	Friend WithEvents Label54 As System.Windows.Forms.Label
	Friend WithEvents Label49 As System.Windows.Forms.Label
	Friend WithEvents LicNo8 As System.Windows.Forms.TextBox
	Friend WithEvents LicNo3 As System.Windows.Forms.TextBox
	Friend WithEvents Label53 As System.Windows.Forms.Label
	Friend WithEvents Label48 As System.Windows.Forms.Label
	Friend WithEvents LicNo7 As System.Windows.Forms.TextBox
	Friend WithEvents LicNo2 As System.Windows.Forms.TextBox
	Friend WithEvents Label52 As System.Windows.Forms.Label
	Friend WithEvents Label47 As System.Windows.Forms.Label
	Friend WithEvents LicNo6 As System.Windows.Forms.TextBox
	Friend WithEvents LicNo1 As System.Windows.Forms.TextBox
	Friend WithEvents Label51 As System.Windows.Forms.Label
	Friend WithEvents Label46 As System.Windows.Forms.Label
	Friend WithEvents Label50 As System.Windows.Forms.Label
	Friend WithEvents Label45 As System.Windows.Forms.Label
	Friend WithEvents LicAmt10 As System.Windows.Forms.TextBox
	Friend WithEvents LicAmt5 As System.Windows.Forms.TextBox
	Friend WithEvents Label44 As System.Windows.Forms.Label
	Friend WithEvents LicAmt9 As System.Windows.Forms.TextBox
	Friend WithEvents LicAmt4 As System.Windows.Forms.TextBox
	Friend WithEvents LicAmt8 As System.Windows.Forms.TextBox
	Friend WithEvents LicAmt3 As System.Windows.Forms.TextBox
	Friend WithEvents LicAmt7 As System.Windows.Forms.TextBox
	Friend WithEvents LicAmt2 As System.Windows.Forms.TextBox
	Friend WithEvents LicAmt6 As System.Windows.Forms.TextBox
	Friend WithEvents LicAmt1 As System.Windows.Forms.TextBox
	Friend WithEvents Label42 As System.Windows.Forms.Label
	Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
	Friend WithEvents SliTotal As System.Windows.Forms.TextBox
	Friend WithEvents Label56 As System.Windows.Forms.Label
	Friend WithEvents GisNo As System.Windows.Forms.TextBox
	Friend WithEvents GisAmt As System.Windows.Forms.TextBox
	Friend WithEvents Label23 As System.Windows.Forms.Label
	Friend WithEvents SliNO7 As System.Windows.Forms.TextBox
#End Region 
End Class
