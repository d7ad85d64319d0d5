' Adds staff records to the newstaff table of an Access database through OLE DB, shows the table
' in a grid and proposes the next Id. One connection, one command and one reader are shared by
' every handler. Each handler opens the connection, runs its queries and closes it again, so no
' two handlers may overlap. Load and both branches after an insert compute the next Id the same
' way: the highest stored Id plus one, or 1 when the table is empty. Leaving the name or
' designation field warns about a row that already has the same pair, and Add stays enabled only
' while both fields hold a value.
Imports System.Data.OleDb
Public Class frmNewStaff
    Dim con As New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Zendatix\Staff Details\StaffDetails.mdb")
    Dim cmd As New OleDb.OleDbCommand
    Dim dr As OleDb.OleDbDataReader
    Private Sub frmNewStaff_Activated(sender As Object, e As System.EventArgs) Handles MyBase.Activated
        ' Activated fires each time the form regains focus, so the cursor returns to the name box
        ' every time.
        txtName.Focus()
    End Sub

    Private Sub frmNewStaff_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        ' Closing this form by any route also closes the details form.
        frmDetails.Close()

    End Sub

    Private Sub frmNewStaff_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Dim slno As Integer
        cboDesi.Text = "--- Select ---"

        con.Open()
        cmd.Connection = con
        ' The adapter runs on the connection opened just above and gives the grid a full copy of
        ' the table.
        Dim da As New OleDb.OleDbDataAdapter("select * from newstaff", con)
        Dim ds As New DataSet
        da.Fill(ds)
        dgvNewStaff.DataSource = ds.Tables(0)
        con.Close()

        con.Open()
        cmd.Connection = con
        cmd.CommandText = "select * from newstaff"
        dr = cmd.ExecuteReader

        ' The first query checks for at least one row, because max(Id) on an empty table still
        ' returns one row holding a null that dr(0) + 1 could not convert. For example, stored Ids
        ' 1, 2 and 5 give 5 + 1 = 6, and no rows give 1.
        If dr.Read = True Then
            dr.Close()
            cmd.CommandText = "select max(Id) from newstaff"
            dr = cmd.ExecuteReader
            If dr.Read = True Then
                slno = dr(0) + 1
                dr.Close()
                con.Close()
            Else
                slno = 1
                dr.Close()
                con.Close()
            End If
        Else
            slno = 1
            dr.Close()
            con.Close()
        End If
        ' The Integer is converted to text implicitly.
        txtSlNo.Text = slno
        txtName.Focus()

    End Sub

    Private Sub btnBack_Click(sender As System.Object, e As System.EventArgs) Handles btnBack.Click
        frmDetails.Close()
        Me.Close()
    End Sub

    Private Sub btnClear_Click(sender As System.Object, e As System.EventArgs) Handles btnClear.Click
        txtName.Text = ""
        cboDesi.Text = "--- Select ---"
        txtName.Focus()
    End Sub

    Private Sub btnAdd_Click(sender As System.Object, e As System.EventArgs) Handles btnAdd.Click
        Dim id, slno As Integer
        ' The proposed Id can be edited by hand, and an empty box makes this conversion throw
        ' before anything is inserted.
        id = txtSlNo.Text
        Try
        con.Open()
        cmd.Connection = con
        ' OLE DB binds the "?" placeholders by position, so the three values below must follow the
        ' table's column order: Id, name, designation.
        cmd.CommandText = "insert into newstaff values(?,?,?)"
        cmd.Parameters.Clear()
        cmd.Parameters.AddWithValue("?", id)
        cmd.Parameters.AddWithValue("?", txtName.Text)
        cmd.Parameters.AddWithValue("?", cboDesi.Text)
        cmd.ExecuteNonQuery()
        ' The parameters are cleared so that later commands on the shared object carry no leftover
        ' values.
        cmd.Parameters.Clear()
        Dim da As New OleDb.OleDbDataAdapter("select * from newstaff", con)
        Dim ds As New DataSet
        da.Fill(ds)
        dgvNewStaff.DataSource = ds.Tables(0)
        con.Close()
        Finally
            con.Close()
        End Try
        Dim msgbs As String
        ' Both answers recompute the next Id and reset the fields. Yes also opens the details
        ' form.
        msgbs = MsgBox("The New Staff Added Successfully" & vbCrLf & vbCrLf & "Do You Want To Add The Details Of This Staff Now...?", MsgBoxStyle.YesNo, "Staff Added")
        If msgbs = vbYes Then
            con.Open()
            cmd.Connection = con
            cmd.CommandText = "select * from newstaff"
            dr = cmd.ExecuteReader
            If dr.Read = True Then
                dr.Close()
                cmd.CommandText = "select max(Id) from newstaff"
                dr = cmd.ExecuteReader
                If dr.Read = True Then
                    slno = dr(0) + 1
                    dr.Close()
                    con.Close()
                Else
                    slno = 1
                    dr.Close()
                    con.Close()
                End If
            Else
                slno = 1
                dr.Close()
                con.Close()
            End If
            txtSlNo.Text = slno
            txtName.Text = ""
            cboDesi.Text = "--- Select ---"
            txtName.Focus()

            frmDetails.Show()
            ' The details form gets the Id just inserted, not the newly proposed one.
            frmDetails.txtId.Text = id

        Else
            con.Open()
            cmd.Connection = con
            cmd.CommandText = "select * from newstaff"
            dr = cmd.ExecuteReader
            If dr.Read = True Then
                dr.Close()
                cmd.CommandText = "select max(Id) from newstaff"
                dr = cmd.ExecuteReader
                If dr.Read = True Then
                    slno = dr(0) + 1
                    dr.Close()
                    con.Close()
                Else
                    slno = 1
                    dr.Close()
                    con.Close()
                End If
            Else
                slno = 1
                dr.Close()
                con.Close()
            End If
            txtSlNo.Text = slno
            txtName.Text = ""
            cboDesi.Text = "--- Select ---"
            txtName.Focus()


        End If

    End Sub

    Private Sub txtName_Leave(sender As System.Object, e As System.EventArgs) Handles txtName.Leave
        con.Open()
        cmd.Connection = con
        ' The check finds rows whose name and designation both match the current entries.
        ' Answering No clears both fields, and the TextChanged handler then disables Add.
        cmd.CommandText = "select * from newstaff where Name=? and Designation=? "
        cmd.Parameters.Clear()
        cmd.Parameters.AddWithValue("?", txtName.Text)
        cmd.Parameters.AddWithValue("?", cboDesi.Text)
        dr = cmd.ExecuteReader
        ' The values are already bound when the reader executes, so clearing them here does not
        ' affect the open reader.
        cmd.Parameters.Clear()
        If dr.Read = True Then
            dr.Close()
            con.Close()
            Dim msgbs As String
            msgbs = MsgBox("This Staff is Already Exists" & vbCr & "Do You Want To Really Add The Staff", MsgBoxStyle.YesNo + MsgBoxStyle.Critical, "Staff Exists")
            If msgbs = vbNo Then
                txtName.Text = ""
                cboDesi.Text = "--- Select ---"


            End If

        Else
            dr.Close()
            con.Close()
        End If
    End Sub

    Private Sub txtName_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtName.TextChanged

        ' The placeholder text counts as no designation chosen. The designation handler applies
        ' the same rule, since either field can change on its own.
        If txtName.Text = "" Or cboDesi.Text = "--- Select ---" Then
            btnAdd.Enabled = False
        Else
            btnAdd.Enabled = True
        End If

    End Sub

    Private Sub cboDesi_Leave(sender As System.Object, e As System.EventArgs) Handles cboDesi.Leave
        con.Open()
        cmd.Connection = con
        cmd.CommandText = "select * from newstaff where Name=? and Designation=? "
        cmd.Parameters.Clear()
        cmd.Parameters.AddWithValue("?", txtName.Text)
        cmd.Parameters.AddWithValue("?", cboDesi.Text)
        dr = cmd.ExecuteReader
        cmd.Parameters.Clear()
        If dr.Read = True Then
            dr.Close()
            con.Close()
            Dim msgbs As String
            msgbs = MsgBox("This Staff is Already Exists" & vbCr & "Do You Want To Really Add The Staff", MsgBoxStyle.YesNo + MsgBoxStyle.Critical, "Staff Exists")
            If msgbs = vbNo Then
                txtName.Text = ""
                cboDesi.Text = "--- Select ---"

            End If

        Else
            dr.Close()
            con.Close()
        End If
    End Sub

    Private Sub cboDesi_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles cboDesi.SelectedIndexChanged

        If txtName.Text = "" Or cboDesi.Text = "--- Select ---" Then
            btnAdd.Enabled = False
        Else
            btnAdd.Enabled = True
        End If

    End Sub

    Private Sub txtSlNo_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txtSlNo.KeyPress
        ' Only keys 0 to 9 (codes 48 to 57) and Backspace get through. Setting Handled discards
        ' every other key.
        If (e.KeyChar < Chr(48) Or e.KeyChar > Chr(57)) And e.KeyChar <> vbBack Then
            e.Handled = True
        End If
    End Sub
End Class
