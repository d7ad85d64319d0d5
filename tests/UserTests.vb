' Tests drive the user dialogs through the start form's menu and check both the dialog controls
' and the Username table. Each test begins from a new database and an admin login. It opens one
' dialog with Ui.WithDialog and works that dialog's controls inside the callback. Afterwards it
' reads rows back with Ui.Query, and some tests log in again as the changed user. Shown messages
' are read from Ui.Messages, and Ui.Answer sets the reply to a question.
Imports WindowsApplication1

' User > Add, View and Delete, which the login shows to the administrator: the users who may log
' in, kept in table Username.
<TestFixture, Apartment(Threading.ApartmentState.STA)>
Public Class UserTests

    ''' <summary>
    ''' Runs before every test, so each test starts where, as the later row counts show, admin with
    ''' SlNo 1 is the only user.
    ''' </summary>
    <SetUp>
    Public Sub Fresh()
        Ui.NewDatabase()
        Ui.AnswerMessages()
        LogIn("admin", "admin")
    End Sub

    ''' <summary>
    ''' Fills the login form and clicks OK as a user would, then calls Ui.Pump before the caller
    ''' inspects forms or messages.
    ''' </summary>
    Private Shared Sub LogIn(ByVal name As String, ByVal password As String)
        App.Forms.LoginForm2.Show()
        App.Forms.LoginForm2.txtName.Text = name
        App.Forms.LoginForm2.txtPass.Text = password
        App.Forms.LoginForm2.btnOk.PerformClick()
        Ui.Pump()
    End Sub

    ''' <summary>
    ''' Joins the first two cells of each row, for example "1 admin", so a whole grid compares
    ''' against one array.
    ''' </summary>
    Private Shared Function Names(ByVal grid As DataGridView) As String()
        Return grid.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CStr(r.Cells(0).Value & " " & r.Cells(1).Value)).ToArray()
    End Function

    <Test>
    Public Sub AddedUserGetsTheNextSlNoAndLogsInWithoutAdminItems()
        ' With rows 1 and 5 present, the expected 6 shows the next SlNo follows the largest
        ' existing one, not the row count plus one (which would give 3).
        Ui.Query("insert into Username values(?,?,?)", 5, "old", "x")
        Dim f = App.Forms.frmAddUser
        Ui.WithDialog(f, Sub() App.Forms.frmStart.mnuAddUser.PerformClick(),
                      Sub()
                          f.txtName.Text = "clerk"
                          ' Add stays disabled while the password is still empty.
                          Assert.That(f.btnAdd.Enabled, [Is].False)
                          f.txtPass.Text = "pw"
                          f.btnAdd.PerformClick()
                          Assert.That(Ui.Messages.Single(), Does.Contain("Added"))
                          Assert.That(f.txtName.Text & f.txtPass.Text, [Is].Empty)
                      End Sub)
        Assert.That(Ui.Query("select SlNo from Username where Username=? and Password=?", "clerk", "pw").Rows(0)(0), [Is].EqualTo(6))
        LogIn("clerk", "pw")
        ' A user added this way gets no User menu after logging in.
        Assert.That(App.Forms.frmStart.mnuUser.Available, [Is].False)
    End Sub

    <Test>
    Public Sub ExistingNameIsRefused()
        Dim f = App.Forms.frmAddUser
        Ui.WithDialog(f, Sub() App.Forms.frmStart.mnuAddUser.PerformClick(),
                      Sub()
                          ' Upper case shows the name check ignores case, and the table still
                          ' holds only the admin row.
                          f.txtName.Text = "ADMIN"
                          f.txtPass.Text = "pw"
                          f.btnAdd.PerformClick()
                      End Sub)
        Assert.That(Ui.Messages.Single(), Does.Contain("Already Exists"))
        Assert.That(Ui.Query("select * from Username").Rows.Count, [Is].EqualTo(1))
    End Sub

    <Test>
    Public Sub ViewListsTheUsersWithoutPasswords()
        Ui.Query("insert into Username values(?,?,?)", 2, "clerk", "pw")
        Dim f = App.Forms.frmViewUser
        Ui.WithDialog(f, Sub() App.Forms.frmStart.mnuViewUser.PerformClick(),
                      Sub()
                          Assert.That(Names(f.dgvViewUser), [Is].EqualTo({"1 admin", "2 clerk"}))
                          ' Only two columns, so the password column is not shown.
                          Assert.That(f.dgvViewUser.ColumnCount, [Is].EqualTo(2))
                      End Sub)
    End Sub

    <Test>
    Public Sub DeletedUserCannotLogIn()
        Ui.Query("insert into Username values(?,?,?)", 2, "clerk", "pw")
        ' Yes answers the delete confirmation.
        Ui.Answer = DialogResult.Yes
        Dim f = App.Forms.frmDelUser
        Ui.WithDialog(f, Sub() App.Forms.frmStart.mnuDeleteUser.PerformClick(),
                      Sub()
                          ' Typing a SlNo looks up the matching name.
                          f.txtSlNo.Text = "2"
                          Assert.That(f.txtName.Text, [Is].EqualTo("clerk"))
                          f.btnDelete.PerformClick()
                          Assert.That(Names(f.dgvUser), [Is].EqualTo({"1 admin"}))
                      End Sub)
        Assert.That(Ui.Query("select * from Username where SlNo=2").Rows.Count, [Is].EqualTo(0))
        Ui.Messages.Clear()
        LogIn("clerk", "pw")
        ' The removed user's login is rejected with a message containing "wrong".
        Assert.That(Ui.Messages.Single(), Does.Contain("wrong"))
    End Sub

    <Test>
    Public Sub DeleteStaysDisabledForTheAdministratorAndUnknownSlNo()
        Dim f = App.Forms.frmDelUser
        Ui.WithDialog(f, Sub() App.Forms.frmStart.mnuDeleteUser.PerformClick(),
                      Sub()
                          ' The admin's SlNo finds the name but cannot be deleted, and the unknown
                          ' SlNo 7 clears the name.
                          f.txtSlNo.Text = "1"
                          Assert.That(f.txtName.Text, [Is].EqualTo("admin"))
                          Assert.That(f.btnDelete.Enabled, [Is].False)
                          f.txtSlNo.Text = "7"
                          Assert.That(f.txtName.Text, [Is].Empty)
                          Assert.That(f.btnDelete.Enabled, [Is].False)
                      End Sub)
    End Sub
End Class
