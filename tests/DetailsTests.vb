' Drives frmDetails and the Details > View forms through frmStart's menu, then checks both the
' controls and the rows left in the tables. Fresh gives every test a new database that holds one
' NewStaff row, Id 7. Most tests hand Ui.WithDialog three things: the form, a menu click that
' opens it, and a body that acts on the open form; table queries follow once that call returns.
' Boxes are filled by setting Text, which raises TextChanged at once. LeaveBox moves the focus so
' that leave handlers run. Passed calls the protected OnKeyPress to learn which keys a box
' swallows.
Imports WindowsApplication1

' Details > Add (frmDetails) and the seven Details > View screens, reached from frmStart's menu.
<TestFixture, Apartment(Threading.ApartmentState.STA)>
Public Class DetailsTests

    <SetUp>
    Public Sub Fresh()
        Ui.NewDatabase()
        ' Id 7 is the staff member the tests type in; 8 is left out of NewStaff so that an unknown
        ' Id can be tried.
        Ui.Query("insert into NewStaff values(?,?,?)", 7, "RAVI", "CLERK")
    End Sub

    ' Opens Details > Add from the menu and runs body on the open form.
    Private Shared Sub WithDetails(ByVal body As Action(Of frmDetails))
        ' The body works on the default instance App.Forms.frmDetails, so the menu click is
        ' expected to show that same instance.
        Dim f = App.Forms.frmDetails
        Ui.WithDialog(f, Sub() App.Forms.frmStart.AddToolStripMenuItem.PerformClick(), Sub() body(f))
    End Sub

    ' Moves the focus out of box, as a user tabbing on does.
    Private Shared Sub LeaveBox(ByVal box As Control, ByVal [next] As Control)
        ' Focusing box first makes the move to next a move out of box, so its Leave handling runs
        ' even if the focus was somewhere else.
        box.Focus()
        [next].Focus()
        Ui.Pump()
    End Sub

    ' The keys of "09/:a", and Backspace, that box lets through when typed.
    Private Shared Function Passed(ByVal box As Control) As String
        ' '0' and '9' are the ends of the digit range, while '/' and ':' are the characters just
        ' below and just above it, and 'a' is a letter; a digits-only box therefore gives back
        ' "09" plus Backspace.
        Return New String(("09/:a" & ChrW(8)).Where(Function(key)
                                                         Dim e As New KeyPressEventArgs(key)
                                                         ' OnKeyPress is protected, so it is reached through
                                                         ' reflection; it raises KeyPress to the form's
                                                         ' handlers, and a key counts as passed when no
                                                         ' handler set Handled.
                                                         GetType(Control).GetMethod("OnKeyPress", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(box, {e})
                                                         Return Not e.Handled
                                                     End Function).ToArray())
    End Function

    ' An Id from NewStaff unlocks the tabs; Save inserts the four rows, then updates them; leaving
    ' the Id box fills the tabs from them.
    <Test>
    Public Sub AddSavesTheDetailsAndLeavingTheIdFillsThemBack()
        WithDetails(Sub(f)
                        Assert.That(f.tabDetails.Enabled, [Is].False)
                        ' With no OfficeName row in the fresh database, the heading shows the
                        ' form's own fallback text.
                        Assert.That(f.lblOfficeName.Text, [Is].EqualTo("www.staffrecords.example"))
                        f.txtId.Text = "7"
                        ' Setting the Id alone must look the staff member up: it unlocks the tabs
                        ' and Save and copies Name and Designation.
                        Assert.That({f.tabDetails.Enabled, f.btnSave.Enabled}, [Is].All.True)
                        Assert.That({f.txtName.Text, f.txtDesignation.Text}, [Is].EqualTo({"RAVI", "CLERK"}))
                        f.Personal3.Text = "KOCHI"
                        f.Family1.Text = "MOHAN"
                        f.Official1.Text = "01/06/2001"
                        f.GpfNo.Text = "G-12"
                        f.LicAmt1.Text = "500"
                        f.btnSave.PerformClick()
                        f.Personal3.Text = "THRISSUR"
                        ' The second Save must update the row rather than add one; the checks
                        ' after the dialog expect two success messages but one Personal row
                        ' holding THRISSUR.
                        f.btnSave.PerformClick()
                        f.btnClear.PerformClick()
                        Assert.That(f.Personal3.Text, [Is].Empty)
                        f.txtId.Text = "7"
                        ' Clear emptied every box, so the values checked next can only come back
                        ' from the tables when the Id box is left.
                        LeaveBox(f.txtId, f.Personal1)
                        ' Personal1 "MALE" was never typed; it is the form's default and is saved
                        ' with the rest, like Personal12 "MARRIED" below; LicTotal 500 is LicAmt1
                        ' alone.
                        Assert.That({f.Personal1.Text, f.Personal3.Text, f.Family1.Text, f.Official1.Text, f.GpfNo.Text, f.LicTotal.Text},
                                    [Is].EqualTo({"MALE", "THRISSUR", "MOHAN", "01/06/2001", "G-12", "500"}))
                    End Sub)
        Assert.That(Ui.Messages.Where(Function(m) m.Contains("Saved Successfully")).Count(), [Is].EqualTo(2))
        Dim p = Ui.Query("select Name, Personal1, Personal3, Personal12 from Personal")
        Assert.That(p.Rows.Count, [Is].EqualTo(1))
        Assert.That(p.Rows(0).ItemArray, [Is].EqualTo({"RAVI", "MALE", "THRISSUR", "MARRIED"}))
        Assert.That(Ui.Query("select Family1 from Family").Rows.Cast(Of DataRow).Select(Function(r) r(0)), [Is].EqualTo({"MOHAN"}))
        Assert.That(Ui.Query("select Official1 from Official").Rows.Cast(Of DataRow).Select(Function(r) r(0)), [Is].EqualTo({"01/06/2001"}))
        Assert.That(Ui.Query("select GpfNo, LicTotal from Deductions").Rows.Cast(Of DataRow).Select(Function(r) r(0) & "/" & r(1)), [Is].EqualTo({"G-12/500"}))
    End Sub

    <Test>
    Public Sub TotalsAddUpAsTyped()
        WithDetails(Sub(f)
                        f.txtId.Text = "7"
                        AddsUp(f.GpfTotal, f.GpfAmt, f.FbsAmt, f.HbaAmt)
                        AddsUp(f.SliTotal, f.SliAmt1, f.SliAmt2, f.SliAmt3, f.SliAmt4, f.SliAmt5, f.SliAmt6, f.SliAmt7, f.GisAmt)
                        AddsUp(f.LicTotal, f.LicAmt1, f.LicAmt2, f.LicAmt3, f.LicAmt4, f.LicAmt5, f.LicAmt6, f.LicAmt7, f.LicAmt8, f.LicAmt9, f.LicAmt10)
                    End Sub)
    End Sub

    ' Types 10, 20, 30... into the boxes in turn, then empties them in turn, checking the total
    ' after each change.
    Private Shared Sub AddsUp(ByVal total As TextBox, ByVal ParamArray boxes() As TextBox)
        For i = 0 To boxes.Length - 1
            boxes(i).Text = CStr(10 * (i + 1))
            ' Box i holds 10(i+1), so the running total is 10 times 1 to i+1, which is
            ' 5(i+1)(i+2): with three boxes it goes 10, 30, 60; the box name is the failure
            ' message.
            Assert.That(total.Text, [Is].EqualTo(CStr(5 * (i + 1) * (i + 2))), boxes(i).Name)
        Next
        For i = 0 To boxes.Length - 1
            boxes(i).Text = ""
            ' The full total 5n(n+1) minus what has been emptied: with three boxes, 60 drops to
            ' 50, 30, then 0.
            Assert.That(total.Text, [Is].EqualTo(CStr(5 * boxes.Length * (boxes.Length + 1) - 5 * (i + 1) * (i + 2))), boxes(i).Name)
        Next
    End Sub

    ' Add inserts a row, then updates an existing serial; the next serial is suggested and a typed
    ' serial past it is brought back to it.
    <Test>
    Public Sub ServiceTabAddsUpdatesAndNumbersTheRows()
        WithDetails(Sub(f)
                        f.txtId.Text = "7"
                        LeaveBox(f.txtId, f.Personal1)
                        f.tabDetails.SelectedTab = f.TabService
                        ' An Id with no Service rows is offered serial 1.
                        Assert.That(f.txtSlno.Text, [Is].EqualTo("1"))
                        f.Service1.Text = "LDC"
                        f.Service2.Text = "01/01/2000"
                        f.Service3.Text = "KOCHI"
                        f.btnAdd.PerformClick()
                        Assert.That(f.txtSlno.Text, [Is].EqualTo("2"))
                        ' Typing an existing serial and leaving the box loads that row back into
                        ' Service1 to Service3.
                        f.txtSlno.Text = "1"
                        LeaveBox(f.txtSlno, f.Service1)
                        Assert.That(f.Service1.Text, [Is].EqualTo("LDC"))
                        f.Service1.Text = "UDC"
                        ' Add on an existing serial updates it: the table keeps one row, now UDC,
                        ' as the count at the end confirms.
                        f.btnAdd.PerformClick()
                        ' Serial 3 skips past the suggested 2, so leaving the box brings it back
                        ' to 2 and empties Service1.
                        f.txtSlno.Text = "3"
                        LeaveBox(f.txtSlno, f.Service1)
                        Assert.That({f.txtSlno.Text, f.Service1.Text}, [Is].EqualTo({"2", ""}))
                        Assert.That(f.DgvService.Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells(1).Value), [Is].EqualTo({"UDC"}))
                    End Sub)
        ' Name is copied from NewStaff, and SlNo comes back as the integer 1, not text.
        Assert.That(Ui.Query("select Name, SlNo, Service1, Service3 from Service").Rows(0).ItemArray, [Is].EqualTo({"RAVI", 1, "UDC", "KOCHI"}))
        Assert.That(Ui.Query("select count(*) from Service").Rows(0)(0), [Is].EqualTo(1))
    End Sub

    ' Each Details > View screen lists the saved rows under the office name, or its own fallback.
    <TestCase("Details/View/Personal/Page 1", "frmViewPersonal1", "Personal", "Personal13", "www.staff-records.example")>
    <TestCase("Details/View/Personal/Page 2", "frmViewPersonal2", "Personal", "Personal25", "www.staffoffice.example")>
    <TestCase("Details/View/Family", "frmViewFamily", "Family", "ChildName5", "www.staffoffice.example")>
    <TestCase("Details/View/Official", "frmViewOfficial", "Official", "Official13", "www.zendatix.blogspot.com")>
    <TestCase("Details/View/Deductions/Gpf,Gis,...", "frmViewGpf", "Deductions", "HbaAmt", "www.office-records.example")>
    <TestCase("Details/View/Deductions/Sli", "frmViewSli", "Deductions", "SliAmt7", "www.zendatix.blogspot.com")>
    <TestCase("Details/View/Deductions/Lic", "frmViewLic", "Deductions", "LicTotal", "www.zendatix.blogspot.com")>
    Public Sub ViewListsTheSavedRowsUnderTheHeading(ByVal menu As String, ByVal form As String, ByVal table As String, ByVal column As String, ByVal fallback As String)
        ' Each view form runs twice, once with no OfficeName row to get its fallback and once with
        ' a row to get the office name.
        For Each office In {"", "TALUK OFFICE"}
            ' SetUp runs once per case, so Fresh is called again to start each pass on a new
            ' database.
            Fresh()
            ' Only Id, Name and one column of the viewed table are filled; X1 marks that column's
            ' cell in the grid.
            Ui.Query("insert into " & table & " (Id, Name, " & column & ") values (?,?,?)", 7, "RAVI", "X1")
            If office <> "" Then Ui.Query("insert into OfficeName values (?,?)", 1, office)
            ' CallByName reads the default-instance property of App.Forms named by form, such as
            ' frmViewFamily.
            Dim f As Form = CallByName(App.Forms, form, CallType.Get)
            Ui.WithDialog(f, Sub() MenuItem(menu).PerformClick(),
                          Sub()
                              ' FormattedValue compares the text as the grid shows it, so the
                              ' integer Id and the strings can sit in one list.
                              Dim rows = Grid(f).Rows.Cast(Of DataGridViewRow)().Select(Function(r) r.Cells.Cast(Of DataGridViewCell)().Select(Function(c) c.FormattedValue))
                              ' Single also demands exactly one grid row, so a blank new-row line
                              ' would fail the test.
                              Assert.That(rows.Single(), Has.Member("RAVI").And.Member("X1"))
                              Assert.That(f.Controls.Find("lblofficeName", True).Single().Text, [Is].EqualTo(If(office = "", fallback, office)))
                          End Sub)
        Next
    End Sub

    ' The item of frmStart's menu at a path such as "Details/View/Family".
    Private Shared Function MenuItem(ByVal path As String) As ToolStripMenuItem
        Dim item As ToolStripMenuItem = Nothing
        Dim items As ToolStripItemCollection = App.Forms.frmStart.MenuStrip1.Items
        For Each part In path.Split("/"c)
            ' Text must match exactly, ellipsis included as in "Gpf,Gis,...", and Single fails on
            ' a level with no such item or with several.
            item = items.OfType(Of ToolStripMenuItem)().Single(Function(i) i.Text = part)
            items = item.DropDownItems
        Next
        Return item
    End Function

    ' The grid among c and the controls inside it.
    Private Shared Function Grid(ByVal c As Control) As DataGridView
        ' Depth-first in control order: the first grid found is returned, or Nothing when there is
        ' none.
        Return If(TryCast(c, DataGridView), c.Controls.Cast(Of Control)().Select(Function(x) Grid(x)).FirstOrDefault(Function(g) g IsNot Nothing))
    End Function

    ' The next serial is one past this Id's highest, gaps and other Ids aside; 1 for an Id with none.
    <Test>
    Public Sub SerialFollowsTheHighestOfTheIdAndStartsAtOne()
        Ui.Query("insert into NewStaff values(?,?,?)", 9, "ANU", "TYPIST")
        For Each slno In {1, 2, 5, 9}
            ' Serials 1, 2 and 5 belong to Id 7, and serial 9 goes to Id 8; the fourth value is
            ' the serial.
            Ui.Query("insert into Service values(?,?,?,?,?,?,?,?,?)", If(slno = 9, 8, 7), "", "", slno, "A", "B", "C", "", "")
        Next
        WithDetails(Sub(f)
                        f.txtId.Text = "7"
                        LeaveBox(f.txtId, f.Personal1)
                        f.tabDetails.SelectedTab = f.TabService
                        ' The next serial is one past 7's highest, 5, giving 6, not 10; Id 8's
                        ' serial 9 and the gaps at 3 and 4 are ignored.
                        Assert.That(f.txtSlno.Text, [Is].EqualTo("6"))
                        f.txtId.Text = "9"
                        LeaveBox(f.txtId, f.txtSlno)
                        ' Id 9 has no Service rows, so the suggestion restarts at 1.
                        Assert.That(f.txtSlno.Text, [Is].EqualTo("1"))
                        ' An emptied serial box is refilled with the suggestion when it is left.
                        f.txtSlno.Text = ""
                        LeaveBox(f.txtSlno, f.Service1)
                        Assert.That(f.txtSlno.Text, [Is].EqualTo("1"))
                    End Sub)
    End Sub

    ' Tabs and Save open only for an Id in NewStaff; Add needs a serial and Service1 to Service3.
    <Test>
    Public Sub TabsSaveAndAddOpenOnlyWhenFilled()
        WithDetails(Sub(f)
                        ' Id 8 is not in NewStaff, so everything stays locked and no name is
                        ' filled in.
                        f.txtId.Text = "8"
                        Assert.That({f.tabDetails.Enabled, f.btnSave.Enabled}, [Is].All.False)
                        Assert.That(f.txtName.Text, [Is].Empty)
                        f.txtId.Text = "7"
                        Assert.That({f.tabDetails.Enabled, f.btnSave.Enabled}, [Is].All.True)
                        f.txtSlno.Text = "1"
                        f.Service1.Text = "LDC"
                        f.Service2.Text = "2000"
                        ' Add waits for the serial and all three of Service1 to Service3; with
                        ' Service3 still empty it stays off.
                        Assert.That(f.btnAdd.Enabled, [Is].False)
                        f.Service3.Text = "KOCHI"
                        Assert.That(f.btnAdd.Enabled, [Is].True)
                        ' Emptying the serial turns Add off again and clears the Service boxes
                        ' that belonged to it.
                        f.txtSlno.Text = ""
                        Assert.That({f.btnAdd.Enabled.ToString(), f.Service1.Text}, [Is].EqualTo({"False", ""}))
                        f.txtId.Text = ""
                        Assert.That({f.tabDetails.Enabled, f.btnSave.Enabled}, [Is].All.False)
                    End Sub)
    End Sub

    ' The number boxes let through digits and Backspace only; the date boxes also "/".
    <Test>
    Public Sub NumberBoxesTakeDigitsOnly()
        ' The form is never shown here; Passed calls OnKeyPress directly, so the handlers run
        ' without a dialog.
        Dim f = App.Forms.frmDetails
        For Each box As Control In {f.txtId, f.GpfAmt, f.SliAmt1, f.LicAmt10, f.txtSlno}
            Assert.That(Passed(box), [Is].EqualTo("09" & ChrW(8)), box.Name)
        Next
        ' The date box Official1 also lets '/' through, but not ':' or letters.
        Assert.That(Passed(f.Official1), [Is].EqualTo("09/" & ChrW(8)))
    End Sub
End Class
