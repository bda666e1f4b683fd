Imports SolleRex.ObjFrm

Partial Public Class Frm1099G
    Inherits System.Windows.Forms.Form

#Region "PictureBox1_MouseDown code"
    ''' <summary>
    ''' Only the left button starts a drag; other buttons leave the form where it is.
    ''' </summary>
    Private Sub PictureBox1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox1.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            ObjFrm.ReleaseCapture()
            ' Message &HA1 with 2 makes Windows treat this press as a click on the title bar, so
            ' dragging the picture moves the whole form. Capture is released first so the window
            ' can take over the mouse for the drag.
            ObjFrm.SendMessage(Me.Handle.ToInt32, &HA1, 2, 0)
        End If
    End Sub
#End Region

#Region "bt_close_Click code"

    ''' <summary>
    ''' Both bt_close and closeform hand this form to CloseCurrentForm, so either button takes the
    ''' same closing path.
    ''' </summary>
    Private Sub bt_close_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt_close.Click
        CloseCurrentForm(Me)
    End Sub

#End Region

#Region "Save_click()"

    ''' <summary>
    ''' IDFORM and treenode.Text are read at the moment Save is clicked, so both must already hold
    ''' the right values by then.
    ''' </summary>
    Private Sub Save_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Save.Click
        bt_save_Form(IDFORM, treenode.Text)
    End Sub
    Private Sub closeform_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles closeform.Click
        CloseCurrentForm(Me)
    End Sub
    ''' <summary>
    ''' Reset does no field work of its own; all clearing is left to BlankForm, with this whole form
    ''' passed in.
    ''' </summary>
    Private Sub Reset_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Reset.Click
        BlankForm(Me)
    End Sub
#End Region

#Region " Void_GotFocus()"
    ''' <summary>
    ''' Every input box pairs a GotFocus call to CTL_GOTFOCUS_COLOR with a lost-focus colour call,
    ''' but the choice differs: Void, Corrected and TradeOrBusinessIncome use CTL_LOSTFOCUS_COLOR,
    ''' and the other boxes use CTL_LOSTFOCUS_COLOR_FORM.
    ''' </summary>
    Private Sub Void_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Void.GotFocus
        CTL_GOTFOCUS_COLOR(Void)
    End Sub
#End Region

#Region "Void_KeyPress()"

    ''' <summary>
    ''' Void and Corrected are mutually exclusive: marking one always clears the other.
    ''' </summary>
    Private Sub Void_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Void.KeyPress
        ' An uppercase X (88) is swallowed.
        If Asc(e.KeyChar) = 88 Then
            ' Because this branch never reaches mouse_click, pressing uppercase X changes neither
            ' Void nor Corrected. The box keeps whatever mark it already had.
            e.KeyChar = Chr(0)
        Else
            ' Ctrl+S (19), Esc (27) and Enter (13) pass through unchanged. Any other key,
            ' lowercase x included, is turned into "X" and sets the mark.
            If Asc(e.KeyChar) = 19 Or Asc(e.KeyChar) = 27 Or Asc(e.KeyChar) = 13 Then Exit Sub

            ' e.Handled is never set, so after this handler returns the replaced "X" keystroke
            ' still reaches the box, on top of the text that mouse_click sets below.
            e.KeyChar = "X"
            Corrected.Text = ""
            ' The current text is passed in here. The MouseUp handler clears the box first, so a
            ' click and a key press can give different results for the same starting text.
            Void.Text = mouse_click(Void.Text)
        End If
    End Sub
#End Region

#Region " Void_LostFocus()"
    ''' <summary>
    ''' This box uses CTL_LOSTFOCUS_COLOR, like Corrected and TradeOrBusinessIncome, rather than the
    ''' _FORM variant used by the amount and text boxes.
    ''' </summary>
    Private Sub Void_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Void.LostFocus
        CTL_LOSTFOCUS_COLOR(Void)
        ' Trimming drops stray spaces, so a blank box holds "" rather than whitespace.
        Void.Text = Void.Text.Trim
    End Sub
#End Region

#Region " Void_MouseUp()"
    Private Sub Void_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Void.MouseUp
        ' Only a left-button release toggles the mark. A right or middle click leaves both Void
        ' and Corrected as they were.
        If e.Button = Windows.Forms.MouseButtons.Left Then
            ' The box is emptied before mouse_click, so a click's result never depends on what the
            ' box held before.
            Void.Text = ""
            ' Corrected is emptied in the same step, so a click on Void also removes any Corrected
            ' mark.
            Corrected.Text = ""
            ' Here mouse_click always gets an empty string, so the result it returns for "" alone
            ' decides what a click on Void shows.
            Void.Text = mouse_click(Void.Text)
        End If
    End Sub
#End Region

#Region " Corrected_GotFocus()"
    Private Sub Corrected_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Corrected.GotFocus
        CTL_GOTFOCUS_COLOR(Corrected)
    End Sub

#End Region

#Region "Corrected_KeyPress()"

    ''' <summary>
    ''' This mirrors Void_KeyPress with the two boxes swapped.
    ''' </summary>
    Private Sub Corrected_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Corrected.KeyPress

        ' The same rule as Void applies: uppercase X (88) is dropped, and neither box changes.
        If Asc(e.KeyChar) = 88 Then
            e.KeyChar = Chr(0)
        Else
            ' These pass through unchanged, as in Void_KeyPress.
            If Asc(e.KeyChar) = 19 Or Asc(e.KeyChar) = 27 Or Asc(e.KeyChar) = 13 Then Exit Sub
            ' The key is replaced with "X", and because e.Handled stays False it is still
            ' delivered to the box after this handler returns.
            e.KeyChar = "X"
            ' The Void mark is cleared before Corrected is set, so the two can never both be
            ' marked.
            Void.Text = ""
            ' On the key path mouse_click gets the box's existing text, unlike Corrected_MouseUp,
            ' where it always gets "".
            Corrected.Text = mouse_click(Corrected.Text)
        End If

    End Sub

