' On load, the form fills the Deductions table of its typed dataset, then shows the name from the
' officename row with slno 1 in a label, or fixed text when that row is missing.
Imports System.Data.OleDb
Public Class frmViewSli

    Dim con As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Zendatix\Staff Details\StaffDetails.mdb")
    Dim cmd As New OleDbCommand
    Dim dr As OleDbDataReader

    Private Sub frmViewSli_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.DeductionsTableAdapter.Fill(Me.StaffDetailsDataSet12.Deductions)

        Try
        con.Open()
        cmd.Connection = con
        cmd.CommandText = "select * from officename where slno= 1"
        dr = cmd.ExecuteReader
        ' With no matching row, the Else branch shows the fixed text instead.
        If dr.Read Then
            lblofficeName.Text = dr("name")
            dr.Close()
            con.Close()
            lblofficeName.Focus()
        Else
            lblofficeName.Text = "www.zendatix.blogspot.com"
            dr.Close()
            con.Close()
            lblofficeName.Focus()
        End If
        Finally
            ' Repeats the closes so they also run when opening or querying throws.
            If dr IsNot Nothing Then dr.Close()
            con.Close()
        End Try

    End Sub


    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub
End Class
