''' <summary>
''' Data-entry form for one Form 1098-C. It has no border, so PictureBox1 acts as its title bar and
''' bt_close as its close button. Filer and recipient boxes are read-only and filled by
''' ShowInformationForm; each other box is named as its column, so Save writes it back.
''' </summary>
Public Class Frm1098C
    ''' <summary>
    ''' Left-button presses only. The form has no border, and dragging PictureBox1 is what lets the
    ''' user move it.
    ''' </summary>
    Private Sub PictureBox1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox1.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            ReleaseCapture()
            ' &HA1 is the Win32 WM_NCLBUTTONDOWN message and 2 is HTCAPTION, so Windows treats the
            ' press as one on a caption bar and moves the window itself. The capture that
            ' PictureBox1 took on the press is released first by the ReleaseCapture call above.
            Call SendMessage(Me.Handle.ToInt32, &HA1, 2, 0)
        End If
    End Sub

    ''' <summary>
    ''' IDFORM and treenode come from outside this class and are passed as they are at click time.
    ''' Each box is saved to the column that carries its name, so renaming a control here breaks the
    ''' match for its value.
    ''' </summary>
    Private Sub Save_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Save.Click
        bt_save_Form(IDFORM, treenode.Text)
    End Sub
    ''' <summary>
    ''' BlankForm gets the whole form, so it, not this class, decides which boxes are emptied.
    ''' </summary>
    Private Sub Reset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Reset.Click
        BlankForm(Me)
    End Sub
    ''' <summary>
    ''' closeform and bt_close both call CloseCurrentForm, so a change to how the form closes has to
    ''' go into both handlers or into the helper.
    ''' </summary>
    Private Sub closeform_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles closeform.Click
        CloseCurrentForm(Me)
    End Sub
    Private Sub bt_close_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt_close.Click
        CloseCurrentForm(Me)
    End Sub

    ' Void toggles on its own: this form has no Corrected box.
    Private Sub Void_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Void.GotFocus
        CTL_GOTFOCUS_COLOR(Void)
    End Sub
    ''' <summary>
    ''' ASCII codes: 88 is uppercase X, 19 is Ctrl+S, 27 is Esc, 8 is Backspace and 13 is Enter. Any
    ''' other key, such as a space or a lowercase x (120), falls to the Else branch and toggles the
    ''' box.
    ''' </summary>
    Private Sub Void_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Void.KeyPress
        ' Only uppercase X is discarded outright; it neither toggles the box nor reaches it as
        ' typed text.
        If Asc(e.KeyChar) = 88 Then
            e.KeyChar = Chr(0)
        ElseIf Asc(e.KeyChar) = 19 Or Asc(e.KeyChar) = 27 Or Asc(e.KeyChar) = 8 Or Asc(e.KeyChar) = 13 Then
            Exit Sub
        Else
            ' The key is replaced by X, and the toggle goes through the same mouse_click call that
            ' a left click uses.
            e.KeyChar = "X"
            Void.Text = mouse_click(Void.Text)
        End If
    End Sub
    ''' <summary>
    ''' Trimming on leave means Save sees the mark without surrounding spaces.
    ''' </summary>
    Private Sub Void_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Void.LostFocus
        CTL_LOSTFOCUS_COLOR(Void)
        Void.Text = Void.Text.Trim
    End Sub
    ''' <summary>
    ''' Only the left button toggles. The current text is passed to mouse_click unchanged, because
    ''' Void has no partner box to clear.
    ''' </summary>
    Private Sub Void_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Void.MouseUp
        If e.Button = Windows.Forms.MouseButtons.Left Then
            Void.Text = mouse_click(Void.Text)
        End If
    End Sub

    ''' <summary>
    ''' Two dates are entered on this form, each split into a month, a day and a year box: MM, DD
    ''' and YYYY, then MMS, DDS and YYYYS. Both sets use the same key filter and the same checks on
    ''' leave.
    ''' </summary>
    Private Sub MM_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles MM.GotFocus
        CTL_GOTFOCUS_COLOR(MM)
    End Sub
    ''' <summary>
    ''' Digits (48 to 57), the period (46) and Backspace (8) pass; any other character is dropped by
    ''' setting KeyChar to Chr(0).
    ''' </summary>
    Private Sub MM_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles MM.KeyPress
        ' For example, typing 1, 2, -, 5 leaves 125 because the dash (45) is dropped. Periods
        ' still get through, so judging the value falls to checkMonth.
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 8 Then Exit Sub
        e.KeyChar = Chr(0)
    End Sub
    ''' <summary>
    ''' The colour is reset with the _FORM helper used for text boxes, then checkMonth is handed the
    ''' control, once per leave and only then.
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
    ''' The day box follows the month pattern, and checkDay receives only this box.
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
    ''' checkYear runs on every leave, an empty year box included.
    ''' </summary>
    Private Sub YYYY_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles YYYY.LostFocus
        CTL_LOSTFOCUS_COLOR_FORM(YYYY)
        checkYear(YYYY)
    End Sub

    Private Sub MMS_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles MMS.GotFocus
        CTL_GOTFOCUS_COLOR(MMS)
    End Sub
    ''' <summary>
    ''' The second date's boxes repeat the first date's handlers line for line.
    ''' </summary>
    Private Sub MMS_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles MMS.KeyPress
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 8 Then Exit Sub
        e.KeyChar = Chr(0)
    End Sub
    ''' <summary>
    ''' Same order as MM: colour first, then checkMonth on the MMS box.
    ''' </summary>
    Private Sub MMS_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles MMS.LostFocus
        CTL_LOSTFOCUS_COLOR_FORM(MMS)
        checkMonth(MMS)
    End Sub
    Private Sub DDS_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles DDS.GotFocus
        CTL_GOTFOCUS_COLOR(DDS)
    End Sub
    Private Sub DDS_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles DDS.KeyPress
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 8 Then Exit Sub
        e.KeyChar = Chr(0)
    End Sub
    Private Sub DDS_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles DDS.LostFocus
        CTL_LOSTFOCUS_COLOR_FORM(DDS)
        checkDay(DDS)
    End Sub
    Private Sub YYYYS_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles YYYYS.GotFocus
        CTL_GOTFOCUS_COLOR(YYYYS)
    End Sub
    Private Sub YYYYS_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles YYYYS.KeyPress
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 8 Then Exit Sub
        e.KeyChar = Chr(0)
    End Sub
    Private Sub YYYYS_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles YYYYS.LostFocus
        CTL_LOSTFOCUS_COLOR_FORM(YYYYS)
        ' Last of the second date's checks; YYYYS gets the same checkYear call as YYYY.
        checkYear(YYYYS)
    End Sub

    ''' <summary>
    ''' MakeModelAndYearVehicle and VehicleOtherIdentificationNumber take free text. With no
    ''' KeyPress filter, letters, digits and punctuation all reach the box, and nothing is checked
    ''' on leave.
    ''' </summary>
    Private Sub MakeModelAndYearVehicle_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles MakeModelAndYearVehicle.GotFocus
        CTL_GOTFOCUS_COLOR(MakeModelAndYearVehicle)
    End Sub
    Private Sub MakeModelAndYearVehicle_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles MakeModelAndYearVehicle.LostFocus
        CTL_LOSTFOCUS_COLOR_FORM(MakeModelAndYearVehicle)
    End Sub
    Private Sub VehicleOtherIdentificationNumber_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles VehicleOtherIdentificationNumber.GotFocus
        CTL_GOTFOCUS_COLOR(VehicleOtherIdentificationNumber)
    End Sub
    Private Sub VehicleOtherIdentificationNumber_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles VehicleOtherIdentificationNumber.LostFocus
        CTL_LOSTFOCUS_COLOR_FORM(VehicleOtherIdentificationNumber)
    End Sub

    Private Sub DoneeCertifies_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles DoneeCertifies.GotFocus
        CTL_GOTFOCUS_COLOR(DoneeCertifies)
    End Sub
    ''' <summary>
    ''' DoneeCertifies toggles on its own, like Void: it clears no other box, and Backspace (8)
    ''' passes through untouched.
    ''' </summary>
    Private Sub DoneeCertifies_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles DoneeCertifies.KeyPress
        If Asc(e.KeyChar) = 88 Then
            e.KeyChar = Chr(0)
        ElseIf Asc(e.KeyChar) = 19 Or Asc(e.KeyChar) = 27 Or Asc(e.KeyChar) = 8 Or Asc(e.KeyChar) = 13 Then
            Exit Sub
        Else
            e.KeyChar = "X"
            ' The key becomes X, and the toggle is the same mouse_click call that the MouseUp
            ' handler makes.
            DoneeCertifies.Text = mouse_click(DoneeCertifies.Text)
        End If
    End Sub
    Private Sub DoneeCertifies_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles DoneeCertifies.LostFocus
        CTL_LOSTFOCUS_COLOR(DoneeCertifies)
        ' The mark is trimmed on leave, so Save gets it without padding.
        DoneeCertifies.Text = DoneeCertifies.Text.Trim
    End Sub
    Private Sub DoneeCertifies_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles DoneeCertifies.MouseUp
        If e.Button = Windows.Forms.MouseButtons.Left Then
            DoneeCertifies.Text = mouse_click(DoneeCertifies.Text)
        End If
    End Sub

    Private Sub GrossProceeds_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles GrossProceeds.GotFocus
        CTL_GOTFOCUS_COLOR(GrossProceeds)
    End Sub
    ''' <summary>
    ''' Amount box with the numeric filter, so typing 1,000.50 leaves 1000.50 once the comma (44) is
    ''' dropped.
    ''' </summary>
    Private Sub GrossProceeds_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles GrossProceeds.KeyPress
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 8 Then Exit Sub
        e.KeyChar = Chr(0)
    End Sub
    Private Sub GrossProceeds_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles GrossProceeds.LostFocus
        CTL_LOSTFOCUS_COLOR_FORM(GrossProceeds)
        ' change_number is handed the control after the colour reset, on every leave, including
        ' when the box is empty.
        change_number(GrossProceeds)
    End Sub

    ' Yes, No: a mark in one clears the other.
    Private Sub Yes_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Yes.GotFocus
        CTL_GOTFOCUS_COLOR(Yes)
    End Sub
    ''' <summary>
    ''' Yes and No form a pair. Unlike the stand-alone boxes on this form, Backspace (8) is not
    ''' passed through here: it turns into X, toggles Yes and clears No. Only Ctrl+S, Esc and Enter
    ''' are left alone.
    ''' </summary>
    Private Sub Yes_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Yes.KeyPress
        If Asc(e.KeyChar) = 88 Then
            e.KeyChar = Chr(0)
        ElseIf Asc(e.KeyChar) = 19 Or Asc(e.KeyChar) = 27 Or Asc(e.KeyChar) = 13 Then
            Exit Sub
        Else
            e.KeyChar = "X"
            ' Emptying No before Yes is toggled is what keeps the pair rule when the keyboard is
            ' used; without it, both could be marked.
            No.Text = ""
            Yes.Text = mouse_click(Yes.Text)
        End If
    End Sub
    Private Sub Yes_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Yes.LostFocus
        CTL_LOSTFOCUS_COLOR(Yes)
        Yes.Text = Yes.Text.Trim
    End Sub
    ''' <summary>
    ''' Left click only. Both boxes are emptied first, so mouse_click is always given an emptied
    ''' Yes, whatever it held. The KeyPress path instead passes the current text.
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
    ''' Mirror of Yes_KeyPress with the roles swapped: Backspace toggles No, and Yes is cleared
    ''' first.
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
    Private Sub No_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles No.LostFocus
        CTL_LOSTFOCUS_COLOR(No)
        No.Text = No.Text.Trim
    End Sub
    ''' <summary>
    ''' Mirror of Yes_MouseUp: both boxes are emptied, then No takes mouse_click's result.
    ''' </summary>
    Private Sub No_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles No.MouseUp
        If e.Button = Windows.Forms.MouseButtons.Left Then
            No.Text = ""
            Yes.Text = ""
            No.Text = mouse_click(No.Text)
        End If
    End Sub

    Private Sub ValueGoodAndServicesProvided_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ValueGoodAndServicesProvided.GotFocus
        CTL_GOTFOCUS_COLOR(ValueGoodAndServicesProvided)
    End Sub
    ''' <summary>
    ''' Second amount box. It uses the same digit, period and Backspace filter as GrossProceeds.
    ''' </summary>
    Private Sub ValueGoodAndServicesProvided_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ValueGoodAndServicesProvided.KeyPress
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 8 Then Exit Sub
        e.KeyChar = Chr(0)
    End Sub
    Private Sub ValueGoodAndServicesProvided_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ValueGoodAndServicesProvided.LostFocus
        CTL_LOSTFOCUS_COLOR_FORM(ValueGoodAndServicesProvided)
        ' Like GrossProceeds, the value goes through change_number on every leave.
        change_number(ValueGoodAndServicesProvided)
    End Sub

    Private Sub DoneeCertifies3_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles DoneeCertifies3.GotFocus
        CTL_GOTFOCUS_COLOR(DoneeCertifies3)
    End Sub
    ''' <summary>
    ''' DoneeCertifies3 is a stand-alone toggle with the Void key rules: Backspace passes, and
    ''' uppercase X is discarded.
    ''' </summary>
    Private Sub DoneeCertifies3_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles DoneeCertifies3.KeyPress
        If Asc(e.KeyChar) = 88 Then
            e.KeyChar = Chr(0)
        ElseIf Asc(e.KeyChar) = 19 Or Asc(e.KeyChar) = 27 Or Asc(e.KeyChar) = 8 Or Asc(e.KeyChar) = 13 Then
            Exit Sub
        Else
            e.KeyChar = "X"
            ' No other box is cleared, so DoneeCertifies3 can be marked together with
            ' DoneeCertifies1 or any other box.
            DoneeCertifies3.Text = mouse_click(DoneeCertifies3.Text)
        End If
    End Sub
    Private Sub DoneeCertifies3_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles DoneeCertifies3.LostFocus
        CTL_LOSTFOCUS_COLOR(DoneeCertifies3)
        DoneeCertifies3.Text = DoneeCertifies3.Text.Trim
    End Sub
    Private Sub DoneeCertifies3_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles DoneeCertifies3.MouseUp
        If e.Button = Windows.Forms.MouseButtons.Left Then
            ' The current text goes to mouse_click as it is, so a click toggles from whatever the
            ' box holds.
            DoneeCertifies3.Text = mouse_click(DoneeCertifies3.Text)
        End If
    End Sub
    Private Sub DoneeCertifies1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles DoneeCertifies1.GotFocus
        CTL_GOTFOCUS_COLOR(DoneeCertifies1)
    End Sub
    ''' <summary>
    ''' DoneeCertifies1 follows the same stand-alone rules as DoneeCertifies3 and is not paired with
    ''' it.
    ''' </summary>
    Private Sub DoneeCertifies1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles DoneeCertifies1.KeyPress
        If Asc(e.KeyChar) = 88 Then
            e.KeyChar = Chr(0)
        ElseIf Asc(e.KeyChar) = 19 Or Asc(e.KeyChar) = 27 Or Asc(e.KeyChar) = 8 Or Asc(e.KeyChar) = 13 Then
            Exit Sub
        Else
            e.KeyChar = "X"
            DoneeCertifies1.Text = mouse_click(DoneeCertifies1.Text)
        End If
    End Sub
    Private Sub DoneeCertifies1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles DoneeCertifies1.LostFocus
        CTL_LOSTFOCUS_COLOR(DoneeCertifies1)
        DoneeCertifies1.Text = DoneeCertifies1.Text.Trim
    End Sub
    Private Sub DoneeCertifies1_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles DoneeCertifies1.MouseUp
        If e.Button = Windows.Forms.MouseButtons.Left Then
            ' Same click path as DoneeCertifies3: left button only, current text passed to
            ' mouse_click.
            DoneeCertifies1.Text = mouse_click(DoneeCertifies1.Text)
        End If
    End Sub

    ''' <summary>
    ''' Despite its name, DoneeCertifies2 is a free-text box, not a mark. It has no KeyPress or
    ''' MouseUp handler and uses the _FORM colour helper on leave.
    ''' </summary>
    Private Sub DoneeCertifies2_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles DoneeCertifies2.GotFocus
        CTL_GOTFOCUS_COLOR(DoneeCertifies2)
    End Sub
    Private Sub DoneeCertifies2_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles DoneeCertifies2.LostFocus
        CTL_LOSTFOCUS_COLOR_FORM(DoneeCertifies2)
    End Sub
    ''' <summary>
    ''' Free text: no key filter and no check on leave, only focus colouring.
    ''' </summary>
    Private Sub DescribeTheGoodAndServices_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles DescribeTheGoodAndServices.GotFocus
        CTL_GOTFOCUS_COLOR(DescribeTheGoodAndServices)
    End Sub
    Private Sub DescribeTheGoodAndServices_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles DescribeTheGoodAndServices.LostFocus
        CTL_LOSTFOCUS_COLOR_FORM(DescribeTheGoodAndServices)
    End Sub

    Private Sub IfCheck_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles IfCheck.GotFocus
        CTL_GOTFOCUS_COLOR(IfCheck)
    End Sub
    ''' <summary>
    ''' IfCheck is a stand-alone toggle with the Void key rules. Uppercase X is discarded; Ctrl+S,
    ''' Esc, Backspace and Enter pass through.
    ''' </summary>
    Private Sub IfCheck_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles IfCheck.KeyPress
        If Asc(e.KeyChar) = 88 Then
            e.KeyChar = Chr(0)
        ElseIf Asc(e.KeyChar) = 19 Or Asc(e.KeyChar) = 27 Or Asc(e.KeyChar) = 8 Or Asc(e.KeyChar) = 13 Then
            Exit Sub
        Else
            e.KeyChar = "X"
            IfCheck.Text = mouse_click(IfCheck.Text)
        End If
    End Sub
    ''' <summary>
    ''' The mark boxes use CTL_LOSTFOCUS_COLOR rather than the _FORM variant, then trim their text.
    ''' </summary>
    Private Sub IfCheck_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles IfCheck.LostFocus
        CTL_LOSTFOCUS_COLOR(IfCheck)
        IfCheck.Text = IfCheck.Text.Trim
    End Sub
    Private Sub IfCheck_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles IfCheck.MouseUp
        If e.Button = Windows.Forms.MouseButtons.Left Then
            IfCheck.Text = mouse_click(IfCheck.Text)
        End If
    End Sub
    Private Sub UnderTheLaw_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles UnderTheLaw.GotFocus
        CTL_GOTFOCUS_COLOR(UnderTheLaw)
    End Sub
    ''' <summary>
    ''' UnderTheLaw repeats IfCheck's rules exactly and clears no other box when it is toggled.
    ''' </summary>
    Private Sub UnderTheLaw_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles UnderTheLaw.KeyPress
        If Asc(e.KeyChar) = 88 Then
            e.KeyChar = Chr(0)
        ElseIf Asc(e.KeyChar) = 19 Or Asc(e.KeyChar) = 27 Or Asc(e.KeyChar) = 8 Or Asc(e.KeyChar) = 13 Then
            Exit Sub
        Else
            e.KeyChar = "X"
            UnderTheLaw.Text = mouse_click(UnderTheLaw.Text)
        End If
    End Sub
    Private Sub UnderTheLaw_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles UnderTheLaw.LostFocus
        CTL_LOSTFOCUS_COLOR(UnderTheLaw)
        UnderTheLaw.Text = UnderTheLaw.Text.Trim
    End Sub
    ''' <summary>
    ''' The last mark box on the form. A left click passes its current text to mouse_click, the same
    ''' as the keyboard path above.
    ''' </summary>
    Private Sub UnderTheLaw_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles UnderTheLaw.MouseUp
        If e.Button = Windows.Forms.MouseButtons.Left Then
            UnderTheLaw.Text = mouse_click(UnderTheLaw.Text)
        End If
    End Sub
End Class
