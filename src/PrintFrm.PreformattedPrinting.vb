' Prints the contents of data-entry forms on the shared VB6-compatibility printer object ptr,
' measuring in twips. The page routines ShowFormPrintPre, ShowAllFormPre and ShowPre_W2 create a
' form by type name through reflection and parent it inside FormMain.SplitFrm.Panel2. They fill it
' from the re_forms table and hand it to PrintTextControl. When the registration label reads
' "Trial Version" they stamp a red watermark with printdemo, then close the form and start a new
' page or end the document. PrintText places one TextBox's text at its on-screen position plus
' margins and passes multiline boxes to WrapText, which pulls words one at a time through GetWord.
' GetWord and WrapText share the module-level textpre (the unread text) and count_word (words
' fetched but not yet printed), so WrapText resets count_word before its first GetWord call.
Imports System
Imports Microsoft.VisualBasic.PowerPacks.Printing.Compatibility.VB6
Imports Microsoft.Office.Interop
Imports System.Data.OleDb
Imports System.Security.Cryptography
Imports System.Drawing.Text
Imports System.Drawing.Font
Imports System.Drawing.Drawing2D
Imports System.Drawing.Brush
Imports System.Drawing.Pen
Imports System.Drawing.Rectangle
Partial Module PrintFrm


    ''' <summary>
    ''' Converts the control's pixel position to twips and adds the page margins, movecorx/movecory
    ''' and Ygroup, then prints txt in the control's font. Errors are logged and swallowed, so a
    ''' failure leaves only that field unprinted.
    ''' </summary>
    Public Sub PrintText(ByVal Ygroup As Double, ByVal frm As System.Windows.Forms.Form, _
ByVal ctl As System.Windows.Forms.TextBox, ByVal txt As String, ByVal draw_box As Boolean)
        Try
            Dim xmin As Single
            Dim ymin As Single
            Dim posx As Single
            Dim posy As Single
            'modify margin page with setting page
            If frm.Name = "FrmW2" Then
                If (FormPrintW2.txtMarginLeft.Text <> "0.00") Then
                    ' The 432-twip left offset is always kept. A left margin that converts to 720
                    ' twips gives xmin = 432 + 720 = 1152.
                    xmin = 432 + ConvertInchToTwip(FormPrintW2.txtMarginLeft.Text)
                Else
                    If (FormPrinterSetup.txtMarginLeft.Text <> "0.00") Then
                        xmin = 432 + ConvertInchToTwip(FormPrinterSetup.txtMarginLeft.Text)
                    Else
                        xmin = 432
                    End If
                End If
                ' A non-zero top margin is negated, so a margin that converts to 360 twips lifts
                ' every field 360 twips up the page instead of pushing it down.
                If (FormPrintW2.txtMarginTop.Text <> "0.00") Then
                    ' The top margin is subtracted from 0, the offset when no margin is set.
                    ymin = -ConvertInchToTwip(FormPrintW2.txtMarginTop.Text)
                Else
                    If (FormPrinterSetup.txtMarginTop.Text <> "0.00") Then
                        ymin = -ConvertInchToTwip(FormPrinterSetup.txtMarginTop.Text)
                    Else
                        ymin = 0
                    End If
                End If
            Else
                ' Every other form reads its margins from FormPrinterSetup only.
                If (FormPrinterSetup.txtMarginLeft.Text <> "0.00") Then
                    xmin = 432 + ConvertInchToTwip(FormPrinterSetup.txtMarginLeft.Text)
                Else
                    xmin = 432
                End If
                If (FormPrinterSetup.txtMarginTop.Text <> "0.00") Then
                    ymin = -ConvertInchToTwip(FormPrinterSetup.txtMarginTop.Text)
                Else
                    ymin = 0
                End If


            End If

            ' ScaleMode 1 makes CurrentX, CurrentY and TextWidth work in twips, matching the
            ' converted positions below.
            ptr.ScaleMode = 1
            ' Screen pixels become twips so the printout keeps the form's layout, and movecorx and
            ' movecory shift every field by the same amount.
            posx = ConvertPixelToTwip(ctl.Left) + movecorx + xmin
            posy = ConvertPixelToTwip(ctl.Top) + movecory + ymin + Ygroup

            ' Boxed fields are moved right and down by a fifth of the font size in twips, e.g. 2
            ' twips for a 10-point font.
            If draw_box Then
                ptr.CurrentX = posx + 0.2 * ctl.Font.Size
                ptr.CurrentY = posy + 0.2 * ctl.Font.Size
            Else
                ptr.CurrentX = posx
                ' The control named "LabelW" is the only one raised by 30 twips.
                If ctl.Name = "LabelW" Then
                    ptr.CurrentY = posy - 30
                Else
                    ptr.CurrentY = posy
                End If
            End If


            ' The font is copied before printing so that ptr.Print and TextWidth use the control's
            ' face and size.
            ptr.FontName = ctl.Font.Name
            ptr.FontSize = ctl.Font.Size
            ptr.FontBold = ctl.Font.Bold
            ptr.FontItalic = ctl.Font.Italic
            ptr.FontUnderline = ctl.Font.Underline
            If ctl.Multiline = True Then

                ' Multiline boxes wrap to the control's width in twips, starting from the
                ' CurrentX/CurrentY just set. Single-line text is printed as one run with no
                ' clipping.
                WrapText(frm, txt, ptr.CurrentX, ConvertPixelToTwip(ctl.Width), ptr.CurrentY, ctl, draw_box)
            Else
                ptr.Print(txt)
            End If


        Catch ex As Exception
            Write_Error(Now & " PrintFrm;PrintText() ; " & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Fills each line word by word until the next word would make ptr.TextWidth exceed xmax, and
    ''' prints each line from xmin. It relies on ptr.Print to move CurrentY down one line, and ymin
    ''' sets the top of the first line. xmax acts as a line width here, not a right edge.
    ''' </summary>
    Public Sub WrapText(ByVal frm As System.Windows.Forms.Form, ByVal txt As String, _
    ByVal xmin As Single, ByVal xmax As Single, ByVal ymin As Single, ByVal ctl As System.Windows.Forms.Control, ByVal draw_box As Boolean)
        ' Break the words up.
        Try
            ' Sets the same font as PrintText, so width measurements are right even when WrapText
            ' is called on its own.
            ptr.FontName = ctl.Font.Name
            ptr.FontSize = ctl.Font.Size
            ptr.FontBold = ctl.Font.Bold
            ptr.FontItalic = ctl.Font.Italic
            ptr.FontUnderline = ctl.Font.Underline
            ' Measure relative to the top of the text area.

            Dim xpos As Single
            Dim ymax As Single
            Dim maxwidth As Single
            ymax = 0
            xpos = 0

            ' Line breaks and tabs become spaces here, so the box's own line breaks are lost and
            ' the text is rewrapped purely by width.
            NonPrintToSpace(txt)
            ' Process the text.
            maxwidth = xmax
            ptr.CurrentY = ymin
            ptr.CurrentX = xmin
            ' count_word is shared with GetWord and must start at zero for the exit test below to
            ' hold.
            count_word = 0
            Dim word As String
            ' Only this first call reads txt. Later calls read textpre, which GetWord has set to
            ' the unread remainder.
            word = GetWord(txt)

            Dim line_text, test_text As String
            ' Wrap while good words remain.
            Do
                ' Start the line.
                line_text = word

                ' Add more words until full.
                Do
                    word = GetWord(textpre)
                    If word = "" Then Exit Do
                    test_text = line_text & " " & word
                    ' A single word wider than maxwidth is still printed, alone on its line,
                    ' because a line's first word is placed before any width test.
                    If ptr.TextWidth(line_text & " " & word) > maxwidth Then Exit Do
                    line_text = line_text & " " & word
                    ' Each word placed on the line is subtracted again, so count_word keeps
                    ' counting only words fetched but not yet printed.
                    count_word -= 1
                Loop

                ' Print the line.
                ptr.Print(line_text)
                ' Trace for "aa bb cc" where "cc" does not fit: count is 1 after aa and 2 after
                ' bb, then back to 1 when bb is placed. It is 2 after cc and 1 after "aa bb"
                ' prints. textpre is then empty, so "cc" is printed on its own line.
                count_word -= 1
                ' The outer loop ends only here, once the text is used up. Otherwise the overflow
                ' word held in word starts the next line.
                If textpre = "" And count_word > 0 Then
                    ' Last word may be last word of last line, print it.
                    ptr.CurrentX = xmin
                    ptr.Print(word)
                    Exit Do
                Else
                    ' Prepare for next line.
                    ptr.CurrentX = xmin
                End If
            Loop

        Catch ex As Exception
            Write_Error(Now & " PrintFrm;Wraptext() ; " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' ByRef, so the caller's string is changed in place. Every character outside the range from
    ''' space to tilde, including any non-ASCII letter, becomes a blank, and the length stays the
    ''' same.
    ''' </summary>
    Public Sub NonPrintToSpace(ByRef txt As String)
        Try
            Dim t As String
            Dim i As Integer
            Dim alen As Integer
            alen = Len(txt)
            ' Replace non-printable characters with blanks.
            For i = 1 To alen
                t = Mid$(txt, i, 1)
                If (t < " ") Or (t > "~") Then Mid$(txt, i, 1) = " "
            Next i

        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Every call, including one that returns an empty string, sets textpre to the rest of the text
    ''' and adds one to count_word.
    ''' </summary>
    Private Function GetWord(ByVal txt As String) As String
        ' Return the next word followed by a space.
        Try
            txt = Trim$(txt)
            Dim pos As Integer

            ' Example: "  ab  cd ef" trims to "ab  cd ef" and pos is 3. The word is "ab", and
            ' textpre becomes "cd ef" once its leading spaces are trimmed.
            pos = InStr(txt, " ") ' Find the next space.
            ' No space left, including empty input, means this is the last word. textpre is
            ' emptied so that WrapText's exit test can fire.
            If pos < 1 Then
                ' There is no space. Return everything.
                GetWord = txt
                textpre = ""
            Else
                ' Return the word.
                GetWord = Strings.Left(txt, pos - 1)
                textpre = Trim$(Strings.Right(txt, Len(txt) - pos))
            End If
            count_word += 1

        Catch ex As Exception
            Write_Error(Now & " PrintFrm;GetWord() ; " & ex.Message)
            GetWord = ""
        End Try
    End Function
    ''' <summary>
    ''' Prints one page for the current selection. A summary form named in W3_1096 is built from
    ''' FormMain's assembly. Otherwise the class name comes from the selected tree node's text with
    ''' dashes removed, so "A-B" becomes "FrmAB".
    ''' </summary>
    Public Sub ShowFormPrintPre()
        Try
            Dim tmp_frm As New Form
            Dim cur_page As New Form
            Dim strObj As String = ""
            ' InStr returns a 1-based position or 0, so any name containing "Frm" counts as true.
            ' In that case only the name is recorded, and tmp_frm stays the blank Form created
            ' above.
            If InStr(namefrm, "Frm") Then
                cur_page.Name = namefrm
            ElseIf InStr(W3_1096, "Form1096") Then
                enable_copy_W2_1096()
                ' The summary form is built only when checkeixtForm confirms "RE_FORMS"; otherwise
                ' tmp_frm stays the blank Form.
                If checkeixtForm("RE_FORMS") = True Then
                    strObj = "SolleRex.Frm1096"
                    Dim objtype As Type
                    ' Assembly.GetType finds the class by its full name. A name that does not
                    ' resolve gives Nothing, CreateInstance then throws, and the outer Catch logs
                    ' it.
                    objtype = FormMain.GetType().Assembly.GetType(strObj)
                    Dim obj As Object
                    obj = Activator.CreateInstance(objtype)
                    tmp_frm = CType(obj, Form)
                    If strObj.Length > 0 Then
                        FormMain.SplitFrm.Panel2.Controls.Clear()
                        ' TopLevel must be False before Parent is set, because a top-level form
                        ' cannot be placed inside another control.
                        tmp_frm.TopLevel = False
                        tmp_frm.Parent = FormMain.SplitFrm.Panel2
                        DisplayForm(tmp_frm, IDFile)
                        ShowInformationFiler(tmp_frm, IDFile)
                        tmp_frm.Show()
                    End If

                End If

            ElseIf InStr(W3_1096, "FormW3") Then
                FormMain.GroupLinks.Visible = True
                If checkeixtForm("RE_FORMS") = True Then
                    strObj = "SolleRex.FrmW3"
                    Dim objtype As Type
                    objtype = FormMain.GetType().Assembly.GetType(strObj)
                    Dim obj As Object
                    obj = Activator.CreateInstance(objtype)
                    tmp_frm = CType(obj, Form)
                    If strObj.Length > 0 Then
                        FormMain.SplitFrm.Panel2.Controls.Clear()
                        tmp_frm.TopLevel = False
                        tmp_frm.Parent = FormMain.SplitFrm.Panel2
                        DisplayForm(tmp_frm, IDFile)
                        ShowInformationFiler(tmp_frm, IDFile)
                        tmp_frm.Show()
                    End If

                End If
            ElseIf InStr(W3_1096, "Form8935T") Then
                FormMain.GroupLinks.Visible = True
                If checkeixtForm("RE_FORMS") = True Then
                    strObj = "SolleRex.Frm8935T"
                    Dim objtype As Type
                    objtype = FormMain.GetType().Assembly.GetType(strObj)
                    Dim obj As Object
                    obj = Activator.CreateInstance(objtype)
                    tmp_frm = CType(obj, Form)
                    If strObj.Length > 0 Then
                        FormMain.SplitFrm.Panel2.Controls.Clear()
                        tmp_frm.TopLevel = False
                        tmp_frm.Parent = FormMain.SplitFrm.Panel2
                        DisplayForm(tmp_frm, IDFile)
                        ShowInformationFiler(tmp_frm, IDFile)
                        tmp_frm.Show()
                    End If

                End If
            Else

                cur_page.Name = "Frm" & Replace(namefrm, "-", "", 1, -1, CompareMethod.Text)
                Dim index As Integer
                ' The node's Name holds the form record id and its parent's Name the recipient id.
                ' A non-numeric name throws in the conversion and is logged.
                index = CInt(treenode.Name)
                IDRecip = CLng(treenode.Parent.Name)
                namefrm = treenode.Text
                FormMain.SplitFrm.Panel2.Controls.Clear()
                ' This name, built from the node's text, replaces the one built from namefrm
                ' above.
                cur_page.Name = "Frm" & Replace(treenode.Text, "-", "", 1, -1, CompareMethod.Text)
                strObj = "SolleRex." & cur_page.Name
                Dim objtype As Type
                objtype = FormMain.GetType().Assembly.GetType(strObj)
                Dim obj As Object
                obj = Activator.CreateInstance(objtype)
                If strObj.Length > 0 Then
                    tmp_frm = CType(obj, Form)
                    tmp_frm.TopLevel = False

                    tmp_frm.Parent = FormMain.SplitFrm.Panel2

                    tmp_frm.Show()
                    tmp_frm.StartPosition = FormStartPosition.CenterParent
                    ' The form is shown before it is filled, and the record index is passed as a
                    ' string.
                    ShowInformationForm(tmp_frm, CStr(index), IDFile, IDRecip)

                End If

            End If
            ' The page is drawn with count 0, the value the multi-record routines pass when one
            ' record fills a page.
            PrintTextControl(0, tmp_frm, True)
            If frmRe.lbInfo.Text = "Trial Version" Then
                ' The watermark is four large red letters at x 6000, placed 3000 twips apart down
                ' the page.
                printdemo(ptr, tmp_frm, "D", 6000, 2000)
                printdemo(ptr, tmp_frm, "E", 6000, 5000)
                printdemo(ptr, tmp_frm, "M", 6000, 8000)
                printdemo(ptr, tmp_frm, "O", 6000, 11000)
            ElseIf frmRe.lbInfo.Text = "Registered Version" Then

            End If

            ' The form is closed before EndDoc, which sends the finished page to the printer.
            tmp_frm.Close()
            ptr.EndDoc()


        Catch ex As Exception
            Write_Error(Now & " PrintFrm;ShowFormPrintPre() ; " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' For each code in codeform, loads its re_forms rows and prints them one, two or three records
    ''' per page, as recordPDF reports for that code plus namelink.
    ''' </summary>
    Public Sub ShowAllFormPre(ByVal codeform() As String)
        ' Declare variable.
        Try
            ' A failure to open, such as a connection that is already open, is ignored, and
            ' FillData runs regardless.
            con = conn.Connect()
            Try
                con.Open()
            Catch ex As Exception

            End Try

            formprinting = ""
            countarr = 0
            Dim cur_page As New System.Windows.Forms.Form
            Dim ChildForm As New System.Windows.Forms.Form
            Dim namefrm_ As String = ""
            Dim sqldata As DataSet
            Dim index1, index As Integer
            FormMain.pbTaskProgress.Maximum = codeform.Length

            For i = 0 To codeform.Length - 1
                sqldata = New DataSet
                ' Image index 1 selects all of the filer's records, and index 2 narrows them to
                ' recipient IDRecip. Single quotes in the codeform value are doubled before it
                ' goes into the SQL.
                If treenode.ImageIndex = 1 Then
                    sql = "Select * from re_forms Where idfiler =" & IDFile & " and codeform ='" & Replace(codeform(i), "'", "''") & "'"
                ElseIf treenode.ImageIndex = 2 Then
                    sql = "select * from re_forms where idfiler =" & IDFile & " and idrecipient = " & IDRecip & " and codeform ='" & Replace(codeform(i), "'", "''") & "'"
                End If

                FillData(sqldata, sql)
                index = 0
                index1 = 0
                Dim codeaddform, code As String
                Dim isaddform, count As Integer
                count = 0
                ' index1 is the next unprinted row. Each pass prints one page and moves index1
                ' past the rows placed on it.
                While index1 <= sqldata.Tables(0).Rows.Count - 1
                    code = codeform(i) + namelink
                    isaddform = recordPDF(code)
                    'bien isaddform=1 thi form chi co the co mot ban ghi
                    'bien isaddform=2 thi form chi co the co hai ban ghi
                    codeaddform = codeform(i)
                    If InStr(namefrm, "Frm") Then
                        ChildForm.Name = namefrm
                    Else
                        ChildForm.Name = "Frm" & Replace(namefrm, "-", "", 1, -1, CompareMethod.Text)
                    End If
                    FormMain.SplitFrm.Panel2.Controls.Clear()
                    ' The class name comes from the form code with its dashes removed, replacing
                    ' the name set from namefrm just above.
                    ChildForm.Name = "Frm" & Replace(codeaddform, "-", "", 1, -1, CompareMethod.Text)
                    namefrm_ = "SolleRex." & ChildForm.Name
                    If (namefrm_.Length > 0) Then
                        Dim obj2 As Object
                        Dim objtype2 As Type
                        objtype2 = FormMain.GetType().Assembly.GetType(namefrm_)
                        obj2 = Activator.CreateInstance(objtype2)
                        cur_page = CType(obj2, Form)
                        cur_page.TopLevel = False
                        cur_page.Parent = FormMain.SplitFrm.Panel2

                    End If
                    ' Example with five rows and isaddform 2: the pages hold rows 0-1, 2-3 and 4.
                    ' On the last page the bounds check skips the second slot.
                    If isaddform = 1 Then
                        If index1 <= sqldata.Tables(0).Rows.Count - 1 Then
                            Dim recipient_id As Integer
                            idformprint = sqldata.Tables(0).Rows(index1)("idform")
                            recipient_id = sqldata.Tables(0).Rows(index1)("idrecipient")
                            ShowInformationForm(cur_page, idformprint, IDFile, recipient_id)
                            index1 = index1 + 1
                        End If
                    ElseIf isaddform = 2 Then

                        For count = 0 To 1
                            If index1 <= sqldata.Tables(0).Rows.Count - 1 Then
                                Dim recipient_id As Integer
                                idformprint = sqldata.Tables(0).Rows(index1)("idform")
                                recipient_id = sqldata.Tables(0).Rows(index1)("idrecipient")
                                ' The first slot is filled by ShowInformationForm and later slots
                                ' by ShowInformationForm_Pre with their slot number, so each
                                ' record on a shared page lands in its own position.
                                If count = 1 Then
                                    ShowInformationForm_Pre(count, cur_page, idformprint, IDFile, recipient_id)
                                    index1 = index1 + 1
                                Else
                                    ShowInformationForm(cur_page, idformprint, IDFile, recipient_id)
                                    index1 = index1 + 1
                                End If
                            End If

                        Next
                    ElseIf isaddform = 3 Then

                        For count = 0 To 2
                            If index1 <= sqldata.Tables(0).Rows.Count - 1 Then
                                Dim recipient_id As Integer
                                idformprint = sqldata.Tables(0).Rows(index1)("idform")
                                recipient_id = sqldata.Tables(0).Rows(index1)("idrecipient")
                                If count = 1 Or count = 2 Then
                                    ShowInformationForm_Pre(count, cur_page, idformprint, IDFile, recipient_id)
                                    index1 = index1 + 1
                                Else
                                    ShowInformationForm(cur_page, idformprint, IDFile, recipient_id)
                                    index1 = index1 + 1
                                End If
                            End If

                        Next
                    End If
                    cur_page.Show()
                    cur_page.StartPosition = FormStartPosition.CenterParent
                    ' After a For loop, count holds one past its last value. PrintTextControl
                    ' therefore receives 0 for one-record pages, 2 for two-record pages and 3 for
                    ' three-record pages.
                    PrintTextControl(count, cur_page, True)
                    If frmRe.lbInfo.Text = "Trial Version" Then
                        printdemo(ptr, cur_page, "D", 6000, 2000)
                        printdemo(ptr, cur_page, "E", 6000, 5000)
                        printdemo(ptr, cur_page, "M", 6000, 8000)
                        printdemo(ptr, cur_page, "O", 6000, 11000)
                    ElseIf frmRe.lbInfo.Text = "Registered Version" Then

                    End If
                    cur_page.Close()
                    ' Every page, the last included, is followed by NewPage.
                    ptr.NewPage()

                End While
            Next

            ptr.EndDoc()
            ptr.KillDoc()
            ' The progress bar jumps straight to its maximum here and is not advanced for each
            ' code.
            FormMain.pbTaskProgress.Value = FormMain.pbTaskProgress.Maximum


        Catch ex As Exception
            Write_Error(Now & " PrintFrm;ShowAllFormPre() ; " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Prints the first W2 of each recipient checked in FormPrintW2 on the VB6 Printer, one or two
    ''' records a page as recordPDF gives for the copy. countchecked and StringID come from
    ''' RowChecked.
    ''' </summary>
    Public Sub ShowPre_W2(ByVal countchecked As Integer)
        Try
            If countchecked <= 0 Then Exit Sub
            ' StringID holds recipient ids separated by "|", and only the first countchecked
            ' entries are used.
            Dim arrid() As String = Split(StringID, "|")
            Dim cur_page As Form
            Dim isaddform, count, i As Integer
            isaddform = recordPDF("W2" & namelink)
            FormMain.pbTaskProgress.Maximum = countchecked
            i = 0
            While i <= countchecked - 1
                FormMain.SplitFrm.Panel2.Controls.Clear()
                cur_page = New FrmW2
                cur_page.TopLevel = False
                cur_page.Parent = FormMain.SplitFrm.Panel2
                count = 0
                ' Example with two records per page and countchecked 3: page one takes recipients
                ' 0 and 1, and page two takes recipient 2 and skips its second slot. Any other
                ' recordPDF result prints one W2 per page.
                If isaddform = 2 Then
                    For count = 0 To 1
                        If i <= countchecked - 1 Then
                            If count = 1 Then
                                ShowInformationForm_Pre(count, cur_page, FirstW2Form(arrid(i)), IDFile, arrid(i))
                            Else
                                ShowInformationForm(cur_page, FirstW2Form(arrid(i)), IDFile, arrid(i))
                            End If
                            i = i + 1
                        End If
                    Next
                Else
                    ShowInformationForm(cur_page, FirstW2Form(arrid(i)), IDFile, arrid(i))
                    i = i + 1
                End If
                cur_page.Show()
                ' count is 2 after the pairing loop and 0 otherwise, the same values
                ' ShowAllFormPre passes.
                PrintTextControl(count, cur_page, True)
                If frmRe.lbInfo.Text = "Trial Version" Then
                    printdemo(ptr, cur_page, "D", 6000, 2000)
                    printdemo(ptr, cur_page, "E", 6000, 5000)
                    printdemo(ptr, cur_page, "M", 6000, 8000)
                    printdemo(ptr, cur_page, "O", 6000, 11000)
                End If
                cur_page.Close()
                ptr.NewPage()
                ' i counts the recipients already printed, so the bar measures recipients rather
                ' than pages.
                FormMain.pbTaskProgress.Value = i
            End While
            ptr.EndDoc()
        Catch ex As Exception
            Write_Error(Now & " PrintFrm;ShowPre_W2() ; " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' The idform of the recipient's first W2 (re_forms), as Employer_EmployeeCopy takes it.
    ''' </summary>
    Private Function FirstW2Form(ByVal idrecipient As String) As String
        ' OleDb binds ? placeholders by position, so IDFile must be added before idrecipient.
        Dim cmd As OleDbCommand = conn.Connect.CreateCommand
        Dim da As New OleDbDataAdapter
        Dim dsW2 As New DataSet
        cmd.CommandText = "select * from re_forms where idfiler=? and idrecipient=? and codeform='W2'"
        cmd.Parameters.AddWithValue("?", IDFile)
        cmd.Parameters.AddWithValue("?", idrecipient)
        da.SelectCommand = cmd
        da.Fill(dsW2)
        ' Only the first matching row's idform is used. With no matching row, Rows(0) throws and
        ' the exception reaches the caller's Catch.
        Return dsW2.Tables(0).Rows(0)("idform").ToString
    End Function
    ''' <summary>
    ''' ptr arrives as Object, so these property sets are late-bound. cx and cy are assigned to
    ''' CurrentX and CurrentY as given.
    ''' </summary>
    Public Sub printdemo(ByVal ptr As Object, ByVal frm As Form, ByVal txt As String, ByVal cx As Object, ByVal cy As Object)
        Try
            ptr.FontName = "Arial"
            ptr.FontSize = 90
            ptr.FontBold = True
            ptr.FontItalic = True
            ' &HFF& is pure red in VB6's &HBBGGRR colour order. Only the colour is reset
            ' afterwards; the 90-point bold italic Arial stays until PrintText or WrapText sets
            ' the next field's font.
            ptr.ForeColor = &HFF&
            ptr.CurrentX = cx
            ptr.CurrentY = cy
            ptr.Print(txt)
            ptr.ForeColor = &H0&

        Catch ex As Exception
            Write_Error(Now & " PrintFrm;Printdemo() ; " & ex.Message)
        End Try

    End Sub
End Module
