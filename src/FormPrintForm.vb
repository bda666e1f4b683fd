' Drives a print dialog for tax forms. It lists printers and copy choices, and enables one
' checkbox per form code stored for the selected filer or recipient. The ticked forms then go to
' the filled-in, blank or pre-formatted print routines. Checkboxes sit two GroupBox levels deep,
' and NoCheck, CheckedAll, UnCheckedAll, countformChecked and Checked all walk that same nesting,
' so a checkbox at any other depth is ignored. showOption must run before allform, because it is
' the only code here that assigns and opens con. Choices made here reach the print routines
' through shared values such as namelink, nameprinter, filenamepdf and PrintFrm's fields.
Imports PDFSplitterAndMerger
Imports System.IO
Imports DataAccessLayer
Imports System.Data.OleDb
Imports System.Threading
Imports iTextSharp.text
Imports iTextSharp.text.pdf
Imports System.Runtime.InteropServices
Imports System.Drawing.Printing
Imports SolleRex.PrintFrm
Imports Microsoft.VisualBasic.PowerPacks.Printing.Compatibility.VB6

Public Class FormPrintForm
    Dim fmain As New FormMain
    ''' <summary>
    ''' Stays unconfigured until showOption replaces it with conn.Connect; allform queries through
    ''' whatever connection is held here.
    ''' </summary>
    Dim con As New OleDbConnection
    Dim idformprint As Integer

    Private Sub Exitform_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Exitform.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' Resets the option controls to their defaults: all-copies and print-all unticked, with
    ''' Filled-in as the only selected print style once the assignments finish.
    ''' </summary>
    Public Sub check()
        ChekAllCopy.Checked = False
        CheckPrintAll.Checked = False
        RadioFilledIn.Checked = False
        RadioBlank.Checked = False
        RadioFilledIn.Checked = True
        RadioPreFormatted.Checked = False
        ChekAllCopy.Checked = False
    End Sub
    Private Sub FrmPrintForms_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' While the W2 family checkbox is disabled, the copy list gets the general copy set;
        ' otherwise it gets the W2 copy set.
        If (FormW2.Enabled = False) Then
            comboAllCopy(cbbCopys)
        Else
            cbbCopy_W2(cbbCopys)
        End If

        ComboName.Items.Clear()
        For Each item As String In PrinterSettings.InstalledPrinters
            Try
                ComboName.Items.Add(item)
            Catch ex As System.Exception
            End Try
        Next
        ' Selects the second printer when there are two or more, the only one when there is one
        ' (Min(1,0)=0), and -1, meaning no selection, when none are installed.
        ComboName.SelectedIndex = Math.Min(1, ComboName.Items.Count - 1)
        txtMarginLeft.Text = "0.00"
        txtMarginTop.Text = "0.00"
        ' The option groups stay disabled until Frm1099s_Click enables them, and GroupBox8 being
        ' enabled is what lets PrintForms_Click print.
        GroupBox5.Enabled = False
        GroupBox8.Enabled = False
        FormW2.Checked = False
        Frm1099s.Checked = False

    End Sub
    Public Sub showOption()
        ' The connection is kept in the con field for later queries. A failed Open is ignored and
        ' then surfaces as a failed Fill, which the outer Try swallows, leaving every checkbox as
        ' it was.
        con = conn.Connect
        Try
            con.Open()
        Catch ex As Exception

        End Try
        Dim da As New OleDbDataAdapter
        Dim ds As New DataSet
        Dim comm As OleDbCommand = con.CreateCommand()
        Dim str As String = ""
        Try
            ' ImageIndex 1 selects every form row for the filer, and 2 narrows it to one
            ' recipient. Any other index leaves the query empty, so Fill throws and no checkbox
            ' changes.
            If treenode.ImageIndex = 1 Then
                str = "select * from re_forms where idfiler =" & IDFile
            End If
            If treenode.ImageIndex = 2 Then
                str = "select * from re_forms where idfiler =" & IDFile & " and idrecipient = " & IDRecip

            End If
            comm.CommandText = (str)

            da.SelectCommand = comm
            da.Fill(ds)
            ' Both family checkboxes start disabled so only a family with at least one stored row
            ' becomes clickable. Codeform W2 enables the W2 family, and any other code enables the
            ' 1099 family.
            FormW2.Enabled = False
            Frm1099s.Enabled = False
            For i = 0 To ds.Tables(0).Rows.Count - 1
                If ds.Tables(0).Rows(i)("codeform").ToString = "W2" Then
                    FormW2.Enabled = True
                Else
                    Frm1099s.Enabled = True
                End If
                ' Prefixing F turns a codeform such as 1099MISC into F1099MISC to pick the
                ' matching checkbox, and a code with no case enables only its family checkbox.
                ' Checkboxes are only enabled here, never disabled, so ones enabled by an earlier
                ' filer stay enabled unless NoCheck ran first.
                Select Case "F" & ds.Tables(0).Rows(i)("codeform").ToString
                    Case "FW2"
                        FormW2.Enabled = True
                    Case "F8935"
                        Form8935.Enabled = True
                    Case "FW2G"
                        FormW2G.Enabled = True
                    Case "F1098"
                        Form1098.Enabled = True
                    Case "F1098C"
                        Form1098C.Enabled = True
                    Case "F1098E"
                        Form1098E.Enabled = True
                    Case "F1098T"
                        Form1098T.Enabled = True
                    Case "F5498"
                        Form5498.Enabled = True
                    Case "F5498ESA"
                        Form5498ESA.Enabled = True
                    Case "F5498SA"
                        Form5498SA.Enabled = True
                    Case "F1099A"
                        Form1099A.Enabled = True
                    Case "F1099B"
                        Form1099B.Enabled = True
                    Case "F1099C"
                        Form1099C.Enabled = True
                    Case "F1099CAP"
                        Form1099CAP.Enabled = True
                    Case "F1099DIV"
                        Form1099DIV.Enabled = True
                    Case "F1099G"
                        Form1099G.Enabled = True
                    Case "F1099H"
                        Form1099H.Enabled = True
                    Case "F1099INT"
                        Form1099INT.Enabled = True
                    Case "F1099LTC"
                        Form1099LTC.Enabled = True

                    Case "F1099MISC"
                        Form1099MISC.Enabled = True
                    Case "F1099SA"
                        Form1099SA.Enabled = True
                    Case "F1099OID"
                        Form1099OID.Enabled = True
                    Case "F1099PATR"
                        Form1099PATR.Enabled = True
                    Case "F1099Q"
                        Form1099Q.Enabled = True
                    Case "F1099R"
                        Form1099R.Enabled = True
                    Case "F1099S"
                        Form1099S.Enabled = True
                    Case "F3921"
                        Form3921.Enabled = True
                    Case "F3922"
                        Form3922.Enabled = True
                    Case "F1097BTC"
                        Form1097BTC.Enabled = True
                End Select
            Next
        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' hàm set tất cả các form :  enable = false;
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub NoCheck()
        ' Only checkboxes exactly two GroupBox levels below the form are reached. GetType equality
        ' means a subclass of GroupBox or CheckBox is not matched.
        For Each Ctrl As Control In Me.Controls
            '  control được tìm thấy là groupbox phải chứa forms
            Dim group1 As New GroupBox
            If Ctrl.GetType.Equals(group1.GetType) Then
                'tìm thấy được 1 groupbox gáng cho sub groupbox
                group1 = Ctrl
                For Each child As Control In group1.Controls()
                    Dim group2 As New GroupBox
                    If child.GetType.Equals(group2.GetType) Then
                        'Tìm thấy được 2 sub groupbox gáng cho sub2 groupbox
                        group2 = child
                        For Each child2 As Control In group2.Controls()
                            Dim check1 As New CheckBox
                            ' đã tìm thấy được check1 là control được tìm thấy gáng cho check
                            If child2.GetType.Equals(check1.GetType) Then
                                check1 = child2
                                ' Disabling as well as unticking keeps these boxes out of Checked
                                ' and countformChecked, which skip disabled boxes.
                                check1.Enabled = False
                                check1.Checked = False
                            End If
                        Next
                    End If
                Next
            End If
        Next
    End Sub
    ''' <summary>
    ''' Hàm checked tất cả form
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub CheckedAll()
        ' Ticks only enabled checkboxes, so forms with no stored rows for the current filer or
        ' recipient stay unticked.
        For Each Ctrl As Control In Me.Controls
            '  control được tìm thấy là groupbox phải chứa forms
            Dim group1 As New GroupBox
            If Ctrl.GetType.Equals(group1.GetType) Then
                'tìm thấy được 1 groupbox gáng cho sub groupbox
                group1 = Ctrl
                For Each child As Control In group1.Controls()
                    Dim group2 As New GroupBox
                    If child.GetType.Equals(group2.GetType) Then
                        'Tìm thấy được 2 sub groupbox gáng cho sub2 groupbox
                        group2 = child
                        For Each child2 As Control In group2.Controls()
                            Dim check1 As New CheckBox
                            ' đã tìm thấy được check1 là control được tìm thấy gáng cho check
                            If child2.GetType.Equals(check1.GetType) Then
                                check1 = child2
                                If check1.Enabled Then
                                    check1.Checked = True
                                End If
                            End If
                        Next
                    End If
                Next
            End If
        Next
    End Sub
    ''' <summary>
    ''' hàm un chec toàn bộ form
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub UnCheckedAll()
        ' Mirrors CheckedAll. Disabled boxes are left as they are, and NoCheck already unticked
        ' them when it disabled them.
        For Each Ctrl As Control In Me.Controls
            '  control được tìm thấy là groupbox phải chứa forms
            Dim group1 As New GroupBox
            If Ctrl.GetType.Equals(group1.GetType) Then
                'tìm thấy được 1 groupbox gáng cho sub groupbox
                group1 = Ctrl
                For Each child As Control In group1.Controls()
                    Dim group2 As New GroupBox
                    If child.GetType.Equals(group2.GetType) Then
                        'Tìm thấy được 2 sub groupbox gáng cho sub2 groupbox
                        group2 = child
                        For Each child2 As Control In group2.Controls()
                            Dim check1 As New CheckBox
                            ' đã tìm thấy được check1 là control được tìm thấy gáng cho check
                            If child2.GetType.Equals(check1.GetType) Then
                                check1 = child2
                                If check1.Enabled Then
                                    check1.Checked = False
                                End If
                            End If
                        Next
                    End If
                Next
            End If
        Next
    End Sub
    ''' <summary>
    ''' hàm trả về mảng chứa các chuỗi string Forms được chọn
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function Checked() As String()
        Dim count As Integer = 0
        ' The array is sized by countformChecked, which applies the same enabled-and-ticked filter
        ' over the same walk, so count stays inside it. With nothing ticked, the result is a
        ' zero-length array.
        Dim b(countformChecked() - 1) As String
        For Each Ctrl As Control In Me.Controls
            '  control được tìm thấy là groupbox phải chứa forms
            Dim group1 As New GroupBox
            If Ctrl.GetType.Equals(group1.GetType) Then
                'tìm thấy được 1 groupbox gáng cho sub groupbox
                group1 = Ctrl
                For Each child As Control In group1.Controls()
                    Dim group2 As New GroupBox
                    If child.GetType.Equals(group2.GetType) Then
                        'Tìm thấy được 2 sub groupbox gáng cho sub2 groupbox
                        group2 = child
                        For Each child2 As Control In group2.Controls()
                            Dim check1 As New CheckBox
                            ' đã tìm thấy được check1 là control được tìm thấy gáng cho check
                            If child2.GetType.Equals(check1.GetType) Then
                                check1 = child2
                                If check1.Enabled Then
                                    If check1.Checked = True Then
                                        ' Drops the first four characters of the control name, so
                                        ' a checkbox named Form1099MISC yields 1099MISC, the value
                                        ' matched against codeform in allform.
                                        b(count) = Microsoft.VisualBasic.Right(check1.Name, Len(check1.Name) - 4)
                                        count = count + 1
                                    End If
                                End If

                            End If
                        Next
                    End If
                Next
            End If
        Next
        Return b
    End Function
    ''' <summary>
    ''' hàm đếm số form đã được chọn
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function countformChecked() As Integer
        ' Counts exactly the boxes that Checked collects. Both must keep identical filters, or
        ' Checked would overrun its array or leave empty slots.
        Dim count As Integer = 0
        For Each Ctrl As Control In Me.Controls
            '  control được tìm thấy là groupbox phải chứa forms
            Dim group1 As New GroupBox
            If Ctrl.GetType.Equals(group1.GetType) Then
                'tìm thấy được 1 groupbox gáng cho sub groupbox
                group1 = Ctrl
                For Each child As Control In group1.Controls()
                    Dim group2 As New GroupBox
                    If child.GetType.Equals(group2.GetType) Then
                        'Tìm thấy được 2 sub groupbox gáng cho sub2 groupbox
                        group2 = child
                        For Each child2 As Control In group2.Controls()
                            Dim check1 As New CheckBox
                            ' đã tìm thấy được check1 là control được tìm thấy gáng cho check
                            If child2.GetType.Equals(check1.GetType) Then
                                check1 = child2
                                If check1.Enabled Then
                                    If check1.Checked = True Then
                                        count = count + 1
                                    End If
                                End If

                            End If
                        Next
                    End If
                Next
            End If
        Next
        Return count
    End Function

    ''' <summary>
    ''' When all copies are printed, the single-copy choice is locked. Unticking resets it to the
    ''' first entry, which needs the list to hold at least one item.
    ''' </summary>
    Private Sub ChekAllCopy_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChekAllCopy.CheckedChanged
        If ChekAllCopy.Checked = True Then
            cbbCopys.Enabled = False
        Else
            cbbCopys.SelectedIndex = 0
            cbbCopys.Enabled = True
        End If
    End Sub
    ''' <summary>
    ''' Hàm In tất là với copy A
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub Thread_FilerAllCopy()

        ' Checked is evaluated when the wrapper runs, so the selection passed is whatever is
        ' ticked at that moment.
        Filer_AllCopy(Checked)
    End Sub
    Public Sub Thread_FilerRecipientAllCopy()

        Filer_RecipientCopy(Checked)
    End Sub

    ''' <summary>
    ''' hàm In tất cả form cho tất cả các recipient
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub Thread_PrintAllCopyBlank()

        printallcopy_Blank(Checked)
    End Sub
    ''' <summary>
    ''' hàm xóa file
    ''' </summary>
    ''' <param name="path"></param>
    ''' <remarks></remarks>
    Public Sub deletefile(ByVal path As String)
        Try
            ' Any error, such as a locked file, is swallowed so a stale PDF does not stop
            ' printing.
            IO.File.Delete(path)
        Catch ex As Exception

        End Try
    End Sub
    Private Sub PrintForms_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintForms.Click
        ' Resets PrintFrm's shared state before each run. formprinting stays empty unless a print
        ' routine fills it, and the test near the end relies on that.
        PrintFrm.formprinting = ""
        PrintFrm.countarr = 0
        PrintFrm.sourcefile = Application.StartupPath & "\Databases\SolleRex.pdf"
        Try
            deletefile(Application.StartupPath & "\Databases\" & filenamepdf & ".pdf")
        Catch ex As Exception
        End Try
        Try

            ' Only the 1099 family sets the PDF base name here; with W2 ticked, filenamepdf keeps
            ' its earlier value.
            If FormW2.Checked Then

            ElseIf Frm1099s.Checked Then
                filenamepdf = "SolleRex"
            End If
            ' GroupBox8 is disabled at load and enabled only by Frm1099s_Click, so nothing is
            ' printed until the 1099 family was chosen.
            If GroupBox8.Enabled = True Then
                startprocessoutfrmmain()
                CreateFolderifNone()
                ' Takes the sixth character of the copy text, so Copy A gives _CA and Copy 2 gives
                ' _C2. A text shorter than six characters throws and lands in the Catch, which
                ' logs it.
                namelink = "_C" & (cbbCopys.Text).Substring(5, 1)
                If (RadioFilledIn.Checked = True) Then
                    If ChekAllCopy.Checked Then
                        ' Checked is a function, so each use rebuilds the list by walking the
                        ' controls again. The progress panel appears only when at least one form
                        ' is ticked, while the print routine is called either way.
                        If Checked.Length > 0 Then
                            openPrinting()
                        End If
                        Filer_AllCopy(Checked)
                    Else
                        ' Copy A gets a warning dialog. Cancel ends the busy state started by
                        ' startprocessoutfrmmain before returning, so the main window is not left
                        ' in that state.
                        If (cbbCopys.Text.Trim = "Copy A") Then
                            Dim i As MsgBoxResult = MsgBox("Copi(es) A of forms 1099s and 1096 must be printed on the red " & vbNewLine & "magnetic ink forms. You are advised to choose Pre-formatted " & vbNewLine & "printing option to print copi(es) A on thepreprinted computer forms. " & vbNewLine & "The laser printing of copy A is for your reference only." & vbNewLine & "See IRS pub 1179 for detail. Press OK to print or Cancel to not print ", MsgBoxStyle.Critical + vbOKCancel, "WARNING!")
                            If i = MsgBoxResult.Cancel Then
                                finishprocessoutmain()
                                Exit Sub
                            End If
                        End If
                        If Checked.Length > 0 Then
                            openPrinting()
                        End If
                        Filer_RecipientCopy(Checked)
                    End If
                End If
            End If
            If GroupBox8.Enabled = True Then
                ' Blank printing with all copies passes the ticked forms to printallcopy_Blank;
                ' otherwise Print_BlankField runs without the selection.
                If RadioBlank.Checked = True Then
                    If ChekAllCopy.Checked Then
                        If Checked.Length > 0 Then
                            openPrinting()
                        End If
                        printallcopy_Blank(Checked)
                    Else
                        Print_BlankField()
                    End If

                Else
                    ' Pre-formatted output goes through the VB6 compatibility Printers collection
                    ' rather than PrinterSettings. A device is chosen only when its name equals
                    ' the ComboName text, which RadioPreFormatted_CheckedChanged filled from that
                    ' same collection.
                    If RadioPreFormatted.Checked = True Then
                        PrintFrm.Pre_Formatted = True
                        If ChekAllCopy.Checked Then

                        Else
                            For Each Ptrs As Printer In Printers
                                If (Ptrs.DeviceName = ComboName.Text) Then
                                    PrintFrm.ptr = Ptrs
                                    PrintFrm.ptr.DocumentName = "SolleRex"
                                    Exit For
                                End If
                            Next
                            If Checked.Length > 0 Then
                                openPrinting()
                            End If
                            ShowAllFormPre(Checked)
                            finishprocessoutmain()
                        End If
                        ' Pre_Formatted is cleared before leaving so later filled-in or blank runs
                        ' are unaffected. This path returns without the completion message below.
                        PrintFrm.Pre_Formatted = False
                        Exit Sub
                    End If
                End If
            End If

            ' An empty formprinting means no print routine produced output for the chosen copy, so
            ' the user is asked to pick another copy.
            If (formprinting = "") Then
                finishprocessoutmain()
                GroupBox1.Visible = False
                MsgBox("The type of copy for this form is not available. Please choose another copy", , "Message!!!")
                Exit Sub
            End If
            ' The PDF base name chosen above becomes namePDFcopy before the shared print step
            ' runs.
            namePDFcopy = filenamepdf
            Thread_PrintForm()

            finishprocessoutmain()

            GroupBox1.Update()

            ' These sleeps run on the UI thread, so the explicit Update calls are what make the
            ' progress and completion text appear. The panel is hidden about three seconds (500 +
            ' 2500 ms) later.
            Threading.Thread.Sleep(500)
            Label1.Text = "Form(s) Printing is completed"
            Label1.Update()
            Threading.Thread.Sleep(2500)
            GroupBox1.Visible = False
        Catch ex As Exception
            ' Any failure ends the busy state and is written to the error log with the form and
            ' method name instead of reaching the user.
            finishprocessoutmain()
            Write_Error(Now & " FormPrintForm;PrintForms() ; " & ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' Mở tính năng processing khi ta thực hiện hành động print
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub openPrinting()
        ' The caller keeps the UI thread busy, so Update forces a repaint. BringToFront is
        ' repeated after the pause so the panel and its labels stay on top.
        Threading.Thread.Sleep(200)
        GroupBox1.Visible = True
        Label1.Text = "Printing is in processing"
        GroupBox1.Update()
        GroupBox1.BringToFront()
        Threading.Thread.Sleep(500)
        GroupBox1.BringToFront()
        Label1.BringToFront()
        Label6.BringToFront()
    End Sub
    ''' <summary>
    ''' Totals stored rows for the ticked W2 and 1099MISC forms of the current filer. Other codes
    ''' are queried but not counted, and a recipient-level node returns 0. Example: ticking W2 with
    ''' two rows and 1099MISC with three gives 5.
    ''' </summary>
    Public Function allform() As Integer
        Dim number As Integer = 0
        Dim a As Integer = Checked.Length()
        Dim Comm As OleDbCommand
        Dim dant As New OleDbDataAdapter
        Dim ds As New DataSet
        ' Relies on con having been assigned and opened by showOption; the field's initial
        ' connection has no connection string.
        Comm = con.CreateCommand
        Comm = con.CreateCommand
        For i = 0 To a - 1
            If treenode.ImageIndex = 1 Then
                Comm = con.CreateCommand
                ' Checked(i) is called inside the loop, so the selection is rebuilt for every
                ' query and comparison.
                Comm.CommandText = "Select * from re_forms Where idfiler =" & IDFile & " and codeform ='" & Checked(i) & "'"
                dant.SelectCommand = Comm
                dant.Fill(ds)
                If Checked(i) = "W2" Or Checked(i) = "1099MISC" Then
                    number = number + ds.Tables(0).Rows.Count
                End If
                ' Clearing the DataSet keeps one result in Tables(0) at a time, so each iteration
                ' counts only its own rows.
                ds.Clear()
            End If
        Next
        Return number
    End Function
    Private Sub ComboName_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboName.SelectedIndexChanged
        ' Keeps the chosen device name in the shared nameprinter value.
        nameprinter = ComboName.Text
    End Sub
    Private Sub CheckPrintAll_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckPrintAll.CheckedChanged
        If CheckPrintAll.Checked = True Then
            CheckedAll()
        Else
            UnCheckedAll()
        End If
    End Sub
    ''' <summary>
    ''' Fires on both ticking and unticking, each time replacing the printer list with VB6 device
    ''' names. It applies the same second-or-only selection rule as at load, and an error leaves the
    ''' list as far as it got.
    ''' </summary>
    Private Sub RadioPreFormatted_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioPreFormatted.CheckedChanged
        Try
            ComboName.Items.Clear()
            For Each item As Printer In Printers
                ComboName.Items.Add(item.DeviceName)
            Next
            ComboName.SelectedIndex = Math.Min(1, ComboName.Items.Count - 1)
        Catch ex As System.Exception

        End Try
    End Sub
    ''' <summary>
    ''' Xử lý sự kiện click vào form 1099s 
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Frm1099s_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Frm1099s.Click
        ' Enabling GroupBox8 is what lets PrintForms_Click print. The copy list is rebuilt with
        ' the general copy set.
        Try
            GroupBox5.Enabled = True
            GroupBox8.Enabled = True
            cbbCopys.Items.Clear()
            comboAllCopy(cbbCopys)
        Catch ex As System.Exception

        End Try

    End Sub
    ''' <summary>
    ''' Xử lý sự kiện click vào form w2
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub FormW2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FormW2.Click
        ' Sets up FormPrintForms according to the selected tree node: ImageIndex 1 is filer level,
        ' 2 is one recipient, and 3 shows the form itself. Without a node, or for a filer node
        ' named -1, only namefrm is set.
        namefrm = "W2"
        If treenode Is Nothing OrElse (treenode.ImageIndex = 1 And treenode.Name = "-1") Then
            Exit Sub
        End If
        If namefrm = "W3" Or namefrm = "1096" Or namefrm = "8935T" Then
            Enable_copy()
            comboCopys(FormPrintForms.cbbCopys)
            FormPrinterSetup.TopLevel = True
            FormPrinterSetup.StartPosition = FormStartPosition.CenterScreen
            FormPrinterSetup.GroupBox3.Visible = False
            FormPrinterSetup.ShowDialog()

        Else
            Enable_copy()
            comboCopys(FormPrintForms.cbbCopys)
            If treenode.ImageIndex = 1 Then
                ' Filer level uses the tall layout, with print-all offered and the recipient list
                ' filled by ShowListRecipient_IdFiler and then sorted.
                FormPrintForms.Size = New Point(564, 603)
                FormPrintForms.ListEMPLOYEE.Location = New Point(81, 66)
                FormPrintForms.GroupBox3.Location = New Point(2, 445)
                FormPrintForms.GroupBox1.Location = New Point(163, 184)
                ShowForm(FormPrintForms)
                FormPrintForms.chk_printallw2s.Enabled = True
                FormPrintForms.chk_printallw2s.Checked = False
                FormPrintForms.RadioFilledIn.Checked = True
                FormPrintForms.RadioBlank.Checked = False
                FormPrintForms.RadioPreFormatted.Checked = False
                FormPrintForms.chk_printallw2s.Visible = True
                FormPrintForms.ListEMPLOYEE.Visible = True
                FormPrintForms.lb_printfor.Text = "Select PRINT ALL " + namefrm + "s ... or Recipient(s) to print out " + namefrm + " forms"
                FormPrintForms.Text = "Select Recipient(s) to print out " + namefrm + " form(s)"
                FormPrintForms.chk_printallw2s.Text = "PRINT ALL " + namefrm + " FORMS FOR EVERY RECIPIENT"
                FormPrintForms.GroupBox1.Visible = False
                ShowListRecipient_IdFiler(FormPrintForms.ListEMPLOYEE)
                FormListPayer.sort1(FormPrintForms.ListEMPLOYEE)
            ElseIf treenode.ImageIndex = 2 Then
                ' Recipient level uses the short layout with the list hidden. Printing is enabled
                ' only when the node has child nodes, and the label names the recipient from the
                ' node's tooltip and text.
                FormPrintForms.Size = New Point(564, 220)
                FormPrintForms.GroupBox3.Location = New Point(2, 40)
                FormPrintForms.GroupBox1.Location = New Point(163, 38)
                ShowForm(FormPrintForms)
                FormPrintForms.chk_printallw2s.Enabled = False
                FormPrintForms.RadioFilledIn.Checked = True
                FormPrintForms.RadioBlank.Checked = False
                FormPrintForms.RadioPreFormatted.Checked = False
                FormPrintForms.ListEMPLOYEE.Items.Clear()
                FormPrintForms.GroupBox1.Visible = False
                FormPrintForms.Text = "Printing out " + namefrm + " form(s) for an Recipient"
                FormPrintForms.chk_printallw2s.Visible = False
                FormPrintForms.ListEMPLOYEE.Visible = False
                If treenode.GetNodeCount(True) <> 0 Then
                    FormPrintForms.PrintForm.Enabled = True
                    FormPrintForms.lb_printfor.Text = "Print All " + namefrm + " form(s) for the Recipient : " + treenode.ToolTipText + " (SSN: " + treenode.Text + ")"
                Else
                    FormPrintForms.lb_printfor.Text = "No Form " + namefrm + "(s) of Recipient : " + treenode.ToolTipText + " (SSN: " + treenode.Text + ")"
                    FormPrintForms.PrintForm.Enabled = False
                End If
            ElseIf treenode.ImageIndex = 3 Then
                ' When the main panel is empty, the form for this node is loaded there.
                ' FormPrinterSetup opens only if the panel then holds FrmW2 or FormViewCopy.
                If FormMain.SplitFrm.Panel2.Controls.Count <= 0 Then
                    ShowForm(frFr)
                    ShowForm(frFr)
                    DisplayForm(frFr, treenode.Name)
                End If
                If (FormMain.SplitFrm.Panel2.Controls.ContainsKey("Frm" + namefrm) Or FormMain.SplitFrm.Panel2.Controls.ContainsKey("FormViewCopy")) Then
                    Enable_copy()
                    comboCopys(FormPrintForms.cbbCopys)
                    FormPrinterSetup.TopLevel = True
                    FormPrinterSetup.StartPosition = FormStartPosition.CenterScreen
                    FormPrinterSetup.GroupBox3.Visible = False
                    FormPrinterSetup.ShowDialog()
                End If
            End If
        End If
        ' GroupLinks on the main window is visible only for form-level nodes.
        If treenode.ImageIndex <> 3 Then
            FormMain.GroupLinks.Visible = False
        Else
            FormMain.GroupLinks.Visible = True
        End If
    End Sub

    Private Sub cbbCopys_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbbCopys.Click
        dropdownCombo(cbbCopys)
    End Sub

    Private Sub cbbCopys_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbbCopys.SelectedIndexChanged
        ' Maps the copy text to the file-name suffix, and any other text leaves namelink
        ' unchanged. PrintForms_Click recomputes the suffix from the text anyway.
        If cbbCopys.Text = "Copy A" Then
            namelink = "_CA"
        End If
        If cbbCopys.Text = "Copy B" Then
            namelink = "_CB"
        End If
        If cbbCopys.Text = "Copy C" Then
            namelink = "_CC"
        End If
        If cbbCopys.Text = "Copy D" Then
            namelink = "_CD"
        End If
        If cbbCopys.Text = "Copy 1" Then
            namelink = "_C1"
        End If
        If cbbCopys.Text = "Copy 2" Then
            namelink = "_C2"
        End If
    End Sub
End Class
