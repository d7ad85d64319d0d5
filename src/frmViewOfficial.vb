' Fills the official-staff grid when the form loads, then shows the name from the officename row
' with slno 1 in the header label, falling back to fixed text when no such row exists.
Imports System.Data.OleDb
Public Class frmViewOfficial
    Dim con As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Zendatix\Staff Details\StaffDetails.mdb")
    Dim cmd As New OleDbCommand
    Dim dr As OleDbDataReader

    Private Sub frmViewOfficial_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.OfficialTableAdapter.Fill(Me.StaffDetailsDataSet7.Official)
        con.Open()
        cmd.Connection = con
        ' Only the row with slno 1 is read; any other rows are ignored.
        cmd.CommandText = "select * from officename where slno= 1"
        Try
        dr = cmd.ExecuteReader
        If dr.Read Then
            Me.lblofficeName.Text = dr.Item("name")
            dr.Close()
            con.Close()
            Me.lblofficeName.Focus()
        Else
            Me.lblofficeName.Text = "www.zendatix.blogspot.com"
            dr.Close()
            con.Close()
            Me.lblofficeName.Focus()
        End If
        Finally
            ' These closes also run when ExecuteReader or Read throws; dr stays Nothing if the
            ' first ExecuteReader fails.
            If dr IsNot Nothing Then dr.Close()
            con.Close()
        End Try
    End Sub

   
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub
End Class
