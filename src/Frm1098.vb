''' <summary>
''' Runs a data-entry form whose fields all lean on shared helpers in ObjFrm: focus events call its
''' colour routines, and Save, Reset and both close buttons hand the work to it. Void and Corrected
''' behave as a mutually exclusive pair, because marking either one clears the other. The four
''' amount fields accept only digits, a period and backspace, then pass the control to change_number
''' when focus leaves. Frame visibility is fixed at load time from FormPrintForm, and a left press
''' on the picture box hands the form's handle to ObjFrm.SendMessage.
''' </summary>
Public Class Frm1098
    Private Sub Save_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Save.Click
        ' Save passes this form's IDFORM and the text of ObjFrm.treenode; any exception is shown
        ' in an error box titled with this form's caption instead of leaving the click handler.
        Try
            ObjFrm.bt_save_Form(IDFORM, ObjFrm.treenode.Text)
        Catch ex As Exception
            MessageBox.Show(ex.Message, Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Private Sub Reset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Reset.Click
        ObjFrm.BlankForm(Me)
    End Sub
    Private Sub closeform_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles closeform.Click
        ObjFrm.CloseCurrentForm(Me)
    End Sub
    Private Sub bt_close_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt_close.Click
        ' Makes the same call as closeform_Click, so both buttons close the form the same way.
        ObjFrm.CloseCurrentForm(Me)
    End Sub
    Private Sub Void_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Void.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(Void)
    End Sub
    Private Sub Void_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Void.KeyPress
        ' A typed 'X' (88) is swallowed by replacing it with Chr(0); Ctrl+S (19), Escape (27) and
        ' Enter (13) pass through untouched.
        If Asc(e.KeyChar) = 88 Then
            e.KeyChar = Chr(0)
        ElseIf Asc(e.KeyChar) = 19 Or Asc(e.KeyChar) = 27 Or Asc(e.KeyChar) = 13 Then

        Else
            ' Any other key, digits included, is rewritten to 'X'. For example, pressing "a"
            ' clears Corrected, replaces Void.Text with mouse_click of its current text, and
            ' leaves 'X' as the key to insert.
            e.KeyChar = Chr(88)
            Corrected.Text = ""
            Void.Text = ObjFrm.mouse_click(Void.Text)
        End If
    End Sub
    Private Sub Void_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Void.LostFocus
        ObjFrm.CTL_LOSTFOCUS_COLOR(Void)
        ' Trimming on exit keeps surrounding spaces out of the stored mark.
        Void.Text = Void.Text.Trim
    End Sub
    Private Sub Void_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Void.MouseUp
        If e.Button = Windows.Forms.MouseButtons.Left Then
            ' Both fields are cleared before mouse_click runs, so on a left click it always
            ' receives an empty string, unlike the KeyPress path, which passes the current text.
            Void.Text = ""
            Corrected.Text = ""
            Void.Text = ObjFrm.mouse_click(Void.Text)
        End If
    End Sub
    Private Sub Corrected_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Corrected.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(Corrected)
    End Sub
    Private Sub Corrected_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Corrected.KeyPress
        ' Mirrors Void_KeyPress with the roles swapped: the same key codes apply, and it is Void
        ' that gets cleared.
        If Asc(e.KeyChar) = 88 Then
            e.KeyChar = Chr(0)
        ElseIf Asc(e.KeyChar) = 19 Or Asc(e.KeyChar) = 27 Or Asc(e.KeyChar) = 13 Then

        Else
            e.KeyChar = Chr(88)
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
            ' Clearing Void here keeps only one of the pair marked after a click.
            Void.Text = ""
            Corrected.Text = ""
            Corrected.Text = ObjFrm.mouse_click(Corrected.Text)
        End If
    End Sub
    Private Sub AccountNumber_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles AccountNumber.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(AccountNumber)
    End Sub
    Private Sub AccountNumber_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles AccountNumber.LostFocus
        ' AccountNumber and Other use CTL_LOSTFOCUS_COLOR_FORM without change_number, and they
        ' have no KeyPress filter, so their text is neither restricted nor reformatted.
        ObjFrm.CTL_LOSTFOCUS_COLOR_FORM(AccountNumber)
    End Sub
    Private Sub MortageInterestReceivedFromPayerOfBorrower_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles MortageInterestReceivedFromPayerOfBorrower.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(MortageInterestReceivedFromPayerOfBorrower)
    End Sub
    Private Sub MortageInterestReceivedFromPayerOfBorrower_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles MortageInterestReceivedFromPayerOfBorrower.KeyPress
        ' Allows ASCII 48–57 (digits), 46 (period) and backspace; setting KeyChar to Nothing
        ' discards every other key. The check runs per keypress, so text pasted into the field is
        ' not filtered here.
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = Keys.Back Then

        Else
            e.KeyChar = Nothing
        End If
    End Sub
    Private Sub MortageInterestReceivedFromPayerOfBorrower_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles MortageInterestReceivedFromPayerOfBorrower.LostFocus
        ObjFrm.CTL_LOSTFOCUS_COLOR_FORM(MortageInterestReceivedFromPayerOfBorrower)
        ' change_number runs after the colour reset and receives the control itself rather than
        ' its text.
        ObjFrm.change_number(MortageInterestReceivedFromPayerOfBorrower)
    End Sub
    Private Sub MortageIsurancePremium_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles MortageIsurancePremium.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(MortageIsurancePremium)
    End Sub
    Private Sub MortageIsurancePremium_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles MortageIsurancePremium.KeyPress
        ' Same digit, period and backspace filter as the mortgage interest field.
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = Keys.Back Then

        Else
            e.KeyChar = Nothing
        End If
    End Sub
    Private Sub MortageIsurancePremium_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles MortageIsurancePremium.LostFocus
        ObjFrm.CTL_LOSTFOCUS_COLOR_FORM(MortageIsurancePremium)
        ' Same exit sequence as the other amount fields: colour reset first, then change_number.
        ObjFrm.change_number(MortageIsurancePremium)
    End Sub
    Private Sub Other_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Other.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(Other)
    End Sub
    Private Sub Other_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Other.LostFocus
        ObjFrm.CTL_LOSTFOCUS_COLOR_FORM(Other)
    End Sub
    Private Sub PointsPaidOnPurchaseOfPrincipalResidence_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles PointsPaidOnPurchaseOfPrincipalResidence.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(PointsPaidOnPurchaseOfPrincipalResidence)
    End Sub
    Private Sub PointsPaidOnPurchaseOfPrincipalResidence_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles PointsPaidOnPurchaseOfPrincipalResidence.KeyPress
        ' Same keystroke filter as the other amount fields.
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = Keys.Back Then

        Else
            e.KeyChar = Nothing
        End If
    End Sub
    Private Sub PointsPaidOnPurchaseOfPrincipalResidence_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles PointsPaidOnPurchaseOfPrincipalResidence.LostFocus
        ObjFrm.CTL_LOSTFOCUS_COLOR_FORM(PointsPaidOnPurchaseOfPrincipalResidence)
        ObjFrm.change_number(PointsPaidOnPurchaseOfPrincipalResidence)
    End Sub
    Private Sub RefundOfOverpaidInterest_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles RefundOfOverpaidInterest.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(RefundOfOverpaidInterest)
    End Sub
    Private Sub RefundOfOverpaidInterest_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles RefundOfOverpaidInterest.KeyPress
        ' Same keystroke filter as the other amount fields.
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = Keys.Back Then

        Else
            e.KeyChar = Nothing
        End If
    End Sub
    Private Sub RefundOfOverpaidInterest_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles RefundOfOverpaidInterest.LostFocus
        ObjFrm.CTL_LOSTFOCUS_COLOR_FORM(RefundOfOverpaidInterest)
        ' Same exit sequence as the other amount fields.
        ObjFrm.change_number(RefundOfOverpaidInterest)
    End Sub

    Private Sub Frm1098_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Reads FormPrintForm.RadioPreFormatted only when this form loads, so changing that option
        ' later leaves an already open form's frames as they were.
        If FormPrintForm.RadioPreFormatted.Checked Then
            Frame1_1.Visible = True
            Frame1_2.Visible = True
        Else
            Frame1_1.Visible = False
            Frame1_2.Visible = False
        End If
    End Sub
    Private Sub PictureBox1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox1.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            ' Acts only on the left button. ReleaseCapture is called before SendMessage, with 161
            ' and 2 sent to this form's own handle; this is the usual Win32 order for letting a
            ' client-area press move the window.
            ObjFrm.ReleaseCapture()
            ObjFrm.SendMessage(Me.Handle.ToInt32(), 161, 2, 0)
        End If
    End Sub
End Class
