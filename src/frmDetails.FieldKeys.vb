' Drives keyboard data entry on the details form. Each KeyPress handler here watches one field
' and, when Enter (Chr(13)) arrives, moves focus to a fixed next field, so the form can be filled
' without the mouse. The handlers form several chains: the Personal fields run from 1 to 26 and
' wrap back to 1, the Family fields lead into the child rows, each child name goes to its age
' field, the Official fields run from 1 to 13, and each ...No field hands off to its matching
' ...Amt field. Some handlers also filter input by setting e.Handled, which drops the typed
' character before the text box receives it. In every handler that has both, the filter runs
' before the Enter check.
Imports System.Data.SqlClient
Partial Public Class frmDetails
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Enter produces a carriage return, which KeyChar reports as Chr(13). e.Handled is left False
    ''' here, so that character still reaches Personal2 as well as triggering the focus move.
    ''' </summary>
    Private Sub Personal2_KeyPress1(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles Personal2.KeyPress
        If e.KeyChar = Chr(13) Then
            ' If Personal3 is disabled or hidden, Focus returns False and the caret stays in
            ' Personal2.
            Me.Personal3.Focus()
        End If
    End Sub

    Private Sub Personal2_TextChanged_1(sender As Object, e As System.EventArgs) Handles Personal2.TextChanged

    End Sub

    Private Sub Personal3_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles Personal3.KeyPress

        ' Same pattern one step on: Personal3 hands off to Personal4.
        If e.KeyChar = Chr(13) Then
            Me.Personal4.Focus()
        End If
    End Sub


    Private Sub Personal4_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles Personal4.KeyPress
        ' Personal4 leads into Personal5; no characters are filtered here.
        If e.KeyChar = Chr(13) Then
            Me.Personal5.Focus()
        End If
    End Sub

    Private Sub Personal5_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles Personal5.KeyPress
        ' Personal5 passes focus to Personal6.
        If e.KeyChar = Chr(13) Then
            Me.Personal6.Focus()
        End If
    End Sub

    Private Sub Personal6_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles Personal6.KeyPress
        ' Personal6 leads into Personal7, the first digit-only field in the chain.
        If e.KeyChar = Chr(13) Then
            Me.Personal7.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Digit-only field. Any character outside Chr(48) to Chr(57), the ASCII digits 0 to 9, is
    ''' dropped unless it is Backspace. For example, 'a' (code 97) is above 57 and is not Backspace,
    ''' so Handled becomes True and nothing appears, while '5' (code 53) falls inside the range and
    ''' is kept.
    ''' </summary>
    Private Sub Personal7_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles Personal7.KeyPress
        ' The parentheses matter because VB's And binds tighter than Or. Without them the test
        ' would read a<48 Or (a>57 And a<>Back), and Backspace (code 8, below 48) would be
        ' rejected.
        If (e.KeyChar < Chr(48) Or e.KeyChar > Chr(57)) And e.KeyChar <> ControlChars.Back Then
            e.Handled = True
        End If
        ' Enter is outside the digit range too, so the filter above has already set Handled and
        ' swallowed it. Setting Handled does not end the handler, so this test still runs and
        ' focus moves on to Personal8.
        If e.KeyChar = Chr(13) Then
            Me.Personal8.Focus()
        End If
    End Sub

    Private Sub Personal8_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles Personal8.KeyPress
        ' Personal8 goes to Personal9 with no filtering.
        If e.KeyChar = Chr(13) Then
            Me.Personal9.Focus()
        End If
    End Sub

    Private Sub Personal9_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles Personal9.KeyPress
        ' Personal9 hands off to Personal10, the next digit-only field.
        If e.KeyChar = Chr(13) Then
            Me.Personal10.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Uses the same digits-plus-Backspace filter as Personal7; Enter is swallowed but still
    ''' advances to Personal11.
    ''' </summary>
    Private Sub Personal10_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles Personal10.KeyPress
        If (e.KeyChar < Chr(48) Or e.KeyChar > Chr(57)) And e.KeyChar <> ControlChars.Back Then
            e.Handled = True
        End If
        If e.KeyChar = Chr(13) Then
            Me.Personal11.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Third digit-only Personal field. Its Enter target, Personal12, has its own handler near the
    ''' end of the class, which carries the chain on to Personal13.
    ''' </summary>
    Private Sub Personal11_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles Personal11.KeyPress
        If (e.KeyChar < Chr(48) Or e.KeyChar > Chr(57)) And e.KeyChar <> ControlChars.Back Then
            e.Handled = True
        End If
        If e.KeyChar = Chr(13) Then
            Me.Personal12.Focus()
        End If
    End Sub


    ''' <summary>
    ''' Personal13 through Personal25 are plain links: each Enter moves exactly one field forward
    ''' with no filtering.
    ''' </summary>
    Private Sub Personal13_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles Personal13.KeyPress
        If e.KeyChar = Chr(13) Then
            Me.Personal14.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Personal14 to Personal15.
    ''' </summary>
    Private Sub Personal14_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles Personal14.KeyPress
        If e.KeyChar = Chr(13) Then
            Me.Personal15.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Personal15 to Personal16.
    ''' </summary>
    Private Sub Personal15_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles Personal15.KeyPress
        If e.KeyChar = Chr(13) Then
            Me.Personal16.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Personal16 to Personal17.
    ''' </summary>
    Private Sub Personal16_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles Personal16.KeyPress
        If e.KeyChar = Chr(13) Then
            Me.Personal17.Focus()
        End If
    End Sub

    Private Sub Personal17_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles Personal17.KeyPress
        If e.KeyChar = Chr(13) Then
            Me.Personal18.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Personal18 to Personal19.
    ''' </summary>
    Private Sub Personal18_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles Personal18.KeyPress
        If e.KeyChar = Chr(13) Then
            Me.Personal19.Focus()
        End If
    End Sub

    Private Sub Personal19_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles Personal19.KeyPress
        If e.KeyChar = Chr(13) Then
            Me.Personal20.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Personal20 to Personal21.
    ''' </summary>
    Private Sub Personal20_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles Personal20.KeyPress
        If e.KeyChar = Chr(13) Then
            Me.Personal21.Focus()
        End If
    End Sub

    Private Sub Personal21_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles Personal21.KeyPress
        If e.KeyChar = Chr(13) Then
            Me.Personal22.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Personal22 to Personal23.
    ''' </summary>
    Private Sub Personal22_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles Personal22.KeyPress
        If e.KeyChar = Chr(13) Then
            Me.Personal23.Focus()
        End If
    End Sub

    Private Sub Personal23_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles Personal23.KeyPress
        If e.KeyChar = Chr(13) Then
            Me.Personal24.Focus()
        End If
    End Sub

    Private Sub Personal24_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles Personal24.KeyPress
        If e.KeyChar = Chr(13) Then
            Me.Personal25.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Personal25 leads to Personal26, whose handler closes the loop back to Personal1.
    ''' </summary>
    Private Sub Personal25_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles Personal25.KeyPress
        If e.KeyChar = Chr(13) Then
            Me.Personal26.Focus()
        End If
    End Sub

    ''' <summary>
    ''' The Family fields run from 1 to 5 and do not wrap; the last one hands over to the first
    ''' child row.
    ''' </summary>
    Private Sub Family1_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles Family1.KeyPress
        If e.KeyChar = Chr(13) Then
            Me.Family2.Focus()
        End If
    End Sub

    Private Sub Family2_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles Family2.KeyPress
        If e.KeyChar = Chr(13) Then
            Me.Family3.Focus()
        End If
    End Sub

    Private Sub Family3_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles Family3.KeyPress
        If e.KeyChar = Chr(13) Then
            Me.Family4.Focus()
        End If
    End Sub

    Private Sub Family4_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles Family4.KeyPress
        If e.KeyChar = Chr(13) Then
            Me.Family5.Focus()
        End If
    End Sub

    ''' <summary>
    ''' The Family chain ends by sending focus to ChildName1, so entry flows from family details
    ''' into the children section.
    ''' </summary>
    Private Sub Family5_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles Family5.KeyPress
        If e.KeyChar = Chr(13) Then
            Me.ChildName1.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Within a child row, Enter goes from the child's name straight to that child's age field.
    ''' </summary>
    Private Sub ChildName1_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles ChildName1.KeyPress
        If e.KeyChar = Chr(13) Then
            Me.ChildAge1.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Row 2 follows the same name-to-age step as row 1.
    ''' </summary>
    Private Sub ChildName2_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles ChildName2.KeyPress
        If e.KeyChar = Chr(13) Then
            Me.ChildAge2.Focus()
        End If
    End Sub

    Private Sub ChildName3_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles ChildName3.KeyPress
        If e.KeyChar = Chr(13) Then
            Me.ChildAge3.Focus()
        End If
    End Sub

    Private Sub ChildName4_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles ChildName4.KeyPress
        If e.KeyChar = Chr(13) Then
            Me.ChildAge4.Focus()
        End If
    End Sub

    ''' <summary>
    ''' ChildName5 is the last name field; Enter moves to ChildAge5.
    ''' </summary>
    Private Sub ChildName5_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles ChildName5.KeyPress
        If e.KeyChar = Chr(13) Then
            Me.ChildAge5.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Enter on a ChildEdn field jumps to the next child's name, so ChildEdn1 leads into row 2. The
    ''' set stops at ChildEdn4 because its target, ChildName5, is the last row.
    ''' </summary>
    Private Sub ChildEdn1_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles ChildEdn1.KeyPress
        If e.KeyChar = Chr(13) Then
            Me.ChildName2.Focus()
        End If
    End Sub

    Private Sub ChildEdn2_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles ChildEdn2.KeyPress
        If e.KeyChar = Chr(13) Then
            Me.ChildName3.Focus()
        End If
    End Sub

    Private Sub ChildEdn3_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles ChildEdn3.KeyPress
        If e.KeyChar = Chr(13) Then
            Me.ChildName4.Focus()
        End If
    End Sub

    ''' <summary>
    ''' ChildEdn4 links row 4 to row 5, the final child row.
    ''' </summary>
    Private Sub ChildEdn4_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles ChildEdn4.KeyPress
        If e.KeyChar = Chr(13) Then
            Me.ChildName5.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Accepts digits, Backspace and '/', and drops everything else. For example, '/' (code 47)
    ''' sits just below the digit range but matches the third exemption, so Handled stays False and
    ''' the slash is typed.
    ''' </summary>
    Private Sub Official1_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles Official1.KeyPress
        If (e.KeyChar < Chr(48) Or e.KeyChar > Chr(57)) And e.KeyChar <> ControlChars.Back And e.KeyChar <> "/"c Then
            e.Handled = True
        End If
        ' Enter fails all three exemptions and is swallowed, yet focus still moves to Official2.
        If e.KeyChar = Chr(13) Then
            Me.Official2.Focus()
        End If

    End Sub

    ''' <summary>
    ''' Same digits, Backspace and '/' filter as Official1, then on to Official3.
    ''' </summary>
    Private Sub Official2_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles Official2.KeyPress
        If (e.KeyChar < Chr(48) Or e.KeyChar > Chr(57)) And e.KeyChar <> ControlChars.Back And e.KeyChar <> "/"c Then
            e.Handled = True
        End If
        If e.KeyChar = Chr(13) Then
            Me.Official3.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Official3 applies the same filter and leads to Official4.
    ''' </summary>
    Private Sub Official3_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles Official3.KeyPress
        If (e.KeyChar < Chr(48) Or e.KeyChar > Chr(57)) And e.KeyChar <> ControlChars.Back And e.KeyChar <> "/"c Then
            e.Handled = True
        End If
        If e.KeyChar = Chr(13) Then
            Me.Official4.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Official4 uses the same slash-friendly digit filter before passing to Official5.
    ''' </summary>
    Private Sub Official4_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles Official4.KeyPress
        If (e.KeyChar < Chr(48) Or e.KeyChar > Chr(57)) And e.KeyChar <> ControlChars.Back And e.KeyChar <> "/"c Then
            e.Handled = True
        End If
        If e.KeyChar = Chr(13) Then
            Me.Official5.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Official5 filters the same way and advances to Official6.
    ''' </summary>
    Private Sub Official5_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles Official5.KeyPress
        If (e.KeyChar < Chr(48) Or e.KeyChar > Chr(57)) And e.KeyChar <> ControlChars.Back And e.KeyChar <> "/"c Then
            e.Handled = True
        End If
        If e.KeyChar = Chr(13) Then
            Me.Official6.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Official6 is the last slash-filtered field before Official7, which uses a different rule.
    ''' </summary>
    Private Sub Official6_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles Official6.KeyPress
        If (e.KeyChar < Chr(48) Or e.KeyChar > Chr(57)) And e.KeyChar <> ControlChars.Back And e.KeyChar <> "/"c Then
            e.Handled = True
        End If
        If e.KeyChar = Chr(13) Then
            Me.Official7.Focus()
        End If
    End Sub

    ''' <summary>
    ''' The opposite of the other filters: it blocks letters and lets everything else through,
    ''' including digits, punctuation, space, Backspace and Enter.
    ''' </summary>
    Private Sub Official7_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles Official7.KeyPress
        ' Because And binds tighter than Or, this reads as (codes 65 to 90) Or (codes 97 to 122),
        ' the ASCII capital and lower-case letters. For example, 'Z' (90) matches the first pair
        ' and is blocked, while '[' (91) and '`' (96) fall in the gap between the pairs and are
        ' kept.
        If (e.KeyChar > Chr(64) And e.KeyChar < Chr(91) Or e.KeyChar > Chr(96) And e.KeyChar < Chr(123)) Then
            e.Handled = True
        Else
            ' Handled already starts False on each KeyPress, so this branch simply leaves the
            ' character to the text box.
            e.Handled = False
        End If

        ' Enter is not a letter, so it both reaches Official7 and moves focus to Official8.
        If e.KeyChar = Chr(13) Then
            Me.Official8.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Works like the digit filters but allows '_' (code 95) as the extra character instead of '/'.
    ''' A '/' typed here is dropped.
    ''' </summary>
    Private Sub Official8_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles Official8.KeyPress
        If (e.KeyChar < Chr(48) Or e.KeyChar > Chr(57)) And e.KeyChar <> ControlChars.Back And e.KeyChar <> "_"c Then
            e.Handled = True
        End If
        If e.KeyChar = Chr(13) Then
            Me.Official9.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Official9 returns to the digits, Backspace and '/' rule.
    ''' </summary>
    Private Sub Official9_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles Official9.KeyPress
        If (e.KeyChar < Chr(48) Or e.KeyChar > Chr(57)) And e.KeyChar <> ControlChars.Back And e.KeyChar <> "/"c Then
            e.Handled = True
        End If
        If e.KeyChar = Chr(13) Then
            Me.Official10.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Official10 uses the same rule as Official9 and leads into Official11.
    ''' </summary>
    Private Sub Official10_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles Official10.KeyPress
        If (e.KeyChar < Chr(48) Or e.KeyChar > Chr(57)) And e.KeyChar <> ControlChars.Back And e.KeyChar <> "/"c Then
            e.Handled = True
        End If
        If e.KeyChar = Chr(13) Then
            Me.Official11.Focus()
        End If
    End Sub

    ''' <summary>
    ''' From Official11 onward there is no filtering; Enter alone advances to Official12, and
    ''' Official12 hands on to Official13.
    ''' </summary>
    Private Sub Official11_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles Official11.KeyPress
        If e.KeyChar = Chr(13) Then
            Me.Official12.Focus()
        End If
    End Sub

    Private Sub Official12_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles Official12.KeyPress
        If e.KeyChar = Chr(13) Then
            Me.Official13.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Each ...No field pairs with its ...Amt field, so Enter on the number jumps to the amount
    ''' that goes with it.
    ''' </summary>
    Private Sub GpfNo_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles GpfNo.KeyPress
        If e.KeyChar = Chr(13) Then
            Me.GpfAmt.Focus()
        End If
    End Sub

    ''' <summary>
    ''' FbsNo pairs with FbsAmt.
    ''' </summary>
    Private Sub FbsNo_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles FbsNo.KeyPress
        If e.KeyChar = Chr(13) Then
            Me.FbsAmt.Focus()
        End If
    End Sub

    ''' <summary>
    ''' HbaNo pairs with HbaAmt.
    ''' </summary>
    Private Sub HbaNo_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles HbaNo.KeyPress
        If e.KeyChar = Chr(13) Then
            Me.HbaAmt.Focus()
        End If
    End Sub

    ''' <summary>
    ''' There are seven SliNO fields, and each points to the SliAmt with the same index, so SliNO1
    ''' goes to SliAmt1.
    ''' </summary>
    Private Sub SliNO1_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles SliNO1.KeyPress
        If e.KeyChar = Chr(13) Then
            Me.SliAmt1.Focus()
        End If
    End Sub

    Private Sub SliNO2_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles SliNO2.KeyPress
        If e.KeyChar = Chr(13) Then
            Me.SliAmt2.Focus()
        End If
    End Sub

    Private Sub SliNO3_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles SliNO3.KeyPress
        If e.KeyChar = Chr(13) Then
            Me.SliAmt3.Focus()
        End If
    End Sub

    Private Sub SliNO4_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles SliNO4.KeyPress
        If e.KeyChar = Chr(13) Then
            Me.SliAmt4.Focus()
        End If
    End Sub

    ''' <summary>
    ''' SliNO5 leads to SliAmt5; the index always matches.
    ''' </summary>
    Private Sub SliNO5_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles SliNO5.KeyPress
        If e.KeyChar = Chr(13) Then
            Me.SliAmt5.Focus()
        End If
    End Sub

    Private Sub SliNO6_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles SliNO6.KeyPress
        If e.KeyChar = Chr(13) Then
            Me.SliAmt6.Focus()
        End If
    End Sub

    Private Sub SliNO7_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles SliNO7.KeyPress
        If e.KeyChar = Chr(13) Then
            Me.SliAmt7.Focus()
        End If
    End Sub

    ''' <summary>
    ''' GisNo pairs with GisAmt, following the same number-to-amount rule.
    ''' </summary>
    Private Sub GisNo_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles GisNo.KeyPress
        If e.KeyChar = Chr(13) Then
            Me.GisAmt.Focus()
        End If
    End Sub

    ''' <summary>
    ''' The ten LicNo fields follow the same index-for-index pattern into LicAmt1 through LicAmt10.
    ''' </summary>
    Private Sub LicNo1_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles LicNo1.KeyPress
        If e.KeyChar = Chr(13) Then
            Me.LicAmt1.Focus()
        End If
    End Sub

    Private Sub LicNo2_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles LicNo2.KeyPress
        If e.KeyChar = Chr(13) Then
            Me.LicAmt2.Focus()
        End If
    End Sub

    Private Sub LicNo3_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles LicNo3.KeyPress
        If e.KeyChar = Chr(13) Then
            Me.LicAmt3.Focus()
        End If
    End Sub

    Private Sub LicNo4_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles LicNo4.KeyPress
        If e.KeyChar = Chr(13) Then
            Me.LicAmt4.Focus()
        End If
    End Sub

    Private Sub LicNo5_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles LicNo5.KeyPress
        If e.KeyChar = Chr(13) Then
            Me.LicAmt5.Focus()
        End If
    End Sub

    ''' <summary>
    ''' LicNo6 leads to LicAmt6.
    ''' </summary>
    Private Sub LicNo6_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles LicNo6.KeyPress
        If e.KeyChar = Chr(13) Then
            Me.LicAmt6.Focus()
        End If
    End Sub

    Private Sub LicNo7_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles LicNo7.KeyPress
        If e.KeyChar = Chr(13) Then
            Me.LicAmt7.Focus()
        End If
    End Sub

    Private Sub LicNo8_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles LicNo8.KeyPress
        If e.KeyChar = Chr(13) Then
            Me.LicAmt8.Focus()
        End If
    End Sub

    Private Sub LicNo9_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles LicNo9.KeyPress
        If e.KeyChar = Chr(13) Then
            Me.LicAmt9.Focus()
        End If
    End Sub

    ''' <summary>
    ''' LicNo10 is the last pair, leading to LicAmt10.
    ''' </summary>
    Private Sub LicNo10_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles LicNo10.KeyPress
        If e.KeyChar = Chr(13) Then
            Me.LicAmt10.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Fills the step after Personal11: Enter here continues the Personal chain at Personal13.
    ''' </summary>
    Private Sub Personal12_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles Personal12.KeyPress
        If e.KeyChar = Chr(13) Then
            Me.Personal13.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Start of the Personal chain: Personal1 hands off to Personal2.
    ''' </summary>
    Private Sub Personal1_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles Personal1.KeyPress
        If e.KeyChar = Chr(13) Then
            Me.Personal2.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Enter on the last Personal field wraps back to Personal1, so repeated Enter presses cycle
    ''' through all 26 Personal fields indefinitely.
    ''' </summary>
    Private Sub Personal26_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles Personal26.KeyPress
        If e.KeyChar = Chr(13) Then
            Me.Personal1.Focus()
        End If
    End Sub


End Class
