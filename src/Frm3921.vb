''' <summary>
''' Handles input for a data-entry form whose fields are edited through event handlers on its
''' controls, then saved, reset or closed through shared helper routines. Each entry field follows
''' the same cycle: GotFocus applies a highlight through CTL_GOTFOCUS_COLOR, KeyPress filters
''' keystrokes where a filter exists, and LostFocus restores the colour and, for some fields, trims,
''' formats or checks the value. Void and Corrected act as a pair of mark boxes, and marking either
''' one through these handlers clears the other. The numeric fields, including two separate
''' day/month/year groups, accept only digits, a period and backspace while typing, and are checked
''' or formatted only when focus leaves them. Saving passes IDFORM and the text of treenode to
''' bt_save_Form, so both must hold usable values before Save is clicked.
''' </summary>
Public Class Frm3921
    Private Sub PictureBox1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox1.MouseDown
        ' Only the left button starts a drag; presses of other buttons fall through with no
        ' effect.
        If e.Button = Windows.Forms.MouseButtons.Left Then
            ReleaseCapture()
            ' Releasing the mouse capture and then sending message &HA1 with argument 2 to the
            ' form's own handle is the common Win32 idiom for handing the press to the window's
            ' caption area, so the system drags the whole form while the button stays down.
            Call SendMessage(Me.Handle.ToInt32, &HA1, 2, 0)
            'Using a capture object, the user is able to move the form
        End If
    End Sub

    Private Sub Save_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Save.Click
        ' IDFORM and treenode are not fields of this class, so whatever they hold at the moment of
        ' the click is exactly what bt_save_Form receives.
        bt_save_Form(IDFORM, treenode.Text)
    End Sub

    Private Sub closeform_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles closeform.Click
        ' Both close controls route to the same CloseCurrentForm call, so any change to closing
        ' behaviour belongs there rather than in either handler.
        CloseCurrentForm(Me)
    End Sub
    Private Sub bt_close_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt_close.Click
        CloseCurrentForm(Me)
    End Sub
    '=================================================================================================================
    'Void
    '=================================================================================================================
    Private Sub Void_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Void.GotFocus
        CTL_GOTFOCUS_COLOR(Void)
        Void.Focus()
    End Sub
    Private Sub Void_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Void.KeyPress
        ' Code 88 is an uppercase X; setting the key to vbNullChar swallows it, so a typed X
        ' neither inserts a character nor clears Corrected.
        If Asc(e.KeyChar) = 88 Then e.KeyChar = vbNullChar : Exit Sub
        ' Codes 19, 27 and 13 (Ctrl+S, Escape and Enter) pass through unchanged and leave both
        ' boxes untouched.
        If Asc(e.KeyChar) = 19 Or Asc(e.KeyChar) = 27 Or Asc(e.KeyChar) = 13 Then Exit Sub
        ' Any other key is rewritten to X, so whatever the user types, the box receives the same
        ' mark character.
        e.KeyChar = "X"
        ' Clearing Corrected before updating Void is what keeps the pair mutually exclusive.
        Corrected.Text = ""
        ' Void's text becomes whatever mouse_click returns for its current contents, so each
        ' repeated keystroke feeds the previous result back in.
        Void.Text = mouse_click(Void.Text)
    End Sub

    Private Sub Void_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Void.LostFocus
        Call CTL_LOSTFOCUS_COLOR(Void)
        ' Trimming on exit removes leading and trailing spaces, so later reads of Void see the
        ' bare value.
        Void.Text = Void.Text.Trim
    End Sub

    Private Sub Void_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Void.MouseUp
        If e.Button = Windows.Forms.MouseButtons.Left Then
            ' Unlike the key path, a left click clears Void before calling mouse_click, so the
            ' result never depends on what the box held before the click.
            Void.Text = ""
            Corrected.Text = ""
            Void.Text = mouse_click(Void.Text)
        End If
    End Sub

    '=================================================================================================================
    'Corrected
    '=================================================================================================================
    Private Sub Corrected_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Corrected.GotFocus
        CTL_GOTFOCUS_COLOR(Corrected)
        Corrected.Focus()
    End Sub
    Private Sub Corrected_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Corrected.KeyPress
        ' Same rules as Void_KeyPress with the roles swapped: X is swallowed, Ctrl+S, Escape and
        ' Enter pass, and anything else becomes X.
        If Asc(e.KeyChar) = 88 Then e.KeyChar = vbNullChar : Exit Sub
        If Asc(e.KeyChar) = 19 Or Asc(e.KeyChar) = 27 Or Asc(e.KeyChar) = 13 Then Exit Sub
        e.KeyChar = "X"
        ' Clearing Void here is the other half of the exclusive pairing with Void_KeyPress.
        Void.Text = ""
        Corrected.Text = mouse_click(Corrected.Text)
    End Sub

    Private Sub Corrected_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Corrected.LostFocus
        CTL_LOSTFOCUS_COLOR(Corrected)
        Corrected.Text = Corrected.Text.Trim
    End Sub

    Private Sub Corrected_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Corrected.MouseUp
        If e.Button = Windows.Forms.MouseButtons.Left Then
            Void.Text = ""
            ' Both boxes are cleared before mouse_click runs, so a click on Corrected also wipes
            ' any mark already in Void.
            Corrected.Text = ""
            Corrected.Text = mouse_click(Corrected.Text)
        End If
    End Sub

    '=================================================================================================================
    'AccountNumber
    '=================================================================================================================
    Private Sub AccountNumber_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles AccountNumber.GotFocus
        CTL_GOTFOCUS_COLOR(AccountNumber)
        AccountNumber.Focus()
    End Sub

    Private Sub AccountNumber_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles AccountNumber.LostFocus
        ' AccountNumber has no key filter, so any characters are accepted; its exit uses
        ' CTL_LOSTFOCUS_COLOR_FORM rather than the CTL_LOSTFOCUS_COLOR used by Void and Corrected.
        CTL_LOSTFOCUS_COLOR_FORM(AccountNumber)
    End Sub

    '=================================================================================================================
    'ExercisePrice
    '=================================================================================================================
    Private Sub ExercisePrice_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ExercisePrice.GotFocus
        CTL_GOTFOCUS_COLOR(ExercisePrice)
        ExercisePrice.Focus()
    End Sub
    Private Sub ExercisePrice_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ExercisePrice.KeyPress
        ' Allowed keys are digits 0 to 9 (codes 48 to 57), the period (46) and backspace (8); the
        ' period is not limited to one, so 1.2.3 can be typed and is left for change_number to
        ' deal with on exit.
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 8 Then Exit Sub
        ' Replacing the key with Chr(0) discards it, so letters, spaces and a minus sign never
        ' reach the box by typing.
        e.KeyChar = Chr(0)
    End Sub

    Private Sub ExercisePrice_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ExercisePrice.LostFocus
        CTL_LOSTFOCUS_COLOR_FORM(ExercisePrice)
        ' The colour is restored before change_number runs, and change_number receives the control
        ' itself, so any reformatting lands directly in ExercisePrice.
        change_number(ExercisePrice)
    End Sub

    '=================================================================================================================
    'FairMarketValue
    '=================================================================================================================
    Private Sub FairMarketValue_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles FairMarketValue.GotFocus
        CTL_GOTFOCUS_COLOR(FairMarketValue)
        FairMarketValue.Focus()
    End Sub

    Private Sub FairMarketValue_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles FairMarketValue.KeyPress
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 8 Then Exit Sub
        e.KeyChar = Chr(0)
    End Sub

    Private Sub FairMarketValue_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles FairMarketValue.LostFocus
        CTL_LOSTFOCUS_COLOR_FORM(FairMarketValue)
        ' Same exit sequence as ExercisePrice: colour first, then change_number on the box.
        change_number(FairMarketValue)
    End Sub

    '=================================================================================================================
    'NoOfShare
    '=================================================================================================================
    Private Sub NoOfShare_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles NoOfShare.GotFocus
        CTL_GOTFOCUS_COLOR(NoOfShare)
        NoOfShare.Focus()
    End Sub

    Private Sub NoOfShare_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles NoOfShare.KeyPress
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 8 Then Exit Sub
        e.KeyChar = Chr(0)
    End Sub

    Private Sub NoOfShare_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles NoOfShare.LostFocus
        ' NoOfShare shares the numeric key filter but, unlike ExercisePrice and FairMarketValue,
        ' gets no change_number call on exit, so its text is kept exactly as typed.
        CTL_LOSTFOCUS_COLOR_FORM(NoOfShare)
    End Sub

    '=================================================================================================================
    'OtherThanTransferor
    '=================================================================================================================
    Private Sub OtherThanTransferor_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles OtherThanTransferor.GotFocus
        CTL_GOTFOCUS_COLOR(OtherThanTransferor)
        OtherThanTransferor.Focus()
    End Sub

    Private Sub OtherThanTransferor_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles OtherThanTransferor.LostFocus
        ' OtherThanTransferor has no key filter, so free text is accepted and only the colour
        ' changes on exit.
        CTL_LOSTFOCUS_COLOR_FORM(OtherThanTransferor)
    End Sub

    '==================================================================================================
    'DAY Month Year DDG/MMG/YYYYG  
    '==================================================================================================
    Private Sub DDG_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles DDG.GotFocus
        CTL_GOTFOCUS_COLOR(DDG)
        DDG.Focus()
    End Sub

    Private Sub DDG_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles DDG.KeyPress
        ' The date boxes reuse the numeric filter, so a period is accepted here too, and a value
        ' such as 1.5 reaches checkDay unchanged.
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 8 Then Exit Sub
        e.KeyChar = Chr(0)
    End Sub
    Private Sub DDG_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles DDG.LostFocus
        CTL_LOSTFOCUS_COLOR_FORM(DDG)
        ' checkDay runs only when focus leaves the box, so an out-of-range day stays visible until
        ' the user moves on.
        checkDay(DDG)
    End Sub

    Private Sub MMG_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles MMG.GotFocus
        CTL_GOTFOCUS_COLOR(MMG)
        MMG.Focus()
    End Sub

    Private Sub MMG_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles MMG.KeyPress
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 8 Then Exit Sub
        e.KeyChar = Chr(0)
    End Sub
    Private Sub MMG_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles MMG.LostFocus
        CTL_LOSTFOCUS_COLOR_FORM(MMG)
        ' The month is checked on its own, without reference to the day already entered in DDG.
        checkMonth(MMG)
    End Sub

    Private Sub YYYYG_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles YYYYG.GotFocus
        CTL_GOTFOCUS_COLOR(YYYYG)
        YYYYG.Focus()
    End Sub

    Private Sub YYYYG_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles YYYYG.KeyPress
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 8 Then Exit Sub
        e.KeyChar = Chr(0)
    End Sub
    Private Sub YYYYG_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles YYYYG.LostFocus
        CTL_LOSTFOCUS_COLOR_FORM(YYYYG)
        ' checkYear receives the box itself, so any correction it makes is written straight into
        ' YYYYG.
        checkYear(YYYYG)
    End Sub

    ''' <summary>
    ''' DDE, MME and YYYYE form a second date group handled like DDG, MMG and YYYYG, with each part
    ''' checked separately on exit.
    ''' </summary>
    Private Sub DDE_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles DDE.GotFocus
        CTL_GOTFOCUS_COLOR(DDE)
        DDE.Focus()
    End Sub

    Private Sub DDE_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles DDE.KeyPress
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 8 Then Exit Sub
        e.KeyChar = Chr(0)
    End Sub
    Private Sub DDE_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles DDE.LostFocus
        CTL_LOSTFOCUS_COLOR_FORM(DDE)
        checkDay(DDE)
    End Sub

    Private Sub MME_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles MME.GotFocus
        ' MME's GotFocus applies the highlight but, unlike its siblings, makes no follow-up Focus
        ' call.
        CTL_GOTFOCUS_COLOR(MME)
    End Sub

    Private Sub MME_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles MME.KeyPress
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 8 Then Exit Sub
        e.KeyChar = Chr(0)
    End Sub
    Private Sub MME_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles MME.LostFocus
        CTL_LOSTFOCUS_COLOR_FORM(MME)
        checkMonth(MME)
    End Sub

    Private Sub YYYYE_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles YYYYE.GotFocus
        CTL_GOTFOCUS_COLOR(YYYYE)
        YYYYE.Focus()
    End Sub

    Private Sub YYYYE_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles YYYYE.KeyPress
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 8 Then Exit Sub
        e.KeyChar = Chr(0)
    End Sub
    Private Sub YYYYE_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles YYYYE.LostFocus
        CTL_LOSTFOCUS_COLOR_FORM(YYYYE)
        checkYear(YYYYE)
    End Sub

    Private Sub Reset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Reset.Click
        ' BlankForm receives the whole form, so Reset clears through one shared call rather than
        ' field by field here.
        BlankForm(Me)
    End Sub
End Class
