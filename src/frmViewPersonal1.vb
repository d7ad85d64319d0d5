' Loads the Personal table into the form's dataset, then reads the officename row with slno 1 into
' the office-name label. If no such row exists, the label shows a fixed web address instead. The
' button closes the form.
Imports System.Data.SqlClient
Imports System.Data.OleDb


Public Class frmViewPersonal1
    Dim con As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Zendatix\Staff Details\StaffDetails.mdb")
    Dim cmd As New OleDbCommand
    Dim dr As OleDbDataReader

    Private Sub frmViewPersonal1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.PersonalTableAdapter.Fill(Me.StaffDetailsDataSet4.Personal)
        Try
        con.Open()

        cmd.Connection = con
        cmd.CommandText = "select * from officename where slno= 1"
        dr = cmd.ExecuteReader
        If dr.Read = True Then
            lblofficeName.Text = dr.Item("name")


            dr.Close()
            con.Close()
            lblofficeName.Focus()

        Else
            lblofficeName.Text = "www.staff-records.example"


            dr.Close()
            con.Close()
            lblofficeName.Focus()
        End If
        Finally
            ' Both branches have already closed the reader and connection, so these calls repeat
            ' that work. Closing an already-closed reader or connection is allowed.
            If dr IsNot Nothing Then dr.Close()
            con.Close()
        End Try

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()

    End Sub
End Class
