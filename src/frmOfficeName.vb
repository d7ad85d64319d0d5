' Edits the office name kept in the officename row whose slno is 1, which is the row other forms
' read for their heading. Load copies that name into the box. Save updates the row or, when it is
' missing, inserts it.
Imports System.Data.OleDb
Public Class frmOfficeName
    Dim con As New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Zendatix\Staff Details\StaffDetails.mdb")
    Dim cmd As New OleDb.OleDbCommand
    Dim dr As OleDb.OleDbDataReader

    Private Sub frmOfficeName_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
        con.Open()
        cmd.Connection = con
        ' Only the row with slno 1 holds the name that the headings show.
        cmd.CommandText = "select * from officename where slno= 1"
        dr = cmd.ExecuteReader
        If dr.Read = True Then
            ' The column value is an Object and is turned into text on assignment.
            txtName.Text = dr.Item("name")
            dr.Close()
            con.Close()
        Else
            txtName.Text = ""
            dr.Close()
            con.Close()
        End If
        Finally
            If dr IsNot Nothing Then dr.Close()
            con.Close()
        End Try
        txtName.Focus()
    End Sub

    Private Sub btnBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBack.Click
        Me.Close()
    End Sub

    Private Sub txtName_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtName.TextChanged
        ' Save is enabled only with a non-empty name.
        If txtName.Text = "" Then
            btnSave.Enabled = False
        Else
            btnSave.Enabled = True
        End If
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Try
        con.Open()
        cmd.Connection = con
        cmd.CommandText = "select * from officename where slno= 1"
        dr = cmd.ExecuteReader
        ' The row with slno 1 is updated; the first save, with no such row yet, inserts it.
        If dr.Read = True Then
            dr.Close()
            cmd.CommandText = "update officename set name=? where slno= 1"
        Else
            dr.Close()
            ' The literal 1 and the name fill the columns in stored order, slno first.
            cmd.CommandText = "insert into officename values(1,?)"
        End If
        ' The name binds to the one ? marker of whichever statement was chosen.
        cmd.Parameters.Clear()
        cmd.Parameters.AddWithValue("?", txtName.Text)
        cmd.ExecuteNonQuery()
        cmd.Parameters.Clear()
        con.Close()
        Finally
            If dr IsNot Nothing Then dr.Close()
            con.Close()
        End Try
        ' Reached only when the save ran without throwing; an exception leaves the sub after the
        ' Finally.
        MsgBox("The Name of Office Saved Successfully", MsgBoxStyle.Information, "Saved")
    End Sub
End Class
