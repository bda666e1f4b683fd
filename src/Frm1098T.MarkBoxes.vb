' Handles the events of a form whose boxes are marked with an X, and also drags, saves and closes
' the form. Each mark box follows the same cycle. GotFocus applies a highlight colour through
' ObjFrm. A KeyPress or a left mouse release turns the input into a mark by passing the box's text
' to ObjFrm.mouse_click and storing the result. LostFocus restores the colour and, for most boxes,
' trims the text. Void and Corrected share state, because marking either one clears the other,
' while the remaining boxes are independent and saving and closing are handed to ObjFrm.
Partial Public Class Frm1098T
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' On a left press, mouse capture is released and then a message is sent to the form's own
    ''' window handle, so a press on the picture box is handled at the form level; other buttons are
    ''' ignored.
    ''' </summary>
    Private Sub PictureBox1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox1.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            ObjFrm.ReleaseCapture()
            ObjFrm.SendMessage(Handle.ToInt32, &HA1, 2, 0)
        End If
    End Sub

    ''' <summary>
    ''' The save is keyed by this form's IDFORM and labelled with the text of ObjFrm.treenode;
    ''' treenode must be set before Save is clicked, or reading its Text throws.
    ''' </summary>
    Private Sub Save_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Save.Click
        ObjFrm.bt_save_Form(IDFORM, ObjFrm.treenode.Text)

    End Sub

    ''' <summary>
    ''' Both close controls make the same ObjFrm.CloseCurrentForm call, so any change to how the
    ''' form closes belongs in that one method.
    ''' </summary>
    Private Sub closeform_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles closeform.Click
        ObjFrm.CloseCurrentForm(Me)
    End Sub

    Private Sub bt_close_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt_close.Click
        ObjFrm.CloseCurrentForm(Me)
    End Sub

#Region "Void & Corrected"
    Private Sub Void_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Void.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(Void)
    End Sub

    Private Sub Void_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Void.KeyPress
        ' Keys.X equals 88, the code of a capital X, so only a typed capital X takes this branch
        ' and is blanked. Pause, Escape and Enter share their codes with control characters and
        ' fall through untouched. Any other key, lowercase x included, becomes X and marks the
        ' box, and Backspace is not exempt here, so it marks Void too.
        If Asc(e.KeyChar) = Keys.X Then
            e.KeyChar = ""
        ElseIf Asc(e.KeyChar) = Keys.Pause Or Asc(e.KeyChar) = Keys.Escape Or Asc(e.KeyChar) = Keys.Enter Then
        Else
            ' Corrected is cleared before Void is updated, so this handler never leaves both boxes
            ' marked.
            e.KeyChar = "X"
            Corrected.Text = ""
            Void.Text = ObjFrm.mouse_click(Void.Text)
        End If
    End Sub

    Private Sub Void_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Void.LostFocus
        ObjFrm.CTL_LOSTFOCUS_COLOR(Void)
        ' Trimming on exit keeps any surrounding spaces, whether typed or returned by mouse_click,
        ' out of the stored text.
        Void.Text = Void.Text.Trim
    End Sub

    Private Sub Void_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Void.MouseUp
        If e.Button = Windows.Forms.MouseButtons.Left Then
            ' Both boxes are cleared first, so mouse_click always receives the cleared Void text
            ' here, whereas the CheckIf group passes the box's current text.
            Void.Text = ""
            Corrected.Text = ""
            Void.Text = ObjFrm.mouse_click(Void.Text)
        End If
    End Sub
    Private Sub Corrected_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Corrected.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(Corrected)
    End Sub

    ''' <summary>
    ''' Mirrors Void_KeyPress with the roles swapped, so marking Corrected clears Void.
    ''' </summary>
    Private Sub Corrected_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Corrected.KeyPress
        If Asc(e.KeyChar) = Keys.X Then
            e.KeyChar = ""
        ElseIf Asc(e.KeyChar) = Keys.Pause Or Asc(e.KeyChar) = Keys.Escape Or Asc(e.KeyChar) = Keys.Enter Then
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

    Private Sub Corrected_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Corrected.MouseUp
        If e.Button = Windows.Forms.MouseButtons.Left Then
            ' Same order as Void_MouseUp: because both boxes are cleared before the call,
            ' mouse_click always starts from the cleared Corrected text.
            Void.Text = ""
            Corrected.Text = ""
            Corrected.Text = ObjFrm.mouse_click(Corrected.Text)
        End If
    End Sub
#End Region

#Region "check if"
    Private Sub CheckIf_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckIf.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(CheckIf)
    End Sub

    Private Sub CheckIf_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles CheckIf.KeyPress
        ' Same key filter as Void, except that Backspace also passes through unchanged, so it
        ' edits the box instead of marking it. No other box is cleared, so CheckIf is independent
        ' of its neighbours.
        If Asc(e.KeyChar) = Keys.X Then
            e.KeyChar = ""
        ElseIf Asc(e.KeyChar) = Keys.Pause Or Asc(e.KeyChar) = Keys.Escape Or Asc(e.KeyChar) = Keys.Back Or Asc(e.KeyChar) = Keys.Enter Then
        Else
            e.KeyChar = "X"
            CheckIf.Text = ObjFrm.mouse_click(CheckIf.Text)
        End If
    End Sub

    Private Sub CheckIf_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckIf.LostFocus
        ObjFrm.CTL_LOSTFOCUS_COLOR(CheckIf)
        CheckIf.Text = CheckIf.Text.Trim
    End Sub

    Private Sub CheckIf_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles CheckIf.MouseUp
        If e.Button = Windows.Forms.MouseButtons.Left Then
            ' Unlike Void and Corrected, the current text is passed on, so the result of
            ' mouse_click can depend on what the box already holds.
            CheckIf.Text = ObjFrm.mouse_click(CheckIf.Text)
        End If
    End Sub
