' Handles the events of a data-entry form whose own code keeps no state beyond its controls. Each
' text box is recoloured through ObjFrm when it gains and loses focus. The price, value and day,
' month and year boxes filter keystrokes so only digits, '.' and backspace get through. On leaving
' a box, amounts go to ObjFrm.change_number and date parts go to checkDay, checkMonth or
' checkYear. Void and Corrected work as a pair that exclude each other: typing or left-clicking in
' one clears the other before the shared ObjFrm.mouse_click helper sets that box's text. Saving,
' resetting, closing and dragging the window are all handed to shared ObjFrm routines.
Imports System.Data.SqlClient
Imports DataAccessLayer.CLS
Imports Microsoft.VisualBasic
Imports System.Math
Imports System.Object
Imports Microsoft.Office.Interop.Excel
Imports SolleRex.ObjFrm
Imports System.Drawing.Printing
Public Class Frm3922
    ''' <summary>
    ''' Lets the user move the whole window by pressing the left button on PictureBox1 and dragging;
    ''' other buttons are ignored.
    ''' </summary>
    Private Sub PictureBox1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox1.MouseDown
        If e.Button = MouseButtons.Left Then
            Call ObjFrm.ReleaseCapture()
            ' Releasing mouse capture and then sending message &HA1 with 2 to the form's own
            ' handle is the well-known Win32 pattern (WM_NCLBUTTONDOWN on HTCAPTION) that makes
            ' Windows treat the press as a grab on the title bar.
            Call ObjFrm.SendMessage(Me.Handle.ToInt32, &HA1, 2, 0)
        End If
    End Sub

    Private Sub Save_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Save.Click
        ' The save routine gets this form's IDFORM and the text of the shared ObjFrm.treenode, so
        ' that node must already be set when Save is clicked.
        ObjFrm.bt_save_Form(Me.IDFORM, ObjFrm.treenode.Text)
    End Sub

    Private Sub closeform_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles closeform.Click
        ObjFrm.CloseCurrentForm(Me)
    End Sub

    Private Sub bt_close_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt_close.Click
        ' Makes the same call as closeform_Click, so both close buttons behave identically.
        ObjFrm.CloseCurrentForm(Me)
    End Sub

    Private Sub Void_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Void.GotFocus
        ' Void and Corrected are recoloured with CTL_GOTFOCUS_COLOR and CTL_LOSTFOCUS_COLOR, while
        ' the other boxes lose focus through CTL_LOSTFOCUS_COLOR_FORM.
        ObjFrm.CTL_GOTFOCUS_COLOR(Void)
    End Sub

    Private Sub Void_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Void.KeyPress
        ' Code 88 is 'X'. A typed 'X' is dropped by setting KeyChar to Chr(0), so the user cannot
        ' type the mark directly.
        If Asc(e.KeyChar) = 88 Then
            e.KeyChar = Chr(0)
            Exit Sub
        End If

        ' Ctrl+S (19), Esc (27) and Enter (13) pass through untouched, so these keys keep their
        ' normal effect while the box has focus.
        If Asc(e.KeyChar) = 19 Or Asc(e.KeyChar) = 27 Or Asc(e.KeyChar) = 13 Then Exit Sub

        ' Every other key is rewritten to 'X'. Corrected is cleared so that at most one box of the
        ' pair holds a value.
        e.KeyChar = Chr(88)
        Me.Corrected.Text = ""
        ' Unlike the mouse path, this passes the current Void text to mouse_click rather than an
        ' empty string.
        Me.Void.Text = ObjFrm.mouse_click(Me.Void.Text)
    End Sub

    Private Sub Void_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Void.LostFocus
        ObjFrm.CTL_LOSTFOCUS_COLOR(Void)
        ' Trimming on exit removes surrounding spaces from whatever mouse_click or typing left in
        ' the box.
        Void.Text = Void.Text.Trim()
    End Sub

    Private Sub Void_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Void.MouseUp
        If e.Button = MouseButtons.Left Then

            ' Both boxes are cleared first, so mouse_click always receives an empty string on a
            ' left click, whatever Void held before.
            Me.Void.Text = ""
            Me.Corrected.Text = ""

            Me.Void.Text = ObjFrm.mouse_click(Me.Void.Text)

        End If
    End Sub

    Private Sub Corrected_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Corrected.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(Corrected)
    End Sub

    Private Sub Corrected_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Corrected.KeyPress

        ' Mirrors Void_KeyPress with the roles swapped: a typed 'X' is dropped, and Ctrl+S, Esc
        ' and Enter pass through.
        If Asc(e.KeyChar) = 88 Then
            e.KeyChar = Chr(0)
            Exit Sub
        End If

        If Asc(e.KeyChar) = 19 Or Asc(e.KeyChar) = 27 Or Asc(e.KeyChar) = 13 Then Exit Sub
        e.KeyChar = Chr(88)
        ' Clearing Void here keeps the pair exclusive when the user types in Corrected.
        Me.Void.Text = ""

        Me.Corrected.Text = ObjFrm.mouse_click(Me.Corrected.Text)
    End Sub

    Private Sub Corrected_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Corrected.LostFocus
        ObjFrm.CTL_LOSTFOCUS_COLOR(Corrected)
        Corrected.Text = Corrected.Text.Trim()
    End Sub

    Private Sub Corrected_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Corrected.MouseUp
        If e.Button = MouseButtons.Left Then
            Me.Void.Text = ""
            Me.Corrected.Text = ""
            ' As in Void_MouseUp, both boxes are emptied first, so mouse_click sees an empty
            ' string and Void ends up blank.
            Me.Corrected.Text = ObjFrm.mouse_click(Me.Corrected.Text)
        End If
    End Sub

    Private Sub AccountNumber_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles AccountNumber.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(AccountNumber)
    End Sub
    Private Sub AccountNumber_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles AccountNumber.LostFocus
        ' AccountNumber has no KeyPress filter of its own, so any character can be typed into it.
        ObjFrm.CTL_LOSTFOCUS_COLOR_FORM(AccountNumber)
    End Sub

    Private Sub ExercisePrice_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ExercisePrice.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(ExercisePrice)
    End Sub
    Private Sub ExercisePrice_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ExercisePrice.KeyPress
        ' Allows digits 48 to 57, '.' (46) and backspace (8). Any other key becomes Chr(0), so
        ' nothing is inserted. For example, typing "1,250" leaves "1250" because the comma is
        ' dropped.
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 8 Then
            Exit Sub
        End If
        e.KeyChar = Chr(0)
    End Sub
    Private Sub ExercisePrice_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ExercisePrice.LostFocus
        ObjFrm.CTL_LOSTFOCUS_COLOR_FORM(ExercisePrice)
        ' The box is recoloured first, and only then is its text handed to change_number.
        ObjFrm.change_number(ExercisePrice)
    End Sub

    Private Sub FairMarketValueOnGrantDate_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles FairMarketValueOnGrantDate.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(FairMarketValueOnGrantDate)
    End Sub
    Private Sub FairMarketValueOnGrantDate_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles FairMarketValueOnGrantDate.KeyPress
        ' Uses the same digit, '.' and backspace filter as ExercisePrice.
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 8 Then
            Exit Sub
        End If
        e.KeyChar = Chr(0)
    End Sub
    Private Sub FairMarketValueOnGrantDate_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles FairMarketValueOnGrantDate.LostFocus
        ObjFrm.CTL_LOSTFOCUS_COLOR_FORM(FairMarketValueOnGrantDate)
        ' Like ExercisePrice, the text goes through change_number after recolouring.
        ObjFrm.change_number(FairMarketValueOnGrantDate)
    End Sub

    Private Sub FairMarketValueOnExercisePrice_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles FairMarketValueOnExercisePrice.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(FairMarketValueOnExercisePrice)
    End Sub
    Private Sub FairMarketValueOnExercisePrice_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles FairMarketValueOnExercisePrice.KeyPress
        ' Uses the same key filter as the other amount boxes.
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 8 Then
            Exit Sub
        End If
        e.KeyChar = Chr(0)
    End Sub
    Private Sub FairMarketValueOnExercisePrice_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles FairMarketValueOnExercisePrice.LostFocus
        ObjFrm.CTL_LOSTFOCUS_COLOR_FORM(FairMarketValueOnExercisePrice)
        ' The text is passed to change_number when the box loses focus.
        ObjFrm.change_number(FairMarketValueOnExercisePrice)
    End Sub

    Private Sub NoOfShare_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles NoOfShare.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(NoOfShare)
    End Sub
    Private Sub NoOfShare_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles NoOfShare.LostFocus
        ' NoOfShare is recoloured only; it has no key filter and no change_number call.
        ObjFrm.CTL_LOSTFOCUS_COLOR_FORM(NoOfShare)
    End Sub

    Private Sub DDG_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles DDG.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(DDG)
    End Sub
    Private Sub DDG_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles DDG.KeyPress
        ' The date-part boxes reuse the amount filter, so '.' is accepted here as well as digits
        ' and backspace.
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 8 Then
            Exit Sub
        End If
        e.KeyChar = Chr(0)
    End Sub
    Private Sub DDG_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles DDG.LostFocus
        ObjFrm.CTL_LOSTFOCUS_COLOR_FORM(DDG)
        ' Checks the G day box through ObjFrm.checkDay after recolouring.
        ObjFrm.checkDay(DDG)
    End Sub

    Private Sub MMG_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles MMG.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(MMG)
    End Sub
    Private Sub MMG_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles MMG.KeyPress
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 8 Then
            Exit Sub
        End If
        e.KeyChar = Chr(0)
    End Sub
    Private Sub MMG_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles MMG.LostFocus
        ObjFrm.CTL_LOSTFOCUS_COLOR_FORM(MMG)
        ' Checks the G month box through ObjFrm.checkMonth.
        ObjFrm.checkMonth(MMG)
    End Sub

    Private Sub YYYYG_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles YYYYG.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(YYYYG)
    End Sub
    Private Sub YYYYG_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles YYYYG.KeyPress
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 8 Then
            Exit Sub
        End If
        e.KeyChar = Chr(0)
    End Sub
    Private Sub YYYYG_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles YYYYG.LostFocus
        ObjFrm.CTL_LOSTFOCUS_COLOR_FORM(YYYYG)
        ' Checks the G year box through ObjFrm.checkYear, completing the G day, month and year
        ' set.
        ObjFrm.checkYear(YYYYG)
    End Sub

    Private Sub DDE_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles DDE.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(DDE)
    End Sub
    Private Sub DDE_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles DDE.KeyPress
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 8 Then
            Exit Sub
        End If
        e.KeyChar = Chr(0)
    End Sub
    Private Sub DDE_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles DDE.LostFocus
        ObjFrm.CTL_LOSTFOCUS_COLOR_FORM(DDE)
        ' The E set repeats the G pattern: day, month and year each go to the matching ObjFrm
        ' check.
        ObjFrm.checkDay(DDE)
    End Sub

    Private Sub MME_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles MME.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(MME)
    End Sub
    Private Sub MME_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles MME.KeyPress
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 8 Then
            Exit Sub
        End If
        e.KeyChar = Chr(0)
    End Sub
    Private Sub MME_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles MME.LostFocus
        ObjFrm.CTL_LOSTFOCUS_COLOR_FORM(MME)
        ' Checks the E month box through checkMonth.
        ObjFrm.checkMonth(MME)
    End Sub

    Private Sub YYYYE_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles YYYYE.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(YYYYE)
    End Sub
    Private Sub YYYYE_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles YYYYE.KeyPress
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 8 Then
            Exit Sub
        End If
        e.KeyChar = Chr(0)
    End Sub
    Private Sub YYYYE_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles YYYYE.LostFocus
        ObjFrm.CTL_LOSTFOCUS_COLOR_FORM(YYYYE)
        ' Checks the E year box through checkYear.
        ObjFrm.checkYear(YYYYE)
    End Sub

    Private Sub DDLegal_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles DDLegal.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(DDLegal)
    End Sub
    Private Sub DDLegal_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles DDLegal.KeyPress
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 8 Then
            Exit Sub
        End If
        e.KeyChar = Chr(0)
    End Sub
    Private Sub DDLegal_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles DDLegal.LostFocus
        ObjFrm.CTL_LOSTFOCUS_COLOR_FORM(DDLegal)
        ' The Legal set follows the same day, month and year pattern as the G and E sets.
        ObjFrm.checkDay(DDLegal)
    End Sub

    Private Sub MMLegal_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles MMLegal.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(MMLegal)
    End Sub
    Private Sub MMLegal_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles MMLegal.KeyPress
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 8 Then
            Exit Sub
        End If
        e.KeyChar = Chr(0)
    End Sub
    Private Sub MMLegal_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles MMLegal.LostFocus
        ObjFrm.CTL_LOSTFOCUS_COLOR_FORM(MMLegal)
        ' Checks the Legal month box through checkMonth.
        ObjFrm.checkMonth(MMLegal)
    End Sub

    Private Sub YYYYLegal_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles YYYYLegal.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(YYYYLegal)
    End Sub
    Private Sub YYYYLegal_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles YYYYLegal.KeyPress
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 8 Then
            Exit Sub
        End If
        e.KeyChar = Chr(0)
    End Sub
    Private Sub YYYYLegal_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles YYYYLegal.LostFocus
        ObjFrm.CTL_LOSTFOCUS_COLOR_FORM(YYYYLegal)
        ' Checks the Legal year box through checkYear.
        ObjFrm.checkYear(YYYYLegal)
    End Sub

    Private Sub Reset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Reset.Click
        ' Reset hands the whole form to ObjFrm.BlankForm and does not clear any control itself.
        ObjFrm.BlankForm(Me)
    End Sub

    Private Sub ExercisePriceBox1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ExercisePriceBox1.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(ExercisePriceBox1)
    End Sub
    Private Sub ExercisePriceBox1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ExercisePriceBox1.LostFocus
        ObjFrm.CTL_LOSTFOCUS_COLOR_FORM(ExercisePriceBox1)
        ' ExercisePriceBox1 goes through change_number on exit, but it has no KeyPress filter, so
        ' non-numeric characters can reach that call.
        ObjFrm.change_number(ExercisePriceBox1)
    End Sub

    Private Sub Frm3922_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
        ' Applies the same digit, '.' and backspace filter at form level. In WinForms, a form sees
        ' keys aimed at its child controls only when its KeyPreview property is on.
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 8 Then
            Exit Sub
        End If
        e.KeyChar = Chr(0)
    End Sub
End Class
