''' <summary>
''' Windows Forms entry screen whose handlers route all work to the shared ObjFrm helper object.
''' Saving passes IDFORM and the selected tree node's text to ObjFrm, and closing and resetting hand
''' ObjFrm this form. Void and Corrected are mutually exclusive marks: setting either one clears the
''' other. The two amount boxes accept only numeric keystrokes and are reformatted by ObjFrm when
''' they lose focus. At load the form shows or hides two frames depending on a radio button on
''' FormPrintForm.
''' </summary>
Public Class Frm5498ESA

    Private Sub PictureBox1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox1.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            ' Capture is released first, then WM_NCLBUTTONDOWN (&HA1) with HTCAPTION (2) is sent
            ' to the form, so a left-press on the picture box drags the window as if its title bar
            ' were grabbed.
            ObjFrm.ReleaseCapture()
            ObjFrm.SendMessage(Me.Handle.ToInt32, &HA1, 2, Nothing)
        End If
    End Sub
    Private Sub Save_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Save.Click
        ' The tree node's current text is passed along with IDFORM, so this depends on
        ' ObjFrm.treenode being set when Save is clicked.
        ObjFrm.bt_save_Form(IDFORM, ObjFrm.treenode.Text)
    End Sub
    Private Sub bt_close_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt_close.Click
        ObjFrm.CloseCurrentForm(Me)
    End Sub
    Private Sub closeform_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles closeform.Click
        ObjFrm.CloseCurrentForm(Me)
    End Sub
#Region "Void/Correct"
    Private Sub Void_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Void.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(Void)
    End Sub
    Private Sub Void_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Void.KeyPress
        ' Code 88 is an uppercase X, and that keystroke is swallowed. Codes 19, 27 and 13 (Ctrl+S,
        ' Escape, Enter) pass through unchanged. Any other key is rewritten to "X" and clears
        ' Corrected, so the two marks can never both be set from the keyboard.
        If Asc(e.KeyChar) = 88 Then
            e.KeyChar = ""
        ElseIf Asc(e.KeyChar) = 19 Or Asc(e.KeyChar) = 27 Or Asc(e.KeyChar) = 13 Then
        Else
            e.KeyChar = "X"
            Corrected.Text = ""
            Void.Text = ObjFrm.mouse_click(Void.Text)
        End If
    End Sub
    Private Sub Void_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Void.LostFocus
        ObjFrm.CTL_LOSTFOCUS_COLOR(Void)
        ' Trimming on leave removes any spaces around the mark before it is saved.
        Void.Text = Void.Text.Trim
    End Sub
    Private Sub Void_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Void.MouseUp
        If e.Button = Windows.Forms.MouseButtons.Left Then
            ' A left click clears both marks before ObjFrm.mouse_click sets Void's text, the same
            ' exclusion as the keyboard path.
            Void.Text = ""
            Corrected.Text = ""
            Void.Text = ObjFrm.mouse_click(Void.Text)
        End If
    End Sub

    Private Sub Corrected_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Corrected.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(Corrected)
    End Sub
    Private Sub Corrected_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Corrected.KeyPress
        ' Same key rules as Void_KeyPress, but here Void is the field that gets cleared.
        If Asc(e.KeyChar) = 88 Then
            e.KeyChar = ""
        ElseIf Asc(e.KeyChar) = 19 Or Asc(e.KeyChar) = 27 Or Asc(e.KeyChar) = 13 Then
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
            ' Mirror of Void_MouseUp with the roles of Void and Corrected swapped.
            Void.Text = ""
            Corrected.Text = ""
            Corrected.Text = ObjFrm.mouse_click(Corrected.Text)
        End If
    End Sub
#End Region

#Region "Account No"

    Private Sub AccountNumber_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles AccountNumber.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(AccountNumber)
    End Sub

    Private Sub AccountNumber_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles AccountNumber.LostFocus
        ' This uses the _FORM colour helper rather than CTL_LOSTFOCUS_COLOR, and there is no trim
        ' or number formatting.
        ObjFrm.CTL_LOSTFOCUS_COLOR_FORM(AccountNumber)
    End Sub

#End Region

#Region "Coverdell Esa Contributions"

    Private Sub CoverdellEsaContributions_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles CoverdellEsaContributions.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(CoverdellEsaContributions)
    End Sub

    Private Sub CoverdellEsaContributions_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles CoverdellEsaContributions.KeyPress
        ' Only digits (48–57), the period (46) and backspace (8) are let through. For example,
        ' typing "1a2.5" leaves "12.5".
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 8 Then
        Else
            e.KeyChar = ""
        End If
    End Sub
    Private Sub CoverdellEsaContributions_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles CoverdellEsaContributions.LostFocus
        ObjFrm.CTL_LOSTFOCUS_COLOR_FORM(CoverdellEsaContributions)
        ' The colour is restored first, and then ObjFrm.change_number rewrites the typed value.
        ObjFrm.change_number(CoverdellEsaContributions)
    End Sub

#End Region

#Region "Rollover"

    Private Sub RolloverContributions_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles RolloverContributions.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(RolloverContributions)
    End Sub

    Private Sub RolloverContributions_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles RolloverContributions.KeyPress
        ' Same filter as the Coverdell box, so "1,000" typed here becomes "1000".
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 8 Then
        Else
            e.KeyChar = ""
        End If
    End Sub
    Private Sub RolloverContributions_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles RolloverContributions.LostFocus
        ObjFrm.CTL_LOSTFOCUS_COLOR_FORM(RolloverContributions)
        ObjFrm.change_number(RolloverContributions)
    End Sub

#End Region
    Private Sub Reset_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Reset.Click
        ObjFrm.BlankForm(Me)
    End Sub

    Private Sub Frm5498ESA_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The option is read only when the form loads, so changing the radio button later does not
        ' affect a form that is already open.
        If FormPrintForm.RadioPreFormatted.Checked = True Then
            Me.Frame1_1.Visible = True
            Me.Frame1_2.Visible = True
        Else
            Me.Frame1_1.Visible = False
            Me.Frame1_2.Visible = False
        End If
    End Sub
End Class
