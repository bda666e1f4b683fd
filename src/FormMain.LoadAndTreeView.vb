' Runs the main window's startup, closing, keyboard shortcuts and its navigation tree of filers,
' recipients and forms. On load, the Login table decides the path: if it has rows, a login form is
' hosted in the right-hand panel and the menus stay locked; if it is empty, the menus unlock and
' the payer list is shown at once. A mouse press on the tree stores the pressed node in
' ObjFrm.treenode, restores the previous node's highlight, builds a context menu for a right
' press, and then calls the click handler. The click handler picks the editor by the node's
' ImageIndex: 0 for welcome, 1 for filer, 2 for recipient and 3 for form. The show helpers host
' one editor in SplitFrm.Panel2 and set the lblForm caption, and form editors are created by
' reflection from the form name; each handler logs errors through ObjFrm.Write_Error with a
' timestamp and its method name instead of raising them.
Imports System.Xml.XPath
Imports System.Data.SqlClient
Imports iTextSharp.text.pdf

Imports iTextSharp
Imports iTextSharp.text.html
Imports System.Threading
Imports System.Data.SqlTypes

Partial Public Class FormMain
    Inherits System.Windows.Forms.Form

    Private Sub FormMain_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try

            SplitFrm.Panel2.Controls.Clear()
            ' Only a logged-in session is asked about a backup, and a set MainUnLoad flag means
            ' that question is already settled, so the close goes ahead.
            If ObjFrm.LoginSucceeded = True Then
                If ObjFrm.MainUnLoad = True Then
                    Me.Close()
                Else

                    Dim MsgBack As String
                    MsgBack = MsgBox("Would you like to backup your data before exiting?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Warning!!!")
                    If MsgBack = vbYes Then
                        ' Cancelling keeps the window open so the backup can run first, and the
                        ' handler returns before the prompt logic finishes.
                        e.Cancel = True
                        SplitFrm.Panel2.Controls.Clear()

                        BackupToolStripMenuItem_Click(sender, e)
                        ' After the dialog, whose FormClosed clears it.
                        ObjFrm.MainUnLoad = True
                        Exit Sub

                    End If

                End If
            End If

        Catch ex As Exception
            Call ObjFrm.Write_Error(Now() & " ;" & "FormMain.FormMain_Closing()" & " ; " & ex.Message)
        End Try
    End Sub

    Private Sub FormMain_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Try
            ' ObjFrm.key is reset on every press and keeps a value only when Enter or Tab is
            ' turned into a Tab in a data-entry form.
            ObjFrm.key = ""
            If e.KeyCode = Keys.Escape Then
                ObjFrm.CloseCurrentForm()
                Exit Sub
            End If

            If e.KeyCode = Keys.F5 Then
                Call FrefeshTreeviewToolStrip_Click(sender, e)
                Exit Sub
            End If

            If SplitFrm.Panel2.Controls.Count > 0 Then

                ' While the payer list, employee list or login form is hosted, every other key
                ' goes to the payer list's click handler. In any other hosted form, Enter and Tab
                ' both move focus to the next control.
                If SplitFrm.Panel2.Controls(0).Name = FormListPayer.Name Or SplitFrm.Panel2.Controls(0).Name = FormListEmployee.Name Or SplitFrm.Panel2.Controls(0).Name = FormLogin.Name Then
                    FormListPayer.ListPayer_Click(sender, e)
                Else
                    If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Tab Then
                        SendKeys.Send("{Tab}")
                        ObjFrm.key = e.KeyData

                    Else
                        ObjFrm.key = ""
                    End If
                End If
            End If


        Catch ex As Exception
            Call ObjFrm.Write_Error(Now() & " ;" & "FormMain.FormMain_KeyDown()" & " ; " & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' The argument is written straight into Enabled for all seven top menus, so True makes them
    ''' usable and False locks them.
    ''' </summary>
    Public Sub LockFunc(ByVal lock As Boolean)

        Me.FileToolStripMenuItem.Enabled = lock
        Me.EditToolStripMenuItem.Enabled = lock
        Me.FormsToolStripMenuItem.Enabled = lock
        Me.ViewToolStripMenuItem.Enabled = lock
        Me.UtilitiesToolStripMenuItem.Enabled = lock
        Me.EfileToolStripMenuItem.Enabled = lock
        Me.RegisterToolStripMenuItem.Enabled = lock

    End Sub

    Private Sub FormMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Cleared first so that FormClosing skips the backup prompt until a login succeeds.
            ObjFrm.LoginSucceeded = False


            TreeView.Nodes.Clear()
            ToolEasy.Enabled = False
            ' The tree label is stretched to the tree's width, and the form caption is placed 10
            ' pixels right of the tree.
            lblTreeview.Size = New Point(TreeView.Size.Width, lblTreeview.Size.Height)
            lblTreeview.BringToFront()
            lblForm.Location = New Point(TreeView.Width + 10, lblForm.Location.Y)
            lblForm.BringToFront()
            GroupLinks.BringToFront()
            StatusToolStripMenuItem.Visible = True

            Me.TreeViewToolStripMenuItem.Checked = True
            Me.AutoHideTreeviewToolStripMenuItem.Checked = False
            Me.StatusToolStripMenuItem.Checked = True
            Me.ToolbarToolStripMenuItem.Enabled = False
            Me.ToolbarToolStripMenuItem.Checked = True

            pbTaskProgress.Value = 0
            pbTaskProgress.Visible = False


            Timer1.Start()

            ' The tree starts with one node keyed "-1" using image 0, and a click on it shows the
            ' about form.
            TreeView.Nodes.Add("-1", "Welcome ! ", 0, 0)
            ' Menus stay locked until the path below is chosen, and only the no-login path unlocks
            ' them.
            Call LockFunc(False)
            Call ObjFrm.anGroupCopies()

            ObjFrm.sql = "select * from Login"
            ObjFrm.FillData(ObjFrm.ds, ObjFrm.sql)
            ToolEasy.Enabled = False

            ' Any row in Login means accounts exist. The login form is then hosted inside the
            ' panel as a child control (TopLevel False), with blank fields, centered, and the
            ' menus stay locked.
            If ObjFrm.ds.Tables(0).Rows.Count > 0 Then

                ObjFrm.frmRe.startup()
                FormLogin.TopLevel = False
                FormLogin.Parent = SplitFrm.Panel2
                FormLogin.UserName.Text = ""
                FormLogin.Password.Text = ""
                FormLogin.UserName.Focus()
                CenterInParent(SplitFrm.Panel2, FormLogin)
                FormLogin.Show()


            Else
                ' With no login rows, startup_First runs when Check_Key is False, or when it is
                ' True and Read_InFo_Registry is True, and each of these cases writes "False"
                ' back. Otherwise the regular startup runs.
                If ObjFrm.Check_Key = True Then
                    If ObjFrm.Read_InFo_Registry = True Then
                        ObjFrm.frmRe.startup_First()
                        ObjFrm.Wrire_InFo_Registry("False")
                    Else
                        ObjFrm.frmRe.startup()
                    End If
                Else

                    ObjFrm.frmRe.startup_First()
                    ObjFrm.Wrire_InFo_Registry("False")
                End If

                ' This path skips login, so the menus and toolbar are unlocked and the payer list
                ' is shown and filled.
                Call LockFunc(True)
                ToolEasy.Enabled = True
                ObjFrm.ShowForm(FormListPayer)
                FormListPayer.ShowListPayer()
            End If
        Catch ex As Exception
            Call ObjFrm.Write_Error(Now() & " ;" & "FormMain.Formain_Load()" & " ; " & ex.Message)
        End Try



    End Sub

    Public Sub CenterInParent(ByVal parent As Control,
        ByVal child As Form)

        Try
            Dim x, y As Integer
            Dim objparent As Control = parent
            Dim objchild As Form = child

            ' Assigning to Integer rounds the Double halves. For example, a 600x400 panel and a
            ' 300x250 child give x = 150 and y = 75.
            x = (parent.Width / 2) - (child.Width / 2)
            y = (parent.Height / 2) - (child.Height / 2)

            ' When the panel is shorter than the child, y would be negative (a 200-high panel
            ' gives -25), so the child is pinned to the top instead.
            If SplitFrm.Panel2.Height < child.Height Then
                child.Location = New Point(x, 0)
            Else
                child.Location = New Point(x, y)
            End If
        Catch ex As Exception
            Call ObjFrm.Write_Error(Now() & " ;" & "FormMain.CeterInParent()" & " ; " & ex.Message)
        End Try


    End Sub


    ''' <summary>
    ''' Dropping this reference makes the next ShowFormOnTree create a fresh form instance by
    ''' reflection. Nothing is disposed here.
    ''' </summary>
    Public Sub SetNothingForm()
        If f IsNot Nothing Then
            f = Nothing
        Else
            Exit Sub
        End If


    End Sub

    Private Sub TreeView_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TreeView.Click
        Try

            ' Both markers are cleared before any branch, so a form name or W3_1096 value from an
            ' earlier selection cannot carry into this one.
            ObjFrm.W3_1096 = ""
            ObjFrm.namefrm = ""
            ' A pink node marks an efiled record. The user confirms before it opens, and declining
            ' keeps the node selected and closes the hosted form.
            If ObjFrm.treenode.BackColor = System.Drawing.Color.Pink Then
                ObjFrm.treenode.BackColor = Color.LightGray

                If MsgBox("This record was efiled!" & vbNewLine & "Do you want to open it?", MsgBoxStyle.YesNo + MsgBoxStyle.Information) = MsgBoxResult.No Then

                    Me.TreeView.SelectedNode = ObjFrm.treenode

                    ObjFrm.CloseCurrentForm()
                    Exit Sub
                End If
            End If

            Me.TreeView.SelectedNode = ObjFrm.treenode

            ObjFrm.treenode.BackColor = Color.LightGray

            ' The node's image index decides which toolbar actions are enabled and which editor is
            ' hosted.
            If ObjFrm.treenode.ImageIndex = 0 Then
                NewFilerToolStrip.Enabled = True
                AddFormToolStrip.Enabled = False
                AddFormsToolStripMenuItem.Enabled = False

                AddRecipientToolStrip.Enabled = False
                AddRecipientToolStripMenuItem.Enabled = False
                ' Leaving the form level drops the cached form instance, so returning to a form
                ' node builds a new one.
                SetNothingForm()
                ObjFrm.ShowForm(FormAboutW21009)

            ElseIf ObjFrm.treenode.ImageIndex = 1 Then

                AddFormToolStrip.Enabled = False
                AddFormsToolStripMenuItem.Enabled = False
                AddRecipientToolStrip.Enabled = True
                AddRecipientToolStripMenuItem.Enabled = True
                NewFilerToolStrip.Enabled = True
                ' The filer editor always opens with the first EIN_SSN box visible and the second
                ' hidden.
                FrmFilerDataEntries.EIN_SSN.BackColor = Color.LightCyan
                FrmFilerDataEntries.EIN_SSN1.BackColor = Color.LightCyan
                FrmFilerDataEntries.EIN_SSN.Visible = True
                FrmFilerDataEntries.EIN_SSN1.Visible = False
                SetNothingForm()

                ' The node's Name is used as the filer ID, and ShowFormFiler reads the same node.
                ObjFrm.IDFile = ObjFrm.treenode.Name
                ShowFormFiler()
                FrmFilerDataEntries.EIN_SSN.Focus()


            ElseIf ObjFrm.treenode.ImageIndex = 2 Then

                AddFormToolStrip.Enabled = True
                AddFormsToolStripMenuItem.Enabled = True
                AddRecipientToolStrip.Enabled = True
                AddRecipientToolStripMenuItem.Enabled = True
                NewFilerToolStrip.Enabled = True
                FrmRecipientDataEntries.EIN_SSN.BackColor = Color.LightCyan
                FrmRecipientDataEntries.EIN_SSN1.BackColor = Color.LightCyan
                FrmRecipientDataEntries.EIN_SSN.Visible = True
                FrmRecipientDataEntries.EIN_SSN1.Visible = False
                ' The recipient node's Name becomes IDRecip, which ShowFormOnTree later passes on
                ' when a form under it is opened.
                ObjFrm.IDRecip = ObjFrm.treenode.Name
                Call ObjFrm.anGroupCopies()

                AddFormToolStrip.Enabled = True
                ShowFormRecipient()


                FrmRecipientDataEntries.EIN_SSN.Focus()

            ElseIf ObjFrm.treenode.ImageIndex = 3 Then


                AddFormToolStrip.Enabled = True
                AddFormsToolStripMenuItem.Enabled = True
                AddRecipientToolStrip.Enabled = True
                AddRecipientToolStripMenuItem.Enabled = True
                NewFilerToolStrip.Enabled = True
                ' A form node's parent is its recipient, so IDRecip comes from the parent. The
                ' node text supplies the form name that selects the form class.
                idForm = ObjFrm.treenode.Name
                ObjFrm.IDRecip = ObjFrm.treenode.Parent.Name
                ObjFrm.namefrm = ObjFrm.treenode.Text
                ShowFormOnTree()


            End If


            ' Any completed navigation clears MainUnLoad, so the next window close asks about a
            ' backup again.
            ObjFrm.MainUnLoad = False

        Catch ex As Exception

            Call ObjFrm.Write_Error(Now() & " ;" & "FormMain.Treeview_Click()" & " ; " & ex.Message)
            ' After a failure, the tree is reloaded through the F5 handler.
            Call FrefeshTreeviewToolStrip_Click(sender, e)
        End Try
    End Sub

    Private Sub TreeView_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TreeView.MouseDown
        Try
            ' A press below the last node hits no node and keeps the current one.
            If TreeView.GetNodeAt(e.X, e.Y) Is Nothing Then Exit Sub

            Call ObjFrm.anGroupCopies()
            ' The previous node's highlight is restored before the new node is taken. A node that
            ' was pink when selected returns to pink, and any other returns to AliceBlue.
            ObjFrm.node1.BackColor = Color.AliceBlue

            If ObjFrm.colorchoose.Name = "Pink" Then
                ObjFrm.treenode.BackColor = Color.Pink
            Else
                ObjFrm.treenode.BackColor = Color.AliceBlue
            End If



            ObjFrm.treenode = TreeView.GetNodeAt(e.X, e.Y)
            ' The new node's original color is saved so that the next press can restore it.
            ObjFrm.colorchoose = ObjFrm.treenode.BackColor

            ' A right press builds a menu for the node type: Add Recipient for a filer, Add Form
            ' for a recipient, and Add Form plus Print Form for a form.
            ' ContextMenuStrip_ItemClicked reads these items back by position.
            If e.Button = Windows.Forms.MouseButtons.Right Then

                If ObjFrm.treenode.ImageIndex = 0 Then
                    ContextMenuStrip.Items.Clear()
                    ContextMenuStrip.AutoClose = True
                ElseIf ObjFrm.treenode.ImageIndex = 1 Then
                    ContextMenuStrip.Items.Clear()
                    ContextMenuStrip.Items.Add("Add Recipient")

                    ContextMenuStrip.Show()

                    ObjFrm.treenode.ContextMenuStrip = ContextMenuStrip
                ElseIf ObjFrm.treenode.ImageIndex = 2 Then
                    ContextMenuStrip.Items.Clear()
                    ContextMenuStrip.Items.Add("Add Form")

                    ContextMenuStrip.Show()


                    ObjFrm.treenode.ContextMenuStrip = ContextMenuStrip
                ElseIf ObjFrm.treenode.ImageIndex = 3 Then
                    ContextMenuStrip.Items.Clear()
                    ContextMenuStrip.Items.Add("Add Form")
                    ContextMenuStrip.Items.Add("Print Form")

                    ContextMenuStrip.Show()


                    ObjFrm.treenode.ContextMenuStrip = ContextMenuStrip
                Else
                    ContextMenuStrip.Hide()

                End If
            End If

            ' Both buttons end in the click handler, so a right press also opens the node's
            ' editor.
            Call TreeView_Click(sender, e)

        Catch ex As Exception

            Call ObjFrm.Write_Error(Now() & " ;" & "FormMain.Treeview_MpuseDown()" & " ; " & ex.Message)
            ContextMenuStrip.Hide()
        End Try
    End Sub
    Sub ShowFormFiler()
        Try
            ' A node named -1 gets a new, empty FrmFilerDataEntries instance captioned "New
            ' Filer!". Any other name loads that filer's data into the default instance.
            If ObjFrm.treenode.Name = -1 Then
                Dim frm As New FrmFilerDataEntries
                ObjFrm.ShowForm(frm)
                lblForm.Text = "New Filer!"
            Else
                ObjFrm.ShowForm(FrmFilerDataEntries)

                ObjFrm.ShowInformationFiler(FrmFilerDataEntries, ObjFrm.treenode.Name)

                lblForm.Text = "Filer: " & ObjFrm.treenode.Text

            End If

        Catch ex As Exception
            Call ObjFrm.Write_Error(Now() & " ;" & "FormMain.SHowFormFiler()" & " ; " & ex.Message)
        End Try

    End Sub
    Sub ShowFormRecipient()
        Dim Form As String
        Try


            ' For an existing recipient, the default FrmRecipientDataEntries is hosted again only
            ' when it is not already the panel's first control. Every branch then loads the data
            ' for the node's name.
            If ObjFrm.treenode.Name <> -1 Then
                If ObjFrm.treenode.ImageIndex = 2 Then

                    If SplitFrm.Panel2.Controls.Count > 0 Then
                        If SplitFrm.Panel2.Controls(0) Is FrmRecipientDataEntries Then
                            ObjFrm.ShowInformationRecipient(ObjFrm.treenode.Name)
                        Else

                            ObjFrm.ShowForm(FrmRecipientDataEntries)
                            ObjFrm.ShowInformationRecipient(ObjFrm.treenode.Name)
                        End If

                    Else
                        ObjFrm.ShowForm(FrmRecipientDataEntries)
                        ObjFrm.ShowInformationRecipient(ObjFrm.treenode.Name)
                    End If

                Else
                    ObjFrm.ShowForm(FrmRecipientDataEntries)
                    ObjFrm.ShowInformationRecipient(ObjFrm.treenode.Name)

                End If



                ' The caption joins the parent filer's text with the node's tooltip and text.
                Form = "Filer:  " & ObjFrm.treenode.Parent.Text & "   Recipient:  " & ObjFrm.treenode.ToolTipText & " - " & ObjFrm.treenode.Text


                lblForm.Text = Form
            Else
                Dim frm As New FrmRecipientDataEntries

                ObjFrm.ShowForm(frm)

                ' A new recipient's caption takes the filer from TreeView.Nodes(1), the second
                ' root node.
                lblForm.Text = "Filer:  " & TreeView.Nodes(1).Text & "  New Recipient:  "

            End If

        Catch ex As Exception
            Call ObjFrm.Write_Error(Now() & " ;" & "FormMain.ShowFormRecipient()" & " ; " & ex.Message)

        End Try

    End Sub
    Sub ShowFormOnTree()
        Try
            Dim value As String = ""
            Dim f1 As New Form
            Getnamefrm()
            ' Builds the form class name from the form name: "1099-MISC" becomes "Frm1099MISC",
            ' loaded as type "SolleRex.Frm1099MISC". A count of -1 removes every hyphen.
            f1.Name = "Frm" & Replace(ObjFrm.namefrm, "-", "", 1, -1, CompareMethod.Text)
            ' There are three cases. If no instance is cached, one is created. If the cached
            ' instance's Name differs from the wanted one, it is disposed and a new one is
            ' created. If the names match, the instance is reused.
            If f Is Nothing Then
                value = "SolleRex." & f1.Name
                If value.Length > 0 Then
                    ' Assembly.GetType returns Nothing for an unknown name, and CreateInstance
                    ' then throws, which the outer Catch logs.
                    Dim t As Type = Me.GetType.Assembly.GetType(value)
                    Dim o As Object = Activator.CreateInstance(t)
                    f = CType(o, Form)
                    ObjFrm.ShowForm(f)
                    ObjFrm.ShowInformationForm(f, idForm, ObjFrm.IDFile, ObjFrm.IDRecip)


                End If
            ElseIf f1.Name <> f.Name Then

                f.Dispose()
                f1.Name = "Frm" & Replace(ObjFrm.namefrm, "-", "", 1, -1, CompareMethod.Text)
                value = "SolleRex." & f1.Name
                If value.Length > 0 Then
                    Dim t As Type = Me.GetType.Assembly.GetType(value)
                    Dim o As Object = Activator.CreateInstance(t)
                    f = CType(o, Form)
                    ObjFrm.ShowForm(f)
                    ObjFrm.ShowInformationForm(f, idForm, ObjFrm.IDFile, ObjFrm.IDRecip)
                End If



            Else

                If SplitFrm.Panel2.Controls.Count >= 1 Then
                    If SplitFrm.Panel2.Controls(0).Name = f.Name Then


                        ' If showing the panel control with that key fails, the form is hosted
                        ' again through ShowForm. The data is loaded afterwards either way.
                        Try
                            SplitFrm.Panel2.Controls(f.Name).Show()
                        Catch ex As Exception
                            ObjFrm.ShowForm(f)
                        End Try

                        ObjFrm.ShowInformationForm(f, idForm, ObjFrm.IDFile, ObjFrm.IDRecip)

                    Else
                        ObjFrm.ShowForm(f)
                        ObjFrm.ShowInformationForm(f, idForm, ObjFrm.IDFile, ObjFrm.IDRecip)

                    End If
                Else
                    ObjFrm.ShowForm(f)
                    ObjFrm.ShowInformationForm(f, idForm, ObjFrm.IDFile, ObjFrm.IDRecip)
                End If



            End If

            ObjFrm.Enable_copy()
            GroupLinks.Visible = True


            ' A non-empty W3_1096 gives a caption without a recipient part. Otherwise the caption
            ' reads the recipient from the node's parent, so that branch needs a form node that
            ' has a parent.
            If ObjFrm.W3_1096 <> "" Then
                lblForm.Text = "Filer:  " & TreeView.Nodes(1).Text & "  Form: " & ObjFrm.namefrm & " (Input)"
            Else

                lblForm.Text = "Filer:  " & TreeView.Nodes(1).Text & "   Recipient:  " & ObjFrm.treenode.Parent.ToolTipText & " - " & ObjFrm.treenode.Parent.Text & "  Form: " & ObjFrm.treenode.Text & " (Input)"
                ObjFrm.W3_1096 = ""
            End If

        Catch ex As Exception
            Call ObjFrm.Write_Error(Now() & " ;" & "FormMain.ShowOnTree()" & " ; " & ex.Message)
        End Try


    End Sub


    Private Sub ContextMenuStrip_ItemClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles ContextMenuStrip.ItemClicked
        Try
            If ObjFrm.treenode.ImageIndex = 1 Then

                AddRecipientToolStrip_Click(sender, e)

            ElseIf ObjFrm.treenode.ImageIndex = 2 Then

                AddFormToolStrip_Click(sender, e)

            ElseIf ObjFrm.treenode.ImageIndex = 3 Then


                ' A form node's menu holds two items, and the one currently selected chooses
                ' between Add Form and Print Form.
                If ContextMenuStrip.Items(0).Selected = True Then

                    AddFormToolStrip_Click(sender, e)
                ElseIf ContextMenuStrip.Items(1).Selected = True Then

                    PrintCurrentFormToolStrip_Click(sender, e)


                End If

            End If
        Catch ex As Exception
            Call ObjFrm.Write_Error(Now() & " ;" & "FormMain.ContextMenuStrip_ItemClicked()" & " ; " & ex.Message)

        End Try

        ' Items are cleared after every click so the next right press rebuilds the menu for its
        ' own node.
        ContextMenuStrip.Items.Clear()
        ContextMenuStrip.AutoClose = True
    End Sub


    Private Sub OpenFilerToolStrip_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenFilerToolStrip.Click
        Try
            ' Opening a filer resets the form name and W3_1096, disables Add Form, and shows the
            ' payer list. The tree is then reduced to the single welcome node until a filer is
            ' picked.
            ObjFrm.namefrm = ""
            ObjFrm.W3_1096 = ""
            ObjFrm.anGroupCopies()
            AddFormToolStrip.Enabled = False
            FormListPayer.ShowListPayer()
            ObjFrm.ShowForm(FormListPayer)

            lblForm.Text = "Formview:  "

            TreeView.Nodes.Clear()

            TreeView.Nodes.Add("-1", "Welcome ! ", 0, 0)

        Catch ex As Exception
            Call ObjFrm.Write_Error(Now() & " ;" & "FormMain.OpenFilerToolStrip_Click()" & " ; " & ex.Message)
        End Try


    End Sub

    ''' <summary>
    ''' The Ctrl+O menu item shares the toolbar button's handler.
    ''' </summary>
    Private Sub OpenFilerCtrlOToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenFilerCtrlOToolStripMenuItem.Click
        OpenFilerToolStrip_Click(sender, e)
    End Sub

End Class
