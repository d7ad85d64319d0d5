' Drives the staff details form: on load it fills the service table adapter, sets default choices,
' disables the detail tabs and shows an office name read from officename row 1, while a timer
' scrolls a banner label. Typing a numeric id and leaving the box runs lookups keyed on that id
' through the shared con, cmd and dr fields, with one open-read-close cycle per table. Each
' personal, family, official and deduction column is copied into the same-named control, or those
' controls are blanked when no row exists. The service step works out the next serial number and
' binds the employee's existing service rows to a grid. Each lookup handler's Finally closes the
' reader and connection so the next call can open them again.
Imports System
Imports System.Data
Imports System.Data.SqlClient
Imports System.Object
Imports System.Drawing.Imaging
Imports System.Data.OleDb


Partial Public Class frmDetails
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Moves the banner one pixel left per tick and wraps it to 1100 once it reaches -600, so a
    ''' full pass takes 1700 ticks; the exact-equality test only holds while the step stays 1 and
    ''' the start is a value that step can reach.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Label2.Left -= 1
        If Label2.Left = -600 Then
            Label2.Left = 1100
        End If
    End Sub

    Private Sub btnBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBack.Click
        Me.Close()

    End Sub

    ''' <summary>
    ''' Puts focus back in the id box every time the form becomes active, so the user can type the
    ''' next id straight away.
    ''' </summary>
    Private Sub frmDetails_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        Me.txtId.Focus()

    End Sub
    Private Sub frmDetails_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Fills the typed Service table of the dataset first; the grid filled later in txtId_Leave
        ' is bound to its own new DataSet, not to this one.
        Me.ServiceTableAdapter.Fill(Me.StaffDetailsDataSet3.Service)
        txtId.Focus()
        Label2.Left = 1100
        ' The detail tabs start disabled and the id box starts empty, so leaving the box does no
        ' lookup until an id has been typed.
        tabDetails.Enabled = False
        txtId.Text = ""

        ' These defaults match what txtId_Leave restores when no Personal row exists, so a fresh
        ' form and an unknown id look the same.
        Personal1.Text = "MALE"
        Personal12.Text = "MARRIED"

        ' There is no Catch, so a failed open or query propagates to the caller after Finally has
        ' closed the reader and connection.
        Try
        con.Open()
        cmd.Connection = con
        ' Only the row with slno 1 supplies the office name, and a fixed text is shown when that
        ' row is missing; a DBNull name would fail the implicit conversion to String and raise an
        ' exception.
        cmd.CommandText = "select * from officename where slno= 1"
        dr = cmd.ExecuteReader()
        If dr.Read() = True Then
            lblOfficeName.Text = dr("name")
            dr.Close()
            con.Close()
            lblOfficeName.Focus()
        Else
            lblOfficeName.Text = "www.staffrecords.example"
            dr.Close()
            con.Close()
            lblOfficeName.Focus()

        End If
        Finally
            ' Closing again is harmless for a reader or connection that is already closed, and it
            ' covers an exception thrown between the open and the closes above.
            If dr IsNot Nothing Then dr.Close()
            con.Close()
        End Try
    End Sub

    Private Sub txtId_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtId.KeyPress
        ' Codes 48 to 57 are the digits 0 to 9 and 8 is backspace; any other key, such as 'A', is
        ' marked handled so it never reaches the box.
        If (e.KeyChar < ChrW(48) Or e.KeyChar > ChrW(57)) And e.KeyChar <> ChrW(8) Then
            e.Handled = True
        End If
        ' Enter is suppressed by the first test too, yet it still moves focus to Personal1, which
        ' raises txtId.Leave and starts the lookup.
        If e.KeyChar = ChrW(Keys.Enter) Then
            Me.Personal1.Focus()

        End If
    End Sub

    ''' <summary>
    ''' Looks the typed id up in the Personal, family, official, deductions and service tables in a
    ''' fixed sequence, reusing the shared command, its one positional parameter and the shared
    ''' connection, which is opened and closed once per table. An empty id skips everything, so the
    ''' controls keep whatever they last showed.
    ''' </summary>
    Private Sub txtId_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtId.Leave
        Dim slno As Integer
        If txtId.Text <> "" Then
            Try

            ' Clearing first matters because OleDb binds ? placeholders by position, so a leftover
            ' parameter would be bound in place of this id. The one parameter added here serves
            ' every query up to the service lookups, since only CommandText changes between them.
            cmd.Parameters.Clear()
            cmd.Parameters.AddWithValue("?", Me.txtId.Text)

            '///////////////////TO SELECT FROM PERSONAL TABLE///////////////////////////////
            con.Open()
            cmd.Connection = con
            cmd.CommandText = "select * from Personal where id=?"
            ' Each column is copied into the same-named control by implicit conversion, so every
            ' listed column must exist and be non-null for the row to load.
            dr = cmd.ExecuteReader()
            If dr.Read() = True Then
                Me.Personal1.Text = dr("Personal1")
                Me.Personal2.Text = dr("Personal2")
                Me.Personal3.Text = dr("Personal3")
                Me.Personal4.Text = dr("Personal4")
                Me.Personal5.Text = dr("Personal5")
                Me.Personal6.Text = dr("Personal6")
                Me.Personal7.Text = dr("Personal7")
                Me.Personal8.Text = dr("Personal8")
                Me.Personal9.Text = dr("Personal9")
                Me.Personal10.Text = dr("Personal10")
                Me.Personal11.Text = dr("Personal11")
                Me.Personal12.Text = dr("Personal12")
                Me.Personal13.Text = dr("Personal13")
                Me.Personal14.Text = dr("Personal14")
                Me.Personal15.Text = dr("Personal15")
                Me.Personal16.Text = dr("Personal16")
                Me.Personal17.Text = dr("Personal17")
                Me.Personal18.Text = dr("Personal18")
                Me.Personal19.Text = dr("Personal19")
                Me.Personal20.Text = dr("Personal20")
                Me.Personal21.Text = dr("Personal21")
                Me.Personal22.Text = dr("Personal22")
                Me.Personal23.Text = dr("Personal23")
                Me.Personal24.Text = dr("Personal24")
                Me.Personal25.Text = dr("Personal25")
                Me.Personal26.Text = dr("Personal26")

                dr.Close()
                con.Close()

            Else
                ' With no Personal row every field is blanked except the two choice fields, which
                ' revert to the defaults set in Load.
                dr.Close()
                con.Close()
                Me.Personal1.Text = "MALE"
                Me.Personal2.Text = ""
                Me.Personal3.Text = ""
                Me.Personal4.Text = ""
                Me.Personal5.Text = ""
                Me.Personal6.Text = ""
                Me.Personal7.Text = ""
                Me.Personal8.Text = ""
                Me.Personal9.Text = ""
                Me.Personal10.Text = ""
                Me.Personal11.Text = ""
                Me.Personal12.Text = "MARRIED"
                Me.Personal13.Text = ""
                Me.Personal14.Text = ""
                Me.Personal15.Text = ""
                Me.Personal16.Text = ""
                Me.Personal17.Text = ""
                Me.Personal18.Text = ""
                Me.Personal19.Text = ""
                Me.Personal20.Text = ""
                Me.Personal21.Text = ""
                Me.Personal22.Text = ""
                Me.Personal23.Text = ""
                Me.Personal24.Text = ""
                Me.Personal25.Text = ""
                Me.Personal26.Text = ""

            End If
            ''////////////////////////TO SELECT FROM FAMILY TABLE////////////////////////
            con.Open()
            cmd.Connection = con
            cmd.CommandText = "select * from family where id=?"
            dr = cmd.ExecuteReader()
            If dr.Read() = True Then
                Me.Family1.Text = dr("Family1")
                Me.Family2.Text = dr("Family2")
                Me.Family3.Text = dr("Family3")
                Me.Family4.Text = dr("Family4")
                Me.Family5.Text = dr("Family5")
                Me.ChildName1.Text = dr("ChildName1")
                Me.ChildName2.Text = dr("ChildName2")
                Me.ChildName3.Text = dr("ChildName3")
                Me.ChildName4.Text = dr("ChildName4")
                Me.ChildName5.Text = dr("ChildName5")
                Me.ChildAge1.Text = dr("ChildAge1")
                Me.ChildAge2.Text = dr("ChildAge2")
                Me.ChildAge3.Text = dr("ChildAge3")
                Me.ChildAge4.Text = dr("ChildAge4")
                Me.ChildAge5.Text = dr("ChildAge5")
                Me.ChildEdn1.Text = dr("ChildEdn1")
                Me.ChildEdn2.Text = dr("ChildEdn2")
                Me.ChildEdn3.Text = dr("ChildEdn3")
                Me.ChildEdn4.Text = dr("ChildEdn4")
                Me.ChildEdn5.Text = dr("ChildEdn5")

                dr.Close()
                con.Close()

            Else
                ' A missing family row blanks all its controls rather than leaving the previous
                ' employee's values on screen; the official and deduction branches below do the
                ' same.
                Me.Family1.Text = ""
                Me.Family2.Text = ""
                Me.Family3.Text = ""
                Me.Family4.Text = ""
                Me.Family5.Text = ""
                Me.ChildName1.Text = ""
                Me.ChildName2.Text = ""
                Me.ChildName3.Text = ""
                Me.ChildName4.Text = ""
                Me.ChildName5.Text = ""
                Me.ChildAge1.Text = ""
                Me.ChildAge2.Text = ""
                Me.ChildAge3.Text = ""
                Me.ChildAge4.Text = ""
                Me.ChildAge5.Text = ""
                Me.ChildEdn1.Text = ""
                Me.ChildEdn2.Text = ""
                Me.ChildEdn3.Text = ""
                Me.ChildEdn4.Text = ""
                Me.ChildEdn5.Text = ""


                dr.Close()
                con.Close()

            End If
            '///////////////////////////TO SELECT FROM OFFICIAL TABLE///////////////////////
            con.Open()
            cmd.Connection = con
            cmd.CommandText = "select * from official where id=?"
            dr = cmd.ExecuteReader()
            If dr.Read() = True Then
                Me.Official1.Text = dr("Official1")
                Me.Official2.Text = dr("Official2")
                Me.Official3.Text = dr("Official3")
                Me.Official4.Text = dr("Official4")
                Me.Official5.Text = dr("Official5")
                Me.Official6.Text = dr("Official6")
                Me.Official7.Text = dr("Official7")
                Me.Official8.Text = dr("Official8")
                Me.Official9.Text = dr("Official9")
                Me.Official10.Text = dr("Official10")
                Me.Official11.Text = dr("Official11")
                Me.Official12.Text = dr("Official12")
                Me.Official13.Text = dr("Official13")

                dr.Close()
                con.Close()
            Else
                Me.Official1.Text = ""
                Me.Official2.Text = ""
                Me.Official3.Text = ""
                Me.Official4.Text = ""
                Me.Official5.Text = ""
                Me.Official6.Text = ""
                Me.Official7.Text = ""
                Me.Official8.Text = ""
                Me.Official9.Text = ""
                Me.Official10.Text = ""
                Me.Official11.Text = ""
                Me.Official12.Text = ""
                Me.Official13.Text = ""

                dr.Close()
                con.Close()
            End If
            '/////////////////////////TO DISPLAY DEDUCTION DETAILS//////////////////////
            con.Open()
            cmd.Connection = con
            cmd.CommandText = "select * from deductions where id=?"
            dr = cmd.ExecuteReader()
            If dr.Read() = True Then
                Me.GpfNo.Text = dr("gpfno")
                Me.FbsNo.Text = dr("fbsno")
                Me.HbaNo.Text = dr("hbano")
                Me.GpfAmt.Text = dr("gpfamt")
                Me.FbsAmt.Text = dr("fbsamt")
                Me.HbaAmt.Text = dr("hbaamt")
                Me.SliNO1.Text = dr("SliNo1")
                Me.SliNO2.Text = dr("SliNo2")
                Me.SliNO3.Text = dr("SliNo3")
                Me.SliNO4.Text = dr("SliNo4")
                Me.SliNO5.Text = dr("SliNo5")
                Me.SliNO6.Text = dr("SliNo6")
                Me.SliNO7.Text = dr("SliNo7")
                Me.SliAmt1.Text = dr("SliAmt1")
                Me.SliAmt2.Text = dr("SliAmt2")
                Me.SliAmt3.Text = dr("SliAmt3")
                Me.SliAmt4.Text = dr("SliAmt4")
                Me.SliAmt5.Text = dr("SliAmt5")
                Me.SliAmt6.Text = dr("SliAmt6")
                Me.SliAmt7.Text = dr("SliAmt7")
                Me.GisNo.Text = dr("GisNo")
                Me.GisAmt.Text = dr("GisAmt")
                Me.LicNo1.Text = dr("LicNo1")
                Me.LicNo2.Text = dr("LicNo2")
                Me.LicNo3.Text = dr("LicNo3")
                Me.LicNo4.Text = dr("LicNo4")
                Me.LicNo5.Text = dr("LicNo5")
                Me.LicNo6.Text = dr("LicNo6")
                Me.LicNo7.Text = dr("LicNo7")
                Me.LicNo8.Text = dr("LicNo8")
                Me.LicNo9.Text = dr("LicNo9")
                Me.LicNo10.Text = dr("LicNo10")
                Me.LicAmt1.Text = dr("LicAmt1")
                Me.LicAmt2.Text = dr("LicAmt2")
                Me.LicAmt3.Text = dr("LicAmt3")
                Me.LicAmt4.Text = dr("LicAmt4")
                Me.LicAmt5.Text = dr("LicAmt5")
                Me.LicAmt6.Text = dr("LicAmt6")
                Me.LicAmt7.Text = dr("LicAmt7")
                Me.LicAmt8.Text = dr("LicAmt8")
                Me.LicAmt9.Text = dr("LicAmt9")
                Me.LicAmt10.Text = dr("LicAmt10")

                dr.Close()
                con.Close()
            Else
                Me.GpfNo.Text = ""
                Me.FbsNo.Text = ""
                Me.HbaNo.Text = ""
                Me.GpfAmt.Text = ""
                Me.FbsAmt.Text = ""
                Me.HbaAmt.Text = ""
                Me.SliNO1.Text = ""
                Me.SliNO2.Text = ""
                Me.SliNO3.Text = ""
                Me.SliNO4.Text = ""
                Me.SliNO5.Text = ""
                Me.SliNO6.Text = ""
                Me.SliNO7.Text = ""
                Me.SliAmt1.Text = ""
                Me.SliAmt2.Text = ""
                Me.SliAmt3.Text = ""
                Me.SliAmt4.Text = ""
                Me.SliAmt5.Text = ""
                Me.SliAmt6.Text = ""
                Me.SliAmt7.Text = ""
                Me.GisNo.Text = ""
                Me.GisAmt.Text = ""
                Me.LicNo1.Text = ""
                Me.LicNo2.Text = ""
                Me.LicNo3.Text = ""
                Me.LicNo4.Text = ""
                Me.LicNo5.Text = ""
                Me.LicNo6.Text = ""
                Me.LicNo7.Text = ""
                Me.LicNo8.Text = ""
                Me.LicNo9.Text = ""
                Me.LicNo10.Text = ""
                Me.LicAmt1.Text = ""
                Me.LicAmt2.Text = ""
                Me.LicAmt3.Text = ""
                Me.LicAmt4.Text = ""
                Me.LicAmt5.Text = ""
                Me.LicAmt6.Text = ""
                Me.LicAmt7.Text = ""
                Me.LicAmt8.Text = ""
                Me.LicAmt9.Text = ""
                Me.LicAmt10.Text = ""

                dr.Close()
                con.Close()
            End If

            '///////////////////////////////TO DISPLAY SERVICE DETAILS////////////////////
            con.Open()
            cmd.Connection = con
            cmd.CommandText = "select * from service where id=?"
            dr = cmd.ExecuteReader()
            ' The first query only tests whether the employee has any service row; its reader has
            ' to be closed before the same command can run again on this connection.
            If dr.Read() = True Then
                dr.Close()
                cmd.CommandText = "select max(slno) from service where id=?"
                dr = cmd.ExecuteReader()
                If (dr.Read() = True) Then

                    ' The next serial is one past the highest existing one, so rows numbered 1, 2
                    ' and 3 give 4; an employee with no service rows starts at 1.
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
            ' Parameters are cleared once the service queries are done; the grid query below binds
            ' its own copy of the id on the adapter's separate command.
            cmd.Parameters.Clear()

            Me.txtSlno.Text = slno

            ' The service entry boxes are emptied for a new row, while txtSlno shows the serial
            ' that row would take.
            Me.Service1.Text = ""
            Me.Service2.Text = ""
            Me.Service3.Text = ""
            Me.Service4.Text = ""
            Me.Service5.Text = ""

            Dim da As OleDbDataAdapter
            Dim ds As DataSet
            ' The connection is opened before Fill, and Fill leaves a connection it found open
            ' still open, which is why it is closed explicitly afterwards. The grid receives only
            ' the six listed columns for this id.
            con.Open()
            cmd.Connection = con
            da = New OleDbDataAdapter("select slno,service1,service2,service3,service4,service5 from service where id=?", con)
            da.SelectCommand.Parameters.AddWithValue("?", Me.txtId.Text)
            ds = New DataSet()
            da.Fill(ds)
            Me.DgvService.DataSource = ds.Tables(0)

            con.Close()

            Finally
                ' These guarded closes undo whatever an exception part way through the sequence
                ' left open, for instance a DBNull column in one of the copies, so the next
                ' lookup's con.Open does not fail on a connection that is already open.
                If dr IsNot Nothing AndAlso Not dr.IsClosed Then dr.Close()
                If con.State <> ConnectionState.Closed Then con.Close()
            End Try

        End If


    End Sub
End Class
