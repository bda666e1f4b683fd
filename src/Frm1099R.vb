Partial Public Class Frm1099R
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' A left press on PictureBox1 is turned into a window message aimed at this form. Mouse
    ''' capture is released first, and then the form's own handle is sent message &amp;HA1 with
    ''' argument 2 through ObjFrm. Presses with the right or middle button fall through and do
    ''' nothing.
    ''' </summary>
    Private Sub PictureBox1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox1.MouseDown
        If (e.Button = Windows.Forms.MouseButtons.Left) Then
            ObjFrm.ReleaseCapture()
            ' Handle is this form's window handle, not the picture box's, so the message acts on
            ' the whole form.
            ObjFrm.SendMessage(Handle.ToInt32(), &HA1, 2, 0)
        End If
    End Sub

    ''' <summary>
    ''' Nothing is saved from this form directly. Everything goes through ObjFrm.bt_save_Form, which
    ''' receives IDFORM and the text of ObjFrm.treenode. That node text is read at the moment of the
    ''' click, so whichever node ObjFrm holds then is what gets passed.
    ''' </summary>
    Private Sub Save_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Save.Click
        ObjFrm.bt_save_Form(IDFORM, ObjFrm.treenode.Text)
    End Sub

    ''' <summary>
    ''' Reset does no clearing of its own. The whole form instance is handed to ObjFrm.BlankForm, so
    ''' which controls are reset, and to what, is decided there.
    ''' </summary>
    Private Sub Reset_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Reset.Click
        ObjFrm.BlankForm(Me)
    End Sub

    ''' <summary>
    ''' bt_close and closeform both route to the same ObjFrm.CloseCurrentForm call with this form.
    ''' Closing behaviour can therefore be changed in one place for both controls.
    ''' </summary>
    Private Sub bt_close_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt_close.Click
        ObjFrm.CloseCurrentForm(Me)
    End Sub

    ''' <summary>
    ''' This is the second close control, kept identical to bt_close_Click.
    ''' </summary>
    Private Sub closeform_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles closeform.Click
        ObjFrm.CloseCurrentForm(Me)
    End Sub

    ''' <summary>
    ''' Void and Corrected work as a linked pair of mark boxes. Their focus colouring goes through
    ''' the same ObjFrm helper as every other field.
    ''' </summary>
    Private Sub Void_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Void.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(Void)
    End Sub

    ''' <summary>
    ''' Key rules for the Void box. Typing "X" (code 88) is swallowed. Codes 19, 27 and 13 are left
    ''' unchanged. Every other key becomes an "X", including backspace (8) and a lowercase "x"
    ''' (120). Example: pressing "x" gives 120, which is not 88, so the else branch runs.
    ''' </summary>
    Private Sub Void_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Void.KeyPress
        If Asc(e.KeyChar) = 88 Then
            ' Swallowing the typed "X" means a second "X" is not added next to an existing one.
            e.KeyChar = Chr(0)

        ElseIf Asc(e.KeyChar) = 19 Or Asc(e.KeyChar) = 27 Or Asc(e.KeyChar) = 13 Then

        Else
            ' The key is rewritten to "X", and the text box inserts it after this handler returns.
            ' Before that happens, Corrected is emptied, so marking Void this way unmarks
            ' Corrected. Void.Text is then replaced by mouse_click's result for its current text.
            ' Example: Void holds "X" and the user presses "a". Corrected becomes empty, Void.Text
            ' becomes mouse_click("X"), and then an "X" keystroke reaches the box.
            e.KeyChar = "X"
            Corrected.Text = ""
            Void.Text = ObjFrm.mouse_click(Void.Text)
        End If
    End Sub

    ''' <summary>
    ''' Leaving Void first restores its colour through ObjFrm, then trims the text. Any surrounding
    ''' spaces, whatever put them there, are removed on every exit from the box.
    ''' </summary>
    Private Sub Void_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Void.LostFocus
        ObjFrm.CTL_LOSTFOCUS_COLOR(Void)
        Void.Text = Void.Text.Trim
    End Sub

    ''' <summary>
    ''' Only the left button acts. Both boxes are emptied before mouse_click runs, so mouse_click
    ''' receives the cleared Void text rather than its previous value. Unlike the key path, what is
    ''' passed in therefore never depends on what Void held before the click.
    ''' </summary>
    Private Sub Void_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Void.MouseUp
        If e.Button = Windows.Forms.MouseButtons.Left Then
            Void.Text = ""
            Corrected.Text = ""
            Void.Text = ObjFrm.mouse_click(Void.Text)
        End If
    End Sub

    ''' <summary>
    ''' Corrected mirrors Void. It uses the same focus colouring call and the same pairing with
    ''' Void.
    ''' </summary>
    Private Sub Corrected_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Corrected.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(Corrected)
    End Sub

    ''' <summary>
    ''' These are the same key rules as Void_KeyPress with the roles swapped. Any key other than
    ''' "X", 19, 27 or 13 empties Void and passes Corrected's current text through mouse_click.
    ''' Backspace is again not in the pass-through list, so it also becomes an "X".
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

    ''' <summary>
    ''' On leave, the colour is restored before the trim, as with Void.
    ''' </summary>
    Private Sub Corrected_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Corrected.LostFocus
        ObjFrm.CTL_LOSTFOCUS_COLOR(Corrected)
        Corrected.Text = Corrected.Text.Trim
    End Sub

    ''' <summary>
    ''' As in Void_MouseUp, both boxes are emptied first. A left click on Corrected therefore always
    ''' unmarks Void, and mouse_click is given the emptied Corrected text.
    ''' </summary>
    Private Sub Corrected_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Corrected.MouseUp
        If e.Button = Windows.Forms.MouseButtons.Left Then
            Void.Text = ""
            Corrected.Text = ""
            Corrected.Text = ObjFrm.mouse_click(Corrected.Text)
        End If
    End Sub

    ''' <summary>
    ''' The amount fields from here on share one pattern. GotFocus colours the box, KeyPress filters
    ''' single characters, and LostFocus passes the box to change_number and then recolours it.
    ''' </summary>
    Private Sub GrossDistribution_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles GrossDistribution.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(GrossDistribution)
    End Sub

    ''' <summary>
    ''' Only digits (codes 48 to 57), the period (46) and backspace (8) are accepted. Any other key
    ''' has KeyChar set to zero, so nothing is inserted. The test looks at one keystroke at a time,
    ''' not at the whole text. Example: "7" (55) passes, while "-" (45) and "," (44) are dropped,
    ''' and typing "1.2.3" is not stopped here.
    ''' </summary>
    Private Sub GrossDistribution_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles GrossDistribution.KeyPress
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 8 Then
        Else
            e.KeyChar = ChrW(0)
        End If
    End Sub

    ''' <summary>
    ''' change_number runs before the leave colour is applied, so the colour helper sees the box
    ''' after change_number has handled it. Amount fields use the _FORM colour variant, while the
    ''' mark boxes use CTL_LOSTFOCUS_COLOR.
    ''' </summary>
    Private Sub GrossDistribution_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles GrossDistribution.LostFocus
        ObjFrm.change_number(GrossDistribution)
        ObjFrm.CTL_LOSTFOCUS_COLOR_FORM(GrossDistribution)
    End Sub

    Private Sub TaxableAmount_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TaxableAmount.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(TaxableAmount)
    End Sub

    ''' <summary>
    ''' This is the same digit, period and backspace filter as GrossDistribution_KeyPress.
    ''' </summary>
    Private Sub TaxableAmount_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TaxableAmount.KeyPress
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 8 Then
        Else
            e.KeyChar = ChrW(0)
        End If
    End Sub

    ''' <summary>
    ''' The order matches GrossDistribution: change_number first, then the leave colour.
    ''' </summary>
    Private Sub TaxableAmount_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TaxableAmount.LostFocus
        ObjFrm.change_number(TaxableAmount)
        ObjFrm.CTL_LOSTFOCUS_COLOR_FORM(TaxableAmount)
    End Sub

    Private Sub CapitalGain_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles CapitalGain.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(CapitalGain)
    End Sub

    ''' <summary>
    ''' The filter is the same, so a capital gain amount cannot be typed with a leading minus sign.
    ''' </summary>
    Private Sub CapitalGain_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles CapitalGain.KeyPress
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 8 Then
        Else
            e.KeyChar = ChrW(0)
        End If
    End Sub

    Private Sub CapitalGain_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles CapitalGain.LostFocus
        ObjFrm.change_number(CapitalGain)
        ObjFrm.CTL_LOSTFOCUS_COLOR_FORM(CapitalGain)
    End Sub

    Private Sub FederalIncomeTaxWithheld_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles FederalIncomeTaxWithheld.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(FederalIncomeTaxWithheld)
    End Sub

    ''' <summary>
    ''' This is the same per-keystroke filter. Withholding amounts accept digits, period and
    ''' backspace only.
    ''' </summary>
    Private Sub FederalIncomeTaxWithheld_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles FederalIncomeTaxWithheld.KeyPress
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 8 Then
        Else
            e.KeyChar = ChrW(0)
        End If
    End Sub

    Private Sub FederalIncomeTaxWithheld_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles FederalIncomeTaxWithheld.LostFocus
        ObjFrm.change_number(FederalIncomeTaxWithheld)
        ObjFrm.CTL_LOSTFOCUS_COLOR_FORM(FederalIncomeTaxWithheld)
    End Sub

    Private Sub EmployeeContributions_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles EmployeeContributions.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(EmployeeContributions)
    End Sub

    ''' <summary>
    ''' This is the same filter as the other amount boxes.
    ''' </summary>
    Private Sub EmployeeContributions_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles EmployeeContributions.KeyPress
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 8 Then
        Else
            e.KeyChar = ChrW(0)
        End If
    End Sub

    Private Sub EmployeeContributions_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles EmployeeContributions.LostFocus
        ObjFrm.change_number(EmployeeContributions)
        ObjFrm.CTL_LOSTFOCUS_COLOR_FORM(EmployeeContributions)
    End Sub

    Private Sub NetUnrealizedAppreciationInEmployerOfSecurities_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles NetUnrealizedAppreciationInEmployerOfSecurities.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(NetUnrealizedAppreciationInEmployerOfSecurities)
    End Sub

    ''' <summary>
    ''' Despite its long name, this box gets exactly the amount-field treatment: the same filter,
    ''' and change_number on leave.
    ''' </summary>
    Private Sub NetUnrealizedAppreciationInEmployerOfSecurities_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles NetUnrealizedAppreciationInEmployerOfSecurities.KeyPress
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 8 Then
        Else
            e.KeyChar = ChrW(0)
        End If
    End Sub

    Private Sub NetUnrealizedAppreciationInEmployerOfSecurities_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles NetUnrealizedAppreciationInEmployerOfSecurities.LostFocus
        ObjFrm.change_number(NetUnrealizedAppreciationInEmployerOfSecurities)
        ObjFrm.CTL_LOSTFOCUS_COLOR_FORM(NetUnrealizedAppreciationInEmployerOfSecurities)
    End Sub

    Private Sub Other_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Other.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(Other)
    End Sub

    ''' <summary>
    ''' "Other" is filtered as an amount, not as free text, so letters are rejected.
    ''' </summary>
    Private Sub Other_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Other.KeyPress
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 8 Then
        Else
            e.KeyChar = ChrW(0)
        End If
    End Sub

    Private Sub Other_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Other.LostFocus
        ObjFrm.change_number(Other)
        ObjFrm.CTL_LOSTFOCUS_COLOR_FORM(Other)
    End Sub

    ''' <summary>
    ''' The percentage box uses the plain amount filter. A percent sign (37) is rejected, and values
    ''' above 100 are not blocked at this point.
    ''' </summary>
    Private Sub YourPercentageOfTotalDistribution_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles YourPercentageOfTotalDistribution.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(YourPercentageOfTotalDistribution)
    End Sub

    Private Sub YourPercentageOfTotalDistribution_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles YourPercentageOfTotalDistribution.KeyPress
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 8 Then
        Else
            e.KeyChar = ChrW(0)
        End If
    End Sub

    ''' <summary>
    ''' The percentage also goes through change_number, just like the money amounts.
    ''' </summary>
    Private Sub YourPercentageOfTotalDistribution_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles YourPercentageOfTotalDistribution.LostFocus
        ObjFrm.change_number(YourPercentageOfTotalDistribution)
        ObjFrm.CTL_LOSTFOCUS_COLOR_FORM(YourPercentageOfTotalDistribution)
    End Sub

    Private Sub TotalEmployeeContributions_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TotalEmployeeContributions.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(TotalEmployeeContributions)
    End Sub

    ''' <summary>
    ''' This is the same filter as EmployeeContributions.
    ''' </summary>
    Private Sub TotalEmployeeContributions_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TotalEmployeeContributions.KeyPress
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 8 Then
        Else
            e.KeyChar = ChrW(0)
        End If
    End Sub

    Private Sub TotalEmployeeContributions_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TotalEmployeeContributions.LostFocus
        ObjFrm.change_number(TotalEmployeeContributions)
        ObjFrm.CTL_LOSTFOCUS_COLOR_FORM(TotalEmployeeContributions)
    End Sub

    Private Sub StateTaxWithheld_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles StateTaxWithheld.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(StateTaxWithheld)
    End Sub

    ''' <summary>
    ''' The state and local amount boxes below use the same filter and the same leave sequence.
    ''' </summary>
    Private Sub StateTaxWithheld_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles StateTaxWithheld.KeyPress
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 8 Then
        Else
            e.KeyChar = ChrW(0)
        End If
    End Sub

    Private Sub StateTaxWithheld_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles StateTaxWithheld.LostFocus
        ObjFrm.change_number(StateTaxWithheld)
        ObjFrm.CTL_LOSTFOCUS_COLOR_FORM(StateTaxWithheld)
    End Sub

    ''' <summary>
    ''' StateTaxWithheld1, StateDistribution1, LocalTaxWithheld1 and LocalDistribution1 are second
    ''' copies of the state and local boxes. Each gets exactly the same filtering and leave
    ''' processing as its first copy.
    ''' </summary>
    Private Sub StateTaxWithheld1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles StateTaxWithheld1.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(StateTaxWithheld1)
    End Sub

    Private Sub StateTaxWithheld1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles StateTaxWithheld1.KeyPress
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 8 Then
        Else
            e.KeyChar = ChrW(0)
        End If
    End Sub

    ''' <summary>
    ''' The order is change_number, then colour, the same as for StateTaxWithheld.
    ''' </summary>
    Private Sub StateTaxWithheld1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles StateTaxWithheld1.LostFocus
        ObjFrm.change_number(StateTaxWithheld1)
        ObjFrm.CTL_LOSTFOCUS_COLOR_FORM(StateTaxWithheld1)
    End Sub

    Private Sub StateDistribution_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles StateDistribution.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(StateDistribution)
    End Sub

    Private Sub StateDistribution_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles StateDistribution.KeyPress
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 8 Then
        Else
            e.KeyChar = ChrW(0)
        End If
    End Sub

    Private Sub StateDistribution_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles StateDistribution.LostFocus
        ObjFrm.change_number(StateDistribution)
        ObjFrm.CTL_LOSTFOCUS_COLOR_FORM(StateDistribution)
    End Sub

    Private Sub StateDistribution1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles StateDistribution1.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(StateDistribution1)
    End Sub

    ''' <summary>
    ''' This is the same filter as StateDistribution.
    ''' </summary>
    Private Sub StateDistribution1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles StateDistribution1.KeyPress
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 8 Then
        Else
            e.KeyChar = ChrW(0)
        End If
    End Sub

    Private Sub StateDistribution1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles StateDistribution1.LostFocus
        ObjFrm.change_number(StateDistribution1)
        ObjFrm.CTL_LOSTFOCUS_COLOR_FORM(StateDistribution1)
    End Sub

    Private Sub LocalTaxWithheld_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles LocalTaxWithheld.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(LocalTaxWithheld)
    End Sub

    ''' <summary>
    ''' This is the same filter as the state amount boxes.
    ''' </summary>
    Private Sub LocalTaxWithheld_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles LocalTaxWithheld.KeyPress
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 8 Then
        Else
            e.KeyChar = ChrW(0)
        End If
    End Sub

    Private Sub LocalTaxWithheld_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles LocalTaxWithheld.LostFocus
        ObjFrm.change_number(LocalTaxWithheld)
        ObjFrm.CTL_LOSTFOCUS_COLOR_FORM(LocalTaxWithheld)
    End Sub

    Private Sub LocalTaxWithheld1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles LocalTaxWithheld1.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(LocalTaxWithheld1)
    End Sub

    Private Sub LocalTaxWithheld1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles LocalTaxWithheld1.KeyPress
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 8 Then
        Else
            e.KeyChar = ChrW(0)
        End If
    End Sub

    Private Sub LocalTaxWithheld1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles LocalTaxWithheld1.LostFocus
        ObjFrm.change_number(LocalTaxWithheld1)
        ObjFrm.CTL_LOSTFOCUS_COLOR_FORM(LocalTaxWithheld1)
    End Sub

    Private Sub LocalDistribution_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles LocalDistribution.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(LocalDistribution)
    End Sub

    Private Sub LocalDistribution_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles LocalDistribution.KeyPress
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 8 Then
        Else
            e.KeyChar = ChrW(0)
        End If
    End Sub

    ''' <summary>
    ''' This is the same leave sequence as the other local amount box.
    ''' </summary>
    Private Sub LocalDistribution_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles LocalDistribution.LostFocus
        ObjFrm.change_number(LocalDistribution)
        ObjFrm.CTL_LOSTFOCUS_COLOR_FORM(LocalDistribution)
    End Sub

    Private Sub LocalDistribution1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles LocalDistribution1.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(LocalDistribution1)
    End Sub

    Private Sub LocalDistribution1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles LocalDistribution1.KeyPress
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 8 Then
        Else
            e.KeyChar = ChrW(0)
        End If
    End Sub

    Private Sub LocalDistribution1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles LocalDistribution1.LostFocus
        ObjFrm.change_number(LocalDistribution1)
        ObjFrm.CTL_LOSTFOCUS_COLOR_FORM(LocalDistribution1)
    End Sub

    ''' <summary>
    ''' TaxableAmountNotDetermined, TotalDistribution and DistributionCodes form a third set of mark
    ''' boxes. Unlike Void and Corrected, none of them clears any other box.
    ''' </summary>
    Private Sub TaxableAmountNotDetermined_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TaxableAmountNotDetermined.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(TaxableAmountNotDetermined)
    End Sub

    ''' <summary>
    ''' Pressing "X" is swallowed. Codes 19, 27, 13 and backspace (8) return through Exit Sub
    ''' unchanged, so backspace deletes a character here as ordinary editing, unlike in Void and
    ''' Corrected. Any other key runs the else branch.
    ''' </summary>
    Private Sub TaxableAmountNotDetermined_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TaxableAmountNotDetermined.KeyPress
        If Asc(e.KeyChar) = 88 Then
            e.KeyChar = ""
        ElseIf Asc(e.KeyChar) = 19 Or Asc(e.KeyChar) = 27 Or Asc(e.KeyChar) = 8 Or Asc(e.KeyChar) = 13 Then
            Exit Sub
        Else
            ' Any other key, such as "a" or "1", becomes an "X" keystroke. Just before that, the
            ' box's text is run through mouse_click.
            e.KeyChar = "X"
            TaxableAmountNotDetermined.Text = ObjFrm.mouse_click(TaxableAmountNotDetermined.Text)
        End If
    End Sub

    ''' <summary>
    ''' The leave handling matches Void's: plain colour helper, then trim.
    ''' </summary>
    Private Sub TaxableAmountNotDetermined_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TaxableAmountNotDetermined.LostFocus
        ObjFrm.CTL_LOSTFOCUS_COLOR(TaxableAmountNotDetermined)
        TaxableAmountNotDetermined.Text = TaxableAmountNotDetermined.Text.Trim()
    End Sub

    ''' <summary>
    ''' Unlike Void_MouseUp, the text is not emptied first. mouse_click receives the current value,
    ''' and the other mark boxes are left as they are.
    ''' </summary>
    Private Sub TaxableAmountNotDetermined_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TaxableAmountNotDetermined.MouseUp
        If (e.Button = Windows.Forms.MouseButtons.Left) Then
            TaxableAmountNotDetermined.Text = ObjFrm.mouse_click(TaxableAmountNotDetermined.Text)
        End If
    End Sub

    Private Sub TotalDistribution_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TotalDistribution.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(TotalDistribution)
    End Sub

    ''' <summary>
    ''' These are the same key rules as TaxableAmountNotDetermined_KeyPress, including backspace in
    ''' the pass-through list.
    ''' </summary>
    Private Sub TotalDistribution_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TotalDistribution.KeyPress
        If Asc(e.KeyChar) = 88 Then
            e.KeyChar = ""
        ElseIf Asc(e.KeyChar) = 19 Or Asc(e.KeyChar) = 27 Or Asc(e.KeyChar) = 8 Or Asc(e.KeyChar) = 13 Then
            Exit Sub
        Else
            e.KeyChar = "X"
            TotalDistribution.Text = ObjFrm.mouse_click(TotalDistribution.Text)
        End If
    End Sub

    Private Sub TotalDistribution_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TotalDistribution.LostFocus
        ObjFrm.CTL_LOSTFOCUS_COLOR(TotalDistribution)
        TotalDistribution.Text = TotalDistribution.Text.Trim()
    End Sub

    ''' <summary>
    ''' A left click passes the current text straight to mouse_click without clearing any box.
    ''' </summary>
    Private Sub TotalDistribution_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TotalDistribution.MouseUp
        If (e.Button = Windows.Forms.MouseButtons.Left) Then
            TotalDistribution.Text = ObjFrm.mouse_click(TotalDistribution.Text)
        End If
    End Sub

    ''' <summary>
    ''' DistributionCodes is a mark box handled like TotalDistribution. DistributionCode, further
    ''' down with a similar name, is a free-text box with focus colouring only.
    ''' </summary>
    Private Sub DistributionCodes_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles DistributionCodes.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(DistributionCodes)
    End Sub

    ''' <summary>
    ''' The key rules are the same as for the other independent mark boxes.
    ''' </summary>
    Private Sub DistributionCodes_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles DistributionCodes.KeyPress
        If Asc(e.KeyChar) = 88 Then
            e.KeyChar = ""
        ElseIf Asc(e.KeyChar) = 19 Or Asc(e.KeyChar) = 27 Or Asc(e.KeyChar) = 8 Or Asc(e.KeyChar) = 13 Then
            Exit Sub
        Else
            e.KeyChar = "X"
            DistributionCodes.Text = ObjFrm.mouse_click(DistributionCodes.Text)
        End If
    End Sub

    Private Sub DistributionCodes_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles DistributionCodes.LostFocus
        ObjFrm.CTL_LOSTFOCUS_COLOR(DistributionCodes)
        DistributionCodes.Text = DistributionCodes.Text.Trim()
    End Sub

    ''' <summary>
    ''' The click path is the same as for TotalDistribution.
    ''' </summary>
    Private Sub DistributionCodes_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles DistributionCodes.MouseUp
        If (e.Button = Windows.Forms.MouseButtons.Left) Then
            DistributionCodes.Text = ObjFrm.mouse_click(DistributionCodes.Text)
        End If
    End Sub

    ''' <summary>
    ''' The text boxes from AccountNumber through NameOfLocality1 have no KeyPress filter, so any
    ''' character can be typed. On leave they are only recoloured through CTL_LOSTFOCUS_COLOR_FORM,
    ''' with no trim and no change_number call.
    ''' </summary>
    Private Sub AccountNumber_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles AccountNumber.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(AccountNumber)
    End Sub

    Private Sub AccountNumber_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles AccountNumber.LostFocus
        ObjFrm.CTL_LOSTFOCUS_COLOR_FORM(AccountNumber)
    End Sub

    ''' <summary>
    ''' Free text is kept as typed, including surrounding spaces.
    ''' </summary>
    Private Sub DistributionCode_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles DistributionCode.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(DistributionCode)
    End Sub

    Private Sub DistributionCode_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles DistributionCode.LostFocus
        ObjFrm.CTL_LOSTFOCUS_COLOR_FORM(DistributionCode)
    End Sub

    ''' <summary>
    ''' StateNo and StateNo1 accept any characters.
    ''' </summary>
    Private Sub StateNo_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles StateNo.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(StateNo)
    End Sub

    Private Sub StateNo_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles StateNo.LostFocus
        ObjFrm.CTL_LOSTFOCUS_COLOR_FORM(StateNo)
    End Sub

    Private Sub StateNo1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles StateNo1.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(StateNo1)
    End Sub

    Private Sub StateNo1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles StateNo1.LostFocus
        ObjFrm.CTL_LOSTFOCUS_COLOR_FORM(StateNo1)
    End Sub

    ''' <summary>
    ''' Locality names are recoloured on leave and not altered.
    ''' </summary>
    Private Sub NameOfLocality_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles NameOfLocality.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(NameOfLocality)
    End Sub

    Private Sub NameOfLocality_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles NameOfLocality.LostFocus
        ObjFrm.CTL_LOSTFOCUS_COLOR_FORM(NameOfLocality)
    End Sub

    Private Sub NameOfLocality1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles NameOfLocality1.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(NameOfLocality1)
    End Sub

    Private Sub NameOfLocality1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles NameOfLocality1.LostFocus
        ObjFrm.CTL_LOSTFOCUS_COLOR_FORM(NameOfLocality1)
    End Sub

    ''' <summary>
    ''' Rothcontrib's key filter matches the amount boxes, but its leave handling differs.
    ''' </summary>
    Private Sub Rothcontrib_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Rothcontrib.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(Rothcontrib)
    End Sub

    ''' <summary>
    ''' This is the same allowed set as the other amount boxes, written as an early Exit Sub.
    ''' Accepted codes return before KeyChar is zeroed, and everything else falls through to the
    ''' zeroing line.
    ''' </summary>
    Private Sub Rothcontrib_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Rothcontrib.KeyPress
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or (Asc(e.KeyChar) = 46) Or (Asc(e.KeyChar) = 8) Then Exit Sub
        e.KeyChar = ChrW(0)
    End Sub

    ''' <summary>
    ''' Compared with the other amount boxes, the steps are reversed and changed. The colour is
    ''' restored first, and ObjFrm.checkYear is called in place of change_number, so no
    ''' change_number processing ever reaches this box.
    ''' </summary>
    Private Sub Rothcontrib_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Rothcontrib.LostFocus
        ObjFrm.CTL_LOSTFOCUS_COLOR_FORM(Rothcontrib)
        Call ObjFrm.checkYear(Rothcontrib)
    End Sub

    ''' <summary>
    ''' This runs once per load. Frame1_1 is shown only when RadioPreFormatted is checked on
    ''' FormPrintForm's default instance. Reading My.Forms.FormPrintForm creates that default
    ''' instance if none exists yet.
    ''' </summary>
    Private Sub Frm1099R_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The radio button is read only here. Changing it later does not show or hide Frame1_1 on
        ' a form that is already loaded.
        If My.Forms.FormPrintForm.RadioPreFormatted.Checked = True Then
            Frame1_1.Visible = True
        Else
            Frame1_1.Visible = False
        End If
    End Sub
End Class
