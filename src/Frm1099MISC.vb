' Runs a draggable form with three mark boxes (Void, Corrected and PayerMadeDirectSalesOf), whose
' text is set by ObjFrm.mouse_click on a left click or most keystrokes. Void and Corrected exclude
' each other: marking one empties the other, while PayerMadeDirectSalesOf stands alone. Every box
' gets ObjFrm focus colors on entry and exit and is trimmed when it loses focus. bt_close hands
' the form to ObjFrm to close.
Partial Public Class Frm1099MISC
    Inherits System.Windows.Forms.Form

#Region " Picture Box's Mouse Down "

    Private Sub PictureBox1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox1.MouseDown
        Dim r As Integer
        Dim WM_NCLBUTTONDOWN As Integer
        If (e.Button = Windows.Forms.MouseButtons.Left) Then
            ' Capture is released first so the press can pass to the window's nonclient handling
            ' instead of staying with the picture box.
            Call ObjFrm.ReleaseCapture()
            WM_NCLBUTTONDOWN = 161
            ' Message 161 with argument 2 follows the Win32 press-on-caption pattern, so dragging
            ' the picture box moves the whole form; the returned r is never read.
            r = ObjFrm.SendMessage(Me.Handle.ToInt32, WM_NCLBUTTONDOWN, 2, 0)
        End If
    End Sub

#End Region

#Region " Void Control Event "

    Private Sub Void_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Void.GotFocus
        Call ObjFrm.CTL_GOTFOCUS_COLOR(Void)
    End Sub
    Private Sub Void_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Void.KeyPress
        ' ASCII 88 is an uppercase X; it is swallowed, so a typed X never reaches the box
        ' directly.
        If Asc(e.KeyChar) = 88 Then
            e.KeyChar = ""
        ElseIf Asc(e.KeyChar) = 19 Or Asc(e.KeyChar) = 27 Or Asc(e.KeyChar) = 13 Then
            Exit Sub
        Else
            ' Any other key is replaced by X, and Corrected is emptied so only one of the pair is
            ' marked.
            e.KeyChar = "X"
            Corrected.Text = ""
            Void.Text = ObjFrm.mouse_click(Void.Text)
        End If
    End Sub
    Private Sub Void_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Void.LostFocus
        Call ObjFrm.CTL_LOSTFOCUS_COLOR(Void)
        Void.Text = Void.Text.Trim()
    End Sub
    Private Sub Void_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Void.MouseUp
        If (e.Button = Windows.Forms.MouseButtons.Left) Then
            ' Void is emptied before the call, so mouse_click always receives an empty string
            ' here; Corrected is cleared to keep the pair exclusive.
            Void.Text = ""
            Corrected.Text = ""
            Void.Text = ObjFrm.mouse_click(Void.Text)
        End If
    End Sub

#End Region

#Region " Corrected Control Event "

    Private Sub Corrected_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Corrected.GotFocus
        Call ObjFrm.CTL_GOTFOCUS_COLOR(Corrected)
    End Sub
    Private Sub Corrected_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Corrected.KeyPress
        If Asc(e.KeyChar) = 88 Then
            e.KeyChar = ""
        ElseIf Asc(e.KeyChar) = 19 Or Asc(e.KeyChar) = 27 Or Asc(e.KeyChar) = 13 Then
            Exit Sub
        Else
            ' Mirrors Void's handler: marking Corrected empties Void.
            e.KeyChar = "X"
            Void.Text = ""
            Corrected.Text = ObjFrm.mouse_click(Corrected.Text)
        End If
    End Sub
    Private Sub Corrected_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Corrected.LostFocus
        Call ObjFrm.CTL_LOSTFOCUS_COLOR(Corrected)
        Corrected.Text = Corrected.Text.Trim()
    End Sub
    Private Sub Corrected_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Corrected.MouseUp
        If (e.Button = Windows.Forms.MouseButtons.Left) Then
            Void.Text = ""
            Corrected.Text = ""
            Corrected.Text = ObjFrm.mouse_click(Corrected.Text)
        End If
    End Sub

#End Region

#Region " PayerMadeDirectSalesOf Control Event "

    Private Sub PayerMadeDirectSalesOf_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles PayerMadeDirectSalesOf.GotFocus
        Call ObjFrm.CTL_GOTFOCUS_COLOR(PayerMadeDirectSalesOf)
    End Sub
    Private Sub PayerMadeDirectSalesOf_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles PayerMadeDirectSalesOf.KeyPress
        If Asc(e.KeyChar) = 88 Then
            e.KeyChar = ""
        ElseIf Asc(e.KeyChar) = 19 Or Asc(e.KeyChar) = 27 Or Asc(e.KeyChar) = 8 Or Asc(e.KeyChar) = 13 Then
            Exit Sub
        Else
            e.KeyChar = "X"
            PayerMadeDirectSalesOf.Text = ObjFrm.mouse_click(PayerMadeDirectSalesOf.Text)
        End If
    End Sub
    Private Sub PayerMadeDirectSalesOf_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles PayerMadeDirectSalesOf.LostFocus
        Call ObjFrm.CTL_LOSTFOCUS_COLOR(PayerMadeDirectSalesOf)
        PayerMadeDirectSalesOf.Text = PayerMadeDirectSalesOf.Text.Trim()
    End Sub

    Private Sub PayerMadeDirectSalesOf_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PayerMadeDirectSalesOf.MouseUp
        If (e.Button = Windows.Forms.MouseButtons.Left) Then
            ' Unlike Void and Corrected, the current text is passed rather than an empty string,
            ' so the result depends on what the box already holds.
            PayerMadeDirectSalesOf.Text = ObjFrm.mouse_click(PayerMadeDirectSalesOf.Text)
        End If
    End Sub

#End Region

    Private Sub bt_close_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles bt_close.Click
        ObjFrm.CloseCurrentForm(Me)
    End Sub

End Class
