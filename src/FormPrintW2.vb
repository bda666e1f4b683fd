' Drives a W-2 print dialog: it lists printers, turns the chosen copy label into a file-name
' suffix, and on Print picks a PrintFrm routine from three choices: the print-all box, the
' all-copies box and the output-style radio. The form and PrintFrm share state through PrintFrm
' and ObjFrm fields such as namelink, sourcefile, ptr, Pre_Formatted and nameprinter, which are
' set here before the PrintFrm calls that read them. Most paths end by setting filenamepdf and
' calling call_ThreadPrint. The pre-formatted single-copy path instead sends output to a
' VB6-compatible Printer and returns early.
Imports Microsoft.VisualBasic.PowerPacks.Printing.Compatibility.VB6

Public Class FormPrintW2 
    ''' <summary>
    ''' Holds the checked-row count from PrintFrm.RowChecked so Thread_Employer_EmployeeCopy can
    ''' read it later; until the Print handler assigns it, it is 0.
    ''' </summary>
    Dim countchecked As Integer
    Private Sub chk_printallw2s_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk_printallw2s.CheckedChanged
        ' Copies the print-all box state onto every employee row, checking or unchecking all of
        ' them.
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
    Public Sub Thread_W2ExcepA()
        ' filenamepdf must be set before call_ThreadPrint, which runs after the employer copies
        ' are prepared.
        PrintFrm.Employer_AllCopy()
        PrintFrm.filenamepdf = "SolleRex"
        PrintFrm.call_ThreadPrint()
    End Sub

    Public Sub Thread_Employer_EmployeeCopy()
        PrintFrm.Employer_EmployeeCopy(countchecked)
    End Sub

    Private Sub PrintForm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Print.Click
        Try
            ObjFrm.codeform = "W2"
            lb_name.Text = ""
            ' The output folder is ensured before any branch can write to it.
            PrintFrm.CreateFolderifNone()
            ' The panel stays visible while printing runs and is hidden again after the shared
            ' print call or in the Catch block.
            GroupBox1.Visible = True
            'If Print all W2s for every recipient is checked
            If chk_printallw2s.Checked Then
                If ChekAllCopy.Checked Then
                    If RadioFilledIn.Checked Then
                        ' Filled-in with all copies: image index 1 calls Employer_AllCopyW2 and
                        ' index 2 calls Employee_AllCopyW2; any other index prepares nothing but
                        ' still reaches call_ThreadPrint.
                        If ObjFrm.treenode.ImageIndex = 1 Then
                            PrintFrm.Employer_AllCopyW2()
                        ElseIf ObjFrm.treenode.ImageIndex = 2 Then
                            PrintFrm.Employee_AllCopyW2()
                        End If
                    ElseIf RadioBlank.Checked Then
                        PrintFrm.printallcopyW2_ExceptCopyABlank(cbbCopys, 1)
                        ' sourcefile is set after the blank call and points to the fixed PDF in
                        ' the Databases folder under the startup path.
                        PrintFrm.sourcefile = Application.StartupPath + "\Databases\SolleRex.pdf"
                    ElseIf RadioPreFormatted.Checked Then
                    End If
                Else
                    If RadioFilledIn.Checked Then
                        ' The count is stored in the field as well as passed, so Start can reuse
                        ' the same value.
                        countchecked = PrintFrm.RowChecked 'get chekcked rows to print   
                        PrintFrm.Employer_EmployeeCopy(countchecked)
                    ElseIf RadioBlank.Checked Then
                        ' The name is "W2" plus the suffix from the copy selector; for example,
                        ' choosing "Copy B" gives "W2_CB".
                        PrintFrm.Blank_CopyW2(1, "W2" + PrintFrm.namelink)
                        PrintFrm.sourcefile = Application.StartupPath + "\Databases\SolleRex.pdf"
                    ElseIf RadioPreFormatted.Checked Then
                    End If
                End If
     
              
            Else 'print where recipient checkbox
                ' Repeats the dispatch of the print-all branch and adds the pre-formatted route.
                If ChekAllCopy.Checked Then
                    If RadioFilledIn.Checked Then
                        If ObjFrm.treenode.ImageIndex = 1 Then
                            PrintFrm.Employer_AllCopyW2()
                        ElseIf ObjFrm.treenode.ImageIndex = 2 Then
                            PrintFrm.Employee_AllCopyW2()
                        End If
                    ElseIf RadioBlank.Checked Then
                        PrintFrm.printallcopyW2_ExceptCopyABlank(cbbCopys, 1)
                        PrintFrm.sourcefile = Application.StartupPath + "\Databases\SolleRex.pdf"
                    ElseIf RadioPreFormatted.Checked Then
                    End If
                Else
                    If RadioFilledIn.Checked Then
                        countchecked = PrintFrm.RowChecked 'get chekcked rows to print   
                        PrintFrm.Employer_EmployeeCopy(countchecked)
                    ElseIf RadioBlank.Checked Then
                        PrintFrm.Blank_CopyW2(1, "W2" + PrintFrm.namelink)
                        PrintFrm.sourcefile = Application.StartupPath + "\Databases\SolleRex.pdf"
                    ElseIf RadioPreFormatted.Checked Then
                        ' Pre_Formatted is raised for ShowPre_W2 and lowered before Exit Sub, so
                        ' this route skips the shared call_ThreadPrint tail.
                        PrintFrm.Pre_Formatted = True

                        If ChekAllCopy.Checked Then
                        Else
                            ' Picks the VB6 Printer whose DeviceName equals the combo text; if
                            ' none matches, ptr keeps whatever PrintFrm already held.
                            For Each PrinterObj As Printer In Printers
                                If PrinterObj.DeviceName = ComboName.Text Then
                                    PrintFrm.ptr = PrinterObj
                                    PrintFrm.ptr.DocumentName = "SolleRex"
                                    Exit For
                                End If
                            Next

                           PrintFrm.ShowPre_W2(PrintFrm.RowChecked)
                            ObjFrm.finishprocessoutmain()
                        End If
                        PrintFrm.Pre_Formatted = False
                        Exit Sub
                    End If
                End If
            End If
            ' Shared tail for every path that did not exit early: it queues the prepared output,
            ' then hides and repaints the panel.
            PrintFrm.filenamepdf = "SolleRex"
            PrintFrm.call_ThreadPrint()
            GroupBox1.Visible = False
            GroupBox1.Update()
            lb_name.Text = ""

        Catch ex As Exception
            ' Any failure hides the panel, clears the name and shows the error message.
            lb_name.Text = ""
            GroupBox1.Visible = False
            GroupBox1.Update()
            MsgBox(ex.Message)
        End Try
  End Sub

    Public Sub Start()
        ' The worker thread runs Thread_Employer_EmployeeCopy, which reads countchecked when it
        ' runs, not when Start is called.
        Dim ThreadTaskStart As New Threading.ThreadStart(AddressOf Thread_Employer_EmployeeCopy)
        Dim ThreadTask As New Threading.Thread(ThreadTaskStart)
        ThreadTask.Start()

    End Sub
  
    Function check() As Boolean
        ' Returns True at the first checked row; an empty list or no checked rows gives False.
        For i As Integer = 0 To ListEMPLOYEE.Items.Count - 1
            If ListEMPLOYEE.Items.Item(i).Checked = True Then
                Return True
            End If
        Next
        Return False
    End Function
    Private Sub FormPrintForms_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' If any step throws, the empty Catch skips the remaining setup, including the default
            ' margins.
            ObjFrm.comboCopys(cbbCopys)
            ComboName.Items.Clear()
            ' The list comes from System.Drawing's installed printers; the pre-formatted handler
            ' later refills it from the VB6 Printers collection.
            For Each printername As String In System.Drawing.Printing.PrinterSettings.InstalledPrinters
                ComboName.Items.Add(printername)
            Next
            ' Selects the second installed printer, or the only one when just one is installed.
            ComboName.SelectedIndex = Math.Min(1, ComboName.Items.Count - 1)
            ' Margins start at zero.
            txtMarginLeft.Text = "0.00"
            txtMarginTop.Text = "0.00"
            ChekAllCopy.Enabled = True
        Catch ex As Exception

        End Try
    End Sub

    Private Sub cbbCopys_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbbCopys.Click
        ObjFrm.dropdownCombo(cbbCopys)
    End Sub
    Private Sub cbbCopys_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbbCopys.SelectedIndexChanged
        ' Maps each copy label to a suffix, for example "Copy 2" to "_C2" and "4UP" to "_4UP";
        ' text that matches no label leaves namelink unchanged.
        If cbbCopys.Text = "Copy A" Then
            PrintFrm.namelink = "_CA"
        End If
        If cbbCopys.Text = "Copy B" Then
            PrintFrm.namelink = "_CB"
        End If
        If cbbCopys.Text = "Copy C" Then
            PrintFrm.namelink = "_CC"
        End If
        If cbbCopys.Text = "Copy D" Then
            PrintFrm.namelink = "_CD"
        End If
        If cbbCopys.Text = "Copy 1" Then
            PrintFrm.namelink = "_C1"
        End If
        If cbbCopys.Text = "Copy 2" Then
            PrintFrm.namelink = "_C2"
        End If
        If cbbCopys.Text = "3UP" Then
            PrintFrm.namelink = "_3UP"
        End If
        If cbbCopys.Text = "4UP" Then
            PrintFrm.namelink = "_4UP"
        End If
    End Sub

    Private Sub ComboName_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboName.Click
        ObjFrm.dropdownCombo(ComboName)
    End Sub

    Private Sub ComboName_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboName.SelectedIndexChanged
        ' Setting SelectedIndex in the Load or pre-formatted handler also runs this handler, so
        ' nameprinter follows the default selection too.
        ObjFrm.nameprinter = ComboName.Text        
    End Sub

 
    Private Sub Exitform_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Exitform.Click
        ObjFrm.CloseCurrentForm()
    End Sub

    Private Sub ChekAllCopy_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChekAllCopy.CheckedChanged
        Try
            ' All copies disables the copy selector; unchecking resets it to the first entry,
            ' which updates namelink through its change handler when the index changes.
            If ChekAllCopy.Checked Then
                cbbCopys.Enabled = False
            Else
                cbbCopys.SelectedIndex = 0
                cbbCopys.Enabled = True
            End If

        Catch ex As Exception

        End Try
    End Sub

    Private Sub RadioPreFormatted_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioPreFormatted.CheckedChanged
        Try
            ' This also runs when the radio is unchecked; it disables all-copies and lists VB6
            ' printer names, the names the Print handler matches against.
            ChekAllCopy.Enabled = False
            ComboName.Items.Clear()
            For Each printername As Printer In Printers
                ComboName.Items.Add(printername.DeviceName)
            Next
            ' Selects the second printer, or the only one, as the Load handler does.
            ComboName.SelectedIndex = Math.Min(1, ComboName.Items.Count - 1)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub RadioFilledIn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioFilledIn.Click
        ' Filled-in and blank output both allow all copies again after pre-formatted disabled it.
        ChekAllCopy.Enabled = True
    End Sub

    Private Sub RadioBlank_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioBlank.Click
        ChekAllCopy.Enabled = True

    End Sub
End Class
