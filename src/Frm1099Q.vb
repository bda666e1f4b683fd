''' <summary>
''' Data-entry form for one Form 1099-Q. It has no border, so PictureBox1 acts as its title bar and
''' bt_close as its close button. Filer and recipient boxes are read-only and filled by
''' ShowInformationForm; each other box is named as its column, so Save writes it back.
''' </summary>
Public Class Frm1099Q
    ''' <summary>
    ''' PictureBox1 stands in for a title bar. &amp;HA1 and 2 are the Win32 WM_NCLBUTTONDOWN message
    ''' and HTCAPTION hit-test code, so Windows treats a left press on the picture as a press on a
    ''' caption and drags the form until the button is released.
    ''' </summary>
    Private Sub PictureBox1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox1.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            ' The picture box captures the mouse on MouseDown. That capture is released first so
            ' the window itself can take over the drag started by the message below.
            ReleaseCapture()
            Call SendMessage(Me.Handle.ToInt32, &HA1, 2, 0)
        End If
    End Sub

    Private Sub Save_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Save.Click
        ' bt_save_Form receives the IDFORM box and the current tree node's text. No checks run
        ' here before that call, so whatever the boxes hold at that moment is what gets saved.
        bt_save_Form(IDFORM, treenode.Text)
    End Sub
    Private Sub Reset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Reset.Click
        ' The whole form is handed to BlankForm, so a box added to this form falls under whatever
        ' BlankForm clears.
        BlankForm(Me)
    End Sub
    Private Sub closeform_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles closeform.Click
        ' Both close controls go through CloseCurrentForm with this form, so they behave the same.
        CloseCurrentForm(Me)
    End Sub
    Private Sub bt_close_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt_close.Click
        CloseCurrentForm(Me)
    End Sub

    ' Void toggles on its own: this form has no Corrected box.
    Private Sub Void_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Void.GotFocus
        CTL_GOTFOCUS_COLOR(Void)
    End Sub
    ''' <summary>
    ''' Only uppercase X (88) is swallowed. A lowercase x (120) takes the Else path and toggles the
    ''' mark like any other key. Keys 19, 27, 8 and 13 pass through untouched.
    ''' </summary>
    Private Sub Void_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Void.KeyPress
        If Asc(e.KeyChar) = 88 Then
            e.KeyChar = Chr(0)
        ElseIf Asc(e.KeyChar) = 19 Or Asc(e.KeyChar) = 27 Or Asc(e.KeyChar) = 8 Or Asc(e.KeyChar) = 13 Then
            Exit Sub
        Else
            ' The key is rewritten to "X" rather than cancelled, so it is still delivered to the
            ' box after Text has been replaced by mouse_click's result.
            e.KeyChar = "X"
            Void.Text = mouse_click(Void.Text)
        End If
    End Sub
    Private Sub Void_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Void.LostFocus
        ' Check boxes restore colour with CTL_LOSTFOCUS_COLOR, while amount boxes use
        ' CTL_LOSTFOCUS_COLOR_FORM.
        CTL_LOSTFOCUS_COLOR(Void)
        ' Trimming on exit removes spaces left around the mark by the toggle and the delivered
        ' key.
        Void.Text = Void.Text.Trim
    End Sub
    Private Sub Void_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Void.MouseUp
        ' Right and middle clicks leave the mark as it is.
        If e.Button = Windows.Forms.MouseButtons.Left Then
            Void.Text = mouse_click(Void.Text)
        End If
    End Sub

    Private Sub GrossDistribution_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles GrossDistribution.GotFocus
        CTL_GOTFOCUS_COLOR(GrossDistribution)
    End Sub
    Private Sub GrossDistribution_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles GrossDistribution.KeyPress
        ' The filter accepts only digits (48 to 57), the point (46) and backspace (8). For
        ' example, "5" (53) passes, while "-" (45) and "," (44) are swallowed, so negative amounts
        ' and typed thousands separators cannot be entered. More than one point still gets
        ' through.
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 8 Then Exit Sub
        e.KeyChar = Chr(0)
    End Sub
    Private Sub GrossDistribution_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles GrossDistribution.LostFocus
        ' change_number reformats the text before the colour is restored. Until focus leaves, Text
        ' holds the raw typed characters.
        change_number(GrossDistribution)
        CTL_LOSTFOCUS_COLOR_FORM(GrossDistribution)
    End Sub

    Private Sub Earnings_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Earnings.GotFocus
        CTL_GOTFOCUS_COLOR(Earnings)
    End Sub
    Private Sub Earnings_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Earnings.KeyPress
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 8 Then Exit Sub
        e.KeyChar = Chr(0)
    End Sub
    Private Sub Earnings_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Earnings.LostFocus
        change_number(Earnings)
        CTL_LOSTFOCUS_COLOR_FORM(Earnings)
    End Sub

    Private Sub Basis_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Basis.GotFocus
        CTL_GOTFOCUS_COLOR(Basis)
    End Sub
    Private Sub Basis_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Basis.KeyPress
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 8 Then Exit Sub
        e.KeyChar = Chr(0)
    End Sub
    Private Sub Basis_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Basis.LostFocus
        change_number(Basis)
        CTL_LOSTFOCUS_COLOR_FORM(Basis)
    End Sub

    Private Sub TrusteeToTrusteeRollover_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TrusteeToTrusteeRollover.GotFocus
        CTL_GOTFOCUS_COLOR(TrusteeToTrusteeRollover)
    End Sub
    Private Sub TrusteeToTrusteeRollover_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TrusteeToTrusteeRollover.KeyPress
        ' This box uses the same toggle pattern as Void, with backspace among the keys that pass
        ' unchanged.
        If Asc(e.KeyChar) = 88 Then
            e.KeyChar = Chr(0)
        ElseIf Asc(e.KeyChar) = 19 Or Asc(e.KeyChar) = 27 Or Asc(e.KeyChar) = 8 Or Asc(e.KeyChar) = 13 Then
            Exit Sub
        Else
            e.KeyChar = "X"
            TrusteeToTrusteeRollover.Text = mouse_click(TrusteeToTrusteeRollover.Text)
        End If
    End Sub
    Private Sub TrusteeToTrusteeRollover_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TrusteeToTrusteeRollover.LostFocus
        CTL_LOSTFOCUS_COLOR(TrusteeToTrusteeRollover)
        ' The text is trimmed on exit, as for Void.
        TrusteeToTrusteeRollover.Text = TrusteeToTrusteeRollover.Text.Trim
    End Sub
    Private Sub TrusteeToTrusteeRollover_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TrusteeToTrusteeRollover.MouseUp
        If e.Button = Windows.Forms.MouseButtons.Left Then
            TrusteeToTrusteeRollover.Text = mouse_click(TrusteeToTrusteeRollover.Text)
        End If
    End Sub

    ' CheckPrivate, State, State1: a mark in one clears the others.
    Private Sub CheckPrivate_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckPrivate.GotFocus
        CTL_GOTFOCUS_COLOR(CheckPrivate)
    End Sub
    ''' <summary>
    ''' Unlike Void, backspace (8) is not in the pass-through list here. Backspace therefore takes
    ''' the Else path, clears State and State1, and toggles this box.
    ''' </summary>
    Private Sub CheckPrivate_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles CheckPrivate.KeyPress
        If Asc(e.KeyChar) = 88 Then
            e.KeyChar = Chr(0)
        ElseIf Asc(e.KeyChar) = 19 Or Asc(e.KeyChar) = 27 Or Asc(e.KeyChar) = 13 Then
            Exit Sub
        Else
            e.KeyChar = "X"
            State.Text = ""
            State1.Text = ""
            ' On the key path, mouse_click gets this box's current text, so a second key can
            ' toggle the mark off again.
            CheckPrivate.Text = mouse_click(CheckPrivate.Text)
        End If
    End Sub
    Private Sub CheckPrivate_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckPrivate.LostFocus
        ' This box's text is not trimmed on exit, unlike Void and TrusteeToTrusteeRollover.
        CTL_LOSTFOCUS_COLOR(CheckPrivate)
    End Sub
    Private Sub CheckPrivate_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles CheckPrivate.MouseUp
        If e.Button = Windows.Forms.MouseButtons.Left Then
            ' The click path clears this box before calling mouse_click. Its result therefore does
            ' not depend on the previous mark, unlike the key path.
            CheckPrivate.Text = ""
            State.Text = ""
            State1.Text = ""
            CheckPrivate.Text = mouse_click(CheckPrivate.Text)
        End If
    End Sub
    Private Sub State_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles State.GotFocus
        CTL_GOTFOCUS_COLOR(State)
    End Sub
    ''' <summary>
    ''' The same rule as CheckPrivate applies: backspace is not passed through, and any other key
    ''' except X, 19, 27 and 13 clears CheckPrivate and State1 before toggling.
    ''' </summary>
    Private Sub State_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles State.KeyPress
        If Asc(e.KeyChar) = 88 Then
            e.KeyChar = Chr(0)
        ElseIf Asc(e.KeyChar) = 19 Or Asc(e.KeyChar) = 27 Or Asc(e.KeyChar) = 13 Then
            Exit Sub
        Else
            e.KeyChar = "X"
            CheckPrivate.Text = ""
            State1.Text = ""
            State.Text = mouse_click(State.Text)
        End If
    End Sub
    Private Sub State_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles State.LostFocus
        CTL_LOSTFOCUS_COLOR(State)
    End Sub
    Private Sub State_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles State.MouseUp
        If e.Button = Windows.Forms.MouseButtons.Left Then
            ' State is cleared before mouse_click, so a click gives the same result whether or not
            ' State was marked.
            State.Text = ""
            CheckPrivate.Text = ""
            State1.Text = ""
            State.Text = mouse_click(State.Text)
        End If
    End Sub
    Private Sub State1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles State1.GotFocus
        CTL_GOTFOCUS_COLOR(State1)
    End Sub
    ''' <summary>
    ''' This is the third member of the group. A key here clears CheckPrivate and State. Backspace
    ''' also toggles, as in the other two boxes.
    ''' </summary>
    Private Sub State1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles State1.KeyPress
        If Asc(e.KeyChar) = 88 Then
            e.KeyChar = Chr(0)
        ElseIf Asc(e.KeyChar) = 19 Or Asc(e.KeyChar) = 27 Or Asc(e.KeyChar) = 13 Then
            Exit Sub
        Else
            e.KeyChar = "X"
            CheckPrivate.Text = ""
            State.Text = ""
            State1.Text = mouse_click(State1.Text)
        End If
    End Sub
    Private Sub State1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles State1.LostFocus
        CTL_LOSTFOCUS_COLOR(State1)
    End Sub
    Private Sub State1_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles State1.MouseUp
        If e.Button = Windows.Forms.MouseButtons.Left Then
            ' The click path clears all three boxes before marking this one.
            State1.Text = ""
            CheckPrivate.Text = ""
            State.Text = ""
            State1.Text = mouse_click(State1.Text)
        End If
    End Sub

    Private Sub DesignatedBeneficiary_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles DesignatedBeneficiary.GotFocus
        CTL_GOTFOCUS_COLOR(DesignatedBeneficiary)
    End Sub
    Private Sub DesignatedBeneficiary_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles DesignatedBeneficiary.KeyPress
        ' Backspace is passed through here, as in Void, so only the other keys toggle this box.
        If Asc(e.KeyChar) = 88 Then
            e.KeyChar = Chr(0)
        ElseIf Asc(e.KeyChar) = 19 Or Asc(e.KeyChar) = 27 Or Asc(e.KeyChar) = 8 Or Asc(e.KeyChar) = 13 Then
            Exit Sub
        Else
            e.KeyChar = "X"
            DesignatedBeneficiary.Text = mouse_click(DesignatedBeneficiary.Text)
        End If
    End Sub
    Private Sub DesignatedBeneficiary_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles DesignatedBeneficiary.LostFocus
        CTL_LOSTFOCUS_COLOR(DesignatedBeneficiary)
        ' The text is trimmed on exit, like the other stand-alone check boxes on this form.
        DesignatedBeneficiary.Text = DesignatedBeneficiary.Text.Trim
    End Sub
    Private Sub DesignatedBeneficiary_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles DesignatedBeneficiary.MouseUp
        If e.Button = Windows.Forms.MouseButtons.Left Then
            DesignatedBeneficiary.Text = mouse_click(DesignatedBeneficiary.Text)
        End If
    End Sub
End Class
