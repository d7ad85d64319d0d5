Imports WindowsApplication1

' Staff > View, Find, Delete, Restore and Name of Office, reached from frmStart's menu after the
' administrator's login.
<TestFixture, Apartment(Threading.ApartmentState.STA)>
Public Class StaffTests

    <SetUp>
    Public Sub Fresh()
        Ui.NewDatabase()
        Ui.Query("insert into NewStaff values(?,?,?)", 1, "RAMAN", "Typist")
        Ui.Query("insert into NewStaff values(?,?,?)", 2, "SITA", "Research Officer")
        App.Forms.LoginForm2.Show()
        App.Forms.LoginForm2.txtName.Text = "admin"
        App.Forms.LoginForm2.txtPass.Text = "admin"
        App.Forms.LoginForm2.btnOk.PerformClick()
        Ui.Pump()
    End Sub

    Private Shared Function Names(ByVal grid As DataGridView) As String()
        Return grid.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CStr(r.Cells(1).Value)).ToArray()
    End Function

    <Test>
    Public Sub ViewListsTheStaffUnderTheOfficeName()
        Ui.Query("insert into OfficeName values(?,?)", 1, "TALUK OFFICE")
        Dim f = App.Forms.frmViewStaff
        Ui.WithDialog(f, Sub() App.Forms.frmStart.ViwTheStaffToolStripMenuItem.PerformClick(),
                      Sub()
                          Assert.That(Names(f.dgvViewStaff), [Is].EqualTo({"RAMAN", "SITA"}))
                          Assert.That(f.lblofficeName.Text, [Is].EqualTo("TALUK OFFICE"))
                      End Sub)
    End Sub

    <Test>
    Public Sub FindShowsTheNamesHoldingTheText()
        Dim f = App.Forms.frmFindStaff
        Ui.WithDialog(f, Sub() App.Forms.frmStart.FindToolStripMenuItem.PerformClick(),
                      Sub()
                          f.txtName.Text = "it"
                          Assert.That(Names(f.dgvNewStaff), [Is].EqualTo({"SITA"}))
                          f.txtName.Text = "XY"
                          Assert.That(f.dgvNewStaff.Rows.Count, [Is].EqualTo(0))
                      End Sub)
    End Sub
End Class
