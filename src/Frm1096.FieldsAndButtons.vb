' Connects the controls of the Form 1096 screen to the shared helper ObjFrm. ObjFrm handles focus
' colouring, toggling marks, formatting numbers, saving, blanking, closing and dragging the
' window. The check-style fields pass their text through mouse_click on a left click, and
' C5498ESA, C5498SA, CW2G and IsThisYourFinalReturn also do so on most keypresses. The amount and
' count fields filter keys, and the amount fields are reformatted when focus leaves them. Both
' loading and the recalculate button run checkForm1099s and fillout1096, but in opposite orders,
' and IDFORM.Text identifies the record for ObjFrm on load and on save.
Partial Public Class Frm1096
    Inherits System.Windows.Forms.Form

    Private Sub C5498_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles C5498.LostFocus
        ' Focus leaving C5498 restores its normal colour through CTL_LOSTFOCUS_COLOR.
        ObjFrm.CTL_LOSTFOCUS_COLOR(C5498)
    End Sub

    Private Sub C5498_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles C5498.MouseUp
        ' Only a left-button release runs the text through mouse_click and stores the result, so
        ' other buttons leave the mark unchanged.
        If e.Button = Windows.Forms.MouseButtons.Left Then
            C5498.Text = ObjFrm.mouse_click(C5498.Text)
        End If
    End Sub

    Private Sub C5498ESA_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles C5498ESA.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(C5498ESA)
    End Sub

    Private Sub C5498ESA_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles C5498ESA.KeyPress
        ' Code 88 is uppercase X. A typed X is replaced by an empty char rather than routed
        ' through mouse_click, so it does not count as a click. Lowercase x is code 120 and falls
        ' to the Else branch.
        If Asc(e.KeyChar) = 88 Then
            e.KeyChar = ""
        ElseIf Asc(e.KeyChar) = 19 Or Asc(e.KeyChar) = 27 Or Asc(e.KeyChar) = 8 Or Asc(e.KeyChar) = 13 Then
            Exit Sub
        Else
            ' Any other key becomes X, and the text is run through mouse_click exactly as a left
            ' click would. For example, pressing the space bar is treated the same as clicking the
            ' field.
            e.KeyChar = "X"
            C5498ESA.Text = ObjFrm.mouse_click(C5498ESA.Text)
        End If
    End Sub

    Private Sub C5498ESA_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles C5498ESA.LostFocus
        ObjFrm.CTL_LOSTFOCUS_COLOR(C5498ESA)
    End Sub

    Private Sub C5498ESA_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles C5498ESA.MouseUp
        If e.Button = Windows.Forms.MouseButtons.Left Then
            C5498ESA.Text = ObjFrm.mouse_click(C5498ESA.Text)
        End If
    End Sub

    Private Sub C5498SA_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles C5498SA.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(C5498SA)
    End Sub

    Private Sub C5498SA_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles C5498SA.KeyPress
        ' Uses the same key rule as C5498ESA_KeyPress, applied to C5498SA.
        If Asc(e.KeyChar) = 88 Then
            e.KeyChar = ""
        ElseIf Asc(e.KeyChar) = 19 Or Asc(e.KeyChar) = 27 Or Asc(e.KeyChar) = 8 Or Asc(e.KeyChar) = 13 Then
            Exit Sub
        Else
            e.KeyChar = "X"
            C5498SA.Text = ObjFrm.mouse_click(C5498SA.Text)
        End If
    End Sub

    Private Sub C5498SA_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles C5498SA.LostFocus
        ObjFrm.CTL_LOSTFOCUS_COLOR(C5498SA)
    End Sub

    Private Sub C5498SA_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles C5498SA.MouseUp
        If e.Button = Windows.Forms.MouseButtons.Left Then
            C5498SA.Text = ObjFrm.mouse_click(C5498SA.Text)
        End If
    End Sub

    Private Sub CW2G_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles CW2G.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(CW2G)
    End Sub

    Private Sub CW2G_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles CW2G.KeyPress
        ' Uses the same key rule as C5498ESA_KeyPress, applied to CW2G.
        If Asc(e.KeyChar) = 88 Then
            e.KeyChar = ""
        ElseIf Asc(e.KeyChar) = 19 Or Asc(e.KeyChar) = 27 Or Asc(e.KeyChar) = 8 Or Asc(e.KeyChar) = 13 Then
            Exit Sub
        Else
            e.KeyChar = "X"
            CW2G.Text = ObjFrm.mouse_click(CW2G.Text)
        End If
    End Sub

    Private Sub CW2G_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles CW2G.LostFocus
        ObjFrm.CTL_LOSTFOCUS_COLOR(CW2G)
    End Sub

    Private Sub CW2G_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles CW2G.MouseUp
        If e.Button = Windows.Forms.MouseButtons.Left Then
            CW2G.Text = ObjFrm.mouse_click(CW2G.Text)
        End If
    End Sub

    Private Sub IsThisYourFinalReturn_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles IsThisYourFinalReturn.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(IsThisYourFinalReturn)
    End Sub

    Private Sub IsThisYourFinalReturn_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles IsThisYourFinalReturn.KeyPress
        ' Uses the same key rule as C5498ESA_KeyPress, applied to the final-return field.
        If Asc(e.KeyChar) = 88 Then
            e.KeyChar = ""
        ElseIf Asc(e.KeyChar) = 19 Or Asc(e.KeyChar) = 27 Or Asc(e.KeyChar) = 8 Or Asc(e.KeyChar) = 13 Then
            Exit Sub
        Else
            e.KeyChar = "X"
            IsThisYourFinalReturn.Text = ObjFrm.mouse_click(IsThisYourFinalReturn.Text)
        End If
    End Sub

    Private Sub IsThisYourFinalReturn_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles IsThisYourFinalReturn.LostFocus
        ' Unlike the check fields above, this field uses CTL_LOSTFOCUS_COLOR_FORM when focus
        ' leaves.
        ObjFrm.CTL_LOSTFOCUS_COLOR_FORM(IsThisYourFinalReturn)
    End Sub

    Private Sub IsThisYourFinalReturn_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles IsThisYourFinalReturn.MouseUp
        If e.Button = Windows.Forms.MouseButtons.Left Then
            IsThisYourFinalReturn.Text = ObjFrm.mouse_click(IsThisYourFinalReturn.Text)
        End If
    End Sub

    Private Sub Signature_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Signature.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(Signature)
    End Sub

    Private Sub Signature_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Signature.LostFocus
        ' Signature, Title and DateOfPrepare only change colour on focus and accept any key.
        ObjFrm.CTL_LOSTFOCUS_COLOR(Signature)
    End Sub

    Private Sub Title_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Title.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(Title)
    End Sub

    Private Sub Title_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Title.LostFocus
        ObjFrm.CTL_LOSTFOCUS_COLOR(Title)
    End Sub

    Private Sub DateOfPrepare_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles DateOfPrepare.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(DateOfPrepare)
    End Sub

    Private Sub SDateOfPrepare_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles DateOfPrepare.LostFocus
        ObjFrm.CTL_LOSTFOCUS_COLOR(DateOfPrepare)
    End Sub

    Private Sub TotalAmounReportedWithThisForm1096_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TotalAmounReportedWithThisForm1096.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(TotalAmounReportedWithThisForm1096)
    End Sub

    Private Sub TotalAmounReportedWithThisForm1096_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TotalAmounReportedWithThisForm1096.KeyPress
        ' Digits 48 to 57, the period (46) and Backspace (8) pass through the empty Then branch.
        ' Every other key is replaced by an empty char.
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or (Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 8) Then
        Else
            e.KeyChar = ""
        End If
    End Sub

    Private Sub TotalAmounReportedWithThisForm1096_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TotalAmounReportedWithThisForm1096.LostFocus
        ObjFrm.CTL_LOSTFOCUS_COLOR_FORM(TotalAmounReportedWithThisForm1096)
        ' change_number runs only when the box is not empty, so an amount that was never filled in
        ' stays blank instead of being formatted.
        If TotalAmounReportedWithThisForm1096.Text <> "" Then
            ObjFrm.change_number(TotalAmounReportedWithThisForm1096)
        End If
    End Sub

    Private Sub TotalNumberOfForms_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TotalNumberOfForms.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(TotalNumberOfForms)
    End Sub

    Private Sub TotalNumberOfForms_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TotalNumberOfForms.KeyPress
        ' Digits pass, and so do control codes 19 and 27. Backspace (8) and the period are not in
        ' either test, so they are blanked like any other key.
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Then
            Exit Sub
        ElseIf Asc(e.KeyChar) = 19 Or Asc(e.KeyChar) = 27 Then
            Exit Sub
        Else
            e.KeyChar = ""
        End If
    End Sub

    Private Sub TotalNumberOfForms_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TotalNumberOfForms.LostFocus
        ' The count field gets the _FORM colour call but no change_number, so its digits are kept
        ' exactly as typed.
        ObjFrm.CTL_LOSTFOCUS_COLOR_FORM(TotalNumberOfForms)
    End Sub

    Private Sub FederalIncomeTaxWithheld_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles FederalIncomeTaxWithheld.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(FederalIncomeTaxWithheld)
    End Sub

    Private Sub FederalIncomeTaxWithheld_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles FederalIncomeTaxWithheld.KeyPress
        ' Uses the same filter as the total amount field: digits, one or more periods and
        ' Backspace.
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or (Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 8) Then
        Else
            e.KeyChar = ""
        End If
    End Sub

    Private Sub FederalIncomeTaxWithheld_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles FederalIncomeTaxWithheld.LostFocus
        ObjFrm.CTL_LOSTFOCUS_COLOR_FORM(FederalIncomeTaxWithheld)
        ' Like the total amount, this field is reformatted only when it holds text.
        If FederalIncomeTaxWithheld.Text <> "" Then
            ObjFrm.change_number(FederalIncomeTaxWithheld)
        End If
    End Sub

    Public Sub recalculate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles recalculate.Click
        ' Fills the 1096 first and then runs checkForm1099s. This is the reverse of the order in
        ' Frm1096_Load, so changes to either method should be checked against both paths.
        fillout1096()
        checkForm1099s()
    End Sub

    Private Sub Frm1096_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Any exception from the two fill calls or from storing the id is swallowed, so the form
        ' still opens. If a fill throws, ObjFrm.idfrm is not set for this form.
        Try
            checkForm1099s()
            fillout1096()
            ' Runs after both fills, so ObjFrm.idfrm receives whatever IDFORM holds once they
            ' finish.
            ObjFrm.idfrm = IDFORM.Text
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Save_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Save.Click
        ' Saves under form type "1096", keyed by IDFORM.Text. The success message appears whenever
        ' UpdateForm returns without throwing, because no result is checked.
        ObjFrm.UpdateForm("1096", IDFORM.Text)
        MessageBox.Show("This record was updated successful !")
    End Sub

    Private Sub closeform_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles closeform.Click
        ' Closes through ObjFrm.CloseCurrentForm, whereas bt_close calls Me.Close directly on this
        ' form.
        ObjFrm.CloseCurrentForm(Me)
    End Sub

    Private Sub Reset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Reset.Click
        ' Clearing the fields is delegated to BlankForm, which receives this form.
        ObjFrm.BlankForm(Me)
    End Sub

    Private Sub bt_close_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt_close.Click
        Me.Close()
    End Sub

    Private Sub PictureBox1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox1.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            ' Sending WM_NCLBUTTONDOWN with HTCAPTION makes Windows treat a press on the picture
            ' as a press on the title bar. Dragging the picture therefore moves the whole form.
            Const WM_NCLBUTTONDOWN As Int32 = &HA1
            Const HTCAPTION As Int32 = 2
            ' Mouse capture has to be released first, otherwise the picture box keeps the mouse
            ' and the system drag does not start.
            ObjFrm.ReleaseCapture()
            Dim hWnd As Integer = Me.Handle.ToInt32
            ObjFrm.SendMessage(hWnd, WM_NCLBUTTONDOWN, HTCAPTION, 0)
        End If
    End Sub
End Class
