' Lists the users through a typed table adapter and looks up a typed SlNo to show its user name.
' After confirmation, it deletes that user and refills the list. The handlers share the
' connection, command and reader, and each one opens and closes the connection itself. The lookup
' in TextChanged decides whether Delete may run.
Imports System.Data.OleDb
Public Class frmDelUser
    Dim con As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Zendatix\Staff Details\StaffDetails.mdb")
    Dim cmd As New OleDbCommand
    Dim dr As OleDbDataReader

    Private Sub frmDelUser_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        txtSlNo.Focus()
    End Sub

    Private Sub frmDelUser_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The same Fill runs again after a delete, so the list drops the removed user.
        Me.UsernameTableAdapter.Fill(Me.StaffDetailsDataSet22.Username)
        txtSlNo.Focus()
    End Sub

    Private Sub btnBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBack.Click
        Me.Close()
    End Sub

    Private Sub txtSlNo_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtSlNo.KeyPress
        ' Keys other than digits (codes 48 to 57) and Backspace (8) are dropped.
        If ((e.KeyChar < Chr(48) Or e.KeyChar > Chr(57)) And e.KeyChar <> Chr(8)) Then
            e.Handled = True
        End If
    End Sub

    Private Sub txtSlNo_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSlNo.TextChanged
        If txtSlNo.Text <> "" Then
            Dim id As Integer = CInt(txtSlNo.Text)
            con.Open()
            cmd.Connection = con
            cmd.Parameters.Clear()
            cmd.CommandText = "select * from username where slno=?"
            cmd.Parameters.AddWithValue("?", id)
            dr = cmd.ExecuteReader()
            ' The reader already holds the result, so the parameter can be cleared before the row
            ' is read.
            cmd.Parameters.Clear()
            If (dr.Read()) Then
                txtName.Text = CStr(dr("username"))
                ' The administrator (SlNo 1) is never deleted, so that someone can always log
                ' in and manage the users.
                btnDelete.Enabled = (CInt(txtSlNo.Text) <> 1)
                dr.Close()
                con.Close()
            Else
                dr.Close()
                con.Close()
                txtName.Text = ""
                btnDelete.Enabled = False
            End If
        Else
            txtName.Text = ""
            btnDelete.Enabled = False
        End If
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        Dim msgbs As String
        msgbs = MsgBox("Do You Want To Really Delete The User " & txtName.Text & "...?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Delete User")
        If msgbs = vbYes Then
            Try
            con.Open()
            cmd.Connection = con
            cmd.Parameters.Clear()
            ' The SlNo comes from the box that the lookup checked, so the row deleted is the one
            ' whose name the prompt showed.
            cmd.CommandText = "delete from username where slno=?"
            cmd.Parameters.AddWithValue("?", CInt(txtSlNo.Text))
            cmd.ExecuteNonQuery()
            cmd.Parameters.Clear()
            con.Close()
            Finally
                con.Close()
            End Try
            Me.UsernameTableAdapter.Fill(Me.StaffDetailsDataSet22.Username)
            ' Clearing the SlNo raises TextChanged, which empties the name and disables Delete.
            txtSlNo.Text = ""
            txtSlNo.Focus()
        End If
    End Sub
End Class
