' Drives the screens that add and edit staff, list scales, add DA rates and add or view bills,
' each opened from frmStart's menu on a fresh database. Small helpers seed rows, read grid columns
' and database rows, and fill a form's boxes. Two helpers use reflection to raise protected
' events: Activate raises Activated, and Refuses raises KeyPress. The serial-number tests seed
' gaps so that "highest plus one" can be told apart from "count plus one". Each assertion made
' while a dialog is open runs inside Ui.WithDialog, and the saved rows are checked again after the
' dialog closes.
Imports WindowsApplication1

' Staff > Add and Edit, Pay Revision 2009 > Scale and DA Rates, Bills > Bill Details > Add and
' View, each reached from frmStart's menu on a fresh database; then the numbering, enabling and
' digit-only rules they rest on.
<TestFixture, Apartment(Threading.ApartmentState.STA)>
Public Class StaffJobsTests

    ''' <summary>
    ''' Runs before every test, giving an empty database, new form instances and frmStart shown as
    ''' the menu host.
    ''' </summary>
    <SetUp>
    Public Sub Fresh()
        Ui.NewDatabase()
        App.Forms.frmStart.Show()
    End Sub

    ' The texts a grid shows in one column.
    Private Shared Function Cells(ByVal grid As DataGridView, ByVal column As Integer) As String()
        ' Skips the grid's placeholder row for new entries, and Convert.ToString turns a missing
        ' value into "", so the result lists only real rows.
        Return grid.Rows.Cast(Of DataGridViewRow)().Where(Function(r) Not r.IsNewRow).Select(Function(r) Convert.ToString(r.Cells(column).Value)).ToArray()
    End Function

    Private Shared Function Rows(ByVal sql As String) As Object()()
        ' Each row becomes its ItemArray, so the results compare as nested arrays; the integer
        ' columns checked here come back as Long, e.g. 3L.
        Return Ui.Query(sql).Rows.Cast(Of DataRow)().Select(Function(r) r.ItemArray).ToArray()
    End Function

    ' A desktop's window manager activates a dialog when it is shown; Xvfb has none to do so.
    Private Shared Sub Activate(ByVal form As Form)
        ' Calls the protected OnActivated, which raises the form's Activated event, so code that
        ' runs on activation (such as filling the next serial) runs inside the test.
        GetType(Form).GetMethod("OnActivated", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(form, {EventArgs.Empty})
    End Sub

    ' Whether a box's KeyPress filter refuses the key.
    Private Shared Function Refuses(ByVal box As TextBox, ByVal key As Char) As Boolean
        Dim e As New KeyPressEventArgs(key)
        ' Raising KeyPress runs the box's own filter; the filter refuses a key by setting Handled,
        ' which is what this helper returns.
        GetType(Control).GetMethod("OnKeyPress", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(box, {e})
        Return e.Handled
    End Function

    Private Shared Sub AddBill(ByVal slno1 As Integer, ByVal year As String, ByVal slno2 As Integer, ByVal particulars As String)
        ' Fills all ten BillDetails columns in order: the first serial, year and second serial,
        ' then bill number "B" plus the first serial, particulars, head, gross, net, date and
        ' treasury.
        Ui.Query("insert into BillDetails values(?,?,?,?,?,?,?,?,?,?)", slno1, year, slno2, "B" & slno1, particulars, "2054", 100, 90, "01/04/2012", "Main")
    End Sub

    Private Shared Sub FillBill(ByVal f As frmAddBills, ByVal particulars As String)
        ' Fills every box except the serial and year, which the form fills itself, so saving
        ' becomes possible.
        f.txtBillNo.Text = "B9" : f.txtParticulars.Text = particulars : f.txtHead.Text = "2054" : f.txtGross.Text = "500"
        f.txtNet.Text = "450" : f.txtDate.Text = "05/05/2012" : f.txtTreasury.Text = "Main"
    End Sub

    Private Shared Sub FillRate(ByVal f As frmDaRates)
        ' Fills the seven rate boxes, leaving the serial to the form.
        f.txtOldDa.Text = "5" : f.txtNewDa.Text = "10" : f.txtGpfFrom.Text = "01/01/2010" : f.txtGpfTo.Text = "30/06/2010"
        f.txtInCash.Text = "01/07/2010" : f.txtWithdraw.Text = "01/07/2011" : f.txtOrder.Text = "GO 9"
    End Sub

    <Test>
    Public Sub StaffAddInsertsWithTheNextIdAndShowsIt()
        Ui.Query("insert into NewStaff values(?,?,?)", 1, "Asha", "Typist")
        Ui.Query("insert into NewStaff values(?,?,?)", 4, "Biju", "Typist")
        ' After an add the form asks a question, and Yes opens frmDetails (see
        ' StaffAddYesOpensDetailsWithTheNewId); No keeps this test on the add screen.
        Ui.Answer = DialogResult.No
        Dim f = App.Forms.frmNewStaff
        Ui.WithDialog(f, Sub() App.Forms.frmStart.AddNewStaffToolStripMenuItem.PerformClick(),
                      Sub()
                          Assert.That(f.txtSlNo.Text, [Is].EqualTo("5"))
                          f.txtName.Text = "Chitra"
                          f.cboDesi.Text = "Research Officer"
                          f.btnAdd.PerformClick()
                          Assert.That(Cells(f.dgvNewStaff, 1), [Is].EqualTo({"Asha", "Biju", "Chitra"}))
                          ' After the add the serial moves on to 6, and the grid shows the new row
                          ' last.
                          Assert.That(f.txtSlNo.Text, [Is].EqualTo("6"))
                      End Sub)
        ' Read after the dialog has closed, to confirm the add reached the database and not just
        ' the grid.
        Assert.That(Rows("select Name, Designation from NewStaff where Id=5"), [Is].EqualTo({New Object() {"Chitra", "Research Officer"}}))
    End Sub

    <Test>
    Public Sub StaffAddReportsAnExistingNameAndDesignation()
        Ui.Query("insert into NewStaff values(?,?,?)", 1, "Asha", "Typist")
        Ui.Answer = DialogResult.No
        Dim f = App.Forms.frmNewStaff
        Ui.WithDialog(f, Sub() App.Forms.frmStart.AddNewStaffToolStripMenuItem.PerformClick(),
                      Sub()
                          f.txtName.Focus()
                          f.txtName.Text = "asha"
                          f.cboDesi.Text = "Typist"
                          ' The check runs on this focus move, after both values are set, so
                          ' setting the texts alone does not trigger it.
                          f.cboDesi.Focus()
                          Assert.That(Ui.Messages.Single(), Does.Contain("Already Exists"))
                          ' After the report the form clears both boxes, and the designation goes
                          ' back to its placeholder "--- Select ---".
                          Assert.That({f.txtName.Text, f.cboDesi.Text}, [Is].EqualTo({"", "--- Select ---"}))
                          Assert.That(f.btnAdd.Enabled, [Is].False)
                      End Sub)
    End Sub

    <Test>
    Public Sub StaffAddNeedsANameAndADesignation()
        Dim f = App.Forms.frmNewStaff
        Ui.WithDialog(f, Sub() App.Forms.frmStart.AddNewStaffToolStripMenuItem.PerformClick(),
                      Sub()
                          ' On an empty NewStaff table the first id is 1.
                          Assert.That(f.txtSlNo.Text, [Is].EqualTo("1"))
                          f.txtName.Text = "Asha"
                          Assert.That(f.btnAdd.Enabled, [Is].False)
                          f.cboDesi.Text = "Typist"
                          Assert.That(f.btnAdd.Enabled, [Is].True)
                          f.txtName.Text = ""
                          Assert.That(f.btnAdd.Enabled, [Is].False)
                          f.txtName.Text = "Asha"
                          ' The placeholder counts as no designation, so Add stays disabled until
                          ' both a name and a real designation are given.
                          f.cboDesi.Text = "--- Select ---"
                          Assert.That(f.btnAdd.Enabled, [Is].False)
                      End Sub)
    End Sub

    ' Passes once frmDetails is mended (its Load handled, its connection and command created).
    <Test>
    Public Sub StaffAddYesOpensDetailsWithTheNewId()
        Ui.Answer = DialogResult.Yes
        Dim f = App.Forms.frmNewStaff
        Ui.WithDialog(f, Sub() App.Forms.frmStart.AddNewStaffToolStripMenuItem.PerformClick(),
                      Sub()
                          f.txtName.Text = "Asha"
                          f.cboDesi.Text = "Typist"
                          f.btnAdd.PerformClick()
                          Dim d = App.Forms.frmDetails
                          Assert.That(d.Visible, [Is].True)
                          ' frmDetails receives the id, name and designation just added.
                          Assert.That({d.txtId.Text, d.txtName.Text, d.txtDesignation.Text}, [Is].EqualTo({"1", "Asha", "Typist"}))
                      End Sub)
    End Sub

    <Test>
    Public Sub StaffEditChangesNameAndDesignationEverywhere()
        ' The edit must reach all six tables that hold a staff member's name and designation.
        Dim tables() As String = {"NewStaff", "Personal", "Family", "Official", "Deductions", "Service"}
        For Each t In tables
            ' Only Id, Name and Designation are given, so the other columns of these tables are
            ' left to their defaults.
            Ui.Query("insert into " & t & "(Id, Name, Designation) values(?,?,?)", 3, "Asha", "Typist")
        Next
        Dim f = App.Forms.frmEditStaff
        ' The edit screen is opened by the item named DeleteStaffToolStripMenuItem.
        Ui.WithDialog(f, Sub() App.Forms.frmStart.DeleteStaffToolStripMenuItem.PerformClick(),
                      Sub()
                          ' Typing a known id loads its name and designation into the boxes.
                          f.txtSlNo.Text = "3"
                          Assert.That({f.txtName.Text, f.cboDesi.Text}, [Is].EqualTo({"Asha", "Typist"}))
                          f.txtName.Text = "Asha K"
                          f.cboDesi.Text = "Research Officer"
                          ' On this screen btnDelete saves the edit.
                          f.btnDelete.PerformClick()
                          Assert.That(Cells(f.dgvNewStaff, 1), [Is].EqualTo({"Asha K"}))
                      End Sub)
        For Each t In tables
            ' The table name is passed as the assertion message, so a failure names the table that
            ' was not updated.
            Assert.That(Rows("select Name, Designation from " & t & " where Id=3"), [Is].EqualTo({New Object() {"Asha K", "Research Officer"}}), t)
        Next
    End Sub

    <Test>
    Public Sub StaffEditClearsAndLocksForAnUnknownId()
        Ui.Query("insert into NewStaff values(?,?,?)", 3, "Asha", "Typist")
        Dim f = App.Forms.frmEditStaff
        Ui.WithDialog(f, Sub() App.Forms.frmStart.DeleteStaffToolStripMenuItem.PerformClick(),
                      Sub()
                          f.txtSlNo.Text = "3"
                          Assert.That(f.txtName.Enabled And f.cboDesi.Enabled And f.btnDelete.Enabled, [Is].True)
                          ' An id that does not exist clears both boxes and disables them,
                          ' together with the save button.
                          f.txtSlNo.Text = "9"
                          Assert.That({f.txtName.Text, f.cboDesi.Text}, [Is].EqualTo({"", "--- Select ---"}))
                          Assert.That(f.txtName.Enabled Or f.cboDesi.Enabled Or f.btnDelete.Enabled, [Is].False)
                          ' Pasted text that is not a number throws, and leaves the connection closed.
                          Assert.Throws(Of InvalidCastException)(Sub() f.txtSlNo.Text = "3a")
                          ' After the exception a valid id still loads, so the screen stays
                          ' usable.
                          f.txtSlNo.Text = "3"
                          Assert.That(f.txtName.Text, [Is].EqualTo("Asha"))
                      End Sub)
    End Sub

    <Test>
    Public Sub ScaleListsTheScales()
        Ui.Query("insert into Scales values(?,?,?)", 1, "2500-3700", "4630-7000")
        Ui.Query("insert into Scales values(?,?,?)", 2, "2550-3775", "4750-7000")
        Dim f = App.Forms.frmScales
        Ui.WithDialog(f, Sub() App.Forms.frmStart.NewScalesToolStripMenuItem.PerformClick(),
                      Sub() Assert.That(Cells(f.DataGridView1, 2), [Is].EqualTo({"4630-7000", "4750-7000"})))
    End Sub

    <Test>
    Public Sub DaRatesAddsARateWithTheNextSerial()
        Ui.Query("insert into DaRates values(?,?,?,?,?,?,?,?)", 1, "0", "5", "01/07/2009", "31/12/2009", "01/01/2010", "01/01/2011", "GO 1")
        Ui.Query("insert into DaRates values(?,?,?,?,?,?,?,?)", 3, "5", "10", "01/01/2010", "30/06/2010", "01/07/2010", "01/07/2011", "GO 3")
        Dim f = App.Forms.frmDaRates
        Ui.WithDialog(f, Sub() App.Forms.frmStart.DARatesToolStripMenuItem.PerformClick(),
                      Sub()
                          ' The next serial is filled when the form is activated, so it must be
                          ' activated before txtSlno is read.
                          Activate(f)
                          Assert.That(f.txtSlno.Text, [Is].EqualTo("4"))
                          FillRate(f)
                          f.btnSave.PerformClick()
                          ' Column 7 is the order number; the new rate appears after the seeded
                          ' ones.
                          Assert.That(Cells(f.DataGridView1, 7), [Is].EqualTo({"GO 1", "GO 3", "GO 9"}))
                          Assert.That(f.txtSlno.Text, [Is].EqualTo("5"))
                      End Sub)
        ' The new row was stored with serial 4 and the typed values.
        Assert.That(Rows("select DaNew, OrderNo from DaRates where SlNo=4"), [Is].EqualTo({New Object() {"10", "GO 9"}}))
    End Sub

    <Test>
    Public Sub DaRatesLoadsAndUpdatesAnExistingSerial()
        Ui.Query("insert into DaRates values(?,?,?,?,?,?,?,?)", 3, "64", "70", "01/07/2012", "31/12/2012", "01/01/2013", "01/01/2014", "GO 3")
        Dim f = App.Forms.frmDaRates
        Ui.WithDialog(f, Sub() App.Forms.frmStart.DARatesToolStripMenuItem.PerformClick(),
                      Sub()
                          Activate(f)
                          f.txtSlno.Focus()
                          ' An existing serial is typed, and moving focus away loads that rate's
                          ' values into the boxes.
                          f.txtSlno.Text = "3"
                          f.txtOldDa.Focus()
                          Assert.That({f.txtOldDa.Text, f.txtNewDa.Text, f.txtOrder.Text}, [Is].EqualTo({"64", "70", "GO 3"}))
                          f.txtOrder.Text = "GO 3A"
                          f.btnSave.PerformClick()
                      End Sub)
        ' Saving an existing serial updates that row rather than adding one, so the table still
        ' holds a single row with serial 3.
        Assert.That(Rows("select SlNo, DaNew, OrderNo from DaRates"), [Is].EqualTo({New Object() {3L, "70", "GO 3A"}}))
    End Sub

    <Test>
    Public Sub DaRatesStartsAtOneAndSaveNeedsEveryBox()
        Dim f = App.Forms.frmDaRates
        Ui.WithDialog(f, Sub() App.Forms.frmStart.DARatesToolStripMenuItem.PerformClick(),
                      Sub()
                          Activate(f)
                          ' On an empty DaRates table the first serial is 1.
                          Assert.That(f.txtSlno.Text, [Is].EqualTo("1"))
                          FillRate(f)
                          Assert.That(f.btnSave.Enabled, [Is].True)
                          f.txtGpfTo.Text = ""
                          ' Clearing any one box disables Save, so every box is needed.
                          Assert.That(f.btnSave.Enabled, [Is].False)
                          f.txtGpfTo.Text = "30/06/2010"
                          f.btnSave.PerformClick()
                      End Sub)
        Assert.That(Rows("select SlNo, OrderNo from DaRates"), [Is].EqualTo({New Object() {1L, "GO 9"}}))
    End Sub

    <Test>
    Public Sub BillAddAddsWithTheNextSerialsAndShowsTheYear()
        ' In "2012 - 13" the first serials are 1 and 2 and the second serials are 1 and 3; "2011 -
        ' 12" holds first serial 5.
        AddBill(1, "2012 - 13", 1, "Pay")
        AddBill(5, "2011 - 12", 1, "DA")
        AddBill(2, "2012 - 13", 3, "TA")
        Dim f = App.Forms.frmAddBills
        Ui.WithDialog(f, Sub() App.Forms.frmStart.AddToolStripMenuItem1.PerformClick(),
                      Sub()
                          ' The form opens on "2012 - 13", and the shown serial is that year's
                          ' highest second serial plus one, 3 + 1 = 4.
                          Assert.That(f.txtSlno.Text, [Is].EqualTo("4"))
                          FillBill(f, "Medical")
                          f.btnSave.PerformClick()
                          Assert.That(Cells(f.dgvBillDetails, 2), [Is].EqualTo({"Pay", "TA", "Medical"}))
                          Assert.That(f.txtSlno.Text, [Is].EqualTo("5"))
                          f.cboYear.Text = "2011 - 12"
                          ' Changing the year refills the grid with that year's bills only.
                          Assert.That(Cells(f.dgvBillDetails, 2), [Is].EqualTo({"DA"}))
                          ' The serial follows the chosen year: "2011 - 12" has second serial 1,
                          ' so it shows 2.
                          Assert.That(f.txtSlno.Text, [Is].EqualTo("2"))
                      End Sub)
        ' The first serial runs across all years (highest 5, so 6), while the second serial, 4,
        ' counts within the year.
        Assert.That(Rows("select SlNo1, Year, SlNo2 from BillDetails where Particulars='Medical'"), [Is].EqualTo({New Object() {6L, "2012 - 13", 4L}}))
    End Sub

    <Test>
    Public Sub BillAddLoadsAndUpdatesAnExistingSerial()
        AddBill(1, "2012 - 13", 1, "Pay")
        AddBill(2, "2012 - 13", 2, "DA")
        Dim f = App.Forms.frmAddBills
        Ui.WithDialog(f, Sub() App.Forms.frmStart.AddToolStripMenuItem1.PerformClick(),
                      Sub()
                          ' Typing an existing serial loads that bill into the boxes.
                          f.txtSlno.Text = "1"
                          Assert.That(f.txtParticulars.Text, [Is].EqualTo("Pay"))
                          f.txtParticulars.Text = "Pay arrears"
                          f.btnSave.PerformClick()
                      End Sub)
        ' The save rewrote bill 1 in place: both serials are unchanged and bill 2 is untouched.
        Assert.That(Rows("select SlNo1, SlNo2, Particulars from BillDetails order by SlNo1"), [Is].EqualTo({New Object() {1L, 1L, "Pay arrears"}, New Object() {2L, 2L, "DA"}}))
    End Sub

    <Test>
    Public Sub BillAddTakesTheFirstBillOnceEveryBoxIsFilled()
        Dim f = App.Forms.frmAddBills
        Ui.WithDialog(f, Sub() App.Forms.frmStart.AddToolStripMenuItem1.PerformClick(),
                      Sub()
                          ' With no bills the serial starts at 1.
                          Assert.That(f.txtSlno.Text, [Is].EqualTo("1"))
                          FillBill(f, "Pay")
                          Assert.That(f.btnSave.Enabled, [Is].True)
                          f.txtHead.Text = ""
                          Assert.That(f.btnSave.Enabled, [Is].False)
                          f.txtHead.Text = "2054"
                          f.btnSave.PerformClick()
                      End Sub)
        ' On an empty table the default year is "2012 - 13", and both serials start at 1.
        Assert.That(Rows("select SlNo1, Year, SlNo2 from BillDetails"), [Is].EqualTo({New Object() {1L, "2012 - 13", 1L}}))
    End Sub

    <Test>
    Public Sub BillViewShowsTheChosenYear()
        AddBill(1, "2012 - 13", 1, "Pay")
        AddBill(2, "2010 - 11", 1, "DA")
        AddBill(3, "2012 - 13", 2, "TA")
        Dim f = App.Forms.frmViewBills
        Ui.WithDialog(f, Sub() App.Forms.frmStart.ViewToolStripMenuItem1.PerformClick(),
                      Sub()
                          ' The view opens on "2012 - 13", so only that year's two bills show.
                          Assert.That(Cells(f.dgvBillDetails, 2), [Is].EqualTo({"Pay", "TA"}))
                          f.cboYear.Text = "2010 - 11"
                          Assert.That(Cells(f.dgvBillDetails, 2), [Is].EqualTo({"DA"}))
                          f.cboYear.Text = "2015 - 16"
                          ' A year with no bills leaves the grid with no rows.
                          Assert.That(Cells(f.dgvBillDetails, 2), [Is].Empty)
                      End Sub)
    End Sub

    <Test>
    Public Sub NumberBoxesTakeOnlyDigits()
        ' The forms are never shown; the key filters are invoked directly.
        Dim edit = App.Forms.frmEditStaff, rates = App.Forms.frmDaRates, bills = App.Forms.frmAddBills
        For Each box In {edit.txtSlNo, rates.txtSlno, rates.txtOldDa, bills.txtSlno, bills.txtGross, bills.txtNet}
            ' Digits and backspace (character 8) are accepted; letters, "/" and "." are refused.
            Assert.That({Refuses(box, "7"c), Refuses(box, ChrW(8)), Refuses(box, "a"c), Refuses(box, "/"c), Refuses(box, "."c)}, [Is].EqualTo({False, False, True, True, True}), box.Name)
        Next
        For Each box In {rates.txtGpfFrom, rates.txtWithdraw, bills.txtDate}
            ' Date boxes accept "/" as well as digits, but still refuse letters.
            Assert.That({Refuses(box, "/"c), Refuses(box, "7"c), Refuses(box, "a"c)}, [Is].EqualTo({False, False, True}), box.Name)
        Next
    End Sub
End Class