#End Region

#Region " Corrected_LostFocus()"
    Private Sub Corrected_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Corrected.LostFocus
        CTL_LOSTFOCUS_COLOR(Corrected)
        ' Trimming on leave means a box holding only spaces ends up as "".
        Corrected.Text = Corrected.Text.Trim
    End Sub
#End Region

#Region " Corrected_MouseUp()"
    Private Sub Corrected_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Corrected.MouseUp
        ' Only the left button acts. Other buttons leave both marks untouched.
        If e.Button = Windows.Forms.MouseButtons.Left Then
            ' Both marks are emptied before mouse_click, as in Void_MouseUp.
            Void.Text = ""
            Corrected.Text = ""

            ' mouse_click gets "" here, because both boxes were emptied just above.
            Corrected.Text = mouse_click(Corrected.Text)
        End If
    End Sub
#End Region

#Region " AgriculturePayments_GotFocus()"
    ''' <summary>
    ''' This amount box follows the same three-handler pattern as the other amount boxes: a focus
    ''' colour, a key filter, then change_number plus a colour reset on leave.
    ''' </summary>
    Private Sub AgriculturePayments_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles AgriculturePayments.GotFocus
        CTL_GOTFOCUS_COLOR(AgriculturePayments)
    End Sub

#End Region

#Region " AgriculturePayments_KeyPress()"

    Private Sub AgriculturePayments_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles AgriculturePayments.KeyPress
        ' And binds tighter than Or, so this accepts a digit (48-57), '.' (46) or Backspace (8).
        ' Every other key is dropped, including '-', so a negative amount cannot be typed.
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57 Or Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 8) Then Exit Sub

        ' Unlike in Void and Corrected, Ctrl+S (19), Esc (27) and Enter (13) are dropped here as
        ' well. For example, '5' (53) falls in 48 to 57 and passes, while '-' (45) or Enter (13)
        ' fails every test and becomes Chr(0). Each key is judged alone, with no look at the text
        ' already present, so the shape of the whole amount is left to change_number when focus
        ' leaves.
        e.KeyChar = Chr(0)

    End Sub

#End Region

#Region " AgriculturePayments_LostFocus()"

    ''' <summary>
    ''' Leaving the box is the only point where the typed amount goes through change_number. The key
    ''' filter alone does not shape the final text.
    ''' </summary>
    Private Sub AgriculturePayments_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles AgriculturePayments.LostFocus

        ' The amount is run through change_number before the lost-focus colour is restored.
        change_number(AgriculturePayments)
        ' The _FORM colour variant is called after change_number, so the box takes its normal
        ' colour only once its text has been processed.
        CTL_LOSTFOCUS_COLOR_FORM(AgriculturePayments)
    End Sub

