''' <summary>
''' Data-entry form for one Form 1099-B. It has no border, so PictureBox1 acts as its title bar and
''' bt_close as its close button. Filer and recipient boxes are read-only and filled by
''' ShowInformationForm; each other box is named as its column, so Save writes it back.
''' </summary>
Public Class Frm1099B
    ''' <summary>
    ''' A left-button press releases capture and sends &amp;HA1 (WM_NCLBUTTONDOWN) with 2
    ''' (HTCAPTION), so dragging the picture moves the whole borderless form.
    ''' </summary>
    Private Sub PictureBox1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox1.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            ReleaseCapture()
            Call SendMessage(Me.Handle.ToInt32, &HA1, 2, 0)
        End If
    End Sub

    ''' <summary>
    ''' IDFORM and treenode come from outside this class, so Save writes under whatever they hold
    ''' when clicked.
    ''' </summary>
    Private Sub Save_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Save.Click
        bt_save_Form(IDFORM, treenode.Text)
    End Sub
    ''' <summary>
    ''' BlankForm receives the form itself; this handler does no clearing of its own.
    ''' </summary>
    Private Sub Reset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Reset.Click
        BlankForm(Me)
    End Sub
    Private Sub closeform_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles closeform.Click
        CloseCurrentForm(Me)
    End Sub
    ''' <summary>
    ''' Same call as closeform_Click, so both close buttons behave identically.
    ''' </summary>
    Private Sub bt_close_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt_close.Click
        CloseCurrentForm(Me)
    End Sub

    ' Void toggles on its own: this form has no Corrected box.
    Private Sub Void_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Void.GotFocus
        CTL_GOTFOCUS_COLOR(Void)
    End Sub
    ''' <summary>
    ''' Uppercase X (88) is dropped as Chr(0). Codes 19, 27 (Esc), 8 (Backspace) and 13 (Enter) are
    ''' left alone. Every other key is rewritten to "X", and Void's text becomes mouse_click of its
    ''' current value.
    ''' </summary>
    Private Sub Void_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Void.KeyPress
        If Asc(e.KeyChar) = 88 Then
            e.KeyChar = Chr(0)
        ElseIf Asc(e.KeyChar) = 19 Or Asc(e.KeyChar) = 27 Or Asc(e.KeyChar) = 8 Or Asc(e.KeyChar) = 13 Then
            Exit Sub
        Else
            e.KeyChar = "X"
            Void.Text = mouse_click(Void.Text)
        End If
    End Sub
    ''' <summary>
    ''' Restores the leave color and trims surrounding spaces from the mark before Save can read it.
    ''' </summary>
    Private Sub Void_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Void.LostFocus
        CTL_LOSTFOCUS_COLOR(Void)
        Void.Text = Void.Text.Trim
    End Sub
    ''' <summary>
    ''' Only a left-button release runs mouse_click; other buttons leave the mark unchanged.
    ''' </summary>
    Private Sub Void_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Void.MouseUp
        If e.Button = Windows.Forms.MouseButtons.Left Then
            Void.Text = mouse_click(Void.Text)
        End If
    End Sub

    Private Sub TinNot_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TinNot.GotFocus
        CTL_GOTFOCUS_COLOR(TinNot)
    End Sub
    ''' <summary>
    ''' Same rule as Void_KeyPress, but applied to TinNot. No other box is cleared when TinNot is
    ''' marked.
    ''' </summary>
    Private Sub TinNot_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TinNot.KeyPress
        If Asc(e.KeyChar) = 88 Then
            e.KeyChar = Chr(0)
        ElseIf Asc(e.KeyChar) = 19 Or Asc(e.KeyChar) = 27 Or Asc(e.KeyChar) = 8 Or Asc(e.KeyChar) = 13 Then
            Exit Sub
        Else
            e.KeyChar = "X"
            TinNot.Text = mouse_click(TinNot.Text)
        End If
    End Sub
    ''' <summary>
    ''' Trims on leave like Void, so a mark never keeps leading or trailing spaces.
    ''' </summary>
    Private Sub TinNot_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TinNot.LostFocus
        CTL_LOSTFOCUS_COLOR(TinNot)
        TinNot.Text = TinNot.Text.Trim
    End Sub
    ''' <summary>
    ''' A left click passes TinNot's current text to mouse_click and stores the result.
    ''' </summary>
    Private Sub TinNot_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TinNot.MouseUp
        If e.Button = Windows.Forms.MouseButtons.Left Then
            TinNot.Text = mouse_click(TinNot.Text)
        End If
    End Sub

    Private Sub MM_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles MM.GotFocus
        CTL_GOTFOCUS_COLOR(MM)
    End Sub
    ''' <summary>
    ''' The date parts share the amount filter: digits, "." and Backspace pass, and anything else
    ''' becomes Chr(0). A "." can therefore be typed into MM, DD or YYYY; only checkMonth, checkDay
    ''' and checkYear see the finished text.
    ''' </summary>
    Private Sub MM_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles MM.KeyPress
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 8 Then Exit Sub
        e.KeyChar = Chr(0)
    End Sub
    ''' <summary>
    ''' Colors the box first and then runs checkMonth on it. Each date part is checked alone, when
    ''' it loses focus, not against the other two.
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
    ''' checkDay is handed DD only, so the day is not checked against the MM or YYYY entered beside
    ''' it.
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
    ''' checkYear runs last, in this handler and on YYYY alone, after the leave color is applied.
    ''' </summary>
    Private Sub YYYY_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles YYYY.LostFocus
        CTL_LOSTFOCUS_COLOR_FORM(YYYY)
        checkYear(YYYY)
    End Sub

    ''' <summary>
    ''' CusipNo has no KeyPress handler, so any character may be typed. Its handlers only switch
    ''' colors, and nothing reformats the text.
    ''' </summary>
    Private Sub CusipNo_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles CusipNo.GotFocus
        CTL_GOTFOCUS_COLOR(CusipNo)
    End Sub
    Private Sub CusipNo_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles CusipNo.LostFocus
        CTL_LOSTFOCUS_COLOR_FORM(CusipNo)
    End Sub

    Private Sub StockBonds_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles StockBonds.GotFocus
        CTL_GOTFOCUS_COLOR(StockBonds)
    End Sub
    ''' <summary>
    ''' Digits, "." and Backspace pass; anything else is swallowed. The filter looks at one key at a
    ''' time, so it does not limit the number of dots.
    ''' </summary>
    Private Sub StockBonds_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles StockBonds.KeyPress
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 8 Then Exit Sub
        e.KeyChar = Chr(0)
    End Sub
    ''' <summary>
    ''' Unlike the 1098-E amount box, change_number runs before the leave color is applied. The
    ''' numeric boxes below that call change_number use the same order.
    ''' </summary>
    Private Sub StockBonds_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles StockBonds.LostFocus
        change_number(StockBonds)
        CTL_LOSTFOCUS_COLOR_FORM(StockBonds)
    End Sub

    ' GrossProceeds, GrossProceedsLess: a mark in one clears the other.
    Private Sub GrossProceeds_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles GrossProceeds.GotFocus
        CTL_GOTFOCUS_COLOR(GrossProceeds)
    End Sub
    ''' <summary>
    ''' Backspace (8) is missing from the pass-through list here, so Backspace falls into the else
    ''' branch. Like any key other than X, Esc, Enter and code 19, it marks this box and clears
    ''' GrossProceedsLess.
    ''' </summary>
    Private Sub GrossProceeds_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles GrossProceeds.KeyPress
        If Asc(e.KeyChar) = 88 Then
            e.KeyChar = Chr(0)
        ElseIf Asc(e.KeyChar) = 19 Or Asc(e.KeyChar) = 27 Or Asc(e.KeyChar) = 13 Then
            Exit Sub
        Else
            ' GrossProceedsLess is emptied before mouse_click runs, so after any key the pair
            ' holds at most the one value mouse_click returns for this box.
            e.KeyChar = "X"
            GrossProceedsLess.Text = ""
            GrossProceeds.Text = mouse_click(GrossProceeds.Text)
        End If
    End Sub
    ''' <summary>
    ''' Unlike Void and TinNot, the text is not trimmed on leave.
    ''' </summary>
    Private Sub GrossProceeds_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles GrossProceeds.LostFocus
        CTL_LOSTFOCUS_COLOR(GrossProceeds)
    End Sub
    ''' <summary>
    ''' Both boxes are emptied before mouse_click, so mouse_click always receives "" here. Clicking
    ''' a box that already holds a mark therefore gives the same result as clicking an empty one,
    ''' whereas KeyPress passes the current text.
    ''' </summary>
    Private Sub GrossProceeds_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles GrossProceeds.MouseUp
        If e.Button = Windows.Forms.MouseButtons.Left Then
            GrossProceeds.Text = ""
            GrossProceedsLess.Text = ""
            GrossProceeds.Text = mouse_click(GrossProceeds.Text)
        End If
    End Sub
    Private Sub GrossProceedsLess_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles GrossProceedsLess.GotFocus
        CTL_GOTFOCUS_COLOR(GrossProceedsLess)
    End Sub
    ''' <summary>
    ''' Mirror of GrossProceeds_KeyPress with the roles swapped. Backspace is again not passed
    ''' through, so it marks this box and empties GrossProceeds.
    ''' </summary>
    Private Sub GrossProceedsLess_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles GrossProceedsLess.KeyPress
        If Asc(e.KeyChar) = 88 Then
            e.KeyChar = Chr(0)
        ElseIf Asc(e.KeyChar) = 19 Or Asc(e.KeyChar) = 27 Or Asc(e.KeyChar) = 13 Then
            Exit Sub
        Else
            e.KeyChar = "X"
            GrossProceeds.Text = ""
            GrossProceedsLess.Text = mouse_click(GrossProceedsLess.Text)
        End If
    End Sub
    ''' <summary>
    ''' No trim on leave, matching GrossProceeds.
    ''' </summary>
    Private Sub GrossProceedsLess_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles GrossProceedsLess.LostFocus
        CTL_LOSTFOCUS_COLOR(GrossProceedsLess)
    End Sub
    ''' <summary>
    ''' Clears this box and its partner, then stores mouse_click(""). A click yields the same value
    ''' whatever the box held before.
    ''' </summary>
    Private Sub GrossProceedsLess_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles GrossProceedsLess.MouseUp
        If e.Button = Windows.Forms.MouseButtons.Left Then
            GrossProceedsLess.Text = ""
            GrossProceeds.Text = ""
            GrossProceedsLess.Text = mouse_click(GrossProceedsLess.Text)
        End If
    End Sub

    Private Sub Bartering_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Bartering.GotFocus
        CTL_GOTFOCUS_COLOR(Bartering)
    End Sub
    ''' <summary>
    ''' Numeric filter: digits, "." and Backspace only, with each key checked on its own.
    ''' </summary>
    Private Sub Bartering_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Bartering.KeyPress
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 8 Then Exit Sub
        e.KeyChar = Chr(0)
    End Sub
    ''' <summary>
    ''' change_number runs before the color change, the same order as StockBonds.
    ''' </summary>
    Private Sub Bartering_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Bartering.LostFocus
        change_number(Bartering)
        CTL_LOSTFOCUS_COLOR_FORM(Bartering)
    End Sub

    Private Sub FederalIncomeTaxWithheld_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles FederalIncomeTaxWithheld.GotFocus
        CTL_GOTFOCUS_COLOR(FederalIncomeTaxWithheld)
    End Sub
    Private Sub FederalIncomeTaxWithheld_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles FederalIncomeTaxWithheld.KeyPress
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 8 Then Exit Sub
        e.KeyChar = Chr(0)
    End Sub
    ''' <summary>
    ''' Same leave sequence as the other amount boxes on this form: change_number first, then
    ''' CTL_LOSTFOCUS_COLOR_FORM.
    ''' </summary>
    Private Sub FederalIncomeTaxWithheld_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles FederalIncomeTaxWithheld.LostFocus
        change_number(FederalIncomeTaxWithheld)
        CTL_LOSTFOCUS_COLOR_FORM(FederalIncomeTaxWithheld)
    End Sub

    Private Sub NoOfSharesExchanged_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles NoOfSharesExchanged.GotFocus
        CTL_GOTFOCUS_COLOR(NoOfSharesExchanged)
    End Sub
    ''' <summary>
    ''' Accepts digits, "." and Backspace, like the amount boxes.
    ''' </summary>
    Private Sub NoOfSharesExchanged_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles NoOfSharesExchanged.KeyPress
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 8 Then Exit Sub
        e.KeyChar = Chr(0)
    End Sub
    ''' <summary>
    ''' Unlike the other numeric boxes on this form, NoOfSharesExchanged is not passed to
    ''' change_number. Its text is kept exactly as typed.
    ''' </summary>
    Private Sub NoOfSharesExchanged_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles NoOfSharesExchanged.LostFocus
        CTL_LOSTFOCUS_COLOR_FORM(NoOfSharesExchanged)
    End Sub

    ''' <summary>
    ''' ClassesOfStockExchanged is free text: there is no KeyPress filter, and leaving only restores
    ''' the color.
    ''' </summary>
    Private Sub ClassesOfStockExchanged_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ClassesOfStockExchanged.GotFocus
        CTL_GOTFOCUS_COLOR(ClassesOfStockExchanged)
    End Sub
    Private Sub ClassesOfStockExchanged_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ClassesOfStockExchanged.LostFocus
        CTL_LOSTFOCUS_COLOR_FORM(ClassesOfStockExchanged)
    End Sub

    Private Sub Profit_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Profit.GotFocus
        CTL_GOTFOCUS_COLOR(Profit)
    End Sub
    ''' <summary>
    ''' Digits, "." and Backspace are kept; all else is turned into Chr(0).
    ''' </summary>
    Private Sub Profit_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Profit.KeyPress
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 8 Then Exit Sub
        e.KeyChar = Chr(0)
    End Sub
    ''' <summary>
    ''' change_number is applied before the leave color, as for the other amounts.
    ''' </summary>
    Private Sub Profit_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Profit.LostFocus
        change_number(Profit)
        CTL_LOSTFOCUS_COLOR_FORM(Profit)
    End Sub

    Private Sub UnrealizedProfitOpenContractsLastYear_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles UnrealizedProfitOpenContractsLastYear.GotFocus
        CTL_GOTFOCUS_COLOR(UnrealizedProfitOpenContractsLastYear)
    End Sub
    ''' <summary>
    ''' Same key filter as the other amount boxes.
    ''' </summary>
    Private Sub UnrealizedProfitOpenContractsLastYear_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles UnrealizedProfitOpenContractsLastYear.KeyPress
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 8 Then Exit Sub
        e.KeyChar = Chr(0)
    End Sub
    ''' <summary>
    ''' Normalized by change_number, then recolored; this box is handled independently of the
    ''' NowYear box.
    ''' </summary>
    Private Sub UnrealizedProfitOpenContractsLastYear_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles UnrealizedProfitOpenContractsLastYear.LostFocus
        change_number(UnrealizedProfitOpenContractsLastYear)
        CTL_LOSTFOCUS_COLOR_FORM(UnrealizedProfitOpenContractsLastYear)
    End Sub

    Private Sub UnrealizedProfitOpenContractsNowYear_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles UnrealizedProfitOpenContractsNowYear.GotFocus
        CTL_GOTFOCUS_COLOR(UnrealizedProfitOpenContractsNowYear)
    End Sub
    ''' <summary>
    ''' Same key filter as the LastYear box.
    ''' </summary>
    Private Sub UnrealizedProfitOpenContractsNowYear_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles UnrealizedProfitOpenContractsNowYear.KeyPress
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 8 Then Exit Sub
        e.KeyChar = Chr(0)
    End Sub
    ''' <summary>
    ''' change_number, then color. No value is computed from the LastYear box or copied into
    ''' AggregateProfit.
    ''' </summary>
    Private Sub UnrealizedProfitOpenContractsNowYear_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles UnrealizedProfitOpenContractsNowYear.LostFocus
        change_number(UnrealizedProfitOpenContractsNowYear)
        CTL_LOSTFOCUS_COLOR_FORM(UnrealizedProfitOpenContractsNowYear)
    End Sub

    Private Sub AggregateProfit_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles AggregateProfit.GotFocus
        CTL_GOTFOCUS_COLOR(AggregateProfit)
    End Sub
    ''' <summary>
    ''' Same filter as the other amounts, so AggregateProfit is typed by hand rather than derived
    ''' from the two unrealized boxes.
    ''' </summary>
    Private Sub AggregateProfit_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles AggregateProfit.KeyPress
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 8 Then Exit Sub
        e.KeyChar = Chr(0)
    End Sub
    ''' <summary>
    ''' Last amount box: change_number runs, then CTL_LOSTFOCUS_COLOR_FORM.
    ''' </summary>
    Private Sub AggregateProfit_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles AggregateProfit.LostFocus
        change_number(AggregateProfit)
        CTL_LOSTFOCUS_COLOR_FORM(AggregateProfit)
    End Sub
End Class
