''' <summary>
''' Routes every control event on this data-entry form to helpers on ObjFrm. Amount boxes accept
''' only digits, the period and backspace, and pass their text through change_number when left.
''' Check-mark boxes turn keystrokes and left clicks into a mark through mouse_click, and Void and
''' Corrected clear each other. The month, day and year boxes go through checkMonth, checkDay and
''' checkYear. Each box is highlighted on entry and recoloured on leaving. Save, reset and close go
''' to ObjFrm, and Load shows Frame1_1 only when the print form's pre-formatted option is checked.
''' </summary>
Public Class Frm5498

    ''' <summary>
    ''' Lets the user drag the form by PictureBox1. ReleaseCapture drops the mouse capture the press
    ''' gave the picture box. The Win32 message &amp;HA1 (WM_NCLBUTTONDOWN) with 2 (HTCAPTION) then
    ''' tells Windows the left button went down on the caption, so Windows runs its normal window
    ''' move. Right and middle presses do nothing.
    ''' </summary>
    Private Sub PictureBox1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox1.MouseDown
        If (e.Button = Windows.Forms.MouseButtons.Left) Then
            ObjFrm.ReleaseCapture()
            ObjFrm.SendMessage(Handle.ToInt32(), &HA1, 2, 0)
        End If
    End Sub

    Private Sub Save_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Save.Click
        ' Saving is handed entirely to bt_save_Form, together with this form's IDFORM and the text
        ' of ObjFrm.treenode. Nothing on the form is read or validated here before that call.
        ObjFrm.bt_save_Form(IDFORM, ObjFrm.treenode.Text)
    End Sub

    Private Sub Reset_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Reset.Click
        ' BlankForm receives the whole form. Which controls get cleared is therefore decided by
        ' that helper, not by a list kept in this class.
        ObjFrm.BlankForm(Me)
    End Sub

    ''' <summary>
    ''' This handler and closeform_Click both end in CloseCurrentForm with this form. A change to
    ''' how the form closes belongs there, not in either handler.
    ''' </summary>
    Private Sub bt_close_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt_close.Click
        ObjFrm.CloseCurrentForm(Me)
    End Sub

    Private Sub closeform_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles closeform.Click
        ObjFrm.CloseCurrentForm(Me)
    End Sub

    Private Sub Void_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Void.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(Void)
    End Sub

    ''' <summary>
    ''' Void and Corrected work as a pair of check-mark boxes. An uppercase X (88) is swallowed. The
    ''' codes 19, 27 and 13 (Ctrl+S, Esc and Enter) pass untouched. Every other key goes to the Else
    ''' branch.
    ''' </summary>
    Private Sub Void_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Void.KeyPress
        ' Example: a lowercase x (120) fails this test and falls to the Else branch, so it still
        ' marks the box as X.
        If Asc(e.KeyChar) = 88 Then
            e.KeyChar = Chr(0)

        ElseIf Asc(e.KeyChar) = 19 Or Asc(e.KeyChar) = 27 Or Asc(e.KeyChar) = 13 Then

        Else
            ' Backspace (8) is not in the pass-through list, so even backspace marks Void here
            ' instead of erasing. Corrected is emptied before Void is set, so this path never
            ' leaves both boxes marked.
            e.KeyChar = "X"
            Corrected.Text = ""
            ' mouse_click gets Void's text as it stood before this key. The X written to KeyChar
            ' is still passed on to the box after this handler returns, on top of the text
            ' mouse_click produced.
            Void.Text = ObjFrm.mouse_click(Void.Text)
        End If
    End Sub

    ''' <summary>
    ''' Check-mark boxes reset with CTL_LOSTFOCUS_COLOR, not the _FORM variant the amount boxes use.
    ''' Their text is trimmed so surrounding spaces are not kept.
    ''' </summary>
    Private Sub Void_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Void.LostFocus
        ObjFrm.CTL_LOSTFOCUS_COLOR(Void)
        Void.Text = Void.Text.Trim
    End Sub

    ''' <summary>
    ''' A left click empties both boxes first, so mouse_click always receives an empty string here.
    ''' The key path instead passes the current text. Corrected ends up empty. Other mouse buttons
    ''' change nothing.
    ''' </summary>
    Private Sub Void_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Void.MouseUp
        If e.Button = Windows.Forms.MouseButtons.Left Then
            Void.Text = ""
            Corrected.Text = ""
            Void.Text = ObjFrm.mouse_click(Void.Text)
        End If
    End Sub

    Private Sub Corrected_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Corrected.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(Corrected)
    End Sub

    ''' <summary>
    ''' Mirror of Void_KeyPress with the roles swapped: any key other than X, 19, 27 or 13 marks
    ''' Corrected and empties Void. Backspace is included in what marks the box.
    ''' </summary>
    Private Sub Corrected_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Corrected.KeyPress
        If Asc(e.KeyChar) = 88 Then
            e.KeyChar = Chr(0)

        ElseIf Asc(e.KeyChar) = 19 Or Asc(e.KeyChar) = 27 Or Asc(e.KeyChar) = 13 Then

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

    ''' <summary>
    ''' Mirror of Void_MouseUp. Both boxes are emptied, then Corrected is set from mouse_click of an
    ''' empty string, which leaves Void clear.
    ''' </summary>
    Private Sub Corrected_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Corrected.MouseUp
        If e.Button = Windows.Forms.MouseButtons.Left Then
            Void.Text = ""
            Corrected.Text = ""
            Corrected.Text = ObjFrm.mouse_click(Corrected.Text)
        End If
    End Sub

    Private Sub IraContributions_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles IraContributions.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(IraContributions)
    End Sub

    ''' <summary>
    ''' Amount filter: digits 48-57, the period 46 and backspace 8 pass, and any other key becomes
    ''' ChrW(0) so nothing is inserted. That includes Enter (13) and the minus sign, so negative
    ''' amounts cannot be typed. The test looks at one key at a time, so several periods or a lone
    ''' period can still be entered. Text pasted through the context menu does not pass through
    ''' KeyPress at all.
    ''' </summary>
    Private Sub IraContributions_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles IraContributions.KeyPress
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 8 Then
        Else
            e.KeyChar = ChrW(0)
        End If
    End Sub

    ''' <summary>
    ''' The box is handed to change_number before its lost-focus colour is applied. The date boxes
    ''' below use the reverse order.
    ''' </summary>
    Private Sub IraContributions_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles IraContributions.LostFocus
        ObjFrm.change_number(IraContributions)
        ObjFrm.CTL_LOSTFOCUS_COLOR_FORM(IraContributions)
    End Sub

    Private Sub RolloverContributions_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles RolloverContributions.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(RolloverContributions)
    End Sub

    ''' <summary>
    ''' The same filter is copied into each of the twelve amount KeyPress handlers rather than
    ''' shared. A change to the accepted keys must therefore be made in every copy.
    ''' </summary>
    Private Sub RolloverContributions_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles RolloverContributions.KeyPress
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 8 Then
        Else
            e.KeyChar = ChrW(0)
        End If
    End Sub

    Private Sub RolloverContributions_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles RolloverContributions.LostFocus
        ObjFrm.change_number(RolloverContributions)
        ObjFrm.CTL_LOSTFOCUS_COLOR_FORM(RolloverContributions)
    End Sub

    Private Sub RothIraConversionAmount_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles RothIraConversionAmount.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(RothIraConversionAmount)
    End Sub

    Private Sub RothIraConversionAmount_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles RothIraConversionAmount.KeyPress
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 8 Then
        Else
            e.KeyChar = ChrW(0)
        End If
    End Sub

    Private Sub RothIraConversionAmount_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles RothIraConversionAmount.LostFocus
        ObjFrm.change_number(RothIraConversionAmount)
        ObjFrm.CTL_LOSTFOCUS_COLOR_FORM(RothIraConversionAmount)
    End Sub

    Private Sub RecharacterizedContributions_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles RecharacterizedContributions.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(RecharacterizedContributions)
    End Sub

    Private Sub RecharacterizedContributions_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles RecharacterizedContributions.KeyPress
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 8 Then
        Else
            e.KeyChar = ChrW(0)
        End If
    End Sub

    Private Sub RecharacterizedContributions_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles RecharacterizedContributions.LostFocus
        ObjFrm.change_number(RecharacterizedContributions)
        ObjFrm.CTL_LOSTFOCUS_COLOR_FORM(RecharacterizedContributions)
    End Sub

    Private Sub FairMarketValueOfAccount_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles FairMarketValueOfAccount.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(FairMarketValueOfAccount)
    End Sub

    ''' <summary>
    ''' Example: typing 1, comma, 2, 5, 0 leaves "1250", because the comma (44) is swallowed. Typing
    ''' 1, 2, period, 5, 0 leaves "12.50".
    ''' </summary>
    Private Sub FairMarketValueOfAccount_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles FairMarketValueOfAccount.KeyPress
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 8 Then
        Else
            e.KeyChar = ChrW(0)
        End If
    End Sub

    Private Sub FairMarketValueOfAccount_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles FairMarketValueOfAccount.LostFocus
        ObjFrm.change_number(FairMarketValueOfAccount)
        ObjFrm.CTL_LOSTFOCUS_COLOR_FORM(FairMarketValueOfAccount)
    End Sub

    Private Sub LifeInsuranceCost_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles LifeInsuranceCost.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(LifeInsuranceCost)
    End Sub

    Private Sub LifeInsuranceCost_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles LifeInsuranceCost.KeyPress
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 8 Then
        Else
            e.KeyChar = ChrW(0)
        End If
    End Sub

    ''' <summary>
    ''' Like the other amount boxes, this one gets no range check and no comparison with another box
    ''' here. Its final text is whatever change_number leaves.
    ''' </summary>
    Private Sub LifeInsuranceCost_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles LifeInsuranceCost.LostFocus
        ObjFrm.change_number(LifeInsuranceCost)
        ObjFrm.CTL_LOSTFOCUS_COLOR_FORM(LifeInsuranceCost)
    End Sub

    Private Sub SepContributions_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles SepContributions.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(SepContributions)
    End Sub

    Private Sub SepContributions_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles SepContributions.KeyPress
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 8 Then
        Else
            e.KeyChar = ChrW(0)
        End If
    End Sub

    Private Sub SepContributions_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles SepContributions.LostFocus
        ObjFrm.change_number(SepContributions)
        ObjFrm.CTL_LOSTFOCUS_COLOR_FORM(SepContributions)
    End Sub

    Private Sub SimpleContributions_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles SimpleContributions.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(SimpleContributions)
    End Sub

    Private Sub SimpleContributions_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles SimpleContributions.KeyPress
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 8 Then
        Else
            e.KeyChar = ChrW(0)
        End If
    End Sub

    Private Sub SimpleContributions_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles SimpleContributions.LostFocus
        ObjFrm.change_number(SimpleContributions)
        ObjFrm.CTL_LOSTFOCUS_COLOR_FORM(SimpleContributions)
    End Sub

    Private Sub RothIraContributions_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles RothIraContributions.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(RothIraContributions)
    End Sub

    Private Sub RothIraContributions_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles RothIraContributions.KeyPress
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 8 Then
        Else
            e.KeyChar = ChrW(0)
        End If
    End Sub

    Private Sub RothIraContributions_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles RothIraContributions.LostFocus
        ObjFrm.change_number(RothIraContributions)
        ObjFrm.CTL_LOSTFOCUS_COLOR_FORM(RothIraContributions)
    End Sub

    Private Sub RMDamount_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles RMDamount.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(RMDamount)
    End Sub

    Private Sub RMDamount_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles RMDamount.KeyPress
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 8 Then
        Else
            e.KeyChar = ChrW(0)
        End If
    End Sub

    Private Sub RMDamount_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles RMDamount.LostFocus
        ObjFrm.change_number(RMDamount)
        ObjFrm.CTL_LOSTFOCUS_COLOR_FORM(RMDamount)
    End Sub

    Private Sub PostponedContribution_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles PostponedContribution.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(PostponedContribution)
    End Sub

    Private Sub PostponedContribution_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles PostponedContribution.KeyPress
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 8 Then
        Else
            e.KeyChar = ChrW(0)
        End If
    End Sub

    Private Sub PostponedContribution_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles PostponedContribution.LostFocus
        ObjFrm.change_number(PostponedContribution)
        ObjFrm.CTL_LOSTFOCUS_COLOR_FORM(PostponedContribution)
    End Sub

    Private Sub Repayment_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Repayment.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(Repayment)
    End Sub

    Private Sub Repayment_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Repayment.KeyPress
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 8 Then
        Else
            e.KeyChar = ChrW(0)
        End If
    End Sub

    ''' <summary>
    ''' Repayment is the last amount box; from here the handlers switch to independent check-mark
    ''' boxes.
    ''' </summary>
    Private Sub Repayment_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Repayment.LostFocus
        ObjFrm.change_number(Repayment)
        ObjFrm.CTL_LOSTFOCUS_COLOR_FORM(Repayment)
    End Sub

    Private Sub IRA_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles IRA.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(IRA)
    End Sub

    ''' <summary>
    ''' IRA is an independent check-mark box: marking it clears no other box. Backspace (8) joins
    ''' 19, 27 and 13 in passing untouched, so backspace keeps its normal editing effect here,
    ''' unlike in Void and Corrected.
    ''' </summary>
    Private Sub IRA_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles IRA.KeyPress
        If Asc(e.KeyChar) = 88 Then
            e.KeyChar = ""
        ElseIf Asc(e.KeyChar) = 19 Or Asc(e.KeyChar) = 27 Or Asc(e.KeyChar) = 8 Or Asc(e.KeyChar) = 13 Then
            Exit Sub
        Else
            e.KeyChar = "X"
            ' mouse_click receives IRA's current text, not an emptied one as in Void_MouseUp.
            IRA.Text = ObjFrm.mouse_click(IRA.Text)
        End If
    End Sub

    Private Sub IRA_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles IRA.LostFocus
        ObjFrm.CTL_LOSTFOCUS_COLOR(IRA)
        IRA.Text = IRA.Text.Trim()
    End Sub

    ''' <summary>
    ''' A left click passes the current text to mouse_click without clearing it first. A second
    ''' click therefore hands over the result of the first.
    ''' </summary>
    Private Sub IRA_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles IRA.MouseUp
        If (e.Button = Windows.Forms.MouseButtons.Left) Then
            IRA.Text = ObjFrm.mouse_click(IRA.Text)
        End If
    End Sub

    Private Sub SEP_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles SEP.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(SEP)
    End Sub

    ''' <summary>
    ''' SEP repeats IRA's key handling exactly and touches only its own text. SIMPLE, ROTHIRA and
    ''' RMDForThisYear follow the same pattern.
    ''' </summary>
    Private Sub SEP_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles SEP.KeyPress
        If Asc(e.KeyChar) = 88 Then
            e.KeyChar = ""
        ElseIf Asc(e.KeyChar) = 19 Or Asc(e.KeyChar) = 27 Or Asc(e.KeyChar) = 8 Or Asc(e.KeyChar) = 13 Then
            Exit Sub
        Else
            e.KeyChar = "X"
            SEP.Text = ObjFrm.mouse_click(SEP.Text)
        End If
    End Sub

    Private Sub SEP_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles SEP.LostFocus
        ObjFrm.CTL_LOSTFOCUS_COLOR(SEP)
        SEP.Text = SEP.Text.Trim()
    End Sub

    Private Sub SEP_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles SEP.MouseUp
        If (e.Button = Windows.Forms.MouseButtons.Left) Then
            SEP.Text = ObjFrm.mouse_click(SEP.Text)
        End If
    End Sub

    Private Sub SIMPLE_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles SIMPLE.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(SIMPLE)
    End Sub

    ''' <summary>
    ''' SIMPLE follows the same rules: X is swallowed, backspace, 19, 27 and 13 pass, and any other
    ''' key marks the box.
    ''' </summary>
    Private Sub SIMPLE_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles SIMPLE.KeyPress
        If Asc(e.KeyChar) = 88 Then
            e.KeyChar = ""
        ElseIf Asc(e.KeyChar) = 19 Or Asc(e.KeyChar) = 27 Or Asc(e.KeyChar) = 8 Or Asc(e.KeyChar) = 13 Then
            Exit Sub
        Else
            e.KeyChar = "X"
            SIMPLE.Text = ObjFrm.mouse_click(SIMPLE.Text)
        End If
    End Sub

    Private Sub SIMPLE_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles SIMPLE.LostFocus
        ObjFrm.CTL_LOSTFOCUS_COLOR(SIMPLE)
        SIMPLE.Text = SIMPLE.Text.Trim()
    End Sub

    Private Sub SIMPLE_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles SIMPLE.MouseUp
        If (e.Button = Windows.Forms.MouseButtons.Left) Then
            SIMPLE.Text = ObjFrm.mouse_click(SIMPLE.Text)
        End If
    End Sub

    Private Sub ROTHIRA_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ROTHIRA.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(ROTHIRA)
    End Sub

    ''' <summary>
    ''' ROTHIRA follows the same rules and is not tied to the ROTH amount boxes; marking it changes
    ''' no other control.
    ''' </summary>
    Private Sub ROTHIRA_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ROTHIRA.KeyPress
        If Asc(e.KeyChar) = 88 Then
            e.KeyChar = ""
        ElseIf Asc(e.KeyChar) = 19 Or Asc(e.KeyChar) = 27 Or Asc(e.KeyChar) = 8 Or Asc(e.KeyChar) = 13 Then
            Exit Sub
        Else
            e.KeyChar = "X"
            ROTHIRA.Text = ObjFrm.mouse_click(ROTHIRA.Text)
        End If
    End Sub

    Private Sub ROTHIRA_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ROTHIRA.LostFocus
        ObjFrm.CTL_LOSTFOCUS_COLOR(ROTHIRA)
        ROTHIRA.Text = ROTHIRA.Text.Trim()
    End Sub

    Private Sub ROTHIRA_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ROTHIRA.MouseUp
        If (e.Button = Windows.Forms.MouseButtons.Left) Then
            ROTHIRA.Text = ObjFrm.mouse_click(ROTHIRA.Text)
        End If
    End Sub

    Private Sub RMDForThisYear_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles RMDForThisYear.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(RMDForThisYear)
    End Sub

    ''' <summary>
    ''' RMDForThisYear follows the same rules. Its value is independent of what RMDamount holds.
    ''' </summary>
    Private Sub RMDForThisYear_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles RMDForThisYear.KeyPress
        If Asc(e.KeyChar) = 88 Then
            e.KeyChar = ""
        ElseIf Asc(e.KeyChar) = 19 Or Asc(e.KeyChar) = 27 Or Asc(e.KeyChar) = 8 Or Asc(e.KeyChar) = 13 Then
            Exit Sub
        Else
            e.KeyChar = "X"
            RMDForThisYear.Text = ObjFrm.mouse_click(RMDForThisYear.Text)
        End If
    End Sub

    Private Sub RMDForThisYear_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles RMDForThisYear.LostFocus
        ObjFrm.CTL_LOSTFOCUS_COLOR(RMDForThisYear)
        RMDForThisYear.Text = RMDForThisYear.Text.Trim()
    End Sub

    ''' <summary>
    ''' As with the other check-mark boxes, only a left button release changes the text; right and
    ''' middle clicks are ignored.
    ''' </summary>
    Private Sub RMDForThisYear_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles RMDForThisYear.MouseUp
        If (e.Button = Windows.Forms.MouseButtons.Left) Then
            RMDForThisYear.Text = ObjFrm.mouse_click(RMDForThisYear.Text)
        End If
    End Sub

    Private Sub AccountNumber_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles AccountNumber.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(AccountNumber)
    End Sub

    ''' <summary>
    ''' AccountNumber, Code13c and Code14b take free text. They have no KeyPress filter and no
    ''' change_number call, only the focus colours.
    ''' </summary>
    Private Sub AccountNumber_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles AccountNumber.LostFocus
        ObjFrm.CTL_LOSTFOCUS_COLOR_FORM(AccountNumber)
    End Sub

    Private Sub Code13c_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Code13c.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(Code13c)
    End Sub

    Private Sub Code13c_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Code13c.LostFocus
        ObjFrm.CTL_LOSTFOCUS_COLOR_FORM(Code13c)
    End Sub

    Private Sub Code14b_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Code14b.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(Code14b)
    End Sub

    Private Sub Code14b_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Code14b.LostFocus
        ObjFrm.CTL_LOSTFOCUS_COLOR_FORM(Code14b)
    End Sub

    Private Sub MM_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles MM.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(MM)
    End Sub

    ''' <summary>
    ''' Date parts use the same accepted keys as the amount boxes, period included, so "1.5" can be
    ''' typed into the month. Allowed keys leave through Exit Sub, and every other key falls through
    ''' to ChrW(0).
    ''' </summary>
    Private Sub MM_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles MM.KeyPress
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or (Asc(e.KeyChar) = 46) Or (Asc(e.KeyChar) = 8) Then Exit Sub
        e.KeyChar = ChrW(0)
    End Sub

    Private Sub MM_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles MM.LostFocus
        ' The colour is reset before checkMonth runs, the reverse of the amount boxes. checkMonth
        ' receives the control itself, not just its text.
        ObjFrm.CTL_LOSTFOCUS_COLOR_FORM(MM)
        Call ObjFrm.checkMonth(MM)
    End Sub

    Private Sub DD_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles DD.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(DD)
    End Sub

    Private Sub DD_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles DD.KeyPress
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or (Asc(e.KeyChar) = 46) Or (Asc(e.KeyChar) = 8) Then Exit Sub
        e.KeyChar = ChrW(0)
    End Sub

    Private Sub DD_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles DD.LostFocus
        ObjFrm.CTL_LOSTFOCUS_COLOR_FORM(DD)
        ' This call passes only the day box, with no month or year, to checkDay.
        Call ObjFrm.checkDay(DD)
    End Sub

    Private Sub YYYY_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles YYYY.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(YYYY)
    End Sub

    Private Sub YYYY_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles YYYY.KeyPress
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or (Asc(e.KeyChar) = 46) Or (Asc(e.KeyChar) = 8) Then Exit Sub
        e.KeyChar = ChrW(0)
    End Sub

    Private Sub YYYY_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles YYYY.LostFocus
        ObjFrm.CTL_LOSTFOCUS_COLOR_FORM(YYYY)
        ' YYYY and Year are separate boxes, but both go through the same checkYear.
        Call ObjFrm.checkYear(YYYY)
    End Sub

    Private Sub Year_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Year.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(Year)
    End Sub

    Private Sub Year_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Year.KeyPress
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or (Asc(e.KeyChar) = 46) Or (Asc(e.KeyChar) = 8) Then Exit Sub
        e.KeyChar = ChrW(0)
    End Sub

    Private Sub Year_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Year.LostFocus
        ObjFrm.CTL_LOSTFOCUS_COLOR_FORM(Year)
        Call ObjFrm.checkYear(Year)
    End Sub

    ''' <summary>
    ''' Frame1_1's visibility is decided once, when this form loads, from the pre-formatted radio
    ''' button on FormPrintForm's default instance. Switching that option later does not change a
    ''' form that is already loaded. Reading My.Forms.FormPrintForm creates that default instance if
    ''' it does not exist yet.
    ''' </summary>
    Private Sub Frm5498_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If My.Forms.FormPrintForm.RadioPreFormatted.Checked = True Then
            Frame1_1.Visible = True
        Else
            Frame1_1.Visible = False
        End If
    End Sub
End Class
