' Main menu form for a staff-records program. On load and on every activation it reads the `name`
' column of the `officename` row with `slno` 1 from an Access database into a header label, or
' shows fixed text when no such row exists. A timer scrolls a second label across the form. Each
' menu item opens another form modally. The connection, command and reader are fields shared by
' the Load and Activated handlers, so each handler must close the connection before the other can
' open it again.
Imports System.Data.OleDb
Public Class frmStart
    ''' <summary>
    ''' Opened and closed inside each handler rather than held open; opening it while it is already
    ''' open throws, which is why both handlers close it in `Finally`.
    ''' </summary>
    Dim con As New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;" & "Data Source=" & "C:\Zendatix\Staff Details\StaffDetails.mdb")
    Dim cmd As New OleDbCommand
    ''' <summary>
    ''' Keeps the last reader between calls; on later calls it still refers to the previous, already
    ''' closed reader until `ExecuteReader` replaces it.
    ''' </summary>
    Dim dr As OleDbDataReader

    ''' <summary>
    ''' Activated fires whenever the form regains focus, including after each modal dialog opened
    ''' from the menu closes. Changes made to the row while that dialog was open therefore appear on
    ''' return.
    ''' </summary>
    Private Sub frmStart_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        ' `Open` sits outside the `Try`, so if it fails the `Finally` block does not run and the
        ' exception propagates to the caller.
        con.Open()
        Try
        cmd.Connection = con
        cmd.CommandText = "select * from officename where slno= 1"
        dr = cmd.ExecuteReader
        ' Only the first matching row is read; when no row has `slno` 1, the fallback text is
        ' shown instead.
        If dr.Read = True Then

            lblofficeName.Text = dr.Item("name")
            ' The reader and connection are closed here and again in `Finally`; closing an already
            ' closed reader or connection has no effect, so the repeat is harmless.
            dr.Close()
            con.Close()
            lblofficeName.Focus()
        Else

            lblofficeName.Text = "www.zendatix.example"
            dr.Close()
            con.Close()
            lblofficeName.Focus()
        End If
        Finally
            ' The `Nothing` check covers the first call, where `ExecuteReader` may throw before
            ' `dr` has ever been assigned.
            If dr IsNot Nothing Then dr.Close()
            con.Close()
        End Try

    End Sub
    Private Sub frmStart_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Sets the scrolling label's starting position; the tick handler resets it to this same
        ' value of 1500.
        Label2.Left = 1500
        con.Open()
        Try
        cmd.Connection = con
        cmd.CommandText = "select * from officename where slno= 1"
        dr = cmd.ExecuteReader
        If dr.Read = True Then

            lblofficeName.Text = dr.Item("name")
            dr.Close()
            con.Close()
            lblofficeName.Focus()
        Else

            lblofficeName.Text = "www.zendatix.example"
            dr.Close()
            con.Close()
            lblofficeName.Focus()
        End If
        Finally
            If dr IsNot Nothing Then dr.Close()
            con.Close()
        End Try

    End Sub


    ''' <summary>
    ''' Moves the label one pixel left per tick. Starting from 1500 it reaches -750 after 2250 ticks
    ''' and jumps back. The equality test works only because the step is exactly 1; a larger step
    ''' could skip past -750 and never reset.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Label2.Left -= 1
        If Label2.Left = -750 Then
            Label2.Left = 1500
        End If
    End Sub

    ''' <summary>
    ''' Each menu handler shows the form's default instance with `ShowDialog`, so this form is
    ''' blocked until that dialog closes.
    ''' </summary>
    Private Sub ViwTheStaffToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ViwTheStaffToolStripMenuItem.Click
        frmViewStaff.ShowDialog()

    End Sub
    Private Sub AddNewStaffToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddNewStaffToolStripMenuItem.Click
        frmNewStaff.ShowDialog()
    End Sub
    Private Sub DeleteStaffToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteStaffToolStripMenuItem.Click
        frmEditStaff.ShowDialog()

    End Sub
    Private Sub AddToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddToolStripMenuItem.Click
        frmDetails.ShowDialog()
    End Sub
    Private Sub NewScalesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewScalesToolStripMenuItem.Click
        frmScales.ShowDialog()
    End Sub
    Private Sub MasterScaleToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MasterScaleToolStripMenuItem.Click
        frmMasterScale.ShowDialog()
    End Sub
    Private Sub StatScaleToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StatScaleToolStripMenuItem.Click
        frmStatScale.ShowDialog()
    End Sub
    Private Sub PTAToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PTAToolStripMenuItem.Click
        frmHra.ShowDialog()
    End Sub
    Private Sub PTAToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PTAToolStripMenuItem1.Click
        frmPta.ShowDialog()
    End Sub
    Private Sub Page1ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Page1ToolStripMenuItem.Click
        frmViewPersonal1.ShowDialog()
    End Sub
    Private Sub Page2ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Page2ToolStripMenuItem.Click
        frmViewPersonal2.ShowDialog()
    End Sub
    Private Sub FamilyToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FamilyToolStripMenuItem.Click
        frmViewFamily.ShowDialog()
    End Sub
    Private Sub OfficialToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OfficialToolStripMenuItem.Click

        frmViewOfficial.ShowDialog()
    End Sub
    Private Sub GpfToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GpfToolStripMenuItem.Click
        frmViewGpf.ShowDialog()
    End Sub
    Private Sub SliToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SliToolStripMenuItem.Click
        frmViewSli.ShowDialog()
    End Sub
    Private Sub LicToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LicToolStripMenuItem.Click
        frmViewLic.ShowDialog()
    End Sub
    Private Sub CCAToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CCAToolStripMenuItem.Click
        frmCca.ShowDialog()
    End Sub
    Private Sub DARatesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DARatesToolStripMenuItem.Click
        frmDaRates.ShowDialog()
    End Sub
    Private Sub FindToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FindToolStripMenuItem.Click
        frmFindStaff.ShowDialog()
    End Sub
    Private Sub mnuDeleteStaff_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuDeleteStaff.Click
        frmDelStaff.ShowDialog()
    End Sub
    Private Sub mnuRestoreStaff_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuRestoreStaff.Click
        frmRestoreStaff.ShowDialog()
    End Sub
    Private Sub mnuAddUser_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuAddUser.Click
        frmAddUser.ShowDialog()
    End Sub

    Private Sub mnuViewUser_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuViewUser.Click
        frmViewUser.ShowDialog()
    End Sub

    ''' <summary>
    ''' `End` stops the process at once; the forms' normal closing events do not run.
    ''' </summary>
    Private Sub ExitToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem2.Click
        End
    End Sub

    Private Sub mnuDeleteUser_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        frmDelUser.ShowDialog()
    End Sub

    Private Sub LogOutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LogOutToolStripMenuItem.Click
        ' `ShowDialog` blocks, so the four lines below run only after the login dialog closes.
        ' They clear its fields, disable its OK button and set focus, ready for the next time it
        ' is shown.
        LoginForm2.ShowDialog()
        LoginForm2.txtName.Text = ""
        LoginForm2.txtPass.Text = ""
        LoginForm2.btnOk.Enabled = False
        LoginForm2.txtName.Focus()
    End Sub

    Private Sub ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem1.Click
        frmOfficeName.ShowDialog()
    End Sub

    Private Sub mnuDeleteUser_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuDeleteUser.Click
        frmDelUser.ShowDialog()
    End Sub

    Private Sub ViewToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ViewToolStripMenuItem1.Click
        frmViewBills.ShowDialog()
    End Sub

    Private Sub AddToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddToolStripMenuItem1.Click
        frmAddBills.ShowDialog()
    End Sub

    Private Sub HelpFileToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HelpFileToolStripMenuItem.Click
        frmHelp.ShowDialog()
    End Sub

    Private Sub PrintDAToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintDAToolStripMenuItem.Click
        ' Any exception raised while showing the report form, or while refreshing its viewer after
        ' the dialog closes, is caught here and answered with a message asking the user to install
        ' the report viewer.
        Try
            frmPrintDA.ShowDialog()
            frmPrintDA.CrystalReportViewer1.Refresh()
        Catch ex As Exception
            MsgBox("Install Crystal Report Viewer, which is available in www.zendatix.example")

        End Try
    End Sub
End Class
