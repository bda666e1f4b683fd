' Handles input on a data-entry form with an account number, a TinNot mark, two mutually exclusive
' Void and Corrected marks, and three amount boxes. Every handler hands the real work to the
' shared ObjFrm object: focus events call its colour routines, mark fields get their new text from
' ObjFrm.mouse_click, and amount boxes go through ObjFrm.change_number when focus leaves. Key
' filtering runs in KeyPress before a character reaches its box. Saving and closing are also
' delegated to ObjFrm.
Imports SolleRex.GenFun

Partial Public Class Frm1099INT
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' A left-button press on the picture box drags the whole window. Capture is released, then
    ''' WM_NCLBUTTONDOWN (&amp;HA1) is sent with HTCAPTION (2), so Windows treats the press as if it
    ''' were on the title bar.
    ''' </summary>
    Private Sub PictureBox1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox1.MouseDown
        If (e.Button = Windows.Forms.MouseButtons.Left) Then
            ObjFrm.ReleaseCapture()
            ObjFrm.SendMessage(Handle.ToInt32(), &HA1, 2, 0)
        End If
    End Sub

    Private Sub Save_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Save.Click
        ' Saves under this form's IDFORM with the text of ObjFrm.treenode, so that node must not
        ' be Nothing when Save is clicked.
        ObjFrm.bt_save_Form(IDFORM, ObjFrm.treenode.Text)
    End Sub

    Private Sub bt_close_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt_close.Click
        ' Both close buttons route through the same ObjFrm routine, passing this form.
        ObjFrm.CloseCurrentForm(Me)
    End Sub

    Private Sub closeform_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles closeform.Click
        ObjFrm.CloseCurrentForm(Me)
    End Sub

    Private Sub Void_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Void.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(Void)
    End Sub

    Private Sub Void_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Void.KeyPress
        ' An uppercase X (88) is swallowed by setting KeyChar to Chr(0). Ctrl+S (19), Escape (27)
        ' and Enter (13) pass untouched. Any other key, lowercase x included, marks the box.
        If Asc(e.KeyChar) = 88 Then
            e.KeyChar = Chr(0)

        ElseIf Asc(e.KeyChar) = 19 Or Asc(e.KeyChar) = 27 Or Asc(e.KeyChar) = 13 Then

        Else
            ' The key is replaced by X and Corrected is cleared, so Void and Corrected are never
            ' both marked. The box text then comes from mouse_click applied to the current Void
            ' text.
            e.KeyChar = "X"
            Corrected.Text = ""
            Void.Text = ObjFrm.mouse_click(Void.Text)
        End If
    End Sub

    Private Sub Void_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Void.LostFocus
        ObjFrm.CTL_LOSTFOCUS_COLOR(Void)
        ' Surrounding spaces are trimmed when focus leaves, so they are not kept with the mark.
        Void.Text = Void.Text.Trim
    End Sub

    Private Sub Void_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Void.MouseUp
        If e.Button = Windows.Forms.MouseButtons.Left Then
            ' Both marks are cleared first, so mouse_click gets an emptied Void and its result
            ' does not depend on what Void held before.
            Void.Text = ""
            Corrected.Text = ""

            Void.Text = ObjFrm.mouse_click(Void.Text)

        End If
    End Sub

    Private Sub Corrected_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Corrected.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(Corrected)

    End Sub

    Private Sub Corrected_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Corrected.KeyPress
        ' Uses the same key rules as Void: X is swallowed, 19, 27 and 13 pass, and any other key
        ' marks Corrected and clears Void.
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

    Private Sub Corrected_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Corrected.MouseUp
        If e.Button = Windows.Forms.MouseButtons.Left Then
            ' Mirrors Void_MouseUp: both marks are cleared, then Corrected is filled from
            ' mouse_click.
            Void.Text = ""
            Corrected.Text = ""
            Corrected.Text = ObjFrm.mouse_click(Corrected.Text)

        End If
    End Sub

    Private Sub AccountNumber_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles AccountNumber.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(AccountNumber)
    End Sub

    Private Sub AccountNumber_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles AccountNumber.LostFocus
        ' The account number uses the _FORM lost-focus routine, like the amount boxes, while Void,
        ' Corrected and TinNot use CTL_LOSTFOCUS_COLOR.
        ObjFrm.CTL_LOSTFOCUS_COLOR_FORM(AccountNumber)
    End Sub

    Private Sub TinNot_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TinNot.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(TinNot)

    End Sub

    Private Sub TinNot_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TinNot.KeyPress
        ' Unlike Void and Corrected, both uppercase (88) and lowercase (120) x are swallowed here.
        ' Other keys keep their own character while TinNot.Text is rewritten through mouse_click.
        If Asc(e.KeyChar) = 120 Or Asc(e.KeyChar) = 88 Then
            e.KeyChar = Chr(0)

        ElseIf Asc(e.KeyChar) = 19 Or Asc(e.KeyChar) = 27 Or Asc(e.KeyChar) = 13 Then

        Else
            TinNot.Text = ObjFrm.mouse_click(TinNot.Text)
        End If
    End Sub

    Private Sub TinNot_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TinNot.LostFocus
        ObjFrm.CTL_LOSTFOCUS_COLOR(TinNot)
    End Sub

    Private Sub TinNot_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TinNot.MouseUp
        If e.Button = Windows.Forms.MouseButtons.Left Then
            ' TinNot is not cleared first, so mouse_click gets the box's current text, unlike the
            ' Void and Corrected mouse handlers.
            TinNot.Text = ObjFrm.mouse_click(TinNot.Text)
        End If

    End Sub

    Private Sub EarlyWithdrawalPenalty_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles EarlyWithdrawalPenalty.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(EarlyWithdrawalPenalty)
    End Sub

    Private Sub EarlyWithdrawalPenalty_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles EarlyWithdrawalPenalty.KeyPress
        ' Only digits (48-57), the decimal point (46) and Backspace (8) are left as typed, and any
        ' other key has its character replaced. For example, typing "12.5" keeps all four keys,
        ' and in "1a" the "a" is replaced. Each key is checked alone, so more than one dot can be
        ' typed.
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 8 Then
        Else
            e.KeyChar = ""
        End If
    End Sub

    Private Sub EarlyWithdrawalPenalty_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles EarlyWithdrawalPenalty.LostFocus
        ObjFrm.CTL_LOSTFOCUS_COLOR_FORM(EarlyWithdrawalPenalty)
        ' The colour is reset first, then the box is passed to change_number.
        ObjFrm.change_number(EarlyWithdrawalPenalty)
    End Sub
    Private Sub FederalIncomeTaxWithheld_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles FederalIncomeTaxWithheld.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(FederalIncomeTaxWithheld)
    End Sub

    Private Sub FederalIncomeTaxWithheld_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles FederalIncomeTaxWithheld.KeyPress
        ' Uses the same digit, dot and Backspace filter as EarlyWithdrawalPenalty.
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 8 Then
        Else
            e.KeyChar = ""
        End If
    End Sub

    Private Sub FederalIncomeTaxWithheld_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles FederalIncomeTaxWithheld.LostFocus
        ObjFrm.CTL_LOSTFOCUS_COLOR_FORM(FederalIncomeTaxWithheld)
        ' Same order as the other amount boxes: colour reset, then change_number.
        ObjFrm.change_number(FederalIncomeTaxWithheld)
    End Sub
    Private Sub ForeignCountryOrUS_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ForeignCountryOrUS.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(ForeignCountryOrUS)
    End Sub

    Private Sub ForeignCountryOrUS_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ForeignCountryOrUS.LostFocus
        ObjFrm.CTL_LOSTFOCUS_COLOR_FORM(ForeignCountryOrUS)
    End Sub

    Private Sub ForeignTaxPaid_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ForeignTaxPaid.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(ForeignTaxPaid)
    End Sub

    Private Sub ForeignTaxPaid_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ForeignTaxPaid.KeyPress
        ' Uses the same digit, dot and Backspace filter as the other amount boxes.
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 8 Then
        Else
            e.KeyChar = ""
        End If
    End Sub

    Private Sub ForeignTaxPaid_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ForeignTaxPaid.LostFocus
        ObjFrm.CTL_LOSTFOCUS_COLOR_FORM(ForeignTaxPaid)
        ' Colour is reset before change_number, as for the other amount boxes.
        ObjFrm.change_number(ForeignTaxPaid)
    End Sub
End Class
