' Shows bill records for a chosen year in a grid and an office name in a label, reading both from
' an Access database over OLE DB. The load handler and the year-change handler reuse one shared
' connection, command and reader, so each opens the connection, runs its query and closes it
' before the next query runs. Each year lookup first checks for any matching row. Only on a hit
' does it fill a DataSet with the grid's columns; on a miss the grid is cleared.
Imports System.Data.OleDb
Public Class frmViewBills
    ''' <summary>
    ''' Every handler shares this connection, so it must be closed between queries, because calling
    ''' Open on an already open connection throws.
    ''' </summary>
    Dim con As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Zendatix\Staff Details\StaffDetails.mdb")
    Dim cmd As New OleDbCommand
    Dim dr As OleDbDataReader


    Private Sub frmViewBills_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.BillDetailsTableAdapter.Fill(Me.StaffDetailsDataSet24.BillDetails)
        ' The default year is set before the query so that the first grid fill uses it.
        cboYear.Text = "2012 - 13"
        con.Open()
        cmd.Connection = con
        cmd.CommandText = "select * from billdetails where year=?"
        cmd.Parameters.Clear()
        ' OLE DB binds parameters by position, so the name is ignored and this value fills the
        ' single ? placeholder.
        cmd.Parameters.AddWithValue("@year", cboYear.Text)
        dr = cmd.ExecuteReader
        If dr.Read Then
            ' The reader is closed before the adapter reuses the same connection.
            dr.Close()
            Dim da As New OleDbDataAdapter("select slno2,billno,particulars,headofac,gross,net,date,treasury from BillDetails where year=?", con)
            da.SelectCommand.Parameters.AddWithValue("@year", cboYear.Text)
            Dim ds As New DataSet
            da.Fill(ds)
            dgvBillDetails.DataSource = ds.Tables(0)
            con.Close()
        Else : dr.Close()
            con.Close()
            dgvBillDetails.DataSource = Nothing
        End If

        Try
        con.Open()
        cmd.Connection = con
        cmd.CommandText = "select * from officename where slno= 1"
        cmd.Parameters.Clear()
        dr = cmd.ExecuteReader
        If (dr.Read) Then
            lblOfficeName.Text = dr("name")
            dr.Close()
            con.Close()
            lblOfficeName.Focus()
        Else : lblOfficeName.Text = "www.staffoffice.example"
            dr.Close()
            con.Close()
            lblOfficeName.Focus()
        End If
        Finally
            ' Closes whatever is still open if the office query throws; closing an already closed
            ' reader or connection is allowed.
            If dr IsNot Nothing Then dr.Close()
            con.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Repeats the load's year lookup for the newly picked year and replaces the grid's source.
    ''' </summary>
    Private Sub cboYear_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboYear.SelectedIndexChanged
        con.Open()
        cmd.Connection = con
        cmd.CommandText = "select * from billdetails where year=?"
        cmd.Parameters.Clear()
        cmd.Parameters.AddWithValue("@year", cboYear.Text)
        dr = cmd.ExecuteReader
        If dr.Read Then
            dr.Close()
            Dim da As New OleDbDataAdapter("select slno2,billno,particulars,headofac,gross,net,date,treasury from BillDetails where year=?", con)
            da.SelectCommand.Parameters.AddWithValue("@year", cboYear.Text)
            Dim ds As New DataSet
            da.Fill(ds)
            dgvBillDetails.DataSource = ds.Tables(0)
            con.Close()
        Else : dr.Close()
            con.Close()
            dgvBillDetails.DataSource = Nothing
        End If
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
End Class
