Partial Class FormMain

    ''' <summary>
    ''' Print: a form node (or W3, 1096 or 8935-T on screen) gets the single-form dialog, a filer
    ''' or recipient gets the Print Form(s) dialog. Also called from the tree's context menu.
    ''' </summary>
    Friend Sub PrintCurrentFormToolStrip_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintCurrentFormToolStrip.Click, PrintToolStripMenuItem.Click
        Try
            ' Both operands of Or are evaluated, so treenode is read even when W3_1096 is set. A
            ' W3, 1096 or 8935-T screen takes this branch whatever node is selected.
            If ObjFrm.W3_1096 <> "" Or ObjFrm.treenode.ImageIndex = 3 Then
                ' The copy list is prepared into the printer setup's copy combo before the modal
                ' dialog opens. The dialog shows the copies for the current form.
                ObjFrm.Enable_copy()
                ObjFrm.comboCopys(FormPrinterSetup.ComboBoxCopys)
                FormPrinterSetup.TopLevel = True
                FormPrinterSetup.StartPosition = FormStartPosition.CenterScreen
                FormPrinterSetup.ShowDialog()
            ElseIf (ObjFrm.treenode.ImageIndex = 1 Or ObjFrm.treenode.ImageIndex = 2) And ObjFrm.treenode.Name <> "-1" Then
                ' The dialog's check and option state is reset by these three calls on every open,
                ' before ShowDialog.
                FormPrintForm.check()
                FormPrintForm.NoCheck()
                FormPrintForm.showOption()
                FormPrintForm.ShowDialog()
            Else
                ' This is reached for any other node, including the Welcome node and a node with
                ' an unhandled image index.
                MsgBox("Please open a Filer, then choose the Filer, a Recipient or a Form to print", MsgBoxStyle.OkOnly, "Message!!!")
            End If
        Catch ex As Exception
            ' The user sees nothing on failure. One line is logged: a timestamp, the method name
            ' and the message, separated by semicolons.
            Call ObjFrm.Write_Error(Now() & " ;" & "FormMain.PrintCurrentFormToolStrip_Click()" & " ; " & ex.Message)
        End Try
    End Sub

    Private Sub PrintBlankFormToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintBlankFormToolStripMenuItem.Click
        Try
            ' There is no filer or node check here, so a blank form can be printed with nothing
            ' open.
            FormPrintBankForm.ShowDialog()
        Catch ex As Exception
            Call ObjFrm.Write_Error(Now() & " ;" & "FormMain.PrintBlankFormToolStripMenuItem_Click()" & " ; " & ex.Message)
        End Try
    End Sub

#Region "Copies group"

    Private Sub CopyA_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CopyA.Click
        ' Each copy button passes a link suffix and the caption shown. The suffix becomes part of
        ' the PDF copy name in ViewCopy.
        ViewCopy("_CA", "Copy A")
    End Sub

    Private Sub CopyB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CopyB.Click
        ViewCopy("_CB", "Copy B")
    End Sub

    Private Sub CopyC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CopyC.Click
        ViewCopy("_CC", "Copy C")
    End Sub

    Private Sub CopyD_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CopyD.Click
        ViewCopy("_CD", "Copy D")
    End Sub

    Private Sub Copy1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Copy1.Click
        ViewCopy("_C1", "Copy 1")
    End Sub

    Private Sub Copy2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Copy2.Click
        ViewCopy("_C2", "Copy 2")
    End Sub

    Private Sub ThreeUp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ThreeUp.Click
        ViewCopy("_3UP", "3UP")
    End Sub

    Private Sub FourUp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FourUp.Click
        ViewCopy("_4UP", "4UP")
    End Sub

    ''' <summary>
    ''' Shows one copy of the form on screen, filled with its record (FormViewCopy), and
    ''' preselects that copy for printing.
    ''' </summary>
    Private Sub ViewCopy(ByVal link As String, ByVal caption As String)
        Try
            PrintFrm.copy = caption
            ' Multi-up layouts are keyed by caption, not by link. The PDF name is fixed to "W2"
            ' plus the link, so "3UP" gives "W2_3UP" whatever namefrm holds.
            If caption = "3UP" Or caption = "4UP" Then
                ObjFrm.printcopy(caption & "-")
                ObjFrm.namePDFcopy = "W2" & link
            Else
                ' Single copies go to printcopy as the bare suffix. The PDF name joins the current
                ' form name to it, so namefrm "W2G" with "_CA" gives "W2G_CA".
                ObjFrm.printcopy(link)
                ObjFrm.namePDFcopy = ObjFrm.namefrm & link
            End If
            PrintFrm.namelink = link
            ' PrintFrm.copy, printcopy, namePDFcopy and namelink are all set before showlink,
            ' which runs last.
            ObjFrm.showlink()
        Catch ex As Exception
            Call ObjFrm.Write_Error(Now() & " ;" & "FormMain.ViewCopy()" & " ; " & ex.Message)
        End Try
    End Sub

    Private Sub input_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles input.Click
        Try
            ' W3_1096 is tested before the tree node, so a W3, 1096 or 8935-T screen takes
            ' precedence over the selected node. Any other value with an image index other than 3
            ' does nothing.
            If ObjFrm.W3_1096 = "FormW3" Then
                W3ToolStrip.PerformClick()
            ElseIf ObjFrm.W3_1096 = "Form1096" Then
                Form1096ToolStrip.PerformClick()
            ElseIf ObjFrm.W3_1096 = "Form8935T" Then
                Form8935TToolStrip.PerformClick()
            ElseIf ObjFrm.treenode.ImageIndex = 3 Then
                ShowFormOnTree()
            End If
        Catch ex As Exception
            Call ObjFrm.Write_Error(Now() & " ;" & "FormMain.input_Click()" & " ; " & ex.Message)
        End Try
    End Sub

#End Region

    ''' <summary>
    ''' Help > Instruction: opens Instructions\Ins&lt;item text&gt;.pdf.
    ''' </summary>
    Private Sub Instruction_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ins1096ToolStrip.Click, Ins1099GENToolStrip.Click, Ins1098ToolStripMenuItem.Click, Ins1098CToolStripMenuItem.Click, Ins1098ETToolStripMenuItem.Click, Ins1099ACToolStripMenuItem.Click, Ins1099BToolStripMenuItem.Click, Ins1099CAPToolStripMenuItem.Click, Ins1099DIVToolStripMenuItem.Click, Ins1099GToolStripMenuItem.Click, Ins1099HToolStripMenuItem.Click, Ins1099INTOIDToolStripMenuItem.Click, Ins1099LTCToolStripMenuItem.Click, Ins1099MISCToolStripMenuItem.Click, Ins1099PTRToolStripMenuItem.Click, Ins1099QToolStripMenuItem.Click, Ins1099R5498ToolStripMenuItem.Click, Ins1099SToolStripMenuItem1.Click, Ins1099_5498SSAToolStripMenuItem.Click, Ins8935ToolStrip.Click, InsW2GToolStripMenuItem.Click, InsW2W3ToolStripMenuItem.Click, Publication42007W2EfilingToolStripMenuItem.Click, Publication1220ToolStripMenuItem.Click
        ' The menu item's text is used as the file name part. Renaming an item therefore changes
        ' which PDF opens. There is no Try here, so a failure propagates to the caller.
        ObjFrm.ViewInstruction(CType(sender, ToolStripMenuItem).Text)
    End Sub

End Class
