' Wires the amount boxes of the 1098-T entry form to shared helpers on ObjFrm. Each amount box
' filters keystrokes so only digits, a period and backspace reach it. Each is colored through
' CTL_GOTFOCUS_COLOR on entry, where it has a GotFocus handler. On leaving, it is recolored and
' then handed to change_number. The account number box shares the focus coloring but accepts any
' key and skips change_number, Reset passes the whole form to BlankForm, and loading the form
' shows or hides two frames according to the pre-formatted option on FormPrintForm.
Partial Public Class Frm1098T
    Inherits System.Windows.Forms.Form

    Private Sub AdjustmentsToScholarshipsOrGrantsForAPriorYear_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles AdjustmentsToScholarshipsOrGrantsForAPriorYear.KeyPress
        ' Codes 48 to 57 are the digits 0 to 9, 46 is the period and 8 is backspace, and these
        ' leave the handler untouched; any other key, for example 'a' (code 97), falls through and
        ' is replaced below.
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 8 Then Exit Sub
        ' Setting KeyChar to Chr(0) makes the text box ignore the keystroke, so a rejected
        ' character never appears; this filter is repeated in every amount box handler, so a
        ' change to the allowed keys must be made in each one.
        e.KeyChar = Chr(0)
    End Sub

    Private Sub AdjustmentsToScholarshipsOrGrantsForAPriorYear_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles AdjustmentsToScholarshipsOrGrantsForAPriorYear.LostFocus
        ' Recoloring happens before change_number receives the box, and every amount box's
        ' LostFocus handler keeps this same two-call order.
        ObjFrm.CTL_LOSTFOCUS_COLOR_FORM(Me.AdjustmentsToScholarshipsOrGrantsForAPriorYear)
        ObjFrm.change_number(Me.AdjustmentsToScholarshipsOrGrantsForAPriorYear)
    End Sub

    Private Sub AmountsBilledForQualifiedTuitionAndRelatedExpenses_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles AmountsBilledForQualifiedTuitionAndRelatedExpenses.GotFocus
        ' Entry coloring here is undone by CTL_LOSTFOCUS_COLOR_FORM in the matching LostFocus
        ' handler.
        ObjFrm.CTL_GOTFOCUS_COLOR(Me.AmountsBilledForQualifiedTuitionAndRelatedExpenses)
    End Sub

    Private Sub AmountsBilledForQualifiedTuitionAndRelatedExpenses_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles AmountsBilledForQualifiedTuitionAndRelatedExpenses.KeyPress
        ' Same digit, period and backspace filter as the other amount boxes.
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 8 Then Exit Sub
        e.KeyChar = Chr(0)
    End Sub

    Private Sub AmountsBilledForQualifiedTuitionAndRelatedExpenses_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles AmountsBilledForQualifiedTuitionAndRelatedExpenses.LostFocus
        ' Restore the color, then pass the box to change_number, as for every amount box.
        ObjFrm.CTL_LOSTFOCUS_COLOR_FORM(Me.AmountsBilledForQualifiedTuitionAndRelatedExpenses)
        ObjFrm.change_number(Me.AmountsBilledForQualifiedTuitionAndRelatedExpenses)
    End Sub

    Private Sub AmountsForAnAcademic_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles AmountsForAnAcademic.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(Me.AmountsForAnAcademic)
    End Sub

    Private Sub AmountsForAnAcademic_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles AmountsForAnAcademic.KeyPress
        ' Same keystroke filter as the other amount boxes.
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 8 Then Exit Sub
        e.KeyChar = Chr(0)
    End Sub

    Private Sub AmountsForAnAcademic_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles AmountsForAnAcademic.LostFocus
        ObjFrm.CTL_LOSTFOCUS_COLOR_FORM(Me.AmountsForAnAcademic)
        ObjFrm.change_number(Me.AmountsForAnAcademic)
    End Sub


    Private Sub PaymentsReceivedForQualifiedTuitionAndRelatedExpenses_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles PaymentsReceivedForQualifiedTuitionAndRelatedExpenses.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(Me.PaymentsReceivedForQualifiedTuitionAndRelatedExpenses)
    End Sub

    Private Sub PaymentsReceivedForQualifiedTuitionAndRelatedExpenses_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles PaymentsReceivedForQualifiedTuitionAndRelatedExpenses.KeyPress
        ' Same keystroke filter as the other amount boxes.
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 8 Then Exit Sub
        e.KeyChar = Chr(0)
    End Sub

    Private Sub PaymentsReceivedForQualifiedTuitionAndRelatedExpenses_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles PaymentsReceivedForQualifiedTuitionAndRelatedExpenses.LostFocus
        ObjFrm.CTL_LOSTFOCUS_COLOR_FORM(Me.PaymentsReceivedForQualifiedTuitionAndRelatedExpenses)
        ObjFrm.change_number(Me.PaymentsReceivedForQualifiedTuitionAndRelatedExpenses)
    End Sub

    Private Sub ReimbRefund_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ReimbRefund.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(Me.ReimbRefund)
    End Sub

    Private Sub ReimbRefund_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ReimbRefund.KeyPress
        ' Same keystroke filter as the other amount boxes.
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 8 Then Exit Sub
        e.KeyChar = Chr(0)
    End Sub

    Private Sub ReimbRefund_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ReimbRefund.LostFocus
        ObjFrm.CTL_LOSTFOCUS_COLOR_FORM(Me.ReimbRefund)
        ObjFrm.change_number(Me.ReimbRefund)
    End Sub

    Private Sub ScholarshipsOrGrants_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ScholarshipsOrGrants.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(Me.ScholarshipsOrGrants)
    End Sub

    Private Sub ScholarshipsOrGrants_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ScholarshipsOrGrants.KeyPress
        ' Same keystroke filter as the other amount boxes.
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 8 Then Exit Sub
        e.KeyChar = Chr(0)
    End Sub

    Private Sub ScholarshipsOrGrants_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ScholarshipsOrGrants.LostFocus
        ObjFrm.CTL_LOSTFOCUS_COLOR_FORM(Me.ScholarshipsOrGrants)
        ObjFrm.change_number(Me.ScholarshipsOrGrants)
    End Sub

    Private Sub AccountNumber_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles AccountNumber.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(Me.AccountNumber)
    End Sub

    ''' <summary>
    ''' Only the color is restored here; unlike the amount boxes, the account number has no KeyPress
    ''' filter and is never passed to change_number, so letters and other characters stay as typed.
    ''' </summary>
    Private Sub AccountNumber_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles AccountNumber.LostFocus
        ObjFrm.CTL_LOSTFOCUS_COLOR_FORM(Me.AccountNumber)
    End Sub


    Private Sub Reset_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Reset.Click
        ' BlankForm is given the whole form rather than individual boxes, so every control it
        ' handles is covered by one call.
        ObjFrm.BlankForm(Me)
    End Sub

    Private Sub Frm1098T_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The radio button is read from the default FormPrintForm instance at the moment this form
        ' loads; when pre-formatted is checked both frames are shown, otherwise both are hidden,
        ' so the two frames are always in the same state.
        If My.Forms.FormPrintForm.RadioPreFormatted.Checked Then
            Frame1_1.Visible = True
            Frame1_2.Visible = True
        Else
            Frame1_1.Visible = False
            Frame1_2.Visible = False
        End If
    End Sub

End Class
