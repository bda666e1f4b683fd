''' <summary>
''' Runs a data-entry form whose fields are handled almost entirely by the shared ObjFrm helper.
''' Each handled field calls CTL_GOTFOCUS_COLOR when it gains focus and a lost-focus colouring
''' routine when it loses it; amount fields are then passed to change_number, and the three date
''' parts go to checkDay, checkMonth and checkYear. Amount and date boxes accept only digits, the
''' decimal point and backspace from the keyboard. The Corrected box takes no free text: its keys
''' and left clicks go through mouse_click instead. Save, Reset and both close buttons pass the form
''' to ObjFrm routines, and loading shows or hides two frames depending on a radio button on
''' FormPrintForm.
''' </summary>
Public Class FrmW2G

    ''' <summary>
    ''' Lets the user drag the borderless form by this picture box, using the standard Win32 move
    ''' technique.
    ''' </summary>
    Private Sub PictureBox1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox1.MouseDown

        If e.Button = MouseButtons.Left Then

            ' Mouse capture must be released first, or the following message cannot start the
            ' drag.
            ObjFrm.ReleaseCapture()
            ' &HA1 is WM_NCLBUTTONDOWN and 2 is HTCAPTION, so Windows treats the press as a click
            ' on a title bar and moves the window with the mouse.
            Call ObjFrm.SendMessage(Me.Handle.ToInt32, &HA1, 2, 0)

        End If

    End Sub

    Private Sub Save_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Save.Click
        ' Saving needs both the form's IDFORM and the text of ObjFrm.treenode, so that node must
        ' be set before Save is clicked.
        Call ObjFrm.bt_save_Form(Me.IDFORM, ObjFrm.treenode.Text)
    End Sub

    Private Sub Corrected_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Corrected.GotFocus
        Call ObjFrm.CTL_GOTFOCUS_COLOR(Me.Corrected)
    End Sub

    Private Sub Corrected_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Corrected.KeyPress


        ' Code 88 is an uppercase "X" typed directly; replacing it with Chr(0) means no character
        ' is inserted.
        If Asc(e.KeyChar) = 88 Then
            e.KeyChar = Chr(0)
        ElseIf Asc(e.KeyChar) = 19 Or Asc(e.KeyChar) = 27 Or Asc(e.KeyChar) = 8 Or Asc(e.KeyChar) = 13 Then

        Else
            ' Any other key is rewritten to "X", and the text is then passed to mouse_click, the
            ' same routine the left-click handler uses. Typing and clicking therefore change this
            ' field in the same way.
            e.KeyChar = "X"
            Me.Corrected.Text = ObjFrm.mouse_click(Me.Corrected.Text)
        End If
    End Sub

    Private Sub Corrected_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Corrected.LostFocus
        ' Unlike the other fields, this box uses CTL_LOSTFOCUS_COLOR rather than
        ' CTL_LOSTFOCUS_COLOR_FORM.
        Call ObjFrm.CTL_LOSTFOCUS_COLOR(Me.Corrected)
        ' Trimming on exit removes any leading or trailing spaces left after the mouse_click
        ' rewrites.
        Me.Corrected.Text = Me.Corrected.Text.Trim()
    End Sub

    Private Sub Corrected_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Corrected.MouseUp
        If e.Button = MouseButtons.Left Then
            ' Only the left button changes the value; right and middle clicks leave the text as it
            ' is.
            Me.Corrected.Text = ObjFrm.mouse_click(Me.Corrected.Text)
        End If
    End Sub

    Private Sub Cashier_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Cashier.GotFocus
        Call ObjFrm.CTL_GOTFOCUS_COLOR(Me.Cashier)
    End Sub

    Private Sub Cashier_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Cashier.LostFocus
        ' Plain text fields such as this one get colour handling only on exit, with no value check
        ' or reformatting.
        Call ObjFrm.CTL_LOSTFOCUS_COLOR_FORM(Me.Cashier)
    End Sub

    Private Sub FederalIncomeTaxWithheld_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles FederalIncomeTaxWithheld.GotFocus
        Call ObjFrm.CTL_GOTFOCUS_COLOR(Me.FederalIncomeTaxWithheld)
    End Sub

    Private Sub FederalIncomeTaxWithheld_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles FederalIncomeTaxWithheld.KeyPress

        ' Allows digits 0-9 (48-57), "." (46) and Backspace (8). For example, typing "12.50" goes
        ' through, while "-" (45) or "," is replaced with Chr(0) and dropped, so a negative amount
        ' cannot be typed.
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 8 Then
        Else
            e.KeyChar = Chr(0)
        End If


    End Sub

    Private Sub FederalIncomeTaxWithheld_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles FederalIncomeTaxWithheld.LostFocus
        ' Colour is restored before change_number runs, so the number is reformatted after the
        ' visual state changes.
        Call ObjFrm.CTL_LOSTFOCUS_COLOR_FORM(Me.FederalIncomeTaxWithheld)
        Call ObjFrm.change_number(Me.FederalIncomeTaxWithheld)
    End Sub

    Private Sub FirstID_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles FirstID.GotFocus
        Call ObjFrm.CTL_GOTFOCUS_COLOR(Me.FirstID)
    End Sub

    Private Sub FirstID_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles FirstID.LostFocus
        Call ObjFrm.CTL_LOSTFOCUS_COLOR_FORM(Me.FirstID)
    End Sub

    Private Sub GrossWinnings_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles GrossWinnings.GotFocus
        Call ObjFrm.CTL_GOTFOCUS_COLOR(Me.GrossWinnings)
    End Sub

    Private Sub GrossWinnings_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles GrossWinnings.KeyPress
        ' Uses the same digit, decimal point and backspace filter as the other amount boxes.
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 8 Then
        Else
            e.KeyChar = Chr(0)
        End If
    End Sub

    Private Sub GrossWinnings_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles GrossWinnings.LostFocus
        Call ObjFrm.CTL_LOSTFOCUS_COLOR_FORM(Me.GrossWinnings)
        ' The amount is normalised by change_number only when focus leaves the box, not while
        ' typing.
        Call ObjFrm.change_number(Me.GrossWinnings)
    End Sub

    Private Sub Race_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Race.GotFocus
        Call ObjFrm.CTL_GOTFOCUS_COLOR(Me.Race)
    End Sub

    Private Sub Race_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Race.LostFocus
        ' Text fields from here on only switch colour when focus moves and do no validation.
        Call ObjFrm.CTL_LOSTFOCUS_COLOR_FORM(Me.Race)
    End Sub

    Private Sub SecondID_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles SecondID.GotFocus
        Call ObjFrm.CTL_GOTFOCUS_COLOR(Me.SecondID)
    End Sub

    Private Sub SecondID_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles SecondID.LostFocus
        Call ObjFrm.CTL_LOSTFOCUS_COLOR_FORM(Me.SecondID)
    End Sub

    Private Sub StateIncomeTaxWithheld_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles StateIncomeTaxWithheld.GotFocus
        Call ObjFrm.CTL_GOTFOCUS_COLOR(Me.StateIncomeTaxWithheld)
    End Sub

    Private Sub StateIncomeTaxWithheld_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles StateIncomeTaxWithheld.KeyPress

        ' Uses the same key filter as the other amount fields.
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 8 Then
        Else
            e.KeyChar = Chr(0)
        End If


    End Sub

    Private Sub StateIncomeTaxWithheld_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles StateIncomeTaxWithheld.LostFocus
        Call ObjFrm.CTL_LOSTFOCUS_COLOR_FORM(Me.StateIncomeTaxWithheld)
        ' Runs change_number on exit, in the same order as the other amount fields: colour first,
        ' then number.
        Call ObjFrm.change_number(Me.StateIncomeTaxWithheld)
    End Sub

    Private Sub StatePayerOfStateIdentificationNo_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles StatePayerOfStateIdentificationNo.GotFocus
        Call ObjFrm.CTL_GOTFOCUS_COLOR(Me.StatePayerOfStateIdentificationNo)
    End Sub

    Private Sub StatePayerOfStateIdentificationNo_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles StatePayerOfStateIdentificationNo.LostFocus
        Call ObjFrm.CTL_LOSTFOCUS_COLOR_FORM(Me.StatePayerOfStateIdentificationNo)
    End Sub

    Private Sub Transaction_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Transaction.GotFocus
        Call ObjFrm.CTL_GOTFOCUS_COLOR(Me.Transaction)
    End Sub

    Private Sub Transaction_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Transaction.LostFocus
        Call ObjFrm.CTL_LOSTFOCUS_COLOR_FORM(Me.Transaction)
    End Sub

    Private Sub TypeOfWager_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TypeOfWager.GotFocus
        Call ObjFrm.CTL_GOTFOCUS_COLOR(Me.TypeOfWager)
    End Sub

    Private Sub TypeOfWager_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TypeOfWager.LostFocus
        Call ObjFrm.CTL_LOSTFOCUS_COLOR_FORM(Me.TypeOfWager)
    End Sub

    Private Sub WinnerOfTaxpayerIdentificationNo_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles WinnerOfTaxpayerIdentificationNo.GotFocus
        Call ObjFrm.CTL_GOTFOCUS_COLOR(Me.WinnerOfTaxpayerIdentificationNo)
    End Sub

    Private Sub WinnerOfTaxpayerIdentificationNo_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles WinnerOfTaxpayerIdentificationNo.LostFocus
        Call ObjFrm.CTL_LOSTFOCUS_COLOR_FORM(Me.WinnerOfTaxpayerIdentificationNo)
    End Sub

    Private Sub Window_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Window.GotFocus
        Call ObjFrm.CTL_GOTFOCUS_COLOR(Me.Window)
    End Sub

    Private Sub Window_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Window.LostFocus
        Call ObjFrm.CTL_LOSTFOCUS_COLOR_FORM(Me.Window)
    End Sub

    Private Sub DateWon_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles DateWon.GotFocus
        Call ObjFrm.CTL_GOTFOCUS_COLOR(Me.DateWon)
    End Sub

    Private Sub DateWon_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles DateWon.KeyPress
        ' The date boxes share the amount filter, so "." is accepted here as well as digits.
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 8 Then
        Else
            e.KeyChar = Chr(0)
        End If
    End Sub

    Private Sub DateWon_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles DateWon.LostFocus
        Call ObjFrm.CTL_LOSTFOCUS_COLOR_FORM(Me.DateWon)

        ' DateWon holds the day part and is checked by checkDay when the user leaves it.
        Call ObjFrm.checkDay(Me.DateWon)
    End Sub

    Private Sub DateWon1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles DateWon1.GotFocus
        Call ObjFrm.CTL_GOTFOCUS_COLOR(Me.DateWon1)
    End Sub

    Private Sub DateWon1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles DateWon1.KeyPress
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 8 Then
        Else
            e.KeyChar = Chr(0)
        End If
    End Sub

    ''' <summary>
    ''' DateWon1 holds the month part; checkMonth runs after the colour is restored.
    ''' </summary>
    Private Sub DateWon1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles DateWon1.LostFocus

        Call ObjFrm.CTL_LOSTFOCUS_COLOR_FORM(Me.DateWon1)

        Call ObjFrm.checkMonth(Me.DateWon1)
    End Sub

    Private Sub DateWon2_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles DateWon2.GotFocus
        Call ObjFrm.CTL_GOTFOCUS_COLOR(Me.DateWon2)
    End Sub

    Private Sub DateWon2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles DateWon2.KeyPress
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 8 Then
        Else
            e.KeyChar = Chr(0)
        End If
    End Sub

    ''' <summary>
    ''' DateWon2 holds the year part and is checked by checkYear. Each date part is checked on its
    ''' own as focus leaves it, not as a full date.
    ''' </summary>
    Private Sub DateWon2_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles DateWon2.LostFocus

        Call ObjFrm.CTL_LOSTFOCUS_COLOR_FORM(Me.DateWon2)
        ObjFrm.checkYear(Me.DateWon2)
    End Sub

    Private Sub WinningsFromIdentificalWagers_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles WinningsFromIdentificalWagers.GotFocus
        Call ObjFrm.CTL_GOTFOCUS_COLOR(Me.WinningsFromIdentificalWagers)
    End Sub

    Private Sub WinningsFromIdentificalWagers_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles WinningsFromIdentificalWagers.KeyPress
        ' Same key filter as the other amount fields.
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 8 Then
        Else
            e.KeyChar = Chr(0)
        End If
    End Sub

    Private Sub WinningsFromIdentificalWagers_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles WinningsFromIdentificalWagers.LostFocus
        Call ObjFrm.CTL_LOSTFOCUS_COLOR_FORM(Me.WinningsFromIdentificalWagers)
        ' Normalised with change_number, like the other amount boxes.
        Call ObjFrm.change_number(Me.WinningsFromIdentificalWagers)
    End Sub

    ''' <summary>
    ''' closeform and bt_close share the same close path, so any change to closing behaviour belongs
    ''' in CloseCurrentForm.
    ''' </summary>
    Private Sub closeform_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles closeform.Click
        Call ObjFrm.CloseCurrentForm(Me)
    End Sub

    Private Sub bt_close_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles bt_close.Click
        Call ObjFrm.CloseCurrentForm(Me)
    End Sub

    Private Sub Reset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Reset.Click
        ' BlankForm receives the whole form, so clearing covers the form's controls rather than a
        ' fixed list kept here.
        Call ObjFrm.BlankForm(Me)
    End Sub

    ''' <summary>
    ''' FormPrintForm.RadioPreFormatted is read only when the form loads; changing that radio button
    ''' later does not affect a form that is already open.
    ''' </summary>
    Private Sub FrmW2G_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If FormPrintForm.RadioPreFormatted.Checked = True Then
            ' Frame1_1 and Frame1_2 are shown together or hidden together, and never one without
            ' the other.
            Me.Frame1_1.Visible = True
            Me.Frame1_2.Visible = True
        Else
            Me.Frame1_1.Visible = False
            Me.Frame1_2.Visible = False
        End If
    End Sub
End Class