#End Region

#Region "check if atleast"
    Private Sub CheckIfAtLeast_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckIfAtLeast.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(CheckIfAtLeast)
    End Sub

    Private Sub CheckIfAtLeast_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles CheckIfAtLeast.KeyPress
        If Asc(e.KeyChar) = Keys.X Then
            e.KeyChar = ""
        ElseIf Asc(e.KeyChar) = Keys.Pause Or Asc(e.KeyChar) = Keys.Escape Or Asc(e.KeyChar) = Keys.Back Or Asc(e.KeyChar) = Keys.Enter Then
        Else
            e.KeyChar = "X"
            CheckIfAtLeast.Text = ObjFrm.mouse_click(CheckIfAtLeast.Text)
        End If
    End Sub
    Private Sub CheckIfAtLeast_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckIfAtLeast.LostFocus
        ' This box and CheckThisBox restore their colour with CTL_LOSTFOCUS_COLOR_FORM rather than
        ' CTL_LOSTFOCUS_COLOR, so a colour change made in only one of those helpers reaches only
        ' one group of boxes.
        ObjFrm.CTL_LOSTFOCUS_COLOR_FORM(CheckIfAtLeast)
        CheckIfAtLeast.Text = CheckIfAtLeast.Text.Trim
    End Sub

    Private Sub CheckIfAtLeast_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles CheckIfAtLeast.MouseUp
        If e.Button = Windows.Forms.MouseButtons.Left Then
            CheckIfAtLeast.Text = ObjFrm.mouse_click(CheckIfAtLeast.Text)
        End If

    End Sub
#End Region

#Region "check this box"
    Private Sub CheckThisBox_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckThisBox.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(CheckThisBox)
    End Sub

    Private Sub CheckThisBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles CheckThisBox.KeyPress
        If Asc(e.KeyChar) = Keys.X Then
            e.KeyChar = ""
        ElseIf Asc(e.KeyChar) = Keys.Pause Or Asc(e.KeyChar) = Keys.Escape Or Asc(e.KeyChar) = Keys.Back Or Asc(e.KeyChar) = Keys.Enter Then
        Else
            e.KeyChar = "X"
            CheckThisBox.Text = ObjFrm.mouse_click(CheckThisBox.Text)
        End If
    End Sub
    Private Sub CheckThisBox_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckThisBox.LostFocus
        ObjFrm.CTL_LOSTFOCUS_COLOR_FORM(CheckThisBox)
        CheckThisBox.Text = CheckThisBox.Text.Trim
    End Sub

    Private Sub CheckThisBox_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles CheckThisBox.MouseUp
        If e.Button = Windows.Forms.MouseButtons.Left Then
            CheckThisBox.Text = ObjFrm.mouse_click(CheckThisBox.Text)
        End If
    End Sub
#End Region
#Region "graduate"
    Private Sub GraduateStudent_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles GraduateStudent.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(GraduateStudent)
    End Sub

    Private Sub GraduateStudent_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles GraduateStudent.KeyPress
        If Asc(e.KeyChar) = Keys.X Then
            e.KeyChar = ""
        ElseIf Asc(e.KeyChar) = Keys.Pause Or Asc(e.KeyChar) = Keys.Escape Or Asc(e.KeyChar) = Keys.Back Or Asc(e.KeyChar) = Keys.Enter Then
        Else
            e.KeyChar = "X"
            GraduateStudent.Text = ObjFrm.mouse_click(GraduateStudent.Text)
        End If
    End Sub
    ''' <summary>
    ''' Only the colour is restored here; unlike the other mark boxes, the text is left untrimmed.
    ''' </summary>
    Private Sub GraduateStudent_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles GraduateStudent.LostFocus
        ObjFrm.CTL_LOSTFOCUS_COLOR(GraduateStudent)
    End Sub

    Private Sub GraduateStudent_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles GraduateStudent.MouseUp
        If e.Button = Windows.Forms.MouseButtons.Left Then
            GraduateStudent.Text = ObjFrm.mouse_click(GraduateStudent.Text)
        End If
    End Sub
#End Region

    ''' <summary>
    ''' This box gets only the shared focus highlight; no key, mouse or lost-focus handler for it is
    ''' declared in this class part.
    ''' </summary>
    Private Sub AdjustmentsToScholarshipsOrGrantsForAPriorYear_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles AdjustmentsToScholarshipsOrGrantsForAPriorYear.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(AdjustmentsToScholarshipsOrGrantsForAPriorYear)
    End Sub

End Class
