Imports System.Data.OleDb
Public Class frmFindStaff
    Dim con As New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Zendatix\Staff Details\StaffDetails.mdb")
    Dim cmd As New OleDb.OleDbCommand
    Dim dr As OleDb.OleDbDataReader

    Private Sub frmFindStaff_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The grid opens with the names that the box's text finds, all of them while it is empty.
        txtName_TextChanged(sender, e)
        txtName.Focus()
    End Sub

    Private Sub btnBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBack.Click
        Me.Close()
    End Sub

    Private Sub txtName_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtName.TextChanged
        con.Open()
        ' Every name that contains the typed text, anywhere in it.
        Dim da As New OleDb.OleDbDataAdapter("select * from newstaff where name like ?", con)
        da.SelectCommand.Parameters.AddWithValue("?", "%" & txtName.Text & "%")
        Dim ds As New DataSet
        da.Fill(ds)
        dgvNewStaff.DataSource = ds.Tables(0)
        con.Close()
    End Sub
End Class
