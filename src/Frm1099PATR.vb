' Handles input on this entry form and hands colouring, saving, closing and number formatting to
' the shared ObjFrm object. Each entry control highlights itself through ObjFrm on GotFocus and
' restores its colour on LostFocus, then may trim or reformat its value. Void and Corrected work
' as a pair of marks where only one can be set: marking one clears the other before
' ObjFrm.mouse_click supplies the new text. Amount boxes filter keystrokes down to digits, a
' period and Backspace, and are reformatted by ObjFrm.change_number when focus leaves.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Partial Public Class Frm1099PATR
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Releasing the capture the picture box took on mouse-down, then sending the window a
    ''' non-client left-button-down on its caption area (the well-known Win32 drag idiom), lets the
    ''' user drag the whole form by the picture; only the left button starts a drag.
    ''' </summary>
    Private Sub PictureBox1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox1.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            Call ObjFrm.ReleaseCapture()
            Call ObjFrm.SendMessage(Me.Handle.ToInt32, &HA1, 2, 0)
        End If
    End Sub

    ''' <summary>
    ''' The save request carries this form's IDFORM together with the text of ObjFrm's current tree
    ''' node.
    ''' </summary>
    Private Sub Save_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Save.Click
        ObjFrm.bt_save_Form(Me.IDFORM, ObjFrm.treenode.Text)
    End Sub

    ''' <summary>
    ''' Both bt_close and closeform route to the same ObjFrm.CloseCurrentForm call, so either one
    ''' closes the form the same way.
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


    Private Sub Void_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Void.KeyPress
        ' An upper-case X keystroke is blanked and the handler returns, so typing X never clears
        ' Corrected or calls mouse_click.
        If Asc(e.KeyChar) = Keys.X Then
            e.KeyChar = ""
            Exit Sub
        End If
        ' Codes 19, 27 and Enter fall through untouched; any other key becomes X, clears Corrected
        ' so the pair never both hold a mark, and replaces Void's text with what
        ' ObjFrm.mouse_click returns for the current text.
        If Asc(e.KeyChar) = 19 Or Asc(e.KeyChar) = 27 Or Asc(e.KeyChar) = Keys.Return Then
        Else
            e.KeyChar = "X"
            Corrected.Text = ""
            Void.Text = ObjFrm.mouse_click(Void.Text)
        End If
    End Sub


    Private Sub Void_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Void.LostFocus
        ObjFrm.CTL_LOSTFOCUS_COLOR(Void)
        ' Trimming on leave strips surrounding blanks from whatever mouse_click or typing left in
        ' the box.
        Void.Text = Void.Text.Trim
    End Sub

    Private Sub Void_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Void.MouseUp
        If e.Button = Windows.Forms.MouseButtons.Left Then
            ' Both boxes are emptied first, so mouse_click always receives an empty string here,
            ' unlike the KeyPress path, which passes the current text.
            Void.Text = "" : Corrected.Text = ""
            Void.Text = ObjFrm.mouse_click(Void.Text)
        End If
    End Sub


    Private Sub Corrected_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Corrected.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(Corrected)
    End Sub


    Private Sub Corrected_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Corrected.KeyPress
        ' Same rule as Void's handler: X is blanked, codes 19, 27 and Enter pass, and any other
        ' key clears Void and recomputes Corrected through mouse_click.
        If Asc(e.KeyChar) = Keys.X Then
            e.KeyChar = ""
            Exit Sub
        End If
        If Asc(e.KeyChar) = 19 Or Asc(e.KeyChar) = 27 Or Asc(e.KeyChar) = Keys.Return Then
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

    Private Sub Corrected_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Corrected.MouseUp
        If e.Button = Windows.Forms.MouseButtons.Left Then
            ' Mirrors Void_MouseUp: both boxes are cleared, then Corrected gets mouse_click of an
            ' empty string.
            Void.Text = "" : Corrected.Text = ""
            Corrected.Text = ObjFrm.mouse_click(Corrected.Text)
        End If
    End Sub


    Private Sub AccountNumber_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles AccountNumber.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(AccountNumber)
    End Sub


    Private Sub AccountNumber_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles AccountNumber.LostFocus
        ' The account box uses the _FORM variant of the lost-focus colouring and is neither
        ' trimmed nor reformatted.
        ObjFrm.CTL_LOSTFOCUS_COLOR_FORM(AccountNumber)
    End Sub


    Private Sub TinNot_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TinNot.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(TinNot)
    End Sub


    Private Sub TinNot_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TinNot.KeyPress

        ' TinNot has no partner box to clear; besides 19, 27 and Enter, it also lets code 8
        ' through (the same value as Keys.Back tested in the amount filters).
        If Asc(e.KeyChar) = Keys.X Then
            e.KeyChar = ""
            Exit Sub
        End If
        If Asc(e.KeyChar) = 19 Or Asc(e.KeyChar) = 27 Or Asc(e.KeyChar) = 8 Or Asc(e.KeyChar) = Keys.Return Then
        Else
            e.KeyChar = "X"
            TinNot.Text = ObjFrm.mouse_click(TinNot.Text)
        End If
    End Sub


    Private Sub TinNot_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TinNot.LostFocus
        ObjFrm.CTL_LOSTFOCUS_COLOR(TinNot)
        TinNot.Text = TinNot.Text.Trim()
    End Sub

    Private Sub TinNot_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TinNot.MouseUp
        If e.Button = Windows.Forms.MouseButtons.Left Then
            ' Unlike the Void and Corrected mouse handlers, this passes the current text to
            ' mouse_click without clearing it first.
            TinNot.Text = ObjFrm.mouse_click(TinNot.Text)
        End If
    End Sub


    Private Sub CertainCredits_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles CertainCredits.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(CertainCredits)
    End Sub


    Private Sub CertainCredits_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles CertainCredits.KeyPress
        ' Keeps only ASCII 48–57 (digits), 46 (period) and Backspace; for example "7" (55) passes,
        ' while "a" (97) or "-" (45) is blanked before it reaches the box.
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = Keys.Back Then
        Else
            e.KeyChar = "" : Exit Sub
        End If
    End Sub

    Private Sub CertainCredits_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles CertainCredits.LostFocus
        ObjFrm.CTL_LOSTFOCUS_COLOR_FORM(CertainCredits)
        ' Colour is restored before change_number runs on the box; every amount field below closes
        ' with this same pair of calls.
        ObjFrm.change_number(CertainCredits)
    End Sub


    Private Sub Credit10_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Credit10.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(Credit10)
    End Sub


    Private Sub Credit10_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Credit10.KeyPress
        ' Same digit, period and Backspace filter as CertainCredits.
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = Keys.Back Then
        Else
            e.KeyChar = "" : Exit Sub
        End If
    End Sub


    Private Sub Credit10_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Credit10.LostFocus
        ObjFrm.CTL_LOSTFOCUS_COLOR_FORM(Credit10)
        ObjFrm.change_number(Credit10)
    End Sub


    Private Sub FederalIncomeTaxWithheld_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles FederalIncomeTaxWithheld.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(FederalIncomeTaxWithheld)
    End Sub


    Private Sub FederalIncomeTaxWithheld_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles FederalIncomeTaxWithheld.KeyPress
        ' Same numeric key filter; any other character is blanked.
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = Keys.Back Then
        Else
            e.KeyChar = "" : Exit Sub
        End If
    End Sub

    Private Sub FederalIncomeTaxWithheld_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles FederalIncomeTaxWithheld.LostFocus
        ObjFrm.CTL_LOSTFOCUS_COLOR_FORM(FederalIncomeTaxWithheld)
        ObjFrm.change_number(FederalIncomeTaxWithheld)
    End Sub


    Private Sub InvestmentCredit_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles InvestmentCredit.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(InvestmentCredit)
    End Sub


    Private Sub InvestmentCredit_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles InvestmentCredit.KeyPress
        ' Same numeric key filter as the other amount boxes.
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = Keys.Back Then
        Else
            e.KeyChar = "" : Exit Sub
        End If
    End Sub


    Private Sub InvestmentCredit_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles InvestmentCredit.LostFocus
        ObjFrm.CTL_LOSTFOCUS_COLOR_FORM(InvestmentCredit)
        ObjFrm.change_number(InvestmentCredit)
    End Sub

    Private Sub NonpatronageDistributions_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles NonpatronageDistributions.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(NonpatronageDistributions)
    End Sub

    Private Sub NonpatronageDistributions_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles NonpatronageDistributions.KeyPress
        ' Same numeric key filter; Backspace stays allowed so entries can still be edited.
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = Keys.Back Then
        Else
            e.KeyChar = "" : Exit Sub
        End If
    End Sub

    Private Sub NonpatronageDistributions_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles NonpatronageDistributions.LostFocus
        ObjFrm.CTL_LOSTFOCUS_COLOR_FORM(NonpatronageDistributions)
        ObjFrm.change_number(NonpatronageDistributions)
    End Sub


    ''' <summary>
    ''' Only the focus highlight is handled for PatronageDividends in this class.
    ''' </summary>
    Private Sub PatronageDividends_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles PatronageDividends.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(PatronageDividends)
    End Sub

End Class
