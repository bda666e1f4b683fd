' Runs an entry screen whose fields fall into groups: mark fields (Void, Corrected,
' TransferReceivedOrWillReceive), numeric amount fields, a day/month/year date, and free-text
' fields. Colouring, number and date checks, saving, blanking and closing are all handed to shared
' routines on ObjFrm. Each field's GotFocus and LostFocus handlers switch its highlight colour,
' and its KeyPress handler filters keys before they reach the text. Setting Void or Corrected
' through these handlers clears the other one. On load, two frames are shown or hidden to match
' the print-style choice on FormPrintForm.
Imports System.Windows.Forms

Public Class Frm1099S

    Private Sub PictureBox1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox1.MouseDown
        ' Only a left press does anything. Mouse capture is released before the message is sent to
        ' the form's own window handle.
        If e.Button = Windows.Forms.MouseButtons.Left Then
            ObjFrm.ReleaseCapture()
            ObjFrm.SendMessage(Me.Handle.ToInt32, &HA1, 2, 0)
        End If
    End Sub

    Private Sub Save_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Save.Click
        ' Saves under this form's IDFORM, labelled with the text of ObjFrm's current tree node.
        ObjFrm.bt_save_Form(Me.IDFORM, ObjFrm.treenode.Text)
    End Sub

    Private Sub closeform_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles closeform.Click
        ObjFrm.CloseCurrentForm(Me)
    End Sub

    Private Sub Reset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Reset.Click
        ' Clearing the fields is left entirely to BlankForm; this handler does nothing else.
        ObjFrm.BlankForm(Me)

    End Sub

    Private Sub Void_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Void.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(Me.Void)

    End Sub

    Private Sub Void_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Void.KeyPress
        ' An uppercase X (88) is swallowed by setting KeyChar to Chr(0), so typing X never adds a
        ' second character to the text.
        If Asc(e.KeyChar) = 88 Then
            e.KeyChar = Chr(0)
            Exit Sub
        End If
        ' Ctrl+S (19), Escape (27) and Enter (13) pass through unchanged. Backspace (8) is not in
        ' this list, so it is turned into X below like any other key.
        If Asc(e.KeyChar) = 19 Or Asc(e.KeyChar) = 27 Or Asc(e.KeyChar) = 13 Then Exit Sub
        ' Any other key is rewritten as X. For example, pressing "a" sends X, clears Corrected,
        ' and replaces Void's text with mouse_click of its current text.
        e.KeyChar = "X"
        ' Clearing Corrected first means the two fields are never both marked by keyboard entry.
        Me.Corrected.Text = ""
        Me.Void.Text = ObjFrm.mouse_click(Me.Void.Text)
    End Sub

    Private Sub Void_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Void.LostFocus
        ObjFrm.CTL_LOSTFOCUS_COLOR(Me.Void)
        ' Trimming on leave strips any padding left around the mark.
        Me.Void.Text = Me.Void.Text.Trim
    End Sub

    Private Sub Void_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Void.MouseUp
        If e.Button = Windows.Forms.MouseButtons.Left Then
            ' Void is emptied before the call, so mouse_click always receives an empty string
            ' here.
            Me.Void.Text = ""
            Me.Corrected.Text = ""
            Me.Void.Text = ObjFrm.mouse_click(Me.Void.Text)
        End If

    End Sub

    Private Sub Corrected_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Corrected.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(Me.Corrected)

    End Sub

    Private Sub Corrected_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Corrected.KeyPress
        ' Same key rules as Void: X is swallowed, the exempt keys pass through, and anything else
        ' becomes X and clears Void.
        If Asc(e.KeyChar) = 88 Then
            e.KeyChar = Chr(0)
            Exit Sub
        End If
        If Asc(e.KeyChar) = 19 Or Asc(e.KeyChar) = 27 Or Asc(e.KeyChar) = 13 Then Exit Sub
        e.KeyChar = "X"
        Me.Void.Text = ""
        Me.Corrected.Text = ObjFrm.mouse_click(Corrected.Text)

    End Sub

    Private Sub Corrected_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Corrected.LostFocus
        ObjFrm.CTL_LOSTFOCUS_COLOR(Me.Corrected)
        Me.Corrected.Text = Me.Corrected.Text.Trim
    End Sub

    Private Sub Corrected_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Corrected.MouseUp
        If e.Button = Windows.Forms.MouseButtons.Left Then
            Me.Void.Text = ""
            ' As in Void_MouseUp, mouse_click always receives an empty string, and Void is cleared
            ' so only Corrected is marked.
            Me.Corrected.Text = ""
            Me.Corrected.Text = ObjFrm.mouse_click(Corrected.Text)
        End If
    End Sub

    Private Sub TransferReceivedOrWillReceive_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TransferReceivedOrWillReceive.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(Me.TransferReceivedOrWillReceive)

    End Sub

    Private Sub TransferReceivedOrWillReceive_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TransferReceivedOrWillReceive.KeyPress
        If Asc(e.KeyChar) = 88 Then
            e.KeyChar = Chr(0)
            Exit Sub
        End If
        ' Unlike Void and Corrected, Backspace (8) is exempt here and reaches the control. This
        ' field also clears no partner field.
        If Asc(e.KeyChar) = 19 Or Asc(e.KeyChar) = 27 Or Asc(e.KeyChar) = 8 Or Asc(e.KeyChar) = 13 Then Exit Sub
        e.KeyChar = "X"
        Me.TransferReceivedOrWillReceive.Text = ObjFrm.mouse_click(Me.TransferReceivedOrWillReceive.Text)

    End Sub

    Private Sub TransferReceivedOrWillReceive_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TransferReceivedOrWillReceive.LostFocus
        ObjFrm.CTL_LOSTFOCUS_COLOR(Me.TransferReceivedOrWillReceive)

    End Sub

    Private Sub TransferReceivedOrWillReceive_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TransferReceivedOrWillReceive.MouseUp
        ' A left click calls mouse_click with the current text, with no clearing first, unlike the
        ' Void and Corrected handlers.
        If e.Button = Windows.Forms.MouseButtons.Left Then Me.TransferReceivedOrWillReceive.Text = ObjFrm.mouse_click(Me.TransferReceivedOrWillReceive.Text)

    End Sub

    Private Sub GrossProceeds_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles GrossProceeds.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(Me.GrossProceeds)

    End Sub

    Private Sub GrossProceeds_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles GrossProceeds.KeyPress
        ' And binds tighter than Or, so this reads as (digit 0–9) Or period (46) Or Backspace (8).
        ' Every other key, including Enter, is suppressed by Chr(0).
        If Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57 Or Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 8 Then Exit Sub
        e.KeyChar = Chr(0)
    End Sub

    Private Sub GrossProceeds_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles GrossProceeds.LostFocus
        ' Amount fields use the _FORM variant of the lost-focus colour. The plain variant is used
        ' only by the three mark fields.
        ObjFrm.CTL_LOSTFOCUS_COLOR_FORM(Me.GrossProceeds)
        ' change_number runs after the colour reset and works on the control itself, not on a copy
        ' of its text.
        ObjFrm.change_number(Me.GrossProceeds)

    End Sub

    Private Sub DD_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles DD.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(Me.DD)

    End Sub

    Private Sub DD_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles DD.KeyPress
        ' Day, month and year share the amount filter, so a period can still be typed; the check
        ' routines called on leave receive whatever was entered.
        If Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57 Or Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 8 Then Exit Sub
        e.KeyChar = Chr(0)
    End Sub

    Private Sub DD_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles DD.LostFocus
        ObjFrm.CTL_LOSTFOCUS_COLOR_FORM(Me.DD)
        ' The day is checked on its own, without reference to the month or year fields.
        ObjFrm.checkDay(Me.DD)

    End Sub

    Private Sub MM_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles MM.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(Me.MM)
    End Sub

    Private Sub MM_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles MM.KeyPress
        If Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57 Or Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 8 Then Exit Sub
        e.KeyChar = Chr(0)

    End Sub

    Private Sub MM_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles MM.LostFocus
        ObjFrm.CTL_LOSTFOCUS_COLOR_FORM(Me.MM)
        ' The month is checked independently of the day and year.
        ObjFrm.checkMonth(Me.MM)
    End Sub

    Private Sub YYYY_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles YYYY.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(Me.YYYY)
    End Sub

    Private Sub YYYY_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles YYYY.KeyPress
        If Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57 Or Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 8 Then Exit Sub
        e.KeyChar = Chr(0)
    End Sub

    Private Sub YYYY_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles YYYY.LostFocus
        ObjFrm.CTL_LOSTFOCUS_COLOR_FORM(Me.YYYY)
        ' The year is checked independently of the day and month.
        ObjFrm.checkYear(Me.YYYY)

    End Sub

    Private Sub AccountNumber_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles AccountNumber.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(Me.AccountNumber)

    End Sub

    Private Sub AccountNumber_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles AccountNumber.LostFocus
        ' Account numbers have no key filter and no check on leave; only the colour changes.
        ObjFrm.CTL_LOSTFOCUS_COLOR_FORM(Me.AccountNumber)

    End Sub

    Private Sub AddressOrLegalDescription_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles AddressOrLegalDescription.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(Me.AddressOrLegalDescription)
        ' The field is given focus again from inside its own GotFocus handler.
        Me.AddressOrLegalDescription.Focus()

    End Sub

    Private Sub AddressOrLegalDescription_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles AddressOrLegalDescription.KeyPress
        If Asc(e.KeyChar) = 13 Then
            ' Enter is sent again as Ctrl+Enter. The original Enter key press is not cancelled, so
            ' the control still receives it as well.
            System.Windows.Forms.SendKeys.Send("^{Enter}")
        End If
    End Sub


    Private Sub AddressOrLegalDescription_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles AddressOrLegalDescription.LostFocus
        ObjFrm.CTL_LOSTFOCUS_COLOR_FORM(Me.AddressOrLegalDescription)

    End Sub

    Private Sub BuyerOfPartOfRealEstateTax_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles BuyerOfPartOfRealEstateTax.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(Me.BuyerOfPartOfRealEstateTax)

    End Sub

    Private Sub BuyerOfPartOfRealEstateTax_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles BuyerOfPartOfRealEstateTax.KeyPress
        If Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57 Or Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 8 Then Exit Sub
        e.KeyChar = Chr(0)
    End Sub

    Private Sub BuyerOfPartOfRealEstateTax_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles BuyerOfPartOfRealEstateTax.LostFocus
        ObjFrm.CTL_LOSTFOCUS_COLOR_FORM(Me.BuyerOfPartOfRealEstateTax)
        ' Filtered and formatted the same way as GrossProceeds.
        ObjFrm.change_number(Me.BuyerOfPartOfRealEstateTax)


    End Sub

    Private Sub bt_close_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt_close.Click
        ' Closes through the same routine as the closeform button.
        ObjFrm.CloseCurrentForm(Me)

    End Sub

    Private Sub Frm1099S_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Reading My.Forms.FormPrintForm uses that form's default instance. Frame1_1 and Frame1_2
        ' are visible only when RadioPreFormatted is checked, and are hidden otherwise.
        If My.Forms.FormPrintForm.RadioPreFormatted.Checked = True Then
            Me.Frame1_1.Visible = True
            Me.Frame1_2.Visible = True
        Else
            Me.Frame1_1.Visible = False
            Me.Frame1_2.Visible = False
        End If

    End Sub

End Class
