' Routes this form's events to the shared ObjFrm helpers: a left press on the picture box sends a
' window message to the form, Save passes IDFORM with ObjFrm.treenode's text, both close buttons
' close the form, and keys typed in Void set its mark and clear Corrected.
Partial Public Class Frm1099LTC
    Inherits System.Windows.Forms.Form

    Private Sub PictureBox1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox1.MouseDown
        If (e.Button = Windows.Forms.MouseButtons.Left) Then
            ' Mouse capture is released before the message is sent to the form's handle.
            ObjFrm.ReleaseCapture()
            ObjFrm.SendMessage(Me.Handle.ToInt32, &HA1, 2, 0)
        End If
    End Sub
   
    Private Sub Save_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Save.Click
        ObjFrm.bt_save_Form(Me.IDFORM, ObjFrm.treenode.Text)
    End Sub

    Private Sub closeform_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles closeform.Click
        ObjFrm.CloseCurrentForm(Me)
    End Sub
    Private Sub bt_close_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles bt_close.Click
        ObjFrm.CloseCurrentForm(Me)
    End Sub

    Private Sub Void_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Void.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(Void)
    End Sub
    Private Sub Void_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Void.KeyPress
        ' Asc 88 is uppercase X, which is swallowed; Ctrl+S (19), Escape (27) and Enter (13) pass
        ' through unchanged.
        If Asc(e.KeyChar) = 88 Then
            e.KeyChar = Chr(0)
        ElseIf Asc(e.KeyChar) = 19 Or Asc(e.KeyChar) = 27 Or Asc(e.KeyChar) = 13 Then
            Exit Sub
        Else
            ' Any other key becomes X, Corrected is emptied, and Void's text is replaced by what
            ' ObjFrm.mouse_click returns for the current text.
            e.KeyChar = "X"c
            Corrected.Text = ""
            Void.Text = ObjFrm.mouse_click(Void.Text)

        End If
    End Sub
End Class
