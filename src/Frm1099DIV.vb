' Runs a data-entry form whose event handlers pass nearly all real work to the shared ObjFrm
' object: focus colouring, number formatting, the mark-setting mouse_click, saving, blanking and
' closing. Amount boxes accept only digits, the period and backspace while typing, then go through
' change_number when focus leaves. The Void, Corrected and TinNot boxes take their text from
' whatever mouse_click returns, on either a key press or a left click. Setting Void or Corrected
' first clears the other, so the two handlers never leave both marked. On load the form reads the
' print-format radio button on FormPrintForm to decide whether Frame1_1 shows.
Imports System.Security.Cryptography
Imports Microsoft.VisualBasic
Imports Microsoft.VisualBasic.DateAndTime
Imports Microsoft.VisualBasic.FileIO
Imports Microsoft.VisualBasic.FileIO.FileSystem
Imports System.Xml.XPath

Public Class Frm1099DIV
    Private Sub PictureBox1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox1.MouseDown
        ' Only the left button starts a drag; right or middle clicks on the picture box are
        ' ignored.
        If e.Button = System.Windows.Forms.MouseButtons.Left Then
            ObjFrm.ReleaseCapture()
            ' Follows the common Win32 idiom: release the mouse capture, then send message &HA1
            ' with hit-test 2 so Windows treats the press as a click on the title bar and lets the
            ' user drag the whole window by this picture box.
            ObjFrm.SendMessage(Me.Handle.ToInt32, &HA1, 2, 0)
        End If
    End Sub

    Private Sub Save_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Save.Click
        ' Save passes the form's IDFORM together with the caption of the node currently selected
        ' in ObjFrm.treenode, so that node's text must be set before this button is used.
        ObjFrm.bt_save_Form(Me.IDFORM, ObjFrm.treenode.Text)
    End Sub

    Private Sub bt_close_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt_close.Click
        ' The close button and the closeform control below both run the same CloseCurrentForm
        ' call, so any change to closing behaviour belongs in ObjFrm, not here.
        ObjFrm.CloseCurrentForm(Me)
    End Sub

    Private Sub closeform_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles closeform.Click
        ObjFrm.CloseCurrentForm(Me)
    End Sub
    Private Sub Void_GotFocus(ByVal sender As Object, ByVal e As EventArgs) Handles Void.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(Void)
    End Sub
    Private Sub Void_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Void.KeyPress
        ' 88 is uppercase "X": that key is swallowed without touching the mark, so pressing X on a
        ' box that already shows X does not change it.
        If Asc(e.KeyChar) = 88 Then
            e.KeyChar = ""
            Exit Sub
        End If
        ' Ctrl+S (19), Escape (27) and Enter (13) are let through untouched, which leaves saving
        ' and closing shortcuts free to work from this box.
        If (Asc(e.KeyChar) = 19) Or (Asc(e.KeyChar) = 27) Or (Asc(e.KeyChar) = 13) Then
            Exit Sub
        Else
            ' Any other key, including lowercase "x" or a space, is turned into "X" and counts as
            ' a request to set the mark. Corrected is emptied before mouse_click runs, so Void and
            ' Corrected cannot both be marked through this handler.
            e.KeyChar = "X"
            Corrected.Text = ""
            Void.Text = ObjFrm.mouse_click(Void.Text)
        End If
    End Sub
    Private Sub Void_LostFocus(ByVal sender As Object, ByVal e As EventArgs) Handles Void.LostFocus
        ObjFrm.CTL_LOSTFOCUS_COLOR(Void)
        ' Trimming on leave removes stray spaces, so later code comparing Void.Text with "X" or ""
        ' sees no padding.
        Void.Text = Void.Text.Trim
    End Sub
    Private Sub Void_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Void.MouseUp
        If e.Button = System.Windows.Forms.MouseButtons.Left Then
            ' A left click clears both boxes before calling mouse_click, so here mouse_click
            ' always receives "". A key press instead passes the current text, so the same helper
            ' can give different results depending on whether the user clicked or typed.
            Void.Text = ""
            Corrected.Text = ""
            Void.Text = ObjFrm.mouse_click(Void.Text)
        End If
    End Sub
    Private Sub Corrected_GotFocus(ByVal sender As Object, ByVal e As EventArgs) Handles Corrected.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(Corrected)
    End Sub
    Private Sub Corrected_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Corrected.KeyPress
        ' Same key rules as Void, with the roles swapped: uppercase X is swallowed and Ctrl+S,
        ' Escape and Enter pass through.
        If Asc(e.KeyChar) = 88 Then
            e.KeyChar = ""
            Exit Sub
        End If
        If (Asc(e.KeyChar) = 19) Or (Asc(e.KeyChar) = 27) Or (Asc(e.KeyChar) = 13) Then
            Exit Sub
        Else
            ' Void is cleared before Corrected is set, which keeps the two marks exclusive from
            ' this side as well.
            e.KeyChar = "X"
            Void.Text = ""
            Corrected.Text = ObjFrm.mouse_click(Corrected.Text)
        End If
    End Sub
    Private Sub Corrected_LostFocus(ByVal sender As Object, ByVal e As EventArgs) Handles Corrected.LostFocus
        ObjFrm.CTL_LOSTFOCUS_COLOR(Corrected)
        Corrected.Text = Corrected.Text.Trim
    End Sub
    Private Sub Corrected_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Corrected.MouseUp
        If e.Button = System.Windows.Forms.MouseButtons.Left Then
            ' Like the Void click, both boxes are emptied first, so mouse_click works from an
            ' empty string. For example, a box showing "X" is blanked before the helper decides
            ' the new text.
            Void.Text = ""
            Corrected.Text = ""
            Corrected.Text = ObjFrm.mouse_click(Corrected.Text)
        End If
    End Sub
    Private Sub AccountNumber_GotFocus(ByVal sender As Object, ByVal e As EventArgs) Handles AccountNumber.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(AccountNumber)
    End Sub
    Private Sub AccountNumber_LostFocus(ByVal sender As Object, ByVal e As EventArgs) Handles AccountNumber.LostFocus
        ' Account number text gets the form-style colouring on leave but, unlike the amount boxes,
        ' no change_number pass, so it is stored exactly as typed.
        ObjFrm.CTL_LOSTFOCUS_COLOR_FORM(AccountNumber)
    End Sub
    Private Sub TinNot_GotFocus(ByVal sender As Object, ByVal e As EventArgs) Handles TinNot.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(TinNot)
    End Sub
    Private Sub TinNot_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TinNot.KeyPress
        If Asc(e.KeyChar) = 88 Then
            e.KeyChar = ""
            Exit Sub
        End If
        ' Unlike Void and Corrected, backspace (8) is also let through here, so the user can erase
        ' the TIN-notice mark from the keyboard without setting it again.
        If (Asc(e.KeyChar) = 19) Or (Asc(e.KeyChar) = 27) Or (Asc(e.KeyChar) = 8) Or (Asc(e.KeyChar) = 13) Then
            Exit Sub
        Else
            e.KeyChar = "X"
            TinNot.Text = ObjFrm.mouse_click(TinNot.Text)
        End If
    End Sub
    Private Sub TinNot_LostFocus(ByVal sender As Object, ByVal e As EventArgs) Handles TinNot.LostFocus
        ObjFrm.CTL_LOSTFOCUS_COLOR(TinNot)
    End Sub
    Private Sub TinNot_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TinNot.MouseUp
        If e.Button = System.Windows.Forms.MouseButtons.Left Then
            ' The click does not clear TinNot first, so mouse_click receives the box's current
            ' text. This differs from the Void and Corrected clicks, which always pass "".
            TinNot.Text = ObjFrm.mouse_click(TinNot.Text)
        End If
    End Sub


    Private Sub CashLiquidationDistr_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles CashLiquidationDistr.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(CashLiquidationDistr)
    End Sub

    Private Sub CashLiquidationDistr_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles CashLiquidationDistr.KeyPress
        ' Accepted keys are digits 48 to 57, the period (46) and backspace (8); every other key is
        ' replaced and never reaches the box. The check looks at one character at a time, so it
        ' does not limit how many periods are typed. For example, "12.5" and "1.2.3" both get
        ' through, and change_number deals with the whole text when focus leaves.
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 8 Then
            Exit Sub
        Else
            e.KeyChar = ""
        End If
    End Sub

    Private Sub CashLiquidationDistr_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles CashLiquidationDistr.LostFocus
        ' Colouring runs before change_number, so the amount is reformatted after the box has
        ' returned to its unfocused look. This same two-step pattern repeats for every amount box
        ' below.
        ObjFrm.CTL_LOSTFOCUS_COLOR_FORM(CashLiquidationDistr)
        ObjFrm.change_number(CashLiquidationDistr)
    End Sub

    Private Sub CollectiblesGain_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles CollectiblesGain.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(CollectiblesGain)
    End Sub

    Private Sub CollectiblesGain_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles CollectiblesGain.KeyPress
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 8 Then
            Exit Sub
        Else
            e.KeyChar = ""
        End If
    End Sub

    Private Sub CollectiblesGain_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles CollectiblesGain.LostFocus
        ' Same digit, period and backspace filter and the same leave sequence as the cash
        ' liquidation box; a change to how amounts are accepted has to be repeated in each of
        ' these handler pairs.
        ObjFrm.CTL_LOSTFOCUS_COLOR_FORM(CollectiblesGain)
        ObjFrm.change_number(CollectiblesGain)
    End Sub

    Private Sub FederalIncomeTaxWithheld_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles FederalIncomeTaxWithheld.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(FederalIncomeTaxWithheld)
    End Sub

    Private Sub FederalIncomeTaxWithheld_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles FederalIncomeTaxWithheld.KeyPress
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 8 Then
            Exit Sub
        Else
            e.KeyChar = ""
        End If
    End Sub

    Private Sub FederalIncomeTaxWithheld_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles FederalIncomeTaxWithheld.LostFocus
        ' Withheld tax is reformatted through change_number on leave like the other amounts, so
        ' the box holds whatever text that helper writes back.
        ObjFrm.CTL_LOSTFOCUS_COLOR_FORM(FederalIncomeTaxWithheld)
        ObjFrm.change_number(FederalIncomeTaxWithheld)
    End Sub

    Private Sub ForeignCountryOrUSPossession_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ForeignCountryOrUSPossession.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(ForeignCountryOrUSPossession)
    End Sub

    Private Sub ForeignCountryOrUSPossession_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ForeignCountryOrUSPossession.KeyPress
    End Sub

    ''' <summary>
    ''' The country box filters nothing while typing and gets no change_number pass, so any text,
    ''' letters included, is kept as entered.
    ''' </summary>
    Private Sub ForeignCountryOrUSPossession_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ForeignCountryOrUSPossession.LostFocus
        ObjFrm.CTL_LOSTFOCUS_COLOR_FORM(ForeignCountryOrUSPossession)
    End Sub

    Private Sub ForeignTaxPaid_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ForeignTaxPaid.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(ForeignTaxPaid)
    End Sub

    Private Sub ForeignTaxPaid_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ForeignTaxPaid.KeyPress
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 8 Then
            Exit Sub
        Else
            e.KeyChar = ""
        End If
    End Sub

    Private Sub ForeignTaxPaid_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ForeignTaxPaid.LostFocus
        ' Foreign tax paid follows the numeric pattern: filtered while typing, then colouring and
        ' change_number on leave.
        ObjFrm.CTL_LOSTFOCUS_COLOR_FORM(ForeignTaxPaid)
        ObjFrm.change_number(ForeignTaxPaid)
    End Sub

    Private Sub InvestmentExpenses_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles InvestmentExpenses.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(InvestmentExpenses)
    End Sub

    Private Sub InvestmentExpenses_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles InvestmentExpenses.KeyPress
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 8 Then
            Exit Sub
        Else
            e.KeyChar = ""
        End If
    End Sub

    Private Sub InvestmentExpenses_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles InvestmentExpenses.LostFocus
        ' Investment expenses use the same leave sequence; whatever change_number does with empty
        ' text decides what an untouched box holds.
        ObjFrm.CTL_LOSTFOCUS_COLOR_FORM(InvestmentExpenses)
        ObjFrm.change_number(InvestmentExpenses)
    End Sub

    Private Sub NoncashLiquidationDistr_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles NoncashLiquidationDistr.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(NoncashLiquidationDistr)
    End Sub

    Private Sub NoncashLiquidationDistr_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles NoncashLiquidationDistr.KeyPress
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 8 Then
            Exit Sub
        Else
            e.KeyChar = ""
        End If
    End Sub

    Private Sub NoncashLiquidationDistr_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles NoncashLiquidationDistr.LostFocus
        ' Noncash liquidation amounts use the identical filter and leave handling as the cash
        ' liquidation box.
        ObjFrm.CTL_LOSTFOCUS_COLOR_FORM(NoncashLiquidationDistr)
        ObjFrm.change_number(NoncashLiquidationDistr)
    End Sub

    Private Sub NondividendsDistributions_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles NondividendsDistributions.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(NondividendsDistributions)
    End Sub

    Private Sub NondividendsDistributions_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles NondividendsDistributions.KeyPress
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 8 Then
            Exit Sub
        Else
            e.KeyChar = ""
        End If
    End Sub

    Private Sub NondividendsDistributions_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles NondividendsDistributions.LostFocus
        ' Nondividend distributions are treated as a plain amount with the same filter and leave
        ' sequence.
        ObjFrm.CTL_LOSTFOCUS_COLOR_FORM(NondividendsDistributions)
        ObjFrm.change_number(NondividendsDistributions)
    End Sub

    Private Sub QualifiedDividends_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles QualifiedDividends.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(QualifiedDividends)
    End Sub

    Private Sub QualifiedDividends_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles QualifiedDividends.KeyPress
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 8 Then
            Exit Sub
        Else
            e.KeyChar = ""
        End If
    End Sub

    Private Sub QualifiedDividends_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles QualifiedDividends.LostFocus
        ' Qualified dividends are formatted on their own here; nothing in this form compares them
        ' with the ordinary dividends total.
        ObjFrm.CTL_LOSTFOCUS_COLOR_FORM(QualifiedDividends)
        ObjFrm.change_number(QualifiedDividends)
    End Sub

    Private Sub Section1202Gain_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Section1202Gain.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(Section1202Gain)
    End Sub

    Private Sub Section1202Gain_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Section1202Gain.KeyPress
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 8 Then
            Exit Sub
        Else
            e.KeyChar = ""
        End If
    End Sub

    Private Sub Section1202Gain_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Section1202Gain.LostFocus
        ' Section 1202 gain uses the standard amount handling.
        ObjFrm.CTL_LOSTFOCUS_COLOR_FORM(Section1202Gain)
        ObjFrm.change_number(Section1202Gain)
    End Sub

    Private Sub TotalCapitalGain_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TotalCapitalGain.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(TotalCapitalGain)
    End Sub

    Private Sub TotalCapitalGain_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TotalCapitalGain.KeyPress
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 8 Then
            Exit Sub
        Else
            e.KeyChar = ""
        End If
    End Sub

    Private Sub TotalCapitalGain_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TotalCapitalGain.LostFocus
        ' Total capital gain is entered directly rather than summed from the other gain boxes;
        ' each box is formatted on its own when it loses focus.
        ObjFrm.CTL_LOSTFOCUS_COLOR_FORM(TotalCapitalGain)
        ObjFrm.change_number(TotalCapitalGain)
    End Sub

    Private Sub TotalOrdinaryDividends_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TotalOrdinaryDividends.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(TotalOrdinaryDividends)
    End Sub

    Private Sub TotalOrdinaryDividends_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TotalOrdinaryDividends.KeyPress
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 8 Then
            Exit Sub
        Else
            e.KeyChar = ""
        End If
    End Sub

    Private Sub TotalOrdinaryDividends_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TotalOrdinaryDividends.LostFocus
        ' Ordinary dividends follow the same amount handling as the other numeric boxes.
        ObjFrm.CTL_LOSTFOCUS_COLOR_FORM(TotalOrdinaryDividends)
        ObjFrm.change_number(TotalOrdinaryDividends)
    End Sub

    Private Sub UnrecapSec1250Gain_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles UnrecapSec1250Gain.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(UnrecapSec1250Gain)
    End Sub

    Private Sub UnrecapSec1250Gain_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles UnrecapSec1250Gain.KeyPress
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 8 Then
            Exit Sub
        Else
            e.KeyChar = ""
        End If
    End Sub

    Private Sub UnrecapSec1250Gain_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles UnrecapSec1250Gain.LostFocus
        ' Unrecaptured section 1250 gain is the last amount box and repeats the same
        ' colouring-then-change_number sequence.
        ObjFrm.CTL_LOSTFOCUS_COLOR_FORM(UnrecapSec1250Gain)
        ObjFrm.change_number(UnrecapSec1250Gain)
    End Sub
    Private Sub Reset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Reset.Click
        ' Reset hands the whole form to BlankForm, so every control on it, marks and amounts
        ' alike, is cleared by that helper rather than here.
        ObjFrm.BlankForm(Me)
    End Sub

    Private Sub Frm1099DIV_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The pre-formatted choice is read only once, at load. Changing the radio button on
        ' FormPrintForm while this form is open does not show or hide Frame1_1 until the form is
        ' loaded again.
        If (FormPrintForm.RadioPreFormatted.Checked = True) Then
            Frame1_1.Visible = True
        Else
            Frame1_1.Visible = False
        End If

    End Sub
End Class
