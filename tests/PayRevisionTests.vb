' Checks that the Master Scale, Stat Scale, HRA, PTA, CCA, Print DA and Help screens show their
' data read-only when opened from frmStart's menu. Each test seeds a row with Ui.Query, clicks the
' menu item inside Ui.WithDialog, and makes its assertions while the modal screen is up. After the
' body runs, WithDialog closes the screen. The helper ShowsItsRows covers the five table screens
' that share a three-column layout. Print DA finds its grid inside the report viewer, and Help
' compares its text box with Help.txt in the test's base directory.
Imports WindowsApplication1

' Pay Revision 2009 > Master Scale, Stat Scale, HRA, PTA, CCA and Print DA, and Help > Help File:
' screens that show, read-only, the rows of a table or the help file beside the program.
<TestFixture, Apartment(Threading.ApartmentState.STA)>
Public Class PayRevisionTests

    ''' <summary>
    ''' Runs before every test, so each test starts from an empty database and newly created forms,
    ''' with frmStart shown as the menu host.
    ''' </summary>
    <SetUp>
    Public Sub Fresh()
        Ui.NewDatabase()
        App.Forms.frmStart.Show()
    End Sub

    ' Puts a row into table, opens screen from item and checks that its grid shows the row under
    ' the table's columns, read-only.
    Private Shared Sub ShowsItsRows(ByVal item As ToolStripMenuItem, ByVal screen As Form, ByVal table As String, ByVal columns As String)
        ' These tables take three values per row, so the single seeded row reads back as
        ' "7|first|second" in the grid.
        Ui.Query("insert into " & table & " values(?,?,?)", 7, "first", "second")
        Ui.WithDialog(screen, Sub() item.PerformClick(),
                      Sub()
                          ' Single fails if the form's own Controls hold no grid or more than one;
                          ' grids nested deeper are not counted.
                          Dim grid = screen.Controls.OfType(Of DataGridView)().Single()
                          Assert.That(grid.ReadOnly, [Is].True)
                          ' The expected header string is split on "|" and compared in order, e.g.
                          ' "Sl No|Stage|Basic Pay" gives three headers.
                          Assert.That(grid.Columns.Cast(Of DataGridViewColumn)().Select(Function(c) c.HeaderText), [Is].EqualTo(columns.Split("|"c)))
                          ' Each row's cell values are joined with "|" and exactly one row is
                          ' expected, so any extra row in the grid fails the test.
                          Assert.That(grid.Rows.Cast(Of DataGridViewRow)().Select(Function(r) String.Join("|", r.Cells.Cast(Of DataGridViewCell)().Select(Function(c) c.Value))), [Is].EqualTo({"7|first|second"}))
                      End Sub)
    End Sub

    <Test>
    Public Sub MasterScaleShowsItsRows()
        ShowsItsRows(App.Forms.frmStart.MasterScaleToolStripMenuItem, App.Forms.frmMasterScale, "MasterScale", "Sl No|Stage|Basic Pay")
    End Sub

    <Test>
    Public Sub StatScaleShowsItsRows()
        ShowsItsRows(App.Forms.frmStart.StatScaleToolStripMenuItem, App.Forms.frmStatScale, "StatScale", "Sl No|Post|Scale of Pay")
    End Sub

    <Test>
    Public Sub HraShowsItsRows()
        ' The item named PTAToolStripMenuItem is the one that reads HRA.
        ShowsItsRows(App.Forms.frmStart.PTAToolStripMenuItem, App.Forms.frmHra, "Hra", "Sl No|Pay Range|Rate")
    End Sub

    <Test>
    Public Sub PtaShowsItsRows()
        ' PTA is reached through the item named PTAToolStripMenuItem1.
        ShowsItsRows(App.Forms.frmStart.PTAToolStripMenuItem1, App.Forms.frmPta, "Pta", "Sl No|Post|Rate")
    End Sub

    <Test>
    Public Sub CcaShowsItsRows()
        ShowsItsRows(App.Forms.frmStart.CCAToolStripMenuItem, App.Forms.frmCca, "Cca", "Sl No|Pay Range|Rate")
    End Sub

    <Test>
    Public Sub PrintDaShowsTheDaRates()
        ' DaRates takes eight values; all but the serial are stored as text.
        Ui.Query("insert into DaRates values(?,?,?,?,?,?,?,?)", 1, "64", "8", "01/07/2009", "31/12/2009", "01/01/2010", "2014", "GO 12/2010")
        Ui.WithDialog(App.Forms.frmPrintDA, Sub() App.Forms.frmStart.PrintDAToolStripMenuItem.PerformClick(),
                      Sub()
                          ' The Print DA grid sits inside CrystalReportViewer1's controls, not
                          ' directly on the form.
                          Dim grid = App.Forms.frmPrintDA.CrystalReportViewer1.Controls.OfType(Of DataGridView)().Single()
                          Assert.That(grid.ReadOnly, [Is].True)
                          Assert.That(grid.Rows.Cast(Of DataGridViewRow)().Select(Function(r) String.Join("|", r.Cells.Cast(Of DataGridViewCell)().Select(Function(c) c.Value))), [Is].EqualTo({"1|64|8|01/07/2009|31/12/2009|01/01/2010|2014|GO 12/2010"}))
                      End Sub)
        ' Checked after the screen has closed: no message box appeared while it opened, ran or
        ' closed.
        Assert.That(Ui.Messages, [Is].Empty)
    End Sub

    <Test>
    Public Sub HelpShowsTheHelpFile()
        Ui.WithDialog(App.Forms.frmHelp, Sub() App.Forms.frmStart.HelpFileToolStripMenuItem.PerformClick(),
                      Sub()
                          Assert.That(App.Forms.frmHelp.txtHelp.ReadOnly, [Is].True)
                          ' Lines are compared one by one, so the box must show Help.txt
                          ' unchanged, with the same line breaks.
                          Assert.That(App.Forms.frmHelp.txtHelp.Lines, [Is].EqualTo(IO.File.ReadAllLines(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Help.txt"))))
                          Assert.That(App.Forms.frmHelp.txtHelp.Text, Does.Contain("StaffDetails.mdb"))
                      End Sub)
    End Sub
End Class
