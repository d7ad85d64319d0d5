' Covers viewing, finding, deleting and restoring staff, and setting the office name, all reached
' from frmStart's menu after an administrator login. SetUp seeds RAMAN with id 1 and SITA with id
' 2, then logs in, so every test starts from the same two staff members. Delete moves a row from
' NewStaff to DelStaff, and Restore moves it back. Add numbers new staff from NewStaff alone,
' which the last restore test relies on. Message boxes are answered with Ui.Answer and their texts
' are recorded in Ui.Messages.
Imports WindowsApplication1

' Staff > View, Find, Delete, Restore and Name of Office, reached from frmStart's menu after the
' administrator's login.
<TestFixture, Apartment(Threading.ApartmentState.STA)>
Public Class StaffTests

    <SetUp>
    Public Sub Fresh()
        Ui.NewDatabase()
        ' Two seeded staff members give the view, find and delete tests known names and ids.
        Ui.Query("insert into NewStaff values(?,?,?)", 1, "RAMAN", "Typist")
        Ui.Query("insert into NewStaff values(?,?,?)", 2, "SITA", "Research Officer")
        App.Forms.LoginForm2.Show()
        App.Forms.LoginForm2.txtName.Text = "admin"
        App.Forms.LoginForm2.txtPass.Text = "admin"
        ' The login uses the name "admin" and the password "admin".
        App.Forms.LoginForm2.btnOk.PerformClick()
        ' Handles what the OK click left pending, so frmStart is ready before any test uses its
        ' menu.
        Ui.Pump()
    End Sub

    Private Shared Function Names(ByVal grid As DataGridView) As String()
        ' Keeps every grid row, including any blank placeholder row, so an equality check against
        ' these names also fails if such a row appears.
        Return grid.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CStr(r.Cells(1).Value)).ToArray()
    End Function

    <Test>
    Public Sub ViewListsTheStaffUnderTheOfficeName()
        Ui.Query("insert into OfficeName values(?,?)", 1, "TALUK OFFICE")
        Dim f = App.Forms.frmViewStaff
        Ui.WithDialog(f, Sub() App.Forms.frmStart.ViwTheStaffToolStripMenuItem.PerformClick(),
                      Sub()
                          Assert.That(Names(f.dgvViewStaff), [Is].EqualTo({"RAMAN", "SITA"}))
                          ' The label shows the name stored in OfficeName.
                          Assert.That(f.lblofficeName.Text, [Is].EqualTo("TALUK OFFICE"))
                      End Sub)
    End Sub

    <Test>
    Public Sub FindShowsTheNamesHoldingTheText()
        Dim f = App.Forms.frmFindStaff
        Ui.WithDialog(f, Sub() App.Forms.frmStart.FindToolStripMenuItem.PerformClick(),
                      Sub()
                          ' "it" matches "SITA" but not "RAMAN", so the search ignores case and
                          ' matches anywhere in the name.
                          f.txtName.Text = "it"
                          Assert.That(Names(f.dgvNewStaff), [Is].EqualTo({"SITA"}))
                          f.txtName.Text = "XY"
                          ' An unmatched text leaves the grid with no rows at all.
                          Assert.That(f.dgvNewStaff.Rows.Count, [Is].EqualTo(0))
                      End Sub)
    End Sub

    <Test>
    Public Sub DeleteMovesTheStaffToDelStaffAndKeepsTheDetails()
        Ui.Query("insert into Personal (Id, Name) values(?,?)", 2, "SITA")
        ' Yes confirms the deletion when the form asks.
        Ui.Answer = DialogResult.Yes
        Dim f = App.Forms.frmDelStaff
        Ui.WithDialog(f, Sub() App.Forms.frmStart.mnuDeleteStaff.PerformClick(),
                      Sub()
                          f.txtSlNo.Text = "2"
                          Assert.That({f.txtName.Text, f.cboDesi.Text}, [Is].EqualTo({"SITA", "Research Officer"}))
                          ' The boxes only show the loaded staff member; they cannot be edited
                          ' here.
                          Assert.That(f.txtName.Enabled Or f.cboDesi.Enabled, [Is].False)
                          f.btnDelete.PerformClick()
                          Assert.That(Ui.Messages.Single(), Does.Contain("Delete"))
                          Assert.That(Names(f.dgvNewStaff), [Is].EqualTo({"RAMAN"}))
                          ' After a delete, the button stays disabled until another id is loaded.
                          Assert.That(f.btnDelete.Enabled, [Is].False)
                      End Sub)
        Assert.That(Ui.Query("select * from NewStaff").Rows.Count, [Is].EqualTo(1))
        ' DelStaff receives the same id, name and designation that NewStaff held.
        Assert.That(Ui.Query("select * from DelStaff").Rows(0).ItemArray, [Is].EqualTo({2, "SITA", "Research Officer"}))
        ' The Personal row for id 2 survives, so only the NewStaff row moves.
        Assert.That(Ui.Query("select * from Personal where Id=2").Rows.Count, [Is].EqualTo(1))
    End Sub

    <Test>
    Public Sub RestoreMovesTheStaffBack()
        Ui.Query("insert into DelStaff values(?,?,?)", 3, "GOPI", "Typist")
        Dim f = App.Forms.frmRestoreStaff
        Ui.WithDialog(f, Sub() App.Forms.frmStart.mnuRestoreStaff.PerformClick(),
                      Sub()
                          ' The restore screen lists DelStaff, here only GOPI.
                          Assert.That(Names(f.dgvDelStaff), [Is].EqualTo({"GOPI"}))
                          f.txtSlNo.Text = "3"
                          Assert.That(f.txtName.Text, [Is].EqualTo("GOPI"))
                          f.btnRestore.PerformClick()
                          ' The restored row leaves the list at once.
                          Assert.That(f.dgvDelStaff.Rows.Count, [Is].EqualTo(0))
                      End Sub)
        ' GOPI is back in NewStaff with the same id, 3.
        Assert.That(Ui.Query("select * from NewStaff where Id=3").Rows(0).ItemArray, [Is].EqualTo({3, "GOPI", "Typist"}))
        Assert.That(Ui.Query("select * from DelStaff").Rows.Count, [Is].EqualTo(0))
    End Sub

    <Test>
    Public Sub OfficeNameIsSavedAndBecomesTheHeading()
        Dim f = App.Forms.frmOfficeName
        ' Saving twice checks that a second name replaces the first.
        For Each name In {"TALUK OFFICE", "DISTRICT OFFICE"}
            Ui.WithDialog(f, Sub() App.Forms.frmStart.ToolStripMenuItem1.PerformClick(),
                          Sub()
                              f.txtName.Text = name
                              f.btnSave.PerformClick()
                          End Sub)
            ' frmStart is activated again as the dialog closes (done here by hand: Xvfb has no window manager).
            GetType(Form).GetMethod("OnActivated", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(App.Forms.frmStart, {EventArgs.Empty})
            ' The heading on frmStart follows the latest saved name.
            Assert.That(App.Forms.frmStart.lblofficeName.Text, [Is].EqualTo(name))
        Next
        ' OfficeName holds a single row with id 1 and the latest name, so saving replaces the row
        ' rather than adding one.
        Assert.That(Ui.Query("select * from OfficeName").Rows.Cast(Of DataRow)().Select(Function(r) r.ItemArray), [Is].EqualTo({New Object() {1, "DISTRICT OFFICE"}}))
    End Sub

    <Test>
    Public Sub UnknownIdKeepsDeleteAndRestoreDisabled()
        Ui.WithDialog(App.Forms.frmDelStaff, Sub() App.Forms.frmStart.mnuDeleteStaff.PerformClick(),
                      Sub()
                          ' Id 9 is in neither table.
                          App.Forms.frmDelStaff.txtSlNo.Text = "9"
                          Assert.That(App.Forms.frmDelStaff.btnDelete.Enabled, [Is].False)
                      End Sub)
        Ui.WithDialog(App.Forms.frmRestoreStaff, Sub() App.Forms.frmStart.mnuRestoreStaff.PerformClick(),
                      Sub()
                          ' Id 1 is in NewStaff, not DelStaff, so there is nothing to restore.
                          App.Forms.frmRestoreStaff.txtSlNo.Text = "1"
                          Assert.That(App.Forms.frmRestoreStaff.btnRestore.Enabled, [Is].False)
                      End Sub)
    End Sub

    ' Staff > Add numbers from NewStaff alone, so a deleted highest Id is given again; Restore then
    ' refuses that Id, which would stand twice in NewStaff.
    <Test>
    Public Sub RestoreRefusesAnIdTakenAgainInNewStaff()
        ' Yes confirms deleting SITA with id 2.
        Ui.Answer = DialogResult.Yes
        Ui.WithDialog(App.Forms.frmDelStaff, Sub() App.Forms.frmStart.mnuDeleteStaff.PerformClick(),
                      Sub()
                          App.Forms.frmDelStaff.txtSlNo.Text = "2"
                          App.Forms.frmDelStaff.btnDelete.PerformClick()
                      End Sub)
        ' No declines the question asked after the add.
        Ui.Answer = DialogResult.No
        Ui.WithDialog(App.Forms.frmNewStaff, Sub() App.Forms.frmStart.AddNewStaffToolStripMenuItem.PerformClick(),
                      Sub()
                          App.Forms.frmNewStaff.txtName.Text = "GOPI"
                          App.Forms.frmNewStaff.cboDesi.Text = "Typist"
                          ' With id 2 gone, the highest remaining id is 1, so GOPI is given id 2.
                          App.Forms.frmNewStaff.btnAdd.PerformClick()
                      End Sub)
        Ui.WithDialog(App.Forms.frmRestoreStaff, Sub() App.Forms.frmStart.mnuRestoreStaff.PerformClick(),
                      Sub()
                          App.Forms.frmRestoreStaff.txtSlNo.Text = "2"
                          ' Id 2 is now taken in NewStaff, so Restore stays disabled for the
                          ' deleted SITA.
                          Assert.That(App.Forms.frmRestoreStaff.btnRestore.Enabled, [Is].False)
                      End Sub)
        ' Id 2 belongs only to GOPI, and SITA was not restored over it.
        Assert.That(Ui.Query("select Name from NewStaff where Id=2").Rows.Cast(Of DataRow)().Select(Function(r) r(0)), [Is].EqualTo({"GOPI"}))
    End Sub

    <Test>
    Public Sub EmptyOfficeNameKeepsSaveDisabled()
        Ui.Query("insert into OfficeName values(?,?)", 1, "TALUK OFFICE")
        Dim f = App.Forms.frmOfficeName
        Ui.WithDialog(f, Sub() App.Forms.frmStart.ToolStripMenuItem1.PerformClick(),
                      Sub()
                          ' The screen opens with the stored name, and Save enabled.
                          Assert.That({f.txtName.Text, f.btnSave.Enabled}, [Is].EqualTo({"TALUK OFFICE", True}))
                          f.txtName.Text = ""
                          ' An empty name disables Save.
                          Assert.That(f.btnSave.Enabled, [Is].False)
                      End Sub)
    End Sub
End Class