#End Region

#Region " ATAAPayments_GotFocus()"
    Private Sub ATAAPayments_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ATAAPayments.GotFocus
        ' This is the same focus colouring as every other box on the form.
        CTL_GOTFOCUS_COLOR(ATAAPayments)
    End Sub

#End Region

#Region " ATAPayments_KeyPress()"
    Private Sub ATAAPayments_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ATAAPayments.KeyPress
        ' This uses the same digit, '.' and Backspace filter as AgriculturePayments_KeyPress.
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57 Or Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 8) Then Exit Sub

        ' A rejected key is replaced with Chr(0) rather than flagged with e.Handled.
        e.KeyChar = Chr(0)
    End Sub

#End Region

#Region " ATAAPayments_LostFocus()"
    Private Sub ATAAPayments_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ATAAPayments.LostFocus

        ' change_number runs before the colour call, in the same order as the other amount boxes.
        change_number(ATAAPayments)
        CTL_LOSTFOCUS_COLOR_FORM(ATAAPayments)
    End Sub

#End Region

#Region "Bonus______GotFocus"
    ''' <summary>
    ''' This box has a focus colour and a leave colour only.
    ''' </summary>
    Private Sub BonusAmountIsForTaxYear_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles BonusAmountIsForTaxYear.GotFocus
        CTL_GOTFOCUS_COLOR(BonusAmountIsForTaxYear)
    End Sub
#End Region

#Region "BonusAmountIsForTaxYear_LostFocus"
    ''' <summary>
    ''' This box has no keystroke filter and no change_number call, so its text is kept exactly as
    ''' typed.
    ''' </summary>
    Private Sub BonusAmountIsForTaxYear_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles BonusAmountIsForTaxYear.LostFocus
        CTL_LOSTFOCUS_COLOR_FORM(BonusAmountIsForTaxYear)
    End Sub
#End Region

#Region " FederalIncomeTaxWithheld_GotFocus()"
    ''' <summary>
    ''' The federal withholding box uses the amount-box pattern, with the same filter and
    ''' change_number on leave.
    ''' </summary>
    Private Sub FederalIncomeTaxWithheld_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles FederalIncomeTaxWithheld.GotFocus
        CTL_GOTFOCUS_COLOR(FederalIncomeTaxWithheld)
    End Sub

#End Region

#Region " FederalIncomeTaxWithheld_KeyPress()"
    Private Sub FederalIncomeTaxWithheld_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles FederalIncomeTaxWithheld.KeyPress
        ' This uses the same digit, '.' and Backspace filter as the other amount boxes.
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57 Or Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 8) Then Exit Sub

        ' Any key outside digits, '.' and Backspace is blanked out.
        e.KeyChar = Chr(0)
    End Sub

#End Region

#Region " FederalIncomeTaxWithheld_LostFocus()"
    Private Sub FederalIncomeTaxWithheld_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles FederalIncomeTaxWithheld.LostFocus
        ' As in every amount box, the text is processed before the lost-focus colour is applied.
        change_number(FederalIncomeTaxWithheld)
        CTL_LOSTFOCUS_COLOR_FORM(FederalIncomeTaxWithheld)
    End Sub

#End Region

#Region "StateOrLocalIncomeTaxRefundsCreditsOrOffsets_GotFocus"
    Private Sub StateOrLocalIncomeTaxRefundsCreditsOrOffsets_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles StateOrLocalIncomeTaxRefundsCreditsOrOffsets.GotFocus
        CTL_GOTFOCUS_COLOR(StateOrLocalIncomeTaxRefundsCreditsOrOffsets)
    End Sub
#End Region

#Region " StateOrLocalIncomeTaxRefundsCreditsOrOffsets_KeyPress()"
    ''' <summary>
    ''' This uses the same digit, '.' and Backspace test as the other amount boxes.
    ''' </summary>
    Private Sub StateOrLocalIncomeTaxRefundsCreditsOrOffsets_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles StateOrLocalIncomeTaxRefundsCreditsOrOffsets.KeyPress
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57 Or Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 8) Then Exit Sub

        e.KeyChar = Chr(0)
    End Sub
#End Region

