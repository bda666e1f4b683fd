' Handles keyboard, mouse and focus events for the entry boxes of Frm1099LTC, passing nearly every
' step to the shared ObjFrm helper. Mark boxes (Void/Corrected, ReimbursedAmount/PerDiem,
' TerminallyIll/ChronicallyIll, and QualifiedContract on its own) take a mark from a left click or
' a keystroke, and marking one member of a pair through these handlers empties its partner.
' Numeric boxes (DD, MM, YYYY and the two benefit amounts) filter keystrokes to digits, a period
' and Backspace, then pass the control to an ObjFrm check or number routine when focus leaves.
' Most boxes pair a CTL_GOTFOCUS_COLOR call on entry with a lost-focus call. At load the form
' shows or hides Frame1_1 and Frame1_2 based on the print-format choice on FormPrintForm.
Partial Public Class Frm1099LTC
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Mark boxes call CTL_LOSTFOCUS_COLOR and then trim their text, while the text, date and
    ''' amount boxes call CTL_LOSTFOCUS_COLOR_FORM and do no trimming in these handlers.
    ''' </summary>
    Private Sub Void_LostFocus(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Void.LostFocus
        ObjFrm.CTL_LOSTFOCUS_COLOR(Void)
        Void.Text = Void.Text.Trim
    End Sub

    Private Sub Void_MouseUp(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles Void.MouseUp
        ' Only the left button marks. Other buttons leave both boxes untouched.
        If eventArgs.Button = MouseButtons.Left Then
            ' Both Void and Corrected are emptied before the new mark is set, so the pair never
            ' keeps an old mark. Because Void.Text is blank at this point, mouse_click is always
            ' passed an empty string here.
            Void.Text = ""
            Corrected.Text = ""
            Void.Text = ObjFrm.mouse_click(Void.Text)
        End If
    End Sub

    Private Sub Corrected_GotFocus(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Corrected.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(Corrected)
    End Sub

    Private Sub Corrected_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Corrected.KeyPress
        ' Asc 88 is an uppercase X. It is replaced by ChrW(0), so typing X over an existing mark
        ' adds no character.
        If Asc(eventArgs.KeyChar) = 88 Then
            eventArgs.KeyChar = ChrW(0)
        Else
            ' Ctrl+S (19), Escape (27) and Enter (13) are left unchanged and touch neither box, so
            ' these keys pass through without marking.
            If Asc(eventArgs.KeyChar) = 19 Or Asc(eventArgs.KeyChar) = 27 Or Asc(eventArgs.KeyChar) = 13 Then Exit Sub
            ' Any other key, including a lowercase x or a digit, is turned into X. Example:
            ' pressing 'a' while Void holds a mark empties Void and replaces Corrected.Text with
            ' what mouse_click returns for Corrected's current text.
            eventArgs.KeyChar = "X"c
            Void.Text = ""
            Corrected.Text = ObjFrm.mouse_click(Corrected.Text)
        End If
    End Sub

    Private Sub Corrected_LostFocus(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Corrected.LostFocus
        ObjFrm.CTL_LOSTFOCUS_COLOR(Corrected)
        Corrected.Text = Corrected.Text.Trim
    End Sub

    Private Sub Corrected_MouseUp(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles Corrected.MouseUp
        If eventArgs.Button = MouseButtons.Left Then
            Void.Text = ""
            Corrected.Text = ""
            ' Corrected was emptied on the line above, so mouse_click gets an empty string, the
            ' same input as the Void click handler.
            Corrected.Text = ObjFrm.mouse_click(Corrected.Text)
        End If
    End Sub

    Private Sub AccountNumber_GotFocus(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles AccountNumber.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(AccountNumber)
    End Sub

    Private Sub AccountNumber_LostFocus(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles AccountNumber.LostFocus
        ' AccountNumber has no key filter in these handlers, so whatever is typed stays as
        ' entered.
        ObjFrm.CTL_LOSTFOCUS_COLOR_FORM(AccountNumber)
    End Sub

    Private Sub DD_GotFocus(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles DD.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(DD)
    End Sub

    Private Sub DD_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles DD.KeyPress
        ' Accepts only codes 48 to 57 (digits 0 to 9), 46 (period) and 8 (Backspace), and cancels
        ' every other key by setting KeyChar to ChrW(0). Example: typing "1a5" leaves "15".
        If (Asc(eventArgs.KeyChar) >= 48 And Asc(eventArgs.KeyChar) <= 57) Or (Asc(eventArgs.KeyChar) = 46) Or (Asc(eventArgs.KeyChar) = 8) Then Exit Sub
        eventArgs.KeyChar = ChrW(0)
    End Sub

    Private Sub DD_LostFocus(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles DD.LostFocus
        ObjFrm.CTL_LOSTFOCUS_COLOR_FORM(DD)
        ' The filter above limits characters only, not length or value, so text such as "99" or
        ' "1.5" can still reach ObjFrm.checkDay. The control itself is passed, not its text.
        Call ObjFrm.checkDay(DD)
    End Sub

    Private Sub MM_GotFocus(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MM.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(MM)
    End Sub

    Private Sub MM_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles MM.KeyPress
        ' Same digit, period and Backspace filter as DD.
        If (Asc(eventArgs.KeyChar) >= 48 And Asc(eventArgs.KeyChar) <= 57) Or (Asc(eventArgs.KeyChar) = 46) Or (Asc(eventArgs.KeyChar) = 8) Then Exit Sub
        eventArgs.KeyChar = ChrW(0)
    End Sub

    Private Sub MM_LostFocus(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MM.LostFocus
        ObjFrm.CTL_LOSTFOCUS_COLOR_FORM(MM)
        ' Each date part is handed to its own ObjFrm check only when that box loses focus. Day,
        ' month and year are never checked together here.
        Call ObjFrm.checkMonth(MM)
    End Sub

    Private Sub YYYY_GotFocus(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles YYYY.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(YYYY)
    End Sub

    Private Sub YYYY_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles YYYY.KeyPress
        If (Asc(eventArgs.KeyChar) >= 48 And Asc(eventArgs.KeyChar) <= 57) Or (Asc(eventArgs.KeyChar) = 46) Or (Asc(eventArgs.KeyChar) = 8) Then Exit Sub
        eventArgs.KeyChar = ChrW(0)
    End Sub

    Private Sub YYYY_LostFocus(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles YYYY.LostFocus
        ObjFrm.CTL_LOSTFOCUS_COLOR_FORM(YYYY)
        ' The year goes to ObjFrm.checkYear after CTL_LOSTFOCUS_COLOR_FORM, in the same order as
        ' the day and month boxes.
        Call ObjFrm.checkYear(YYYY)
    End Sub

    Private Sub AcceleratedDeathBenefitsPaid_GotFocus(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles AcceleratedDeathBenefitsPaid.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(AcceleratedDeathBenefitsPaid)
    End Sub

    Private Sub AcceleratedDeathBenefitsPaid_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles AcceleratedDeathBenefitsPaid.KeyPress
        ' A minus sign or comma typed here is dropped, so amounts can only be entered unsigned and
        ' without grouping separators.
        If (Asc(eventArgs.KeyChar) >= 48 And Asc(eventArgs.KeyChar) <= 57) Or (Asc(eventArgs.KeyChar) = 46) Or (Asc(eventArgs.KeyChar) = 8) Then Exit Sub
        eventArgs.KeyChar = ChrW(0)
    End Sub

    Private Sub AcceleratedDeathBenefitsPaid_LostFocus(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles AcceleratedDeathBenefitsPaid.LostFocus
        ObjFrm.CTL_LOSTFOCUS_COLOR_FORM(AcceleratedDeathBenefitsPaid)
        ' ObjFrm.change_number runs only when focus leaves, not on each keystroke, so the text
        ' stays exactly as typed while the box has focus.
        Call ObjFrm.change_number(AcceleratedDeathBenefitsPaid)
    End Sub

    Private Sub GrossLongTermCareBenefitsPaid_GotFocus(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles GrossLongTermCareBenefitsPaid.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(GrossLongTermCareBenefitsPaid)
    End Sub

    Private Sub GrossLongTermCareBenefitsPaid_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles GrossLongTermCareBenefitsPaid.KeyPress
        If (Asc(eventArgs.KeyChar) >= 48 And Asc(eventArgs.KeyChar) <= 57) Or (Asc(eventArgs.KeyChar) = 46) Or (Asc(eventArgs.KeyChar) = 8) Then Exit Sub
        eventArgs.KeyChar = ChrW(0)
    End Sub

    Private Sub GrossLongTermCareBenefitsPaid_LostFocus(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles GrossLongTermCareBenefitsPaid.LostFocus
        ObjFrm.CTL_LOSTFOCUS_COLOR_FORM(GrossLongTermCareBenefitsPaid)
        ' Both benefit amounts go through the same change_number call, so any change to amount
        ' handling there affects both boxes.
        Call ObjFrm.change_number(GrossLongTermCareBenefitsPaid)
    End Sub

    Private Sub InsuredCity_GotFocus(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles InsuredCity.GotFocus
        ' The insured name, street address, city, state, zip code and social security number boxes
        ' only pair CTL_GOTFOCUS_COLOR with CTL_LOSTFOCUS_COLOR_FORM in these handlers. They do no
        ' filtering or checking here.
        ObjFrm.CTL_GOTFOCUS_COLOR(InsuredCity)
    End Sub

    Private Sub InsuredCity_LostFocus(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles InsuredCity.LostFocus
        ObjFrm.CTL_LOSTFOCUS_COLOR_FORM(InsuredCity)
    End Sub

    Private Sub InsuredOfName_GotFocus(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles InsuredOfName.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(InsuredOfName)
    End Sub

    Private Sub InsuredOfName_LostFocus(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles InsuredOfName.LostFocus
        ObjFrm.CTL_LOSTFOCUS_COLOR_FORM(InsuredOfName)
    End Sub

    Private Sub InsuredOfStreetaddress_GotFocus(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles InsuredOfStreetaddress.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(InsuredOfStreetaddress)
    End Sub

    Private Sub InsuredOfStreetaddress_LostFocus(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles InsuredOfStreetaddress.LostFocus
        ObjFrm.CTL_LOSTFOCUS_COLOR_FORM(InsuredOfStreetaddress)

    End Sub

    Private Sub InsuredSocialSecurityNo_GotFocus(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles InsuredSocialSecurityNo.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(InsuredSocialSecurityNo)
    End Sub

    Private Sub InsuredSocialSecurityNo_LostFocus(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles InsuredSocialSecurityNo.LostFocus
        ObjFrm.CTL_LOSTFOCUS_COLOR_FORM(InsuredSocialSecurityNo)
    End Sub

    Private Sub InsuredState_GotFocus(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles InsuredState.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(InsuredState)
    End Sub

    Private Sub InsuredState_LostFocus(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles InsuredState.LostFocus
        ObjFrm.CTL_LOSTFOCUS_COLOR_FORM(InsuredState)
    End Sub

    Private Sub InsuredZipcode_GotFocus(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles InsuredZipcode.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(InsuredZipcode)
    End Sub

    Private Sub InsuredZipcode_LostFocus(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles InsuredZipcode.LostFocus
        ObjFrm.CTL_LOSTFOCUS_COLOR_FORM(InsuredZipcode)
    End Sub

    Private Sub ReimbursedAmount_GotFocus(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ReimbursedAmount.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(ReimbursedAmount)
    End Sub

    Private Sub ReimbursedAmount_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles ReimbursedAmount.KeyPress
        ' Same key rule as Corrected. Capital X is dropped, Ctrl+S, Escape and Enter pass through,
        ' and any other key becomes X.
        If Asc(eventArgs.KeyChar) = 88 Then
            eventArgs.KeyChar = ChrW(0)
        Else
            If Asc(eventArgs.KeyChar) = 19 Or Asc(eventArgs.KeyChar) = 27 Or Asc(eventArgs.KeyChar) = 13 Then Exit Sub
            eventArgs.KeyChar = "X"c
            ' ReimbursedAmount and PerDiem form an either-or pair, so marking this box empties
            ' PerDiem.
            PerDiem.Text = ""
            ReimbursedAmount.Text = ObjFrm.mouse_click(ReimbursedAmount.Text)
        End If
    End Sub

    Private Sub ReimbursedAmount_LostFocus(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ReimbursedAmount.LostFocus
        ObjFrm.CTL_LOSTFOCUS_COLOR(ReimbursedAmount)
        ReimbursedAmount.Text = ReimbursedAmount.Text.Trim
    End Sub

    Private Sub ReimbursedAmount_MouseUp(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles ReimbursedAmount.MouseUp
        If eventArgs.Button = MouseButtons.Left Then
            ' Here the clicked box is emptied before its partner, the reverse of the PerDiem
            ' handler. The order has no effect because both are empty before mouse_click is called
            ' with "".
            ReimbursedAmount.Text = ""
            PerDiem.Text = ""
            ReimbursedAmount.Text = ObjFrm.mouse_click(ReimbursedAmount.Text)
        End If
    End Sub

    Private Sub PerDiem_GotFocus(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles PerDiem.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(PerDiem)
    End Sub

    Private Sub PerDiem_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles PerDiem.KeyPress
        If Asc(eventArgs.KeyChar) = 88 Then
            eventArgs.KeyChar = ChrW(0)
        Else
            If Asc(eventArgs.KeyChar) = 19 Or Asc(eventArgs.KeyChar) = 27 Or Asc(eventArgs.KeyChar) = 13 Then Exit Sub
            eventArgs.KeyChar = "X"c
            ' Mirrors ReimbursedAmount. Marking PerDiem empties ReimbursedAmount, so the pair's
            ' two routes cannot leave both marked.
            ReimbursedAmount.Text = ""
            PerDiem.Text = ObjFrm.mouse_click(PerDiem.Text)
        End If
    End Sub

    Private Sub PerDiem_LostFocus(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles PerDiem.LostFocus
        ObjFrm.CTL_LOSTFOCUS_COLOR(PerDiem)
        PerDiem.Text = PerDiem.Text.Trim
    End Sub

    Private Sub PerDiem_MouseUp(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles PerDiem.MouseUp
        If eventArgs.Button = MouseButtons.Left Then
            ' Emptying both boxes before the call means mouse_click always starts from an empty
            ' string for PerDiem too.
            ReimbursedAmount.Text = ""
            PerDiem.Text = ""
            PerDiem.Text = ObjFrm.mouse_click(PerDiem.Text)
        End If
    End Sub


    Private Sub TerminallyIll_GotFocus(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TerminallyIll.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(TerminallyIll)
    End Sub

    Private Sub TerminallyIll_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles TerminallyIll.KeyPress
        If Asc(eventArgs.KeyChar) = 88 Then
            eventArgs.KeyChar = ChrW(0)
        Else
            If Asc(eventArgs.KeyChar) = 19 Or Asc(eventArgs.KeyChar) = 27 Or Asc(eventArgs.KeyChar) = 13 Then Exit Sub
            eventArgs.KeyChar = "X"c
            ' TerminallyIll and ChronicallyIll form an either-or pair, so marking this box empties
            ' ChronicallyIll first.
            ChronicallyIll.Text = ""
            TerminallyIll.Text = ObjFrm.mouse_click(TerminallyIll.Text)
        End If
    End Sub

    Private Sub TerminallyIll_LostFocus(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TerminallyIll.LostFocus
        ObjFrm.CTL_LOSTFOCUS_COLOR(TerminallyIll)
        TerminallyIll.Text = TerminallyIll.Text.Trim
    End Sub

    Private Sub TerminallyIll_MouseUp(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles TerminallyIll.MouseUp
        If eventArgs.Button = MouseButtons.Left Then
            ' Both boxes end empty before mouse_click is called with "".
            TerminallyIll.Text = ""
            ChronicallyIll.Text = ""
            TerminallyIll.Text = ObjFrm.mouse_click(TerminallyIll.Text)
        End If
    End Sub

    Private Sub ChronicallyIll_GotFocus(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ChronicallyIll.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(ChronicallyIll)
    End Sub

    Private Sub ChronicallyIll_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles ChronicallyIll.KeyPress
        If Asc(eventArgs.KeyChar) = 88 Then
            eventArgs.KeyChar = ChrW(0)
        Else
            If Asc(eventArgs.KeyChar) = 19 Or Asc(eventArgs.KeyChar) = 27 Or Asc(eventArgs.KeyChar) = 13 Then Exit Sub
            eventArgs.KeyChar = "X"c
            ' Mirrors TerminallyIll: ChronicallyIll takes the mark and TerminallyIll is cleared.
            TerminallyIll.Text = ""
            ChronicallyIll.Text = ObjFrm.mouse_click(ChronicallyIll.Text)
        End If
    End Sub

    Private Sub ChronicallyIll_LostFocus(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ChronicallyIll.LostFocus
        ObjFrm.CTL_LOSTFOCUS_COLOR(ChronicallyIll)
        ChronicallyIll.Text = ChronicallyIll.Text.Trim
    End Sub

    Private Sub ChronicallyIll_MouseUp(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles ChronicallyIll.MouseUp
        If eventArgs.Button = MouseButtons.Left Then
            ' Both boxes are emptied before the mark is set, so a click on ChronicallyIll always
            ' replaces any mark in TerminallyIll.
            TerminallyIll.Text = ""
            ChronicallyIll.Text = ""
            ChronicallyIll.Text = ObjFrm.mouse_click(ChronicallyIll.Text)
        End If
    End Sub

    Private Sub QualifiedContract_GotFocus(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles QualifiedContract.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(QualifiedContract)
    End Sub

    Private Sub QualifiedContract_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles QualifiedContract.KeyPress
        If Asc(eventArgs.KeyChar) = 88 Then
            eventArgs.KeyChar = ChrW(0)
        Else
            ' Unlike the paired boxes, this rule also lets Backspace (8) through, so the mark can
            ' be removed with Backspace. QualifiedContract has no partner, so nothing else is
            ' cleared.
            If Asc(eventArgs.KeyChar) = 19 Or Asc(eventArgs.KeyChar) = 27 Or Asc(eventArgs.KeyChar) = 8 Or Asc(eventArgs.KeyChar) = 13 Then Exit Sub
            eventArgs.KeyChar = "X"c
            ' mouse_click receives the current text here, which may already hold a mark, because
            ' nothing empties the box first.
            QualifiedContract.Text = ObjFrm.mouse_click(QualifiedContract.Text)
        End If
    End Sub

    Private Sub QualifiedContract_LostFocus(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles QualifiedContract.LostFocus
        ObjFrm.CTL_LOSTFOCUS_COLOR(QualifiedContract)
        QualifiedContract.Text = QualifiedContract.Text.Trim
    End Sub

    Private Sub QualifiedContract_MouseUp(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles QualifiedContract.MouseUp
        If eventArgs.Button = MouseButtons.Left Then
            ' No clearing before the call, so unlike the paired boxes mouse_click is given the
            ' box's existing text rather than an empty string.
            QualifiedContract.Text = ObjFrm.mouse_click(QualifiedContract.Text)
        End If
    End Sub

    Private Sub Reset_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Reset.Click
        ' The whole form is passed to ObjFrm.BlankForm rather than being cleared box by box here.
        ObjFrm.BlankForm(Me)
    End Sub

    Private Sub Frm1099LTC_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        ' The print-format choice is read once, at load, so checking RadioPreFormatted later does
        ' not show or hide Frame1_1 and Frame1_2 on a form that is already loaded.
        ' My.Forms.FormPrintForm refers to the default instance, which My.Forms creates if none
        ' exists yet.
        If My.Forms.FormPrintForm.RadioPreFormatted.Checked Then
            Frame1_1.Visible = True
            Frame1_2.Visible = True
        Else
            Frame1_1.Visible = False
            Frame1_2.Visible = False
        End If

    End Sub

    Private Sub Frame1_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Frame1.Enter

    End Sub
End Class
