''' <summary>
''' Form that builds PDF output for the chosen recipients and copy type, then sends it to the
''' selected printer. The print button branches on all copies versus one copy, filled-in versus
''' blank, and the selected tree node's image index. Each branch calls a different generator and
''' sets filenamepdf, which is stored in ObjFrm.namePDFcopy before call_ThreadPrint runs. The copy
''' combo sets namelink, a suffix added to the form code for blank single-copy prints, and the
''' printer combo copies its name into ObjFrm.nameprinter. Closing the form, or a failed print,
''' calls DeleteFileInFolder.
''' </summary>
Public Class FormPrintForms
    ''' <summary>
    ''' Sets every recipient to match this box, so unchecking it also clears any items the user
    ''' checked by hand.
    ''' </summary>
    Private Sub chk_printallw2s_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk_printallw2s.CheckedChanged
        If chk_printallw2s.Checked = True Then
            For i As Integer = 0 To ListEMPLOYEE.Items.Count - 1
                ListEMPLOYEE.Items(i).Checked = True
            Next
        Else
            For i As Integer = 0 To ListEMPLOYEE.Items.Count - 1
                ListEMPLOYEE.Items(i).Checked = False
            Next
        End If
    End Sub

    Private Sub PrintForm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintForm.Click
        Try
            ' Default name; later branches may overwrite it before it is published at the end.
            filenamepdf = "SolleRex"
            sourcefile = Application.StartupPath + "\Databases\" + "SolleRex.pdf"
            lb_name.Text = ""
            GroupBox1.Visible = False
            GroupBox1.Update()
            CreateFolderifNone()

            If ChekAllCopy.Checked = True Then
                If RadioFilledIn.Checked = True Then
                    GroupBox1.Visible = True
                    GroupBox1.Update()
                    ' Image index 1 selects the employer generators and 2 the employee ones; any
                    ' other index generates nothing but still reaches call_ThreadPrint.
                    If ObjFrm.treenode.ImageIndex = 1 Then
                        openPrinting()
                        Employer_AllCopy()
                        filenamepdf = "SolleRex"
                    ElseIf ObjFrm.treenode.ImageIndex = 2 Then
                        ObjFrm.startprocessoutfrmmain()
                        openPrinting()

                        ' Passes the main form's progress bar to the generator, between
                        ' startprocessoutfrmmain and finishprocessoutmain.
                        Employee_AllCopy(FormMain.pbTaskProgress)
                        ObjFrm.finishprocessoutmain()
                        filenamepdf = "SolleRex"
                    End If
                ElseIf RadioBlank.Checked = True Then
                    openPrinting()
                    ' The blank all-copy path reads cbbCopys directly and does not use namelink.
                    printallcopy_ExceptCopyABlank(ObjFrm.codeform, cbbCopys)
                    filenamepdf = "Form" & ObjFrm.codeform
                End If
            Else

                If RadioFilledIn.Checked = True Then
                    If ObjFrm.treenode.ImageIndex = 1 Then
                        ' An employer print of one copy needs at least one checked recipient;
                        ' otherwise it hides the panel and exits before any output or printing.
                        If ListEMPLOYEE.CheckedItems.Count <= 0 Then
                            GroupBox1.Visible = False
                            GroupBox1.Update()
                            MsgBox("Check Recipient you want to print", MsgBoxStyle.OkOnly)
                            Exit Sub
                        End If
                        ' Unlike the other branches, this one does not call openPrinting first.
                        Employer_Copy()
                        filenamepdf = "SolleRex"
                    ElseIf ObjFrm.treenode.ImageIndex = 2 Then

                        ObjFrm.startprocessoutfrmmain()
                        openPrinting()
                        Employee_Copy(FormMain.pbTaskProgress)
                        ObjFrm.finishprocessoutmain()
                        filenamepdf = "SolleRex"
                    End If
                    GroupBox1.Visible = True
                    GroupBox1.Update()
                ElseIf RadioBlank.Checked = True Then
                    openPrinting()
                    ' For example, if codeform were "1099" and Copy B were selected, namelink is
                    ' "_CB", so the PDF and file name are "Form1099_CB".
                    NewPDFBlank(ObjFrm.codeform & namelink)
                    ClosePdf()
                    filenamepdf = "Form" & ObjFrm.codeform & namelink
                End If
            End If
            ' openPrinting already stored filenamepdf, but before the branch set its final value;
            ' this line stores the final name.
            ObjFrm.namePDFcopy = filenamepdf
            call_ThreadPrint()
            GroupBox1.Visible = False
            GroupBox1.Update()
            lb_name.Text = ""
            lb_name.Visible = True
            ProgressBar1.Value = 0
            ProgressBar1.Visible = False
            lb_name.Update()
            ProgressBar1.Update()
            GroupBox1.Update()
            ' These sleeps block the UI thread, keeping the completion message up for about 2.5
            ' seconds.
            Threading.Thread.Sleep(500)

            Label1.Text = "Form(s) Printing is completed"
            Label1.Update()
            Threading.Thread.Sleep(2500)
            GroupBox1.Visible = False
        Catch ex As Exception
            ProgressBar1.Value = 0
            ProgressBar1.Visible = False
            ' On failure, generated files are deleted and the error is logged with a timestamp and
            ' the method name.
            DeleteFileInFolder()
            lb_name.Text = ""
            GroupBox1.Visible = False
            GroupBox1.Update()
            ObjFrm.Write_Error(Now() + " ;FormPrintForms.PrintForm_Click() ; " + ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Update forces a repaint because the printing work runs on the UI thread; without it the
    ''' panel would not appear until the handler returns.
    ''' </summary>
    Sub openPrinting()
        GroupBox2.Visible = True
        Label1.Text = "Printing is in processing"
        GroupBox2.BringToFront()
        Label1.BringToFront()
        GroupBox2.Update()
        Threading.Thread.Sleep(500)
        ObjFrm.namePDFcopy = filenamepdf
    End Sub
    ''' <summary>
    ''' Returns True at the first checked item; an empty list gives False.
    ''' </summary>
    Function check() As Boolean
        For j = 0 To ListEMPLOYEE.Items.Count - 1
            If ListEMPLOYEE.Items(j).Checked = True Then
                Return True
            End If
        Next
        Return False
    End Function

    Private Sub FormPrintForms_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        DeleteFileInFolder()
    End Sub

    Private Sub FormPrintForms_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Dim objcombo As String
        ObjFrm.comboCopys(cbbCopys)
        ComboName.Items.Clear()
        ' Failures while adding a printer name are ignored, so one bad entry does not stop loading
        ' the rest.
        For Each objcombo In Printing.PrinterSettings.InstalledPrinters
            Try
                ComboName.Items.Add(objcombo)
            Catch
            End Try
        Next
        ' With three printers this picks index Min(1, 2) = 1, with one printer index 0, and with
        ' none -1, meaning no selection.
        ComboName.SelectedIndex = Math.Min(1, ComboName.Items.Count - 1)
    End Sub

    Private Sub cbbCopys_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbbCopys.Click
        ObjFrm.dropdownCombo(cbbCopys)
    End Sub

    Private Sub cbbCopys_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbbCopys.SelectedIndexChanged
        ' Maps the copy label to a file-name suffix; unrecognised text leaves namelink unchanged.
        ' "4UP" gives "_4UP" and also sets copy.
        If cbbCopys.Text = "Copy A" Then
            namelink = "_CA"
        ElseIf cbbCopys.Text = "Copy B" Then
            namelink = "_CB"
        ElseIf cbbCopys.Text = "Copy C" Then
            namelink = "_CC"
        ElseIf cbbCopys.Text = "Copy D" Then
            namelink = "_CD"
        ElseIf cbbCopys.Text = "Copy 1" Then
            namelink = "_C1"
        ElseIf cbbCopys.Text = "Copy 2" Then
            namelink = "_C2"
        ElseIf cbbCopys.Text = "4UP" Or cbbCopys.Text = "3UP" Then
            namelink = "_" & cbbCopys.Text
            copy = cbbCopys.Text
        End If
    End Sub

    Private Sub ComboName_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboName.Click
        ObjFrm.dropdownCombo(ComboName)
    End Sub

    Private Sub ComboName_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboName.SelectedIndexChanged
        ObjFrm.nameprinter = ComboName.Text
    End Sub

    Private Sub Exitform_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Exitform.Click
        ObjFrm.CloseCurrentForm()
    End Sub

    Private Sub ChekAllCopy_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles ChekAllCopy.CheckedChanged
        ' All-copies mode disables the copy picker; leaving it resets the picker to its first
        ' entry, which fires SelectedIndexChanged and updates namelink if the index changes.
        If ChekAllCopy.Checked = True Then
            cbbCopys.Enabled = False
        Else
            cbbCopys.SelectedIndex = 0
            cbbCopys.Enabled = True
        End If
    End Sub

End Class
