' Shows the office name from the officename row where slno is 1, falling back to fixed text when
' no row exists, and fills the bound Deductions table on load. The button closes the form.
Imports System
Imports System.Data.OleDb

Public Class frmViewGpf
    Dim con As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Zendatix\Staff Details\StaffDetails.mdb")
    Dim cmd As New OleDbCommand
    Dim dr As OleDbDataReader


    Private Sub frmViewGpf_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Runs before the Try, so the Deductions data is already loaded even if the office-name
        ' query fails.
        Me.DeductionsTableAdapter.Fill(Me.StaffDetailsDataSet10.Deductions)

        Try
        con.Open()
        cmd.Connection = con
        cmd.CommandText = "select * from officename where slno= 1"
        dr = cmd.ExecuteReader

        If dr.Read = True Then
            lblofficeName.Text = dr("name")
            dr.Close()
            con.Close()
            lblofficeName.Focus()
        Else
            lblofficeName.Text = "www.office-records.example"
            dr.Close()
            con.Close()
            lblofficeName.Focus()
        End If
        Finally
            ' Also runs when ExecuteReader or Read throws. Closing the reader or connection a
            ' second time after a branch has closed them does no harm.
            If dr IsNot Nothing Then dr.Close()
            con.Close()
        End Try

    End Sub


    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

End Class
