' Handles the entry boxes of FrmW2 and its load step, routing each box's focus colouring, number
' handling and left-click toggling through the shared ObjFrm helper. When the wages box loses
' focus, its amount fills four derived boxes: a capped wage with 6.2% of it, and an uncapped wage
' with 1.45% of it. The key filters on the amount boxes let only digits, the point and backspace
' through. On load, Frame1_1 is shown according to radio buttons on FormPrintForm and FormPrintW2,
' so those forms must already exist with their choice set.
Partial Public Class FrmW2
    Inherits System.Windows.Forms.Form

    Private Sub WagesTipsOtherCompensation_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles WagesTipsOtherCompensation.LostFocus
        ' An empty box leaves all four derived boxes as they were.
        ' Text that is no number, such as a lone "." the key filter lets through or pasted
        ' letters, is rejected: the box is cleared.
        If Not IsNumeric(WagesTipsOtherCompensation.Text) Then WagesTipsOtherCompensation.Text = ""
        ' Trim: under Mono a box can lose focus before GotFocus has trimmed a new form's " " (a MsgBox from the box left).
        If Trim(WagesTipsOtherCompensation.Text) <> "" Then
            ' Above the cap the tax is fixed: 6324.00 is 6.2% of 102000. For example, 150000 gives
            ' wages 102000.00 and tax 6324.00.
            If CDbl(Me.WagesTipsOtherCompensation.Text) > 102000 Then
                SocialSecurityWages.Text = "102000.00"
                SocialSecurityTaxWithheld.Text = FormatNumber(6324.0, 2, , , 0)
            Else
                ' The last FormatNumber argument 0 turns off digit grouping, so the text has no
                ' thousands separators and Double.Parse can read it back. For example, 50000
                ' becomes "50000.00", giving a tax of 3100.00.
                SocialSecurityWages.Text = FormatNumber(Me.WagesTipsOtherCompensation.Text, 2, , , 0)
                SocialSecurityTaxWithheld.Text = FormatNumber(Double.Parse(SocialSecurityWages.Text) * 6.2 / 100, 2, , , 0)
            End If
            ' This has no cap: 150000 gives 150000.00 and a tax of 2175.00.
            MedicareWagesAndTips.Text = FormatNumber(Me.WagesTipsOtherCompensation.Text, 2, , , 0)
            MedicareTaxWithheld.Text = FormatNumber(Double.Parse(MedicareWagesAndTips.Text) * 1.45 / 100, 2, , , 0)
        End If
        ' These two calls run on every exit, even when the box was empty or just cleared, and only
        ' after the derived boxes have been read from the box's text.
        ObjFrm.CTL_LOSTFOCUS_COLOR_FORM(WagesTipsOtherCompensation)
        ObjFrm.change_number(Me.WagesTipsOtherCompensation)
    End Sub

    Private Sub Void_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Void.MouseUp
        ' Only a left click replaces the text with what ObjFrm.mouse_click returns for it; other
        ' buttons leave the box unchanged.
        If e.Button = Windows.Forms.MouseButtons.Left Then
            Me.Void.Text = ObjFrm.mouse_click(Me.Void.Text)
        End If
    End Sub

    Private Sub AllocatedTips_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles AllocatedTips.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(Me.AllocatedTips)
    End Sub

    Private Sub AllocatedTips_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles AllocatedTips.KeyPress
        ' only numbers and point example 10.25 allow

        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57 Or Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 8) Then
        Else
            ' Codes 48 to 57 are the digits, 46 is the point and 8 is backspace. And binds tighter
            ' than Or, so the test reads as intended. Setting the key to Chr(0) drops the
            ' keystroke. Several points can still be typed.
            e.KeyChar = Chr(0)
        End If
    End Sub


    Private Sub AllocatedTips_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles AllocatedTips.LostFocus
        ' Unlike the wages box, nothing is validated or derived here; the text goes straight to
        ' ObjFrm.change_number.
        ObjFrm.CTL_LOSTFOCUS_COLOR_FORM(Me.AllocatedTips)
        ObjFrm.change_number(Me.AllocatedTips)
    End Sub

    Private Sub AdvanceEICPayment_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles AdvanceEICPayment.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(AdvanceEICPayment)
    End Sub

    Private Sub AdvanceEICPayment_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles AdvanceEICPayment.KeyPress
        ' only numbers and point example 10.25 allow

        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57 Or Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 8) Then
        Else
            ' Same filter as AllocatedTips: any key other than a digit, the point or backspace
            ' becomes Chr(0) and is dropped.
            e.KeyChar = Chr(0)
        End If
    End Sub


    Private Sub AdvanceEICPayment_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles AdvanceEICPayment.LostFocus
        ' The call order matches the wages box: restore colour first, then ObjFrm.change_number.
        ObjFrm.CTL_LOSTFOCUS_COLOR_FORM(AdvanceEICPayment)
        ObjFrm.change_number(Me.AdvanceEICPayment)
    End Sub


    Private Sub RetirementPlan_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles RetirementPlan.MouseUp
        If e.Button = Windows.Forms.MouseButtons.Left Then
            Me.RetirementPlan.Text = ObjFrm.mouse_click(Me.RetirementPlan.Text)
        End If
    End Sub

    Private Sub ThirdPartySickPay_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ThirdPartySickPay.MouseUp
        If e.Button = Windows.Forms.MouseButtons.Left Then
            Me.ThirdPartySickPay.Text = ObjFrm.mouse_click(Me.ThirdPartySickPay.Text)
        End If
    End Sub


    Private Sub StatutoryEmployee_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles StatutoryEmployee.MouseUp
        If e.Button = Windows.Forms.MouseButtons.Left Then
            Me.StatutoryEmployee.Text = ObjFrm.mouse_click(Me.StatutoryEmployee.Text)
        End If
    End Sub

    Private Sub ControlNumber_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ControlNumber.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(ControlNumber)
    End Sub

    Private Sub ControlNumber_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ControlNumber.LostFocus
        ' This is a text field, so only the colour is restored, with no number handling.
        ObjFrm.CTL_LOSTFOCUS_COLOR_FORM(ControlNumber)
    End Sub

    Private Sub EmployersStateIDNumber1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles EmployersStateIDNumber1.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(EmployersStateIDNumber1)
    End Sub


    Private Sub EmployersStateIDNumber1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles EmployersStateIDNumber1.LostFocus
        ObjFrm.CTL_LOSTFOCUS_COLOR_FORM(EmployersStateIDNumber1)
    End Sub


    Private Sub FrmW2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Checking either radio button is enough to show Frame1_1. The value is read once at load,
        ' so a later change on either print form has no effect until the form loads again.
        If FormPrintForm.RadioPreFormatted.Checked = True Or FormPrintW2.RadioPreFormatted.Checked = True Then
            Frame1_1.Visible = True
        Else
            Frame1_1.Visible = False
        End If
    End Sub
End Class
