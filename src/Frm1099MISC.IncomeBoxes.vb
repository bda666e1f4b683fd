' Handles the user interaction for the Frm1099MISC form's income boxes, and each handler passes
' the real work to the shared ObjFrm object. Every amount box is wired the same way: GotFocus
' calls CTL_GOTFOCUS_COLOR, and KeyPress drops any character other than a digit, a period or
' backspace. Its LostFocus handler calls change_number on the box before CTL_LOSTFOCUS_COLOR_FORM.
' StateNo, StateNo1 and AccountNumber get only the focus colour calls, while TinNot's text is
' rewritten through ObjFrm.mouse_click on a left click or on most keystrokes. The Save, Reset and
' close buttons hand this form or its IDFORM to ObjFrm, and Load shows Frame1_1 only when
' RadioPreFormatted on FormPrintForm is checked.
Partial Public Class Frm1099MISC
    Inherits System.Windows.Forms.Form

    Private Sub closeform_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles closeform.Click
        ' Closing is delegated to ObjFrm with this form instance; the handler never calls Close
        ' itself, so any change to how the form shuts down belongs in CloseCurrentForm.
        ObjFrm.CloseCurrentForm(Me)
    End Sub

    Private Sub Save_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Save.Click
        ' The second argument is read from ObjFrm.treenode at click time, so it reflects whichever
        ' node is current when Save is pressed, not the node that was current when this form
        ' opened.
        ObjFrm.bt_save_Form(IDFORM, ObjFrm.treenode.Text)
    End Sub

    Private Sub Reset_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Reset.Click
        ' Clearing is left entirely to ObjFrm.BlankForm; this handler does not re-run the Load
        ' logic, so Frame1_1 visibility is not recomputed on reset.
        ObjFrm.BlankForm(Me)

    End Sub

    Private Sub Rents_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Rents.GotFocus
        ' Each GotFocus handler passes its own control, not sender, so copying a handler for a new
        ' box means changing the control name in the body as well as in the Handles clause.
        ObjFrm.CTL_GOTFOCUS_COLOR(Rents)
    End Sub

    Private Sub Rents_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Rents.KeyPress
        ' Only codes 48 to 57 (digits), 46 (period) and 8 (backspace) pass; for example '-' (45)
        ' or ',' (44) falls to the Else branch, so negative signs and thousands separators cannot
        ' be typed. The same test is copied verbatim into every amount box's KeyPress handler, so
        ' a change to the allowed set must be made in each copy.
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 8 Then
            ' do nothing
        Else
            ' Setting KeyChar to the null character makes the control ignore the keystroke, so the
            ' rejected character never reaches the text.
            e.KeyChar = ChrW(0)
        End If
    End Sub

    Private Sub OtherIncome_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles OtherIncome.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(OtherIncome)
    End Sub

    Private Sub OtherIncome_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles OtherIncome.KeyPress
        ' Same filter as Rents: digits, period and backspace only.
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 8 Then
            ' do nothing
        Else
            e.KeyChar = ChrW(0)
        End If
    End Sub

    Private Sub Royalties_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Royalties.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(Royalties)
    End Sub

    Private Sub Royalties_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Royalties.KeyPress
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 8 Then
            ' do nothing
        Else
            e.KeyChar = ChrW(0)
        End If
    End Sub

    Private Sub FishingBoatProceeds_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles FishingBoatProceeds.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(FishingBoatProceeds)
    End Sub

    Private Sub FishingBoatProceeds_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles FishingBoatProceeds.KeyPress
        ' Same digit, period and backspace filter as the other amount boxes.
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 8 Then
            ' do nothing
        Else
            e.KeyChar = ChrW(0)
        End If
    End Sub

    Private Sub MedicalAndHealthCarePayments_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles MedicalAndHealthCarePayments.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(MedicalAndHealthCarePayments)
    End Sub

    Private Sub MedicalAndHealthCarePayments_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles MedicalAndHealthCarePayments.KeyPress
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 8 Then
            ' do nothing
        Else
            e.KeyChar = ChrW(0)
        End If
    End Sub

    Private Sub NonemployeeCompensation_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles NonemployeeCompensation.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(NonemployeeCompensation)
    End Sub

    Private Sub NonemployeeCompensation_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles NonemployeeCompensation.KeyPress
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 8 Then
            ' do nothing
        Else
            e.KeyChar = ChrW(0)
        End If
    End Sub

    Private Sub CropInsuranceProceeds_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles CropInsuranceProceeds.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(CropInsuranceProceeds)
    End Sub

    Private Sub CropInsuranceProceeds_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles CropInsuranceProceeds.KeyPress
        ' Same filter again; CropInsuranceProceeds follows the identical GotFocus, KeyPress and
        ' LostFocus pattern.
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 8 Then
            ' do nothing
        Else
            e.KeyChar = ChrW(0)
        End If
    End Sub

    Private Sub ExcessGoldenParachutePayments_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ExcessGoldenParachutePayments.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(ExcessGoldenParachutePayments)
    End Sub

    Private Sub ExcessGoldenParachutePayments_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ExcessGoldenParachutePayments.KeyPress
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 8 Then
            ' do nothing
        Else
            e.KeyChar = ChrW(0)
        End If
    End Sub

    Private Sub GrossProceedsPaidToAnAttorney_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles GrossProceedsPaidToAnAttorney.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(GrossProceedsPaidToAnAttorney)
    End Sub

    Private Sub GrossProceedsPaidToAnAttorney_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles GrossProceedsPaidToAnAttorney.KeyPress
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 8 Then
            ' do nothing
        Else
            e.KeyChar = ChrW(0)
        End If
    End Sub

    Private Sub StateTaxWithheld_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles StateTaxWithheld.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(StateTaxWithheld)
    End Sub

    Private Sub StateTaxWithheld_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles StateTaxWithheld.KeyPress
        ' StateTaxWithheld and StateTaxWithheld1 are filtered independently, each by its own copy
        ' of the test.
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 8 Then
            ' do nothing
        Else
            e.KeyChar = ChrW(0)
        End If
    End Sub

    Private Sub StateTaxWithheld1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles StateTaxWithheld1.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(StateTaxWithheld1)
    End Sub

    Private Sub StateTaxWithheld1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles StateTaxWithheld1.KeyPress
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 8 Then
            ' do nothing
        Else
            e.KeyChar = ChrW(0)
        End If
    End Sub

    Private Sub StateNo_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles StateNo.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(StateNo)
    End Sub

    ''' <summary>
    ''' No filter: StateNo accepts any character, including letters, unlike the amount boxes.
    ''' </summary>
    Private Sub StateNo_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles StateNo.KeyPress

    End Sub

    Private Sub StateNo1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles StateNo1.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(StateNo1)
    End Sub

    ''' <summary>
    ''' Empty like StateNo's handler, so StateNo1 also accepts free text.
    ''' </summary>
    Private Sub StateNo1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles StateNo1.KeyPress

    End Sub

    Private Sub StateIncome_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles StateIncome.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(StateIncome)
    End Sub

    Private Sub StateIncome_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles StateIncome.KeyPress
        ' StateIncome is treated as an amount and uses the numeric filter, unlike the StateNo
        ' boxes next to it.
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 8 Then
            ' do nothing
        Else
            e.KeyChar = ChrW(0)
        End If
    End Sub


    Private Sub StateIncome1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles StateIncome1.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(StateIncome1)
    End Sub

    Private Sub StateIncome1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles StateIncome1.KeyPress
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 8 Then
            ' do nothing
        Else
            e.KeyChar = ChrW(0)
        End If
    End Sub


    Private Sub Section409Adeferrals_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Section409Adeferrals.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(Section409Adeferrals)
    End Sub

    Private Sub Section409Adeferrals_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Section409Adeferrals.KeyPress
        ' Section409Adeferrals uses the same numeric filter.
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 8 Then
            ' do nothing
        Else
            e.KeyChar = ChrW(0)
        End If
    End Sub

    Private Sub Section409Aincome_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Section409Aincome.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(Section409Aincome)
    End Sub

    Private Sub Section409Aincome_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Section409Aincome.KeyPress
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 8 Then
            ' do nothing
        Else
            e.KeyChar = ChrW(0)
        End If
    End Sub

    Private Sub Rents_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Rents.LostFocus
        ' change_number runs before the focus colour is restored; both calls receive the control
        ' itself rather than its text.
        ObjFrm.change_number(Rents)
        ObjFrm.CTL_LOSTFOCUS_COLOR_FORM(Rents)
    End Sub

    Private Sub OtherIncome_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles OtherIncome.LostFocus
        ' Same order as Rents: change_number first, then CTL_LOSTFOCUS_COLOR_FORM.
        ObjFrm.change_number(OtherIncome)
        ObjFrm.CTL_LOSTFOCUS_COLOR_FORM(OtherIncome)
    End Sub

    Private Sub Royalties_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Royalties.LostFocus
        ObjFrm.change_number(Royalties)
        ObjFrm.CTL_LOSTFOCUS_COLOR_FORM(Royalties)
    End Sub

    Private Sub FishingBoatProceeds_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles FishingBoatProceeds.LostFocus
        ObjFrm.change_number(FishingBoatProceeds)
        ObjFrm.CTL_LOSTFOCUS_COLOR_FORM(FishingBoatProceeds)
    End Sub

    Private Sub MedicalAndHealthCarePayments_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles MedicalAndHealthCarePayments.LostFocus
        ObjFrm.change_number(MedicalAndHealthCarePayments)
        ObjFrm.CTL_LOSTFOCUS_COLOR_FORM(MedicalAndHealthCarePayments)
    End Sub

    Private Sub NonemployeeCompensation_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles NonemployeeCompensation.LostFocus
        ObjFrm.change_number(NonemployeeCompensation)
        ObjFrm.CTL_LOSTFOCUS_COLOR_FORM(NonemployeeCompensation)
    End Sub

    Private Sub CropInsuranceProceeds_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles CropInsuranceProceeds.LostFocus
        ObjFrm.change_number(CropInsuranceProceeds)
        ObjFrm.CTL_LOSTFOCUS_COLOR_FORM(CropInsuranceProceeds)
    End Sub

    Private Sub ExcessGoldenParachutePayments_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ExcessGoldenParachutePayments.LostFocus
        ObjFrm.change_number(ExcessGoldenParachutePayments)
        ObjFrm.CTL_LOSTFOCUS_COLOR_FORM(ExcessGoldenParachutePayments)
    End Sub

    Private Sub GrossProceedsPaidToAnAttorney_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles GrossProceedsPaidToAnAttorney.LostFocus
        ObjFrm.change_number(GrossProceedsPaidToAnAttorney)
        ObjFrm.CTL_LOSTFOCUS_COLOR_FORM(GrossProceedsPaidToAnAttorney)
    End Sub

    Private Sub StateTaxWithheld_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles StateTaxWithheld.LostFocus
        ' Each state tax box gets its own change_number call; the two are not linked in this
        ' handler.
        ObjFrm.change_number(StateTaxWithheld)
        ObjFrm.CTL_LOSTFOCUS_COLOR_FORM(StateTaxWithheld)
    End Sub

    Private Sub StateTaxWithheld1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles StateTaxWithheld1.LostFocus
        ObjFrm.change_number(StateTaxWithheld1)
        ObjFrm.CTL_LOSTFOCUS_COLOR_FORM(StateTaxWithheld1)
    End Sub

    Private Sub StateNo_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles StateNo.LostFocus
        ' StateNo has no change_number call, in line with its lack of a numeric filter; only the
        ' colour is restored.
        ObjFrm.CTL_LOSTFOCUS_COLOR_FORM(StateNo)
    End Sub

    Private Sub StateNo1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles StateNo1.LostFocus
        ' StateNo1 mirrors StateNo: colour only, no number handling.
        ObjFrm.CTL_LOSTFOCUS_COLOR_FORM(StateNo1)
    End Sub

    Private Sub StateIncome_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles StateIncome.LostFocus
        ObjFrm.change_number(StateIncome)
        ObjFrm.CTL_LOSTFOCUS_COLOR_FORM(StateIncome)
    End Sub

    Private Sub StateIncome1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles StateIncome1.LostFocus
        ObjFrm.change_number(StateIncome1)
        ObjFrm.CTL_LOSTFOCUS_COLOR_FORM(StateIncome1)
    End Sub

    Private Sub Section409Adeferrals_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Section409Adeferrals.LostFocus
        ObjFrm.change_number(Section409Adeferrals)
        ObjFrm.CTL_LOSTFOCUS_COLOR_FORM(Section409Adeferrals)
    End Sub

    Private Sub Section409Aincome_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Section409Aincome.LostFocus
        ObjFrm.change_number(Section409Aincome)
        ObjFrm.CTL_LOSTFOCUS_COLOR_FORM(Section409Aincome)
    End Sub

    Private Sub AccountNumber_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles AccountNumber.GotFocus
        ' AccountNumber has no KeyPress handler here, so any character can be typed into it.
        ObjFrm.CTL_GOTFOCUS_COLOR(AccountNumber)
    End Sub

    Private Sub AccountNumber_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles AccountNumber.LostFocus
        ' Only the focus colour is restored; the text is passed through unchanged.
        ObjFrm.CTL_LOSTFOCUS_COLOR_FORM(AccountNumber)
    End Sub

    Private Sub Tinnot_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TinNot.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(TinNot)
    End Sub


    Private Sub TinNot_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TinNot.KeyPress
        ' Typing 'X' (88) directly is swallowed, and the handler exits so that the mouse_click
        ' rewrite below does not run for that key.
        If Asc(e.KeyChar) = 88 Then
            e.KeyChar = ChrW(0)
            Exit Sub
        ElseIf Asc(e.KeyChar) = 19 Or Asc(e.KeyChar) = 27 Or Asc(e.KeyChar) = 8 Or Asc(e.KeyChar) = 13 Then
        Else
            ' Codes 8 (backspace), 13 (Enter), 27 (Escape) and 19 fall through the empty ElseIf
            ' untouched; any other key is replaced by 'X'.
            e.KeyChar = ChrW(88)
            ' The text is rewritten by the same mouse_click call that a left click makes, and the
            ' 'X' left in KeyChar is processed by the control only after this handler returns, on
            ' top of the rewritten text.
            TinNot.Text = ObjFrm.mouse_click(TinNot.Text)
        End If
    End Sub

    Private Sub TinNot_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TinNot.LostFocus
        ' Unlike every other box in this file, TinNot uses CTL_LOSTFOCUS_COLOR rather than the
        ' _FORM variant.
        ObjFrm.CTL_LOSTFOCUS_COLOR(TinNot)
        ' Trim removes leading and trailing whitespace, so ' X ' becomes 'X', and empty text stays
        ' empty.
        TinNot.Text = TinNot.Text.Trim()
    End Sub


    Private Sub TinNot_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TinNot.MouseUp
        ' Only the left button triggers the rewrite, and right or middle clicks leave the text
        ' unchanged; because this runs on MouseUp, each completed left click calls mouse_click
        ' once.
        If (e.Button = Windows.Forms.MouseButtons.Left) Then TinNot.Text = ObjFrm.mouse_click(TinNot.Text)
    End Sub

    Private Sub FederalIncomeTaxWithheld_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles FederalIncomeTaxWithheld.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(FederalIncomeTaxWithheld)

    End Sub

    Private Sub FederalIncomeTaxWithheld_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles FederalIncomeTaxWithheld.KeyPress


        ' Same digit, period and backspace filter as the other amount boxes.
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 8 Then
            ' do nothing
        Else
            e.KeyChar = ChrW(0)
        End If
    End Sub

    Private Sub FederalIncomeTaxWithheld_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles FederalIncomeTaxWithheld.LostFocus
        ' FederalIncomeTaxWithheld gets the same change_number then colour sequence on leaving.
        ObjFrm.change_number(FederalIncomeTaxWithheld)
        ObjFrm.CTL_LOSTFOCUS_COLOR_FORM(FederalIncomeTaxWithheld)
    End Sub


    Private Sub SubstitutePaymentsInLieuOfDividendsOrInterest_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles SubstitutePaymentsInLieuOfDividendsOrInterest.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(SubstitutePaymentsInLieuOfDividendsOrInterest)
    End Sub

    Private Sub SubstitutePaymentsInLieuOfDividendsOrInterest_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles SubstitutePaymentsInLieuOfDividendsOrInterest.KeyPress
        ' Same numeric filter; the long control name must match in the Handles clause and in the
        ' body.
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 8 Then
            ' do nothing
        Else
            e.KeyChar = ChrW(0)
        End If
    End Sub

    Private Sub SubstitutePaymentsInLieuOfDividendsOrInterest_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles SubstitutePaymentsInLieuOfDividendsOrInterest.LostFocus
        ' change_number before the colour reset, as with the other amount boxes.
        ObjFrm.change_number(SubstitutePaymentsInLieuOfDividendsOrInterest)
        ObjFrm.CTL_LOSTFOCUS_COLOR_FORM(SubstitutePaymentsInLieuOfDividendsOrInterest)
    End Sub

    Private Sub Frm1099MISC_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Reading My.Forms.FormPrintForm uses that form's default instance, which VB creates on
        ' first access if none exists, so this check also runs when the print form has not been
        ' opened.
        If My.Forms.FormPrintForm.RadioPreFormatted.Checked = True Then
            ' Frame1_1 visibility is decided once, when this form loads; nothing in this file
            ' updates it if the radio button changes later.
            Frame1_1.Visible = True
        Else
            Frame1_1.Visible = False
        End If
    End Sub
End Class
