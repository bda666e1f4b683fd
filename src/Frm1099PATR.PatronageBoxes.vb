' Sets up the money boxes of a 1099-PATR entry form. Each box's KeyPress handler lets through only
' digits, the decimal point and backspace. Each box's LostFocus handler passes it to the shared
' ObjFrm helper, first to CTL_LOSTFOCUS_COLOR_FORM and then to change_number. Most boxes also go
' to ObjFrm.CTL_GOTFOCUS_COLOR when they gain focus. When the form loads, it reads a print choice
' on another form to decide whether two frames are shown.
Option Strict Off
Option Explicit On
Partial Public Class Frm1099PATR
	Inherits System.Windows.Forms.Form

	Private Sub PatronageDividends_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles PatronageDividends.KeyPress
        ' Asc codes 48 to 57 are '0' to '9', 46 is '.', and 8 is backspace; the empty Then branch
        ' lets those keys through unchanged. For example, typing '7' (code 55) passes, while 'a'
        ' (code 97) or '-' (code 45) falls to Else.
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 8 Then
        Else
            ' Replacing the key with character 0 makes the text box insert nothing, so the
            ' rejected keystroke is dropped.
            e.KeyChar = ChrW(0)
        End If
    End Sub
	Private Sub PatronageDividends_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles PatronageDividends.LostFocus
        ObjFrm.CTL_LOSTFOCUS_COLOR_FORM(PatronageDividends)
        ' Runs after the colour call, and every LostFocus handler below keeps the same order.
        ObjFrm.change_number(PatronageDividends)
    End Sub
	
	'************************** PAGE ONE fields ****************************
	Private Sub PatronOfAmtAdjustment_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles PatronOfAmtAdjustment.GotFocus
		ObjFrm.CTL_GOTFOCUS_COLOR(PatronOfAmtAdjustment)
	End Sub
	Private Sub PatronOfAmtAdjustment_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles PatronOfAmtAdjustment.KeyPress
        ' Uses the same digit, decimal point and backspace filter as PatronageDividends.
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 8 Then
        Else
            e.KeyChar = ChrW(0)
        End If
    End Sub
	Private Sub PatronOfAmtAdjustment_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles PatronOfAmtAdjustment.LostFocus
		ObjFrm.CTL_LOSTFOCUS_COLOR_FORM(PatronOfAmtAdjustment)
		ObjFrm.change_number(PatronOfAmtAdjustment)
	End Sub
	Private Sub PerUnitRetainAllocations_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles PerUnitRetainAllocations.GotFocus
		ObjFrm.CTL_GOTFOCUS_COLOR(PerUnitRetainAllocations)
	End Sub
	Private Sub PerUnitRetainAllocations_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles PerUnitRetainAllocations.KeyPress
        ' Uses the same key filter; any other character is replaced with character 0 below.
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 8 Then
        Else
            e.KeyChar = ChrW(0)
        End If
    End Sub
	Private Sub PerUnitRetainAllocations_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles PerUnitRetainAllocations.LostFocus
		ObjFrm.CTL_LOSTFOCUS_COLOR_FORM(PerUnitRetainAllocations)
		ObjFrm.change_number(PerUnitRetainAllocations)
	End Sub
	Private Sub RedemptionOfNonqualifiedNoticesandRetainAllocations_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles RedemptionOfNonqualifiedNoticesandRetainAllocations.GotFocus
		ObjFrm.CTL_GOTFOCUS_COLOR(RedemptionOfNonqualifiedNoticesandRetainAllocations)
	End Sub
	Private Sub RedemptionOfNonqualifiedNoticesandRetainAllocations_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles RedemptionOfNonqualifiedNoticesandRetainAllocations.KeyPress
        ' Uses the same key filter as the other boxes.
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 8 Then
        Else
            e.KeyChar = ChrW(0)
        End If
    End Sub
	Private Sub RedemptionOfNonqualifiedNoticesandRetainAllocations_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles RedemptionOfNonqualifiedNoticesandRetainAllocations.LostFocus
		ObjFrm.CTL_LOSTFOCUS_COLOR_FORM(RedemptionOfNonqualifiedNoticesandRetainAllocations)
		ObjFrm.change_number(RedemptionOfNonqualifiedNoticesandRetainAllocations)
	End Sub
	Private Sub WorkOpportunityCredit_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles WorkOpportunityCredit.GotFocus
		ObjFrm.CTL_GOTFOCUS_COLOR(WorkOpportunityCredit)
	End Sub
	Private Sub WorkOpportunityCredit_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles WorkOpportunityCredit.KeyPress
        ' Uses the same key filter as the other boxes.
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 8 Then
        Else
            e.KeyChar = ChrW(0)
        End If
    End Sub
	Private Sub WorkOpportunityCredit_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles WorkOpportunityCredit.LostFocus
		ObjFrm.CTL_LOSTFOCUS_COLOR_FORM(WorkOpportunityCredit)
		ObjFrm.change_number(WorkOpportunityCredit)
	End Sub
	Private Sub Reset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Reset.Click
		' Passes the whole form rather than single boxes, so ObjFrm.BlankForm decides which of
		' this form's controls it acts on.
		ObjFrm.BlankForm(Me)
	End Sub
	
	''' <summary>
	''' Reads the option from the default instance of FormPrintForm, which My.Forms creates if it
	''' does not exist yet, so whatever is set there when this form loads decides the frames.
	''' </summary>
	Private Sub Frm1099PATR_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		
		'checks the setting for the prefernce of the form printed on.
		If My.Forms.FormPrintForm.RadioPreFormatted.Checked Then
			' Both frames are shown only when RadioPreFormatted is checked; any other choice hides
			' them.
			Frame1_1.Visible = True
			Frame1_2.Visible = True
		Else
			Frame1_1.Visible = False
			Frame1_2.Visible = False
		End If
	End Sub
End Class
