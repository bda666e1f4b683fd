''' <summary>
''' Runs a data-entry form whose handlers pass most of the work to the shared ObjFrm helper: focus
''' colouring on entry and exit, plus day, month, year or number checks on leaving DD, MM, YYYY and
''' AggregateAmountReceived. Void and Corrected work as a mutually exclusive pair, because marking
''' either one clears the other, whether by keyboard or left click. DD, MM, YYYY and
''' AggregateAmountReceived take only digits, a period and backspace. Save hands IDFORM and the text
''' of ObjFrm.treenode to ObjFrm.bt_save_Form, and Reset hands the whole form to ObjFrm.BlankForm.
''' On load, the visibility of Frame1_1 and Frame1_2 follows the RadioPreFormatted option on
''' FormPrintForm.
''' </summary>
Public Class Frm1099CAP
    ''' <summary>
    ''' Lets the borderless form be dragged by PictureBox1; only the left button starts a drag.
    ''' </summary>
    Private Sub PictureBox1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox1.MouseDown
        ' Drag Form
        If e.Button = System.Windows.Forms.MouseButtons.Left Then
            ' The mouse capture is released first so the window manager, not the picture box,
            ' receives the drag that the next message starts.
            ObjFrm.ReleaseCapture()
            ' &HA1 with 2 is the Win32 non-client left-button-down on the caption area, so Windows
            ' moves the form as if its title bar had been grabbed.
            ObjFrm.SendMessage(Handle.ToInt32, &HA1, 2, 0)
        End If
    End Sub

    Private Sub closeform_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles closeform.Click
        ObjFrm.CloseCurrentForm(Me)
    End Sub

    Private Sub bt_close_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles bt_close.Click
        ObjFrm.CloseCurrentForm(Me)
    End Sub

    Private Sub AccountNumber_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles AccountNumber.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(AccountNumber)
    End Sub

    Private Sub AccountNumber_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles AccountNumber.LostFocus
        ObjFrm.CTL_LOSTFOCUS_COLOR_FORM(AccountNumber)
    End Sub

    Private Sub Void_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Void.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(Void)
    End Sub

    Private Sub Void_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Void.KeyPress
        ' Code 88 is an uppercase X; the key character is overwritten and the handler returns
        ' without touching either box.
        If Asc(e.KeyChar) = 88 Then
            e.KeyChar = ""
            Exit Sub
        End If
        ' Ctrl+S (19), Esc (27) and Enter (13) pass through unchanged, presumably so shortcut and
        ' navigation keys still reach the form.
        If Asc(e.KeyChar) = 19 Or Asc(e.KeyChar) = 27 Or Asc(e.KeyChar) = 13 Then
            Exit Sub
        End If
        ' Every other key becomes an X, and Corrected is cleared so that only one of the pair
        ' stays marked; Void.Text is then rebuilt by ObjFrm.mouse_click from its current text.
        e.KeyChar = "X"
        Corrected.Text = ""
        Void.Text = ObjFrm.mouse_click(Void.Text)

    End Sub

    Private Sub Void_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Void.LostFocus
        ObjFrm.CTL_LOSTFOCUS_COLOR(Void)
        ' Trimming on exit strips any padding left in the mark.
        Void.Text = Void.Text.Trim
    End Sub

    Private Sub Void_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Void.MouseUp
        If e.Button = System.Windows.Forms.MouseButtons.Left Then
            ' Void is blanked before mouse_click is called, so the helper always starts from empty
            ' text on a click, unlike the key path, which passes the existing text.
            Void.Text = ""
            Corrected.Text = ""
            Void.Text = ObjFrm.mouse_click(Void.Text)
        End If
    End Sub

    Private Sub Corrected_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Corrected.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(Corrected)
    End Sub

    Private Sub Corrected_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Corrected.KeyPress
        ' Mirrors the Void key handling; here Void is the box that gets cleared.
        If Asc(e.KeyChar) = 88 Then
            e.KeyChar = ""
            Exit Sub
        End If
        If Asc(e.KeyChar) = 19 Or Asc(e.KeyChar) = 27 Or Asc(e.KeyChar) = 13 Then
            Exit Sub
        End If
        e.KeyChar = "X"
        Void.Text = ""
        Corrected.Text = ObjFrm.mouse_click(Corrected.Text)
    End Sub

    Private Sub Corrected_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Corrected.LostFocus
        ObjFrm.CTL_LOSTFOCUS_COLOR(Corrected)
        Corrected.Text = Corrected.Text.Trim
    End Sub

    Private Sub Corrected_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Corrected.MouseUp
        If e.Button = System.Windows.Forms.MouseButtons.Left Then
            ' Both boxes are blanked, then only Corrected is rebuilt, keeping the pair exclusive.
            Void.Text = ""
            Corrected.Text = ""
            Corrected.Text = ObjFrm.mouse_click(Corrected.Text)
        End If
    End Sub

    Private Sub DD_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles DD.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(DD)
    End Sub

    Private Sub DD_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles DD.KeyPress
        ' And binds tighter than Or, so a key passes if it is a digit 48-57, a period (46) or
        ' backspace (8); for example, "7" (55) passes, while "a" (97) has its character
        ' overwritten.
        If Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57 Or Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 8 Then Exit Sub
        e.KeyChar = ""
    End Sub

    Private Sub DD_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles DD.LostFocus
        ObjFrm.CTL_LOSTFOCUS_COLOR_FORM(DD)
        ' The check runs after the colour reset, so it sees DD as the user left it.
        ObjFrm.checkDay(DD)
    End Sub

    Private Sub MM_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles MM.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(MM)
    End Sub

    Private Sub MM_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles MM.KeyPress
        If Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57 Or Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 8 Then Exit Sub
        e.KeyChar = ""
    End Sub

    Private Sub MM_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles MM.LostFocus
        ObjFrm.CTL_LOSTFOCUS_COLOR_FORM(MM)
        ObjFrm.checkMonth(MM)
    End Sub

    Private Sub YYYY_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles YYYY.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(YYYY)
    End Sub

    Private Sub YYYY_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles YYYY.KeyPress
        If Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57 Or Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 8 Then Exit Sub
        e.KeyChar = ""
    End Sub

    Private Sub YYYY_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles YYYY.LostFocus
        ObjFrm.CTL_LOSTFOCUS_COLOR_FORM(YYYY)
        ObjFrm.checkYear(YYYY)
    End Sub

    Private Sub Save_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Save.Click
        ' Both the form ID and the text of the currently selected tree node are read at click
        ' time, so saving depends on ObjFrm.treenode being set.
        ObjFrm.bt_save_Form(IDFORM, ObjFrm.treenode.Text)
    End Sub

    Private Sub AggregateAmountReceived_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles AggregateAmountReceived.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(AggregateAmountReceived)
    End Sub

    Private Sub AggregateAmountReceived_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles AggregateAmountReceived.KeyPress
        If Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57 Or Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 8 Then Exit Sub
        e.KeyChar = ""
    End Sub

    Private Sub AggregateAmountReceived_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles AggregateAmountReceived.LostFocus
        ObjFrm.CTL_LOSTFOCUS_COLOR_FORM(AggregateAmountReceived)
        ' ObjFrm.change_number reformats the amount on exit; the key filter above only limits
        ' which characters can reach it.
        ObjFrm.change_number(AggregateAmountReceived)
    End Sub

    Private Sub AmountInBox2_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles AmountInBox2.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(AmountInBox2)
    End Sub

    ''' <summary>
    ''' AmountInBox2, ClassesOfStockExchanged and NoOfSharesExchanged get colouring only: no key
    ''' filter and no value check.
    ''' </summary>
    Private Sub AmountInBox2_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles AmountInBox2.LostFocus
        ObjFrm.CTL_LOSTFOCUS_COLOR_FORM(AmountInBox2)
    End Sub

    Private Sub ClassesOfStockExchanged_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ClassesOfStockExchanged.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(ClassesOfStockExchanged)
    End Sub

    Private Sub ClassesOfStockExchanged_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ClassesOfStockExchanged.LostFocus
        ObjFrm.CTL_LOSTFOCUS_COLOR_FORM(ClassesOfStockExchanged)
    End Sub

    Private Sub NoOfSharesExchanged_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles NoOfSharesExchanged.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(NoOfSharesExchanged)
    End Sub

    Private Sub NoOfSharesExchanged_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles NoOfSharesExchanged.LostFocus
        ObjFrm.CTL_LOSTFOCUS_COLOR_FORM(NoOfSharesExchanged)
    End Sub

    Private Sub Reset_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Reset.Click
        ' Blanking is left entirely to ObjFrm.BlankForm, which receives the whole form.
        ObjFrm.BlankForm(Me)
    End Sub

    Private Sub Frm1099CAP_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The option is read once at load, so changing it later does not show or hide the frames
        ' until the form is opened again.
        If FormPrintForm.RadioPreFormatted.Checked = True Then
            Frame1_1.Visible = True
            Frame1_2.Visible = True
        Else
            Frame1_1.Visible = False
            Frame1_2.Visible = False
        End If
    End Sub
End Class
