' Code-behind for an on-screen version of the 1099-A form, where most work is handed to the shared
' helpers in ObjFrm. Each input box gets focus and blur colouring from ObjFrm. Amount and date
' boxes accept only digits, '.' and backspace while typing, and are normalised or checked when
' focus leaves. Paired tick boxes (Void/Corrected and the two borrower-liability boxes) act as
' either-or choices: marking one clears its partner before ObjFrm.mouse_click sets the new text.
' The form load shows or hides two frames based on the print-mode choice on FormPrintForm.
Imports SolleRex.ObjFrm
Public Class Frm1099A
    ''' <summary>
    ''' Lets the user drag the window by this picture. After the mouse capture is released, the
    ''' window is sent a non-client left-button-down with hit-test code 2 (caption), so Windows runs
    ''' its normal title-bar drag.
    ''' </summary>
    Private Sub PictureBox1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox1.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            ObjFrm.ReleaseCapture()
            ObjFrm.SendMessage(Me.Handle.ToInt32, &HA1, 2, 0) ' &HA1 = WM_NCLBUTTONDOWN
        End If
    End Sub
    Private Sub Save_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Save.Click
        ' Saving is done by ObjFrm, keyed on IDFORM and the text of the currently selected tree
        ' node. Whatever that node shows at click time decides where the data is filed.
        ObjFrm.bt_save_Form(IDFORM, ObjFrm.treenode.Text)
    End Sub
    Private Sub closeform_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles closeform.Click
        ' Both close controls go through the same ObjFrm routine, so any close-time handling stays
        ' in one place.
        ObjFrm.CloseCurrentForm(Me)
    End Sub
    Private Sub bt_close_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt_close.Click
        ObjFrm.CloseCurrentForm(Me)
    End Sub
    Private Sub Void_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Void.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(Void)
    End Sub
    ''' <summary>
    ''' Handles keyboard input on the Void tick box. A typed 'X' (88) is swallowed. Control
    ''' character 19, Escape (27) and Enter (13) pass through untouched. Any other key is turned
    ''' into 'X', Corrected is cleared so only one of the pair stays marked, and Void's current text
    ''' goes through ObjFrm.mouse_click.
    ''' </summary>
    Private Sub Void_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Void.KeyPress
        If Asc(e.KeyChar) = 88 Then
            e.KeyChar = ""
        ElseIf Asc(e.KeyChar) = 19 Or Asc(e.KeyChar) = 27 Or Asc(e.KeyChar) = 13 Then
            Exit Sub
        Else
            e.KeyChar = "X"
            Corrected.Text = ""
            ' Unlike the mouse path, this passes Void's existing text to mouse_click rather than
            ' an empty string.
            Void.Text = ObjFrm.mouse_click(Void.Text)
        End If
    End Sub
    Private Sub Void_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Void.LostFocus
        ObjFrm.CTL_LOSTFOCUS_COLOR(Void)
        ' Trimming on exit strips padding, so later checks see just the mark or nothing.
        Void.Text = Void.Text.Trim
    End Sub
    Private Sub Void_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Void.MouseUp
        If e.Button = Windows.Forms.MouseButtons.Left Then
            ' Void is blanked first, so mouse_click always receives an empty string here, whatever
            ' the box held before the click.
            Void.Text = ""
            ' Clearing the partner keeps Void and Corrected mutually exclusive.
            Corrected.Text = ""
            Void.Text = ObjFrm.mouse_click(Void.Text)
        End If
    End Sub
    Private Sub Corrected_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Corrected.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(Corrected)
    End Sub
    ''' <summary>
    ''' Mirror of the Void key handler with the roles swapped. Any key other than 'X', 19, 27 or 13
    ''' marks Corrected and clears Void.
    ''' </summary>
    Private Sub Corrected_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Corrected.KeyPress
        If Asc(e.KeyChar) = 88 Then
            e.KeyChar = ""
        ElseIf Asc(e.KeyChar) = 19 Or Asc(e.KeyChar) = 27 Or Asc(e.KeyChar) = 13 Then
            Exit Sub
        Else
            e.KeyChar = "X"
            Void.Text = ""
            Corrected.Text = ObjFrm.mouse_click(Corrected.Text)
        End If
    End Sub
    Private Sub Corrected_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Corrected.LostFocus
        ObjFrm.CTL_LOSTFOCUS_COLOR(Corrected)
        Corrected.Text = Corrected.Text.Trim
    End Sub
    Private Sub Corrected_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Corrected.MouseUp
        If e.Button = Windows.Forms.MouseButtons.Left Then
            ' Both boxes are blanked before the call, so Corrected is always built from an empty
            ' string and Void ends up unmarked.
            Void.Text = ""
            Corrected.Text = ""
            Corrected.Text = ObjFrm.mouse_click(Corrected.Text)
        End If
    End Sub
    Private Sub AccountNumber_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles AccountNumber.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(AccountNumber)
    End Sub
    Private Sub AccountNumber_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles AccountNumber.LostFocus
        ' Leaving the account box uses the _FORM variant of the blur colouring, as the other
        ' text-entry boxes do. The tick boxes use plain CTL_LOSTFOCUS_COLOR.
        ObjFrm.CTL_LOSTFOCUS_COLOR_FORM(AccountNumber)
    End Sub
    Private Sub DD_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles DD.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(DD)
    End Sub
    Private Sub DD_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles DD.KeyPress
        ' Allows ASCII digits 48–57, '.' (46) and backspace (8). Any other character is replaced
        ' with an empty value, so letters are blocked at the keystroke. Pasted text does not pass
        ' through this filter.
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 8 Then
            Exit Sub
        Else
            e.KeyChar = ""
        End If
    End Sub
    Private Sub DD_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles DD.LostFocus
        ObjFrm.CTL_LOSTFOCUS_COLOR_FORM(DD)
        ' The day value is checked only after the colour is restored, once the user has left the
        ' box.
        ObjFrm.checkDay(DD)
    End Sub
    Private Sub MM_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles MM.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(MM)
    End Sub
    Private Sub MM_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles MM.KeyPress
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 8 Then
            Exit Sub
        Else
            e.KeyChar = ""
        End If
    End Sub
    Private Sub MM_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles MM.LostFocus
        ObjFrm.CTL_LOSTFOCUS_COLOR_FORM(MM)
        ' Runs the month check on exit, following the same colour-then-check order as the day box.
        ObjFrm.checkMonth(MM)
    End Sub
    Private Sub YYYY_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles YYYY.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(YYYY)
    End Sub
    Private Sub YYYY_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles YYYY.KeyPress
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 8 Then
            Exit Sub
        Else
            e.KeyChar = ""
        End If
    End Sub
    Private Sub YYYY_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles YYYY.LostFocus
        ObjFrm.CTL_LOSTFOCUS_COLOR_FORM(YYYY)
        ' Runs the year check on exit; the year box has the same key filter as the day and month
        ' boxes.
        ObjFrm.checkYear(YYYY)
    End Sub
    Private Sub DescriptionOfProperty_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles DescriptionOfProperty.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(DescriptionOfProperty)
    End Sub
    Private Sub DescriptionOfProperty_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles DescriptionOfProperty.LostFocus
        ObjFrm.CTL_LOSTFOCUS_COLOR_FORM(DescriptionOfProperty)
    End Sub
    Private Sub FairMarketValueOfProperty_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles FairMarketValueOfProperty.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(FairMarketValueOfProperty)
    End Sub
    Private Sub FairMarketValueOfProperty_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles FairMarketValueOfProperty.KeyPress
        ' The amount boxes share the date boxes' filter, so a value like "1250.75" can be typed
        ' but "$1,250" cannot.
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 8 Then
            Exit Sub
        Else
            e.KeyChar = ""
        End If
    End Sub
    Private Sub FairMarketValueOfProperty_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles FairMarketValueOfProperty.LostFocus
        ' The amount is passed to ObjFrm.change_number before the colour is reset, so the
        ' reformatting is applied while the box is still being left.
        ObjFrm.change_number(FairMarketValueOfProperty)
        ObjFrm.CTL_LOSTFOCUS_COLOR_FORM(FairMarketValueOfProperty)
    End Sub
    Private Sub BalanceOfPrincipalOutstanding_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles BalanceOfPrincipalOutstanding.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(BalanceOfPrincipalOutstanding)
    End Sub
    Private Sub BalanceOfPrincipalOutstanding_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles BalanceOfPrincipalOutstanding.KeyPress
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 8 Then
            Exit Sub
        Else
            e.KeyChar = ""
        End If
    End Sub
    Private Sub BalanceOfPrincipalOutstanding_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles BalanceOfPrincipalOutstanding.LostFocus
        ' Same order as the fair-market-value box: number conversion first, then colouring.
        ObjFrm.change_number(BalanceOfPrincipalOutstanding)
        ObjFrm.CTL_LOSTFOCUS_COLOR_FORM(BalanceOfPrincipalOutstanding)
    End Sub
    Private Sub WasBorrowerPersonallyLiableforRepaymentOfTheDebt_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles WasBorrowerPersonallyLiableforRepaymentOfTheDebt.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(WasBorrowerPersonallyLiableforRepaymentOfTheDebt)
    End Sub
    ''' <summary>
    ''' Key handler for the first borrower-liability box, following the Void/Corrected pattern.
    ''' Marking this box clears the box whose name ends in 1, so the borrower can be marked on only
    ''' one of the pair.
    ''' </summary>
    Private Sub WasBorrowerPersonallyLiableforRepaymentOfTheDebt_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles WasBorrowerPersonallyLiableforRepaymentOfTheDebt.KeyPress
        If Asc(e.KeyChar) = 88 Then
            e.KeyChar = ""
        ElseIf Asc(e.KeyChar) = 19 Or Asc(e.KeyChar) = 27 Or Asc(e.KeyChar) = 13 Then
            Exit Sub
        Else
            e.KeyChar = "X"
            WasBorrowerPersonallyLiableforRepaymentOfTheDebt1.Text = ""
            WasBorrowerPersonallyLiableforRepaymentOfTheDebt.Text = ObjFrm.mouse_click(WasBorrowerPersonallyLiableforRepaymentOfTheDebt.Text)
        End If
    End Sub
    Private Sub WasBorrowerPersonallyLiableforRepaymentOfTheDebt_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles WasBorrowerPersonallyLiableforRepaymentOfTheDebt.LostFocus
        ' Unlike Void and Corrected, the liability boxes are not trimmed on exit; only the colour
        ' is restored.
        ObjFrm.CTL_LOSTFOCUS_COLOR(WasBorrowerPersonallyLiableforRepaymentOfTheDebt)
    End Sub
    Private Sub WasBorrowerPersonallyLiableforRepaymentOfTheDebt_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles WasBorrowerPersonallyLiableforRepaymentOfTheDebt.MouseUp
        If e.Button = Windows.Forms.MouseButtons.Left Then
            ' Blanks both boxes before the call, so mouse_click gets an empty string and the
            ' partner box ends up unmarked.
            WasBorrowerPersonallyLiableforRepaymentOfTheDebt.Text = ""
            WasBorrowerPersonallyLiableforRepaymentOfTheDebt1.Text = ""
            WasBorrowerPersonallyLiableforRepaymentOfTheDebt.Text = ObjFrm.mouse_click(WasBorrowerPersonallyLiableforRepaymentOfTheDebt.Text)
        End If
    End Sub
    Private Sub WasBorrowerPersonallyLiableforRepaymentOfTheDebt1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles WasBorrowerPersonallyLiableforRepaymentOfTheDebt1.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(WasBorrowerPersonallyLiableforRepaymentOfTheDebt1)
    End Sub

    ''' <summary>
    ''' Partner of the first liability box. A non-special key marks this box and clears the first
    ''' one.
    ''' </summary>
    Private Sub WasBorrowerPersonallyLiableforRepaymentOfTheDebt1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles WasBorrowerPersonallyLiableforRepaymentOfTheDebt1.KeyPress
        If Asc(e.KeyChar) = 88 Then
            e.KeyChar = ""
        ElseIf Asc(e.KeyChar) = 19 Or Asc(e.KeyChar) = 27 Or Asc(e.KeyChar) = 13 Then
            Exit Sub
        Else
            e.KeyChar = "X"
            WasBorrowerPersonallyLiableforRepaymentOfTheDebt.Text = ""
            WasBorrowerPersonallyLiableforRepaymentOfTheDebt1.Text = ObjFrm.mouse_click(WasBorrowerPersonallyLiableforRepaymentOfTheDebt1.Text)
        End If
    End Sub
    Private Sub WasBorrowerPersonallyLiableforRepaymentOfTheDebt1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles WasBorrowerPersonallyLiableforRepaymentOfTheDebt1.LostFocus
        ObjFrm.CTL_LOSTFOCUS_COLOR(WasBorrowerPersonallyLiableforRepaymentOfTheDebt1)
    End Sub
    Private Sub WasBorrowerPersonallyLiableforRepaymentOfTheDebt1_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles WasBorrowerPersonallyLiableforRepaymentOfTheDebt1.MouseUp
        If e.Button = Windows.Forms.MouseButtons.Left Then
            ' Both liability boxes are emptied before the call, so this box's new text is always
            ' built from an empty string.
            WasBorrowerPersonallyLiableforRepaymentOfTheDebt.Text = ""
            WasBorrowerPersonallyLiableforRepaymentOfTheDebt1.Text = ""
            WasBorrowerPersonallyLiableforRepaymentOfTheDebt1.Text = ObjFrm.mouse_click(WasBorrowerPersonallyLiableforRepaymentOfTheDebt1.Text)
        End If
    End Sub
    Private Sub Reset_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Reset.Click
        ' Clearing every field is delegated to ObjFrm.BlankForm, which is given the whole form.
        ObjFrm.BlankForm(Me)
    End Sub
    Private Sub Frm1099A_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Reads the radio button on the shared My.Forms instance of FormPrintForm, so the state
        ' set there before this form opens decides the layout. When pre-formatted printing is
        ' chosen, both frames are shown; otherwise both are hidden.
        If My.Forms.FormPrintForm.RadioPreFormatted.Checked = True Then
            Frame1_1.Visible = True
            Frame1_2.Visible = True
        Else
            Frame1_1.Visible = False
            Frame1_2.Visible = False
        End If
    End Sub
End Class
