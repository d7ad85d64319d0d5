' Declares the controls of a designer-generated form and the data-access fields that all of this
' class's members share. The controls include numbered text boxes (SliNO1–6, SliAmt1–7,
' Service1–5, Personal and Official fields), buttons, a timer and a grid. The grid is wired to a
' typed dataset through a binding source and a table adapter. Alongside these sit one OleDb
' connection, one command and one reader. Because these three fields are shared, queries issued
' through them must run one at a time.
Imports System.Data.OleDb
Imports System.Drawing.Printing
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmDetails
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' The SliNO boxes are numbered 1 to 6 while the SliAmt boxes run 1 to 7, so the two series do
    ''' not pair one to one.
    ''' </summary>
    Friend WithEvents SliNO6 As System.Windows.Forms.TextBox
    Friend WithEvents Label69 As System.Windows.Forms.Label
    Friend WithEvents SliNO5 As System.Windows.Forms.TextBox
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents SliNO4 As System.Windows.Forms.TextBox
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents SliNO3 As System.Windows.Forms.TextBox
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents SliNO2 As System.Windows.Forms.TextBox
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents SliNO1 As System.Windows.Forms.TextBox
    Friend WithEvents SliAmt7 As System.Windows.Forms.TextBox
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents SliAmt6 As System.Windows.Forms.TextBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents SliAmt5 As System.Windows.Forms.TextBox
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents SliAmt4 As System.Windows.Forms.TextBox
    Friend WithEvents SliAmt3 As System.Windows.Forms.TextBox
    Friend WithEvents SliAmt2 As System.Windows.Forms.TextBox
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents SliAmt1 As System.Windows.Forms.TextBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents TabService As System.Windows.Forms.TabPage
    Friend WithEvents Label109 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label108 As System.Windows.Forms.Label
    Friend WithEvents Label107 As System.Windows.Forms.Label
    Friend WithEvents Service3 As System.Windows.Forms.TextBox
    Friend WithEvents Label99 As System.Windows.Forms.Label
    ''' <summary>
    ''' WithEvents on the buttons lets Click handlers be attached with Handles clauses instead of
    ''' AddHandler calls.
    ''' </summary>
    Friend WithEvents btnAdd As System.Windows.Forms.Button
    Friend WithEvents Service1 As System.Windows.Forms.TextBox
    Friend WithEvents Service5 As System.Windows.Forms.TextBox
    Friend WithEvents Label100 As System.Windows.Forms.Label
    Friend WithEvents Label103 As System.Windows.Forms.Label
    Friend WithEvents Service2 As System.Windows.Forms.TextBox
    Friend WithEvents Service4 As System.Windows.Forms.TextBox
    Friend WithEvents Label101 As System.Windows.Forms.Label
    Friend WithEvents Label102 As System.Windows.Forms.Label
    Friend WithEvents btnBack As System.Windows.Forms.Button
    Friend WithEvents btnClear As System.Windows.Forms.Button
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents txtId As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents txtName As System.Windows.Forms.TextBox
    Friend WithEvents Label32 As System.Windows.Forms.Label
    ''' <summary>
    ''' A Windows Forms timer raises Tick on the UI thread, so its handler can read and write these
    ''' controls directly.
    ''' </summary>
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    ''' <summary>
    ''' The grid's columns (SlNo, Service1 to Service5) match the txtSlno and Service1–Service5 text
    ''' boxes by name, so a grid row and these boxes describe the same fields.
    ''' </summary>
    Friend WithEvents DgvService As System.Windows.Forms.DataGridView
    Friend WithEvents txtDesignation As System.Windows.Forms.TextBox
    Friend WithEvents Personal18 As System.Windows.Forms.TextBox
    Friend WithEvents Label94 As System.Windows.Forms.Label
    Friend WithEvents Label110 As System.Windows.Forms.Label
    Friend WithEvents Personal20 As System.Windows.Forms.TextBox
    Friend WithEvents Personal19 As System.Windows.Forms.TextBox
    Friend WithEvents Label111 As System.Windows.Forms.Label
    Friend WithEvents Label91 As System.Windows.Forms.Label
    Friend WithEvents Label113 As System.Windows.Forms.Label
    Friend WithEvents Official1 As System.Windows.Forms.TextBox
    Friend WithEvents Label112 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents txtSlno As System.Windows.Forms.TextBox
    ''' <summary>
    ''' The typed dataset, binding source and table adapter form the grid's data chain; the grid
    ''' shows rows only after the adapter has filled the dataset table.
    ''' </summary>
    Friend WithEvents StaffDetailsDataSet3 As WindowsApplication1.StaffDetailsDataSet3
    Friend WithEvents ServiceBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ServiceTableAdapter As WindowsApplication1.StaffDetailsDataSet3TableAdapters.ServiceTableAdapter
    Friend WithEvents SlNoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Service1DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Service2DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Service3DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Service4DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Service5DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents lblOfficeName As System.Windows.Forms.Label
    Friend WithEvents Personal26 As System.Windows.Forms.TextBox
    Friend WithEvents Label86 As System.Windows.Forms.Label

    ''' <summary>
    ''' The Jet 4.0 OLE DB provider opens an Access .mdb file at a fixed absolute path and runs only
    ''' in a 32-bit process. Constructing the connection does not open it, so it must be opened
    ''' before each command and closed afterwards.
    ''' </summary>
    Private con As New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Zendatix\Staff Details\StaffDetails.mdb")
    ''' <summary>
    ''' The command is created with no connection or command text, so both must be set before it
    ''' executes; being a single shared instance, it is reassigned for every query.
    ''' </summary>
    Private cmd As New OleDbCommand
    ''' <summary>
    ''' The reader stays Nothing until ExecuteReader assigns it, and an open reader ties up the
    ''' connection, so it must be closed before the same connection runs another command.
    ''' </summary>
    Private dr As OleDbDataReader

End Class