#Region " StateOrLocalIncomeTaxRefundsCreditsOrOffsets_LostFocus()"
    Private Sub StateOrLocalIncomeTaxRefundsCreditsOrOffsets_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles StateOrLocalIncomeTaxRefundsCreditsOrOffsets.LostFocus
        ' change_number comes first here too, ahead of the colour reset.
        change_number(StateOrLocalIncomeTaxRefundsCreditsOrOffsets)
        CTL_LOSTFOCUS_COLOR_FORM(StateOrLocalIncomeTaxRefundsCreditsOrOffsets)
    End Sub
#End Region

#Region " UnemploymentCompensation_GotFocus()"
    Private Sub UnemploymentCompensation_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles UnemploymentCompensation.GotFocus
        CTL_GOTFOCUS_COLOR(UnemploymentCompensation)
    End Sub
#End Region

#Region " UnemploymentCompensation_KeyPress()"
    Private Sub UnemploymentCompensation_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles UnemploymentCompensation.KeyPress
        ' This is the shared amount filter again. For example, 'a' (97) is above 57 and not 46 or
        ' 8, so it is dropped.
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57 Or Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 8) Then Exit Sub

        e.KeyChar = Chr(0)
    End Sub
#End Region

#Region " UnemploymentCompensation_LostFocus()"
    Private Sub UnemploymentCompensation_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles UnemploymentCompensation.LostFocus
        ' change_number formats the typed amount when focus leaves.
        change_number(UnemploymentCompensation)
        CTL_LOSTFOCUS_COLOR_FORM(UnemploymentCompensation)
    End Sub
#End Region

#Region " TaxableGrants_GotFocus()"
    Private Sub TaxableGrants_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TaxableGrants.GotFocus
        CTL_GOTFOCUS_COLOR(TaxableGrants)
    End Sub
#End Region

#Region " TaxableGrants_KeyPress()"
    Private Sub TaxableGrants_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TaxableGrants.KeyPress
        ' Same shared amount filter; only digits, '.' and Backspace reach the box.
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57 Or Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 8) Then Exit Sub

        e.KeyChar = Chr(0)
    End Sub
#End Region

#Region " TaxableGrants_LostFocus()"
    Private Sub TaxableGrants_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TaxableGrants.LostFocus
        ' change_number runs before CTL_LOSTFOCUS_COLOR_FORM.
        change_number(TaxableGrants)
        CTL_LOSTFOCUS_COLOR_FORM(TaxableGrants)
    End Sub
#End Region

#Region " MarketGain_GotFocus()"
    Private Sub MarketGain_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles MarketGain.GotFocus
        CTL_GOTFOCUS_COLOR(MarketGain)
    End Sub
#End Region

#Region " MarketGain_KeyPress()"
    Private Sub MarketGain_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles MarketGain.KeyPress
        ' Same shared amount filter.
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57 Or Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 8) Then Exit Sub

        e.KeyChar = Chr(0)
    End Sub
#End Region

#Region " MarketGain_LostFocus()"
    Private Sub MarketGain_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles MarketGain.LostFocus
        ' The amount is processed on leave, then the colour is reset.
        change_number(MarketGain)
        CTL_LOSTFOCUS_COLOR_FORM(MarketGain)
    End Sub
#End Region

#Region " StateIncomeTaxWithheld_GotFocus()"
    Private Sub StateIncomeTaxWithheld_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles StateIncomeTaxWithheld.GotFocus
        CTL_GOTFOCUS_COLOR(StateIncomeTaxWithheld)
    End Sub
#End Region

#Region " StateIncomeTaxWithheld_KeyPress()"
    Private Sub StateIncomeTaxWithheld_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles StateIncomeTaxWithheld.KeyPress
        ' Same shared amount filter as the other amount boxes.
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57 Or Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 8) Then Exit Sub

        e.KeyChar = Chr(0)
    End Sub
#End Region

#Region " StateIncomeTaxWithheld_LostFocus()"
    Private Sub StateIncomeTaxWithheld_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles StateIncomeTaxWithheld.LostFocus
        ' change_number runs first, in the same order as the other amount boxes.
        change_number(StateIncomeTaxWithheld)
        CTL_LOSTFOCUS_COLOR_FORM(StateIncomeTaxWithheld)
    End Sub
#End Region

