' A form whose borderless window is dragged by its picture box, with buttons that close it, save
' it through bt_save_Form and blank it through BlankForm. It also filters keystrokes for three
' pairs of text boxes (C12a/C12a1, C12b/C12b1, C12c/C12c1). Every box calls CTL_GOTFOCUS_COLOR on
' entry and CTL_LOSTFOCUS_COLOR_FORM on exit. Only the boxes ending in 1 also pass through
' change_number when they lose focus.
Partial Public Class FrmW2
    Inherits System.Windows.Forms.Form

    Private Sub PictureBox1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox1.MouseDown
        ' Only the left button starts a drag, so other buttons fall through to the picture box
        ' unchanged.
        If e.Button = MouseButtons.Left Then
            ' Mouse capture is released first so that Windows can take over the press from the
            ' picture box.
            Call ReleaseCapture()
            ' Message &HA1 is the non-client left-button-down and 2 is the caption hit-test, so
            ' Windows moves the form with the mouse as if its title bar had been grabbed.
            Call SendMessage(Handle.ToInt32, &HA1, 2, 0)
        End If
    End Sub

    Private Sub bt_close_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles bt_close.Click
        Me.Close()
    End Sub
    Private Sub closeform_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles closeform.Click
        Me.Close()
    End Sub

    Private Sub Save_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Save.Click
        ' Saving is delegated with the form's IDFORM and the text of treenode. What gets stored is
        ' decided entirely by bt_save_Form.
        bt_save_Form(IDFORM, treenode.Text)
    End Sub

    Private Sub Reset_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Reset.Click
        BlankForm(Me)
    End Sub

    Private Sub C12a_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles C12a.GotFocus
        CTL_GOTFOCUS_COLOR(C12a)
    End Sub
    Private Sub C12a_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles C12a.KeyPress
        ' While the box holds fewer than two characters, digits (codes 48–57) are dropped but
        ' other keys pass. From two characters on, only '.' and Backspace are kept. For example,
        ' on "ab" a '5' is blocked and a '.' is accepted.
        If Len(C12a.Text) < 2 Then
            If Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57 Then e.KeyChar = ChrW(0)
        Else
            If Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 8 Then Exit Sub
            e.KeyChar = ChrW(0)
        End If
    End Sub
    Private Sub C12a_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles C12a.LostFocus
        CTL_LOSTFOCUS_COLOR_FORM(C12a)
    End Sub

    Private Sub C12a1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles C12a1.GotFocus
        CTL_GOTFOCUS_COLOR(C12a1)
    End Sub
    Private Sub C12a1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles C12a1.KeyPress
        ' Digits, '.' and Backspace pass and every other key is cleared. So "12.5" can be typed,
        ' but '-' or ',' never reach the box.
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 8 Then Exit Sub
        e.KeyChar = ChrW(0)
    End Sub
    Private Sub C12a1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles C12a1.LostFocus
        CTL_LOSTFOCUS_COLOR_FORM(C12a1)
        ' change_number runs after the colour reset, so it sees the text exactly as the user left
        ' it.
        change_number(C12a1)
    End Sub
    Private Sub C12b_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles C12b.GotFocus
        CTL_GOTFOCUS_COLOR(C12b)
    End Sub
    Private Sub C12b_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles C12b.KeyPress
        ' Same two-stage rule as C12a: digits are blocked until two characters exist, then only
        ' '.' and Backspace are allowed.
        If Len(C12b.Text) < 2 Then
            If Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57 Then e.KeyChar = ChrW(0)
        Else
            If Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 8 Then Exit Sub
            e.KeyChar = ChrW(0)
        End If
    End Sub
    Private Sub C12b_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles C12b.LostFocus
        CTL_LOSTFOCUS_COLOR_FORM(C12b)
    End Sub

    Private Sub C12b1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles C12b1.GotFocus
        CTL_GOTFOCUS_COLOR(C12b1)
    End Sub
    Private Sub C12b1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles C12b1.KeyPress
        ' Same digit, '.' and Backspace filter as C12a1.
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 8 Then Exit Sub
        e.KeyChar = ChrW(0)
    End Sub
    Private Sub C12b1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles C12b1.LostFocus
        CTL_LOSTFOCUS_COLOR_FORM(C12b1)
        change_number(C12b1)
    End Sub

    Private Sub C12c_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles C12c.GotFocus
        CTL_GOTFOCUS_COLOR(C12c)
    End Sub
    Private Sub C12c_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles C12c.KeyPress
        ' Same two-stage filter as C12a and C12b.
        If Len(C12c.Text) < 2 Then
            If Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57 Then e.KeyChar = ChrW(0)
        Else
            If Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 8 Then Exit Sub
            e.KeyChar = ChrW(0)
        End If
    End Sub
    Private Sub C12c_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles C12c.LostFocus
        CTL_LOSTFOCUS_COLOR_FORM(C12c)
    End Sub

    Private Sub C12c1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles C12c1.GotFocus
        CTL_GOTFOCUS_COLOR(C12c1)
    End Sub
    Private Sub C12c1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles C12c1.KeyPress
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 8 Then Exit Sub
        e.KeyChar = ChrW(0)
    End Sub
    Private Sub C12c1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles C12c1.LostFocus
        CTL_LOSTFOCUS_COLOR_FORM(C12c1)
        ' The third numeric box is also normalised by change_number on exit, matching C12a1 and
        ' C12b1.
        change_number(C12c1)
    End Sub

End Class
