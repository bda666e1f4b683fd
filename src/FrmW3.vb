Imports System.Data.Sql
Imports System.Data.SqlClient
Imports System.Data.OleDb
''' <summary>
''' Entry form whose record is saved under the name "W3". Amount boxes take digits, "." and
''' Backspace, and most are rewritten by change_number on leaving. The kind-of-payer boxes hold one
''' upper-case character and are set through mouse_click. Filer name, address, ids and contact boxes
''' are read-only in the designer, so code fills them, not typing.
''' </summary>
Public Class FrmW3
#Region "Anchor"
    Dim sql As String
    Dim s As String

    ''' <summary>
    ''' Created by the field initializer when the form instance is constructed, so it exists before
    ''' FrmW3_Load runs, and each FrmW3 instance gets its own DataSet.
    ''' </summary>
    Dim dsFrm As New DataSet
    ''' <summary>
    ''' Declared without New, so the field is Nothing until some code assigns a connection to it.
    ''' </summary>
    Dim con As OleDb.OleDbConnection
#End Region

#Region "Control_Mouse"

    Private Sub PictureBox1_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox1.MouseDown
        If (e.Button = Windows.Forms.MouseButtons.Left) Then
            ReleaseCapture()
            ' ReleaseCapture has to run first, because after MouseDown the picture box owns the
            ' mouse capture. The message that follows goes to this form's own window handle. Only
            ' a left press on the header image starts this, and the form itself has no border
            ' (FormBorderStyle.None).
            SendMessage(Me.Handle.ToInt32, &HA1, 2, 0)

        End If
    End Sub

#End Region

#Region "Function"

    ''' <summary>
    ''' Passes the 17 amount boxes to ctlZero. This list must stay in step with change_ctlblank.
    ''' HIREExemptWagesAndTips and ForThirdPartySickPayUseOnly get change_number on leaving but are
    ''' in neither list, so a box added to one list belongs in both.
    ''' </summary>
    Public Sub change_numberzero()
        ' Each box is handed to ctlZero in turn, in a fixed order that matches change_ctlblank
        ' line for line, so comparing the two subs side by side shows any box missing from either.
        ' Save_Click calls this sub after every save attempt. On success that is after DisplayForm
        ' has refilled the boxes, so any amount box absent from this list keeps whatever text
        ' DisplayForm put there.
        ctlZero(SocialSecurityTaxWithheld)
        ctlZero(IncomeTaxWithheldByPayerOfThirdPartySickPay)
        ctlZero(DeferredCompensation)
        ctlZero(DependentCareBenefits)
        ctlZero(NonqualifiedPlans)
        ctlZero(AdvanceEICPayment)
        ctlZero(AllocatedTips)
        ctlZero(SocialSecurityTips)
        ctlZero(MedicareTaxWithheld)
        ctlZero(MedicareWagesAndTips)
        ctlZero(FederalIncomeTaxWithheld)
        ctlZero(WagesTipsOtherCompensation)
        ctlZero(StateWagesTips)
        ctlZero(StateIncomeTax)
        ctlZero(LocalIncometax)
        ctlZero(LocalWagesTips)
        ctlZero(SocialSecurityWages)
    End Sub

    ''' <summary>
    ''' Same 17 boxes in the same order as change_numberzero, passed to ctrltoblank instead of
    ''' ctlZero.
    ''' </summary>
    Public Sub change_ctlblank()
        ' Each call hands one box to ctrltoblank, so a box's text is touched here only if it is
        ' named in this list. Reset_Click gives the whole form to BlankForm; this sub reaches only
        ' these 17 boxes and leaves the filer, id, kind-of-payer and other text boxes as they are.
        ctrltoblank(SocialSecurityTaxWithheld)
        ctrltoblank(IncomeTaxWithheldByPayerOfThirdPartySickPay)
        ctrltoblank(DeferredCompensation)
        ctrltoblank(DependentCareBenefits)
        ctrltoblank(NonqualifiedPlans)
        ctrltoblank(AdvanceEICPayment)
        ctrltoblank(AllocatedTips)
        ctrltoblank(SocialSecurityTips)
        ctrltoblank(MedicareTaxWithheld)
        ctrltoblank(MedicareWagesAndTips)
        ctrltoblank(FederalIncomeTaxWithheld)
        ctrltoblank(WagesTipsOtherCompensation)
        ctrltoblank(StateWagesTips)
        ctrltoblank(StateIncomeTax)
        ctrltoblank(LocalIncometax)
        ctrltoblank(LocalWagesTips)
        ctrltoblank(SocialSecurityWages)
    End Sub
