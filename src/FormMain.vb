' Runs the main window of the filing program. Menu and toolbar handlers drive a tree of filer,
' recipient and form nodes on the left and the screen hosted in SplitFrm.Panel2 on the right. Most
' of the work goes to the shared ObjFrm object, whose treenode, IDFile, IDRecip and W3_1096 fields
' carry the current selection from one handler to the next, so each handler sets them before it
' calls ObjFrm or a Show... helper. A node's ImageIndex tells the handlers what it is: 0 is the
' Welcome node, 1 a filer, 2 a recipient and 3 a form. Most handlers catch their errors and log
' them with ObjFrm.Write_Error, so a failed action leaves the window open.
Imports SolleRex.ExcelObjectExtension
Imports System.Threading
Imports System.Net.Mail 'it for email
Imports DataAccessLayer
Imports SolleRex.SendEmailTransmittal
Imports Microsoft.Office.Interop
Imports Microsoft.Office.Core
Imports System.Data.OleDb
Imports System.Runtime.InteropServices

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FormMain
    Inherits System.Windows.Forms.Form

    Private con As New OleDbConnection
    ''' <summary>
    ''' The database file sits next to the executable. Field initializers run in declaration order,
    ''' so this path is set before conn is built from it. Changing the field later does not move
    ''' conn.
    ''' </summary>
    Public stringpathdatabase As String = Application.StartupPath & "\W21099s.dat"
    Public conn As New ConnectDatabase(stringpathdatabase)

    ' HH_DISPLAY_TOC = 1     ' for using TOC selection 
    Private Const HH_DISPLAY_TOC As Short = &H1S

    ''' <summary>
    ''' Binds the ANSI HtmlHelp entry of hhctrl.ocx. VBByRefStr passes the help file path as a
    ''' writable ANSI buffer. The Integer return value is not read by HelpToolStripMenuItem_Click.
    ''' </summary>
    <DllImport("hhctrl.ocx", ExactSpelling:=True, EntryPoint:="HtmlHelpA", _
     SetLastError:=True, CharSet:=CharSet.Ansi)> _
    Private Shared Function HTMLHelp_BaseCall(ByVal hWnd As Integer, _
         <MarshalAs(UnmanagedType.VBByRefStr)> ByRef lpHelpFile As String, _
           ByVal wCommand As Integer, _
           ByVal dwData As Integer) As Integer
    End Function

    ''' <summary>
    ''' The form screen that ShowSummaryForm hands to DisplayForm and ShowInformationFiler right
    ''' after ShowFormOnTree.
    ''' </summary>
    Dim f As Form
    Dim idForm As Long

    Public Sub New()
        InitializeComponent()
    End Sub

    #Region " Windows Form Designer generated code "

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Finally makes the base Dispose run even when disposing a component throws.
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

#End Region
#Region " Code to operate the form "
    Friend WithEvents Publication42007W2EfilingToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

    ' Pages the Help and EFile link items open. The AccuWage and FIRE addresses are the ones the
    ' transmitter screens tell the user to visit (FormTransmitter2, FormTransmitter).
    Private Const URL_ACCUWAGE As String = "http://www.ssa.gov/employer/accuwage/"
    Private Const URL_FIRE As String = "http://fire.irs.gov"
    Private Const URL_BSO As String = "http://www.socialsecurity.gov/bso/bsowelcome.htm"
    Private Const URL_4419 As String = "http://www.irs.gov/pub/irs-pdf/f4419.pdf"
    Private Const URL_8809 As String = "http://www.irs.gov/pub/irs-pdf/f8809.pdf"
    Private Const URL_DOPDF As String = "http://www.dopdf.com"
    Private Const URL_PRIMOPDF As String = "http://www.primopdf.com"
    Private Const URL_PDF995 As String = "http://www.pdf995.com"
    ' Width of the tree panel when AutoHide TreeView has folded it to a strip, and when shown.
    Private Const TREE_STRIP As Integer = 8
    ''' <summary>
    ''' SplitFrm_MouseDown treats any splitter distance above TREE_STRIP as a shown tree, so these
    ''' two values must stay apart.
    ''' </summary>
    Private Const TREE_WIDTH As Integer = 179

    ''' <summary>
    ''' Presses the first of the named buttons found on the screen shown in Panel2. New filers and
    ''' recipients are shown as new instances, so Save, Reset and Recalculate act on this screen,
    ''' not on a default instance.
    ''' </summary>
    Private Sub ClickHosted(ByVal ParamArray names() As String)
        ' With nothing hosted there is no button to press.
        If SplitFrm.Panel2.Controls.Count = 0 Then Exit Sub
        For Each name As String In names
            ' Controls(0) is the hosted screen, and Find with True searches all nested containers
            ' by control Name. Example: Save passes Save_Filer then Save. The filer screen matches
            ' the first name; a recipient screen has no Save_Filer, so its Save button is pressed.
            Dim found() As Control = SplitFrm.Panel2.Controls(0).Controls.Find(name, True)
            ' A control that has the name but is not a Button is passed over, and the next name is
            ' tried. The loop stops at the first press, so at most one button is clicked.
            If found.Length > 0 AndAlso TypeOf found(0) Is Button Then
                CType(found(0), Button).PerformClick()
                Exit Sub
            End If
        Next
    End Sub

    ''' <summary>
    ''' True when a saved filer is open in the tree (node 1, after the Welcome node).
    ''' </summary>
    Private Function FilerOpen() As Boolean
        ' With only the Welcome node, Count is 1. A node 1 named "-1" also counts as not open. The
        ' message is shown here, so callers just exit.
        If TreeView.Nodes.Count > 1 AndAlso TreeView.Nodes(1).Name <> "-1" Then Return True
        MsgBox("Please open or create a Filer first!")
        Return False
    End Function

    ''' <summary>
    ''' Sets namefrm to the form ShowFormOnTree opens: W3, 1096 or 8935T in summary-form mode,
    ''' otherwise the selected form node's text.
    ''' </summary>
    Sub Getnamefrm()
        ' Strips "Form" from the mode: FormW3 gives W3, Form1096 gives 1096 and Form8935T gives
        ' 8935T. If neither branch applies, namefrm keeps its earlier value.
        If ObjFrm.W3_1096 <> "" Then
            ObjFrm.namefrm = Replace(ObjFrm.W3_1096, "Form", "")
        ElseIf ObjFrm.treenode.ImageIndex = 3 Then
            ObjFrm.namefrm = ObjFrm.treenode.Text
        End If
    End Sub

    Private Sub OpenLink(ByVal url As String)
        Try
            ' A URL given to Process.Start opens in the default browser. If that fails, the
            ' address is logged and then shown so the user can type it in.
            Process.Start(url)
        Catch ex As Exception
            Call ObjFrm.Write_Error(Now() & " ;" & "FormMain.OpenLink()" & " ; " & ex.Message)
            MsgBox("Please go to " & url)
        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds the tree of the open filer, or leaves only the Welcome node. Also called from
    ''' TreeView_Click's Catch and from FormTransmitter2, so it never throws.
    ''' </summary>
    Public Sub FrefeshTreeviewToolStrip_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FrefeshTreeviewToolStrip.Click
        Try
            ' The same test as FilerOpen, but without its message, because this runs from other
            ' handlers and error paths.
            If TreeView.Nodes.Count > 1 AndAlso TreeView.Nodes(1).Name <> "-1" Then
                ' ShowTreeView rebuilds the nodes, so the node ObjFrm.treenode points to is
                ' selected again afterwards.
                ObjFrm.ShowTreeView()
                TreeView.SelectedNode = ObjFrm.treenode
                lblForm.Text = "Filer:  " & TreeView.Nodes(1).Text
            Else
                ' Puts back a lone Welcome node named "-1" with image 0, which is the state
                ' FilerOpen reads as no filer open.
                TreeView.Nodes.Clear()
                TreeView.Nodes.Add("-1", "Welcome ! ", 0, 0)
            End If
        Catch ex As Exception
            Call ObjFrm.Write_Error(Now() & " ;" & "FormMain.FrefeshTreeviewToolStrip_Click()" & " ; " & ex.Message)
        End Try
    End Sub

    Private Sub NewFilerToolStrip_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewFilerToolStrip.Click, NewFilerCtrlNToolStripMenuItem.Click
        Try
            ' Clears the summary-form mode so Getnamefrm does not pick W3, 1096 or 8935T for the
            ' new filer.
            ObjFrm.W3_1096 = ""
            ObjFrm.NewFiler_Click()
            ' The filer node that NewFiler_Click provides becomes the current node, so later
            ' handlers act on it.
            ObjFrm.treenode = ObjFrm.node1
            TreeView.SelectedNode = ObjFrm.treenode
            ' Empty, so the new filer's EIN/SSN always goes through the duplicate check.
            ObjFrm.Filereinssn = ""
            ObjFrm.anGroupCopies()
            ' Save_Filer enables these again once the filer is stored.
            AddRecipientToolStrip.Enabled = False
            AddFormToolStrip.Enabled = False
            ' The current screen is cleared before the filer screen is shown. Every handler here
            ' that replaces the Panel2 screen keeps this order.
            SetNothingForm()
            ShowFormFiler()
        Catch ex As Exception
            Call ObjFrm.Write_Error(Now() & " ;" & "FormMain.NewFilerToolStrip_Click()" & " ; " & ex.Message)
        End Try
    End Sub

    Private Sub CloseFilterCtrlWToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseFilterCtrlWToolStripMenuItem.Click
        Try
            ' Back to the no-filer state: no summary mode, a Welcome-only tree, and IDFile set to
            ' 0. Because treenode now points at the Welcome node, AddFormToolStrip_Click sees
            ' ImageIndex 0 and refuses.
            ObjFrm.W3_1096 = ""
            TreeView.Nodes.Clear()
            ObjFrm.treenode = TreeView.Nodes.Add("-1", "Welcome ! ", 0, 0)
            ObjFrm.IDFile = 0
            ObjFrm.CloseCurrentForm()
            SetNothingForm()
            AddFormToolStrip.Enabled = False
            AddFormsToolStripMenuItem.Enabled = False
            lblForm.Text = "Form:  "
        Catch ex As Exception
            Call ObjFrm.Write_Error(Now() & " ;" & "FormMain.CloseFilterCtrlWToolStripMenuItem_Click()" & " ; " & ex.Message)
        End Try
    End Sub

    Private Sub CloseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseToolStripMenuItem.Click
        ObjFrm.CloseCurrentForm()
    End Sub

    Private Sub SaveToolStrip_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveToolStrip.Click, SaveCtrlSPToolStripMenuItem.Click
        ClickHosted("Save_Filer", "Save")
    End Sub

    Private Sub ResetFormToolStrip_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ResetFormToolStrip.Click, ResetFormToolStripMenuItem.Click
        ClickHosted("Reset_Filer", "Reset")
    End Sub

    Private Sub RecalculateToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RecalculateToolStripMenuItem.Click
        ClickHosted("recalculate")
    End Sub

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()
    End Sub

    Public Sub AddRecipientToolStrip_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddRecipientToolStrip.Click, AddRecipientToolStripMenuItem.Click
        Try
            ' A recipient can only be added under an open filer, which is node 1.
            If Not FilerOpen() Then Exit Sub
            ObjFrm.W3_1096 = ""
            ObjFrm.anGroupCopies()
            ObjFrm.treenode.BackColor = Color.AliceBlue
            ' Named -1 until saved: ShowFormRecipient then shows a new, empty entry screen, and
            ' FrmRecipientDataEntries.Save_Click inserts the recipient and renames the node.
            ObjFrm.treenode = TreeView.Nodes(1).Nodes.Add("-1", "New Recipient", 2, 2)
            TreeView.SelectedNode = ObjFrm.treenode
            ObjFrm.treenode.EnsureVisible()
            ' Save_Click of the recipient screen enables it again.
            AddFormToolStrip.Enabled = False
            SetNothingForm()
            ShowFormRecipient()
        Catch ex As Exception
            Call ObjFrm.Write_Error(Now() & " ;" & "FormMain.AddRecipientToolStrip_Click()" & " ; " & ex.Message)
        End Try
    End Sub

    Public Sub AddFormToolStrip_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddFormToolStrip.Click, AddFormsToolStripMenuItem.Click
        Try
            ' A filer or Welcome node names no recipient. A node with no children, such as a filer
            ' without recipients or the Welcome node, gets the Create message, and a filer that
            ' has recipients gets the Choose message.
            If ObjFrm.treenode.ImageIndex = 1 Or ObjFrm.treenode.ImageIndex = 0 Then
                If ObjFrm.treenode.Nodes.Count < 1 Then
                    MsgBox("Please Create A Recipient!")
                Else
                    MsgBox("Please choose A Recipient you want to add!")
                End If
                Exit Sub
            End If
            ' A form node adds to its recipient.
            If ObjFrm.treenode.ImageIndex = 3 Then
                ObjFrm.IDRecip = ObjFrm.treenode.Parent.Name
            Else
                ' An unsaved recipient has no ID, so a form cannot be linked to it yet.
                If ObjFrm.treenode.Name = "-1" Then
                    MsgBox("Please save the Recipient first!")
                    Exit Sub
                End If
                ObjFrm.IDRecip = ObjFrm.treenode.Name
            End If
            ObjFrm.W3_1096 = ""
            ' NoCheck runs before ShowDialog, and the dialog is modal, so it reads the IDRecip set
            ' above while the main window waits.
            FormAddForm.NoCheck()
            FormAddForm.ShowDialog()
        Catch ex As Exception
            Call ObjFrm.Write_Error(Now() & " ;" & "FormMain.AddFormToolStrip_Click()" & " ; " & ex.Message)
        End Try
    End Sub

    Private Sub FindRecipientToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FindRecipientToolStripMenuItem.Click
        Try
            If Not FilerOpen() Then Exit Sub
            ' Spaces and dashes are dropped, so "123-45-6789" becomes "123456789". An empty entry
            ' or Cancel gives "" and stops here.
            Dim str As String = Replace(Trim(InputBox("Enter the Recipient's SSN or EIN:", "Find Recipient")), "-", "")
            If str = "" Then Exit Sub
            ' The shared recipient screen shows its number in the plain box, as TreeView_Click does.
            FrmRecipientDataEntries.EIN_SSN.Visible = True
            FrmRecipientDataEntries.EIN_SSN1.Visible = False
            ' Recipient nodes show the SSN as 123-45-6789, or the EIN as 12-3456789.
            If ObjFrm.SearchNode(ObjFrm.changeEIN_out(str), TreeView) = 1 Then
                ObjFrm.goto_SSn(ObjFrm.changeEIN_out(str))
            Else
                ObjFrm.goto_SSn(ObjFrm.changeSSN_out(str))
            End If
        Catch ex As Exception
            Call ObjFrm.Write_Error(Now() & " ;" & "FormMain.FindRecipientToolStripMenuItem_Click()" & " ; " & ex.Message)
        End Try
    End Sub

    Private Sub SearchRecipientTooltrip_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SearchRecipientTooltrip.Click
        Try
            If Not FilerOpen() Then Exit Sub
            ObjFrm.anGroupCopies()
            ' OK shows the shared recipient screen; its number goes in the plain box.
            FrmRecipientDataEntries.EIN_SSN.Visible = True
            FrmRecipientDataEntries.EIN_SSN1.Visible = False
            ' The list screen is hosted first and then filled by ShowListRecipient.
            ObjFrm.ShowForm(FormListEmployee)
            FormListEmployee.ShowListRecipient()
            lblForm.Text = "Filer:  " & TreeView.Nodes(1).Text & "   Search Recipient"
        Catch ex As Exception
            Call ObjFrm.Write_Error(Now() & " ;" & "FormMain.SearchRecipientTooltrip_Click()" & " ; " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Deletes what is selected: a filer in the filer list, or the filer, recipient or form node
    ''' selected in the tree, after a confirmation.
    ''' </summary>
    Private Sub DeleteToolStrip_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteToolStrip.Click, DeleteToolStripMenuItem.Click
        Try
            ' While the filer list is hosted, Delete acts on the filer picked in that list, even
            ' if a filer is open in the tree.
            If SplitFrm.Panel2.Controls.Count > 0 AndAlso SplitFrm.Panel2.Controls(0).Name = FormListPayer.Name Then
                FormListPayer.delete_Click(sender, e)
                Exit Sub
            End If
            If Not FilerOpen() Then Exit Sub
            Dim node As TreeNode = ObjFrm.treenode
            ' The Welcome node (image 0) and unsaved nodes named "-1" have nothing stored to
            ' delete.
            If node.ImageIndex < 1 Or node.Name = "-1" Then
                MsgBox("Please choose a Filer, Recipient or Form to delete!")
                Exit Sub
            End If
            ' Any answer but Yes, including closing the box, cancels.
            If MsgBox("This action cannot be reversed!" & vbCrLf & "Delete " & node.Text & " and everything under it?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Warning!!!") <> MsgBoxResult.Yes Then Exit Sub

            SetNothingForm()
            ' DeleteFiler must use IDFile before the close handler sets it to 0. The filer list is
            ' then shown so another filer can be opened.
            If node.ImageIndex = 1 Then
                ObjFrm.DeleteFiler(ObjFrm.IDFile)
                CloseFilterCtrlWToolStripMenuItem_Click(sender, e)
                ObjFrm.ShowForm(FormListPayer)
                FormListPayer.ShowListPayer()
                lblForm.Text = "Formview:  "
            ElseIf node.ImageIndex = 2 Then
                ' DeleteRecip removes only the links and the recipient, so the recipient's forms
                ' go first; DeleteForm also brings the W3 and 1096 totals down.
                For Each frmnode As TreeNode In node.Nodes
                    ' Each form node becomes the current node before its DeleteForm call. The loop
                    ' only reads node.Nodes and removes nothing, so it can walk the collection
                    ' safely.
                    ObjFrm.treenode = frmnode
                    ObjFrm.DeleteForm(frmnode.Text)
                Next
                ' A recipient node's Name holds its ID, as AddFormToolStrip_Click also relies on.
                ObjFrm.DeleteRecip(node.Name)
                ObjFrm.treenode = node
                ObjFrm.CloseCurrentForm()
                ' The tree is rebuilt rather than edited, so the removed recipient and its forms
                ' go away with it.
                FrefeshTreeviewToolStrip_Click(sender, e)
            Else
                ' A single form is removed from the tree directly, its recipient becomes current,
                ' and the recipient screen is shown again.
                ObjFrm.DeleteForm(node.Text)
                ObjFrm.treenode = node.Parent
                node.Remove()
                TreeView.SelectedNode = ObjFrm.treenode
                ObjFrm.CloseCurrentForm()
                ShowFormRecipient()
            End If
        Catch ex As Exception
            Call ObjFrm.Write_Error(Now() & " ;" & "FormMain.DeleteToolStrip_Click()" & " ; " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Shows the filer's W3, 1096 or 8935-T (mode FormW3, Form1096 or Form8935T) when the filer
    ''' has a form it sums up (code W2, 1096 or 8935 for checkHaveForm).
    ''' </summary>
    Private Sub ShowSummaryForm(ByVal mode As String, ByVal code As String)
        Try
            If Not FilerOpen() Then Exit Sub
            ' Example: mode FormW3 with no W2 forms gives "This Filer has no form for Form W3!".
            If ObjFrm.checkHaveForm(code) = False Then
                MsgBox("This Filer has no form for " & Replace(mode, "Form", "Form ") & "!")
                Exit Sub
            End If
            ' Only the W3 has its totals recomputed from the filer's W2 forms before it is shown.
            If mode = "FormW3" Then ObjFrm.update_w3formw2(ObjFrm.IDFile)
            SetNothingForm()
            ' The mode must be set before ShowFormOnTree, because Getnamefrm turns it into the
            ' form name, for example FormW3 into W3.
            ObjFrm.W3_1096 = mode
            ShowFormOnTree()
            ' The form is filled first, and then the filer's own details are filled in.
            ObjFrm.DisplayForm(f, ObjFrm.IDFile)
            ObjFrm.ShowInformationFiler(f, ObjFrm.IDFile)
            ' Only the 8935-T screen gets this extra step.
            If mode = "Form8935T" Then ObjFrm.enable_copy_W2_1096()
        Catch ex As Exception
            Call ObjFrm.Write_Error(Now() & " ;" & "FormMain.ShowSummaryForm()" & " ; " & ex.Message)
        End Try
    End Sub

    Private Sub W3ToolStrip_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles W3ToolStrip.Click
        ShowSummaryForm("FormW3", "W2")
    End Sub

    Private Sub Form1096ToolStrip_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Form1096ToolStrip.Click
        ShowSummaryForm("Form1096", "1096")
    End Sub

    Private Sub Form8935TToolStrip_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Form8935TToolStrip.Click
        ShowSummaryForm("Form8935T", "8935")
    End Sub

    Private Sub TreeViewToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TreeViewToolStripMenuItem.Click
        ' The click only flips Checked. CheckedChanged does the layout, so it also runs when
        ' AutoHideTreeviewToolStripMenuItem_Click sets Checked.
        TreeViewToolStripMenuItem.Checked = Not TreeViewToolStripMenuItem.Checked
    End Sub

    Private Sub TreeViewToolStripMenuItem_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TreeViewToolStripMenuItem.CheckedChanged
        ' The tree panel collapses when unchecked. lblForm then moves to the left edge, or else 10
        ' pixels past the tree's width.
        SplitFrm.Panel1Collapsed = Not TreeViewToolStripMenuItem.Checked
        If TreeViewToolStripMenuItem.Checked Then
            lblTreeview.Text = "Treeview : (Show)"
            lblForm.Left = TreeView.Width + 10
        Else
            lblTreeview.Text = "Treeview : (Hide)"
            lblForm.Left = 10
        End If
    End Sub

    Private Sub StatusToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StatusToolStripMenuItem.Click
        StatusToolStripMenuItem.Checked = Not StatusToolStripMenuItem.Checked
        StatusBar1.Visible = StatusToolStripMenuItem.Checked
    End Sub

    ''' <summary>
    ''' Folds the tree panel to a thin strip; a click on the splitter bar (SplitFrm_MouseDown)
    ''' then shows or folds it again.
    ''' </summary>
    Private Sub AutoHideTreeviewToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AutoHideTreeviewToolStripMenuItem.Click
        AutoHideTreeviewToolStripMenuItem.Checked = Not AutoHideTreeviewToolStripMenuItem.Checked
        ' The tree is forced visible, because folding a collapsed panel to a strip would leave
        ' nothing to click.
        TreeViewToolStripMenuItem.Checked = True
        If AutoHideTreeviewToolStripMenuItem.Checked Then
            SplitFrm.SplitterDistance = TREE_STRIP
        Else
            SplitFrm.SplitterDistance = TREE_WIDTH
        End If
    End Sub

    Private Sub SplitFrm_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles SplitFrm.MouseDown
        If AutoHideTreeviewToolStripMenuItem.Checked Then
            ' A click on the splitter flips between the two widths: 179 goes to 8 and 8 goes back
            ' to 179. Without AutoHide the click does nothing here.
            If SplitFrm.SplitterDistance > TREE_STRIP Then
                SplitFrm.SplitterDistance = TREE_STRIP
            Else
                SplitFrm.SplitterDistance = TREE_WIDTH
            End If
        End If
    End Sub

    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Shows the day name, short month, two-digit day and four-digit year, and the time in the
        ' current culture's long pattern, refreshed on every tick.
        StatusBarPanel2.Text = Format(Now, "dddd, MMM dd, yyyy")
        StatusBarPanel3.Text = Now.ToLongTimeString
    End Sub

    Private Sub AboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click
        ' The About screen is hosted like any other screen, through ObjFrm.ShowForm.
        ObjFrm.ShowForm(FormAboutW21009)
    End Sub

    Private Sub HelpToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HelpToolStripMenuItem.Click
        Dim helpfile As String = Application.StartupPath & "\Help.chm"
        Try
            ' Checked first so that a missing file gives a clear message instead of an entry in
            ' the error log.
            If Not IO.File.Exists(helpfile) Then
                MsgBox("The help file " & helpfile & " is not installed.")
                Exit Sub
            End If
            ' HH_DISPLAY_TOC opens the help at its table of contents. The window handle is passed
            ' as a 32-bit value to match the declaration.
            HTMLHelp_BaseCall(Me.Handle.ToInt32, helpfile, HH_DISPLAY_TOC, 0)
        Catch ex As Exception
            Call ObjFrm.Write_Error(Now() & " ;" & "FormMain.HelpToolStripMenuItem_Click()" & " ; " & ex.Message)
            MsgBox("The help could not be opened.")
        End Try
    End Sub

    Private Sub LinkToDownloadAccuWage2007ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LinkToDownloadAccuWage2007ToolStripMenuItem.Click
        OpenLink(URL_ACCUWAGE)
    End Sub

    ''' <summary>
    ''' One handler serves two menu items, and both open the same page.
    ''' </summary>
    Private Sub LinkToInternetFireirsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LinkToInternetFireirsToolStripMenuItem.Click, LinkToDownloadView1099sEfileText2007ToolStripMenuItem.Click
        OpenLink(URL_FIRE)
    End Sub

    Private Sub LinkToInternetToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LinkToInternetToolStripMenuItem.Click
        OpenLink(URL_BSO)
    End Sub

    Private Sub Form4419ApplicationToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Form4419ApplicationToolStripMenuItem.Click
        OpenLink(URL_4419)
    End Sub

    Private Sub Form8809FileExtensionToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Form8809FileExtensionToolStripMenuItem.Click
        OpenLink(URL_8809)
    End Sub

    Private Sub DoPDFToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DoPDFToolStripMenuItem.Click
        OpenLink(URL_DOPDF)
    End Sub

    Private Sub PrimoPDFToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrimoPDFToolStripMenuItem.Click
        OpenLink(URL_PRIMOPDF)
    End Sub

    Private Sub PDF995ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PDF995ToolStripMenuItem.Click
        OpenLink(URL_PDF995)
    End Sub

#End Region


End Class
