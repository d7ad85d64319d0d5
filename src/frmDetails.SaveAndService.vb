' Saves one staff record, keyed by the ID in txtId, across the personal, family, official and
' deductions tables, and keeps a per-ID list of numbered service rows that is edited one serial
' number at a time. Every database handler shares the form's con, cmd and dr: it opens con, sets
' cmd's text and positional parameters, reads or executes, closes dr and then closes con. A reader
' must be closed before the next command runs on the same connection, which is why each branch
' calls dr.Close first. Keyboard handlers filter characters and move focus along the fields on
' Enter. TextChanged handlers keep the licence total and btnAdd's enabled state in step with the
' fields.
Imports System.Math
Imports System.Data
Imports System.Data.OleDb
Partial Public Class frmDetails
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' OleDb binds parameters by position, not by name, so every "?" name is ignored and the values
    ''' must be given in the same order as the placeholders in cmd.CommandText. Clearing first stops
    ''' parameters left over from the previous command from shifting the positions. Every value is
    ''' passed as a string.
    ''' </summary>
    Private Sub SetParameters(ByVal ParamArray values() As String)
        cmd.Parameters.Clear()
        For Each value As String In values
            cmd.Parameters.AddWithValue("?", value)
        Next
    End Sub

    ''' <summary>
    ''' Val reads the leading number of each box and gives 0 for an empty one. For example, "100",
    ''' "" and "50" in the first three boxes with the rest empty give a total of 150.
    ''' </summary>
    Private Sub LicAmt9_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LicAmt9.TextChanged
        Me.LicTotal.Text = Val(Me.LicAmt1.Text) + Val(Me.LicAmt2.Text) + Val(Me.LicAmt3.Text) + Val(Me.LicAmt4.Text) + Val(Me.LicAmt5.Text) + Val(Me.LicAmt6.Text) + Val(Me.LicAmt7.Text) + Val(Me.LicAmt8.Text) + Val(Me.LicAmt9.Text) + Val(Me.LicAmt10.Text)
    End Sub

    Private Sub LicAmt10_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles LicAmt10.KeyPress
        ' Keeps only the digits '0' to '9' (codes 48 to 57) and Backspace (8). Enter (13) falls
        ' outside the range too, so it is swallowed here before it moves focus below.
        If (e.KeyChar < Chr(48) Or e.KeyChar > Chr(57)) And e.KeyChar <> Chr(8) Then
            e.Handled = True
        End If
        If e.KeyChar = Chr(13) Then
            Me.Service1.Focus()
        End If
    End Sub

    Private Sub LicAmt10_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LicAmt10.TextChanged
        Me.LicTotal.Text = Val(Me.LicAmt1.Text) + Val(Me.LicAmt2.Text) + Val(Me.LicAmt3.Text) + Val(Me.LicAmt4.Text) + Val(Me.LicAmt5.Text) + Val(Me.LicAmt6.Text) + Val(Me.LicAmt7.Text) + Val(Me.LicAmt8.Text) + Val(Me.LicAmt9.Text) + Val(Me.LicAmt10.Text)
    End Sub

    ''' <summary>
    ''' Allows digits, Backspace and '/' (47). Every other key, Enter included, is marked handled so
    ''' that it never reaches the box.
    ''' </summary>
    Private Sub Personal2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        If (e.KeyChar < Chr(48) Or e.KeyChar > Chr(57)) And e.KeyChar <> Chr(8) And e.KeyChar <> Chr(47) Then
            e.Handled = True
        End If
    End Sub

    Private Sub Service4_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Service4.KeyPress
        ' Uses the same digit, Backspace and '/' filter as Personal2. Enter is swallowed by that
        ' filter and then moves focus on to Service5.
        If (Not (e.KeyChar >= Chr(48) And e.KeyChar <= Chr(57))) And e.KeyChar <> Chr(8) And e.KeyChar <> Chr(47) Then
            e.Handled = True
        End If
        If e.KeyChar = Chr(13) Then
            Me.Service5.Focus()
        End If
    End Sub

    Private Sub Service4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Service4.TextChanged

    End Sub

    Private Sub Service5_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Service5.KeyPress
        If (Not (e.KeyChar >= Chr(48) And e.KeyChar <= Chr(57))) And e.KeyChar <> Chr(8) And e.KeyChar <> Chr(47) Then
            e.Handled = True
        End If
        ' Enter on the last service field moves focus to btnAdd, so the whole row can be entered
        ' from the keyboard.
        If e.KeyChar = Chr(13) Then
            Me.btnAdd.Focus()
        End If
    End Sub

    Private Sub Service5_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Service5.TextChanged

    End Sub

    ''' <summary>
    ''' Detaching the grid's DataSource empties the service list so that it no longer shows the
    ''' previous ID's rows.
    ''' </summary>
    Private Sub btnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClear.Click
        Me.txtId.Text = ""
        Me.txtId.Focus()
        Me.DgvService.DataSource = Nothing
    End Sub

    ''' <summary>
    ''' An existing personal row for the ID decides between updating all four tables and inserting
    ''' into all four. Name and designation are written only on insert, because the update
    ''' statements leave them unchanged.
    ''' </summary>
    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click

        con.Open()
        Try
        cmd.Connection = con
        cmd.CommandText = "select * from personal where id=?"
        SetParameters(Me.txtId.Text)
        ' Only whether a row comes back matters here; no column of the personal row is read.
        dr = cmd.ExecuteReader
        If dr.Read Then
            ' The reader has to be closed before ExecuteNonQuery can run on the same connection.
            dr.Close()
            cmd.Connection = con
            ' Sets the 26 personal fields in placeholder order, with the ID bound last to match
            ' the WHERE clause.
            cmd.CommandText = "update personal set personal1=?,personal2=?,personal3=?,personal4=?,personal5=?,personal6=?,personal7=?,personal8=?,personal9=?,personal10=?,personal11=?,personal12=?,personal13=?,personal14=?,personal15=?,personal16=?,personal17=?,personal18=?,personal19=?,personal20=?,personal21=?,personal22=?,personal23=?,personal24=?,personal25=?,personal26=? where id=?"
            SetParameters(Me.Personal1.Text, Me.Personal2.Text, Me.Personal3.Text, Me.Personal4.Text, Me.Personal5.Text, Me.Personal6.Text, Me.Personal7.Text, Me.Personal8.Text, Me.Personal9.Text, Me.Personal10.Text, Me.Personal11.Text, Me.Personal12.Text, Me.Personal13.Text, Me.Personal14.Text, Me.Personal15.Text, Me.Personal16.Text, Me.Personal17.Text, Me.Personal18.Text, Me.Personal19.Text, Me.Personal20.Text, Me.Personal21.Text, Me.Personal22.Text, Me.Personal23.Text, Me.Personal24.Text, Me.Personal25.Text, Me.Personal26.Text, Me.txtId.Text)
            cmd.ExecuteNonQuery()
            cmd.Connection = con
            cmd.CommandText = "update family set family1=?,family2=?,family3=?,family4=?,family5=?,childname1=?,childname2=?,childname3=?,childname4=?,childname5=?,childage1=?,childage2=?,childage3=?,childage4=?,childage5=?,childedn1=?,childedn2=?,childedn3=?,childedn4=?,childedn5=? where id=? "
            SetParameters(Me.Family1.Text, Me.Family2.Text, Me.Family3.Text, Me.Family4.Text, Me.Family5.Text, Me.ChildName1.Text, Me.ChildName2.Text, Me.ChildName3.Text, Me.ChildName4.Text, Me.ChildName5.Text, Me.ChildAge1.Text, Me.ChildAge2.Text, Me.ChildAge3.Text, Me.ChildAge4.Text, Me.ChildAge5.Text, Me.ChildEdn1.Text, Me.ChildEdn2.Text, Me.ChildEdn3.Text, Me.ChildEdn4.Text, Me.ChildEdn5.Text, Me.txtId.Text)
            cmd.ExecuteNonQuery()
            cmd.Connection = con
            cmd.CommandText = "update official set official1=?,official2=?,official3=?,official4=?,official5=?,official6=?,official7=?,official8=?,official9=?,official10=?,official11=?,official12=?,official13=? where id=? "
            SetParameters(Me.Official1.Text, Me.Official2.Text, Me.Official3.Text, Me.Official4.Text, Me.Official5.Text, Me.Official6.Text, Me.Official7.Text, Me.Official8.Text, Me.Official9.Text, Me.Official10.Text, Me.Official11.Text, Me.Official12.Text, Me.Official13.Text, Me.txtId.Text)
            cmd.ExecuteNonQuery()
            cmd.Connection = con
            ' Sets 45 deduction values plus the ID, so 46 parameters. GpfTotal, SliTotal and
            ' LicTotal are stored as the text currently shown in their boxes.
            cmd.CommandText = "update deductions set gpfno=?,fbsno=?,hbano=?,gpfamt=?,fbsamt=?,hbaamt=?,gpftotal=?,slino1=?,slino2=?,slino3=?,slino4=?,slino5=?,slino6=?,slino7=?,sliamt1=?,sliamt2=?,sliamt3=?,sliamt4=?,sliamt5=?,sliamt6=?,sliamt7=?,gisno=?,gisamt=?,slitotal=?,licno1=?,licno2=?,licno3=?,licno4=?,licno5=?,licno6=?,licno7=?,licno8=?,licno9=?,licno10=?,licamt1=?,licamt2=?,licamt3=?,licamt4=?,licamt5=?,licamt6=?,licamt7=?,licamt8=?,licamt9=?,licamt10=?,lictotal=? where id=? "
            SetParameters(Me.GpfNo.Text, Me.FbsNo.Text, Me.HbaNo.Text, Me.GpfAmt.Text, Me.FbsAmt.Text, Me.HbaAmt.Text, Me.GpfTotal.Text, Me.SliNO1.Text, Me.SliNO2.Text, Me.SliNO3.Text, Me.SliNO4.Text, Me.SliNO5.Text, Me.SliNO6.Text, Me.SliNO7.Text, Me.SliAmt1.Text, Me.SliAmt2.Text, Me.SliAmt3.Text, Me.SliAmt4.Text, Me.SliAmt5.Text, Me.SliAmt6.Text, Me.SliAmt7.Text, Me.GisNo.Text, Me.GisAmt.Text, Me.SliTotal.Text, Me.LicNo1.Text, Me.LicNo2.Text, Me.LicNo3.Text, Me.LicNo4.Text, Me.LicNo5.Text, Me.LicNo6.Text, Me.LicNo7.Text, Me.LicNo8.Text, Me.LicNo9.Text, Me.LicNo10.Text, Me.LicAmt1.Text, Me.LicAmt2.Text, Me.LicAmt3.Text, Me.LicAmt4.Text, Me.LicAmt5.Text, Me.LicAmt6.Text, Me.LicAmt7.Text, Me.LicAmt8.Text, Me.LicAmt9.Text, Me.LicAmt10.Text, Me.LicTotal.Text, Me.txtId.Text)
            cmd.ExecuteNonQuery()
            con.Close()
        Else
            dr.Close()
            ' The four inserts either all commit or all roll back, so a failure partway through
            ' leaves no half-created record behind.
            Dim tx As OleDbTransaction = con.BeginTransaction()
            cmd.Transaction = tx
            Try
            cmd.Connection = con
            ' Takes 29 values: the ID, name and designation, followed by the 26 personal fields.
            ' The order must match the table's column order because no column list is given.
            cmd.CommandText = "insert into Personal values(?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?)"
            SetParameters(Me.txtId.Text, Me.txtName.Text, Me.txtDesignation.Text, Me.Personal1.Text, Me.Personal2.Text, Me.Personal3.Text, Me.Personal4.Text, Me.Personal5.Text, Me.Personal6.Text, Me.Personal7.Text, Me.Personal8.Text, Me.Personal9.Text, Me.Personal10.Text, Me.Personal11.Text, Me.Personal12.Text, Me.Personal13.Text, Me.Personal14.Text, Me.Personal15.Text, Me.Personal16.Text, Me.Personal17.Text, Me.Personal18.Text, Me.Personal19.Text, Me.Personal20.Text, Me.Personal21.Text, Me.Personal22.Text, Me.Personal23.Text, Me.Personal24.Text, Me.Personal25.Text, Me.Personal26.Text)
            cmd.ExecuteNonQuery()
            cmd.Connection = con
            ' Takes 23 values: the ID, name and designation plus 20 family fields.
            cmd.CommandText = "insert into Family values(?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?)"
            SetParameters(Me.txtId.Text, Me.txtName.Text, Me.txtDesignation.Text, Me.Family1.Text, Me.Family2.Text, Me.Family3.Text, Me.Family4.Text, Me.Family5.Text, Me.ChildName1.Text, Me.ChildName2.Text, Me.ChildName3.Text, Me.ChildName4.Text, Me.ChildName5.Text, Me.ChildAge1.Text, Me.ChildAge2.Text, Me.ChildAge3.Text, Me.ChildAge4.Text, Me.ChildAge5.Text, Me.ChildEdn1.Text, Me.ChildEdn2.Text, Me.ChildEdn3.Text, Me.ChildEdn4.Text, Me.ChildEdn5.Text)
            cmd.ExecuteNonQuery()
            cmd.Connection = con
            ' Takes 16 values: the ID, name and designation plus 13 official fields.
            cmd.CommandText = "insert into Official values(?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?)"
            SetParameters(Me.txtId.Text, Me.txtName.Text, Me.txtDesignation.Text, Me.Official1.Text, Me.Official2.Text, Me.Official3.Text, Me.Official4.Text, Me.Official5.Text, Me.Official6.Text, Me.Official7.Text, Me.Official8.Text, Me.Official9.Text, Me.Official10.Text, Me.Official11.Text, Me.Official12.Text, Me.Official13.Text)
            cmd.ExecuteNonQuery()
            cmd.Connection = con
            ' Takes 48 values: the ID, name and designation plus the 45 deduction values in the
            ' same order as the update above.
            cmd.CommandText = "insert into Deductions values(?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?)"
            SetParameters(Me.txtId.Text, Me.txtName.Text, Me.txtDesignation.Text, Me.GpfNo.Text, Me.FbsNo.Text, Me.HbaNo.Text, Me.GpfAmt.Text, Me.FbsAmt.Text, Me.HbaAmt.Text, Me.GpfTotal.Text, Me.SliNO1.Text, Me.SliNO2.Text, Me.SliNO3.Text, Me.SliNO4.Text, Me.SliNO5.Text, Me.SliNO6.Text, Me.SliNO7.Text, Me.SliAmt1.Text, Me.SliAmt2.Text, Me.SliAmt3.Text, Me.SliAmt4.Text, Me.SliAmt5.Text, Me.SliAmt6.Text, Me.SliAmt7.Text, Me.GisNo.Text, Me.GisAmt.Text, Me.SliTotal.Text, Me.LicNo1.Text, Me.LicNo2.Text, Me.LicNo3.Text, Me.LicNo4.Text, Me.LicNo5.Text, Me.LicNo6.Text, Me.LicNo7.Text, Me.LicNo8.Text, Me.LicNo9.Text, Me.LicNo10.Text, Me.LicAmt1.Text, Me.LicAmt2.Text, Me.LicAmt3.Text, Me.LicAmt4.Text, Me.LicAmt5.Text, Me.LicAmt6.Text, Me.LicAmt7.Text, Me.LicAmt8.Text, Me.LicAmt9.Text, Me.LicAmt10.Text, Me.LicTotal.Text)
            cmd.ExecuteNonQuery()
            tx.Commit()
            Catch
                tx.Rollback()
                ' After the rollback the exception is rethrown, so the outer Finally still runs
                ' and the success message is skipped.
                Throw
            Finally
                ' Clearing the transaction stops later commands on the shared cmd from carrying a
                ' transaction that has already finished.
                cmd.Transaction = Nothing
            End Try
            con.Close()
        End If
        Finally
            ' Runs whether or not a statement failed. Calling Close again on an already closed
            ' reader or connection does nothing.
            If dr IsNot Nothing Then dr.Close()
            con.Close()
            cmd.Parameters.Clear()
        End Try
        MsgBox("The Staff Details Saved Successfully", MsgBoxStyle.Information, "Staff Details Saved")
    End Sub

    ''' <summary>
    ''' Inserts or updates the service row for the current ID and serial number, then works out the
    ''' next free serial, blanks the service fields for it and reloads the grid.
    ''' </summary>
    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click

        If Me.txtSlno.Text <> "" Then
            con.Open()
            Try
            cmd.Connection = con
            ' The ID and SlNo together pick one service row. If that row exists it is updated, and
            ' if not a new row is inserted.
            cmd.CommandText = "select * from service where id=? and SlNo=?"
            SetParameters(Me.txtId.Text, Me.txtSlno.Text)
            dr = cmd.ExecuteReader
            If dr.Read Then
                dr.Close()
                cmd.Connection = con
                cmd.CommandText = "update service set service1=?,service2=?,service3=?,service4=?,service5=? where id=? and  SlNo=?"
                SetParameters(Me.Service1.Text, Me.Service2.Text, Me.Service3.Text, Me.Service4.Text, Me.Service5.Text, Me.txtId.Text, Me.txtSlno.Text)
                cmd.ExecuteNonQuery()
            Else
                dr.Close()
                cmd.Connection = con
                ' Takes 9 values: the ID, name, designation, serial number and the five service
                ' fields, in the table's column order.
                cmd.CommandText = "insert into service values(?,?,?,?,?,?,?,?,?)"
                SetParameters(Me.txtId.Text, Me.txtName.Text, Me.txtDesignation.Text, Me.txtSlno.Text, Me.Service1.Text, Me.Service2.Text, Me.Service3.Text, Me.Service4.Text, Me.Service5.Text)
                cmd.ExecuteNonQuery()
            End If
            Finally
                If dr IsNot Nothing Then dr.Close()
                con.Close()
            End Try
        End If
        MsgBox("The Service Details Added Successfully", MsgBoxStyle.Information, "Service Details Saved")
        con.Close()

        Dim sno As Integer
        con.Open()
        cmd.Connection = con
        cmd.Parameters.Clear()
        ' This query only checks whether the service table has any rows at all. If it is empty the
        ' next serial starts at 1.
        cmd.CommandText = "select * from service"
        dr = cmd.ExecuteReader
        If dr.Read Then
            dr.Close()
            ' MAX gives NULL when this ID has no service rows yet, and that case falls to sno = 1.
            ' For example, existing serials 1, 2 and 3 make the next serial 4.
            cmd.CommandText = "select max(slno) from service where id=?"
            SetParameters(Me.txtId.Text)
            dr = cmd.ExecuteReader
            If dr.Read AndAlso Not IsDBNull(dr(0)) Then
                sno = dr(0) + 1
                dr.Close()
                con.Close()
            Else
                sno = 1
                dr.Close()
                con.Close()
            End If
        Else
            sno = 1
            dr.Close()
            con.Close()
        End If
        cmd.Parameters.Clear()
        ' Setting the serial fires txtSlno_TextChanged. Blanking the fields after it fires their
        ' TextChanged handlers, which disable btnAdd until the fields are filled again.
        Me.txtSlno.Text = sno
        Me.Service1.Text = ""
        Me.Service2.Text = ""
        Me.Service3.Text = ""
        Me.Service4.Text = ""
        Me.Service5.Text = ""
        Me.Service1.Focus()

        con.Open()
        cmd.Connection = con
        ' The data adapter runs its own select command, so its ID parameter is added there and not
        ' through SetParameters. Fill leaves the connection open because it was opened here, hence
        ' the explicit Close that follows.
        Dim da As New OleDbDataAdapter("select slno,service1,service2,service3,service4,service5 from service where id=?", con)
        da.SelectCommand.Parameters.AddWithValue("?", Me.txtId.Text)
        Dim ds As New DataSet
        da.Fill(ds)
        Me.DgvService.DataSource = ds.Tables(0)
        con.Close()
    End Sub

    Private Sub txtSlno_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtSlno.KeyPress
        ' Accepts only digits and Backspace. Enter is swallowed and moves focus to Service1.
        If (e.KeyChar < Chr(48) Or e.KeyChar > Chr(57)) And e.KeyChar <> Chr(8) Then
            e.Handled = True
        End If
        If e.KeyChar = Chr(13) Then
            Me.Service1.Focus()
        End If
    End Sub

    ''' <summary>
    ''' On leaving the serial box, an empty value is replaced by the next free serial with blank
    ''' fields. A typed value is capped at the next free serial, and the stored row for that serial
    ''' is loaded if it exists.
    ''' </summary>
    Private Sub txtSlno_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSlno.Leave
        If Me.txtSlno.Text = "" Then
            Me.Service1.Text = ""
            Me.Service2.Text = ""
            Me.Service3.Text = ""
            Me.Service4.Text = ""
            Me.Service5.Text = ""
            Dim sno As Integer
            con.Open()
            cmd.Connection = con
            cmd.Parameters.Clear()
            cmd.CommandText = "select * from service"
            dr = cmd.ExecuteReader
            If dr.Read Then
                dr.Close()
                cmd.CommandText = "select max(slno) from service where id=?"
                SetParameters(Me.txtId.Text)
                dr = cmd.ExecuteReader
                If dr.Read AndAlso Not IsDBNull(dr(0)) Then
                    sno = dr(0) + 1
                    dr.Close()
                    con.Close()
                Else
                    sno = 1
                    dr.Close()
                    con.Close()
                End If
            Else
                sno = 1
                dr.Close()
                con.Close()
            End If
            Me.txtSlno.Text = sno
        Else
            Dim sno As Integer
            con.Open()
            cmd.Connection = con
            cmd.Parameters.Clear()
            cmd.CommandText = "select * from service"
            dr = cmd.ExecuteReader
            If dr.Read Then
                dr.Close()
                cmd.CommandText = "select max(slno) from service where id=?"
                SetParameters(Me.txtId.Text)
                dr = cmd.ExecuteReader
                If dr.Read AndAlso Not IsDBNull(dr(0)) Then
                    sno = dr(0) + 1
                    dr.Close()
                    con.Close()
                Else
                    sno = 1
                    dr.Close()
                    con.Close()
                End If
            Else
                sno = 1
                dr.Close()
                con.Close()
            End If
            ' The text is compared as a number. For example, with serials 1 to 3 stored, sno is 4
            ' and a typed 9 is lowered to 4, while a typed 2 stays as it is.
            If Me.txtSlno.Text > sno Then
                Me.txtSlno.Text = sno
            End If
            con.Open()
            cmd.Connection = con
            cmd.CommandText = "select * from service where id=? and SlNo=?"
            SetParameters(Me.txtId.Text, Me.txtSlno.Text)
            dr = cmd.ExecuteReader
            ' When the serial matches a stored row, its five service values fill the fields for
            ' editing. When it does not, as for the next free serial, the fields are left blank.
            If dr.Read Then
                Me.Service1.Text = dr.Item("service1")
                Me.Service2.Text = dr.Item("service2")
                Me.Service3.Text = dr.Item("service3")
                Me.Service4.Text = dr.Item("service4")
                Me.Service5.Text = dr.Item("service5")
                dr.Close()
                con.Close()
            Else
                Me.Service1.Text = ""
                Me.Service2.Text = ""
                Me.Service3.Text = ""
                Me.Service4.Text = ""
                Me.Service5.Text = ""
                dr.Close()
                con.Close()

            End If
        End If
        cmd.Parameters.Clear()
    End Sub

    ''' <summary>
    ''' btnAdd is enabled only when the serial and Service1 to Service3 are all filled; Service4 and
    ''' Service5 may stay empty. Service1 to Service3 repeat this check in their own TextChanged
    ''' handlers so that any edit re-evaluates it.
    ''' </summary>
    Private Sub txtSlno_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSlno.TextChanged
        If Me.txtSlno.Text = "" Or Me.Service1.Text = "" Or Me.Service2.Text = "" Or Me.Service3.Text = "" Then
            Me.btnAdd.Enabled = False
        Else
            Me.btnAdd.Enabled = True
        End If
        ' Emptying the serial also blanks every service field, so no old values stay attached to a
        ' missing serial.
        If Me.txtSlno.Text = "" Then
            Me.Service1.Text = ""
            Me.Service2.Text = ""
            Me.Service3.Text = ""
            Me.Service4.Text = ""
            Me.Service5.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Service1 to Service3 take any character. Enter only moves focus on to the next field.
    ''' </summary>
    Private Sub Service1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Service1.KeyPress
        If e.KeyChar = Chr(13) Then
            Me.Service2.Focus()
        End If
    End Sub

    Private Sub Service1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Service1.TextChanged
        If Me.txtSlno.Text = "" Or Me.Service1.Text = "" Or Me.Service2.Text = "" Or Me.Service3.Text = "" Then
            Me.btnAdd.Enabled = False
        Else
            Me.btnAdd.Enabled = True
        End If

    End Sub

    Private Sub Service2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Service2.KeyPress
        If e.KeyChar = Chr(13) Then
            Me.Service3.Focus()

        End If
    End Sub

    Private Sub Service2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Service2.TextChanged
        If Me.txtSlno.Text = "" Or Me.Service1.Text = "" Or Me.Service2.Text = "" Or Me.Service3.Text = "" Then
            Me.btnAdd.Enabled = False
        Else
            Me.btnAdd.Enabled = True
        End If
    End Sub

    Private Sub Service3_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Service3.KeyPress
        If e.KeyChar = Chr(13) Then
            Me.Service4.Focus()
        End If
    End Sub

    Private Sub Service3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Service3.TextChanged
        If Me.txtSlno.Text = "" Or Me.Service1.Text = "" Or Me.Service2.Text = "" Or Me.Service3.Text = "" Then
            Me.btnAdd.Enabled = False
        Else
            Me.btnAdd.Enabled = True
        End If
    End Sub
End Class
