' Looks up a staff record by the Id typed in txtId and, depending on whether a row comes back,
' either shows the name and designation and unlocks the detail tabs, or resets the detail fields
' to their defaults and locks them. The remaining handlers control keyboard entry on the numeric
' boxes: each KeyPress handler drops keys outside its allowed set and turns Enter into a jump to a
' fixed next field, so entry follows a chain from the ChildAge boxes through the Gpf, Sli, Gis and
' Lic rows. Each amount box's TextChanged handler rebuilds its group total from every box in that
' group instead of adjusting it. The lookup works through the form-level con, cmd and dr members
' rather than locals.
Imports System.Data.SqlClient

Partial Public Class frmDetails
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs on every edit of txtId, so each keystroke issues a fresh query: typing "12" looks up Id
    ''' "1" and then Id "12", and the form ends up showing only the result for the last one.
    ''' </summary>
    Private Sub txtId_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtId.TextChanged
        ' An empty Id skips the database entirely and goes straight to the reset in the outer Else
        ' branch.
        If txtId.Text <> "" Then
            ' The connection is opened before the Try, so the Finally block below only runs once
            ' the open has succeeded.
            con.Open()
            Try
            cmd.Connection = con
            ' The Id is bound as a parameter rather than joined into the SQL text, so whatever is
            ' in txtId reaches the server as a value and not as part of the statement.
            cmd.CommandText = "select * from newstaff where Id=@Id"
            ' cmd is not local, so it keeps its parameters from the previous keystroke; clearing
            ' them first stops @Id from being added a second time on each call.
            cmd.Parameters.Clear()
            cmd.Parameters.AddWithValue("@Id", txtId.Text)
            dr = cmd.ExecuteReader
            ' Only the first matching row is read; if several rows share this Id, the rest are
            ' ignored.
            If dr.Read = True Then
                ' Only name and designation are taken from the row here; the fields on the detail
                ' tabs keep whatever they held before.
                txtName.Text = dr.Item("name")
                txtDesignation.Text = dr.Item("designation")
                ' A found Id unlocks the detail tabs and Save; Add is enabled in every branch of
                ' this handler, found or not.
                tabDetails.Enabled = True
                btnSave.Enabled = True
                btnAdd.Enabled = True
                ' The reader is closed before the connection; the Finally block repeats both
                ' closes so they also happen when an exception is thrown after the open.
                dr.Close()
                con.Close()
            Else
                ' No row for this Id: the name fields are blanked and the tabs and Save are
                ' disabled, so details cannot be edited or saved against an unknown Id.
                txtName.Text = ""
                txtDesignation.Text = ""
                tabDetails.Enabled = False
                btnSave.Enabled = False
                btnAdd.Enabled = True
                ' Personal1 and Personal12 are reset to the non-empty values "MALE" and "MARRIED";
                ' every other field in this reset is set to an empty string.
                Personal1.Text = "MALE"
                Personal2.Text = ""
                Personal3.Text = ""
                Personal4.Text = ""
                Personal5.Text = ""
                Personal6.Text = ""
                Personal7.Text = ""
                Personal8.Text = ""
                Personal9.Text = ""
                Personal10.Text = ""
                Personal11.Text = ""
                Personal12.Text = "MARRIED"
                Personal13.Text = ""
                Personal14.Text = ""
                Personal15.Text = ""
                Personal16.Text = ""
                Personal17.Text = ""
                Personal18.Text = ""
                Personal19.Text = ""
                Personal20.Text = ""
                Personal21.Text = ""
                Personal22.Text = ""
                Personal23.Text = ""
                Personal24.Text = ""
                Personal25.Text = ""
                Personal26.Text = ""
                Family1.Text = ""
                Family2.Text = ""
                Family3.Text = ""
                Family4.Text = ""
                Family5.Text = ""
                ChildName1.Text = ""
                ChildName2.Text = ""
                ChildName3.Text = ""
                ChildName4.Text = ""
                ChildName5.Text = ""
                ChildAge1.Text = ""
                ChildAge2.Text = ""
                ChildAge3.Text = ""
                ChildAge4.Text = ""
                ChildAge5.Text = ""
                ChildEdn1.Text = ""
                ChildEdn2.Text = ""
                ChildEdn3.Text = ""
                ChildEdn4.Text = ""
                ChildEdn5.Text = ""
                Official1.Text = ""
                Official2.Text = ""
                Official3.Text = ""
                Official4.Text = ""
                Official5.Text = ""
                Official6.Text = ""
                Official7.Text = ""
                Official8.Text = ""
                Official9.Text = ""
                Official10.Text = ""
                Official11.Text = ""
                Official12.Text = ""
                Official13.Text = ""
                GpfNo.Text = ""
                FbsNo.Text = ""
                HbaNo.Text = ""
                ' Clearing a non-empty amount box raises its TextChanged handler, so the group
                ' totals are recomputed from the boxes as they stand at that moment while this
                ' reset runs.
                GpfAmt.Text = ""
                FbsAmt.Text = ""
                HbaAmt.Text = ""
                SliNO1.Text = ""
                SliNO2.Text = ""
                SliNO3.Text = ""
                SliNO4.Text = ""
                SliNO5.Text = ""
                SliNO6.Text = ""
                SliNO7.Text = ""
                SliAmt1.Text = ""
                SliAmt2.Text = ""
                SliAmt3.Text = ""
                SliAmt4.Text = ""
                SliAmt5.Text = ""
                SliAmt6.Text = ""
                SliAmt7.Text = ""
                GisNo.Text = ""
                GisAmt.Text = ""
                LicNo1.Text = ""
                LicNo2.Text = ""
                LicNo3.Text = ""
                LicNo4.Text = ""
                LicNo5.Text = ""
                LicNo6.Text = ""
                LicNo7.Text = ""
                LicNo8.Text = ""
                LicNo9.Text = ""
                LicNo10.Text = ""
                LicAmt1.Text = ""
                LicAmt2.Text = ""
                LicAmt3.Text = ""
                LicAmt4.Text = ""
                LicAmt5.Text = ""
                LicAmt6.Text = ""
                LicAmt7.Text = ""
                LicAmt8.Text = ""
                LicAmt9.Text = ""
                LicAmt10.Text = ""

                Service1.Text = ""
                Service2.Text = ""
                Service3.Text = ""
                Service4.Text = ""
                Service5.Text = ""

                ' Unbinding the service grid removes the rows left from the previous Id.
                DgvService.DataSource = Nothing

                dr.Close()
                con.Close()
            End If
            Finally
                ' dr is checked first because it is only assigned once ExecuteReader has run and
                ' may still be Nothing.
                If dr IsNot Nothing Then dr.Close()
                con.Close()
            End Try
        Else
            ' Same reset as the no-match branch, applied when the Id box is emptied; a field added
            ' to the form has to be reset in both lists to behave the same in both cases.
            txtName.Text = ""
            txtDesignation.Text = ""
            tabDetails.Enabled = False
            btnSave.Enabled = False
            btnAdd.Enabled = True

            ' As in the no-match branch, only Personal1 and Personal12 get non-empty defaults
            ' here.
            Personal1.Text = "MALE"
            Personal2.Text = ""
            Personal3.Text = ""
            Personal4.Text = ""
            Personal5.Text = ""
            Personal6.Text = ""
            Personal7.Text = ""
            Personal8.Text = ""
            Personal9.Text = ""
            Personal10.Text = ""
            Personal11.Text = ""
            Personal12.Text = "MARRIED"
            Personal13.Text = ""
            Personal14.Text = ""
            Personal15.Text = ""
            Personal16.Text = ""
            Personal17.Text = ""
            Personal18.Text = ""
            Personal19.Text = ""
            Personal20.Text = ""
            Personal21.Text = ""
            Personal22.Text = ""
            Personal23.Text = ""
            Personal24.Text = ""
            Personal25.Text = ""
            Personal26.Text = ""
            Family1.Text = ""
            Family2.Text = ""
            Family3.Text = ""
            Family4.Text = ""
            Family5.Text = ""
            ChildName1.Text = ""
            ChildName2.Text = ""
            ChildName3.Text = ""
            ChildName4.Text = ""
            ChildName5.Text = ""
            ChildAge1.Text = ""
            ChildAge2.Text = ""
            ChildAge3.Text = ""
            ChildAge4.Text = ""
            ChildAge5.Text = ""
            ChildEdn1.Text = ""
            ChildEdn2.Text = ""
            ChildEdn3.Text = ""
            ChildEdn4.Text = ""
            ChildEdn5.Text = ""
            Official1.Text = ""
            Official2.Text = ""
            Official3.Text = ""
            Official4.Text = ""
            Official5.Text = ""
            Official6.Text = ""
            Official7.Text = ""
            Official8.Text = ""
            Official9.Text = ""
            Official10.Text = ""
            Official11.Text = ""
            Official12.Text = ""
            Official13.Text = ""
            GpfNo.Text = ""
            FbsNo.Text = ""
            HbaNo.Text = ""
            GpfAmt.Text = ""
            FbsAmt.Text = ""
            HbaAmt.Text = ""
            SliNO1.Text = ""
            SliNO2.Text = ""
            SliNO3.Text = ""
            SliNO4.Text = ""
            SliNO5.Text = ""
            SliNO6.Text = ""
            SliNO7.Text = ""
            SliAmt1.Text = ""
            SliAmt2.Text = ""
            SliAmt3.Text = ""
            SliAmt4.Text = ""
            SliAmt5.Text = ""
            SliAmt6.Text = ""
            SliAmt7.Text = ""
            GisNo.Text = ""
            GisAmt.Text = ""
            LicNo1.Text = ""
            LicNo2.Text = ""
            LicNo3.Text = ""
            LicNo4.Text = ""
            LicNo5.Text = ""
            LicNo6.Text = ""
            LicNo7.Text = ""
            LicNo8.Text = ""
            LicNo9.Text = ""
            LicNo10.Text = ""
            LicAmt1.Text = ""
            LicAmt2.Text = ""
            LicAmt3.Text = ""
            LicAmt4.Text = ""
            LicAmt5.Text = ""
            LicAmt6.Text = ""
            LicAmt7.Text = ""
            LicAmt8.Text = ""
            LicAmt9.Text = ""
            LicAmt10.Text = ""

            Service1.Text = ""
            Service2.Text = ""
            Service3.Text = ""
            Service4.Text = ""
            Service5.Text = ""

            ' Clearing the grid's DataSource here matches the no-match branch, so an empty Id
            ' leaves no service rows from an earlier lookup.
            DgvService.DataSource = Nothing

            dr.Close()
            con.Close()
        End If
    End Sub

    
    ''' <summary>
    ''' The ChildAge boxes accept digits, Backspace and '/', while the amount boxes further down
    ''' refuse '/'.
    ''' </summary>
    Private Sub ChildAge1_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ChildAge1.KeyPress
        ' Any key outside '0' to '9' that is neither Backspace (Chr(Keys.Back), code 8) nor '/' is
        ' marked handled and never reaches the box. Enter (code 13) also falls into this case, so
        ' it inserts nothing and only moves focus on the next line.
        If ((e.KeyChar < "0"c Or e.KeyChar > "9"c) And (Not e.KeyChar = Chr(Keys.Back) And Not e.KeyChar = "/"c)) Then
            e.Handled = True
        End If
        ' Enter moves to the ChildEdn box of the same row, so ChildAge1 leads to ChildEdn1.
        If e.KeyChar = ChrW(13) Then ChildEdn1.Focus()
    End Sub

    
    ''' <summary>
    ''' Same filter as ChildAge1; Enter goes to ChildEdn2.
    ''' </summary>
    Private Sub ChildAge2_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ChildAge2.KeyPress
        If ((e.KeyChar < "0"c Or e.KeyChar > "9"c) And (Not e.KeyChar = Chr(Keys.Back) And Not e.KeyChar = "/"c)) Then
            e.Handled = True
        End If
        If e.KeyChar = ChrW(13) Then ChildEdn2.Focus()
    End Sub

    
    ''' <summary>
    ''' Same filter as ChildAge1; Enter goes to ChildEdn3.
    ''' </summary>
    Private Sub ChildAge3_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ChildAge3.KeyPress
        If ((e.KeyChar < "0"c Or e.KeyChar > "9"c) And (Not e.KeyChar = Chr(Keys.Back) And Not e.KeyChar = "/"c)) Then
            e.Handled = True
        End If
        If e.KeyChar = ChrW(13) Then ChildEdn3.Focus()
    End Sub

    
    ''' <summary>
    ''' Same filter as ChildAge1; Enter goes to ChildEdn4.
    ''' </summary>
    Private Sub ChildAge4_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ChildAge4.KeyPress
        If ((e.KeyChar < "0"c Or e.KeyChar > "9"c) And (Not e.KeyChar = Chr(Keys.Back) And Not e.KeyChar = "/"c)) Then
            e.Handled = True
        End If
        If e.KeyChar = ChrW(13) Then ChildEdn4.Focus()
    End Sub

    
    ''' <summary>
    ''' Same filter as ChildAge1; Enter goes to ChildEdn5, ending the child rows.
    ''' </summary>
    Private Sub ChildAge5_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ChildAge5.KeyPress
        If ((e.KeyChar < "0"c Or e.KeyChar > "9"c) And (Not e.KeyChar = Chr(Keys.Back) And Not e.KeyChar = "/"c)) Then
            e.Handled = True
        End If
        If e.KeyChar = ChrW(13) Then ChildEdn5.Focus()
    End Sub

    
    ''' <summary>
    ''' Amount boxes accept only digits and Backspace, so typed decimal points, minus signs and '/'
    ''' are refused and typed amounts are whole non-negative numbers.
    ''' </summary>
    Private Sub GpfAmt_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles GpfAmt.KeyPress
        ' Enter is outside '0' to '9' and is not Backspace, so it is marked handled here before
        ' the focus move below.
        If ((e.KeyChar < "0"c Or e.KeyChar > "9"c) And Not e.KeyChar = Chr(Keys.Back)) Then
            e.Handled = True
        End If
        ' Enter jumps to FbsNo, the number box of the next row.
        If e.KeyChar = ChrW(13) Then FbsNo.Focus()
    End Sub

    
    ''' <summary>
    ''' All three amount boxes run the same sum, so whichever box changes, GpfTotal is rebuilt from
    ''' all three and the order of edits does not matter.
    ''' </summary>
    Private Sub GpfAmt_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GpfAmt.TextChanged
        ' Val reads the leading numeric part of each box and gives 0 for an empty one, so GpfAmt
        ' "1500", FbsAmt "" and HbaAmt "250" show 1750; the Double sum is converted to text on
        ' assignment.
        GpfTotal.Text = Val(GpfAmt.Text) + Val(FbsAmt.Text) + Val(HbaAmt.Text)
    End Sub

    
    ''' <summary>
    ''' Same digit filter as GpfAmt; Enter goes to HbaNo.
    ''' </summary>
    Private Sub FbsAmt_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles FbsAmt.KeyPress
        If ((e.KeyChar < "0"c Or e.KeyChar > "9"c) And Not e.KeyChar = Chr(Keys.Back)) Then
            e.Handled = True
        End If
        If e.KeyChar = ChrW(13) Then HbaNo.Focus()
    End Sub

    
    ''' <summary>
    ''' Same three-box sum as GpfAmt_TextChanged, run when FbsAmt changes.
    ''' </summary>
    Private Sub FbsAmt_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FbsAmt.TextChanged
        GpfTotal.Text = Val(GpfAmt.Text) + Val(FbsAmt.Text) + Val(HbaAmt.Text)
    End Sub
    
    ''' <summary>
    ''' Same digit filter; Enter leaves the Gpf group for SliNO1, the first Sli row.
    ''' </summary>
    Private Sub HbaAmt_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles HbaAmt.KeyPress
        If ((e.KeyChar < "0"c Or e.KeyChar > "9"c) And Not e.KeyChar = Chr(Keys.Back)) Then
            e.Handled = True
        End If
        If e.KeyChar = ChrW(13) Then SliNO1.Focus()
    End Sub

    
    ''' <summary>
    ''' Same three-box sum as GpfAmt_TextChanged, run when HbaAmt changes.
    ''' </summary>
    Private Sub HbaAmt_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HbaAmt.TextChanged
        GpfTotal.Text = Val(GpfAmt.Text) + Val(FbsAmt.Text) + Val(HbaAmt.Text)
    End Sub

    
    ''' <summary>
    ''' Each SliAmt box sends Enter to the next row's SliNO box; SliAmt1 leads to SliNO2.
    ''' </summary>
    Private Sub SliAmt1_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles SliAmt1.KeyPress
        If ((e.KeyChar < "0"c Or e.KeyChar > "9"c) And Not e.KeyChar = Chr(Keys.Back)) Then
            e.Handled = True
        End If
        If e.KeyChar = ChrW(13) Then SliNO2.Focus()
    End Sub

    
    Private Sub SliAmt1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SliAmt1.TextChanged
        ' SliTotal adds GisAmt as well as the seven SliAmt boxes: SliAmt1 "100", SliAmt4 "40" and
        ' GisAmt "60" with the rest empty show 200.
        SliTotal.Text = Val(SliAmt1.Text) + Val(SliAmt2.Text) + Val(SliAmt3.Text) + Val(SliAmt4.Text) + Val(SliAmt5.Text) + Val(SliAmt6.Text) + Val(SliAmt7.Text) + Val(GisAmt.Text)
    End Sub

    
    ''' <summary>
    ''' Same digit filter; Enter goes to SliNO4.
    ''' </summary>
    Private Sub SliAmt3_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles SliAmt3.KeyPress
        If ((e.KeyChar < "0"c Or e.KeyChar > "9"c) And Not e.KeyChar = Chr(Keys.Back)) Then
            e.Handled = True
        End If
        If e.KeyChar = ChrW(13) Then SliNO4.Focus()
    End Sub

    
    ''' <summary>
    ''' Same eight-box sum as SliAmt1_TextChanged.
    ''' </summary>
    Private Sub SliAmt3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SliAmt3.TextChanged
        SliTotal.Text = Val(SliAmt1.Text) + Val(SliAmt2.Text) + Val(SliAmt3.Text) + Val(SliAmt4.Text) + Val(SliAmt5.Text) + Val(SliAmt6.Text) + Val(SliAmt7.Text) + Val(GisAmt.Text)
    End Sub

    
    ''' <summary>
    ''' Same digit filter; Enter goes to SliNO3.
    ''' </summary>
    Private Sub SliAmt2_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles SliAmt2.KeyPress
        If ((e.KeyChar < "0"c Or e.KeyChar > "9"c) And Not e.KeyChar = Chr(Keys.Back)) Then
            e.Handled = True
        End If
        If e.KeyChar = ChrW(13) Then SliNO3.Focus()
    End Sub

    
    ''' <summary>
    ''' Same eight-box sum as SliAmt1_TextChanged.
    ''' </summary>
    Private Sub SliAmt2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SliAmt2.TextChanged
        SliTotal.Text = Val(SliAmt1.Text) + Val(SliAmt2.Text) + Val(SliAmt3.Text) + Val(SliAmt4.Text) + Val(SliAmt5.Text) + Val(SliAmt6.Text) + Val(SliAmt7.Text) + Val(GisAmt.Text)
    End Sub

    
    ''' <summary>
    ''' Same digit filter; Enter goes to SliNO5.
    ''' </summary>
    Private Sub SliAmt4_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles SliAmt4.KeyPress
        If ((e.KeyChar < "0"c Or e.KeyChar > "9"c) And Not e.KeyChar = Chr(Keys.Back)) Then
            e.Handled = True
        End If
        If e.KeyChar = ChrW(13) Then SliNO5.Focus()
    End Sub

    
    ''' <summary>
    ''' Same eight-box sum as SliAmt1_TextChanged.
    ''' </summary>
    Private Sub SliAmt4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SliAmt4.TextChanged
        SliTotal.Text = Val(SliAmt1.Text) + Val(SliAmt2.Text) + Val(SliAmt3.Text) + Val(SliAmt4.Text) + Val(SliAmt5.Text) + Val(SliAmt6.Text) + Val(SliAmt7.Text) + Val(GisAmt.Text)
    End Sub

    
    ''' <summary>
    ''' Same digit filter; Enter goes to SliNO6.
    ''' </summary>
    Private Sub SliAmt5_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles SliAmt5.KeyPress
        If ((e.KeyChar < "0"c Or e.KeyChar > "9"c) And Not e.KeyChar = Chr(Keys.Back)) Then
            e.Handled = True
        End If
        If e.KeyChar = ChrW(13) Then SliNO6.Focus()
    End Sub

    
    ''' <summary>
    ''' Same eight-box sum as SliAmt1_TextChanged.
    ''' </summary>
    Private Sub SliAmt5_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SliAmt5.TextChanged
        SliTotal.Text = Val(SliAmt1.Text) + Val(SliAmt2.Text) + Val(SliAmt3.Text) + Val(SliAmt4.Text) + Val(SliAmt5.Text) + Val(SliAmt6.Text) + Val(SliAmt7.Text) + Val(GisAmt.Text)
    End Sub

    
    ''' <summary>
    ''' Same digit filter; Enter goes to SliNO7, the last Sli row.
    ''' </summary>
    Private Sub SliAmt6_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles SliAmt6.KeyPress
        If ((e.KeyChar < "0"c Or e.KeyChar > "9"c) And Not e.KeyChar = Chr(Keys.Back)) Then
            e.Handled = True
        End If
        If e.KeyChar = ChrW(13) Then SliNO7.Focus()
    End Sub

    
    ''' <summary>
    ''' Same eight-box sum as SliAmt1_TextChanged.
    ''' </summary>
    Private Sub SliAmt6_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SliAmt6.TextChanged
        SliTotal.Text = Val(SliAmt1.Text) + Val(SliAmt2.Text) + Val(SliAmt3.Text) + Val(SliAmt4.Text) + Val(SliAmt5.Text) + Val(SliAmt6.Text) + Val(SliAmt7.Text) + Val(GisAmt.Text)
    End Sub

    
    ''' <summary>
    ''' Enter from the last Sli amount moves on to GisNo.
    ''' </summary>
    Private Sub SliAmt7_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles SliAmt7.KeyPress
        If ((e.KeyChar < "0"c Or e.KeyChar > "9"c) And Not e.KeyChar = Chr(Keys.Back)) Then
            e.Handled = True
        End If
        If e.KeyChar = ChrW(13) Then GisNo.Focus()
    End Sub

    
    ''' <summary>
    ''' Same eight-box sum as SliAmt1_TextChanged.
    ''' </summary>
    Private Sub SliAmt7_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SliAmt7.TextChanged
        SliTotal.Text = Val(SliAmt1.Text) + Val(SliAmt2.Text) + Val(SliAmt3.Text) + Val(SliAmt4.Text) + Val(SliAmt5.Text) + Val(SliAmt6.Text) + Val(SliAmt7.Text) + Val(GisAmt.Text)
    End Sub

    
    ''' <summary>
    ''' Same digit filter; Enter leaves for LicNo1, the first Lic row.
    ''' </summary>
    Private Sub GisAmt_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles GisAmt.KeyPress
        If ((e.KeyChar < "0"c Or e.KeyChar > "9"c) And Not e.KeyChar = Chr(Keys.Back)) Then
            e.Handled = True
        End If
        If e.KeyChar = ChrW(13) Then LicNo1.Focus()
    End Sub

    
    ''' <summary>
    ''' GisAmt has no total of its own; a change to it is counted in SliTotal.
    ''' </summary>
    Private Sub GisAmt_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GisAmt.TextChanged
        ' Same eight-box sum as SliAmt1_TextChanged, so GisAmt is counted there.
        SliTotal.Text = Val(SliAmt1.Text) + Val(SliAmt2.Text) + Val(SliAmt3.Text) + Val(SliAmt4.Text) + Val(SliAmt5.Text) + Val(SliAmt6.Text) + Val(SliAmt7.Text) + Val(GisAmt.Text)
    End Sub

    
    ''' <summary>
    ''' Each LicAmt box sends Enter to the next row's LicNo box; LicAmt1 leads to LicNo2.
    ''' </summary>
    Private Sub LicAmt1_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles LicAmt1.KeyPress
        If ((e.KeyChar < "0"c Or e.KeyChar > "9"c) And Not e.KeyChar = Chr(Keys.Back)) Then
            e.Handled = True
        End If
        If e.KeyChar = ChrW(13) Then LicNo2.Focus()
    End Sub

    
    Private Sub LicAmt1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LicAmt1.TextChanged
        ' LicTotal adds all ten LicAmt boxes through Val, so empty boxes count as 0: LicAmt1 "500"
        ' and LicAmt10 "250" with the rest empty show 750.
        LicTotal.Text = Val(LicAmt1.Text) + Val(LicAmt2.Text) + Val(LicAmt3.Text) + Val(LicAmt4.Text) + _
        Val(LicAmt5.Text) + Val(LicAmt6.Text) + Val(LicAmt7.Text) + Val(LicAmt8.Text) + Val(LicAmt9.Text) + Val(LicAmt10.Text)
    End Sub

    
    ''' <summary>
    ''' Same digit filter; Enter goes to LicNo3.
    ''' </summary>
    Private Sub LicAmt2_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles LicAmt2.KeyPress
        If ((e.KeyChar < "0"c Or e.KeyChar > "9"c) And Not e.KeyChar = Chr(Keys.Back)) Then
            e.Handled = True
        End If
        If e.KeyChar = ChrW(13) Then LicNo3.Focus()
    End Sub

    
    ''' <summary>
    ''' Same ten-box sum as LicAmt1_TextChanged.
    ''' </summary>
    Private Sub LicAmt2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LicAmt2.TextChanged
        LicTotal.Text = Val(LicAmt1.Text) + Val(LicAmt2.Text) + Val(LicAmt3.Text) + Val(LicAmt4.Text) + _
        Val(LicAmt5.Text) + Val(LicAmt6.Text) + Val(LicAmt7.Text) + Val(LicAmt8.Text) + Val(LicAmt9.Text) + Val(LicAmt10.Text)
    End Sub

    
    ''' <summary>
    ''' Same digit filter; Enter goes to LicNo4.
    ''' </summary>
    Private Sub LicAmt3_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles LicAmt3.KeyPress
        If ((e.KeyChar < "0"c Or e.KeyChar > "9"c) And Not e.KeyChar = Chr(Keys.Back)) Then
            e.Handled = True
        End If
        If e.KeyChar = ChrW(13) Then LicNo4.Focus()
    End Sub

    
    ''' <summary>
    ''' Same ten-box sum as LicAmt1_TextChanged.
    ''' </summary>
    Private Sub LicAmt3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LicAmt3.TextChanged
        LicTotal.Text = Val(LicAmt1.Text) + Val(LicAmt2.Text) + Val(LicAmt3.Text) + Val(LicAmt4.Text) + _
        Val(LicAmt5.Text) + Val(LicAmt6.Text) + Val(LicAmt7.Text) + Val(LicAmt8.Text) + Val(LicAmt9.Text) + Val(LicAmt10.Text)
    End Sub

    
    ''' <summary>
    ''' Same digit filter; Enter goes to LicNo5.
    ''' </summary>
    Private Sub LicAmt4_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles LicAmt4.KeyPress
        If ((e.KeyChar < "0"c Or e.KeyChar > "9"c) And Not e.KeyChar = Chr(Keys.Back)) Then
            e.Handled = True
        End If
        If e.KeyChar = ChrW(13) Then LicNo5.Focus()
    End Sub

    
    ''' <summary>
    ''' Same ten-box sum as LicAmt1_TextChanged.
    ''' </summary>
    Private Sub LicAmt4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LicAmt4.TextChanged
        LicTotal.Text = Val(LicAmt1.Text) + Val(LicAmt2.Text) + Val(LicAmt3.Text) + Val(LicAmt4.Text) + _
        Val(LicAmt5.Text) + Val(LicAmt6.Text) + Val(LicAmt7.Text) + Val(LicAmt8.Text) + Val(LicAmt9.Text) + Val(LicAmt10.Text)
    End Sub

    
    ''' <summary>
    ''' Same digit filter; Enter goes to LicNo6.
    ''' </summary>
    Private Sub LicAmt5_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles LicAmt5.KeyPress
        If ((e.KeyChar < "0"c Or e.KeyChar > "9"c) And Not e.KeyChar = Chr(Keys.Back)) Then
            e.Handled = True
        End If
        If e.KeyChar = ChrW(13) Then LicNo6.Focus()
    End Sub

    
    ''' <summary>
    ''' Same ten-box sum as LicAmt1_TextChanged.
    ''' </summary>
    Private Sub LicAmt5_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LicAmt5.TextChanged
        LicTotal.Text = Val(LicAmt1.Text) + Val(LicAmt2.Text) + Val(LicAmt3.Text) + Val(LicAmt4.Text) + _
        Val(LicAmt5.Text) + Val(LicAmt6.Text) + Val(LicAmt7.Text) + Val(LicAmt8.Text) + Val(LicAmt9.Text) + Val(LicAmt10.Text)
    End Sub

    
    ''' <summary>
    ''' Same digit filter; Enter goes to LicNo7.
    ''' </summary>
    Private Sub LicAmt6_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles LicAmt6.KeyPress
        If ((e.KeyChar < "0"c Or e.KeyChar > "9"c) And Not e.KeyChar = Chr(Keys.Back)) Then
            e.Handled = True
        End If
        If e.KeyChar = ChrW(13) Then LicNo7.Focus()
    End Sub

    
    ''' <summary>
    ''' Same ten-box sum as LicAmt1_TextChanged.
    ''' </summary>
    Private Sub LicAmt6_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LicAmt6.TextChanged
        LicTotal.Text = Val(LicAmt1.Text) + Val(LicAmt2.Text) + Val(LicAmt3.Text) + Val(LicAmt4.Text) + _
        Val(LicAmt5.Text) + Val(LicAmt6.Text) + Val(LicAmt7.Text) + Val(LicAmt8.Text) + Val(LicAmt9.Text) + Val(LicAmt10.Text)
    End Sub

    
    ''' <summary>
    ''' Same digit filter; Enter goes to LicNo8.
    ''' </summary>
    Private Sub LicAmt7_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles LicAmt7.KeyPress
        If ((e.KeyChar < "0"c Or e.KeyChar > "9"c) And Not e.KeyChar = Chr(Keys.Back)) Then
            e.Handled = True
        End If
        If e.KeyChar = ChrW(13) Then LicNo8.Focus()
    End Sub

    
    ''' <summary>
    ''' Same ten-box sum as LicAmt1_TextChanged.
    ''' </summary>
    Private Sub LicAmt7_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LicAmt7.TextChanged
        LicTotal.Text = Val(LicAmt1.Text) + Val(LicAmt2.Text) + Val(LicAmt3.Text) + Val(LicAmt4.Text) + _
        Val(LicAmt5.Text) + Val(LicAmt6.Text) + Val(LicAmt7.Text) + Val(LicAmt8.Text) + Val(LicAmt9.Text) + Val(LicAmt10.Text)
    End Sub

    
    ''' <summary>
    ''' Same digit filter; Enter goes to LicNo9.
    ''' </summary>
    Private Sub LicAmt8_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles LicAmt8.KeyPress
        If ((e.KeyChar < "0"c Or e.KeyChar > "9"c) And Not e.KeyChar = Chr(Keys.Back)) Then
            e.Handled = True
        End If
        If e.KeyChar = ChrW(13) Then LicNo9.Focus()
    End Sub

    
    ''' <summary>
    ''' Same ten-box sum as LicAmt1_TextChanged.
    ''' </summary>
    Private Sub LicAmt8_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LicAmt8.TextChanged
        LicTotal.Text = Val(LicAmt1.Text) + Val(LicAmt2.Text) + Val(LicAmt3.Text) + Val(LicAmt4.Text) + _
        Val(LicAmt5.Text) + Val(LicAmt6.Text) + Val(LicAmt7.Text) + Val(LicAmt8.Text) + Val(LicAmt9.Text) + Val(LicAmt10.Text)
    End Sub

    
    ''' <summary>
    ''' Same digit filter; Enter goes to LicNo10, the last Lic row.
    ''' </summary>
    Private Sub LicAmt9_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles LicAmt9.KeyPress
        If ((e.KeyChar < "0"c Or e.KeyChar > "9"c) And Not e.KeyChar = Chr(Keys.Back)) Then
            e.Handled = True
        End If
        If e.KeyChar = ChrW(13) Then LicNo10.Focus()
    End Sub

End Class
