' Lets the user choose a printer, copy variant, margins and print style, then drives printing
' through shared module-level state. Load fills the printer list and sets defaults. The copy and
' printer combos write their choices into namelink and nameprinter, which the print routines read.
' OK runs folder creation, PrinterSetup and the print thread, shows a completion message and
' closes. PrintPreFortmatted_Setup converts margins, can build a pre-formatted record from a
' database query, watermarks the resulting PDF and passes it to the print thread.
Imports System.Data.SqlClient
Imports System.Drawing.Printing
Imports Microsoft.VisualBasic.PowerPacks
Public Class FormPrinterSetup
    Public con As New SqlConnection
    Private Sub FrmPrint_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        txtMarginLeft.Text = "0.00"
        txtMarginTop.Text = "0.00"
        RadioFilledIn.Checked = False
        RadioBlank.Checked = False
        ' Filled-in is checked last so it ends up as the selected style.
        RadioFilledIn.Checked = True
        RadioPreformatted.Checked = False
        AllCopyExceptA.Checked = False
        ' The last print's "completed" box is put away, or it covers the style options.
        GroupBox2.Visible = False
        comboCopys(ComboBoxCopys)
        ComboName.Items.Clear()
        Dim Line As String
        ' A printer that fails to be added is skipped, so one bad entry does not stop the list
        ' from loading.
        For Each Line In Drawing.Printing.PrinterSettings.InstalledPrinters
            Try
                ComboName.Items.Add(Line)
            Catch
            End Try
        Next Line
        If ComboName.Items.Count > 1 Then
            ComboName.SelectedIndex = 1
        ElseIf ComboName.Items.Count > 0 Then
            ComboName.SelectedIndex = 0
        End If
        ' Offsets the form from FormMain's width. For example, 1200 for the main form and 600 for
        ' this one gives (1200 - 600 - 200) / 2 = 200.
        Me.Left = (FormMain.Width - Me.Width - 200) / 2
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
        ' Close does not end this handler, so W3_1096 is still cleared after the form closes.
        If InStr(W3_1096, "FormW3") > 0 Or InStr(W3_1096, "Form1096") > 0 Then W3_1096 = ""
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Try
            CreateFolderifNone()
            PrinterSetup()
            finishprocessoutmain()
            ' Pre-Formatted has printed its page already and made no PDF.
            If Not RadioPreformatted.Checked Then Thread_PrintForm()
            Try
                ' Sleep blocks the UI thread, so the box and the label are repainted by hand
                ' before each pause, or the message would never be seen.
                GroupBox2.Update()
                System.Threading.Thread.Sleep(1000)
                Label1.Text = "Form(s) Printing is completed"
                Label1.Refresh()
                System.Threading.Thread.Sleep(2500)
            Catch ex As Exception

            End Try
            Me.Close()
        Catch ex As Exception
            Write_Error(Now & " ;FormPrinterSetup.btnOK_Click() ; " & ex.Message)
            MsgBox(ex.Message)
            ' Hides the progress UI so a failed run does not leave it on screen.
            GroupBox2.Visible = False
            FormMain.pbTaskProgress.Visible = False
        End Try
    End Sub
    Private Sub ComboBoxCopys_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxCopys.SelectedIndexChanged
        ' Any text not listed here leaves namelink at its previous value.
        If ComboBoxCopys.Text = "Copy A" Then
            namelink = "_CA"
        End If
        If ComboBoxCopys.Text = "Copy B" Then
            namelink = "_CB"
        End If
        If ComboBoxCopys.Text = "Copy C" Then
            namelink = "_CC"
        End If
        If ComboBoxCopys.Text = "Copy D" Then
            namelink = "_CD"
        End If
        If ComboBoxCopys.Text = "Copy 1" Then
            namelink = "_C1"
        End If
        If ComboBoxCopys.Text = "Copy 2" Then
            namelink = "_C2"
        End If
        If ComboBoxCopys.Text = "3UP" Then
            namelink = "_3UP"
        End If
        If ComboBoxCopys.Text = "4UP" Then
            namelink = "_4UP"
        End If
    End Sub

    Private Sub ComboName_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboName.SelectedIndexChanged
        nameprinter = ComboName.Text
    End Sub

    Private Sub AllCopyExceptA_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AllCopyExceptA.CheckedChanged
        Try
            If AllCopyExceptA.Checked = True Then
                ComboBoxCopys.Enabled = False
                ' An empty suffix means the all-copies path, which builds its file name from
                ' namefrm instead.
                namelink = ""
            Else
                If ComboBoxCopys.Items.Count > 1 Then ComboBoxCopys.SelectedIndex = 1
                ComboBoxCopys.Enabled = True
            End If
        Catch ex As Exception

        End Try
    End Sub
    Sub PrintPreFortmatted_Setup()
     
        Try
            ' Inches become twips at 1440 per inch, so 0.25 gives 360. Text that is not a number
            ' throws here, and the outer handler logs it.
            Mleft = CDbl(txtMarginLeft.Text) * 1440
            Mtop = CDbl(txtMarginTop.Text) * 1440
            Dim _frm As New Form
            Try
                Dim _namepdf As String = treenode.Text & namelink
                If AllCopyExceptA.Checked = False Then
                    FormMain.pbTaskProgress.Maximum = 100
                    startprocessoutfrmmain()
                    If RadioFilledIn.Checked = True Then
                    ElseIf RadioBlank.Checked = True Then

                    ElseIf RadioPreformatted.Checked = True Then
                        Dim P As New Printing.Compatibility.VB6.Printer
                        P.CurrentX = 2
                        ' This flag is set only while ARecordPDF runs and is cleared right after.
                        Pre_Formatted = True
                        Dim dsA As New DataSet
                        ' Joins Filer, Recipient and the table named by the tree node. The node's
                        ' Name supplies the form ID and its parent's Name supplies the recipient
                        ' ID.
                        sql = "Select * From Filer As F, Recipient As R, " & treenode.Text & " Where F.IDFILER=R.IDFILER And F.IDFILER=[" & treenode.Text & "].IDFILER And [" & treenode.Text & "].IDFORM=" & treenode.Name & " And R.IDRECIPIENT=" & treenode.Parent.Name
                        FillData(dsA, sql)
                        ARecordPDF(dsA, _namepdf, 0)
                        Pre_Formatted = False

                    End If
                    ' For example, node text "W2" with suffix "_CB" reads W2_CB0.pdf and writes
                    ' the watermarked FormW2_CB.pdf.
                    sourcefile = Application.StartupPath & "\Databases\" & _namepdf & "0.pdf"
                    outfile = Application.StartupPath & "\Databases\" & "Form" & _namepdf & ".pdf"
                    AddWatermarkText(sourcefile, outfile, watermarkText, Nothing, 150.0F, Nothing, 0.6F, 45.0F)
                    PerformTask(FormMain.pbTaskProgress.Value)
                    _namepdf = "Form" & _namepdf
                    call_ThreadPrint()

                ElseIf AllCopyExceptA.Checked = True Then
                    If ComboBoxCopys.Items.Count > 3 Then
                        ' A larger progress range is used when the copy list has more than three
                        ' entries.
                        FormMain.pbTaskProgress.Maximum = 500
                    Else
                        FormMain.pbTaskProgress.Maximum = 200
                    End If
                    startprocessoutfrmmain()
                    If RadioPreformatted.Checked = True Then

                    End If
                    sourcefile = Application.StartupPath & "\Databases\" & "SolleRex.pdf"
                    outfile = Application.StartupPath & "\Databases\" & "Form" & namefrm & ".pdf"
                    AddWatermarkText(sourcefile, outfile, watermarkText, Nothing, 150.0F, Nothing, 0.6F, 45.0F)
                    PerformTask(FormMain.pbTaskProgress.Value)
                    _namepdf = "Form" & namefrm
                    call_ThreadPrint()

                End If
                finishprocessoutmain()
            Catch ex As Exception
                ' Rethrown so the outer handler resets the progress display and logs the error. No
                ' message is shown to the user.
                Throw
            End Try
        Catch ex As Exception
            finishprocessoutmain()
            Write_Error(Now & " ;FormPrinterSetup.PrintPreFortmatted_Setup() ; " & ex.Message)
        End Try

    End Sub
    Private Sub RadioPreformatted_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioPreformatted.CheckedChanged
        Try
            ComboName.Items.Clear()
            ComboPrint()
            ' The second printer, or the only one when just one is installed.
            ComboName.SelectedIndex = Math.Min(1, ComboName.Items.Count - 1)
        Catch ex As Exception

        End Try
    End Sub
End Class
