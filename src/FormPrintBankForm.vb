''' <summary>
''' Lets the user tick forms inside group boxes, pick one copy or all copies and a printer, then
''' builds one blank PDF per form and copy, merges them and starts printing. PrintForms_Click resets
''' the shared PrintFrm state and derives namelink from the copy combo. It then calls
''' PrintallcopyBlank or PrintBlankField. Each of these hands a file name to PrintFrm.NewPDF and
''' ClosePdf. The click handler then splits PrintFrm.formprinting into countarr names, merges them
''' into sourcefile and starts the print thread. Checked and countformChecked must apply the same
''' filter, because the first sizes its array from the second's count.
''' </summary>
Public Class FormPrintBankForm
    Private Sub PrintForms_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintForms.Click
        Try
            ' These shared fields must be cleared before generation, since the empty check and the
            ' merge below read what the generation step leaves in them.
            PrintFrm.formprinting = ""
            PrintFrm.countarr = 0
            PrintFrm.filenamepdf = "SolleRex"
            PrintFrm.sourcefile = Application.StartupPath & "\Databases\SolleRex.pdf"
            ObjFrm.startprocessoutfrmmain()
            PrintFrm.CreateFolderifNone()
            ' For 3UP and 4UP, namelink is the copy name used as a prefix.
            If cbbCopys.Text = "3UP" Or cbbCopys.Text = "4UP" Then
                PrintFrm.namelink = cbbCopys.Text & "-"

            Else
                ' Takes the sixth character of the copy text: a copy named "Copy B" gives "_CB".
                ' Text shorter than six characters throws, and the Catch below reports it.
                PrintFrm.namelink = "_C" & cbbCopys.Text.Substring(5, 1)
            End If

            If ChekAllCopy.Checked = True Then
                PrintallcopyBlank(Checked())
            Else
                PrintBlankField()
            End If

            ' An empty formprinting means no file name was added during generation. The process
            ' display is closed before returning.
            If PrintFrm.formprinting = "" Then
                ObjFrm.finishprocessoutmain()
                MsgBox("Please choose other Form(s) have this copy to print", MsgBoxStyle.OkOnly, "Message!!!")
                Exit Sub
            End If
            ' Drops everything from the last comma on, so a list such as "W2,W3," becomes "W2,W3".
            ' The list must contain a comma here.
            PrintFrm.formprinting = PrintFrm.formprinting.Substring(0, PrintFrm.formprinting.LastIndexOf(","))

            ' countarr sets how many names are taken from the split list. With countarr 2 and
            ' "W2,W3", s is {"W2","W3"}.
            Dim s(PrintFrm.countarr - 1) As String
            For i As Integer = 0 To s.Length - 1
                s(i) = Split(PrintFrm.formprinting, ",")(i)
            Next
            PrintFrm.MergePdfFiles1(s, PrintFrm.sourcefile)
            ObjFrm.namePDFcopy = PrintFrm.filenamepdf
            PrintFrm.Thread_PrintForm()
            ObjFrm.finishprocessoutmain()
        Catch ex As Exception
            ' finishprocessoutmain runs on both the success and failure paths, so the process
            ' display started above is always closed.
            ObjFrm.finishprocessoutmain()
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, "Message!!!")
        End Try

    End Sub
    Private Sub PrintallcopyBlank(ByVal codeform() As String)
        Try
            Dim namefile As String = ""
            Dim codesplit As Integer = codeform.Length - 1
            Dim strTmpCode(codesplit) As String

            Dim copysplit As Integer
            Dim strTmpCopy() As String

            ' The bar is sized to the number of forms but is not reset, so it continues from its
            ' current Value.
            My.Forms.FormMain.pbTaskProgress.Maximum = codeform.Length
            For icodeform As Integer = 0 To codeform.Length - 1
                Try
                    ' Setting Value past Maximum throws. The handler then raises Maximum by 5
                    ' instead, and that step is not counted.
                    My.Forms.FormMain.pbTaskProgress.Value = My.Forms.FormMain.pbTaskProgress.Value + 1
                Catch ex As Exception
                    My.Forms.FormMain.pbTaskProgress.Maximum = My.Forms.FormMain.pbTaskProgress.Maximum + 5
                End Try
                ObjFrm.namefrm = codeform(icodeform)
                ObjFrm.Enable_copy()
                ' comboCopys refills cbbCopys with this form's copies, so after the loop the combo
                ' shows the last form's list.
                ObjFrm.comboCopys(cbbCopys)
                copysplit = cbbCopys.Items.Count - 2
                ReDim strTmpCopy(copysplit)

                ' Starts at index 1, so the first combo item is never generated.
                For icopy As Integer = 1 To cbbCopys.Items.Count - 1
                    If cbbCopys.Items.Item(icopy).ToString = "3UP" Or cbbCopys.Items.Item(icopy).ToString = "4UP" Then
                        ' A 3UP/4UP entry produces a new name only for W2. For other forms
                        ' namefile keeps its previous value.
                        If codeform(icodeform) = "W2" Then
                            namefile = cbbCopys.Items.Item(icopy).ToString & "-" & codeform(icodeform)
                        End If

                    Else
                        namefile = codeform(icodeform) & "_C" & cbbCopys.Items.Item(icopy).ToString.Substring(5, 1)
                    End If
                    strTmpCopy(icopy - 1) = Application.StartupPath + "\Databases\" + namefile + ".pdf"
                    PrintFrm.NewPDF(namefile)
                    PrintFrm.ClosePdf()
                Next
            Next
        Catch ex As Exception
            Throw
        End Try
    End Sub
    ''' <summary>
    ''' Works like the copy loop above, but reads the copy list from FormPrinterSetup's combo and
    ''' ignores every error.
    ''' </summary>
    Private Sub PrintallcopyExceptCopyABlank(ByVal codeform As String)
        Dim namefile As String = ""
        Dim copysplit As Integer
        Dim strTmpCopy() As String
        Try

            copysplit = My.Forms.FormPrinterSetup.ComboBoxCopys.Items.Count - 2
            ReDim strTmpCopy(copysplit)
            For icopy As Integer = 1 To My.Forms.FormPrinterSetup.ComboBoxCopys.Items.Count - 1
                namefile = codeform & "_C" & My.Forms.FormPrinterSetup.ComboBoxCopys.Items.Item(icopy).ToString.Substring(5, 1)
                strTmpCopy(icopy - 1) = Application.StartupPath + "\Databases\" + namefile + ".pdf"
                PrintFrm.NewPDF(namefile)
                PrintFrm.ClosePdf()
            Next
        Catch ex As Exception

        End Try

    End Sub
    Private Sub PrintBlankField()
        Dim namefile As String
        Dim codesplit As Integer
        Dim strTmpCode() As String

        Try
            strTmpCode = Checked()
            codesplit = strTmpCode.Length - 1

            My.Forms.FormMain.pbTaskProgress.Maximum = strTmpCode.Length
            For icode As Integer = 0 To strTmpCode.Length - 1
                ' The 3UP/4UP link is a prefix ("3UP-W2") and other links are a suffix ("W2_CB").
                ' This matches how namelink was built in the click handler.
                If PrintFrm.namelink = "3UP-" Or PrintFrm.namelink = "4UP-" Then
                    namefile = PrintFrm.namelink & strTmpCode(icode)
                Else
                    namefile = strTmpCode(icode) & PrintFrm.namelink

                End If
                PrintFrm.NewPDF(namefile)
                PrintFrm.ClosePdf()
                Try
                    My.Forms.FormMain.pbTaskProgress.Value = My.Forms.FormMain.pbTaskProgress.Value + 1
                Catch ex As Exception
                    My.Forms.FormMain.pbTaskProgress.Maximum = My.Forms.FormMain.pbTaskProgress.Maximum + 5
                End Try
            Next
        Catch ex As Exception
            Throw
        End Try
    End Sub
    Private Function Checked() As String()
        Dim indtmp As Integer = 0
        ' countformChecked uses the same filter, so indtmp never passes the array end. When
        ' nothing is ticked, the array is empty.
        Dim frmchecked(countformChecked() - 1) As String
        For Each C As Control In Controls
            ' The exact type is compared, so subclasses of GroupBox and CheckBox, and boxes nested
            ' deeper than one group box, are skipped.
            If C.GetType.Equals(New GroupBox().GetType) Then
                For Each txt As Control In DirectCast(C, GroupBox).Controls
                    If txt.GetType.Equals(New CheckBox().GetType) Then
                        If DirectCast(txt, CheckBox).Enabled Then
                            If DirectCast(txt, CheckBox).Checked = True Then
                                If DirectCast(txt, CheckBox).Name.Contains("Form") Then
                                    ' Keeps all but the first four characters of the name, so
                                    ' "FormW2" yields "W2". The filter matches "Form" anywhere in
                                    ' the name, but the strip always removes the first four
                                    ' characters.
                                    frmchecked(indtmp) = Microsoft.VisualBasic.Right(DirectCast(txt, CheckBox).Name, Microsoft.VisualBasic.Len(DirectCast(txt, CheckBox).Name.ToString) - 4)
                                    indtmp = indtmp + 1
                                End If

                            End If
                        End If
                    End If
                Next
            End If
        Next
        Return frmchecked
    End Function
    Private Function countformChecked() As Integer
        Dim count As Integer = 0
        For Each C As Control In Controls
            If C.GetType.Equals(New GroupBox().GetType) Then
                For Each txt As Control In DirectCast(C, GroupBox).Controls
                    If txt.GetType.Equals(New CheckBox().GetType) Then
                        If DirectCast(txt, CheckBox).Enabled Then
                            If DirectCast(txt, CheckBox).Checked = True And DirectCast(txt, CheckBox).Name.Contains("Form") Then
                                count = count + 1
                            End If

                        End If
                    End If
                Next
            End If
        Next
        Return count
    End Function
    Private Sub Exitform_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Exitform.Click
        Try
            Me.Close()
        Catch ex As Exception

        End Try

    End Sub
    Private Sub FormPrintBankForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            ' comboAllCopy fills the copy list with every copy, unlike comboCopys, which loads one
            ' form's copies.
            ObjFrm.comboAllCopy(cbbCopys)

            Dim sPrinter As String
            ComboName.Items.Clear()
            For Each sPrinter In System.Drawing.Printing.PrinterSettings.InstalledPrinters
                ComboName.Items.Add(sPrinter)
            Next
            ' Selects the second installed printer, or the only one when just one is installed.
            ' The change also fires ComboName_SelectedIndexChanged, which stores the
            ' printer name.
            ComboName.SelectedIndex = Math.Min(1, ComboName.Items.Count - 1)

            ' Any error during loading is swallowed, so the form still opens with whatever was
            ' filled before the failure.
            txtMarginLeft.Text = "0.00"
            txtMarginTop.Text = "0.00"

        Catch ex As Exception

        End Try
    End Sub
    Private Sub ComboName_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboName.SelectedIndexChanged
        ' The selected printer is stored on the shared ObjFrm, which is where the printing code
        ' reads it from.
        ObjFrm.nameprinter = ComboName.Text
    End Sub

    Private Sub PrintAll_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintAll.CheckedChanged
        Try
            If PrintAll.Checked Then
                CheckedAll()
            Else
                UnCheckedAll()

            End If
        Catch ex As Exception

        End Try
    End Sub
    Private Sub ChekAllCopy_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChekAllCopy.CheckedChanged
        If ChekAllCopy.Checked Then
            ' All copies are generated from each form's own list, so a single copy choice would
            ' not apply.
            cbbCopys.Enabled = False
        Else
            ' Unchecking returns the combo to its first entry before re-enabling it.
            cbbCopys.SelectedIndex = 0
            cbbCopys.Enabled = True
        End If

    End Sub
    Private Sub CheckedAll()
        For Each C As Control In Controls
            If C.GetType.Equals(New GroupBox().GetType) Then
                For Each txt As Control In DirectCast(C, GroupBox).Controls
                    If txt.GetType.Equals(New CheckBox().GetType) Then
                        If DirectCast(txt, CheckBox).Enabled Then
                            DirectCast(txt, CheckBox).Checked = True
                            ' Unchecking all-copies here fires ChekAllCopy_CheckedChanged, which
                            ' resets cbbCopys to index 0 and enables it. This happens only when at
                            ' least one enabled box exists.
                            ChekAllCopy.Checked = False
                        End If
                    End If
                Next
            End If
        Next
    End Sub
    Private Sub UnCheckedAll()
        For Each C As Control In Controls
            If C.GetType.Equals(New GroupBox().GetType) Then
                For Each txt As Control In DirectCast(C, GroupBox).Controls
                    If txt.GetType.Equals(New CheckBox().GetType) Then
                        ' Disabled boxes keep their state, and Checked and countformChecked skip
                        ' them anyway.
                        If DirectCast(txt, CheckBox).Enabled Then
                            DirectCast(txt, CheckBox).Checked = False
                        End If
                    End If
                Next
            End If
        Next
    End Sub

End Class