#Region " TradeOrBusinessIncome Control Event "
    ''' <summary>
    ''' This box is a mark like Void, but it is standalone: none of its handlers clear any other
    ''' box.
    ''' </summary>
    Private Sub TradeOrBusinessIncome_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TradeOrBusinessIncome.GotFocus
        CTL_GOTFOCUS_COLOR(TradeOrBusinessIncome)
    End Sub
    ''' <summary>
    ''' Unlike Void and Corrected, Backspace (8) also passes through unchanged here, along with
    ''' Ctrl+S (19), Esc (27) and Enter (13).
    ''' </summary>
    Private Sub TradeOrBusinessIncome_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TradeOrBusinessIncome.KeyPress
        If Asc(e.KeyChar) = 88 Then
            e.KeyChar = Chr(0)
        ElseIf Asc(e.KeyChar) = 19 Or Asc(e.KeyChar) = 27 Or Asc(e.KeyChar) = 8 Or Asc(e.KeyChar) = 13 Then
            Exit Sub
        Else
            e.KeyChar = "X"
            ' mouse_click gets the box's current text. No other field is touched.
            TradeOrBusinessIncome.Text = mouse_click(TradeOrBusinessIncome.Text)
        End If
    End Sub
    Private Sub TradeOrBusinessIncome_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TradeOrBusinessIncome.LostFocus
        CTL_LOSTFOCUS_COLOR(TradeOrBusinessIncome)
        TradeOrBusinessIncome.Text = TradeOrBusinessIncome.Text.Trim()
    End Sub
    Private Sub TradeOrBusinessIncome_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TradeOrBusinessIncome.MouseUp
        If (e.Button = Windows.Forms.MouseButtons.Left) Then
            ' Unlike Void_MouseUp and Corrected_MouseUp, the box is not emptied first, so a click
            ' passes its existing text to mouse_click and the result can depend on what the box
            ' held.
            TradeOrBusinessIncome.Text = mouse_click(TradeOrBusinessIncome.Text)
        End If
    End Sub
#End Region

#Region " AccountNumber_GotFocus()"
    Private Sub AccountNumber_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles AccountNumber.GotFocus
        CTL_GOTFOCUS_COLOR(AccountNumber)
    End Sub
#End Region

#Region " AccountNumber_LostFocus()"
    ''' <summary>
    ''' AccountNumber has no key filter, no trim and no change_number, so it keeps exactly what was
    ''' typed, spaces included.
    ''' </summary>
    Private Sub AccountNumber_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles AccountNumber.LostFocus
        CTL_LOSTFOCUS_COLOR_FORM(AccountNumber)
    End Sub
#End Region

#Region " State Control Event "
    Private Sub State_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles State.GotFocus
        CTL_GOTFOCUS_COLOR(State)
    End Sub
    Private Sub State_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles State.KeyPress
        ' This is the reverse of the amount filter: only digits are blocked. For example, 'N'
        ' passes, while '7' (55) falls in 48 to 57 and is replaced.
        If Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57 Then
            ' ChrW(0) gives the same null character as the Chr(0) used elsewhere, so the digit is
            ' blanked out the same way.
            e.KeyChar = ChrW(0)
        End If
    End Sub
    Private Sub State_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles State.LostFocus
        ' State is not trimmed or processed on leave; only the colour changes.
        CTL_LOSTFOCUS_COLOR_FORM(State)
    End Sub
#End Region

#Region " StateIdentificationNo Control Event "
    Private Sub StateIdentificationNo_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles StateIdentificationNo.GotFocus
        CTL_GOTFOCUS_COLOR(StateIdentificationNo)
    End Sub
    Private Sub StateIdentificationNo_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles StateIdentificationNo.KeyPress

    End Sub
    Private Sub StateIdentificationNo_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles StateIdentificationNo.LostFocus
        ' As with AccountNumber, only the colour changes on leave.
        CTL_LOSTFOCUS_COLOR_FORM(StateIdentificationNo)
    End Sub
#End Region

#Region " Frm1099G_Load()"
    Private Sub Frm1099G_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' My.Forms.FormPrintForm is the default instance, which is created on first access if none
        ' exists. The radio button is read only once, when this form loads, so later changes to it
        ' do not show or hide the frames on an already loaded form.
        If My.Forms.FormPrintForm.RadioPreFormatted.Checked = True Then
            ' Both frames are always set together, so they are either both visible or both hidden.
            Frame1_1.Visible = True
            Frame1_2.Visible = True
        Else
            Frame1_1.Visible = False
            Frame1_2.Visible = False
        End If
    End Sub
#End Region

End Class
