Imports System.Data.OleDb
Public Class frmAddUser
    ''' <summary>
    ''' Every handler opens and closes this one connection itself. Opening it while already open
    ''' throws, so each path must close it before returning.
    ''' </summary>
    Dim con As New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Zendatix\Staff Details\StaffDetails.mdb")
    Dim cmd As New OleDb.OleDbCommand
    Dim dr As OleDb.OleDbDataReader

    Private Sub frmAddUser_Activated(sender As Object, e As System.EventArgs) Handles MyBase.Activated
        txtName.Focus()
    End Sub

    Private Sub btnBack_Click(sender As System.Object, e As System.EventArgs) Handles btnBack.Click
        Me.Close()
    End Sub

    Private Sub btnAdd_Click(sender As System.Object, e As System.EventArgs) Handles btnAdd.Click
        Dim slno As Integer
        Try
        con.Open()
        cmd.Connection = con
        ' A user name is taken only once, so that the login finds one user for it.
        cmd.CommandText = "select * from username where username=?"
        cmd.Parameters.Clear()
        cmd.Parameters.AddWithValue("?", txtName.Text)
        dr = cmd.ExecuteReader
        cmd.Parameters.Clear()
        If dr.Read = True Then
            dr.Close()
            con.Close()
            MsgBox("This User Name Already Exists" & vbCr & "Give Another User Name", MsgBoxStyle.Critical, "User Exists")
            ' Clearing the boxes raises TextChanged, which disables Add again.
            txtName.Text = ""
            txtPass.Text = ""
            txtName.Focus()
            Exit Sub
        End If
        dr.Close()

        ' The next SlNo is one past the highest stored; an empty table starts at 1.
        cmd.CommandText = "select * from username"
        dr = cmd.ExecuteReader
        If dr.Read = True Then
            dr.Close()
            cmd.CommandText = "select max(SlNo) from username"
            dr = cmd.ExecuteReader
            If dr.Read = True Then
                slno = dr(0) + 1
            Else
                slno = 1
            End If
        Else
            slno = 1
        End If
        dr.Close()

        ' The values fill the columns in stored order (SlNo, Username, Password); OLE DB binds ?
        ' markers by position.
        cmd.CommandText = "insert into username values(?,?,?)"
        cmd.Parameters.Clear()
        cmd.Parameters.AddWithValue("?", slno)
        cmd.Parameters.AddWithValue("?", txtName.Text)
        cmd.Parameters.AddWithValue("?", txtPass.Text)
        cmd.ExecuteNonQuery()
        cmd.Parameters.Clear()
        con.Close()
        Finally
            If dr IsNot Nothing Then dr.Close()
            con.Close()
        End Try
        MsgBox("The New User Added Successfully", MsgBoxStyle.Information, "User Added")
        txtName.Text = ""
        txtPass.Text = ""
        txtName.Focus()
    End Sub

    Private Sub txtName_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtName.TextChanged, txtPass.TextChanged
        ' Add is enabled only while both the user name and the password hold text.
        If txtName.Text = "" Or txtPass.Text = "" Then
            btnAdd.Enabled = False
        Else
            btnAdd.Enabled = True
        End If
    End Sub
End Class
