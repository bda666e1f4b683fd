' Fills and prints tax-form copies in one of three ways, chosen in FormPrinterSetup: as filled-in
' PDFs built from database records, as blank PDF forms, or as preformatted text placed on the
' VB6-compatible Printer. PrinterSetup reads the radio buttons and the "all copies except A" check
' box and sends control to record lookup and PDF filling, to blank-form output, or to the
' preformatted print window. PDFs are printed by starting the Adobe program with its /t switch
' through PrintPDFForm. For preformatted output, PrintTextControl must run first, because it sets
' the printer scale and the movecorx/movecory offsets that PrintText_AllPre adds to every text
' position. The methods share module-level state: namefrm, namelink, filenamepdf, ptr and the
' progress bar on FormMain.
Imports DataAccessLayer
Imports Microsoft.Office.Interop
Imports Microsoft.VisualBasic.PowerPacks.Printing.Compatibility.VB6
Imports iTextSharp
Imports iTextSharp.text.pdf
Imports iTextSharp.text
Imports System.Threading
Imports System.Drawing
Imports System.Drawing.Printing
Imports System.Runtime.InteropServices

Partial Module PrintFrm

    ''' <summary>
    ''' Starts a print job from the current FormPrinterSetup choices. Each early exit calls
    ''' finishprocessoutmain itself, and any exception also ends the progress display and is logged.
    ''' </summary>
    Public Sub PrinterSetup()
        ' Clears the shared print state so the values of an earlier job do not carry over into
        ' this one.
        formprinting = ""
        countarr = 0
        Try

            ' Default output name, for example "W2" & "_3UP"; the filled-in branch below may
            ' replace it.
            filenamepdf = namefrm & namelink
            ' Unchecked means one chosen copy is printed, so the progress bar only needs a 0–100
            ' range.
            If FormPrinterSetup.AllCopyExceptA.Checked = False Then
                FormMain.pbTaskProgress.Maximum = 100
                startprocessoutfrmmain()
                If FormPrinterSetup.RadioFilledIn.Checked Then
                    ' Laser prints of Copy A are flagged for every form except W2 and W3, which
                    ' skip the warning.
                    If FormPrinterSetup.ComboBoxCopys.Text.ToString = "Copy A" And FormPrinterSetup.RadioFilledIn.Checked = True Then
                        Select Case namefrm
                            Case "W2", "W3"
                            Case Else
                                a = MsgBox("Copy A of " & namefrm & " must be printed on the red magnetic ink forms" & Chr(13) & Chr(10) & _
                                    "You are advised to choose Pre-formatted printing option to print " & Chr(13) & Chr(10) & " copi(es) A on the preprinted computer forms. The laser printing " & _
                                    Chr(13) & Chr(10) & " of copy A is for your reference only." & Chr(13) & Chr(10) & _
                                    "See IRS pub 1179 for detail. Press OK to print or Cancel to not print ", MsgBoxStyle.OkCancel Or MsgBoxStyle.Critical, "WARNING!")
                                ' 2 is the Cancel result of an OkCancel box, so the job stops
                                ' before any data is read.
                                If a = 2 Then
                                    finishprocessoutmain()
                                    Exit Sub
                                End If
                        End Select
                    End If

                    Dim rxrFrm As New DataSet
                    ' The 3-up and 4-up layouts always use the W2 file names, whatever namefrm
                    ' holds.
                    If namelink = "_3UP" Then
                        filenamepdf = "W2_3UP"
                        copy = "3UP"
                    ElseIf namelink = "_4UP" Then
                        filenamepdf = "W2_4UP"
                        copy = "4UP"
                    Else
                        filenamepdf = namefrm & namelink
                    End If

                    ' When W3_1096 names a summary form (W3, 1096 or 8935T), the record depends
                    ' only on the filer, so no recipient table is joined.
                    If InStr(W3_1096, "FormW3") > 0 Or InStr(W3_1096, "Form1096") > 0 Or InStr(W3_1096, "Form8935T") > 0 Then
                        filenamepdf = namefrm & namelink
                        sql = "Select * From Filer As F, " & namefrm & " Where  F.IDFILER=[" & namefrm & "].IDFILER And " & _
                        "[" & namefrm & "].IdFiler=" & IDFile
                    Else
                        ' For recipient forms, the selected tree node's Name gives the form ID and
                        ' its parent's Name gives the recipient ID. Both are placed straight into
                        ' the SQL text.
                        sql = "Select * From Filer As F, Recipient As R, " & namefrm & " " & _
                            "Where F.IDFILER=R.IDFILER And F.IDFILER=[" & _
                            namefrm & "].IDFILER And [" & namefrm & "].IDFORM=" & _
                            treenode.Name & " And R.IDRECIPIENT=" & treenode.Parent.Name

                    End If
                    ' The filled dataset and the chosen file name go to ARecordPDF, which produces
                    ' the filled PDF.
                    FillData(rxrFrm, sql)
                    ARecordPDF(rxrFrm, filenamepdf, "")
                Else
                    If FormPrinterSetup.RadioBlank.Checked = True Then
                        BlankFields(filenamepdf)
                    ElseIf FormPrinterSetup.RadioPreformatted.Checked = True Then
                        'Print to Copy A
                        Pre_Formatted = True
                        ' Picks the installed printer whose device name matches the combo text. If
                        ' no name matches, ptr keeps whatever value it held before.
                        Dim printer1 As Printer
                        For Each printer1 In Printers
                            If printer1.DeviceName = FormPrinterSetup.ComboName.Text Then
                                ptr = printer1
                                printer1.DocumentName = filenamepdf
                                Exit For
                            End If

                        Next
                        ' Pre_Formatted stays True only while the preformatted print window is
                        ' shown, and is reset as soon as that window returns.
                        ShowFormPrintPre()
                        Pre_Formatted = False
                        finishprocessoutmain()
                        Exit Sub
                    End If

                End If
            Else
                If FormPrinterSetup.AllCopyExceptA.Checked = True Then
                    ' More than three copy entries means more passes, so a wider progress range is
                    ' used: 500 instead of 200.
                    If FormPrinterSetup.ComboBoxCopys.Items.Count > 3 Then
                        FormMain.pbTaskProgress.Maximum = 500

                    Else

                        FormMain.pbTaskProgress.Maximum = 200
                    End If
                    startprocessoutfrmmain()

                    If FormPrinterSetup.RadioFilledIn.Checked Then
                        ' Filer_AllCopy takes an array of form names; here it holds only the
                        ' current form.
                        Dim txtfile(0) As String
                        txtfile(0) = namefrm

                        sourcefile = Application.StartupPath & "\Databases\" & namefrm & ".pdf"
                        Filer_AllCopy(txtfile)

                        filenamepdf = namefrm
                    End If
                    If FormPrinterSetup.RadioPreformatted.Checked Then

                        ' Overwrites the shared namefrm, so later code in this job sees
                        ' "FormBlank" and not the real form name.
                        namefrm = "FormBlank"
                        BlankFields("Blank")
                        PerformTask(FormMain.pbTaskProgress.Value)
                        filenamepdf = "Blank"

                        Exit Sub
                    End If
                    If FormPrinterSetup.RadioBlank.Checked Then
                        printallcopy_ExceptCopyABlank(namefrm, FormPrinterSetup.ComboBoxCopys)

                    End If

                End If
            End If
            ' The last output name is saved for later steps before the status group box is shown.
            namePDFcopy = filenamepdf
            FormPrinterSetup.GroupBox2.Visible = True
            FormPrinterSetup.GroupBox2.BringToFront()
            FormPrinterSetup.Label1.BringToFront()
            FormPrinterSetup.Label6.BringToFront()
            FormPrinterSetup.GroupBox2.Update()
            ' Update repaints the group box at once, and this half-second pause keeps it on screen
            ' while the UI thread is blocked.
            System.Threading.Thread.Sleep(500)
        Catch ex As Exception
            finishprocessoutmain()
            Write_Error(Now & " PrintFrm;PrinterSetup() ; " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Runs pending UI messages, then moves the bar from value up to Maximum. A value above Maximum
    ''' skips the loop and leaves the bar unchanged.
    ''' </summary>
    Public Sub PerformTask(ByVal value As Integer)

        Application.DoEvents()

        ' loop from the given value to Maximum value of progress bar just used for displaying progress
        For i As Integer = value To FormMain.pbTaskProgress.Maximum
            FormMain.pbTaskProgress.Value = i
        Next
    End Sub
    ''' <summary>
    ''' Prints Databases\&lt;frm&gt;.pdf on the printer whose name equals nameprinterchoose. A
    ''' failed print stops the scan of installed printers.
    ''' </summary>
    Public Sub PrintFormPDF(ByVal frm As String, ByVal nameprinterchoose As String)
        Try
            Dim printersetting As New PrinterSettings
            Dim pagesetting As New PageSettings
            Dim printname As String
            Dim filename As String = ""
            For Each printname In PrinterSettings.InstalledPrinters
                printersetting.PrinterName = printname
                If printersetting.PrinterName = nameprinterchoose Then

                    If printersetting.IsValid Then

                        ' Margins and PaperSize use hundredths of an inch, so 850 × 1100 is 8.5 ×
                        ' 11 inches and each margin is half an inch.
                        pagesetting.Margins = New Margins(50, 50, 50, 50)
                        pagesetting.PaperSize = New PaperSize("Letter", 850, 1100)

                        pagesetting.PrinterSettings = printersetting
                        filename = Application.StartupPath & "\Databases\" & frm & ".pdf"

                        If PrintPDFForm(filename, printname) = False Then
                            Exit For
                        End If
                    End If
                End If
            Next

        Catch ex As Exception
            Write_Error(Now & " PrintFrm;PrintForm() ; " & ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' Works like PrintFormPDF but always prints SolleRex.pdf on the printer selected in the combo
    ''' box.
    ''' </summary>
    Public Sub PrintAllForm()
        Try
            Dim printersetting As New PrinterSettings
            Dim printname As String
            For Each printname In PrinterSettings.InstalledPrinters
                printersetting.PrinterName = printname
                ' SelectedItem is an Object, so this is a late-bound compare. When nothing is
                ' selected, no printer matches and nothing is printed.
                If printersetting.PrinterName = FormPrinterSetup.ComboName.SelectedItem Then

                    If printersetting.IsValid Then
                        Dim filename As String = ""
                        filename = Application.StartupPath & "\Databases\" & "SolleRex" & ".pdf"

                        If PrintPDFForm(filename, printname) = False Then
                            Exit For
                        End If
                    End If
                End If
            Next
        Catch ex As Exception
            Write_Error(Now & " PrintFrm;PrintAllForm() ; " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Returns True once a viewer process has been started, not once the printer has finished. It
    ''' returns False only when neither executable could be started.
    ''' </summary>
    Public Function PrintPDFForm(ByVal FileName As String, ByVal PrinterName As String) As Boolean
        Dim functcomplete As Boolean
        Dim nmprinter As String
        functcomplete = False
        ' Quoting the printer name and the file path keeps names with spaces together as one
        ' command-line argument each.
        nmprinter = Chr(34) & PrinterName & Chr(34)
        Dim process As New System.Diagnostics.Process()
        Dim startinfo As New System.Diagnostics.ProcessStartInfo()
        ' The /t switch asks the Adobe program to print the file to the named printer and then
        ' close.
        startinfo = New ProcessStartInfo(ExecuteAdobe, "/t " & Chr(34) & FileName & Chr(34) & " " & nmprinter & "")
        process.StartInfo = startinfo
        process.StartInfo.WindowStyle = ProcessWindowStyle.Minimized
        Try
            Try

                process.Start()
            Catch ex As Exception
                ' If ExecuteAdobe cannot be started, the bare Acrobat.exe name is tried next and
                ' left for Windows to find.
                Dim Ex2 As String = "Acrobat.exe"
                startinfo = New ProcessStartInfo(Ex2, "/t " & Chr(34) & FileName & Chr(34) & " " & nmprinter & "")
                process.StartInfo = startinfo
                process.StartInfo.WindowStyle = ProcessWindowStyle.Minimized
                Try
                    process.Start()
                Catch ex1 As Exception
                    ' Both starts failed, so the process object is released here and False is
                    ' returned.
                    MsgBox("To print a PDF document, you need to install Adobe Reader in your machine", MsgBoxStyle.OkOnly, "Warning!!!")
                    process.Dispose()
                    Return functcomplete
                End Try
            End Try

            ' From this point on, the result stays True even if one of the close steps below
            ' throws.
            functcomplete = True
            ' The one-second wait gives the viewer time to send the job before it is asked to
            ' close.
            Thread.Sleep(1000)
            Try
                process.CloseMainWindow()
            Catch ex As Exception
            End Try

            ' Polls up to 100 times, 5 ms apart, asking the window to close. After that the loop
            ' gives up, and Close only releases the handle; it does not end a process that is
            ' still running.
            Dim o As Short = 0
            While process.HasExited = False
                Thread.Sleep(5)
                process.CloseMainWindow()
                o += 1
                If o >= 100 Then Exit While
            End While
            process.Close()
            process.Dispose()
            process = Nothing
            startinfo = Nothing
        Catch ex As Exception
            MsgBox("Error in Printing ...", MsgBoxStyle.OkOnly, "M")
        End Try
        Return functcomplete
    End Function
    ''' <summary>
    ''' Prints the visible text boxes of the form instance shown in FormMain's right panel. Boxes in
    ''' Frame1_1 and Frame1_2 go through PrintText_AllPre with their group's Y offset; boxes in all
    ''' other group boxes go through PrintText with the group's X offset.
    ''' </summary>
    Public Sub PrintTextControl(ByVal index As Integer, ByVal frm As Form, ByVal draw_box As Boolean)
        Try
            ptr.ScaleLeft = Mleft
            ptr.ScaleTop = Mtop
            ' The offset is minus half the gap between the printer's full size and its scaled
            ' area. For example, a Width 720 larger than ScaleWidth gives movecorx = -360, which
            ' PrintText_AllPre adds to every X.
            movecorx = -(ptr.Width - ptr.ScaleWidth) / 2
            movecory = -(ptr.Height - ptr.ScaleHeight) / 2

            ' The Form that was passed in is replaced by the control in Panel2 that has the same
            ' name, so the text read is from the instance actually on screen.
            For Each ctl As Control In FormMain.SplitFrm.Panel2.Controls
                If ctl.Name.Equals(frm.Name) Then
                    frm = ctl
                    Dim CtrlTxt As Control
                    For Each CtrlTxt In frm.Controls
                        ' The exact-type compare means subclasses of GroupBox are skipped, and so
                        ' are text boxes that are not inside a group box.
                        If CtrlTxt.GetType.Equals(New GroupBox().GetType) Then
                            Dim group1 As GroupBox = CType(CtrlTxt, GroupBox)
                            If group1.Name = "Frame1_1" Or group1.Name = "Frame1_2" Then
                                Dim Ctrl As Control
                                For Each Ctrl In group1.Controls
                                    If Ctrl.GetType.Equals(New TextBox().GetType) Then

                                        ' This appends to the name for this call only; the original
                                        ' name is restored below. Subtraction binds before &, so
                                        ' an index of 3 turns "txtA" into "txtA_2".
                                        Dim origName As String = Ctrl.Name
                                        Ctrl.Name = Ctrl.Name & "_" & index - 1
                                        Dim TxtStr As TextBox = CType(Ctrl, TextBox)
                                        If TxtStr.Visible = True Then
                                            ' The group's top edge, in pixels; it is turned into
                                            ' twips so the box's position inside the group becomes
                                            ' a position on the page.
                                            Dim Yname As Double = group1.Location.Y
                                            If TxtStr.Multiline = True Then
                                                Dim txt() As String = Split(TxtStr.Text, vbCrLf)
                                                Dim k As Integer
                                                Dim origTop As Integer = TxtStr.Top
                                                For k = 0 To UBound(txt)
                                                    Dim istr As String = txt(k)
                                                    PrintText_AllPre(ConvertPixelToTwip(Yname), frm, TxtStr, istr, False)
                                                    ' Each printed line moves the text box itself down
                                                    ' 15 pixels. The original position is restored
                                                    ' after the loop.
                                                    TxtStr.Top = TxtStr.Top + 15
                                                Next
                                                TxtStr.Top = origTop
                                            Else
                                                PrintText_AllPre(ConvertPixelToTwip(Yname), frm, TxtStr, TxtStr.Text, False)
                                            End If

                                        End If

                                        Ctrl.Name = origName
                                    End If
                                Next
                            Else
                                ' Multiline boxes here get the same 15-pixel shift per line and
                                ' are restored afterwards, but the group's X offset is passed on
                                ' instead of Y.
                                For Each Ctrl As Control In group1.Controls
                                    If Ctrl.GetType.Equals(New TextBox().GetType) Then
                                        Dim TxtStr As TextBox = CType(Ctrl, TextBox)
                                        If TxtStr.Visible = True Then
                                            Dim Xname As Double = group1.Location.X
                                            If TxtStr.Multiline = True Then
                                                Dim txt() As String = Split(TxtStr.Text, vbCrLf)
                                                Dim k As Integer
                                                Dim origTop As Integer = TxtStr.Top
                                                For k = 0 To UBound(txt)
                                                    Dim istr As String = txt(k)

                                                    PrintText(ConvertPixelToTwip(Xname), frm, TxtStr, istr, False)
                                                    TxtStr.Top = TxtStr.Top + 15
                                                Next
                                                TxtStr.Top = origTop
                                            Else
                                                PrintText(ConvertPixelToTwip(Xname), frm, TxtStr, TxtStr.Text, False)
                                            End If
                                        End If

                                    End If
                                Next
                            End If

                        End If

                    Next
                End If
            Next
        Catch ex As Exception
            Write_Error(Now & " PrintFrm;PrintTextControl() ; " & ex.Message)

        End Try
    End Sub

    ''' <summary>
    ''' There are 15 twips per pixel at 96 DPI (1440 / 96), so 10 pixels give 150.
    ''' </summary>
    Public Function ConvertPixelToTwip(ByVal Result As Double)
        Result = Result * 15

        Return Result
    End Function
    ''' <summary>
    ''' There are 1440 twips per inch, so 0.25 gives 360. Text arguments are converted to Double
    ''' first, so non-numeric margin text throws.
    ''' </summary>
    Public Function ConvertInchToTwip(ByVal Res As Double)
        Res = Res * 1440
        Return Res
    End Function
    ''' <summary>
    ''' Places one string on ptr at the text box's position, in twips. Both margins come from the
    ''' print window that matches the form.
    ''' </summary>
    Public Sub PrintText_AllPre(ByVal Ygroup As Double, ByVal frm As Form, ByVal ctl As TextBox, ByVal txt As String, ByVal draw_box As Boolean)
        Dim X As Single
        Dim Y As Single
        Dim XMargin As Single
        Dim YMargin As Single
        Try


            ' FrmW2 reads its margins from FormPrintW2; every other form reads them from
            ' FormPrintForm.
            If frm.Name = "FrmW2" Then
                If FormPrintW2.txtMarginLeft.Text <> "0.00" Then
                    ' Adds a fixed 432-twip (0.3-inch) left offset to the user's margin. For
                    ' example, "0.25" gives 432 + 360 = 792.
                    XMargin = 432 + ConvertInchToTwip(FormPrintW2.txtMarginLeft.Text)
                Else
                    XMargin = 432
                End If
                ' The top offset is the margin taken off 0, so "0" gives 0 as "0.00" does and
                ' "0.10" gives -144.
                If FormPrintW2.txtMarginTop.Text <> "0.00" Then
                    YMargin = -ConvertInchToTwip(FormPrintW2.txtMarginTop.Text)
                Else
                    YMargin = 0
                End If
            Else
                If FormPrintForm.txtMarginLeft.Text <> "0.00" Then
                    XMargin = 432 + ConvertInchToTwip(FormPrintForm.txtMarginLeft.Text)
                Else
                    XMargin = 432
                End If
                If FormPrintForm.txtMarginTop.Text <> "0.00" Then
                    YMargin = -ConvertInchToTwip(FormPrintForm.txtMarginTop.Text)
                Else
                    YMargin = 0
                End If
            End If

            ' ScaleMode 1 is twips, the unit of every value computed below.
            ptr.ScaleMode = 1
            ' Example: Left = 100 px, margin "0.00" and movecorx = -360 give 1500 + 432 - 360 =
            ' 1572 twips.
            X = ConvertPixelToTwip(ctl.Left) + XMargin + movecorx
            ' The group's Y, already in twips from the caller, is added so the box's position
            ' inside its group becomes a position on the page.
            Y = ConvertPixelToTwip(ctl.Top) + YMargin + Ygroup + movecory
            ptr.CurrentX = X
            ptr.CurrentY = Y
            ' The text box's font settings are copied so the printed text matches what is shown on
            ' screen.
            ptr.FontName = ctl.Font.Name
            ptr.FontSize = ctl.Font.Size
            ptr.FontBold = ctl.Font.Bold
            ptr.FontItalic = ctl.Font.Italic
            ptr.FontUnderline = ctl.Font.Underline
            ptr.Print(txt)
        Catch ex As Exception
            Write_Error(Now & " PrintFrm;PrintText_AllPre() ; " & ex.Message)
        End Try
    End Sub
End Module
