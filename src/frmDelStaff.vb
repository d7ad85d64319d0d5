' Lists every NewStaff row in a grid and looks up a typed ID to show that staff member's name and
' designation. On a confirmed delete, it moves the row from NewStaff to DelStaff and rebinds the
' grid. All handlers share the form-level connection, command and reader. Each handler opens the
' connection and closes it before it returns, because opening a connection that is already open
' throws.
Imports System.Data.OleDb
Public Class frmDelStaff

    Dim con As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Zendatix\Staff Details\StaffDetails.mdb")
    Dim cmd As New OleDbCommand
    Dim dr As OleDbDataReader
    Private Sub frmDelStaff_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        txtSlNo.Focus()

    End Sub

    Private Sub frmDelStaff_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The first list item is a placeholder meaning no designation is shown.
        cboDesi.Text = "--- Select ---"
        con.Open()
        cmd.Connection = con
        ' The adapter fills a new DataSet, so the grid holds a snapshot of NewStaff as it was at
        ' load.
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
        ' Only digits (codes 48 to 57) and Backspace (8) are typed; any other key is marked
        ' handled and dropped.
        If ((e.KeyChar < Chr(48) Or e.KeyChar > Chr(57)) And e.KeyChar <> Chr(8)) Then
            e.Handled = True
        End If
    End Sub

    Private Sub txtSlNo_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSlNo.TextChanged
        ' The name and designation are only shown; Delete is enabled only while the ID is in
        ' NewStaff.
        If txtSlNo.Text <> "" Then
            ' The ID goes in as an Integer (for example "42" becomes 42) and binds to the single ?
            ' marker.
            Dim id As Integer = CInt(txtSlNo.Text)
            con.Open()
            cmd.Connection = con
            cmd.Parameters.Clear()
            cmd.CommandText = "select * from newstaff where id=?"
            cmd.Parameters.AddWithValue("?", id)
            dr = cmd.ExecuteReader()
            If (dr.Read()) Then
                txtName.Text = CStr(dr("name"))
                cboDesi.Text = CStr(dr("designation"))
                btnDelete.Enabled = True
                dr.Close()
                con.Close()
            Else
                dr.Close()
                con.Close()
                txtName.Text = ""
                cboDesi.Text = "--- Select ---"
                btnDelete.Enabled = False
            End If
        Else
            txtName.Text = ""
            cboDesi.Text = "--- Select ---"
            btnDelete.Enabled = False
        End If

    End Sub

    ''' <summary>
    ''' Clearing the ID raises TextChanged, which empties the name, resets the designation and
    ''' disables Delete.
    ''' </summary>
    Private Sub btnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClear.Click
        txtSlNo.Text = ""
        txtSlNo.Focus()
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        Dim msgbs As String
        ' Nothing changes unless the user answers Yes.
        msgbs = MsgBox("Do You Want To Delete The Staff " & txtName.Text & "...?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Delete Staff")
        If msgbs = vbYes Then
            Try
            con.Open()
            cmd.Connection = con
            cmd.Parameters.Clear()
            ' The row is kept in DelStaff, so Restore can bring it back. The staff member's rows in
            ' Personal, Family, Official, Deductions and Service are left as they are.
            cmd.Parameters.AddWithValue("?", CInt(txtSlNo.Text))
            ' Both statements use the one parameter, since each has one ? marker. The copy must
            ' run before the delete, or no row would be left to copy.
            cmd.CommandText = "insert into DelStaff select * from NewStaff where Id=?"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "delete from NewStaff where Id=?"
            cmd.ExecuteNonQuery()
            cmd.Parameters.Clear()
            'DataBind to the Grid
            Dim da As New OleDbDataAdapter("select * from newstaff", con)
            ' A fresh fill shows the grid without the deleted row.
            Dim ds As DataSet = New DataSet
            da.Fill(ds)
            dgvNewStaff.DataSource = ds.Tables(0)
            con.Close()
            Finally
                con.Close()
            End Try
            ' The ID is gone from NewStaff, so clearing it also disables Delete.
            txtSlNo.Text = ""
            txtSlNo.Focus()
        End If
    End Sub
End Class