#End Region
#Region "Control_Event_Click"

    ''' <summary>
    ''' Both close buttons go through CloseCurrentForm, so the two close paths behave the same.
    ''' </summary>
    Private Sub bt_close_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt_close.Click
        ' Passing Me hands this instance to CloseCurrentForm, so whatever it does acts on the
        ' window the user clicked, not on the VB default instance of FrmW3.
        CloseCurrentForm(Me)
    End Sub

    Private Sub closeform_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles closeform.Click
        ' Same call as bt_close_Click. A change to how the form closes belongs in
        ' CloseCurrentForm, so that both buttons pick it up.
        CloseCurrentForm(Me)
    End Sub
#End Region

#Region "Control_Event_Text_Changed"

#End Region

#Region "Control_Event_GotFocus"
    ''' <summary>
    ''' Each editable box calls CTL_GOTFOCUS_COLOR on entry. Boxes that are not amounts only restore
    ''' their color on leaving, with CTL_LOSTFOCUS_COLOR or the _FORM variant, and their text is not
    ''' reformatted.
    ''' </summary>
    Private Sub AdvanceEICPayment_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles AdvanceEICPayment.GotFocus
        ' Every box uses CTL_GOTFOCUS_COLOR on entry, so the entry color is set in one helper.
        ' Only the leaving side varies, between the plain helper and the _FORM variant.
        CTL_GOTFOCUS_COLOR(AdvanceEICPayment)
    End Sub
    ''' <summary>
    ''' Every amount box below has its own copy of this filter, so a change to the allowed keys has
    ''' to be repeated in each handler. Worked case: "/" is code 47, which sits between "." (46) and
    ''' "0" (48), so it fails both tests and is blocked. "5" is 53, inside 48-57, so the handler
    ''' exits and the key is typed. Nothing here counts dots, so "." can be typed more than once in
    ''' the same box.
    ''' </summary>
    Private Sub AdvanceEICPayment_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles AdvanceEICPayment.KeyPress
        ' And binds tighter than Or in VB, so this reads as: a digit 0-9 (48-57), or "." (46), or
        ' Backspace (8). Anything else is cancelled by setting KeyChar to ChrW(0), so a minus
        ' sign, comma or space can't be typed. The check runs per key only; text set by code or
        ' pasted from the context menu does not pass through it.
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57 Or Asc(e.KeyChar) = 46) Or Asc(e.KeyChar) = 8 Then Exit Sub
        ' Replacing the key with ChrW(0) leaves nothing to insert, while the Exit Sub above leaves
        ' allowed keys exactly as pressed.
        e.KeyChar = ChrW(0)
    End Sub
    ''' <summary>
    ''' LostFocus fires whenever focus leaves the box, so tabbing through an untouched box still
    ''' sends its current text, empty or not, through change_number.
    ''' </summary>
    Private Sub AdvanceEICPayment_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles AdvanceEICPayment.LostFocus
        CTL_LOSTFOCUS_COLOR_FORM(AdvanceEICPayment)
        ' The color is restored before change_number rewrites the text. The same two steps run on
        ' leaving every amount box that takes change_number.
        change_number(AdvanceEICPayment)
    End Sub
    Private Sub AllocatedTips_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles AllocatedTips.GotFocus
        CTL_GOTFOCUS_COLOR(AllocatedTips)
    End Sub
    Private Sub AllocatedTips_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles AllocatedTips.KeyPress
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57 Or Asc(e.KeyChar) = 46) Or Asc(e.KeyChar) = 8 Then Exit Sub
        e.KeyChar = ChrW(0)
    End Sub
    ''' <summary>
    ''' Same two steps as AdvanceEICPayment_LostFocus. AllocatedTips is also in change_numberzero
    ''' and change_ctlblank, so it is handled on leaving, after Save, and by change_ctlblank alike.
    ''' </summary>
    Private Sub AllocatedTips_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles AllocatedTips.LostFocus
        CTL_LOSTFOCUS_COLOR_FORM(AllocatedTips)
        change_number(AllocatedTips)
    End Sub
    ''' <summary>
    ''' No KeyPress handler is attached to ContactPerson, so nothing in this form filters the keys
    ''' it receives.
    ''' </summary>
    Private Sub ContactPerson_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ContactPerson.GotFocus
        CTL_GOTFOCUS_COLOR(ContactPerson)
    End Sub
    ''' <summary>
    ''' Uses the plain CTL_LOSTFOCUS_COLOR. Which of the two leaving helpers a box calls is chosen
    ''' per handler, so when adding a box, copy the handler of a box of the same kind.
    ''' </summary>
    Private Sub ContactPerson_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ContactPerson.LostFocus
        CTL_LOSTFOCUS_COLOR(ContactPerson)
    End Sub
    Private Sub ControlNumber_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ControlNumber.GotFocus
        ' ControlNumber takes the shared entry color like every other box; the difference is on
        ' leaving, where it uses the _FORM variant.
        CTL_GOTFOCUS_COLOR(ControlNumber)
    End Sub
    ''' <summary>
    ''' No filter: unlike the amount and count boxes, any key reaches ControlNumber.
    ''' </summary>
    Private Sub ControlNumber_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ControlNumber.KeyPress
    End Sub
    ''' <summary>
    ''' ControlNumber's text is left as typed. Only the _FORM leaving color is applied;
    ''' change_number is not called and the box is not in change_numberzero.
    ''' </summary>
    Private Sub ControlNumber_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ControlNumber.LostFocus
        CTL_LOSTFOCUS_COLOR_FORM(ControlNumber)
    End Sub
    ''' <summary>
    ''' DateOfPrepare has no KeyPress filter and no conversion on leaving, so nothing in this form
    ''' checks that its text is a valid date.
    ''' </summary>
    Private Sub DateOfPrepare_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles DateOfPrepare.GotFocus
        CTL_GOTFOCUS_COLOR(DateOfPrepare)
    End Sub
    Private Sub DateOfPrepare_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles DateOfPrepare.LostFocus
        CTL_LOSTFOCUS_COLOR(DateOfPrepare)
    End Sub
    Private Sub DependentCareBenefits_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles DependentCareBenefits.GotFocus
        CTL_GOTFOCUS_COLOR(DependentCareBenefits)
    End Sub
    ''' <summary>
    ''' The DependentCareBenefits and DeferredCompensation handlers are interleaved here, and
    ''' DeferredCompensation_LostFocus sits near Reset_Click further down. Declaration order has no
    ''' effect, since each handler is wired by its own Handles clause.
    ''' </summary>
    Private Sub DeferredCompensation_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles DeferredCompensation.GotFocus
        CTL_GOTFOCUS_COLOR(DeferredCompensation)
    End Sub
    Private Sub DependentCareBenefits_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles DependentCareBenefits.KeyPress
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57 Or Asc(e.KeyChar) = 46) Or Asc(e.KeyChar) = 8 Then Exit Sub
        e.KeyChar = ChrW(0)
    End Sub
    Private Sub DeferredCompensation_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles DeferredCompensation.KeyPress
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57 Or Asc(e.KeyChar) = 46) Or Asc(e.KeyChar) = 8 Then Exit Sub
        e.KeyChar = ChrW(0)
    End Sub
    Private Sub DependentCareBenefits_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles DependentCareBenefits.LostFocus
        CTL_LOSTFOCUS_COLOR_FORM(DependentCareBenefits)
        change_number(DependentCareBenefits)
    End Sub
    Private Sub EstablishmentNumber_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles EstablishmentNumber.GotFocus
        CTL_GOTFOCUS_COLOR(EstablishmentNumber)
    End Sub
    ''' <summary>
    ''' EstablishmentNumber takes the amount filter, so only digits, "." and Backspace get in. On
    ''' leaving it only restores the color and is not passed to change_number.
    ''' </summary>
    Private Sub EstablishmentNumber_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles EstablishmentNumber.KeyPress
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57 Or Asc(e.KeyChar) = 46) Or Asc(e.KeyChar) = 8 Then Exit Sub
        e.KeyChar = ChrW(0)
    End Sub
    ''' <summary>
    ''' EstablishmentNumber is in neither change_numberzero nor change_ctlblank, so neither
    ''' Save_Click nor change_ctlblank touches its text.
    ''' </summary>
    Private Sub EstablishmentNumber_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles EstablishmentNumber.LostFocus
        CTL_LOSTFOCUS_COLOR_FORM(EstablishmentNumber)
    End Sub
    Private Sub FederalIncomeTaxWithheld_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles FederalIncomeTaxWithheld.GotFocus
        CTL_GOTFOCUS_COLOR(FederalIncomeTaxWithheld)
    End Sub
    Private Sub FederalIncomeTaxWithheld_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles FederalIncomeTaxWithheld.KeyPress
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57 Or Asc(e.KeyChar) = 46) Or Asc(e.KeyChar) = 8 Then Exit Sub
        e.KeyChar = ChrW(0)
    End Sub
    Private Sub FederalIncomeTaxWithheld_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles FederalIncomeTaxWithheld.LostFocus
        CTL_LOSTFOCUS_COLOR_FORM(FederalIncomeTaxWithheld)
        ' Worked case: typing 1200.5 and then pressing Tab lets every key through the filter. On
        ' leaving, the color is restored first, and then the text 1200.5 is handed to
        ' change_number, which rewrites the box.
        change_number(FederalIncomeTaxWithheld)
    End Sub
    Private Sub ForThirdPartySickPayUseOnly_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ForThirdPartySickPayUseOnly.GotFocus
        CTL_GOTFOCUS_COLOR(ForThirdPartySickPayUseOnly)
    End Sub
    Private Sub HIREExemptWagesAndTips_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles HIREExemptWagesAndTips.GotFocus
        CTL_GOTFOCUS_COLOR(HIREExemptWagesAndTips)
    End Sub
    ''' <summary>
    ''' ForThirdPartySickPayUseOnly and HIREExemptWagesAndTips carry the same digit filter as the
    ''' listed amount boxes, so they accept the same keys even though Save_Click never sends them to
    ''' ctlZero.
    ''' </summary>
    Private Sub ForThirdPartySickPayUseOnly_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ForThirdPartySickPayUseOnly.KeyPress
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57 Or Asc(e.KeyChar) = 46) Or Asc(e.KeyChar) = 8 Then Exit Sub
        e.KeyChar = ChrW(0)
    End Sub
    Private Sub HIREExemptWagesAndTips_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles HIREExemptWagesAndTips.KeyPress
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57 Or Asc(e.KeyChar) = 46) Or Asc(e.KeyChar) = 8 Then Exit Sub
        e.KeyChar = ChrW(0)
    End Sub
    Private Sub ForThirdPartySickPayUseOnly_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ForThirdPartySickPayUseOnly.LostFocus
        CTL_LOSTFOCUS_COLOR_FORM(ForThirdPartySickPayUseOnly)
        change_number(ForThirdPartySickPayUseOnly)
    End Sub
    Private Sub HIREExemptWagesAndTips_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles HIREExemptWagesAndTips.LostFocus
        CTL_LOSTFOCUS_COLOR_FORM(HIREExemptWagesAndTips)
        ' Because this box is skipped by change_numberzero, a value DisplayForm loads into it
        ' during Save is not passed to ctlZero, although leaving the box does pass it to
        ' change_number.
        change_number(HIREExemptWagesAndTips)
    End Sub
    Private Sub IncomeTaxWithheldByPayerOfThirdPartySickPay_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles IncomeTaxWithheldByPayerOfThirdPartySickPay.GotFocus
        CTL_GOTFOCUS_COLOR(IncomeTaxWithheldByPayerOfThirdPartySickPay)
    End Sub
    Private Sub IncomeTaxWithheldByPayerOfThirdPartySickPay_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles IncomeTaxWithheldByPayerOfThirdPartySickPay.KeyPress
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57 Or Asc(e.KeyChar) = 46) Or Asc(e.KeyChar) = 8 Then Exit Sub
        e.KeyChar = ChrW(0)
    End Sub
    ''' <summary>
    ''' This box takes the amount key filter and is listed in change_numberzero, but leaving it only
    ''' restores the color; change_number is not called.
    ''' </summary>
    Private Sub IncomeTaxWithheldByPayerOfThirdPartySickPay_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles IncomeTaxWithheldByPayerOfThirdPartySickPay.LostFocus
        CTL_LOSTFOCUS_COLOR_FORM(IncomeTaxWithheldByPayerOfThirdPartySickPay)
    End Sub
    ''' <summary>
    ''' On entry the KindOfPayer boxes take the same color as every other box; their special
    ''' handling is confined to KeyPress and MouseUp.
    ''' </summary>
    Private Sub KindOfPayer941_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles KindOfPayer941.GotFocus
        CTL_GOTFOCUS_COLOR(KindOfPayer941)
    End Sub
    ''' <summary>
    ''' Among this box's handlers, only KeyPress and MouseUp change its text; GotFocus and LostFocus
    ''' only color it.
    ''' </summary>
    Private Sub KindOfPayer941_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles KindOfPayer941.KeyPress
        ' The box holds at most one upper-cased character. A typed "X" (88) is swallowed here.
        ' Codes 19, 27 (Escape), 8 (Backspace) and 13 (Enter) pass through unchanged. Any other
        ' key is rewritten to "X" and the text goes through mouse_click, the same call a left
        ' click makes, so keyboard and mouse set the box the same way.
        If (Asc(e.KeyChar) = 88) Then
            ' The test compares the exact code, so only upper-case "X" is swallowed. A lower-case
            ' "x" is 120, misses this branch, and is rewritten to "X" with a mouse_click call like
            ' any other key.
            e.KeyChar = ChrW(0)
        Else
            ' Escape, Backspace and Enter return here with Text and KeyChar untouched. Pressing
            ' Backspace in a box holding "X" therefore deletes it as a normal edit rather than
            ' going through mouse_click.
            If (Asc(e.KeyChar) = 19 Or Asc(e.KeyChar) = 27 Or Asc(e.KeyChar) = 8 Or Asc(e.KeyChar) = 13) Then Exit Sub
            ' The rewritten key is still delivered to the box after Text is replaced on the next
            ' line, so what it can add is bounded by MaxLength 1.
            e.KeyChar = "X"
            ' mouse_click gets the text as it is before this key lands, so the new Text depends on
            ' the current contents, not on which key was pressed. With an empty box and the space
            ' bar (32), mouse_click receives an empty string, and its result is written back
            ' before the rewritten "X" arrives.
            KindOfPayer941.Text = mouse_click(KindOfPayer941.Text)
        End If
    End Sub
    Private Sub KindOfPayer941_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles KindOfPayer941.LostFocus
        CTL_LOSTFOCUS_COLOR(KindOfPayer941)
    End Sub
    ''' <summary>
    ''' Only the left button changes the box, and the change happens on release, not on press.
    ''' </summary>
    Private Sub KindOfPayer941_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles KindOfPayer941.MouseUp
        ' Each left release passes the current text to mouse_click and writes back its result, so
        ' repeated clicks feed each result into the next call. Key presses reach the same function
        ' through KindOfPayer941_KeyPress.
        If e.Button = Windows.Forms.MouseButtons.Left Then
            KindOfPayer941.Text = mouse_click(KindOfPayer941.Text)
        End If
    End Sub
    Private Sub KindOfPayer943_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles KindOfPayer943.GotFocus
        CTL_GOTFOCUS_COLOR(KindOfPayer943)
    End Sub
    ''' <summary>
    ''' Same key rules as KindOfPayer941_KeyPress. Each of the eight KindOfPayer boxes holds its own
    ''' copy of this branch, with the box name written twice in the mouse_click line, so a copy made
    ''' for a new box needs both names changed.
    ''' </summary>
    Private Sub KindOfPayer943_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles KindOfPayer943.KeyPress
        If (Asc(e.KeyChar) = 88) Then
            e.KeyChar = ChrW(0)
        Else
            If (Asc(e.KeyChar) = 19 Or Asc(e.KeyChar) = 27 Or Asc(e.KeyChar) = 8 Or Asc(e.KeyChar) = 13) Then Exit Sub
            e.KeyChar = "X"
            KindOfPayer943.Text = mouse_click(KindOfPayer943.Text)
        End If
    End Sub
    Private Sub KindOfPayer943_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles KindOfPayer943.LostFocus
        ' All eight KindOfPayer boxes leave with the plain CTL_LOSTFOCUS_COLOR, not the _FORM
        ' variant that most amount boxes use.
        CTL_LOSTFOCUS_COLOR(KindOfPayer943)
    End Sub
    Private Sub KindOfPayer943_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles KindOfPayer943.MouseUp
        If e.Button = Windows.Forms.MouseButtons.Left Then
            KindOfPayer943.Text = mouse_click(KindOfPayer943.Text)
        End If
    End Sub
    Private Sub KindOfPayer944_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles KindOfPayer944.GotFocus
        CTL_GOTFOCUS_COLOR(KindOfPayer944)
    End Sub
    Private Sub KindOfPayer944_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles KindOfPayer944.KeyPress
        If (Asc(e.KeyChar) = 88) Then
            e.KeyChar = ChrW(0)
        Else
            If (Asc(e.KeyChar) = 19 Or Asc(e.KeyChar) = 27 Or Asc(e.KeyChar) = 8 Or Asc(e.KeyChar) = 13) Then Exit Sub
            e.KeyChar = "X"
            KindOfPayer944.Text = mouse_click(KindOfPayer944.Text)
        End If
    End Sub
    Private Sub KindOfPayer944_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles KindOfPayer944.LostFocus
        CTL_LOSTFOCUS_COLOR(KindOfPayer944)
    End Sub
    Private Sub KindOfPayer944_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles KindOfPayer944.MouseUp
        If e.Button = Windows.Forms.MouseButtons.Left Then
            KindOfPayer944.Text = mouse_click(KindOfPayer944.Text)
        End If
    End Sub
    Private Sub KindOfPayerCT1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles KindOfPayerCT1.GotFocus
        CTL_GOTFOCUS_COLOR(KindOfPayerCT1)
    End Sub
    Private Sub KindOfPayerCT1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles KindOfPayerCT1.KeyPress
        If (Asc(e.KeyChar) = 88) Then
            e.KeyChar = ChrW(0)
        Else
            If (Asc(e.KeyChar) = 19 Or Asc(e.KeyChar) = 27 Or Asc(e.KeyChar) = 8 Or Asc(e.KeyChar) = 13) Then Exit Sub
            e.KeyChar = "X"
            KindOfPayerCT1.Text = mouse_click(KindOfPayerCT1.Text)
        End If
    End Sub
    Private Sub KindOfPayerCT1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles KindOfPayerCT1.LostFocus
        CTL_LOSTFOCUS_COLOR(KindOfPayerCT1)
    End Sub
    ''' <summary>
    ''' As with the other KindOfPayer boxes, only a left release changes CT1. A right or middle
    ''' release leaves its text as it is.
    ''' </summary>
    Private Sub KindOfPayerCT1_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles KindOfPayerCT1.MouseUp
        If e.Button = Windows.Forms.MouseButtons.Left Then
            KindOfPayerCT1.Text = mouse_click(KindOfPayerCT1.Text)
        End If
    End Sub
    Private Sub KindOfPayerHshldemp_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles KindOfPayerHshldemp.GotFocus
        CTL_GOTFOCUS_COLOR(KindOfPayerHshldemp)
    End Sub
    Private Sub KindOfPayerHshldemp_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles KindOfPayerHshldemp.KeyPress
        If (Asc(e.KeyChar) = 88) Then
            e.KeyChar = ChrW(0)
        Else
            If (Asc(e.KeyChar) = 19 Or Asc(e.KeyChar) = 27 Or Asc(e.KeyChar) = 8 Or Asc(e.KeyChar) = 13) Then Exit Sub
            e.KeyChar = "X"
            KindOfPayerHshldemp.Text = mouse_click(KindOfPayerHshldemp.Text)
        End If
    End Sub
    Private Sub KindOfPayerHshldemp_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles KindOfPayerHshldemp.LostFocus
        CTL_LOSTFOCUS_COLOR(KindOfPayerHshldemp)
    End Sub
    Private Sub KindOfPayerHshldemp_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles KindOfPayerHshldemp.MouseUp
        If e.Button = Windows.Forms.MouseButtons.Left Then
            KindOfPayerHshldemp.Text = mouse_click(KindOfPayerHshldemp.Text)
        End If
    End Sub
    Private Sub KindOfPayerMedicareGovtEmp_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles KindOfPayerMedicareGovtEmp.GotFocus
        CTL_GOTFOCUS_COLOR(KindOfPayerMedicareGovtEmp)
    End Sub
    Private Sub KindOfPayerMedicareGovtEmp_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles KindOfPayerMedicareGovtEmp.KeyPress
        If (Asc(e.KeyChar) = 88) Then
            e.KeyChar = ChrW(0)
        Else
            If (Asc(e.KeyChar) = 19 Or Asc(e.KeyChar) = 27 Or Asc(e.KeyChar) = 8 Or Asc(e.KeyChar) = 13) Then Exit Sub
            e.KeyChar = "X"
            KindOfPayerMedicareGovtEmp.Text = mouse_click(KindOfPayerMedicareGovtEmp.Text)
        End If
    End Sub
    Private Sub KindOfPayerMedicareGovtEmp_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles KindOfPayerMedicareGovtEmp.LostFocus
        CTL_LOSTFOCUS_COLOR(KindOfPayerMedicareGovtEmp)
    End Sub
    Private Sub KindOfPayerMedicareGovtEmp_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles KindOfPayerMedicareGovtEmp.MouseUp
        If e.Button = Windows.Forms.MouseButtons.Left Then
            KindOfPayerMedicareGovtEmp.Text = mouse_click(KindOfPayerMedicareGovtEmp.Text)
        End If
    End Sub
    Private Sub KindOfPayerMilitary_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles KindOfPayerMilitary.GotFocus
        CTL_GOTFOCUS_COLOR(KindOfPayerMilitary)
    End Sub
    Private Sub KindOfPayerMilitary_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles KindOfPayerMilitary.KeyPress
        If (Asc(e.KeyChar) = 88) Then
            e.KeyChar = ChrW(0)
        Else
            If (Asc(e.KeyChar) = 19 Or Asc(e.KeyChar) = 27 Or Asc(e.KeyChar) = 8 Or Asc(e.KeyChar) = 13) Then Exit Sub
            e.KeyChar = "X"
            KindOfPayerMilitary.Text = mouse_click(KindOfPayerMilitary.Text)
        End If
    End Sub
    Private Sub KindOfPayerMilitary_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles KindOfPayerMilitary.LostFocus
        CTL_LOSTFOCUS_COLOR(KindOfPayerMilitary)
    End Sub
    Private Sub KindOfPayerMilitary_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles KindOfPayerMilitary.MouseUp
        If e.Button = Windows.Forms.MouseButtons.Left Then
            KindOfPayerMilitary.Text = mouse_click(KindOfPayerMilitary.Text)
        End If
    End Sub
    Private Sub KindOfPayerThirdPartySickpay_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles KindOfPayerThirdPartySickpay.GotFocus
        CTL_GOTFOCUS_COLOR(KindOfPayerThirdPartySickpay)
    End Sub
    Private Sub KindOfPayerThirdPartySickpay_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles KindOfPayerThirdPartySickpay.KeyPress
        If (Asc(e.KeyChar) = 88) Then
            e.KeyChar = ChrW(0)
        Else
            If (Asc(e.KeyChar) = 19 Or Asc(e.KeyChar) = 27 Or Asc(e.KeyChar) = 8 Or Asc(e.KeyChar) = 13) Then Exit Sub
            e.KeyChar = "X"
            KindOfPayerThirdPartySickpay.Text = mouse_click(KindOfPayerThirdPartySickpay.Text)
        End If
    End Sub
    Private Sub KindOfPayerThirdPartySickpay_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles KindOfPayerThirdPartySickpay.MouseUp
        If e.Button = Windows.Forms.MouseButtons.Left Then
            KindOfPayerThirdPartySickpay.Text = mouse_click(KindOfPayerThirdPartySickpay.Text)
        End If
    End Sub
    Private Sub KindOfPayerThirdPartySickpay_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles KindOfPayerThirdPartySickpay.LostFocus
        CTL_LOSTFOCUS_COLOR(KindOfPayerThirdPartySickpay)
    End Sub
    Private Sub LocalIncometax_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles LocalIncometax.GotFocus
        CTL_GOTFOCUS_COLOR(LocalIncometax)
    End Sub
    Private Sub LocalIncometax_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles LocalIncometax.KeyPress
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57 Or Asc(e.KeyChar) = 46) Or Asc(e.KeyChar) = 8 Then Exit Sub
        e.KeyChar = ChrW(0)
    End Sub
    Private Sub LocalIncometax_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles LocalIncometax.LostFocus
        CTL_LOSTFOCUS_COLOR_FORM(LocalIncometax)
        ' LocalIncometax and LocalWagesTips both restore the color and then call change_number,
        ' and both are in the two lists at the top of the class.
        change_number(LocalIncometax)
    End Sub
    Private Sub LocalWagesTips_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles LocalWagesTips.GotFocus
        CTL_GOTFOCUS_COLOR(LocalWagesTips)
    End Sub
    Private Sub LocalWagesTips_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles LocalWagesTips.KeyPress
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57 Or Asc(e.KeyChar) = 46) Or Asc(e.KeyChar) = 8 Then Exit Sub
        e.KeyChar = ChrW(0)
    End Sub
    Private Sub LocalWagesTips_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles LocalWagesTips.LostFocus
        CTL_LOSTFOCUS_COLOR_FORM(LocalWagesTips)
        change_number(LocalWagesTips)
    End Sub
    Private Sub MedicareTaxWithheld_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles MedicareTaxWithheld.GotFocus
        CTL_GOTFOCUS_COLOR(MedicareTaxWithheld)
    End Sub
    Private Sub MedicareTaxWithheld_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles MedicareTaxWithheld.KeyPress
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57 Or Asc(e.KeyChar) = 46) Or Asc(e.KeyChar) = 8 Then Exit Sub
        e.KeyChar = ChrW(0)
    End Sub
    Private Sub MedicareTaxWithheld_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles MedicareTaxWithheld.LostFocus
        ' MedicareTaxWithheld and MedicareWagesAndTips both sit in the two lists at the top and
        ' both go through change_number here, so they are treated alike when typing, when leaving
        ' and after Save.
        CTL_LOSTFOCUS_COLOR_FORM(MedicareTaxWithheld)
        change_number(MedicareTaxWithheld)
    End Sub
    Private Sub MedicareWagesAndTips_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles MedicareWagesAndTips.GotFocus
        CTL_GOTFOCUS_COLOR(MedicareWagesAndTips)
    End Sub
    Private Sub MedicareWagesAndTips_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles MedicareWagesAndTips.KeyPress
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57 Or Asc(e.KeyChar) = 46) Or Asc(e.KeyChar) = 8 Then Exit Sub
        e.KeyChar = ChrW(0)
    End Sub
    Private Sub MedicareWagesAndTips_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles MedicareWagesAndTips.LostFocus
        CTL_LOSTFOCUS_COLOR_FORM(MedicareWagesAndTips)
        change_number(MedicareWagesAndTips)
    End Sub
    Private Sub NonqualifiedPlans_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles NonqualifiedPlans.GotFocus
        CTL_GOTFOCUS_COLOR(NonqualifiedPlans)
    End Sub
    Private Sub NonqualifiedPlans_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles NonqualifiedPlans.KeyPress
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57 Or Asc(e.KeyChar) = 46) Or Asc(e.KeyChar) = 8 Then Exit Sub
        e.KeyChar = ChrW(0)
    End Sub
    Private Sub NonqualifiedPlans_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles NonqualifiedPlans.LostFocus
        CTL_LOSTFOCUS_COLOR_FORM(NonqualifiedPlans)
        change_number(NonqualifiedPlans)

    End Sub
    ''' <summary>
    ''' OtherEINUsedThisYear has no KeyPress handler, so letters, dashes and spaces reach it, unlike
    ''' the filtered amount and count boxes.
    ''' </summary>
    Private Sub OtherEINUsedThisYear_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles OtherEINUsedThisYear.GotFocus
        CTL_GOTFOCUS_COLOR(OtherEINUsedThisYear)
    End Sub
    Private Sub OtherEINUsedThisYear_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles OtherEINUsedThisYear.LostFocus
        CTL_LOSTFOCUS_COLOR(OtherEINUsedThisYear)
    End Sub
    Private Sub SocialSecurityTaxWithheld_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles SocialSecurityTaxWithheld.GotFocus
        CTL_GOTFOCUS_COLOR(SocialSecurityTaxWithheld)
    End Sub
    Private Sub SocialSecurityTaxWithheld_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles SocialSecurityTaxWithheld.KeyPress
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57 Or Asc(e.KeyChar) = 46) Or Asc(e.KeyChar) = 8 Then Exit Sub
        e.KeyChar = ChrW(0)
    End Sub
    Private Sub SocialSecurityTaxWithheld_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles SocialSecurityTaxWithheld.LostFocus
        CTL_LOSTFOCUS_COLOR_FORM(SocialSecurityTaxWithheld)
        ' SocialSecurityTaxWithheld is first in both lists at the top, so it is the first box
        ' passed to ctlZero after a save attempt.
        change_number(SocialSecurityTaxWithheld)
    End Sub
    Private Sub SocialSecurityTips_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles SocialSecurityTips.GotFocus
        CTL_GOTFOCUS_COLOR(SocialSecurityTips)
    End Sub
    Private Sub SocialSecurityTips_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles SocialSecurityTips.KeyPress
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57 Or Asc(e.KeyChar) = 46) Or Asc(e.KeyChar) = 8 Then Exit Sub
        e.KeyChar = ChrW(0)
    End Sub
    Private Sub SocialSecurityTips_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles SocialSecurityTips.LostFocus
        CTL_LOSTFOCUS_COLOR_FORM(SocialSecurityTips)
        change_number(SocialSecurityTips)
    End Sub
    Private Sub SocialSecurityWages_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles SocialSecurityWages.GotFocus
        CTL_GOTFOCUS_COLOR(SocialSecurityWages)
    End Sub
    Private Sub SocialSecurityWages_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles SocialSecurityWages.KeyPress
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57 Or Asc(e.KeyChar) = 46) Or Asc(e.KeyChar) = 8 Then Exit Sub
        e.KeyChar = ChrW(0)
    End Sub
    Private Sub SocialSecurityWages_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles SocialSecurityWages.LostFocus
        CTL_LOSTFOCUS_COLOR_FORM(SocialSecurityWages)
        change_number(SocialSecurityWages)
    End Sub
    Private Sub StateIncomeTax_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles StateIncomeTax.GotFocus
        CTL_GOTFOCUS_COLOR(StateIncomeTax)
    End Sub
    Private Sub StateIncomeTax_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles StateIncomeTax.KeyPress
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57 Or Asc(e.KeyChar) = 46) Or Asc(e.KeyChar) = 8 Then Exit Sub
        e.KeyChar = ChrW(0)
    End Sub
    Private Sub StateIncomeTax_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles StateIncomeTax.LostFocus
        ' Leaving this box calls CTL_LOSTFOCUS_COLOR, not the _FORM variant the other amount boxes
        ' use, before change_number.
        CTL_LOSTFOCUS_COLOR(StateIncomeTax)
        change_number(StateIncomeTax)
    End Sub
    Private Sub StateWagesTips_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles StateWagesTips.GotFocus
        CTL_GOTFOCUS_COLOR(StateWagesTips)
    End Sub
    Private Sub StateWagesTips_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles StateWagesTips.KeyPress
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57 Or Asc(e.KeyChar) = 46) Or Asc(e.KeyChar) = 8 Then Exit Sub
        e.KeyChar = ChrW(0)
    End Sub
    Private Sub StateWagesTips_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles StateWagesTips.LostFocus
        CTL_LOSTFOCUS_COLOR_FORM(StateWagesTips)
        change_number(StateWagesTips)
    End Sub
    ''' <summary>
    ''' Title has no KeyPress handler, so any character can be typed into it.
    ''' </summary>
    Private Sub Title_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Title.GotFocus
        CTL_GOTFOCUS_COLOR(Title)
    End Sub
    ''' <summary>
    ''' Title is restored with the _FORM variant, as most amount boxes are, but its text is never
    ''' passed to change_number and it is in neither list at the top.
    ''' </summary>
    Private Sub Title_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Title.LostFocus
        CTL_LOSTFOCUS_COLOR_FORM(Title)
    End Sub
    Private Sub TotalNumberOfFormsW2_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TotalNumberOfFormsW2.GotFocus
        CTL_GOTFOCUS_COLOR(TotalNumberOfFormsW2)
    End Sub
    ''' <summary>
    ''' The form count box uses the amount filter, so "." is accepted here too. It is not passed to
    ''' change_number on leaving.
    ''' </summary>
    Private Sub TotalNumberOfFormsW2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TotalNumberOfFormsW2.KeyPress
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57 Or Asc(e.KeyChar) = 46) Or Asc(e.KeyChar) = 8 Then Exit Sub
        e.KeyChar = ChrW(0)
    End Sub
    ''' <summary>
    ''' Leaving restores the color only, so a count typed as "12." or "1.5" stays in the box exactly
    ''' as typed.
    ''' </summary>
    Private Sub TotalNumberOfFormsW2_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TotalNumberOfFormsW2.LostFocus
        CTL_LOSTFOCUS_COLOR_FORM(TotalNumberOfFormsW2)
    End Sub
    Private Sub WagesTipsOtherCompensation_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles WagesTipsOtherCompensation.GotFocus
        CTL_GOTFOCUS_COLOR(WagesTipsOtherCompensation)
    End Sub
    Private Sub WagesTipsOtherCompensation_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles WagesTipsOtherCompensation.KeyPress
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57 Or Asc(e.KeyChar) = 46) Or Asc(e.KeyChar) = 8 Then Exit Sub
        e.KeyChar = ChrW(0)
    End Sub
    Private Sub WagesTipsOtherCompensation_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles WagesTipsOtherCompensation.LostFocus
        CTL_LOSTFOCUS_COLOR_FORM(WagesTipsOtherCompensation)
        ' WagesTipsOtherCompensation is in both lists, so it goes through change_number on leaving
        ' and through ctlZero after every save attempt.
        change_number(WagesTipsOtherCompensation)
    End Sub
    ''' <summary>
    ''' Public, so it can be called from outside this form as well as by the recalculate button. It
    ''' redoes the update, the redisplay and the Load step in one pass.
    ''' </summary>
    Public Sub recalculate_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles recalculate.Click
        ' The colons put three statements on one line, and they run left to right: update_w3formw2
        ' works on IDFile first, DisplayForm then refills the boxes for the same IDFile, and
        ' ShowInformationFiler runs last. DisplayForm therefore runs only after update_w3formw2
        ' has returned. Save_Click redisplays for IDFILER.Text.Trim, whereas this handler uses
        ' IDFile for all three calls.
        update_w3formw2(IDFile) : DisplayForm(Me, IDFile) : ShowInformationFiler(Me, IDFile)
        ' Calls the Load handler directly rather than through the Load event. The handler ignores
        ' sender and e, so passing the button's arguments has no effect, and idfrm is copied again
        ' from IDFORM after the calls above have run.
        FrmW3_Load(sender, e)
    End Sub
    ''' <summary>
    ''' Load only copies IDFORM into idfrm. Nothing here fills the other boxes, so on opening they
    ''' show whatever was set in them before Load ran. recalculate_Click also calls this method
    ''' directly.
    ''' </summary>
    Private Sub FrmW3_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Any exception while copying the id is swallowed, so the form still opens and idfrm keeps
        ' its earlier value.
        Try
            idfrm = IDFORM.Text
        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' Worked path: with IDFORM holding the record key, a True result from UpdateForm shows the
    ''' success message, DisplayForm refills the boxes by IDFILER, and change_numberzero then runs
    ''' over the refilled amounts. A False result skips DisplayForm, so change_numberzero works on
    ''' what the user had typed.
    ''' </summary>
    Private Sub Save_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Save.Click
        ' namefrm is set here, before UpdateForm, and set again at the end. After Save it
        ' therefore holds "W3", whatever DisplayForm or the other calls in between left in it.
        namefrm = "W3"

        ' The record to update is keyed by the hidden IDFORM box. On success the form is shown
        ' again for the hidden IDFILER value, trimmed.
        If UpdateForm("W3", IDFORM.Text) = True Then
            ' mes is overwritten before each MsgBox, so after Save it holds whichever of the two
            ' messages was shown.
            mes = "This record was updated successful!"
            MsgBox(mes)
            ' The redisplay is keyed by IDFILER, not by the IDFORM used for the update. Trim drops
            ' surrounding spaces from the hidden box's text before it is passed on.
            DisplayForm(Me, IDFILER.Text.Trim)
        Else
            mes = "This record wasn't updated successful!"
            MsgBox(mes)
        End If
        ' This runs after the message box closes, whether UpdateForm succeeded or failed, so the
        ' amount boxes always go through ctlZero after a save attempt.
        change_numberzero()
        namefrm = "W3"
    End Sub
    ''' <summary>
    ''' Reset leaves idfrm and namefrm as they were; the only step is BlankForm on this instance.
    ''' </summary>
    Private Sub Reset_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Reset.Click
        ' BlankForm(Me) clears the form; change_ctlblank is not called from this handler.
        BlankForm(Me)
    End Sub
    ''' <summary>
    ''' Declared apart from the other DeferredCompensation handlers, but it performs the same
    ''' color-then-change_number pair as the other listed amount boxes.
    ''' </summary>
    Private Sub DeferredCompensation_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles DeferredCompensation.LostFocus
        CTL_LOSTFOCUS_COLOR_FORM(DeferredCompensation)
        change_number(DeferredCompensation)

    End Sub
    ''' <summary>
    ''' Signature has no KeyPress filter, so any text can be typed into it.
    ''' </summary>
    Private Sub Signature_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Signature.GotFocus
        CTL_GOTFOCUS_COLOR(Signature)
    End Sub
    ''' <summary>
    ''' Leaving restores the color with the _FORM variant only. Signature's text is never passed to
    ''' change_number and it is in neither list at the top.
    ''' </summary>
    Private Sub Signature_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Signature.LostFocus
        CTL_LOSTFOCUS_COLOR_FORM(Signature)
    End Sub
#End Region

End Class
