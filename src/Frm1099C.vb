''' <summary>
''' Data-entry form for one Form 1099-C. It has no border, so PictureBox1 acts as its title bar and
''' bt_close as its close button. Filer and recipient boxes are read-only and filled by
''' ShowInformationForm; each other box is named as its column, so Save writes it back.
''' </summary>
Public Class Frm1099C
    ''' <summary>
    ''' On a left-button press, capture is released and &amp;HA1 (WM_NCLBUTTONDOWN) is sent with 2
    ''' (HTCAPTION). The picture box then drags the borderless form like a caption.
    ''' </summary>
    Private Sub PictureBox1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox1.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            ReleaseCapture()
            Call SendMessage(Me.Handle.ToInt32, &HA1, 2, 0)
        End If
    End Sub

    ''' <summary>
    ''' Save relies on IDFORM and treenode.Text, which are set outside this class, so the record
    ''' targeted is whatever they hold when Save is clicked.
    ''' </summary>
    Private Sub Save_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Save.Click
        bt_save_Form(IDFORM, treenode.Text)
    End Sub
    Private Sub Reset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Reset.Click
        BlankForm(Me)
    End Sub
    Private Sub closeform_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles closeform.Click
        CloseCurrentForm(Me)
    End Sub
    ''' <summary>
    ''' Same CloseCurrentForm(Me) call as closeform_Click, so both buttons close the form in the
    ''' same way.
    ''' </summary>
    Private Sub bt_close_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt_close.Click
        CloseCurrentForm(Me)
    End Sub

    ' Void toggles on its own: this form has no Corrected box.
    Private Sub Void_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Void.GotFocus
        CTL_GOTFOCUS_COLOR(Void)
    End Sub
    ''' <summary>
    ''' Uppercase X is suppressed via Chr(0). Codes 19, 27, 8 and 13 pass unchanged. Any other key
    ''' becomes "X" and sends Void's text through mouse_click.
    ''' </summary>
    Private Sub Void_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Void.KeyPress
        If Asc(e.KeyChar) = 88 Then
            e.KeyChar = Chr(0)
        ElseIf Asc(e.KeyChar) = 19 Or Asc(e.KeyChar) = 27 Or Asc(e.KeyChar) = 8 Or Asc(e.KeyChar) = 13 Then
            Exit Sub
        Else
            e.KeyChar = "X"
            Void.Text = mouse_click(Void.Text)
        End If
    End Sub
    ''' <summary>
    ''' Trimmed on leave so no padding reaches Save.
    ''' </summary>
    Private Sub Void_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Void.LostFocus
        CTL_LOSTFOCUS_COLOR(Void)
        Void.Text = Void.Text.Trim
    End Sub
    ''' <summary>
    ''' Only the left button calls mouse_click.
    ''' </summary>
    Private Sub Void_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Void.MouseUp
        If e.Button = Windows.Forms.MouseButtons.Left Then
            Void.Text = mouse_click(Void.Text)
        End If
    End Sub

    Private Sub MM_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles MM.GotFocus
        CTL_GOTFOCUS_COLOR(MM)
    End Sub
    ''' <summary>
    ''' MM accepts digits, "." and Backspace; month validity is left to checkMonth when the box is
    ''' left.
    ''' </summary>
    Private Sub MM_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles MM.KeyPress
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 8 Then Exit Sub
        e.KeyChar = Chr(0)
    End Sub
    ''' <summary>
    ''' The color is applied before checkMonth, so checkMonth sees the text exactly as typed.
    ''' </summary>
    Private Sub MM_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles MM.LostFocus
        CTL_LOSTFOCUS_COLOR_FORM(MM)
        checkMonth(MM)
    End Sub
    Private Sub DD_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles DD.GotFocus
        CTL_GOTFOCUS_COLOR(DD)
    End Sub
    Private Sub DD_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles DD.KeyPress
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 8 Then Exit Sub
        e.KeyChar = Chr(0)
    End Sub
    ''' <summary>
    ''' checkDay gets DD alone, and its result does not depend on MM or YYYY here.
    ''' </summary>
    Private Sub DD_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles DD.LostFocus
        CTL_LOSTFOCUS_COLOR_FORM(DD)
        checkDay(DD)
    End Sub
    Private Sub YYYY_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles YYYY.GotFocus
        CTL_GOTFOCUS_COLOR(YYYY)
    End Sub
    Private Sub YYYY_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles YYYY.KeyPress
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 8 Then Exit Sub
        e.KeyChar = Chr(0)
    End Sub
    ''' <summary>
    ''' checkYear runs only on leave and only on YYYY.
    ''' </summary>
    Private Sub YYYY_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles YYYY.LostFocus
        CTL_LOSTFOCUS_COLOR_FORM(YYYY)
        checkYear(YYYY)
    End Sub

    Private Sub AmountOfDebtCanceled_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles AmountOfDebtCanceled.GotFocus
        CTL_GOTFOCUS_COLOR(AmountOfDebtCanceled)
    End Sub
    ''' <summary>
    ''' Digits, "." and Backspace pass; anything else is blanked with Chr(0).
    ''' </summary>
    Private Sub AmountOfDebtCanceled_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles AmountOfDebtCanceled.KeyPress
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 8 Then Exit Sub
        e.KeyChar = Chr(0)
    End Sub
    ''' <summary>
    ''' change_number runs first, then the leave color, as for every amount box on this form.
    ''' </summary>
    Private Sub AmountOfDebtCanceled_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles AmountOfDebtCanceled.LostFocus
        change_number(AmountOfDebtCanceled)
        CTL_LOSTFOCUS_COLOR_FORM(AmountOfDebtCanceled)
    End Sub

    ''' <summary>
    ''' Only the key filter and change_number apply. Nothing here compares this value with
    ''' AmountOfDebtCanceled.
    ''' </summary>
    Private Sub InterestIfIncludedInBox2_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles InterestIfIncludedInBox2.GotFocus
        CTL_GOTFOCUS_COLOR(InterestIfIncludedInBox2)
    End Sub
    Private Sub InterestIfIncludedInBox2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles InterestIfIncludedInBox2.KeyPress
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 8 Then Exit Sub
        e.KeyChar = Chr(0)
    End Sub
    ''' <summary>
    ''' Same leave order: change_number, then CTL_LOSTFOCUS_COLOR_FORM.
    ''' </summary>
    Private Sub InterestIfIncludedInBox2_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles InterestIfIncludedInBox2.LostFocus
        change_number(InterestIfIncludedInBox2)
        CTL_LOSTFOCUS_COLOR_FORM(InterestIfIncludedInBox2)
    End Sub

    ''' <summary>
    ''' DebtDescription has no KeyPress handler, so any text is accepted. Its focus handlers only
    ''' change color.
    ''' </summary>
    Private Sub DebtDescription_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles DebtDescription.GotFocus
        CTL_GOTFOCUS_COLOR(DebtDescription)
    End Sub
    Private Sub DebtDescription_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles DebtDescription.LostFocus
        CTL_LOSTFOCUS_COLOR_FORM(DebtDescription)
    End Sub

    ' Yes, No: a mark in one clears the other.
    Private Sub Yes_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Yes.GotFocus
        CTL_GOTFOCUS_COLOR(Yes)
    End Sub
    ''' <summary>
    ''' Backspace (8) is not in the pass-through list, so it behaves like any other key: it marks
    ''' Yes and clears No. Only X, Esc, Enter and code 19 leave the pair untouched.
    ''' </summary>
    Private Sub Yes_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Yes.KeyPress
        If Asc(e.KeyChar) = 88 Then
            e.KeyChar = Chr(0)
        ElseIf Asc(e.KeyChar) = 19 Or Asc(e.KeyChar) = 27 Or Asc(e.KeyChar) = 13 Then
            Exit Sub
        Else
            e.KeyChar = "X"
            No.Text = ""
            Yes.Text = mouse_click(Yes.Text)
        End If
    End Sub
    ''' <summary>
    ''' No trim on leave, unlike Void and CheckForBankruptcy.
    ''' </summary>
    Private Sub Yes_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Yes.LostFocus
        CTL_LOSTFOCUS_COLOR(Yes)
    End Sub
    ''' <summary>
    ''' Both boxes are emptied first, so mouse_click always receives "". A click on Yes gives the
    ''' same value whether Yes was marked or not.
    ''' </summary>
    Private Sub Yes_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Yes.MouseUp
        If e.Button = Windows.Forms.MouseButtons.Left Then
            Yes.Text = ""
            No.Text = ""
            Yes.Text = mouse_click(Yes.Text)
        End If
    End Sub
    Private Sub No_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles No.GotFocus
        CTL_GOTFOCUS_COLOR(No)
    End Sub
    ''' <summary>
    ''' Mirror of Yes_KeyPress: a mark here empties Yes, and Backspace also counts as a mark.
    ''' </summary>
    Private Sub No_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles No.KeyPress
        If Asc(e.KeyChar) = 88 Then
            e.KeyChar = Chr(0)
        ElseIf Asc(e.KeyChar) = 19 Or Asc(e.KeyChar) = 27 Or Asc(e.KeyChar) = 13 Then
            Exit Sub
        Else
            e.KeyChar = "X"
            Yes.Text = ""
            No.Text = mouse_click(No.Text)
        End If
    End Sub
    ''' <summary>
    ''' Like Yes, No is not trimmed on leave.
    ''' </summary>
    Private Sub No_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles No.LostFocus
        CTL_LOSTFOCUS_COLOR(No)
    End Sub
    ''' <summary>
    ''' Clears No and Yes, then stores mouse_click(""). The result is independent of No's previous
    ''' text.
    ''' </summary>
    Private Sub No_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles No.MouseUp
        If e.Button = Windows.Forms.MouseButtons.Left Then
            No.Text = ""
            Yes.Text = ""
            No.Text = mouse_click(No.Text)
        End If
    End Sub

    Private Sub CheckForBankruptcy_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckForBankruptcy.GotFocus
        CTL_GOTFOCUS_COLOR(CheckForBankruptcy)
    End Sub
    ''' <summary>
    ''' Same rule as Void_KeyPress, Backspace passes through. This box is independent of Yes and No.
    ''' </summary>
    Private Sub CheckForBankruptcy_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles CheckForBankruptcy.KeyPress
        If Asc(e.KeyChar) = 88 Then
            e.KeyChar = Chr(0)
        ElseIf Asc(e.KeyChar) = 19 Or Asc(e.KeyChar) = 27 Or Asc(e.KeyChar) = 8 Or Asc(e.KeyChar) = 13 Then
            Exit Sub
        Else
            e.KeyChar = "X"
            CheckForBankruptcy.Text = mouse_click(CheckForBankruptcy.Text)
        End If
    End Sub
    ''' <summary>
    ''' Trimming keeps stray spaces out of the saved mark.
    ''' </summary>
    Private Sub CheckForBankruptcy_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckForBankruptcy.LostFocus
        CTL_LOSTFOCUS_COLOR(CheckForBankruptcy)
        CheckForBankruptcy.Text = CheckForBankruptcy.Text.Trim
    End Sub
    ''' <summary>
    ''' A left click replaces the text with mouse_click of its current value, with no partner box to
    ''' clear.
    ''' </summary>
    Private Sub CheckForBankruptcy_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles CheckForBankruptcy.MouseUp
        If e.Button = Windows.Forms.MouseButtons.Left Then
            CheckForBankruptcy.Text = mouse_click(CheckForBankruptcy.Text)
        End If
    End Sub

    Private Sub FairMarketValueOfProperty_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles FairMarketValueOfProperty.GotFocus
        CTL_GOTFOCUS_COLOR(FairMarketValueOfProperty)
    End Sub
    ''' <summary>
    ''' Digits, "." and Backspace only; extra dots are not counted by this filter.
    ''' </summary>
    Private Sub FairMarketValueOfProperty_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles FairMarketValueOfProperty.KeyPress
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 8 Then Exit Sub
        e.KeyChar = Chr(0)
    End Sub
    ''' <summary>
    ''' change_number, then the leave color: the same order as the other amount boxes on this form.
    ''' </summary>
    Private Sub FairMarketValueOfProperty_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles FairMarketValueOfProperty.LostFocus
        change_number(FairMarketValueOfProperty)
        CTL_LOSTFOCUS_COLOR_FORM(FairMarketValueOfProperty)
    End Sub
End Class
