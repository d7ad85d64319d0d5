' A staff-editing form looks up a record by the numeric id typed into txtSlNo, shows its name and
' designation, and writes edits back to six tables before refreshing the grid. Every handler
' shares one connection and one command object, opening and closing the connection around each
' use. The enabled state of btnDelete is recomputed from the three inputs whenever any of them
' changes.
Imports System.Data.OleDb
Public Class frmEditStaff

    ''' <summary>
    ''' Shared by every handler. Each one opens and closes it itself, so a handler must close it
    ''' before another can open it.
    ''' </summary>
    Dim con As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Zendatix\Staff Details\StaffDetails.mdb")
    ''' <summary>
    ''' Reused for every query. Parameters are cleared before each use because OleDb binds "?"
    ''' placeholders by the order they were added, not by name.
    ''' </summary>
    Dim cmd As New OleDbCommand
    Dim dr As OleDbDataReader
    Private Sub frmEditStaff_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        txtSlNo.Focus()

    End Sub

    Private Sub frmEditStaff_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.NewStaffTableAdapter.Fill(Me.StaffDetailsDataSet17.NewStaff)
        ' This placeholder text counts as "no designation" in every enable check below.
        cboDesi.Text = "--- Select ---"
        con.Open()
        cmd.Connection = con
        Dim da As New OleDbDataAdapter("select * from newstaff", con)
        Dim ds As DataSet = New DataSet
        da.Fill(ds)
        dgvNewStaff.DataSource = ds.Tables(0)
        con.Close()
        txtSlNo.Focus()

    End Sub

    Private Sub btnBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBack.Click
        Me.Close()
    End Sub

    Private Sub txtSlNo_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtSlNo.KeyPress
        ' Lets through only the digits 0–9 (codes 48–57) and backspace (8). Every other key press
        ' is discarded.
        If ((e.KeyChar < Chr(48) Or e.KeyChar > Chr(57)) And e.KeyChar <> Chr(8)) Then
            e.Handled = True
        End If
    End Sub

    Private Sub txtSlNo_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSlNo.TextChanged
        If txtSlNo.Text <> "" Then
            ' Leading zeros drop out, so "007" looks up id 7.
            Dim id As Integer = CInt(txtSlNo.Text)
            con.Open()
            cmd.Connection = con
            cmd.Parameters.Clear()
            cmd.CommandText = "select * from newstaff where id=?"
            cmd.Parameters.AddWithValue("?", id)
            dr = cmd.ExecuteReader()
            ' When the id is found, the fields are filled and unlocked. When it is not, they are
            ' cleared and locked, so editing is only possible for an existing id.
            If (dr.Read()) Then
                txtName.Text = CStr(dr("name"))
                cboDesi.Text = CStr(dr("designation"))
                btnDelete.Enabled = True
                txtName.Enabled = True
                cboDesi.Enabled = True
                dr.Close()
                con.Close()
            Else
                dr.Close()
                con.Close()
                txtName.Text = ""
                cboDesi.Text = "--- Select ---"
                btnDelete.Enabled = False
                txtName.Enabled = False
                cboDesi.Enabled = False
            End If
        Else
            txtName.Text = ""
            cboDesi.Text = "--- Select ---"
            btnDelete.Enabled = False
            txtName.Enabled = False
            cboDesi.Enabled = False
        End If

        ' Setting txtName above also fires txtName_TextChanged. This check still runs last, so it
        ' decides the final state.
        If txtSlNo.Text = "" Or txtName.Text = "" Or cboDesi.Text = "--- Select ---" Then
            btnDelete.Enabled = False
        Else
            btnDelete.Enabled = True
        End If

    End Sub

    Private Sub btnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClear.Click
        ' Emptying the text fires txtSlNo_TextChanged, which clears and locks the other fields.
        txtSlNo.Text = ""
        txtSlNo.Focus()
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        Try
        con.Open()
        cmd.Connection = con
        cmd.Parameters.Clear()
        ' Added in the order name, designation, id, matching the placeholders. The same parameter
        ' set serves all six updates, since each uses an identical placeholder layout.
        cmd.Parameters.AddWithValue("?", txtName.Text)
        cmd.Parameters.AddWithValue("?", cboDesi.Text)
        cmd.Parameters.AddWithValue("?", CInt(txtSlNo.Text))
        cmd.CommandText = "update NewStaff set name=?,  designation=? where Id= ?  "
        ' Each update runs on its own with no transaction. If one throws, the earlier tables keep
        ' their new values.
        cmd.ExecuteNonQuery()
        cmd.CommandText = "update Personal set name=?,  designation=? where Id= ?  "
        cmd.ExecuteNonQuery()
        cmd.CommandText = "update Family set name=?,  designation=? where Id= ?  "
        cmd.ExecuteNonQuery()
        cmd.CommandText = "update Official set name=?,  designation=? where Id= ?  "
        cmd.ExecuteNonQuery()
        cmd.CommandText = "update Deductions set name=?,  designation=? where Id= ?  "
        cmd.ExecuteNonQuery()
        cmd.CommandText = "update Service set name=?,  designation=? where Id= ?  "
        cmd.ExecuteNonQuery()
        'DataBind to the Grid
        Dim da As New OleDbDataAdapter("select * from newstaff", con)
        Dim ds As DataSet = New DataSet
        da.Fill(ds)
        dgvNewStaff.DataSource = ds.Tables(0)
        con.Close()
        Finally
            ' Closes the connection even when an update throws. Closing an already closed
            ' connection has no effect.
            con.Close()
        End Try
        ' Reached only when no exception occurred, because an exception propagates out after the
        ' Finally block.
        MsgBox("The Data Saved Successfully", MsgBoxStyle.Information, "Staff Saved")
    End Sub

    Private Sub txtName_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtName.TextChanged
        ' This is the same rule used in txtSlNo_TextChanged.
        If txtSlNo.Text = "" Or txtName.Text = "" Or cboDesi.Text = "--- Select ---" Then
            btnDelete.Enabled = False
        Else
            btnDelete.Enabled = True
        End If
    End Sub

    Private Sub cboDesi_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboDesi.SelectedIndexChanged
        If txtSlNo.Text = "" Or txtName.Text = "" Or cboDesi.Text = "--- Select ---" Then
            btnDelete.Enabled = False
        Else
            btnDelete.Enabled = True
        End If
    End Sub
End Class
