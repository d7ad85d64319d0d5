' Loads the deductions table into the form's dataset, then shows the office name from the
' officename row with slno 1, or a fixed text when no such row exists; the button closes the form.
Imports System.Data.OleDb
Public Class frmViewLic

    Dim con As New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Zendatix\Staff Details\StaffDetails.mdb")
    Dim cmd As New OleDbCommand
    Dim dr As OleDbDataReader

    Private Sub frmViewLic_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Me.DeductionsTableAdapter.Fill(Me.StaffDetailsDataSet13.Deductions)
        Try
        con.Open()
        cmd.Connection = con
        cmd.CommandText = ("select * from officename where slno= 1")
        dr = cmd.ExecuteReader
        If dr.Read Then
            lblofficeName.Text = dr.Item("name")
            dr.Close()
            con.Close()
            lblofficeName.Focus()
            Exit Sub
        Else
            lblofficeName.Text = "www.zendatix.blogspot.com"
            dr.Close()
            con.Close()
            lblofficeName.Focus()
        End If
        Finally
            ' Runs after Exit Sub or an exception as well, so the connection is closed even when
            ' the query fails.
            If dr IsNot Nothing Then dr.Close()
            con.Close()
        End Try
    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub
End Class
