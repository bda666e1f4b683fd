' Event handlers for a data-entry form, with most of the work delegated to the shared ObjFrm
' helper. The form can be dragged by a picture box, and it can be saved, reset or closed.
' Void/Corrected form one group of mark boxes and MAMSA/HSA/ArcherMSA form another. Marking a box
' in a group empties the others in that group, and the marked box's new text comes from
' ObjFrm.mouse_click. Three amount boxes accept only digits, periods and backspace and are passed
' to ObjFrm.change_number when focus leaves. On load, two frames are shown only if the
' pre-formatted radio button on FormPrintForm is checked.
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Imports System.Runtime.InteropServices


Partial Public Class Frm1099SA

    ''' <summary>
    ''' A left press on the picture box moves the form. Mouse capture is released first, and the
    ''' press is then sent to the form's own window handle as message &amp;HA1 with argument 2, so
    ''' the form rather than the picture box acts on it.
    ''' </summary>
    Private Sub PictureBox1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox1.MouseDown

        If e.Button = Windows.Forms.MouseButtons.Left Then
            ObjFrm.ReleaseCapture()
            ObjFrm.SendMessage(Me.Handle.ToInt32, &HA1, 2, 0)
        End If

    End Sub

    Private Sub Save_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Save.Click
        ' The save is keyed by this form's IDFORM and by the text of ObjFrm's current tree node,
        ' so it depends on which node ObjFrm holds when the button is clicked.
        ObjFrm.bt_save_Form(Me.IDFORM, ObjFrm.treenode.Text)
    End Sub

    Private Sub closeform_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles closeform.Click
        ObjFrm.CloseCurrentForm(Me)
    End Sub
    ''' <summary>
    ''' Both close controls make the same ObjFrm call, so closing behaves the same from either one.
    ''' </summary>
    Private Sub bt_close_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt_close.Click
        ObjFrm.CloseCurrentForm(Me)
    End Sub

    '###########################################
    '#
    '############ BOXES VALIDATION ############
    '#
    '##########################################
    ' #####################################
    ' #       void
    ' #####################################
    Private Sub Void_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Void.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(Void)
    End Sub
    ''' <summary>
    ''' Void is an "X" mark box filled only through this handler, never by free typing.
    ''' </summary>
    Private Sub Void_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Void.KeyPress
        ' An uppercase "X" (code 88) is replaced by Chr(0) instead of being passed on. A lowercase
        ' "x" is code 120 and falls to the Else branch. Enter (13), Escape (27) and code 19
        ' (Ctrl+S) pass through unchanged.
        If (Asc(e.KeyChar) = 88) Then
            e.KeyChar = Chr(0)
        ElseIf (Asc(e.KeyChar) = 19 Or Asc(e.KeyChar) = 27 Or Asc(e.KeyChar) = 13) Then
            'Do nothing
        Else
            ' Any other key is turned into "X" and Corrected is emptied, so at most one box of the
            ' pair stays marked. The box's text is then replaced with mouse_click of its current
            ' contents, and the changed key char still reaches the box after this handler returns.
            e.KeyChar = Chr(88)
            Me.Corrected.Text = ""
            Me.Void.Text = ObjFrm.mouse_click(Me.Void.Text)
        End If
    End Sub
    Private Sub Void_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Void.LostFocus
        ObjFrm.CTL_LOSTFOCUS_COLOR(Void)
        ' Void and Corrected are trimmed when they lose focus; the MAMSA group is not.
        Me.Void.Text = Void.Text.Trim()
    End Sub
    ''' <summary>
    ''' Unlike KeyPress, a left click empties this box before calling mouse_click, so mouse_click
    ''' always receives an empty string from here.
    ''' </summary>
    Private Sub Void_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Void.MouseUp
        If e.Button = Windows.Forms.MouseButtons.Left Then
            Me.Void.Text = ""
            Me.Corrected.Text = ""
            Me.Void.Text = ObjFrm.mouse_click(Me.Void.Text)
        End If
    End Sub


    ' #####################################
    ' #       corrected
    ' #####################################
    Private Sub Corrected_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Corrected.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(Corrected)
    End Sub
    ''' <summary>
    ''' Corrected follows the same rules as Void, with the two roles swapped.
    ''' </summary>
    Private Sub Corrected_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Corrected.KeyPress
        If (Asc(e.KeyChar) = 88) Then
            e.KeyChar = Chr(0)
        ElseIf (Asc(e.KeyChar) = 19 Or Asc(e.KeyChar) = 27 Or Asc(e.KeyChar) = 13) Then
            'Do nothing
        Else
            e.KeyChar = Chr(88)
            ' Emptying Void keeps the pair exclusive. For example, typing in Corrected while Void
            ' is marked leaves Void blank.
            Me.Void.Text = ""
            Me.Corrected.Text = ObjFrm.mouse_click(Me.Corrected.Text)
        End If
    End Sub
    Private Sub Corrected_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Corrected.LostFocus
        ObjFrm.CTL_LOSTFOCUS_COLOR(Corrected)
        Me.Corrected.Text = Corrected.Text.Trim()
    End Sub
    ''' <summary>
    ''' Both boxes are emptied before Corrected is refilled, so a click always starts from an empty
    ''' pair.
    ''' </summary>
    Private Sub Corrected_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Corrected.MouseUp
        If e.Button = Windows.Forms.MouseButtons.Left Then
            Me.Void.Text = ""
            Me.Corrected.Text = ""
            Me.Corrected.Text = ObjFrm.mouse_click(Me.Corrected.Text)
        End If
    End Sub
    ' #####################################
    ' #       accountnumber
    ' #####################################
    Private Sub AccountNumber_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles AccountNumber.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(AccountNumber)
    End Sub
    ''' <summary>
    ''' AccountNumber has no key filter. On leaving it uses the _FORM variant of the lost-focus
    ''' recolor, as the amount boxes do, rather than the variant the mark boxes use.
    ''' </summary>
    Private Sub AccountNumber_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles AccountNumber.LostFocus
        ObjFrm.CTL_LOSTFOCUS_COLOR_FORM(AccountNumber)
    End Sub
    ' #####################################
    ' #       mamsa
    ' #####################################
    Private Sub MAMSA_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles MAMSA.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(MAMSA)

    End Sub
    ''' <summary>
    ''' MAMSA, HSA and ArcherMSA are a group of three in which only one box may hold a mark.
    ''' </summary>
    Private Sub MAMSA_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles MAMSA.KeyPress
        If (Asc(e.KeyChar) = 88) Then
            e.KeyChar = Chr(0)
        ElseIf (Asc(e.KeyChar) = 19 Or Asc(e.KeyChar) = 27 Or Asc(e.KeyChar) = 13) Then
            'Do nothing
        Else
            ' The other two boxes of the group are emptied before this box's text is set. The keys
            ' that are swallowed or passed through are the same as for Void.
            e.KeyChar = Chr(88)
            Me.ArcherMSA.Text = ""
            Me.HSA.Text = ""
            Me.MAMSA.Text = ObjFrm.mouse_click(Me.MAMSA.Text)
        End If
    End Sub
    Private Sub MAMSA_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles MAMSA.LostFocus
        ObjFrm.CTL_LOSTFOCUS_COLOR(MAMSA)
    End Sub
    Private Sub MAMSA_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MAMSA.MouseUp
        ' All three boxes are emptied first, so mouse_click receives "" and the group ends with
        ' only MAMSA set.
        If e.Button = Windows.Forms.MouseButtons.Left Then
            Me.HSA.Text = ""
            Me.ArcherMSA.Text = ""
            Me.MAMSA.Text = ""
            Me.MAMSA.Text = ObjFrm.mouse_click(Me.MAMSA.Text)
        End If
    End Sub
    ' #####################################
    ' #       hsa
    ' #####################################
    Private Sub HSA_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles HSA.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(HSA)
    End Sub
    Private Sub HSA_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles HSA.KeyPress
        If (Asc(e.KeyChar) = 88) Then
            e.KeyChar = Chr(0)
        ElseIf (Asc(e.KeyChar) = 19 Or Asc(e.KeyChar) = 27 Or Asc(e.KeyChar) = 13) Then
            'Do nothing
        Else
            ' Marking HSA from the keyboard clears ArcherMSA and MAMSA but passes HSA's current
            ' text to mouse_click.
            e.KeyChar = Chr(88)
            Me.ArcherMSA.Text = ""
            Me.MAMSA.Text = ""
            Me.HSA.Text = ObjFrm.mouse_click(Me.HSA.Text)
        End If
    End Sub
    Private Sub HSA_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles HSA.LostFocus
        ObjFrm.CTL_LOSTFOCUS_COLOR(HSA)

    End Sub
    Private Sub HSA_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles HSA.MouseUp
        ' The whole group is cleared, then HSA alone is refilled.
        If e.Button = Windows.Forms.MouseButtons.Left Then
            Me.HSA.Text = ""
            Me.ArcherMSA.Text = ""
            Me.MAMSA.Text = ""
            Me.HSA.Text = ObjFrm.mouse_click(Me.HSA.Text)
        End If
    End Sub

    ' #####################################
    ' #       archermsa
    ' #####################################
    Private Sub ArcherMSA_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ArcherMSA.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(ArcherMSA)
    End Sub
    Private Sub ArcherMSA_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ArcherMSA.KeyPress
        If (Asc(e.KeyChar) = 88) Then
            e.KeyChar = Chr(0)
        ElseIf (Asc(e.KeyChar) = 19 Or Asc(e.KeyChar) = 27 Or Asc(e.KeyChar) = 13) Then
            'Do nothing
        Else
            ' Same group rule, applied from ArcherMSA.
            e.KeyChar = Chr(88)
            Me.HSA.Text = ""
            Me.MAMSA.Text = ""
            Me.ArcherMSA.Text = ObjFrm.mouse_click(Me.ArcherMSA.Text)
        End If
    End Sub
    Private Sub ArcherMSA_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ArcherMSA.LostFocus
        ObjFrm.CTL_LOSTFOCUS_COLOR(ArcherMSA)
    End Sub
    Private Sub ArcherMSA_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ArcherMSA.MouseUp
        ' The order matters here. Clearing ArcherMSA before calling mouse_click means its prior
        ' text never reaches mouse_click.
        If e.Button = Windows.Forms.MouseButtons.Left Then
            Me.HSA.Text = ""
            Me.ArcherMSA.Text = ""
            Me.MAMSA.Text = ""
            Me.ArcherMSA.Text = ObjFrm.mouse_click(Me.ArcherMSA.Text)
        End If
    End Sub
    ' #####################################
    ' #       Distribution Code
    ' #####################################
    Private Sub DistributionCode_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles DistributionCode.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(DistributionCode)
    End Sub
    ''' <summary>
    ''' DistributionCode takes any key, like AccountNumber, and only gets the _FORM recolor on
    ''' leaving.
    ''' </summary>
    Private Sub DistributionCode_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles DistributionCode.LostFocus
        ObjFrm.CTL_LOSTFOCUS_COLOR_FORM(DistributionCode)
    End Sub
    ' #####################################
    ' #        EarningsOnExcessCont
    ' #####################################
    Private Sub EarningsOnExcessCont_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles EarningsOnExcessCont.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(EarningsOnExcessCont)
    End Sub
    ''' <summary>
    ''' In VB, And binds tighter than Or. The test therefore reads (digit range) Or period (46) Or
    ''' backspace (8). For example, "5" and "." pass, while "a" or "-" becomes Chr(0).
    ''' </summary>
    Private Sub EarningsOnExcessCont_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles EarningsOnExcessCont.KeyPress
        If Asc(e.KeyChar) >= Asc("0") And Asc(e.KeyChar) <= Asc("9") Or Asc(e.KeyChar) = 46 _
        Or Asc(e.KeyChar) = 8 Then
            Exit Sub
        Else : e.KeyChar = Chr(0)
        End If
    End Sub
    Private Sub EarningsOnExcessCont_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles EarningsOnExcessCont.LostFocus
        ObjFrm.CTL_LOSTFOCUS_COLOR_FORM(EarningsOnExcessCont)
        ' change_number runs after the recolor and receives the control itself, not its text.
        ObjFrm.change_number(EarningsOnExcessCont)
    End Sub

    ' #####################################
    ' #        FmvOnDateOfDeath
    ' #####################################
    Private Sub FmvOnDateOfDeath_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles FmvOnDateOfDeath.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(FmvOnDateOfDeath)
    End Sub
    ''' <summary>
    ''' Same digit, period and backspace filter as EarningsOnExcessCont.
    ''' </summary>
    Private Sub FmvOnDateOfDeath_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles FmvOnDateOfDeath.KeyPress
        If Asc(e.KeyChar) >= Asc("0") And Asc(e.KeyChar) <= Asc("9") Or Asc(e.KeyChar) = 46 _
        Or Asc(e.KeyChar) = 8 Then
            Exit Sub
        Else : e.KeyChar = Chr(0)
        End If
    End Sub
    Private Sub FmvOnDateOfDeath_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles FmvOnDateOfDeath.LostFocus
        ObjFrm.CTL_LOSTFOCUS_COLOR_FORM(FmvOnDateOfDeath)
        ' The box is handed to change_number after every focus loss, even if its text did not
        ' change.
        ObjFrm.change_number(FmvOnDateOfDeath)
    End Sub

    ' #####################################
    ' #        GrossDistribution
    ' #####################################
    Private Sub GrossDistribution_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles GrossDistribution.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(GrossDistribution)
    End Sub
    ''' <summary>
    ''' Same filter as the other amount boxes. Pasted text does not pass through KeyPress.
    ''' </summary>
    Private Sub GrossDistribution_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles GrossDistribution.KeyPress
        If Asc(e.KeyChar) >= Asc("0") And Asc(e.KeyChar) <= Asc("9") Or Asc(e.KeyChar) = 46 _
        Or Asc(e.KeyChar) = 8 Then
            Exit Sub
        Else : e.KeyChar = Chr(0)
        End If
    End Sub
    Private Sub GrossDistribution_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles GrossDistribution.LostFocus
        ObjFrm.CTL_LOSTFOCUS_COLOR_FORM(GrossDistribution)
        ' Same lost-focus sequence as the other two amount boxes: recolor, then change_number.
        ObjFrm.change_number(GrossDistribution)
    End Sub


    Private Sub Reset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Reset.Click
        ' Clearing is delegated to ObjFrm.BlankForm on this form instance. The mark-group rules
        ' above play no part in it.
        ObjFrm.BlankForm(Me)
    End Sub

    Private Sub Frm1099SA_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The check reads FormPrintForm's radio button once, at load. Changing that option later
        ' does not update an already loaded form.
        If FormPrintForm.RadioPreFormatted.Checked = True Then
            ' Frame1_1 and Frame1_2 are always shown or hidden together.
            Frame1_1.Visible = True
            Frame1_2.Visible = True
        Else
            Frame1_1.Visible = False
            Frame1_2.Visible = False
        End If
    End Sub



End Class
