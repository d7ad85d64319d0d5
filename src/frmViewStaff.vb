' Fills the NewStaff list first, then reads the heading from the officename table. The reader and
' connection are closed again on each branch and in the Finally.
Imports System.Data.OleDb

Public Class frmViewStaff
    Dim con As New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Zendatix\Staff Details\StaffDetails.mdb")
    Dim cmd As New OleDb.OleDbCommand
    Dim dr As OleDb.OleDbDataReader

    Private Sub frmViewStaff_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.NewStaffTableAdapter.Fill(Me.StaffDetailsDataSet2.NewStaff)
        Try
        con.Open()
        cmd.Connection = con
        ' Only the row with slno 1 supplies the heading; without it the default address is shown.
        cmd.CommandText = "select * from officename where slno= 1"
        dr = cmd.ExecuteReader
        If dr.Read = True Then
            ' The stored name is an Object and is turned into text on assignment.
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

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub
End Class
