' Checks the login flow of LoginForm2 and frmStart on a fresh database. The administrator's six
' menu items show only for SlNo 1, and a wrong password keeps the login form open. Logging out
' lets another user log in through the same dialog.
Imports WindowsApplication1

' The start: LoginForm2 checks the pair against table Username and opens frmStart, showing the
' administrator's items only to the user whose SlNo is 1.
<TestFixture, Apartment(Threading.ApartmentState.STA)>
Public Class LoginTests

    <SetUp>
    Public Sub Fresh()
        Ui.NewDatabase()
        Ui.AnswerMessages()
    End Sub

    ''' <summary>
    ''' Both boxes are filled before OK, which stays disabled while either one is empty.
    ''' </summary>
    Private Shared Sub LogIn(ByVal name As String, ByVal password As String)
        App.Forms.LoginForm2.Show()
        App.Forms.LoginForm2.txtName.Text = name
        App.Forms.LoginForm2.txtPass.Text = password
        App.Forms.LoginForm2.btnOk.PerformClick()
        Ui.Pump()
    End Sub

    Private Shared Function AdminItems() As ToolStripMenuItem()
        Dim s = App.Forms.frmStart
        Return {s.mnuDeleteStaff, s.mnuRestoreStaff, s.mnuUser, s.mnuAddUser, s.mnuViewUser, s.mnuDeleteUser}
    End Function

    <Test>
    Public Sub AdministratorSeesTheHiddenItems()
        ' No row is inserted, so the fresh database must already hold admin with password admin
        ' under SlNo 1.
        LogIn("admin", "admin")
        Assert.That(App.Forms.frmStart.Visible, [Is].True)
        Assert.That(App.Forms.LoginForm2.Visible, [Is].False)
        Assert.That(AdminItems().All(Function(item) item.Available), [Is].True)
    End Sub

    <Test>
    Public Sub OtherUserDoesNotSeeThem()
        ' SlNo 2 makes clerk an ordinary user.
        Ui.Query("insert into Username values(?,?,?)", 2, "clerk", "pw")
        LogIn("clerk", "pw")
        Assert.That(App.Forms.frmStart.Visible, [Is].True)
        Assert.That(AdminItems().Any(Function(item) item.Available), [Is].False)
    End Sub

    <Test>
    Public Sub WrongPasswordIsRefused()
        LogIn("admin", "nope")
        Assert.That(Ui.Messages.Single(), Does.Contain("wrong"))
        Assert.That(App.Forms.LoginForm2.txtPass.Text, [Is].Empty)
        Assert.That(App.Forms.LoginForm2.Visible, [Is].True)
        ' OpenForms finds any frmStart instance, not just the default one, so none may be visible.
        Assert.That(Application.OpenForms.OfType(Of frmStart)().Any(Function(f) f.Visible), [Is].False)
    End Sub

    <Test>
    Public Sub LogOutLogsInAgainAsAnotherUser()
        Ui.Query("insert into Username values(?,?,?)", 2, "clerk", "pw")
        LogIn("admin", "admin")
        Dim dialog = App.Forms.LoginForm2
        ' Log Out shows LoginForm2 as a dialog; the body logs in as clerk while that dialog is
        ' open.
        Ui.WithDialog(dialog, Sub() App.Forms.frmStart.LogOutToolStripMenuItem.PerformClick(),
                      Sub()
                          dialog.txtName.Text = "clerk"
                          dialog.txtPass.Text = "pw"
                          dialog.btnOk.PerformClick()
                      End Sub)
        Assert.That(AdminItems().Any(Function(item) item.Available), [Is].False)
        ' After a successful login both boxes are cleared, which is also why OK is disabled again.
        Assert.That(dialog.txtName.Text & dialog.txtPass.Text, [Is].Empty)
        Assert.That(dialog.btnOk.Enabled, [Is].False)
        Assert.That(App.Forms.frmStart.Enabled, [Is].True)
    End Sub

    <Test>
    Public Sub OkStaysDisabledWithABoxEmpty()
        Dim login = App.Forms.LoginForm2
        login.txtName.Text = "admin"
        Assert.That(login.btnOk.Enabled, [Is].False)
        login.txtPass.Text = "admin"
        Assert.That(login.btnOk.Enabled, [Is].True)
        login.txtName.Text = ""
        Assert.That(login.btnOk.Enabled, [Is].False)
    End Sub
End Class
