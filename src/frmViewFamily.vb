Imports System.Data.OleDb
Public Class frmViewFamily
    Dim con As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Zendatix\Staff Details\StaffDetails.mdb") 'Connection
    Dim cmd As New OleDbCommand 'To execute SQL Commands
    Dim dr As OleDbDataReader 'To read the data

    Private Sub frmViewFamily_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.FamilyTableAdapter.Fill(Me.StaffDetailsDataSet6.Family)
        Try
        con.Open()
        cmd.Connection = con
        cmd.CommandText = "select * from officename where slno= 1"
        dr = cmd.ExecuteReader()

        ' Only the row with slno 1 sets the heading; without it the default address is shown.
        If dr.Read = True Then
            lblofficeName.Text = dr.Item("name")
            dr.Close() 'To close data reader   
            con.Close() 'Close connection
            lblofficeName.Focus()
        Else
            lblofficeName.Text = "www.staffoffice.example"
            dr.Close() 'To close data reader   
            con.Close() 'Close connection
            lblofficeName.Focus()
        End If
        Finally
            If dr IsNot Nothing Then dr.Close() 'To close data reader
            con.Close() 'Close connection
        End Try

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Button1 is also the Accept and Cancel button, so Enter and Esc close the form too.
        Me.Close()
    End Sub
End Class
