' Handles focus colours and keystroke filtering for the amount, text and mark boxes of FrmW2; this
' file is one part of that partial class. Every box passes itself to the shared ObjFrm helper:
' CTL_GOTFOCUS_COLOR when it gains focus, and one of two colour routines when it loses focus.
' After that colour call, most amount boxes also pass themselves to ObjFrm.change_number. Social
' security wages and tips format their own text instead and warn at 102000.00. The wages box is
' the only code here that writes another box: it puts 6.2% of the wages into
' SocialSecurityTaxWithheld.
Imports DataAccessLayer
Imports System.Data.SqlClient
Partial Public Class FrmW2
    Inherits System.Windows.Forms.Form

#Region "Private Events"

    '*************************************R*************************************************
    Private Sub C12d_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles C12d.GotFocus
        ' This is the first step of every GotFocus handler in this file: the control itself, not
        ' its text, is passed to ObjFrm.CTL_GOTFOCUS_COLOR.
        ObjFrm.CTL_GOTFOCUS_COLOR(C12d)
    End Sub

    ''' <summary>
    ''' Filters keys by the length of the text already in the box, not the text after this key
    ''' lands. Below two characters, digits are dropped and every other key passes. From two
    ''' characters on, only period and backspace pass.
    ''' </summary>
    Private Sub C12d_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles C12d.KeyPress
        ' Example: in an empty box, "5" is dropped and "D" is kept; after "DD", "E" is dropped and
        ' "." or backspace is kept.
        If Len(C12d.Text) < 2 Then
            If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Then
                ' Setting KeyChar to character 0 is how this file cancels a keystroke; every
                ' filter below uses the same method.
                e.KeyChar = ChrW(0)
            End If
        Else
            ' The empty Then branch keeps period (46) and backspace (8) as typed. A backspace that
            ' shortens the text to one character sends the next key back to the first branch.
            If Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 8 Then
            Else
                e.KeyChar = ChrW(0)
            End If
        End If
    End Sub

    Private Sub C12d_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles C12d.LostFocus
        ' C12d only resets its colour when it loses focus; its text is not passed to
        ' change_number, unlike C12d1 just below.
        ObjFrm.CTL_LOSTFOCUS_COLOR_FORM(C12d)
    End Sub

    '***********************************************************************************************
    Private Sub C12d1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles C12d1.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(C12d1)
    End Sub

    ''' <summary>
    ''' This is the amount filter that most numeric boxes in this file repeat. Digits 48 to 57,
    ''' period 46 and backspace 8 pass; every other key, Enter and Escape included, becomes
    ''' character 0.
    ''' </summary>
    Private Sub C12d1_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles C12d1.KeyPress
        ' Each key is judged alone, so "1.2.3" or a lone "." can still be typed. Whatever checks
        ' the whole text runs on lost focus, not here.
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 8 Then
        Else
            e.KeyChar = ChrW(0)
        End If
    End Sub

    ''' <summary>
    ''' Amount boxes lose focus in two steps: the colour reset first, then the control itself goes
    ''' to change_number. Any rewrite of the text is left to that helper.
    ''' </summary>
    Private Sub C12d1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles C12d1.LostFocus
        ObjFrm.CTL_LOSTFOCUS_COLOR_FORM(C12d1)
        ObjFrm.change_number(C12d1)
    End Sub

    '********************************DCB**********************************************
    Private Sub DependentCareBenefits_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles DependentCareBenefits.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(DependentCareBenefits)
    End Sub

    ''' <summary>
    ''' This is a copy of the amount filter. A change to the accepted keys must be made in every
    ''' copy, because no shared routine holds the rule.
    ''' </summary>
    Private Sub DependentCareBenefits_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles DependentCareBenefits.KeyPress
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 8 Then
        Else
            e.KeyChar = ChrW(0)
        End If
    End Sub

    ''' <summary>
    ''' The order is the same as for C12d1: the colour call comes before change_number.
    ''' </summary>
    Private Sub DependentCareBenefits_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles DependentCareBenefits.LostFocus
        ObjFrm.CTL_LOSTFOCUS_COLOR_FORM(DependentCareBenefits)
        ObjFrm.change_number(DependentCareBenefits)
    End Sub

    '*****************************************FederalTax*********************************************
    Private Sub FederalIncomeTaxWithheld_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles FederalIncomeTaxWithheld.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(FederalIncomeTaxWithheld)
    End Sub

    ''' <summary>
    ''' The federal tax box gets the same digits, period and backspace filter. Nothing here computes
    ''' it from the wages boxes, so it holds only what is typed.
    ''' </summary>
    Private Sub FederalIncomeTaxWithheld_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles FederalIncomeTaxWithheld.KeyPress
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 8 Then
        Else
            e.KeyChar = ChrW(0)
        End If
    End Sub

    Private Sub FederalIncomeTaxWithheld_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles FederalIncomeTaxWithheld.LostFocus
        ObjFrm.CTL_LOSTFOCUS_COLOR_FORM(FederalIncomeTaxWithheld)
        ' The text is passed to change_number after the colour reset, as for the other plain
        ' amount boxes.
        ObjFrm.change_number(FederalIncomeTaxWithheld)
    End Sub

    '************************************************Localincome*******************************************
    Private Sub LocalIncomeTax_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles LocalIncomeTax.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(LocalIncomeTax)
    End Sub

    ''' <summary>
    ''' LocalIncomeTax and LocalIncomeTax1 have identical handlers. No code here relates the two
    ''' boxes or adds them up.
    ''' </summary>
    Private Sub LocalIncomeTax_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles LocalIncomeTax.KeyPress
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 8 Then
        Else
            e.KeyChar = ChrW(0)
        End If
    End Sub

    Private Sub LocalIncomeTax_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles LocalIncomeTax.LostFocus
        ObjFrm.CTL_LOSTFOCUS_COLOR_FORM(LocalIncomeTax)
        ' The colour reset runs first, then change_number.
        ObjFrm.change_number(LocalIncomeTax)
    End Sub

    ''' <summary>
    ''' This is the second local income tax box. Its handlers mirror LocalIncomeTax exactly.
    ''' </summary>
    Private Sub LocalIncomeTax1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles LocalIncomeTax1.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(LocalIncomeTax1)
    End Sub

    Private Sub LocalIncomeTax1_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles LocalIncomeTax1.KeyPress
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 8 Then
        Else
            e.KeyChar = ChrW(0)
        End If
    End Sub

    Private Sub LocalIncomeTax1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles LocalIncomeTax1.LostFocus
        ObjFrm.CTL_LOSTFOCUS_COLOR_FORM(LocalIncomeTax1)
        ' The order is the same as for the first local tax box.
        ObjFrm.change_number(LocalIncomeTax1)
    End Sub

    '***************************************************LocalName*********************************************
    Private Sub LocalityName_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles LocalityName.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(LocalityName)
    End Sub

    ''' <summary>
    ''' The text is not passed to change_number because a name is not an amount.
    ''' </summary>
    Private Sub LocalityName_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles LocalityName.LostFocus
        ObjFrm.CTL_LOSTFOCUS_COLOR_FORM(LocalityName)
    End Sub

    Private Sub LocalityName1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles LocalityName1.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(LocalityName1)
    End Sub

    ''' <summary>
    ''' The second locality name behaves exactly like the first.
    ''' </summary>
    Private Sub LocalityName1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles LocalityName1.LostFocus
        ObjFrm.CTL_LOSTFOCUS_COLOR_FORM(LocalityName1)
    End Sub

    '***************************************LocalWages*******************************************************
    Private Sub LocalWagesTips_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles LocalWagesTips.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(LocalWagesTips)
    End Sub

    ''' <summary>
    ''' The local wages boxes use the standard amount filter. Unlike the social security wages, they
    ''' have no upper-limit check.
    ''' </summary>
    Private Sub LocalWagesTips_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles LocalWagesTips.KeyPress
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 8 Then
        Else
            e.KeyChar = ChrW(0)
        End If
    End Sub

    Private Sub LocalWagesTips_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles LocalWagesTips.LostFocus
        ObjFrm.CTL_LOSTFOCUS_COLOR_FORM(LocalWagesTips)
        ' The colour reset runs, then change_number, with no limit warning.
        ObjFrm.change_number(LocalWagesTips)
    End Sub

    Private Sub LocalWagesTips1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles LocalWagesTips1.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(LocalWagesTips1)
    End Sub

    ''' <summary>
    ''' This is the same filter for the second local wages box.
    ''' </summary>
    Private Sub LocalWagesTips1_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles LocalWagesTips1.KeyPress
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 8 Then
        Else
            e.KeyChar = ChrW(0)
        End If
    End Sub


    Private Sub LocalWagesTips1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles LocalWagesTips1.LostFocus
        ObjFrm.CTL_LOSTFOCUS_COLOR_FORM(LocalWagesTips1)
        ' The order matches the first local wages box.
        ObjFrm.change_number(LocalWagesTips1)
    End Sub

    '***********************************************MedicareTax****************************************************
    Private Sub MedicareTaxWithheld_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles MedicareTaxWithheld.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(MedicareTaxWithheld)
    End Sub

    ''' <summary>
    ''' The Medicare tax box accepts typed amounts only. No code here derives it from
    ''' MedicareWagesAndTips, unlike the social security tax box.
    ''' </summary>
    Private Sub MedicareTaxWithheld_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles MedicareTaxWithheld.KeyPress
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 8 Then
        Else
            e.KeyChar = ChrW(0)
        End If
    End Sub

    Private Sub MedicareTaxWithheld_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles MedicareTaxWithheld.LostFocus
        ObjFrm.CTL_LOSTFOCUS_COLOR_FORM(MedicareTaxWithheld)
        ObjFrm.change_number(MedicareTaxWithheld)
    End Sub

    '***********************************************MedicareWages****************************************************
    Private Sub MedicareWagesAndTips_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles MedicareWagesAndTips.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(MedicareWagesAndTips)
    End Sub

    ''' <summary>
    ''' The Medicare wages box uses the same filter and has no limit check.
    ''' </summary>
    Private Sub MedicareWagesAndTips_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles MedicareWagesAndTips.KeyPress
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 8 Then
        Else
            e.KeyChar = ChrW(0)
        End If
    End Sub

    Private Sub MedicareWagesAndTips_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles MedicareWagesAndTips.LostFocus
        ObjFrm.CTL_LOSTFOCUS_COLOR_FORM(MedicareWagesAndTips)
        ' No other box is written when Medicare wages lose focus.
        ObjFrm.change_number(MedicareWagesAndTips)
    End Sub

    '************************************************NonQualified*****************************************************
    Private Sub NonqualifiedPlans_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles NonqualifiedPlans.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(NonqualifiedPlans)
    End Sub

    ''' <summary>
    ''' The nonqualified plans box uses the standard amount filter.
    ''' </summary>
    Private Sub NonqualifiedPlans_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles NonqualifiedPlans.KeyPress
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 8 Then
        Else
            e.KeyChar = ChrW(0)
        End If
    End Sub

    Private Sub NonqualifiedPlans_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles NonqualifiedPlans.LostFocus
        ObjFrm.CTL_LOSTFOCUS_COLOR_FORM(NonqualifiedPlans)
        ' The colour reset runs first, then change_number.
        ObjFrm.change_number(NonqualifiedPlans)
    End Sub

    'Other 1
    Private Sub Other1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Other1.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(Other1)
    End Sub

    Private Sub Other1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Other1.LostFocus
        ObjFrm.CTL_LOSTFOCUS_COLOR_FORM(Other1)
    End Sub

    'Other 2-1
    Private Sub Other2_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Other2.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(Other2)
    End Sub

    Private Sub Other2_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Other2.LostFocus
        ObjFrm.CTL_LOSTFOCUS_COLOR_FORM(Other2)
    End Sub

    'Other 2-2
    Private Sub Other3_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Other3.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(Other3)
    End Sub

    Private Sub Other3_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Other3.LostFocus
        ObjFrm.CTL_LOSTFOCUS_COLOR_FORM(Other3)
    End Sub

    'Other 3-1
    Private Sub Other4_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Other4.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(Other4)
    End Sub

    Private Sub Other4_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Other4.LostFocus
        ObjFrm.CTL_LOSTFOCUS_COLOR_FORM(Other4)
    End Sub

    'Other 3-2
    Private Sub Other5_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Other5.GotFocus
        ' From Other5 on, the Other boxes are amounts, with the numeric filter and change_number,
        ' unlike Other1 to Other4.
        ObjFrm.CTL_GOTFOCUS_COLOR(Other5)
    End Sub

    Private Sub Other5_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Other5.KeyPress
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 8 Then
        Else
            e.KeyChar = ChrW(0)
        End If
    End Sub


    Private Sub Other5_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Other5.LostFocus
        ObjFrm.CTL_LOSTFOCUS_COLOR_FORM(Other5)
        ' The colour reset runs first, then change_number, as in the other amount boxes.
        ObjFrm.change_number(Other5)
    End Sub

    'Other 4-1
    Private Sub Other6_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Other6.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(Other6)
    End Sub

    ''' <summary>
    ''' Other6 is also an amount box.
    ''' </summary>
    Private Sub Other6_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Other6.KeyPress
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 8 Then
        Else
            e.KeyChar = ChrW(0)
        End If
    End Sub

    Private Sub Other6_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Other6.LostFocus
        ObjFrm.CTL_LOSTFOCUS_COLOR_FORM(Other6)
        ObjFrm.change_number(Other6)
    End Sub

    'Other 4-2
    Private Sub Other7_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Other7.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(Other7)
    End Sub

    ''' <summary>
    ''' Other7 uses the same amount filter.
    ''' </summary>
    Private Sub Other7_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Other7.KeyPress
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 8 Then
        Else
            e.KeyChar = ChrW(0)
        End If
    End Sub

    Private Sub Other7_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Other7.LostFocus
        ObjFrm.CTL_LOSTFOCUS_COLOR_FORM(Other7)
        ObjFrm.change_number(Other7)
    End Sub

    '******************************************Other Amound*********************************
    Private Sub Other8_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Other8.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(Other8)
    End Sub

    ''' <summary>
    ''' Other8 is filtered as an amount, like Other5 to Other7.
    ''' </summary>
    Private Sub Other8_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Other8.KeyPress
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 8 Then
        Else
            e.KeyChar = ChrW(0)
        End If
    End Sub

    Private Sub Other8_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Other8.LostFocus
        ObjFrm.CTL_LOSTFOCUS_COLOR_FORM(Other8)
        ' The same two-step lost-focus order applies.
        ObjFrm.change_number(Other8)
    End Sub
    '***********************************************RetirementPlan**********************************************
    Private Sub RetirementPlan_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles RetirementPlan.GotFocus
        ' Mark boxes use the same GotFocus colour call as the amount boxes.
        ObjFrm.CTL_GOTFOCUS_COLOR(RetirementPlan)
    End Sub

    ''' <summary>
    ''' Mark box filter. Upper and lower case X (88, 120) are dropped. Codes 19 (Ctrl+S), 27
    ''' (Escape) and 13 (Enter) pass unchanged. Every other key, space and backspace included, is
    ''' turned into an X, and Text is replaced by ObjFrm.mouse_click of the current text.
    ''' </summary>
    Private Sub RetirementPlan_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles RetirementPlan.KeyPress
        'checkbox can be chanaged to any character, X and x are special cases
        If Asc(e.KeyChar) = 120 Or Asc(e.KeyChar) = 88 Then 'X and x
            ' Typing X or x leaves the box as it is.
            e.KeyChar = ChrW(0)
        ElseIf Asc(e.KeyChar) = 19 Or Asc(e.KeyChar) = 27 Or Asc(e.KeyChar) = 13 Then 'These are allowed
            ' Exit Sub returns with KeyChar untouched, so these three keys reach the control as
            ' typed.
            Exit Sub
        Else
            ' This branch does not cancel the key. KeyChar becomes an uppercase X, and then Text
            ' is replaced by what mouse_click returns for the current text.
            e.KeyChar = "X"c
            RetirementPlan.Text = ObjFrm.mouse_click(RetirementPlan.Text)
        End If
    End Sub

    Private Sub RetirementPlan_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles RetirementPlan.LostFocus
        ' Mark boxes reset their colour with CTL_LOSTFOCUS_COLOR, not the _FORM variant the amount
        ' boxes use. They are never passed to change_number.
        ObjFrm.CTL_LOSTFOCUS_COLOR(RetirementPlan)
        ' Trimming drops any surrounding spaces, so a mark is kept as its bare text.
        RetirementPlan.Text = RetirementPlan.Text.Trim
    End Sub

    'SOCIAL SECURITY
    Private Sub SocialSecurityTaxWithheld_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles SocialSecurityTaxWithheld.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(SocialSecurityTaxWithheld)
    End Sub

    ''' <summary>
    ''' The tax box keeps the numeric filter even though SocialSecurityWages_LostFocus fills it in.
    ''' </summary>
    Private Sub SocialSecurityTaxWithheld_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles SocialSecurityTaxWithheld.KeyPress
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 8 Then
        Else
            e.KeyChar = ChrW(0)
        End If
    End Sub

    ''' <summary>
    ''' A hand-typed tax amount lasts until wages next lose focus with a non-empty value under
    ''' 102000.00. That recomputes the tax and overwrites the typed amount.
    ''' </summary>
    Private Sub SocialSecurityTaxWithheld_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles SocialSecurityTaxWithheld.LostFocus
        ObjFrm.CTL_LOSTFOCUS_COLOR_FORM(SocialSecurityTaxWithheld)
        ObjFrm.change_number(SocialSecurityTaxWithheld)
    End Sub

    '***********************************************SocialTips**********************************************
    Private Sub SocialSecurityTips_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles SocialSecurityTips.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(SocialSecurityTips)
    End Sub

    Private Sub SocialSecurityTips_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles SocialSecurityTips.KeyPress
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 8 Then
        Else
            e.KeyChar = ChrW(0)
        End If
    End Sub

    ''' <summary>
    ''' Checks tips and wages together. Because Val reads the wages box as it stands, the sum uses
    ''' the last formatted wages value, and an empty wages box counts as 0.
    ''' </summary>
    Private Sub SocialSecurityTips_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles SocialSecurityTips.LostFocus
        ' Tips are formatted here instead of through change_number. Empty tips skip the format and
        ' the limit check, because FormatNumber cannot convert an empty string.
        ' Text that is no number, such as a lone "." the key filter lets through or pasted
        ' letters, is rejected: the box is cleared.
        If Not IsNumeric(SocialSecurityTips.Text) Then SocialSecurityTips.Text = ""
        ' Trim: under Mono a box can lose focus before GotFocus has trimmed a new form's " " (a MsgBox from the box left).
        If (Trim(SocialSecurityTips.Text) <> "") Then
            ' Two decimals with digit grouping off (TriState.False). Val stops at a comma, so a
            ' grouped "1,234.00" would read as 1 in the check below.
            SocialSecurityTips.Text = FormatNumber(SocialSecurityTips.Text, 2, TriState.UseDefault, TriState.UseDefault, TriState.False)
            ' The >= comparison means the warning fires at exactly the limit. Example: tips 2000
            ' plus wages 100000.00 gives 102000, which warns; tips 1999.99 do not.
            If Val(SocialSecurityTips.Text) + Val(SocialSecurityWages.Text) >= Val(102000.0) Then
                ' The warning neither clears the box nor returns focus to it; the formatted amount
                ' stays as entered.
                MsgBox("Box 3 plus box 7 SHOULD NOT be larger than " + FormatNumber(102000.0, 2, TriState.UseDefault, TriState.UseDefault, TriState.False), MsgBoxStyle.OkOnly, "Warning: Social Security Tips")
                ' The colour reset is repeated before Exit Sub, so both the warning path and the
                ' normal path end with the lost-focus colour.
                ObjFrm.CTL_LOSTFOCUS_COLOR_FORM(SocialSecurityTips)
                Exit Sub
            End If
        End If
        ' An empty tips box skips the block and only gets its colour reset.
        ObjFrm.CTL_LOSTFOCUS_COLOR_FORM(SocialSecurityTips)
    End Sub

    '***********************************************Social Security Wages**********************************************
    Private Sub SocialSecurityWages_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles SocialSecurityWages.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(SocialSecurityWages)
    End Sub

    Private Sub SocialSecurityWages_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles SocialSecurityWages.KeyPress
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 8 Then
        Else
            e.KeyChar = ChrW(0)
        End If
    End Sub

    ''' <summary>
    ''' Formats the wages, warns at the limit and, below it, writes the withheld tax. This is the
    ''' only place in this file where one box's value is computed from another.
    ''' </summary>
    Private Sub SocialSecurityWages_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles SocialSecurityWages.LostFocus

        ' Empty text skips formatting, the limit check and the tax, because FormatNumber cannot
        ' convert an empty string; the tax box then keeps whatever it held before. Example of the
        ' tax step: wages 12345.67 give 12345.67 * 6.2 / 100 = 765.43154, shown as 765.43; wages
        ' 50000 give 3100.00, written without a thousands separator.
        ' Text that is no number, such as a lone "." the key filter lets through or pasted
        ' letters, is rejected: the box is cleared.
        If Not IsNumeric(SocialSecurityWages.Text) Then SocialSecurityWages.Text = ""
        ' Trim: under Mono a box can lose focus before GotFocus has trimmed a new form's " " (a MsgBox from the box left).
        If (Trim(SocialSecurityWages.Text) <> "") Then
            ' The wages use the same two-decimal, ungrouped format as the tips, so Val below reads
            ' the whole number.
            SocialSecurityWages.Text = FormatNumber(SocialSecurityWages.Text, 2, TriState.UseDefault, TriState.UseDefault, TriState.False)
            ' Only the wages are compared here. Changing the wages does not re-run the tips check,
            ' which happens only when the tips box loses focus.
            If Val(SocialSecurityWages.Text) >= Val(102000.0) Then
                MsgBox("Social Security Wages SHOULD NOT be larger than " + FormatNumber(102000.0, 2, TriState.UseDefault, TriState.UseDefault, TriState.False), MsgBoxStyle.OkOnly, "Warning: Social Security Wages")
                ObjFrm.CTL_LOSTFOCUS_COLOR_FORM(SocialSecurityWages)
                ' Exit Sub skips the tax step. Example: wages of 102000 show the warning, and
                ' SocialSecurityTaxWithheld keeps its earlier value.
                Exit Sub
            End If
            'widthheld tax is 6.2%
            SocialSecurityTaxWithheld.Text = FormatNumber(Val(SocialSecurityWages.Text) * 6.2 / 100, 2, TriState.UseDefault, TriState.UseDefault, TriState.False)
        End If
        ' The normal path resets the colour after the tax has been written.
        ObjFrm.CTL_LOSTFOCUS_COLOR_FORM(SocialSecurityWages)
    End Sub
    '***************************************************STATE NAME*****************************************************
    Private Sub State1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles State1.GotFocus
        ' State name boxes use the same GotFocus colour call.
        ObjFrm.CTL_GOTFOCUS_COLOR(State1)
    End Sub

    ''' <summary>
    ''' State names block only digits 0 to 9. Letters, punctuation and control keys all pass.
    ''' </summary>
    Private Sub State1_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles State1.KeyPress
        If Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57 Then
            e.KeyChar = ChrW(0)
        End If
    End Sub

    Private Sub State1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles State1.LostFocus
        ' The state name is text, so there is no change_number call.
        ObjFrm.CTL_LOSTFOCUS_COLOR_FORM(State1)
    End Sub

    '****************************************************STATE INCOME TAX***********************************************
    Private Sub StateIncomeTax_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles StateIncomeTax.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(StateIncomeTax)
    End Sub

    Private Sub StateIncomeTax_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles StateIncomeTax.KeyPress

        ' The state income tax box uses the standard amount filter.
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 8 Then
        Else
            e.KeyChar = ChrW(0)
        End If
    End Sub


    ''' <summary>
    ''' StateIncomeTax only resets its colour. Unlike StateIncomeTax1, its text is not passed to
    ''' change_number.
    ''' </summary>
    Private Sub StateIncomeTax_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles StateIncomeTax.LostFocus

        ObjFrm.CTL_LOSTFOCUS_COLOR_FORM(StateIncomeTax)
    End Sub

    '****************************************************STATE INCOME TAX****************
    Private Sub StateIncomeTax1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles StateIncomeTax1.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(StateIncomeTax1)
    End Sub

    ''' <summary>
    ''' The second state income tax box uses the same amount filter.
    ''' </summary>
    Private Sub StateIncomeTax1_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles StateIncomeTax1.KeyPress
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 8 Then
        Else
            e.KeyChar = ChrW(0)
        End If
    End Sub

    Private Sub StateIncomeTax1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles StateIncomeTax1.LostFocus
        ObjFrm.CTL_LOSTFOCUS_COLOR_FORM(StateIncomeTax1)
        ' Here the colour reset is followed by change_number, as for most amount boxes.
        ObjFrm.change_number(StateIncomeTax1)
    End Sub

    '*******************************************************WAGES STATE**************************
    Private Sub StateWagesTips_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles StateWagesTips.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(StateWagesTips)
    End Sub

    ''' <summary>
    ''' The state wages boxes use the amount filter and have no limit check.
    ''' </summary>
    Private Sub StateWagesTips_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles StateWagesTips.KeyPress
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 8 Then
        Else
            e.KeyChar = ChrW(0)
        End If
    End Sub

    Private Sub StateWagesTips_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles StateWagesTips.LostFocus
        ObjFrm.CTL_LOSTFOCUS_COLOR_FORM(StateWagesTips)
        ' The colour reset runs first, then change_number.
        ObjFrm.change_number(StateWagesTips)
    End Sub

    '*******************************************************WAGES STATE1**************************
    Private Sub StateWagesTips1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles StateWagesTips1.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(StateWagesTips1)
    End Sub

    Private Sub StateWagesTips1_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles StateWagesTips1.KeyPress

        ' This is the same filter for the second state wages box.
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 8 Then
        Else
            e.KeyChar = ChrW(0)
        End If
    End Sub

    Private Sub StateWagesTips1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles StateWagesTips1.LostFocus
        ObjFrm.CTL_LOSTFOCUS_COLOR_FORM(StateWagesTips1)
        ' The order matches the first state wages box.
        ObjFrm.change_number(StateWagesTips1)
    End Sub

    '**************************************************************************************************
    Private Sub StatutoryEmployee_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles StatutoryEmployee.GotFocus
        ' Statutory employee is a mark box and shares the GotFocus colour call.
        ObjFrm.CTL_GOTFOCUS_COLOR(StatutoryEmployee)
    End Sub

    ''' <summary>
    ''' Only uppercase X (88) is dropped here. A lowercase x falls to the last branch and becomes an
    ''' X with a mouse_click call. RetirementPlan and ThirdPartySickPay drop both cases.
    ''' </summary>
    Private Sub StatutoryEmployee_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles StatutoryEmployee.KeyPress
        'checkbox can be chanaged to any character, X is a special case
        If Asc(e.KeyChar) = 88 Then  'X 
            e.KeyChar = ChrW(0)
        ElseIf Asc(e.KeyChar) = 19 Or Asc(e.KeyChar) = 27 Or Asc(e.KeyChar) = 13 Then  'These are allowed
            ' Ctrl+S, Escape and Enter pass unchanged, as in the other mark boxes.
            Exit Sub
        Else
            e.KeyChar = "X"c
            ' As in RetirementPlan, the key becomes an X and Text is replaced by
            ' ObjFrm.mouse_click of the current text.
            StatutoryEmployee.Text = ObjFrm.mouse_click(StatutoryEmployee.Text)
        End If
    End Sub

    Private Sub StatutoryEmployee_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles StatutoryEmployee.LostFocus
        ObjFrm.CTL_LOSTFOCUS_COLOR(StatutoryEmployee)
        ' The text is trimmed after the colour reset, as for RetirementPlan and Void.
        StatutoryEmployee.Text = StatutoryEmployee.Text.Trim
    End Sub

    '*************************************************************************************************
    Private Sub ThirdPartySickPay_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ThirdPartySickPay.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(ThirdPartySickPay)
    End Sub

    ''' <summary>
    ''' This uses the same rules as RetirementPlan: X and x are dropped, codes 19, 27 and 13 pass,
    ''' and every other key becomes an X with a mouse_click call.
    ''' </summary>
    Private Sub ThirdPartySickPay_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ThirdPartySickPay.KeyPress
        'checkbox can be chanaged to any character, X and x are special cases
        If Asc(e.KeyChar) = 120 Or Asc(e.KeyChar) = 88 Then 'X and x
            e.KeyChar = ChrW(0)
        ElseIf Asc(e.KeyChar) = 19 Or Asc(e.KeyChar) = 27 Or Asc(e.KeyChar) = 13 Then 'These are allowed
            Exit Sub
        Else
            e.KeyChar = "X"c
            ThirdPartySickPay.Text = ObjFrm.mouse_click(ThirdPartySickPay.Text)
        End If
    End Sub

    Private Sub ThirdPartySickPay_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ThirdPartySickPay.LostFocus
        ' ThirdPartySickPay resets its colour but, unlike RetirementPlan, StatutoryEmployee and
        ' Void, does not trim its text.
        ObjFrm.CTL_LOSTFOCUS_COLOR(ThirdPartySickPay)
    End Sub

    '**************************************************************************************************
    Private Sub Tinnot_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles sent.GotFocus
        ' This handles the control named sent, whatever the handler's name suggests. It changes
        ' focus colours only, so any text is accepted.
        ObjFrm.CTL_GOTFOCUS_COLOR(sent)
    End Sub

    Private Sub Tinnot_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles sent.LostFocus
        ' The box is not trimmed and not passed to change_number.
        ObjFrm.CTL_LOSTFOCUS_COLOR_FORM(sent)
    End Sub

    '*****************************************************VOID**************************************************
    Private Sub Void_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Void.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(Void)
    End Sub

    ''' <summary>
    ''' Void lets backspace (8) through unchanged, as well as codes 19, 27 and 13, so backspace
    ''' edits the text here instead of producing an X. Like StatutoryEmployee, it drops only
    ''' uppercase X.
    ''' </summary>
    Private Sub Void_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Void.KeyPress
        'checkbox can be chanaged to any character, X is a special case
        If Asc(e.KeyChar) = 88 Then  'X 
            e.KeyChar = ChrW(0)
        ElseIf Asc(e.KeyChar) = 19 Or Asc(e.KeyChar) = 27 Or Asc(e.KeyChar) = 8 Or Asc(e.KeyChar) = 13 Then  'These are allowed
            Exit Sub
        Else
            e.KeyChar = "X"c
            ' Every other key becomes an X, and Text is replaced by ObjFrm.mouse_click of the
            ' current text.
            Void.Text = ObjFrm.mouse_click(Void.Text)
        End If
    End Sub

    Private Sub Void_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Void.LostFocus
        ObjFrm.CTL_LOSTFOCUS_COLOR(Void)
        ' Void is trimmed after the colour reset, like the other trimmed mark boxes.
        Void.Text = Void.Text.Trim
    End Sub

    '**************************************************************************************************
    Private Sub WagesTipsOtherCompensation_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles WagesTipsOtherCompensation.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(WagesTipsOtherCompensation)
    End Sub

    ''' <summary>
    ''' This is the standard amount filter: digits, period and backspace pass, and every other key
    ''' becomes character 0.
    ''' </summary>
    Private Sub WagesTipsOtherCompensation_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles WagesTipsOtherCompensation.KeyPress
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 8 Then
        Else
            e.KeyChar = ChrW(0)
        End If
    End Sub

#End Region

End Class
