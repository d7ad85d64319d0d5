' On load, fills the dataset's Personal table, then shows the name from the officename row with
' slno 1 in a label, or fixed text when that row is missing; the button closes the form.
Imports System.Data.OleDb

Public Class frmViewPersonal2
    Dim con As New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Zendatix\Staff Details\StaffDetails.mdb")
    Dim cmd As New OleDbCommand
    Dim dr As OleDbDataReader

    Private Sub frmViewPersonal2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.PersonalTableAdapter.Fill(Me.StaffDetailsDataSet5.Personal)

        Try
        con.Open()
        cmd.Connection = con
        cmd.CommandText = "select * from officename where slno= 1"
        dr = cmd.ExecuteReader

        If dr.Read Then
            lblofficeName.Text = dr("name")
            dr.Close()
            con.Close()
            lblofficeName.Focus()
        Else
            lblofficeName.Text = "www.staffoffice.example"
            dr.Close()
            con.Close()
            lblofficeName.Focus()
        End If
        Finally
            ' Also runs when opening or reading throws, so the connection is released either way;
            ' the branches above may already have closed both.
            If dr IsNot Nothing Then dr.Close()
            con.Close()
        End Try
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub
End Class
