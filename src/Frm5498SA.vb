''' <summary>
''' Runs the Frm5498SA entry window: dragging it by a picture box, two check marks (Void, Corrected)
''' where at most one is set, three plan-type marks (HSA, MAMSA, ArcherMSA) where at most one is
''' set, and five amount boxes that accept only digits, dot and backspace. Each field's focus events
''' go to ObjFrm colour helpers, and amount boxes also pass through ObjFrm.change_number when focus
''' leaves. Save, close and reset hand the form or its IDFORM to ObjFrm. Whether the two frames show
''' is decided once, at load.
''' </summary>
Public Class Frm5498SA
    Private Sub PictureBox1_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox1.MouseDown
        ' Only the left button starts a drag. Releasing capture and then sending message &HA1 with
        ' 2 is the usual Win32 way to make Windows move the window as if its title bar were
        ' grabbed.
        If e.Button = Windows.Forms.MouseButtons.Left Then
            ObjFrm.ReleaseCapture()
            ObjFrm.SendMessage(Me.Handle.ToInt32, &HA1, 2, 0)
        End If
    End Sub

    Private Sub Save_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Save.Click
        ' Saves under this form's IDFORM, with the text of the node currently selected in
        ' ObjFrm.treenode as the second argument, so a node must be selected when Save is pressed.
        ObjFrm.bt_save_Form(Me.IDFORM, ObjFrm.treenode.Text)
    End Sub
    ''' <summary>
    ''' This button and closeform below both close the window through the same ObjFrm call.
    ''' </summary>
    Private Sub bt_close_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt_close.Click
        ObjFrm.CloseCurrentForm(Me)
    End Sub
    Private Sub closeform_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles closeform.Click
        ObjFrm.CloseCurrentForm(Me)
    End Sub
    Private Sub AccountNumber_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles AccountNumber.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(AccountNumber)
    End Sub
    ''' <summary>
    ''' Uses the _FORM variant of the lost-focus colour helper but, unlike the amount boxes, does
    ''' not call change_number, so the account text is left as typed.
    ''' </summary>
    Private Sub AccountNumber_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles AccountNumber.LostFocus
        ObjFrm.CTL_LOSTFOCUS_COLOR_FORM(AccountNumber)
    End Sub
    Private Sub Void_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Void.GotFocus
        ' Calls Focus again on the control that is already receiving focus, after the colour
        ' change.
        ObjFrm.CTL_GOTFOCUS_COLOR(Void) : Void.Focus()
    End Sub
    Private Sub Void_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Void.KeyPress
        ' Lower-case x (120) and upper-case X (88) are both accepted and stored as X. Both boxes
        ' are cleared before the key is applied, so the typed X becomes the only mark, and
        ' Corrected is left blank.
        If Asc(e.KeyChar) = 120 Or Asc(e.KeyChar) = 88 Then
            e.KeyChar = Chr(88) : Void.Text = "" : Corrected.Text = ""
        Else
            ' Ctrl+S (19) and Esc (27) pass through unchanged. Every other key, including
            ' backspace, is replaced by Chr(0) and does not go into the box.
            If Asc(e.KeyChar) = 19 Or Asc(e.KeyChar) = 27 Then Exit Sub
            e.KeyChar = Chr(0)
        End If
    End Sub
    Private Sub Void_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Void.LostFocus
        ObjFrm.CTL_LOSTFOCUS_COLOR(Void)
    End Sub
    Private Sub Void_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Void.MouseUp
        If e.Button = Windows.Forms.MouseButtons.Left Then
            ' Both marks are cleared first, so mouse_click always receives an empty string here
            ' and its result becomes Void's whole text.
            Void.Text = "" : Corrected.Text = "" : Void.Text = ObjFrm.mouse_click(Void.Text)
        End If
    End Sub
    Private Sub Corrected_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Corrected.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(Corrected) : Corrected.Focus()
    End Sub
    Private Sub Corrected_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Corrected.KeyPress
        ' Mirrors Void_KeyPress: typing x or X leaves a single X in Corrected and clears Void.
        If Asc(e.KeyChar) = 120 Or Asc(e.KeyChar) = 88 Then
            e.KeyChar = Chr(88) : Void.Text = "" : Corrected.Text = ""
        Else
            If Asc(e.KeyChar) = 19 Or Asc(e.KeyChar) = 27 Then Exit Sub
            e.KeyChar = Chr(0)
        End If
    End Sub
    Private Sub Corrected_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Corrected.LostFocus
        ObjFrm.CTL_LOSTFOCUS_COLOR(Corrected)
    End Sub
    Private Sub Corrected_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Corrected.MouseUp
        If e.Button = Windows.Forms.MouseButtons.Left Then
            ' Clears both boxes before the call, so mouse_click gets an empty string, as it does
            ' for Void.
            Void.Text = "" : Corrected.Text = "" : Corrected.Text = ObjFrm.mouse_click(Corrected.Text)
        End If
    End Sub
    Private Sub HSA_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles HSA.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(HSA)
    End Sub
    Private Sub HSA_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles HSA.KeyPress
        ' A typed upper-case X is discarded, so X never comes from the key itself. The mark is
        ' produced by the line below.
        If Asc(e.KeyChar) = 88 Then e.KeyChar = Chr(0) : Exit Sub
        ' Ctrl+S, Esc and Enter pass through unchanged, without changing any mark.
        If Asc(e.KeyChar) = 19 Or Asc(e.KeyChar) = 27 Or Asc(e.KeyChar) = 13 Then Exit Sub
        ' Any other key is turned into X, and the other two plan marks are cleared. HSA.Text is
        ' then set from mouse_click on its current text, which is not cleared first, unlike the
        ' mouse path.
        e.KeyChar = Chr(88) : ArcherMSA.Text = "" : MAMSA.Text = "" : HSA.Text = ObjFrm.mouse_click(HSA.Text)
    End Sub
    Private Sub HSA_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles HSA.LostFocus
        ObjFrm.CTL_LOSTFOCUS_COLOR(HSA)
    End Sub
    Private Sub HSA_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles HSA.MouseUp
        If e.Button = Windows.Forms.MouseButtons.Left Then
            ' All three plan marks, including HSA itself, are cleared before mouse_click, so it
            ' always receives an empty string on a click.
            ArcherMSA.Text = "" : MAMSA.Text = "" : HSA.Text = "" : HSA.Text = ObjFrm.mouse_click(HSA.Text)
        End If
    End Sub
    Private Sub MAMSA_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles MAMSA.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(MAMSA)
    End Sub
    Private Sub MAMSA_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles MAMSA.KeyPress
        If Asc(e.KeyChar) = 88 Then e.KeyChar = Chr(0) : Exit Sub
        If Asc(e.KeyChar) = 19 Or Asc(e.KeyChar) = 27 Or Asc(e.KeyChar) = 13 Then Exit Sub
        ' Same rule as HSA_KeyPress, with HSA and ArcherMSA cleared so MAMSA holds the only plan
        ' mark.
        e.KeyChar = Chr(88) : ArcherMSA.Text = "" : HSA.Text = "" : MAMSA.Text = ObjFrm.mouse_click(MAMSA.Text)
    End Sub
    Private Sub MAMSA_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles MAMSA.LostFocus
        ObjFrm.CTL_LOSTFOCUS_COLOR(MAMSA)
    End Sub
    Private Sub MAMSA_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MAMSA.MouseUp
        If e.Button = Windows.Forms.MouseButtons.Left Then
            ' MAMSA is cleared along with the other two, so mouse_click receives an empty string.
            ArcherMSA.Text = "" : MAMSA.Text = "" : HSA.Text = "" : MAMSA.Text = ObjFrm.mouse_click(MAMSA.Text)
        End If
    End Sub
    Private Sub ArcherMSA_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ArcherMSA.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(ArcherMSA)
    End Sub
    Private Sub ArcherMSA_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ArcherMSA.KeyPress
        If Asc(e.KeyChar) = 88 Then e.KeyChar = Chr(0) : Exit Sub
        If Asc(e.KeyChar) = 19 Or Asc(e.KeyChar) = 27 Or Asc(e.KeyChar) = 13 Then Exit Sub
        ' Same rule as HSA_KeyPress, with MAMSA and HSA cleared so ArcherMSA holds the only plan
        ' mark.
        e.KeyChar = Chr(88) : MAMSA.Text = "" : HSA.Text = "" : ArcherMSA.Text = ObjFrm.mouse_click(ArcherMSA.Text)
    End Sub
    Private Sub ArcherMSA_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ArcherMSA.LostFocus
        ObjFrm.CTL_LOSTFOCUS_COLOR(ArcherMSA)
    End Sub
    Private Sub ArcherMSA_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ArcherMSA.MouseUp
        If e.Button = Windows.Forms.MouseButtons.Left Then
            ' Clears all three marks first, keeping at most one plan mark set after a click.
            ArcherMSA.Text = "" : MAMSA.Text = "" : HSA.Text = "" : ArcherMSA.Text = ObjFrm.mouse_click(ArcherMSA.Text)
        End If
    End Sub
    Private Sub EmployeeSelfEmployed_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles EmployeeSelfEmployed.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(EmployeeSelfEmployed)
    End Sub
    Private Sub EmployeeSelfEmployed_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles EmployeeSelfEmployed.KeyPress
        ' VB's And binds tighter than Or, so this reads as (digit 0 to 9) Or dot (46) Or backspace
        ' (8). For example '7', '.' and backspace are kept, while '-', ',' and Ctrl+S (19) become
        ' Chr(0). More than one dot can still be typed.
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57 Or Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 8) Then Exit Sub
        e.KeyChar = Chr(0)
    End Sub
    Private Sub EmployeeSelfEmployed_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles EmployeeSelfEmployed.LostFocus
        ' The colour is restored first, and then the same control is passed to change_number.
        ObjFrm.CTL_LOSTFOCUS_COLOR_FORM(EmployeeSelfEmployed) : ObjFrm.change_number(EmployeeSelfEmployed)
    End Sub
    Private Sub FairMarketValue_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles FairMarketValue.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(FairMarketValue)
    End Sub
    Private Sub FairMarketValue_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles FairMarketValue.KeyPress
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57 Or Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 8) Then Exit Sub
        e.KeyChar = Chr(0)
    End Sub
    Private Sub FairMarketValue_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles FairMarketValue.LostFocus
        ' Same order as the other amount boxes: restore the colour, then call change_number on the
        ' control.
        ObjFrm.CTL_LOSTFOCUS_COLOR_FORM(FairMarketValue) : ObjFrm.change_number(FairMarketValue)
    End Sub
    Private Sub RolloverContributions_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles RolloverContributions.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(RolloverContributions)
    End Sub
    Private Sub RolloverContributions_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles RolloverContributions.KeyPress
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57 Or Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 8) Then Exit Sub
        e.KeyChar = Chr(0)
    End Sub
    Private Sub RolloverContributions_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles RolloverContributions.LostFocus
        ObjFrm.CTL_LOSTFOCUS_COLOR_FORM(RolloverContributions) : ObjFrm.change_number(RolloverContributions)
    End Sub
    Private Sub TotalContributions_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TotalContributions.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(TotalContributions)
    End Sub
    Private Sub TotalContributions_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TotalContributions.KeyPress
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57 Or Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 8) Then Exit Sub
        e.KeyChar = Chr(0)
    End Sub
    Private Sub TotalContributions_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TotalContributions.LostFocus
        ObjFrm.CTL_LOSTFOCUS_COLOR_FORM(TotalContributions) : ObjFrm.change_number(TotalContributions)
    End Sub
    Private Sub TotalHSAArcherMSA_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TotalHSAArcherMSA.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(TotalHSAArcherMSA)
    End Sub
    Private Sub TotalHSAArcherMSA_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TotalHSAArcherMSA.KeyPress
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57 Or Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 8) Then Exit Sub
        e.KeyChar = Chr(0)
    End Sub
    Private Sub TotalHSAArcherMSA_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TotalHSAArcherMSA.LostFocus
        ObjFrm.CTL_LOSTFOCUS_COLOR_FORM(TotalHSAArcherMSA) : ObjFrm.change_number(TotalHSAArcherMSA)
    End Sub
    Private Sub Reset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Reset.Click
        ' Passes the whole form to ObjFrm.BlankForm.
        ObjFrm.BlankForm(Me)
    End Sub
    Private Sub Frm5498SA_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Reads the pre-formatted radio button on FormPrintForm once, while this form loads.
        ' Changing that radio afterwards does not show or hide the frames on a form that is
        ' already open.
        If FormPrintForm.RadioPreFormatted.Checked = True Then
            Me.Frame1_1.Visible = True : Me.Frame1_2.Visible = True
        Else
            Me.Frame1_1.Visible = False : Me.Frame1_2.Visible = False
        End If
    End Sub
End Class
