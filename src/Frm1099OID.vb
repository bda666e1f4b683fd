' Drives a data-entry form whose fields follow the layout of a 1099-OID return, and hands
' coloring, saving, closing, blanking and number formatting to shared helpers reached through the
' Winapi alias. Three check-style boxes (Void, Corrected, TinNot) take no free text. Any ordinary
' key or left click becomes a call to mouse_click, and Void and Corrected clear each other. The
' money fields accept only digits, the decimal point and Backspace while typing, and change_number
' reformats them when focus leaves. When the form loads, two frames are shown or hidden according
' to the print-mode radio button on FormPrintForm.
Imports System.Data.OleDb
Imports System.Data.Sql
Imports System.Data.SqlClient
Imports DataAccessLayer
Imports Winapi = SolleRex.ObjFrm
Imports dflt = SolleRex.DefaultReports


Public Class Frm1099OID

    ''' <summary>
    ''' A left-button press on the picture box is forwarded to the form's own window: ReleaseCapture
    ''' is called first, then message &amp;HA1 with argument 2 is sent to Me.Handle. Other buttons
    ''' are ignored.
    ''' </summary>
    Private Sub PictureBox1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox1.MouseDown

        If e.Button = Windows.Forms.MouseButtons.Left Then Winapi.ReleaseCapture() : Winapi.SendMessage(Me.Handle.ToInt32, &HA1, 2, 0)

    End Sub


    Private Sub Save_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Save.Click

        ' Saving does no checking of the fields here; IDFORM and the text of the shared
        ' Winapi.treenode are passed to bt_save_Form, which decides what is stored.
        Winapi.bt_save_Form(IDFORM, Winapi.treenode.Text)

    End Sub


    ''' <summary>
    ''' Both close controls (bt_close and closeform) go through the same CloseCurrentForm call, so a
    ''' change to closing behavior belongs in that helper rather than in two handlers.
    ''' </summary>
    Private Sub bt_close_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt_close.Click

        Winapi.CloseCurrentForm(Me)

    End Sub


    Private Sub closeform_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles closeform.Click

        Winapi.CloseCurrentForm(Me)

    End Sub

    Private Sub Void_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Void.GotFocus
        Winapi.CTL_GOTFOCUS_COLOR(Void)

    End Sub

    ''' <summary>
    ''' Void acts as a toggle rather than a text field. Char code 88 is an uppercase X, which is
    ''' blanked; Ctrl-S, Escape and Enter pass through untouched. Any other key, for example a
    ''' space, "v" or even Backspace, is replaced by X, clears Corrected and lets mouse_click
    ''' compute the new Void text from the current one.
    ''' </summary>
    Private Sub Void_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Void.KeyPress
        If Asc(e.KeyChar) = 88 Then

            e.KeyChar = ""

        ElseIf Asc(e.KeyChar) = 19 Or Asc(e.KeyChar) = 27 Or Asc(e.KeyChar) = 13 Then

            Exit Sub  'If user presses Ctrl-S, Escape, Enter

        Else
            e.KeyChar = "X"
            ' Clearing Corrected keeps the two boxes from both being marked through the keyboard;
            ' Corrected_KeyPress mirrors this by clearing Void.
            Corrected.Text = ""
            Void.Text = Winapi.mouse_click(Void.Text)

        End If


    End Sub


    Private Sub Void_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Void.LostFocus
        Winapi.CTL_LOSTFOCUS_COLOR(Void)
        ' Trimming on exit removes leading and trailing spaces, so a value made only of spaces
        ' becomes an empty string.
        Void.Text = Void.Text.Trim()
    End Sub

    Private Sub Void_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Void.MouseUp
        ' Unlike the key path, the click path blanks Void before calling mouse_click, so
        ' mouse_click always receives an empty string here and the result does not depend on the
        ' previous mark; Corrected is emptied as well.
        If e.Button = Windows.Forms.MouseButtons.Left Then Void.Text = "" : Corrected.Text = "" : Void.Text = Winapi.mouse_click(Void.Text)
    End Sub

    Private Sub Corrected_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Corrected.GotFocus
        Winapi.CTL_GOTFOCUS_COLOR(Corrected)
    End Sub

    ''' <summary>
    ''' Same toggle rules as Void_KeyPress with the roles of Void and Corrected swapped; Backspace
    ''' is not in the pass-through list, so it too is turned into X.
    ''' </summary>
    Private Sub Corrected_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Corrected.KeyPress
        If Asc(e.KeyChar) = 88 Then

            e.KeyChar = ""

        ElseIf Asc(e.KeyChar) = 19 Or Asc(e.KeyChar) = 27 Or Asc(e.KeyChar) = 13 Then

            Exit Sub  'If user presses Ctrl-S, Escape, Enter

        Else

            e.KeyChar = "X"
            Void.Text = ""
            Corrected.Text = Winapi.mouse_click(Corrected.Text)

        End If

    End Sub


    Private Sub Corrected_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Corrected.LostFocus
        Winapi.CTL_LOSTFOCUS_COLOR(Corrected)
        Corrected.Text = Corrected.Text.Trim()
    End Sub

    Private Sub Corrected_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Corrected.MouseUp
        ' Both boxes are emptied before mouse_click runs, so a left click always starts from an
        ' empty Corrected value and leaves Void empty.
        If e.Button = Windows.Forms.MouseButtons.Left Then Void.Text = "" : Corrected.Text = "" : Corrected.Text = Winapi.mouse_click(Corrected.Text)
    End Sub


    Private Sub AccountNumber_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles AccountNumber.GotFocus
        Winapi.CTL_GOTFOCUS_COLOR(AccountNumber)
    End Sub

    Private Sub AccountNumber_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AccountNumber.LostFocus
        ' Free-text fields such as AccountNumber use the _FORM variant of the lost-focus helper
        ' and are neither trimmed nor reformatted in this handler.
        Winapi.CTL_LOSTFOCUS_COLOR_FORM(AccountNumber)

    End Sub


    Private Sub TinNot_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TinNot.GotFocus
        Winapi.CTL_GOTFOCUS_COLOR(TinNot)
    End Sub

    ''' <summary>
    ''' TinNot follows the toggle pattern but stands alone: it clears no other box, and Backspace
    ''' passes through along with Ctrl-S, Escape and Enter instead of being turned into X.
    ''' </summary>
    Private Sub TinNot_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TinNot.KeyPress
        If Asc(e.KeyChar) = 88 Then

            e.KeyChar = ""

        ElseIf Asc(e.KeyChar) = 19 Or Asc(e.KeyChar) = 27 Or Asc(e.KeyChar) = 8 Or Asc(e.KeyChar) = 13 Then

            Exit Sub  'If user presses Ctrl-S, Escape, Backspace, Enter

        Else

            e.KeyChar = "X"
            TinNot.Text = Winapi.mouse_click(TinNot.Text)

        End If

    End Sub


    Private Sub TinNot_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TinNot.LostFocus
        Winapi.CTL_LOSTFOCUS_COLOR(TinNot)
        TinNot.Text = TinNot.Text.Trim()
    End Sub

    Private Sub TinNot_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TinNot.MouseUp
        ' A left click passes the current TinNot text to mouse_click without blanking it first,
        ' unlike the Void and Corrected click handlers.
        If e.Button = Windows.Forms.MouseButtons.Left Then TinNot.Text = Winapi.mouse_click(TinNot.Text)

    End Sub

    Private Sub Description_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Description.GotFocus
        Winapi.CTL_GOTFOCUS_COLOR(Description)
    End Sub

    Private Sub Description_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Description.LostFocus
        Winapi.CTL_LOSTFOCUS_COLOR_FORM(Description)

    End Sub

    Private Sub EarlyWithdrawalPenalty_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles EarlyWithdrawalPenalty.GotFocus
        Winapi.CTL_GOTFOCUS_COLOR(EarlyWithdrawalPenalty)

    End Sub

    Private Sub EarlyWithdrawalPenalty_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles EarlyWithdrawalPenalty.KeyPress
        ' And binds tighter than Or, so the test reads (digit) Or "." Or Backspace. Example: "7"
        ' (code 55) lies within 48..57 and is kept; "a" (97) and "-" (45) fail every clause and
        ' are blanked; "." (46) and Backspace (8) are kept. The same filter is repeated for every
        ' money field below.
        If Not (Asc(e.KeyChar) >= Asc("0") And Asc(e.KeyChar) <= Asc("9") Or Asc(e.KeyChar) = Asc(".") Or Asc(e.KeyChar) = 8) Then  'if 0-9 numeric, decimal and backspace
            e.KeyChar = ""
        End If
    End Sub

    Private Sub EarlyWithdrawalPenalty_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles EarlyWithdrawalPenalty.LostFocus
        Winapi.CTL_LOSTFOCUS_COLOR_FORM(EarlyWithdrawalPenalty)
        ' Coloring runs before change_number on every money field, so the field's final text after
        ' leaving it is whatever change_number produces.
        Winapi.change_number(EarlyWithdrawalPenalty)
    End Sub

    Private Sub FederalIncomeTaxWithheld_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles FederalIncomeTaxWithheld.GotFocus
        Winapi.CTL_GOTFOCUS_COLOR(FederalIncomeTaxWithheld)

    End Sub

    Private Sub FederalIncomeTaxWithheld_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles FederalIncomeTaxWithheld.KeyPress
        If Not (Asc(e.KeyChar) >= Asc("0") And Asc(e.KeyChar) <= Asc("9") Or Asc(e.KeyChar) = Asc(".") Or Asc(e.KeyChar) = 8) Then  'if 0-9 numeric, decimal and backspace
            e.KeyChar = ""
        End If
    End Sub

    Private Sub FederalIncomeTaxWithheld_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles FederalIncomeTaxWithheld.LostFocus
        Winapi.CTL_LOSTFOCUS_COLOR_FORM(FederalIncomeTaxWithheld)
        Winapi.change_number(FederalIncomeTaxWithheld)
    End Sub

    Private Sub InvestmentExpenses_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles InvestmentExpenses.GotFocus
        Winapi.CTL_GOTFOCUS_COLOR(InvestmentExpenses)

    End Sub

    Private Sub InvestmentExpenses_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles InvestmentExpenses.KeyPress
        If Not (Asc(e.KeyChar) >= Asc("0") And Asc(e.KeyChar) <= Asc("9") Or Asc(e.KeyChar) = Asc(".") Or Asc(e.KeyChar) = 8) Then  'if 0-9 numeric, decimal and backspace
            e.KeyChar = ""
        End If
    End Sub

    Private Sub InvestmentExpenses_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles InvestmentExpenses.LostFocus
        Winapi.CTL_LOSTFOCUS_COLOR_FORM(InvestmentExpenses)
        Winapi.change_number(InvestmentExpenses)
    End Sub

    Private Sub OrginalIssueDiscountOnUSTreasuryObligations_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles OrginalIssueDiscountOnUSTreasuryObligations.GotFocus
        Winapi.CTL_GOTFOCUS_COLOR(OrginalIssueDiscountOnUSTreasuryObligations)
    End Sub

    Private Sub OrginalIssueDiscountOnUSTreasuryObligations_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles OrginalIssueDiscountOnUSTreasuryObligations.KeyPress
        If Not (Asc(e.KeyChar) >= Asc("0") And Asc(e.KeyChar) <= Asc("9") Or Asc(e.KeyChar) = Asc(".") Or Asc(e.KeyChar) = 8) Then  'if 0-9 numeric, decimal and backspace
            e.KeyChar = ""
        End If
    End Sub

    Private Sub OrginalIssueDiscountOnUSTreasuryObligations_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles OrginalIssueDiscountOnUSTreasuryObligations.LostFocus
        Winapi.CTL_LOSTFOCUS_COLOR_FORM(OrginalIssueDiscountOnUSTreasuryObligations)
        Winapi.change_number(OrginalIssueDiscountOnUSTreasuryObligations)
    End Sub

    Private Sub OriginalIssueDiscount_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles OriginalIssueDiscount.GotFocus
        Winapi.CTL_GOTFOCUS_COLOR(OriginalIssueDiscount)
    End Sub

    Private Sub OriginalIssueDiscount_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles OriginalIssueDiscount.KeyPress
        If Not (Asc(e.KeyChar) >= Asc("0") And Asc(e.KeyChar) <= Asc("9") Or Asc(e.KeyChar) = Asc(".") Or Asc(e.KeyChar) = 8) Then  'if 0-9 numeric, decimal and backspace
            e.KeyChar = ""
        End If
    End Sub

    Private Sub OriginalIssueDiscount_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles OriginalIssueDiscount.LostFocus
        Winapi.CTL_LOSTFOCUS_COLOR_FORM(OriginalIssueDiscount)
        Winapi.change_number(OriginalIssueDiscount)
    End Sub

    Private Sub OtherPeriodicInterest_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles OtherPeriodicInterest.GotFocus
        Winapi.CTL_GOTFOCUS_COLOR(OtherPeriodicInterest)

    End Sub

    Private Sub OtherPeriodicInterest_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles OtherPeriodicInterest.KeyPress
        If Not (Asc(e.KeyChar) >= Asc("0") And Asc(e.KeyChar) <= Asc("9") Or Asc(e.KeyChar) = Asc(".") Or Asc(e.KeyChar) = 8) Then  'if 0-9 numeric, decimal and backspace
            e.KeyChar = ""
        End If
    End Sub

    Private Sub OtherPeriodicInterest_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles OtherPeriodicInterest.LostFocus
        Winapi.CTL_LOSTFOCUS_COLOR_FORM(OtherPeriodicInterest)
        Winapi.change_number(OtherPeriodicInterest)

    End Sub

    Private Sub Reset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Reset.Click

        ' Reset hands the whole form to BlankForm; nothing on this form is cleared separately, so
        ' what gets reset is decided entirely by that helper.
        Winapi.BlankForm(Me)

    End Sub

    ''' <summary>
    ''' Visibility is decided once, when the form loads, from RadioPreFormatted on FormPrintForm;
    ''' changing that radio button later has no effect on an instance already loaded. Frame1_1 and
    ''' Frame1_2 always share the same visibility.
    ''' </summary>
    Private Sub Frm1099OID_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If FormPrintForm.RadioPreFormatted.Checked = True Then
            Frame1_1.Visible = True
            Frame1_2.Visible = True
        Else
            Frame1_1.Visible = False
            Frame1_2.Visible = False
        End If

    End Sub
End Class
