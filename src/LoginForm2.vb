Imports System.Data.OleDb
Public Class LoginForm2
    Dim con As New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Zendatix\Staff Details\StaffDetails.mdb")
    Dim cmd As New OleDb.OleDbCommand
    Dim dr As OleDb.OleDbDataReader

    Private Sub txtName_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtName.TextChanged, txtPass.TextChanged
        ' OK is enabled only while both the user name and the password hold text.
        If txtName.Text = "" Or txtPass.Text = "" Then
            btnOk.Enabled = False
        Else
            btnOk.Enabled = True
        End If
    End Sub

    Private Sub btnOk_Click(sender As System.Object, e As System.EventArgs) Handles btnOk.Click
        Dim slno As Integer
        con.Open()
        cmd.Connection = con
        cmd.CommandText = "select * from username where username=? and password=?"
        cmd.Parameters.Clear()
        cmd.Parameters.AddWithValue("@username", txtName.Text)
        cmd.Parameters.AddWithValue("@password", txtPass.Text)
        dr = cmd.ExecuteReader
        If dr.Read = True Then
            slno = dr("slno")
            dr.Close()
            con.Close()
            ' The user with SlNo 1 is the administrator, who alone sees these items.
            Dim admin As Boolean = (slno = 1)
            frmStart.mnuDeleteStaff.Visible = admin
            frmStart.mnuRestoreStaff.Visible = admin
            frmStart.mnuUser.Visible = admin
            frmStart.mnuAddUser.Visible = admin
            frmStart.mnuViewUser.Visible = admin
            frmStart.mnuDeleteUser.Visible = admin
            frmStart.Show()
            ' The program runs on while frmStart is open (My.Application shuts down after all
            ' forms close); Log Out shows the login again as a dialog.
            Me.Close()
        Else
            dr.Close()
            con.Close()
            MsgBox("The User Name or Password is wrong", MsgBoxStyle.Critical, "Login Failed")
            txtPass.Text = ""
            txtPass.Focus()
        End If
    End Sub

    Private Sub btnCancel_Click(sender As System.Object, e As System.EventArgs) Handles btnCancel.Click
        End
    End Sub
End Class
