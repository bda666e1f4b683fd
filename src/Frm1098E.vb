''' <summary>
''' Data-entry form for one Form 1098-E. It has no border, so PictureBox1 acts as its title bar and
''' bt_close as its close button. Filer and recipient boxes are read-only and filled by
''' ShowInformationForm; each other box is named as its column, so Save writes it back.
''' </summary>
Public Class Frm1098E
    ''' <summary>
    ''' A left-button press releases mouse capture and sends message &amp;HA1 (WM_NCLBUTTONDOWN)
    ''' with 2 (HTCAPTION), so Windows drags the form as if its caption were held. Other buttons do
    ''' nothing.
    ''' </summary>
    Private Sub PictureBox1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox1.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            ReleaseCapture()
            Call SendMessage(Me.Handle.ToInt32, &HA1, 2, 0)
        End If
    End Sub

    ''' <summary>
    ''' Saves under IDFORM and the Text of treenode. Neither is declared in this class, so the
    ''' record written depends on what they hold at the moment Save is clicked.
    ''' </summary>
    Private Sub Save_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Save.Click
        bt_save_Form(IDFORM, treenode.Text)
    End Sub
    ''' <summary>
    ''' Reset hands the whole form to BlankForm; no box is cleared directly here.
    ''' </summary>
    Private Sub Reset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Reset.Click
        BlankForm(Me)
    End Sub
    Private Sub closeform_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles closeform.Click
        CloseCurrentForm(Me)
    End Sub
    ''' <summary>
    ''' closeform and bt_close make the same CloseCurrentForm(Me) call, so any change to closing has
    ''' to be made in both handlers.
    ''' </summary>
    Private Sub bt_close_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt_close.Click
        CloseCurrentForm(Me)
    End Sub

    ' Void toggles on its own: this form has no Corrected box.
    Private Sub Void_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Void.GotFocus
        CTL_GOTFOCUS_COLOR(Void)
    End Sub
    ''' <summary>
    ''' Uppercase X (88) is swallowed by turning it into Chr(0). Control characters 19 and 27 (Esc),
    ''' Backspace (8) and Enter (13) pass through untouched. Any other key, lowercase x included,
    ''' becomes "X", and the box's text is replaced by mouse_click of its current text.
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
    ''' Trim removes leading and trailing spaces, so the value left for Save carries no padding.
    ''' </summary>
    Private Sub Void_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Void.LostFocus
        CTL_LOSTFOCUS_COLOR(Void)
        Void.Text = Void.Text.Trim
    End Sub
    ''' <summary>
    ''' Only the left button calls mouse_click; right or middle clicks leave the text as it is.
    ''' </summary>
    Private Sub Void_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Void.MouseUp
        If e.Button = Windows.Forms.MouseButtons.Left Then
            Void.Text = mouse_click(Void.Text)
        End If
    End Sub

    Private Sub StudentLoanInterestReceivedByLender_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles StudentLoanInterestReceivedByLender.GotFocus
        CTL_GOTFOCUS_COLOR(StudentLoanInterestReceivedByLender)
    End Sub
    ''' <summary>
    ''' Accepts only digits 0 to 9, "." (46) and Backspace (8); every other key becomes Chr(0). Each
    ''' key is judged alone, so repeated dots such as "1.2.3" still get through.
    ''' </summary>
    Private Sub StudentLoanInterestReceivedByLender_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles StudentLoanInterestReceivedByLender.KeyPress
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 8 Then Exit Sub
        e.KeyChar = Chr(0)
    End Sub
    ''' <summary>
    ''' Colors the box first and then passes it to change_number. The amount boxes in Frm1099B and
    ''' Frm1099C call the two in the reverse order.
    ''' </summary>
    Private Sub StudentLoanInterestReceivedByLender_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles StudentLoanInterestReceivedByLender.LostFocus
        CTL_LOSTFOCUS_COLOR_FORM(StudentLoanInterestReceivedByLender)
        change_number(StudentLoanInterestReceivedByLender)
    End Sub

    Private Sub OriginationFeesAndOrCapitalizedInterest_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles OriginationFeesAndOrCapitalizedInterest.GotFocus
        CTL_GOTFOCUS_COLOR(OriginationFeesAndOrCapitalizedInterest)
    End Sub
    ''' <summary>
    ''' Same key rule as Void_KeyPress. This box is marked independently of Void, so both can hold a
    ''' mark at once.
    ''' </summary>
    Private Sub OriginationFeesAndOrCapitalizedInterest_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles OriginationFeesAndOrCapitalizedInterest.KeyPress
        If Asc(e.KeyChar) = 88 Then
            e.KeyChar = Chr(0)
        ElseIf Asc(e.KeyChar) = 19 Or Asc(e.KeyChar) = 27 Or Asc(e.KeyChar) = 8 Or Asc(e.KeyChar) = 13 Then
            Exit Sub
        Else
            e.KeyChar = "X"
            OriginationFeesAndOrCapitalizedInterest.Text = mouse_click(OriginationFeesAndOrCapitalizedInterest.Text)
        End If
    End Sub
    ''' <summary>
    ''' Uses CTL_LOSTFOCUS_COLOR like the other mark boxes, not the _FORM variant used by the amount
    ''' box, then trims the text.
    ''' </summary>
    Private Sub OriginationFeesAndOrCapitalizedInterest_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles OriginationFeesAndOrCapitalizedInterest.LostFocus
        CTL_LOSTFOCUS_COLOR(OriginationFeesAndOrCapitalizedInterest)
        OriginationFeesAndOrCapitalizedInterest.Text = OriginationFeesAndOrCapitalizedInterest.Text.Trim
    End Sub
    Private Sub OriginationFeesAndOrCapitalizedInterest_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles OriginationFeesAndOrCapitalizedInterest.MouseUp
        If e.Button = Windows.Forms.MouseButtons.Left Then
            OriginationFeesAndOrCapitalizedInterest.Text = mouse_click(OriginationFeesAndOrCapitalizedInterest.Text)
        End If
    End Sub
End Class
