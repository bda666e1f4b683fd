' Handles keyboard and focus events for the numeric boxes, the payer RTN box and the bond CUSIP
' box on this form. Each numeric box follows one cycle: on focus ObjFrm.CTL_GOTFOCUS_COLOR marks
' it, its KeyPress handler drops any key that is not a digit, a period or backspace, and on
' LostFocus ObjFrm.CTL_LOSTFOCUS_COLOR_FORM runs before ObjFrm.change_number. The RTN and CUSIP
' boxes get the same focus coloring but skip change_number. Reset blanks the form through
' ObjFrm.BlankForm, and Load shows or hides two frames depending on a choice made on
' FormPrintForm.
Option Strict Off
Option Explicit On
Partial Public Class Frm1099INT
    Inherits System.Windows.Forms.Form

    Private Sub InterestIncomeNotIncludeInBox3_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles InterestIncomeNotIncludeInBox3.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(InterestIncomeNotIncludeInBox3)
    End Sub

    Private Sub InterestIncomeNotIncludeInBox3_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles InterestIncomeNotIncludeInBox3.KeyPress
        ' And binds tighter than Or, so this reads (48 to 57) Or 46 Or 8, meaning digit, period or
        ' backspace, and those keys leave through Exit Sub. Any other key, such as 'a' (97) or '-'
        ' (45), fails every test and is replaced with Chr(0), so a minus sign cannot be typed.
        If Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57 Or Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 8 Then Exit Sub
        e.KeyChar = Chr(0)
    End Sub

    Private Sub InterestIncomeNotIncludeInBox3_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles InterestIncomeNotIncludeInBox3.LostFocus
        ' The color is restored before change_number runs, so change_number receives the box after
        ' the lost-focus coloring has been applied.
        ObjFrm.CTL_LOSTFOCUS_COLOR_FORM(InterestIncomeNotIncludeInBox3)
        ObjFrm.change_number(InterestIncomeNotIncludeInBox3)
    End Sub

    Private Sub InterestOnUSSavingsBondsAndTreasObligations_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles InterestOnUSSavingsBondsAndTreasObligations.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(InterestOnUSSavingsBondsAndTreasObligations)
    End Sub

    ''' <summary>
    ''' This uses the same key filter as the other numeric boxes, so a change to the accepted keys
    ''' must be copied into each of these KeyPress handlers.
    ''' </summary>
    Private Sub InterestOnUSSavingsBondsAndTreasObligations_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles InterestOnUSSavingsBondsAndTreasObligations.KeyPress
        If Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57 Or Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 8 Then Exit Sub
        e.KeyChar = Chr(0)
    End Sub

    Private Sub InterestOnUSSavingsBondsAndTreasObligations_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles InterestOnUSSavingsBondsAndTreasObligations.LostFocus
        ObjFrm.CTL_LOSTFOCUS_COLOR_FORM(InterestOnUSSavingsBondsAndTreasObligations)
        ObjFrm.change_number(InterestOnUSSavingsBondsAndTreasObligations)
    End Sub

    Private Sub InverstmentExpenses_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles InverstmentExpenses.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(InverstmentExpenses)
    End Sub

    Private Sub InverstmentExpenses_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles InverstmentExpenses.KeyPress
        If Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57 Or Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 8 Then Exit Sub
        e.KeyChar = Chr(0)
    End Sub

    Private Sub InverstmentExpenses_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles InverstmentExpenses.LostFocus
        ObjFrm.CTL_LOSTFOCUS_COLOR_FORM(InverstmentExpenses)
        ObjFrm.change_number(InverstmentExpenses)
    End Sub

    ''' <summary>
    ''' PayerOfRTN has no KeyPress handler, so every key is accepted, and its LostFocus only
    ''' restores the color without calling change_number.
    ''' </summary>
    Private Sub PayerOfRTN_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles PayerOfRTN.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(PayerOfRTN)
    End Sub

    Private Sub PayerOfRTN_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles PayerOfRTN.LostFocus
        ObjFrm.CTL_LOSTFOCUS_COLOR_FORM(PayerOfRTN)
    End Sub

    Private Sub SpecifiedPrivateActivityBond_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles SpecifiedPrivateActivityBond.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(SpecifiedPrivateActivityBond)
    End Sub

    Private Sub SpecifiedPrivateActivityBond_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles SpecifiedPrivateActivityBond.KeyPress
        If Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57 Or Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 8 Then Exit Sub
        e.KeyChar = Chr(0)
    End Sub

    Private Sub SpecifiedPrivateActivityBond_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles SpecifiedPrivateActivityBond.LostFocus
        ObjFrm.CTL_LOSTFOCUS_COLOR_FORM(SpecifiedPrivateActivityBond)
        ObjFrm.change_number(SpecifiedPrivateActivityBond)
    End Sub

    Private Sub TaxExemptInterest_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TaxExemptInterest.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(TaxExemptInterest)
    End Sub
    Private Sub TaxExemptBondCuripNo_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TaxExemptBondCuripNo.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(TaxExemptBondCuripNo)
    End Sub
    Private Sub TaxExemptInterest_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TaxExemptInterest.KeyPress
        If Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57 Or Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 8 Then Exit Sub
        e.KeyChar = Chr(0)
    End Sub

    ''' <summary>
    ''' This box accepts letters, digits, * @ # as a CUSIP number may hold, the decimal point and
    ''' backspace. Its LostFocus does not call change_number, so its text is never reformatted.
    ''' </summary>
    Private Sub TaxExemptBondCuripNo_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TaxExemptBondCuripNo.KeyPress
        ' InStr returns the 1-based position of the key in the list, or 0 if it is absent. For
        ' example, '@' gives 3 and passes, while '-' gives 0 and falls through to Chr(0). Upper
        ' case 'Q' (81) passes through the 65 to 90 test, and lower case 'q' (113) passes through
        ' the 97 to 122 test.
        If Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57 Or Asc(e.KeyChar) >= 65 And Asc(e.KeyChar) <= 90 Or Asc(e.KeyChar) >= 97 And Asc(e.KeyChar) <= 122 Or InStr(".*@#", e.KeyChar) > 0 Or Asc(e.KeyChar) = 8 Then Exit Sub
        e.KeyChar = Chr(0)
    End Sub

    Private Sub TaxExemptInterest_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TaxExemptInterest.LostFocus
        ObjFrm.CTL_LOSTFOCUS_COLOR_FORM(TaxExemptInterest)
        ObjFrm.change_number(TaxExemptInterest)
    End Sub
    Private Sub TaxExemptBondCuripNo_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TaxExemptBondCuripNo.LostFocus
        ObjFrm.CTL_LOSTFOCUS_COLOR_FORM(TaxExemptBondCuripNo)
    End Sub

    ''' <summary>
    ''' BlankForm receives the whole form rather than a single box, so this one call clears every
    ''' field.
    ''' </summary>
    Private Sub Reset_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Reset.Click
        ObjFrm.BlankForm(Me)
    End Sub
    Private Sub Frm1099INT_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The radio button on the print form is read only once, when this form loads. Changing
        ' that choice later does not show or hide Frame1_1 and Frame1_2 until the form loads
        ' again. Both frames are visible only when the pre-formatted option is checked.
        If My.Forms.FormPrintForm.RadioPreFormatted.Checked = True Then
            Frame1_1.Visible = True
            Frame1_2.Visible = True
        Else
            Frame1_1.Visible = False
            Frame1_2.Visible = False
        End If
    End Sub
End Class
