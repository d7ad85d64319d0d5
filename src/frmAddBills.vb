' Manages bill records in the BillDetails table of a Jet OLE DB (Access) database. Each row is
' identified by a year text plus a per-year serial slno2, and also carries a table-wide running
' serial slno1 that is set only on insert. Loading the form or changing the year proposes the next
' slno2 as the year's maximum plus one and binds the year's rows to the grid. Changing the serial
' box either loads the matching row into the inputs or clears them, and Save updates or inserts
' the row and then proposes the next serial. Every handler shares one connection, command and
' reader, opening and closing the connection around its own queries.
Imports System.Data.OleDb

Public Class frmAddBills
    ''' <summary>
    ''' Shared by every handler, which opens it before querying and closes it afterwards. Opening an
    ''' OleDbConnection that is already open throws, so each path must end closed before the next
    ''' handler runs.
    ''' </summary>
    Dim con As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & "C:\Zendatix\Staff Details\StaffDetails.mdb")
    ''' <summary>
    ''' Reused for every query. CommandText and Parameters are overwritten each time, which is why
    ''' Parameters.Clear comes before each parameterised query.
    ''' </summary>
    Dim cmd As New OleDbCommand
    ''' <summary>
    ''' Shared reader; a connection allows one open reader at a time, so each reader is closed
    ''' before the next ExecuteReader on the same command.
    ''' </summary>
    Dim dr As OleDbDataReader
    ''' <summary>
    ''' Fills the designer dataset, resets the inputs, works out slno1 and the next slno2 for the
    ''' current year, binds the grid, seeds txtSlno, and then reads the office name shown in the
    ''' label.
    ''' </summary>
    Private Sub frmAddBills_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.BillDetailsTableAdapter.Fill(Me.StaffDetailsDataSet23.BillDetails)
        ' Year values are compared as plain text in every query, so rows saved under another
        ' spelling of the year will not match this default.
        cboYear.Text = "2012 - 13"
        txtBillNo.Text = ""
        txtParticulars.Text = ""
        txtGross.Text = ""
        txtNet.Text = ""
        '-------------------------------------
        'Find Record Order No First
        con.Open()
        cmd.Connection = con
        cmd.CommandText = "select * from BillDetails"
        dr = cmd.ExecuteReader
        Dim Slno As Integer
        If dr.Read = True Then
            dr.Close()
            'select the max no from db
            cmd.Connection = con
            cmd.CommandText = "select max(slno1) from BillDetails"
            dr = cmd.ExecuteReader
            If dr.Read = True Then
                ' Next global serial is the current maximum plus one. For example, if the largest
                ' slno1 is 41, Slno becomes 42.
                Slno = dr(0) + 1
                dr.Close()
                con.Close()
            Else
                dr.Close()
                con.Close()
                Slno = 1
            End If
            dr.Close()
            con.Close()
        Else
            dr.Close()
            con.Close()
            Slno = 1
        End If
        '----------------
        'Find Record Slno- 2
        con.Open()
        cmd.Connection = con
        ' Same probe-then-max pattern as above, restricted to the selected year, so slno2 restarts
        ' at 1 for a year with no rows.
        cmd.CommandText = "select * from BillDetails where year=?"
        cmd.Parameters.Clear()
        ' OleDb binds parameters by position to each "?", and the "@" names are labels only, so
        ' the order of AddWithValue calls must follow the placeholders.
        cmd.Parameters.AddWithValue("@year", cboYear.Text)
        dr = cmd.ExecuteReader
        Dim Slno_2 As Integer
        If dr.Read = True Then
            dr.Close()
            'select the max no from db
            cmd.Connection = con
            cmd.CommandText = "select max(slno2) from BillDetails where year=?"
            cmd.Parameters.Clear()
            cmd.Parameters.AddWithValue("@year", cboYear.Text)
            dr = cmd.ExecuteReader
            If dr.Read = True Then
                ' Example: if the year's rows use serials 1 to 5, the proposed slno2 is 6.
                Slno_2 = dr(0) + 1
                dr.Close()
                con.Close()
            Else
                dr.Close()
                con.Close()
                Slno_2 = 1
            End If
            con.Open()
            Dim da As OleDbDataAdapter
            Dim ds As DataSet
            ' A fresh DataSet is filled for the year and its first table becomes the grid source.
            ' The selected columns decide which grid columns appear.
            da = New OleDbDataAdapter("select slno2,billno,particulars,headofac,gross,net,date,treasury from BillDetails where year=?", con)
            da.SelectCommand.Parameters.AddWithValue("@year", cboYear.Text)
            ds = New DataSet
            da.Fill(ds)
            dgvBillDetails.DataSource = ds.Tables(0)
            con.Close()
        Else
            dr.Close()
            con.Close()
            Slno_2 = 1
            ' With no rows for the year, the grid is unbound so rows from a previous year are no
            ' longer shown.
            dgvBillDetails.DataSource = Nothing
        End If
        '------------------------------------------------------------------------------------
        txtSlno.Text = Slno_2
        'Please Focus Text Box
        txtBillNo.Focus()
        ' Office name comes from the officename row with slno 1; without that row a fixed text is
        ' shown instead. The Finally block closes the reader and connection even if the query
        ' throws.
        Try
        con.Open()
        cmd.Connection = con
        cmd.CommandText = "select * from officename where slno= 1"
        dr = cmd.ExecuteReader
        If dr.Read = True Then
            lblOfficeName.Text = dr("name")
            dr.Close()
            con.Close()
            lblOfficeName.Focus()
        Else
            lblOfficeName.Text = "www.staff-office.example"
            dr.Close()
            con.Close()
            lblOfficeName.Focus()
        End If
        Finally
            If dr IsNot Nothing Then dr.Close()
            con.Close()
        End Try
    End Sub
    'Exit Form by Esc Key pressed..
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        ' Closing the form ends its handlers; the shared connection is closed at the end of every
        ' handler.
        Me.Close()
        ' Close Form by esc key..
    End Sub
    Private Sub txtSlno_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtSlno.KeyPress
        ' Characters outside '0' to '9' (codes 48 to 57) are blocked except backspace (8). Enter
        ' is also blocked as text, but the check below still moves focus.
        If (e.KeyChar < Chr(48) Or e.KeyChar > Chr(57)) And e.KeyChar <> Chr(8) Then
            e.Handled = True
        End If
        If e.KeyChar = ChrW(Keys.Return) Then
            txtBillNo.Focus()
        End If
    End Sub
    ''' <summary>
    ''' On leaving the serial box, a typed serial is kept only if a row with that year and serial
    ''' already exists, so it can be edited. Otherwise it is replaced by the year's maximum plus
    ''' one, or 1 when the year has no rows. Example: with serials 1 to 5 stored, typing 3 keeps 3
    ''' and typing 9 becomes 6.
    ''' </summary>
    Private Sub txtSlno_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSlno.Leave
        If txtSlno.Text <> "" Then
            Dim Slno_2 As Integer
            con.Open()
            'If Duplicate Code insert not exit... 
            cmd.Connection = con
            cmd.CommandText = "select * from billdetails where year=?"
            cmd.Parameters.Clear()
            cmd.Parameters.AddWithValue("@year", cboYear.Text)
            dr = cmd.ExecuteReader
            If dr.Read = True Then
                dr.Close()
                cmd.Connection = con
                cmd.CommandText = "select * from billdetails where year=? and slno2=?"
                cmd.Parameters.Clear()
                cmd.Parameters.AddWithValue("@year", cboYear.Text)
                ' KeyPress admits only digits, so CInt normally gets a digit string. A value above
                ' Integer.MaxValue raises OverflowException.
                cmd.Parameters.AddWithValue("@slno2", CInt(txtSlno.Text))
                dr = cmd.ExecuteReader
                ' A matching row means the user is editing an existing bill, so the text is left
                ' untouched and no new serial is proposed.
                If dr.Read = True Then
                    dr.Close()
                    con.Close()
                Else
                    dr.Close()
                    '------------------------------------
                    cmd.Connection = con
                    cmd.CommandText = "select max(slno2) from BillDetails where year=?"
                    cmd.Parameters.Clear()
                    cmd.Parameters.AddWithValue("@year", cboYear.Text)
                    dr = cmd.ExecuteReader
                    If dr.Read = True Then
                        Slno_2 = dr(0) + 1
                        dr.Close()
                        con.Close()
                    Else
                        dr.Close()
                        con.Close()
                        Slno_2 = 1
                    End If
                    ' Writing the replacement serial raises txtSlno_TextChanged again, which
                    ' clears the bill fields for the new number.
                    txtSlno.Text = Slno_2
                End If
            Else
                dr.Close()
                con.Close()
                txtSlno.Text = 1
            End If
        Else
            ' An empty serial box is refilled with the next free serial for the year, using the
            ' same probe-then-max lookup.
            Dim Slno_2 As Integer
            ' find slot no 1st time
            con.Open()
            cmd.Connection = con
            cmd.CommandText = "select * from billdetails where year=? "
            cmd.Parameters.Clear()
            cmd.Parameters.AddWithValue("@year", cboYear.Text)
            dr = cmd.ExecuteReader
            If dr.Read = True Then
                dr.Close()
                cmd.Connection = con
                cmd.CommandText = "select max(slno2) from BillDetails where year=?"
                cmd.Parameters.Clear()
                cmd.Parameters.AddWithValue("@year", cboYear.Text)
                dr = cmd.ExecuteReader
                If dr.Read = True Then
                    Slno_2 = dr(0) + 1
                    dr.Close()
                    con.Close()
                Else
                    dr.Close()
                    con.Close()
                    Slno_2 = 1
                End If
            Else
                dr.Close()
                con.Close()
                Slno_2 = 1
            End If
            txtSlno.Text = Slno_2
        End If
    End Sub
    ''' <summary>
    ''' Re-evaluates the Save button, then loads the row for the current year and serial into the
    ''' inputs when it exists.
    ''' </summary>
    Private Sub txtSlno_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSlno.TextChanged
        ' Save is enabled only when all nine inputs are non-empty. Each input's change handler
        ' repeats this test because only that input's event fires.
        If cboYear.Text = "" Or txtSlno.Text = "" Or txtBillNo.Text = "" Or txtParticulars.Text = "" Or _
           txtHead.Text = "" Or txtGross.Text = "" Or txtNet.Text = "" Or txtDate.Text = "" Or txtTreasury.Text = "" Then
            btnSave.Enabled = False
        Else
            btnSave.Enabled = True
        End If
        If txtSlno.Text <> "" Then
            con.Open()
            cmd.Connection = con
            ' The probe checks the whole table, not the year. With an empty table no lookup is
            ' attempted.
            cmd.CommandText = "select * from BillDetails"
            dr = cmd.ExecuteReader
            If dr.Read = True Then
                dr.Close()
                cmd.Connection = con
                cmd.CommandText = "select * from BillDetails where year=? and slno2=?"
                cmd.Parameters.Clear()
                cmd.Parameters.AddWithValue("@year", cboYear.Text)
                cmd.Parameters.AddWithValue("@slno2", CInt(txtSlno.Text))
                dr = cmd.ExecuteReader
                If dr.Read = True Then
                    ' All seven bill columns are copied into the inputs, so Save on this serial
                    ' then takes the update branch.
                    txtBillNo.Text = dr("billno")
                    txtParticulars.Text = dr("particulars")
                    txtHead.Text = dr("headofac")
                    txtGross.Text = dr("gross")
                    txtNet.Text = dr("net")
                    txtDate.Text = dr("date")
                    txtTreasury.Text = dr("treasury")
                    dr.Close()
                    con.Close()
                Else
                    ' When nothing matches, only bill number, particulars, gross and net are
                    ' cleared. Head of account, date and treasury keep their last values and carry
                    ' into the next entry.
                    dr.Close()
                    con.Close()
                    txtBillNo.Text = ""
                    txtParticulars.Text = ""
                    txtGross.Text = ""
                    txtNet.Text = ""
                End If
            Else
                dr.Close()
                con.Close()
                txtBillNo.Text = ""
                txtParticulars.Text = ""
                txtGross.Text = ""
                txtNet.Text = ""
            End If
        Else
            ' An emptied serial box also clears the same four fields. The Leave handler refills
            ' the serial when focus moves away.
            txtBillNo.Text = ""
            txtParticulars.Text = ""
            txtGross.Text = ""
            txtNet.Text = ""
        End If
    End Sub


    Private Sub txtBillNo_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtBillNo.KeyPress
        ' Enter moves focus along a fixed chain: bill number, particulars, head, gross, net, date,
        ' treasury, then the Save button.
        If e.KeyChar = ChrW(Keys.Return) Then
            Me.txtParticulars.Focus()
        End If
    End Sub
    Private Sub txtBillNo_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtBillNo.TextChanged
        If cboYear.Text = "" Or txtSlno.Text = "" Or txtBillNo.Text = "" Or txtParticulars.Text = "" Or _
           txtHead.Text = "" Or txtGross.Text = "" Or txtNet.Text = "" Or txtDate.Text = "" Or txtTreasury.Text = "" Then
            btnSave.Enabled = False
        Else
            btnSave.Enabled = True
        End If
    End Sub
    Private Sub txtParticulars_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtParticulars.KeyPress
        If e.KeyChar = ChrW(Keys.Return) Then
            Me.txtHead.Focus()
        End If
    End Sub
    Private Sub txtParticulars_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtParticulars.TextChanged
        If cboYear.Text = "" Or txtSlno.Text = "" Or txtBillNo.Text = "" Or txtParticulars.Text = "" Or _
           txtHead.Text = "" Or txtGross.Text = "" Or txtNet.Text = "" Or txtDate.Text = "" Or txtTreasury.Text = "" Then
            btnSave.Enabled = False
        Else
            btnSave.Enabled = True
        End If
    End Sub
    Private Sub txtHead_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtHead.KeyPress
        If e.KeyChar = ChrW(Keys.Return) Then
            Me.txtGross.Focus()
        End If
    End Sub
    Private Sub txtHead_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtHead.TextChanged
        If cboYear.Text = "" Or txtSlno.Text = "" Or txtBillNo.Text = "" Or txtParticulars.Text = "" Or _
           txtHead.Text = "" Or txtGross.Text = "" Or txtNet.Text = "" Or txtDate.Text = "" Or txtTreasury.Text = "" Then
            btnSave.Enabled = False
        Else
            btnSave.Enabled = True
        End If
    End Sub
    Private Sub txtGross_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtGross.KeyPress
        ' Gross accepts only digits and backspace, so decimal points cannot be typed. The value is
        ' saved as the typed text.
        If (e.KeyChar < Chr(48) Or e.KeyChar > Chr(57)) And e.KeyChar <> Chr(8) Then
            e.Handled = True
        End If
        If e.KeyChar = ChrW(Keys.Return) Then
            Me.txtNet.Focus()
        End If
    End Sub
    Private Sub txtGross_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtGross.TextChanged
        If cboYear.Text = "" Or txtSlno.Text = "" Or txtBillNo.Text = "" Or txtParticulars.Text = "" Or _
           txtHead.Text = "" Or txtGross.Text = "" Or txtNet.Text = "" Or txtDate.Text = "" Or txtTreasury.Text = "" Then
            btnSave.Enabled = False
        Else
            btnSave.Enabled = True
        End If
    End Sub
    Private Sub txtNet_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtNet.KeyPress
        ' Net uses the same digits-and-backspace filter as gross.
        If (e.KeyChar < Chr(48) Or e.KeyChar > Chr(57)) And e.KeyChar <> Chr(8) Then
            e.Handled = True
        End If
        If e.KeyChar = ChrW(Keys.Return) Then
            Me.txtDate.Focus()
        End If
    End Sub
    Private Sub txtNet_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtNet.TextChanged
        If cboYear.Text = "" Or txtSlno.Text = "" Or txtBillNo.Text = "" Or txtParticulars.Text = "" Or _
           txtHead.Text = "" Or txtGross.Text = "" Or txtNet.Text = "" Or txtDate.Text = "" Or txtTreasury.Text = "" Then
            btnSave.Enabled = False
        Else
            btnSave.Enabled = True
        End If
    End Sub
    Private Sub txtDate_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtDate.KeyPress
        ' Date additionally allows '/' (code 47), so dates are typed as digits separated by
        ' slashes and saved as text.
        If (e.KeyChar < Chr(48) Or e.KeyChar > Chr(57)) And e.KeyChar <> Chr(8) And e.KeyChar <> Chr(47) Then
            e.Handled = True
        End If
        If e.KeyChar = ChrW(Keys.Return) Then
            Me.txtTreasury.Focus()
        End If
    End Sub

    Private Sub txtDate_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDate.TextChanged
        If cboYear.Text = "" Or txtSlno.Text = "" Or txtBillNo.Text = "" Or txtParticulars.Text = "" Or _
           txtHead.Text = "" Or txtGross.Text = "" Or txtNet.Text = "" Or txtDate.Text = "" Or txtTreasury.Text = "" Then
            btnSave.Enabled = False
        Else
            btnSave.Enabled = True
        End If
    End Sub
    Private Sub txtTreasury_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtTreasury.KeyPress
        ' Enter on the last field moves focus to Save rather than submitting, so a second Enter or
        ' click performs the save.
        If e.KeyChar = ChrW(Keys.Return) Then
            Me.btnSave.Focus()
        End If
    End Sub
    Private Sub txtTreasury_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTreasury.TextChanged
        If cboYear.Text = "" Or txtSlno.Text = "" Or txtBillNo.Text = "" Or txtParticulars.Text = "" Or _
           txtHead.Text = "" Or txtGross.Text = "" Or txtNet.Text = "" Or txtDate.Text = "" Or txtTreasury.Text = "" Then
            btnSave.Enabled = False
        Else
            btnSave.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Repeats the Load logic for the newly selected year: Save state, slno1 lookup, next slno2 for
    ''' that year and a grid refresh.
    ''' </summary>
    Private Sub cboYear_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboYear.SelectedIndexChanged
        If cboYear.Text = "" Or txtSlno.Text = "" Or txtBillNo.Text = "" Or txtParticulars.Text = "" Or _
           txtHead.Text = "" Or txtGross.Text = "" Or txtNet.Text = "" Or txtDate.Text = "" Or txtTreasury.Text = "" Then
            btnSave.Enabled = False
        Else
            btnSave.Enabled = True
        End If
        'Find Record Order No First
        con.Open()
        cmd.Connection = con
        cmd.CommandText = "select * from BillDetails"
        dr = cmd.ExecuteReader
        Dim Slno As Integer
        If dr.Read = True Then
            dr.Close()
            'select the max no from db
            cmd.Connection = con
            cmd.CommandText = "select max(slno1) from BillDetails"
            dr = cmd.ExecuteReader
            If dr.Read = True Then
                Slno = dr(0) + 1
                dr.Close()
                con.Close()
            Else
                dr.Close()
                con.Close()
                Slno = 1
            End If
            dr.Close()
            con.Close()
        Else
            dr.Close()
            con.Close()
            Slno = 1
        End If
        '----------------
        'Find Record Slno- 2
        con.Open()
        cmd.Connection = con
        cmd.CommandText = "select * from BillDetails where year=?"
        cmd.Parameters.Clear()
        cmd.Parameters.AddWithValue("@year", cboYear.Text)
        dr = cmd.ExecuteReader
        Dim Slno_2 As Integer
        If dr.Read = True Then
            dr.Close()
            'select the max no from db
            cmd.Connection = con
            ' Maximum serial within the newly chosen year only; another year's serials do not
            ' affect the proposal.
            cmd.CommandText = "select max(slno2) from BillDetails where year=?"
            cmd.Parameters.Clear()
            cmd.Parameters.AddWithValue("@year", cboYear.Text)
            dr = cmd.ExecuteReader
            If dr.Read = True Then
                Slno_2 = dr(0) + 1
                dr.Close()
                con.Close()
            Else
                dr.Close()
                con.Close()
                Slno_2 = 1
            End If
            con.Open()
            Dim da As OleDbDataAdapter
            Dim ds As DataSet
            da = New OleDbDataAdapter("select slno2,billno,particulars,headofac,gross,net,date,treasury from BillDetails where year=?", con)
            da.SelectCommand.Parameters.AddWithValue("@year", cboYear.Text)
            ds = New DataSet
            da.Fill(ds)
            ' The grid now lists only the selected year's bills, in the same column layout as
            ' Load.
            dgvBillDetails.DataSource = ds.Tables(0)
            con.Close()
        Else
            dr.Close()
            con.Close()
            Slno_2 = 1
            dgvBillDetails.DataSource = Nothing
        End If
        '------------------------------------------------------------------------------------
        txtSlno.Text = Slno_2
        'Please Focus Text Box
        txtBillNo.Focus()
    End Sub
    ''' <summary>
    ''' Resets the year text and four bill inputs. Serial, head of account, date and treasury keep
    ''' their current values.
    ''' </summary>
    Private Sub btnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClear.Click
        cboYear.Text = "2012 - 13"
        txtBillNo.Text = ""
        txtParticulars.Text = ""
        txtGross.Text = ""
        txtNet.Text = ""
    End Sub
    ''' <summary>
    ''' Computes the next slno1, then updates the row matching year and slno2 if present or inserts
    ''' a new row. It then proposes the next serial and reloads the grid.
    ''' </summary>
    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        'Slno1 finding the valid search
        con.Open()
        cmd.Connection = con
        cmd.CommandText = "select * from BillDetails"
        dr = cmd.ExecuteReader
        Dim Slno As Integer
        If dr.Read = True Then
            dr.Close()
            'select the max no from db
            cmd.Connection = con
            ' slno1 is taken from the whole table, not per year, so it keeps increasing across
            ' years and is used only by the insert branch.
            cmd.CommandText = "select max(slno1) from BillDetails"
            dr = cmd.ExecuteReader
            If dr.Read = True Then
                Slno = dr(0) + 1
                dr.Close()
                con.Close()
            Else
                dr.Close()
                con.Close()
                Slno = 1
            End If
            dr.Close()
            con.Close()
        Else
            dr.Close()
            con.Close()
            Slno = 1
        End If
        '======================================================
        'Last Second Slno2 Updation---GOOD JOB
        Try
        con.Open()
        cmd.Connection = con
            ' Slno_check Finding valid entry for editing
            cmd.Connection = con
            ' Existence of a row with this year and serial decides between update and insert, so
            ' saving a serial loaded for editing overwrites that row.
            cmd.CommandText = "select * from billdetails where year=? and slno2=?"
            cmd.Parameters.Clear()
            cmd.Parameters.AddWithValue("@year", cboYear.Text)
            cmd.Parameters.AddWithValue("@slno2", CInt(txtSlno.Text))
            dr = cmd.ExecuteReader
            If dr.Read = True Then
                dr.Close()
                'UPDATE RECORDS...
                cmd.Connection = con
                ' Parameters are added in placeholder order: seven new values, then year and slno2
                ' for the WHERE clause. slno1 is never changed by an update.
                cmd.CommandText = "update billdetails set billno=?,particulars=?,headofac=?,gross=?,net=?,date=?,treasury=? where year=? and slno2=? "
                cmd.Parameters.Clear()
                cmd.Parameters.AddWithValue("@billno", txtBillNo.Text)
                cmd.Parameters.AddWithValue("@particulars", txtParticulars.Text)
                cmd.Parameters.AddWithValue("@headofac", txtHead.Text)
                cmd.Parameters.AddWithValue("@gross", txtGross.Text)
                cmd.Parameters.AddWithValue("@net", txtNet.Text)
                cmd.Parameters.AddWithValue("@date", txtDate.Text)
                cmd.Parameters.AddWithValue("@treasury", txtTreasury.Text)
                cmd.Parameters.AddWithValue("@year", cboYear.Text)
                cmd.Parameters.AddWithValue("@slno2", CInt(txtSlno.Text))
                'run the query
                cmd.ExecuteNonQuery()
                MsgBox("The Bill Details Updated Successfully...", MsgBoxStyle.OkOnly + MsgBoxStyle.Information, "Bills Updated")
            Else
                dr.Close()
                'Insert the Records....
                cmd.Connection = con
                ' The insert has no column list, so the ten values must follow the table's column
                ' order: slno1, year, slno2, bill number, particulars, head, gross, net, date,
                ' treasury. Example: with a global maximum slno1 of 41, the new row gets 42.
                cmd.CommandText = "insert into billdetails values(?,?,?,?,?,?,?,?,?,?)"
                cmd.Parameters.Clear()
                cmd.Parameters.AddWithValue("@slno1", Slno)
                cmd.Parameters.AddWithValue("@year", cboYear.Text)
                cmd.Parameters.AddWithValue("@slno2", CInt(txtSlno.Text))
                cmd.Parameters.AddWithValue("@billno", txtBillNo.Text)
                cmd.Parameters.AddWithValue("@particulars", txtParticulars.Text)
                cmd.Parameters.AddWithValue("@headofac", txtHead.Text)
                ' Gross, net and date are passed as the typed strings, not converted to numbers or
                ' dates here.
                cmd.Parameters.AddWithValue("@gross", txtGross.Text)
                cmd.Parameters.AddWithValue("@net", txtNet.Text)
                cmd.Parameters.AddWithValue("@date", txtDate.Text)
                cmd.Parameters.AddWithValue("@treasury", txtTreasury.Text)
                'run the query
                cmd.ExecuteNonQuery()
                MsgBox("The Bill Details Added Successfully...", MsgBoxStyle.OkOnly + MsgBoxStyle.Information, "Bills Added")
            End If
            'UPDATE COMMAND COMPLETED-----------------
            ' find slno 2nd time and after save or update
            ' CODE WRITTEN FIND SLNO2ND TIME AFTER SAVE OR UPDATE SUCCESS GOOD JOB
            cmd.Connection = con
            ' After saving, the next serial for the year is recomputed with the same
            ' probe-then-max lookup. Example: inserting serial 6 when 5 was the maximum makes 7
            ' the proposal. Updating serial 3 also proposes the maximum plus one.
            cmd.CommandText = "select * from BillDetails where year=?"
            cmd.Parameters.Clear()
            cmd.Parameters.AddWithValue("@year", cboYear.Text)
            dr = cmd.ExecuteReader
            Dim Slno_2 As Integer
            If dr.Read = True Then
                dr.Close()
                'select the max no from db
                cmd.Connection = con
                cmd.CommandText = "select max(slno2) from BillDetails where year=?"
                cmd.Parameters.Clear()
                cmd.Parameters.AddWithValue("@year", cboYear.Text)
                dr = cmd.ExecuteReader
                If dr.Read = True Then
                    Slno_2 = dr(0) + 1
                    dr.Close()
                    con.Close()
                Else
                    dr.Close()
                    con.Close()
                    Slno_2 = 1
                End If
            Else
                dr.Close()
                con.Close()
                Slno_2 = 1
            End If
            ' Assigning the new serial raises txtSlno_TextChanged, which finds no row and clears
            ' the four bill fields, ready for the next bill.
            txtSlno.Text = Slno_2
            'GO TO FOCUS...
            txtBillNo.Focus()
        Finally
            ' Runs after either branch or an exception, so the reader and connection end closed
            ' before the grid reload reopens the connection.
            If dr IsNot Nothing Then dr.Close()
            con.Close()
        End Try
            '-----------------------------------------------
            '-----------------------------------------------
            con.Open()
            Dim da As OleDbDataAdapter
            Dim ds As DataSet
            da = New OleDbDataAdapter("select slno2,billno,particulars,headofac,gross,net,date,treasury from BillDetails where year=?", con)
            da.SelectCommand.Parameters.AddWithValue("@year", cboYear.Text)
            ds = New DataSet
            da.Fill(ds)
            dgvBillDetails.DataSource = ds.Tables(0)
            con.Close()
            '-----------------------------------------
    End Sub
End Class
