''' <summary>
''' Data-entry form for one Form 1097-BTC. It has no border, so PictureBox1 acts as its title bar and
''' bt_close as its close button. Filer and recipient boxes are read-only and filled by
''' ShowInformationForm; each other box is named as its column, so Save writes it back.
''' </summary>
Public Class Frm1097BTC
    ''' <summary>
    ''' Only a left-button press starts a move; other buttons do nothing here. The form has no
    ''' border, so this handler is the only thing that lets the user drag it by PictureBox1.
    ''' </summary>
    Private Sub PictureBox1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox1.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            ReleaseCapture()
            ' &HA1 is the Win32 WM_NCLBUTTONDOWN message and 2 is HTCAPTION. Windows therefore
            ' treats the press as if it landed on a caption bar and runs its own move loop.
            ' ReleaseCapture on the line above first gives up the mouse capture PictureBox1 took
            ' when it was pressed, so that capture cannot hold back the messages the move needs.
            Call SendMessage(Me.Handle.ToInt32, &HA1, 2, 0)
        End If
    End Sub

    ''' <summary>
    ''' IDFORM and treenode are not declared in this class; whatever they hold at click time is
    ''' passed straight to bt_save_Form. Boxes are matched to columns by name, so renaming a control
    ''' on this form breaks that match for its value.
    ''' </summary>
    Private Sub Save_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Save.Click
        bt_save_Form(IDFORM, treenode.Text)
    End Sub
    ''' <summary>
    ''' The whole form is handed to BlankForm, so which boxes are emptied, read-only filer and
    ''' recipient boxes included, is decided there and not in this class.
    ''' </summary>
    Private Sub Reset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Reset.Click
        BlankForm(Me)
    End Sub
    ''' <summary>
    ''' closeform and bt_close make the same CloseCurrentForm call, so a change to how the form
    ''' closes has to go into both handlers or into the shared helper.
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
    ''' Keyboard toggle for Void. The codes are ASCII: 88 is uppercase X, 19 is Ctrl+S, 27 is Esc, 8
    ''' is Backspace and 13 is Enter. Any other key, such as a space, a digit or a letter, falls to
    ''' the Else branch and acts like a left click.
    ''' </summary>
    Private Sub Void_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Void.KeyPress
        ' Only uppercase X is swallowed without a toggle. Lowercase x is code 120, so it reaches
        ' the Else branch and toggles like any other key.
        If Asc(e.KeyChar) = 88 Then
            e.KeyChar = Chr(0)
        ElseIf Asc(e.KeyChar) = 19 Or Asc(e.KeyChar) = 27 Or Asc(e.KeyChar) = 8 Or Asc(e.KeyChar) = 13 Then
            Exit Sub
        Else
            ' The key is replaced by X, and the toggle itself is the same mouse_click call that
            ' the MouseUp handler makes, so keyboard and mouse go through one path.
            e.KeyChar = "X"
            Void.Text = mouse_click(Void.Text)
        End If
    End Sub
    ''' <summary>
    ''' The text is trimmed on leave, so Save gets the mark without surrounding spaces, whatever the
    ''' key and mouse handlers left in the box.
    ''' </summary>
    Private Sub Void_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Void.LostFocus
        CTL_LOSTFOCUS_COLOR(Void)
        Void.Text = Void.Text.Trim
    End Sub
    ''' <summary>
    ''' A right or middle click releases without changing the box. Unlike the paired boxes below,
    ''' Void passes its current text to mouse_click.
    ''' </summary>
    Private Sub Void_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Void.MouseUp
        If e.Button = Windows.Forms.MouseButtons.Left Then
            Void.Text = mouse_click(Void.Text)
        End If
    End Sub

    ' IssuerOfBondOrItsAgent, AnEntity: a mark in one clears the other.
    Private Sub IssuerOfBondOrItsAgent_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles IssuerOfBondOrItsAgent.GotFocus
        CTL_GOTFOCUS_COLOR(IssuerOfBondOrItsAgent)
    End Sub
    ''' <summary>
    ''' Unlike Void, this handler does not let Backspace (8) through. Backspace reaches the Else
    ''' branch, is turned into X, toggles this box and clears AnEntity. Only Ctrl+S, Esc and Enter
    ''' pass untouched.
    ''' </summary>
    Private Sub IssuerOfBondOrItsAgent_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles IssuerOfBondOrItsAgent.KeyPress
        If Asc(e.KeyChar) = 88 Then
            e.KeyChar = Chr(0)
        ElseIf Asc(e.KeyChar) = 19 Or Asc(e.KeyChar) = 27 Or Asc(e.KeyChar) = 13 Then
            Exit Sub
        Else
            e.KeyChar = "X"
            ' Emptying AnEntity before the toggle is what keeps the pair rule when the keyboard is
            ' used; without this line, both boxes could end up marked.
            AnEntity.Text = ""
            IssuerOfBondOrItsAgent.Text = mouse_click(IssuerOfBondOrItsAgent.Text)
        End If
    End Sub
    Private Sub IssuerOfBondOrItsAgent_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles IssuerOfBondOrItsAgent.LostFocus
        CTL_LOSTFOCUS_COLOR(IssuerOfBondOrItsAgent)
        IssuerOfBondOrItsAgent.Text = IssuerOfBondOrItsAgent.Text.Trim
    End Sub
    ''' <summary>
    ''' Left click only. Both boxes are emptied before mouse_click is called, so the result does not
    ''' depend on what this box held before. The KeyPress path, by contrast, passes the current text
    ''' in.
    ''' </summary>
    Private Sub IssuerOfBondOrItsAgent_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles IssuerOfBondOrItsAgent.MouseUp
        If e.Button = Windows.Forms.MouseButtons.Left Then
            IssuerOfBondOrItsAgent.Text = ""
            AnEntity.Text = ""
            IssuerOfBondOrItsAgent.Text = mouse_click(IssuerOfBondOrItsAgent.Text)
        End If
    End Sub
    Private Sub AnEntity_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles AnEntity.GotFocus
        CTL_GOTFOCUS_COLOR(AnEntity)
    End Sub
    ''' <summary>
    ''' Mirror of IssuerOfBondOrItsAgent_KeyPress with the roles swapped. Backspace toggles here
    ''' too, and the partner box is cleared before this one is toggled.
    ''' </summary>
    Private Sub AnEntity_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles AnEntity.KeyPress
        If Asc(e.KeyChar) = 88 Then
            e.KeyChar = Chr(0)
        ElseIf Asc(e.KeyChar) = 19 Or Asc(e.KeyChar) = 27 Or Asc(e.KeyChar) = 13 Then
            Exit Sub
        Else
            e.KeyChar = "X"
            IssuerOfBondOrItsAgent.Text = ""
            AnEntity.Text = mouse_click(AnEntity.Text)
        End If
    End Sub
    Private Sub AnEntity_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles AnEntity.LostFocus
        CTL_LOSTFOCUS_COLOR(AnEntity)
        AnEntity.Text = AnEntity.Text.Trim
    End Sub
    ''' <summary>
    ''' Mirror of the IssuerOfBondOrItsAgent click: both boxes are emptied, then AnEntity is given
    ''' mouse_click's result for its emptied text.
    ''' </summary>
    Private Sub AnEntity_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles AnEntity.MouseUp
        If e.Button = Windows.Forms.MouseButtons.Left Then
            AnEntity.Text = ""
            IssuerOfBondOrItsAgent.Text = ""
            AnEntity.Text = mouse_click(AnEntity.Text)
        End If
    End Sub

    Private Sub BondIssueMM_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles BondIssueMM.GotFocus
        CTL_GOTFOCUS_COLOR(BondIssueMM)
    End Sub
    ''' <summary>
    ''' Digits (48 to 57), the period (46) and Backspace (8) pass; any other character, such as a
    ''' slash, a dash or Esc, is dropped by setting KeyChar to Chr(0). The same filter guards every
    ''' date and amount box on this form.
    ''' </summary>
    Private Sub BondIssueMM_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles BondIssueMM.KeyPress
        ' For example, typing 0, 3, /, 1 leaves 031 because the slash (47) is dropped. A period is
        ' still accepted in a month box, so judging the value is left to checkMonth on leave.
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 8 Then Exit Sub
        e.KeyChar = Chr(0)
    End Sub
    ''' <summary>
    ''' Text boxes use the _FORM colour helper, while the mark boxes use CTL_LOSTFOCUS_COLOR.
    ''' checkMonth receives the control itself and runs only when focus leaves, so nothing is
    ''' checked while the user is still typing.
    ''' </summary>
    Private Sub BondIssueMM_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles BondIssueMM.LostFocus
        CTL_LOSTFOCUS_COLOR_FORM(BondIssueMM)
        checkMonth(BondIssueMM)
    End Sub
    Private Sub BondIssueDD_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles BondIssueDD.GotFocus
        CTL_GOTFOCUS_COLOR(BondIssueDD)
    End Sub
    Private Sub BondIssueDD_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles BondIssueDD.KeyPress
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 8 Then Exit Sub
        e.KeyChar = Chr(0)
    End Sub
    ''' <summary>
    ''' Same pattern as the month box. checkDay is handed only the day box.
    ''' </summary>
    Private Sub BondIssueDD_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles BondIssueDD.LostFocus
        CTL_LOSTFOCUS_COLOR_FORM(BondIssueDD)
        checkDay(BondIssueDD)
    End Sub
    Private Sub BondIssueYYYY_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles BondIssueYYYY.GotFocus
        CTL_GOTFOCUS_COLOR(BondIssueYYYY)
    End Sub
    Private Sub BondIssueYYYY_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles BondIssueYYYY.KeyPress
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 8 Then Exit Sub
        e.KeyChar = Chr(0)
    End Sub
    ''' <summary>
    ''' checkYear runs on every leave, even when the year box was left empty.
    ''' </summary>
    Private Sub BondIssueYYYY_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles BondIssueYYYY.LostFocus
        CTL_LOSTFOCUS_COLOR_FORM(BondIssueYYYY)
        checkYear(BondIssueYYYY)
    End Sub

    ''' <summary>
    ''' The maturity date boxes repeat the bond-issue date handlers exactly: the same key filter,
    ''' the same colour helpers and the same checkMonth, checkDay and checkYear calls on leave.
    ''' </summary>
    Private Sub MaturityMM_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles MaturityMM.GotFocus
        CTL_GOTFOCUS_COLOR(MaturityMM)
    End Sub
    Private Sub MaturityMM_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles MaturityMM.KeyPress
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 8 Then Exit Sub
        e.KeyChar = Chr(0)
    End Sub
    Private Sub MaturityMM_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles MaturityMM.LostFocus
        CTL_LOSTFOCUS_COLOR_FORM(MaturityMM)
        checkMonth(MaturityMM)
    End Sub
    Private Sub MaturityDD_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles MaturityDD.GotFocus
        CTL_GOTFOCUS_COLOR(MaturityDD)
    End Sub
    Private Sub MaturityDD_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles MaturityDD.KeyPress
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 8 Then Exit Sub
        e.KeyChar = Chr(0)
    End Sub
    Private Sub MaturityDD_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles MaturityDD.LostFocus
        CTL_LOSTFOCUS_COLOR_FORM(MaturityDD)
        checkDay(MaturityDD)
    End Sub
    Private Sub MaturityYYYY_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles MaturityYYYY.GotFocus
        CTL_GOTFOCUS_COLOR(MaturityYYYY)
    End Sub
    Private Sub MaturityYYYY_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles MaturityYYYY.KeyPress
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 8 Then Exit Sub
        e.KeyChar = Chr(0)
    End Sub
    Private Sub MaturityYYYY_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles MaturityYYYY.LostFocus
        CTL_LOSTFOCUS_COLOR_FORM(MaturityYYYY)
        checkYear(MaturityYYYY)
    End Sub

    ''' <summary>
    ''' CUSIPNo, Code, BondIssuerEIN and BondIssuerName have no KeyPress filter, so any character
    ''' can be typed. Only focus colouring is applied, and nothing is checked or trimmed when they
    ''' lose focus.
    ''' </summary>
    Private Sub CUSIPNo_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles CUSIPNo.GotFocus
        CTL_GOTFOCUS_COLOR(CUSIPNo)
    End Sub
    Private Sub CUSIPNo_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles CUSIPNo.LostFocus
        CTL_LOSTFOCUS_COLOR_FORM(CUSIPNo)
    End Sub
    Private Sub Code_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Code.GotFocus
        CTL_GOTFOCUS_COLOR(Code)
    End Sub
    Private Sub Code_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Code.LostFocus
        CTL_LOSTFOCUS_COLOR_FORM(Code)
    End Sub
    Private Sub BondIssuerEIN_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles BondIssuerEIN.GotFocus
        CTL_GOTFOCUS_COLOR(BondIssuerEIN)
    End Sub
    Private Sub BondIssuerEIN_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles BondIssuerEIN.LostFocus
        CTL_LOSTFOCUS_COLOR_FORM(BondIssuerEIN)
    End Sub
    Private Sub BondIssuerName_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles BondIssuerName.GotFocus
        CTL_GOTFOCUS_COLOR(BondIssuerName)
    End Sub
    Private Sub BondIssuerName_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles BondIssuerName.LostFocus
        CTL_LOSTFOCUS_COLOR_FORM(BondIssuerName)
    End Sub

    Private Sub StatedPrincipal_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles StatedPrincipal.GotFocus
        CTL_GOTFOCUS_COLOR(StatedPrincipal)
    End Sub
    ''' <summary>
    ''' Amount box with the same digit, period and Backspace filter as the date boxes, so typing
    ''' 12,500.75 leaves 12500.75 once the comma is dropped.
    ''' </summary>
    Private Sub StatedPrincipal_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles StatedPrincipal.KeyPress
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 8 Then Exit Sub
        e.KeyChar = Chr(0)
    End Sub
    ''' <summary>
    ''' change_number is handed the control on every leave, so an amount box left empty reaches it
    ''' too.
    ''' </summary>
    Private Sub StatedPrincipal_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles StatedPrincipal.LostFocus
        CTL_LOSTFOCUS_COLOR_FORM(StatedPrincipal)
        change_number(StatedPrincipal)
    End Sub

    Private Sub AllowanceDateCredit4a_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles AllowanceDateCredit4a.GotFocus
        CTL_GOTFOCUS_COLOR(AllowanceDateCredit4a)
    End Sub
    ''' <summary>
    ''' The four AllowanceDateCredit boxes are handled as amounts, not dates. They use the numeric
    ''' filter and change_number, and never checkMonth, checkDay or checkYear.
    ''' </summary>
    Private Sub AllowanceDateCredit4a_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles AllowanceDateCredit4a.KeyPress
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 8 Then Exit Sub
        e.KeyChar = Chr(0)
    End Sub
    Private Sub AllowanceDateCredit4a_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles AllowanceDateCredit4a.LostFocus
        CTL_LOSTFOCUS_COLOR_FORM(AllowanceDateCredit4a)
        change_number(AllowanceDateCredit4a)
    End Sub
    Private Sub AllowanceDateCredit4b_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles AllowanceDateCredit4b.GotFocus
        CTL_GOTFOCUS_COLOR(AllowanceDateCredit4b)
    End Sub
    Private Sub AllowanceDateCredit4b_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles AllowanceDateCredit4b.KeyPress
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 8 Then Exit Sub
        e.KeyChar = Chr(0)
    End Sub
    Private Sub AllowanceDateCredit4b_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles AllowanceDateCredit4b.LostFocus
        CTL_LOSTFOCUS_COLOR_FORM(AllowanceDateCredit4b)
        change_number(AllowanceDateCredit4b)
    End Sub
    Private Sub AllowanceDateCredit4c_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles AllowanceDateCredit4c.GotFocus
        CTL_GOTFOCUS_COLOR(AllowanceDateCredit4c)
    End Sub
    Private Sub AllowanceDateCredit4c_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles AllowanceDateCredit4c.KeyPress
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 8 Then Exit Sub
        e.KeyChar = Chr(0)
    End Sub
    Private Sub AllowanceDateCredit4c_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles AllowanceDateCredit4c.LostFocus
        CTL_LOSTFOCUS_COLOR_FORM(AllowanceDateCredit4c)
        change_number(AllowanceDateCredit4c)
    End Sub
    Private Sub AllowanceDateCredit4d_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles AllowanceDateCredit4d.GotFocus
        CTL_GOTFOCUS_COLOR(AllowanceDateCredit4d)
    End Sub
    Private Sub AllowanceDateCredit4d_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles AllowanceDateCredit4d.KeyPress
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 8 Then Exit Sub
        e.KeyChar = Chr(0)
    End Sub
    ''' <summary>
    ''' Last of the four. Each of these handlers names its own control, so copying one for a new box
    ''' means changing all three control references in the copy.
    ''' </summary>
    Private Sub AllowanceDateCredit4d_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles AllowanceDateCredit4d.LostFocus
        CTL_LOSTFOCUS_COLOR_FORM(AllowanceDateCredit4d)
        change_number(AllowanceDateCredit4d)
    End Sub
End Class
