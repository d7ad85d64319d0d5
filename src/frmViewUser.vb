Imports System.Data.OleDb
Public Class frmViewUser

    Private Sub frmViewUser_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The grid shows only SlNo and Username; the passwords stay unseen.
        Me.UsernameTableAdapter.Fill(Me.StaffDetailsDataSet21.Username)
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub
End Class
