' Edits rows of the DaRates table in a local Access database through Jet OLE DB, where each row is
' keyed by an integer serial number. All handlers share one connection, one command and one
' reader, and each database step closes the connection before it returns, because the next step
' calls Open on the same object. Activating the form and saving both work out the next serial as
' max(slno) + 1, or 1 when the table is empty, then clear the inputs and reload the grid. Leaving
' the serial box either loads that row into the inputs or resets the form to the next free serial.
' The save button stays enabled only while all eight inputs hold text.
Imports System.Data.OleDb
Public Class frmDaRates
    ''' <summary>
    ''' One connection shared by every handler. Open throws if it is already open, so each path
    ''' closes it before it returns.
    ''' </summary>
    Dim con As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Zendatix\Staff Details\StaffDetails.mdb")
    ''' <summary>
    ''' One command reused by every query. Its CommandText and positional parameters are overwritten
    ''' or cleared before each use.
    ''' </summary>
    Dim cmd As New OleDbCommand
    Dim dr As OleDbDataReader

    ''' <summary>
    ''' Runs each time the form gains focus, not only when it is first shown, so any unsaved typing
    ''' is cleared when the user switches back to it.
    ''' </summary>
    Private Sub frmDaRates_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        con.Open()
        cmd.Connection = con
        cmd.CommandText = "select * from DaRates"
        dr = cmd.ExecuteReader
        Dim Slnumber As Integer
        ' Checks for at least one row before asking for the maximum. For example, if the highest
        ' slno is 7, the next serial is 8; an empty table gives 1.
        If dr.Read = True Then
            dr.Close()
            cmd.Connection = con
            cmd.CommandText = "select max(slno) from DaRates "
            dr = cmd.ExecuteReader
            If dr.Read = True Then
                ' The column value is converted implicitly to Integer before adding 1.
                Slnumber = dr.Item(0) + 1
                dr.Close()
                con.Close()
            Else
                Slnumber = 1
                dr.Close()
                con.Close()
            End If
        Else
            Slnumber = 1
            dr.Close()
            con.Close()
        End If
        ' These are repeat closes on objects the branches above already closed. Calling Close
        ' again on a closed reader or connection has no effect.
        dr.Close()
        con.Close()

        ' Assigning text to these boxes also raises their TextChanged handlers, which turn the
        ' save button off again while any box is empty.
        txtSlno.Text = Slnumber

        txtOldDa.Text = ""
        txtNewDa.Text = ""
        txtGpfFrom.Text = ""
        txtGpfTo.Text = ""
        txtInCash.Text = ""
        txtWithdraw.Text = ""
        txtOrder.Text = ""
        txtOldDa.Focus()

        con.Open()
        cmd.Connection = con
        ' Builds a fresh DataSet and binds the grid to it. This replaces the binding made at load
        ' time, so the grid shows the current table after every reset.
        Dim da As New OleDbDataAdapter("select slno,daold,danew,gpffrom,gpfto,incash,withdraw,orderno from darates ", con)
        Dim ds As New DataSet
        da.Fill(ds)
        DataGridView1.DataSource = ds.Tables(0)
        con.Close()
    End Sub

    Private Sub frmDaRates_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Fills the designer-generated typed dataset. Activated, which follows Load, then rebinds
        ' the grid to its own query.
        Me.DaRatesTableAdapter.Fill(Me.StaffDetailsDataSet14.DaRates)

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub


    Private Sub txtSlno_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtSlno.KeyPress
        ' Only digits and backspace pass through. Enter is also marked handled, so it inserts
        ' nothing but still reaches the focus move below.
        If (e.KeyChar < "0"c Or e.KeyChar > "9"c) And e.KeyChar <> Chr(8) Then e.Handled = True

        If e.KeyChar = Chr(13) Then

            txtOldDa.Focus()

        End If
    End Sub

    ''' <summary>
    ''' Handles three cases for the serial box: empty, below 1, or a positive number. The positive
    ''' number is either loaded from the table or replaced by the next free serial.
    ''' </summary>
    Private Sub txtSlno_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSlno.Leave
        Dim Slnumber As Integer
        If txtSlno.Text = "" Then
            con.Open()
            cmd.Connection = con
            cmd.CommandText = "select * from DaRates"
            dr = cmd.ExecuteReader
            If dr.Read = True Then
                dr.Close()
                cmd.Connection = con
                cmd.CommandText = "select max(slno) from DaRates "
                dr = cmd.ExecuteReader
                If dr.Read = True Then
                    Slnumber = dr.Item(0) + 1
                    dr.Close()
                    con.Close()
                Else
                    Slnumber = 1
                    dr.Close()
                    con.Close()
                End If
            Else
                Slnumber = 1
                dr.Close()
                con.Close()
            End If
            dr.Close()
            con.Close()
            txtSlno.Text = Slnumber
        Else
            ' Val reads the leading number. For example, "0" gives 0, which is treated like an
            ' empty box: the next serial is proposed and the inputs are cleared.
            If Val(txtSlno.Text) < 1 Then
                con.Open()
                cmd.Connection = con
                cmd.CommandText = "select * from DaRates"
                dr = cmd.ExecuteReader
                If dr.Read = True Then
                    dr.Close()
                    cmd.Connection = con
                    cmd.CommandText = "select max(slno) from DaRates "
                    dr = cmd.ExecuteReader
                    If dr.Read = True Then
                        Slnumber = dr.Item(0) + 1
                        dr.Close()
                        con.Close()
                    Else
                        Slnumber = 1
                        dr.Close()
                        con.Close()
                    End If
                Else
                    Slnumber = 1
                    dr.Close()
                    con.Close()
                End If
                dr.Close()
                con.Close()

                txtSlno.Text = Slnumber
                txtOldDa.Text = ""
                txtNewDa.Text = ""
                txtGpfFrom.Text = ""
                txtGpfTo.Text = ""
                txtInCash.Text = ""
                txtWithdraw.Text = ""
                txtOrder.Text = ""
            Else

                con.Open()
                cmd.Connection = con
                cmd.CommandText = "select * from DaRates where slno=? "
                ' OleDb binds "?" markers by position, not by name. The shared command is cleared
                ' first so that parameters left over from an earlier query cannot shift the order.
                cmd.Parameters.Clear()
                cmd.Parameters.AddWithValue("?", CInt(txtSlno.Text))
                dr = cmd.ExecuteReader
                cmd.Parameters.Clear()
                If dr.Read = True Then
                    ' Copies each stored column into its box through implicit conversion to
                    ' string.
                    txtOldDa.Text = dr.Item("DaOld")
                    txtNewDa.Text = dr.Item("DaNew")
                    txtGpfFrom.Text = dr.Item("GpfFrom")
                    txtGpfTo.Text = dr.Item("GpfTo")
                    txtInCash.Text = dr.Item("InCash")
                    txtWithdraw.Text = dr.Item("Withdraw")
                    txtOrder.Text = dr.Item("OrderNo")
                    dr.Close()
                    con.Close()
                Else
                    ' No row has that serial. The connection is still open here, so the
                    ' next-serial lookup reuses it without reopening.
                    dr.Close()
                    cmd.Connection = con
                    cmd.CommandText = "select * from DaRates"
                    dr = cmd.ExecuteReader
                    If dr.Read = True Then
                        dr.Close()
                        cmd.Connection = con
                        cmd.CommandText = "select max(slno) from DaRates "
                        dr = cmd.ExecuteReader
                        If dr.Read = True Then
                            Slnumber = dr.Item(0) + 1
                            dr.Close()
                            con.Close()
                        Else
                            Slnumber = 1
                            dr.Close()
                            con.Close()
                        End If
                    Else
                        Slnumber = 1
                        dr.Close()
                        con.Close()
                    End If
                    dr.Close()
                    con.Close()
                    ' The typed number is not kept. For example, typing 50 when the highest slno
                    ' is 7 changes the box to 8.
                    txtSlno.Text = Slnumber
                    txtOldDa.Text = ""
                    txtNewDa.Text = ""
                    txtGpfFrom.Text = ""
                    txtGpfTo.Text = ""
                    txtInCash.Text = ""
                    txtWithdraw.Text = ""
                    txtOrder.Text = ""
                End If

            End If

        End If
    End Sub

    Private Sub txtSlno_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSlno.TextChanged
        ' The same eight-field check is repeated in every TextChanged handler below, so the button
        ' state is correct whichever box changed last.
        If txtSlno.Text = "" Or txtOldDa.Text = "" Or txtNewDa.Text = "" Or txtGpfFrom.Text = "" Or txtGpfTo.Text = "" Or txtInCash.Text = "" Or txtWithdraw.Text = "" Or txtOrder.Text = "" Then
            btnSave.Enabled = False
        Else
            btnSave.Enabled = True
        End If
    End Sub

    Private Sub txtOldDa_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtOldDa.KeyPress

        If (e.KeyChar < "0"c Or e.KeyChar > "9"c) And e.KeyChar <> Chr(8) Then e.Handled = True

        If e.KeyChar = Chr(13) Then

            txtNewDa.Focus()

        End If
    End Sub

    Private Sub txtOldDa_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtOldDa.TextChanged
        If txtSlno.Text = "" Or txtOldDa.Text = "" Or txtNewDa.Text = "" Or txtGpfFrom.Text = "" Or txtGpfTo.Text = "" Or txtInCash.Text = "" Or txtWithdraw.Text = "" Or txtOrder.Text = "" Then
            btnSave.Enabled = False
        Else
            btnSave.Enabled = True
        End If
    End Sub

    Private Sub txtNewDa_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtNewDa.KeyPress

        If (e.KeyChar < "0"c Or e.KeyChar > "9"c) And e.KeyChar <> Chr(8) Then e.Handled = True

        If e.KeyChar = Chr(13) Then

            txtGpfFrom.Focus()

        End If
    End Sub

    Private Sub txtNewDa_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtNewDa.TextChanged
        If txtSlno.Text = "" Or txtOldDa.Text = "" Or txtNewDa.Text = "" Or txtGpfFrom.Text = "" Or txtGpfTo.Text = "" Or txtInCash.Text = "" Or txtWithdraw.Text = "" Or txtOrder.Text = "" Then
            btnSave.Enabled = False
        Else
            btnSave.Enabled = True
        End If
    End Sub

    Private Sub txtGpfFrom_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtGpfFrom.KeyPress

        ' This field also accepts "/" in addition to digits and backspace. The same filter is used
        ' for the next three fields.
        If (e.KeyChar < "0"c Or e.KeyChar > "9"c) And e.KeyChar <> Chr(8) And e.KeyChar <> "/"c Then e.Handled = True

        If e.KeyChar = Chr(13) Then

            txtGpfTo.Focus()

        End If

    End Sub

    Private Sub txtGpfFrom_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtGpfFrom.TextChanged
        If txtSlno.Text = "" Or txtOldDa.Text = "" Or txtNewDa.Text = "" Or txtGpfFrom.Text = "" Or txtGpfTo.Text = "" Or txtInCash.Text = "" Or txtWithdraw.Text = "" Or txtOrder.Text = "" Then
            btnSave.Enabled = False
        Else
            btnSave.Enabled = True
        End If
    End Sub

    Private Sub txtGpfTo_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtGpfTo.KeyPress

        If (e.KeyChar < "0"c Or e.KeyChar > "9"c) And e.KeyChar <> Chr(8) And e.KeyChar <> "/"c Then e.Handled = True

        If e.KeyChar = Chr(13) Then

            txtInCash.Focus()

        End If

    End Sub

    Private Sub txtGpfTo_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtGpfTo.TextChanged
        If txtSlno.Text = "" Or txtOldDa.Text = "" Or txtNewDa.Text = "" Or txtGpfFrom.Text = "" Or txtGpfTo.Text = "" Or txtInCash.Text = "" Or txtWithdraw.Text = "" Or txtOrder.Text = "" Then
            btnSave.Enabled = False
        Else
            btnSave.Enabled = True
        End If
    End Sub

    Private Sub txtInCash_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtInCash.KeyPress

        If (e.KeyChar < "0"c Or e.KeyChar > "9"c) And e.KeyChar <> Chr(8) And e.KeyChar <> "/"c Then e.Handled = True

        If e.KeyChar = Chr(13) Then

            txtWithdraw.Focus()

        End If

    End Sub

    Private Sub txtInCash_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtInCash.TextChanged
        If txtSlno.Text = "" Or txtOldDa.Text = "" Or txtNewDa.Text = "" Or txtGpfFrom.Text = "" Or txtGpfTo.Text = "" Or txtInCash.Text = "" Or txtWithdraw.Text = "" Or txtOrder.Text = "" Then
            btnSave.Enabled = False
        Else
            btnSave.Enabled = True
        End If
    End Sub

    Private Sub txtWithdraw_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtWithdraw.KeyPress

        If (e.KeyChar < "0"c Or e.KeyChar > "9"c) And e.KeyChar <> Chr(8) And e.KeyChar <> "/"c Then e.Handled = True

        If e.KeyChar = Chr(13) Then

            txtOrder.Focus()

        End If

    End Sub

    Private Sub txtWithdraw_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtWithdraw.TextChanged
        If txtSlno.Text = "" Or txtOldDa.Text = "" Or txtNewDa.Text = "" Or txtGpfFrom.Text = "" Or txtGpfTo.Text = "" Or txtInCash.Text = "" Or txtWithdraw.Text = "" Or txtOrder.Text = "" Then
            btnSave.Enabled = False
        Else
            btnSave.Enabled = True
        End If
    End Sub

    Private Sub txtOrder_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtOrder.KeyPress


        ' The order field has no character filter. Enter only moves focus to the save button.
        If e.KeyChar = Chr(13) Then

            btnSave.Focus()

        End If
    End Sub

    Private Sub txtOrder_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtOrder.TextChanged
        If txtSlno.Text = "" Or txtOldDa.Text = "" Or txtNewDa.Text = "" Or txtGpfFrom.Text = "" Or txtGpfTo.Text = "" Or txtInCash.Text = "" Or txtWithdraw.Text = "" Or txtOrder.Text = "" Then
            btnSave.Enabled = False
        Else
            btnSave.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Updates the row when its serial already exists and inserts a new row otherwise. It then
    ''' resets the form in the same way activation does.
    ''' </summary>
    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Try
        con.Open()
        cmd.Connection = con
        cmd.CommandText = "select * from DaRates where slno=? "
        cmd.Parameters.Clear()
        cmd.Parameters.AddWithValue("?", CInt(txtSlno.Text))
        dr = cmd.ExecuteReader
        cmd.Parameters.Clear()

        If dr.Read = True Then
            dr.Close()
            cmd.Connection = con
            ' The "?" markers are filled in the order the parameters are added: seven field values
            ' first, then slno for the WHERE clause last.
            cmd.CommandText = "update DaRates set daold=?,danew=?,gpffrom=?,gpfto=?,incash=?,withdraw=?,orderno=? where slno=?  "
            cmd.Parameters.AddWithValue("?", txtOldDa.Text)
            cmd.Parameters.AddWithValue("?", txtNewDa.Text)
            cmd.Parameters.AddWithValue("?", txtGpfFrom.Text)
            cmd.Parameters.AddWithValue("?", txtGpfTo.Text)
            cmd.Parameters.AddWithValue("?", txtInCash.Text)
            cmd.Parameters.AddWithValue("?", txtWithdraw.Text)
            cmd.Parameters.AddWithValue("?", txtOrder.Text)
            cmd.Parameters.AddWithValue("?", CInt(txtSlno.Text))
            cmd.ExecuteNonQuery()
            cmd.Parameters.Clear()
            con.Close()

        Else
            dr.Close()
            cmd.Connection = con
            ' No column list is given, so the eight values must match the table's column count and
            ' order, with slno first.
            cmd.CommandText = "insert into darates values(?,?,?,?,?,?,?,?) "
            cmd.Parameters.AddWithValue("?", CInt(txtSlno.Text))
            cmd.Parameters.AddWithValue("?", txtOldDa.Text)
            cmd.Parameters.AddWithValue("?", txtNewDa.Text)
            cmd.Parameters.AddWithValue("?", txtGpfFrom.Text)
            cmd.Parameters.AddWithValue("?", txtGpfTo.Text)
            cmd.Parameters.AddWithValue("?", txtInCash.Text)
            cmd.Parameters.AddWithValue("?", txtWithdraw.Text)
            cmd.Parameters.AddWithValue("?", txtOrder.Text)
            cmd.ExecuteNonQuery()
            cmd.Parameters.Clear()
            con.Close()

        End If
        Finally
            ' Runs even if a query throws. In that case the exception still propagates, so the
            ' message box and the reset below are skipped.
            cmd.Parameters.Clear()
            con.Close()
        End Try
        ' The same message is shown whether the row was updated or inserted.
        MsgBox("The New DA Rate Added Successfully", MsgBoxStyle.Information, "DA Rate Added")
        ' Closing first makes sure the connection is closed, so the Open on the next line cannot
        ' fail for being already open.
        con.Close()
        con.Open()
        cmd.Connection = con
        cmd.CommandText = "select * from DaRates"
        dr = cmd.ExecuteReader
        Dim Slnumber As Integer
        If dr.Read = True Then
            dr.Close()
            cmd.Connection = con
            cmd.CommandText = "select max(slno) from DaRates "
            dr = cmd.ExecuteReader
            If dr.Read = True Then
                ' Recomputes the next serial after the save. For example, inserting serial 8 makes
                ' the next proposal 9.
                Slnumber = dr.Item(0) + 1
                dr.Close()
                con.Close()
            Else
                Slnumber = 1
                dr.Close()
                con.Close()
            End If
        Else
            Slnumber = 1
            dr.Close()
            con.Close()
        End If
        dr.Close()
        con.Close()

        txtSlno.Text = Slnumber
        txtOldDa.Text = ""
        txtNewDa.Text = ""
        txtGpfFrom.Text = ""
        txtGpfTo.Text = ""
        txtInCash.Text = ""
        txtWithdraw.Text = ""
        txtOrder.Text = ""
        ' Focus goes to the first rate field, since the serial box has already been filled.
        txtOldDa.Focus()
        con.Open()
        cmd.Connection = con
        Dim da As New OleDbDataAdapter("select slno,daold,danew,gpffrom,gpfto,incash,withdraw,orderno from darates ", con)
        Dim ds As New DataSet
        da.Fill(ds)
        DataGridView1.DataSource = ds.Tables(0)
        con.Close()
    End Sub
End Class
