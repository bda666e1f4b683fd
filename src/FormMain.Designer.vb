Partial Class FormMain
    Inherits System.Windows.Forms.Form
    '
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormMain))
        Dim TreeNode1 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Sample Node")
        Dim TreeNode2 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Sample Node")
        Dim TreeNode3 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Sample Node", New System.Windows.Forms.TreeNode() {TreeNode1, TreeNode2})
        Dim TreeNode4 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Sample Node")
        Me.MenuStrip = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NewFilerCtrlNToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator15 = New System.Windows.Forms.ToolStripSeparator()
        Me.OpenFilerCtrlOToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CloseFilterCtrlWToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CloseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator14 = New System.Windows.Forms.ToolStripSeparator()
        Me.PrintToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaveCtrlSPToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EditToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FindRecipientToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DeleteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FormsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AddRecipientToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AddFormsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ResetFormToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RecalculateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ViewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TreeViewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolbarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StatusToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UtilitiesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.RestoreClientsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BackupToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.PrintBlankFormToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CompactAndRepairDatabaseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.ImportAccessToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RollForwardFromLastYearDatabaseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FormDBFXLSCSVToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrintPDFToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExportCVSelToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExportExcelToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator()
        Me.DownloadPDFPrinterDriversToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DoPDFToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrimoPDFToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PDF995ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SetupToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LoginToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.CreateUserAcountToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ChangeUserAccountToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ListUserAccountToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.AutoHideTreeviewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EfileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TransmittalW2s = New System.Windows.Forms.ToolStripMenuItem()
        Me.Transmittal1099s = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator10 = New System.Windows.Forms.ToolStripSeparator()
        Me.ViewFilesForEFW2ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.W2ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator11 = New System.Windows.Forms.ToolStripSeparator()
        Me.LinkToDownloadAccuWage2007ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LinkToDownloadView1099sEfileText2007ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator12 = New System.Windows.Forms.ToolStripSeparator()
        Me.Form4419ApplicationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Form8809FileExtensionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator13 = New System.Windows.Forms.ToolStripSeparator()
        Me.LinkToInternetToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LinkToInternetFireirsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.InstructionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Ins1096ToolStrip = New System.Windows.Forms.ToolStripMenuItem()
        Me.Ins1099GENToolStrip = New System.Windows.Forms.ToolStripMenuItem()
        Me.Ins1098ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Ins1098CToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Ins1098ETToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Ins1099ACToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Ins1099BToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Ins1099CAPToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Ins1099DIVToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Ins1099GToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Ins1099HToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Ins1099INTOIDToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Ins1099LTCToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Ins1099MISCToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Ins1099PTRToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Ins1099QToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Ins1099R5498ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Ins1099SToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Ins1099_5498SSAToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Ins8935ToolStrip = New System.Windows.Forms.ToolStripMenuItem()
        Me.InsW2GToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InsW2W3ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Publication42007W2EfilingToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Publication1220ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator()
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator()
        Me.RegisterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolEasy = New System.Windows.Forms.ToolStrip()
        Me.NewFilerToolStrip = New System.Windows.Forms.ToolStripButton()
        Me.OpenFilerToolStrip = New System.Windows.Forms.ToolStripButton()
        Me.AddRecipientToolStrip = New System.Windows.Forms.ToolStripButton()
        Me.AddFormToolStrip = New System.Windows.Forms.ToolStripButton()
        Me.SearchRecipientTooltrip = New System.Windows.Forms.ToolStripButton()
        Me.SaveToolStrip = New System.Windows.Forms.ToolStripButton()
        Me.PrintCurrentFormToolStrip = New System.Windows.Forms.ToolStripButton()
        Me.DeleteToolStrip = New System.Windows.Forms.ToolStripButton()
        Me.FrefeshTreeviewToolStrip = New System.Windows.Forms.ToolStripButton()
        Me.ResetFormToolStrip = New System.Windows.Forms.ToolStripButton()
        Me.W3ToolStrip = New System.Windows.Forms.ToolStripButton()
        Me.Form1096ToolStrip = New System.Windows.Forms.ToolStripButton()
        Me.Form8935TToolStrip = New System.Windows.Forms.ToolStripButton()
        Me.ContextMenuStrip = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.IconsImageList = New System.Windows.Forms.ImageList(Me.components)
        Me.StatusBar1 = New System.Windows.Forms.StatusBar()
        Me.StatusBarPanel1 = New System.Windows.Forms.StatusBarPanel()
        Me.StatusBarPanel2 = New System.Windows.Forms.StatusBarPanel()
        Me.StatusBarPanel3 = New System.Windows.Forms.StatusBarPanel()
        Me.pbTaskProgress = New System.Windows.Forms.ProgressBar()
        Me.ColorDialogTreeView = New System.Windows.Forms.ColorDialog()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.SplitFrm = New System.Windows.Forms.SplitContainer()
        Me.TreeView = New System.Windows.Forms.TreeView()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.GroupLinks_ = New System.Windows.Forms.GroupBox()
        Me.GroupLinks = New System.Windows.Forms.GroupBox()
        Me.input = New System.Windows.Forms.Button()
        Me.FourUp = New System.Windows.Forms.Button()
        Me.Copy1 = New System.Windows.Forms.Button()
        Me.Copy2 = New System.Windows.Forms.Button()
        Me.ThreeUp = New System.Windows.Forms.Button()
        Me.CopyD = New System.Windows.Forms.Button()
        Me.CopyC = New System.Windows.Forms.Button()
        Me.CopyA = New System.Windows.Forms.Button()
        Me.CopyB = New System.Windows.Forms.Button()
        Me.lblForm = New System.Windows.Forms.Label()
        Me.lblTreeview = New System.Windows.Forms.Label()
        Me.MenuStrip.SuspendLayout()
        Me.ToolEasy.SuspendLayout()
        CType(Me.StatusBarPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StatusBarPanel2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StatusBarPanel3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitFrm.Panel1.SuspendLayout()
        Me.SplitFrm.SuspendLayout()
        Me.GroupLinks_.SuspendLayout()
        Me.GroupLinks.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip
        '
        Me.MenuStrip.AutoSize = False
        Me.MenuStrip.BackColor = System.Drawing.Color.WhiteSmoke
        Me.MenuStrip.Font = New System.Drawing.Font("Tahoma", 8.2!)
        Me.MenuStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.EditToolStripMenuItem, Me.FormsToolStripMenuItem, Me.ViewToolStripMenuItem, Me.UtilitiesToolStripMenuItem, Me.SetupToolStripMenuItem, Me.EfileToolStripMenuItem, Me.HelpToolStripMenuItem2})
        Me.MenuStrip.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip.Name = "MenuStrip"
        Me.MenuStrip.ShowItemToolTips = True
        Me.MenuStrip.Size = New System.Drawing.Size(1020, 20)
        Me.MenuStrip.TabIndex = 0
        Me.MenuStrip.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewFilerCtrlNToolStripMenuItem, Me.ToolStripSeparator15, Me.OpenFilerCtrlOToolStripMenuItem, Me.CloseFilterCtrlWToolStripMenuItem, Me.CloseToolStripMenuItem, Me.ToolStripSeparator14, Me.PrintToolStripMenuItem, Me.SaveCtrlSPToolStripMenuItem, Me.ToolStripSeparator1, Me.ExitToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(35, 16)
        Me.FileToolStripMenuItem.Text = "File"
        '
        'NewFilerCtrlNToolStripMenuItem
        '
        Me.NewFilerCtrlNToolStripMenuItem.Name = "NewFilerCtrlNToolStripMenuItem"
        Me.NewFilerCtrlNToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.N), System.Windows.Forms.Keys)
        Me.NewFilerCtrlNToolStripMenuItem.Size = New System.Drawing.Size(195, 22)
        Me.NewFilerCtrlNToolStripMenuItem.Text = "New Filer     "
        '
        'ToolStripSeparator15
        '
        Me.ToolStripSeparator15.Name = "ToolStripSeparator15"
        Me.ToolStripSeparator15.Size = New System.Drawing.Size(192, 6)
        '
        'OpenFilerCtrlOToolStripMenuItem
        '
        Me.OpenFilerCtrlOToolStripMenuItem.Name = "OpenFilerCtrlOToolStripMenuItem"
        Me.OpenFilerCtrlOToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.O), System.Windows.Forms.Keys)
        Me.OpenFilerCtrlOToolStripMenuItem.Size = New System.Drawing.Size(195, 22)
        Me.OpenFilerCtrlOToolStripMenuItem.Text = "Open Filer(s) List"
        '
        'CloseFilterCtrlWToolStripMenuItem
        '
        Me.CloseFilterCtrlWToolStripMenuItem.Name = "CloseFilterCtrlWToolStripMenuItem"
        Me.CloseFilterCtrlWToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.W), System.Windows.Forms.Keys)
        Me.CloseFilterCtrlWToolStripMenuItem.Size = New System.Drawing.Size(195, 22)
        Me.CloseFilterCtrlWToolStripMenuItem.Text = "Close Filer   "
        '
        'CloseToolStripMenuItem
        '
        Me.CloseToolStripMenuItem.Name = "CloseToolStripMenuItem"
        Me.CloseToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.F4), System.Windows.Forms.Keys)
        Me.CloseToolStripMenuItem.Size = New System.Drawing.Size(195, 22)
        Me.CloseToolStripMenuItem.Text = "Close"
        '
        'ToolStripSeparator14
        '
        Me.ToolStripSeparator14.Name = "ToolStripSeparator14"
        Me.ToolStripSeparator14.Size = New System.Drawing.Size(192, 6)
        '
        'PrintToolStripMenuItem
        '
        Me.PrintToolStripMenuItem.Name = "PrintToolStripMenuItem"
        Me.PrintToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.P), System.Windows.Forms.Keys)
        Me.PrintToolStripMenuItem.Size = New System.Drawing.Size(195, 22)
        Me.PrintToolStripMenuItem.Text = "Print        "
        '
        'SaveCtrlSPToolStripMenuItem
        '
        Me.SaveCtrlSPToolStripMenuItem.Name = "SaveCtrlSPToolStripMenuItem"
        Me.SaveCtrlSPToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
        Me.SaveCtrlSPToolStripMenuItem.Size = New System.Drawing.Size(195, 22)
        Me.SaveCtrlSPToolStripMenuItem.Text = "Save"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(192, 6)
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Q), System.Windows.Forms.Keys)
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(195, 22)
        Me.ExitToolStripMenuItem.Text = "Exit"
        '
        'EditToolStripMenuItem
        '
        Me.EditToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FindRecipientToolStripMenuItem, Me.DeleteToolStripMenuItem})
        Me.EditToolStripMenuItem.Name = "EditToolStripMenuItem"
        Me.EditToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.F), System.Windows.Forms.Keys)
        Me.EditToolStripMenuItem.Size = New System.Drawing.Size(37, 16)
        Me.EditToolStripMenuItem.Text = "Edit"
        '
        'FindRecipientToolStripMenuItem
        '
        Me.FindRecipientToolStripMenuItem.Name = "FindRecipientToolStripMenuItem"
        Me.FindRecipientToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.F), System.Windows.Forms.Keys)
        Me.FindRecipientToolStripMenuItem.Size = New System.Drawing.Size(179, 22)
        Me.FindRecipientToolStripMenuItem.Text = "Find Recipient"
        '
        'DeleteToolStripMenuItem
        '
        Me.DeleteToolStripMenuItem.Name = "DeleteToolStripMenuItem"
        Me.DeleteToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.D), System.Windows.Forms.Keys)
        Me.DeleteToolStripMenuItem.Size = New System.Drawing.Size(179, 22)
        Me.DeleteToolStripMenuItem.Text = "Delete"
        '
        'FormsToolStripMenuItem
        '
        Me.FormsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AddRecipientToolStripMenuItem, Me.AddFormsToolStripMenuItem, Me.ResetFormToolStripMenuItem, Me.RecalculateToolStripMenuItem})
        Me.FormsToolStripMenuItem.Name = "FormsToolStripMenuItem"
        Me.FormsToolStripMenuItem.Size = New System.Drawing.Size(56, 16)
        Me.FormsToolStripMenuItem.Text = "Form(s)"
        '
        'AddRecipientToolStripMenuItem
        '
        Me.AddRecipientToolStripMenuItem.Name = "AddRecipientToolStripMenuItem"
        Me.AddRecipientToolStripMenuItem.ShortcutKeys = CType(((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Shift) _
                    Or System.Windows.Forms.Keys.R), System.Windows.Forms.Keys)
        Me.AddRecipientToolStripMenuItem.Size = New System.Drawing.Size(209, 22)
        Me.AddRecipientToolStripMenuItem.Text = "Add Recipient"
        '
        'AddFormsToolStripMenuItem
        '
        Me.AddFormsToolStripMenuItem.Name = "AddFormsToolStripMenuItem"
        Me.AddFormsToolStripMenuItem.ShortcutKeys = CType(((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Shift) _
                    Or System.Windows.Forms.Keys.F), System.Windows.Forms.Keys)
        Me.AddFormsToolStripMenuItem.Size = New System.Drawing.Size(209, 22)
        Me.AddFormsToolStripMenuItem.Text = "Add Form(s)"
        '
        'ResetFormToolStripMenuItem
        '
        Me.ResetFormToolStripMenuItem.Name = "ResetFormToolStripMenuItem"
        Me.ResetFormToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.T), System.Windows.Forms.Keys)
        Me.ResetFormToolStripMenuItem.Size = New System.Drawing.Size(209, 22)
        Me.ResetFormToolStripMenuItem.Text = "Reset Form"
        '
        'RecalculateToolStripMenuItem
        '
        Me.RecalculateToolStripMenuItem.Name = "RecalculateToolStripMenuItem"
        Me.RecalculateToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.F5), System.Windows.Forms.Keys)
        Me.RecalculateToolStripMenuItem.Size = New System.Drawing.Size(209, 22)
        Me.RecalculateToolStripMenuItem.Text = "Recalculate"
        '
        'ViewToolStripMenuItem
        '
        Me.ViewToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TreeViewToolStripMenuItem, Me.ToolbarToolStripMenuItem, Me.StatusToolStripMenuItem})
        Me.ViewToolStripMenuItem.Name = "ViewToolStripMenuItem"
        Me.ViewToolStripMenuItem.Size = New System.Drawing.Size(41, 16)
        Me.ViewToolStripMenuItem.Text = "View"
        '
        'TreeViewToolStripMenuItem
        '
        Me.TreeViewToolStripMenuItem.Name = "TreeViewToolStripMenuItem"
        Me.TreeViewToolStripMenuItem.Size = New System.Drawing.Size(118, 22)
        Me.TreeViewToolStripMenuItem.Text = "TreeView"
        '
        'ToolbarToolStripMenuItem
        '
        Me.ToolbarToolStripMenuItem.Checked = True
        Me.ToolbarToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ToolbarToolStripMenuItem.Enabled = False
        Me.ToolbarToolStripMenuItem.Name = "ToolbarToolStripMenuItem"
        Me.ToolbarToolStripMenuItem.Size = New System.Drawing.Size(118, 22)
        Me.ToolbarToolStripMenuItem.Text = "Toolbar"
        '
        'StatusToolStripMenuItem
        '
        Me.StatusToolStripMenuItem.Name = "StatusToolStripMenuItem"
        Me.StatusToolStripMenuItem.Size = New System.Drawing.Size(118, 22)
        Me.StatusToolStripMenuItem.Text = "Status"
        '
        'UtilitiesToolStripMenuItem
        '
        Me.UtilitiesToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripSeparator2, Me.RestoreClientsToolStripMenuItem, Me.BackupToolStripMenuItem, Me.ToolStripSeparator3, Me.PrintBlankFormToolStripMenuItem, Me.CompactAndRepairDatabaseToolStripMenuItem, Me.ToolStripSeparator4, Me.ImportAccessToolStripMenuItem, Me.PrintPDFToolStripMenuItem, Me.ToolStripSeparator7, Me.DownloadPDFPrinterDriversToolStripMenuItem})
        Me.UtilitiesToolStripMenuItem.Name = "UtilitiesToolStripMenuItem"
        Me.UtilitiesToolStripMenuItem.Size = New System.Drawing.Size(53, 16)
        Me.UtilitiesToolStripMenuItem.Text = "Utilities"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(218, 6)
        '
        'RestoreClientsToolStripMenuItem
        '
        Me.RestoreClientsToolStripMenuItem.Name = "RestoreClientsToolStripMenuItem"
        Me.RestoreClientsToolStripMenuItem.Size = New System.Drawing.Size(221, 22)
        Me.RestoreClientsToolStripMenuItem.Text = "Restore Database"
        '
        'BackupToolStripMenuItem
        '
        Me.BackupToolStripMenuItem.Name = "BackupToolStripMenuItem"
        Me.BackupToolStripMenuItem.Size = New System.Drawing.Size(221, 22)
        Me.BackupToolStripMenuItem.Text = "Backup Database"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(218, 6)
        '
        'PrintBlankFormToolStripMenuItem
        '
        Me.PrintBlankFormToolStripMenuItem.Name = "PrintBlankFormToolStripMenuItem"
        Me.PrintBlankFormToolStripMenuItem.Size = New System.Drawing.Size(221, 22)
        Me.PrintBlankFormToolStripMenuItem.Text = "Print Blank Form"
        '
        'CompactAndRepairDatabaseToolStripMenuItem
        '
        Me.CompactAndRepairDatabaseToolStripMenuItem.Name = "CompactAndRepairDatabaseToolStripMenuItem"
        Me.CompactAndRepairDatabaseToolStripMenuItem.Size = New System.Drawing.Size(221, 22)
        Me.CompactAndRepairDatabaseToolStripMenuItem.Text = "Compact And Repair Database"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(218, 6)
        '
        'ImportAccessToolStripMenuItem
        '
        Me.ImportAccessToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RollForwardFromLastYearDatabaseToolStripMenuItem, Me.FormDBFXLSCSVToolStripMenuItem})
        Me.ImportAccessToolStripMenuItem.Name = "ImportAccessToolStripMenuItem"
        Me.ImportAccessToolStripMenuItem.Size = New System.Drawing.Size(221, 22)
        Me.ImportAccessToolStripMenuItem.Text = "Import"
        '
        'RollForwardFromLastYearDatabaseToolStripMenuItem
        '
        Me.RollForwardFromLastYearDatabaseToolStripMenuItem.Name = "RollForwardFromLastYearDatabaseToolStripMenuItem"
        Me.RollForwardFromLastYearDatabaseToolStripMenuItem.Size = New System.Drawing.Size(252, 22)
        Me.RollForwardFromLastYearDatabaseToolStripMenuItem.Text = "Roll Forward from last year database"
        '
        'FormDBFXLSCSVToolStripMenuItem
        '
        Me.FormDBFXLSCSVToolStripMenuItem.Name = "FormDBFXLSCSVToolStripMenuItem"
        Me.FormDBFXLSCSVToolStripMenuItem.Size = New System.Drawing.Size(252, 22)
        Me.FormDBFXLSCSVToolStripMenuItem.Text = "From ( XLS, CSV)"
        '
        'PrintPDFToolStripMenuItem
        '
        Me.PrintPDFToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ExportCVSelToolStripMenuItem, Me.ExportExcelToolStripMenuItem})
        Me.PrintPDFToolStripMenuItem.Name = "PrintPDFToolStripMenuItem"
        Me.PrintPDFToolStripMenuItem.Size = New System.Drawing.Size(221, 22)
        Me.PrintPDFToolStripMenuItem.Text = "Export"
        '
        'ExportCVSelToolStripMenuItem
        '
        Me.ExportCVSelToolStripMenuItem.Name = "ExportCVSelToolStripMenuItem"
        Me.ExportCVSelToolStripMenuItem.Size = New System.Drawing.Size(134, 22)
        Me.ExportCVSelToolStripMenuItem.Text = "Export CSV"
        '
        'ExportExcelToolStripMenuItem
        '
        Me.ExportExcelToolStripMenuItem.Name = "ExportExcelToolStripMenuItem"
        Me.ExportExcelToolStripMenuItem.Size = New System.Drawing.Size(134, 22)
        Me.ExportExcelToolStripMenuItem.Text = "Export Excel"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(218, 6)
        '
        'DownloadPDFPrinterDriversToolStripMenuItem
        '
        Me.DownloadPDFPrinterDriversToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DoPDFToolStripMenuItem, Me.PrimoPDFToolStripMenuItem, Me.PDF995ToolStripMenuItem})
        Me.DownloadPDFPrinterDriversToolStripMenuItem.Name = "DownloadPDFPrinterDriversToolStripMenuItem"
        Me.DownloadPDFPrinterDriversToolStripMenuItem.Size = New System.Drawing.Size(221, 22)
        Me.DownloadPDFPrinterDriversToolStripMenuItem.Text = "Download  PDF Printer  Drivers"
        '
        'DoPDFToolStripMenuItem
        '
        Me.DoPDFToolStripMenuItem.Name = "DoPDFToolStripMenuItem"
        Me.DoPDFToolStripMenuItem.Size = New System.Drawing.Size(122, 22)
        Me.DoPDFToolStripMenuItem.Text = "DoPDF"
        '
        'PrimoPDFToolStripMenuItem
        '
        Me.PrimoPDFToolStripMenuItem.Name = "PrimoPDFToolStripMenuItem"
        Me.PrimoPDFToolStripMenuItem.Size = New System.Drawing.Size(122, 22)
        Me.PrimoPDFToolStripMenuItem.Text = "Primo PDF"
        '
        'PDF995ToolStripMenuItem
        '
        Me.PDF995ToolStripMenuItem.Name = "PDF995ToolStripMenuItem"
        Me.PDF995ToolStripMenuItem.Size = New System.Drawing.Size(122, 22)
        Me.PDF995ToolStripMenuItem.Text = "PDF995"
        '
        'SetupToolStripMenuItem
        '
        Me.SetupToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LoginToolStripMenuItem, Me.ToolStripSeparator5, Me.CreateUserAcountToolStripMenuItem, Me.ChangeUserAccountToolStripMenuItem, Me.ListUserAccountToolStripMenuItem, Me.ToolStripSeparator6, Me.AutoHideTreeviewToolStripMenuItem})
        Me.SetupToolStripMenuItem.Name = "SetupToolStripMenuItem"
        Me.SetupToolStripMenuItem.Size = New System.Drawing.Size(47, 16)
        Me.SetupToolStripMenuItem.Text = "Setup"
        '
        'LoginToolStripMenuItem
        '
        Me.LoginToolStripMenuItem.Name = "LoginToolStripMenuItem"
        Me.LoginToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.L), System.Windows.Forms.Keys)
        Me.LoginToolStripMenuItem.Size = New System.Drawing.Size(178, 22)
        Me.LoginToolStripMenuItem.Text = "Login"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(175, 6)
        '
        'CreateUserAcountToolStripMenuItem
        '
        Me.CreateUserAcountToolStripMenuItem.Name = "CreateUserAcountToolStripMenuItem"
        Me.CreateUserAcountToolStripMenuItem.Size = New System.Drawing.Size(178, 22)
        Me.CreateUserAcountToolStripMenuItem.Text = "Create User Account"
        '
        'ChangeUserAccountToolStripMenuItem
        '
        Me.ChangeUserAccountToolStripMenuItem.Name = "ChangeUserAccountToolStripMenuItem"
        Me.ChangeUserAccountToolStripMenuItem.Size = New System.Drawing.Size(178, 22)
        Me.ChangeUserAccountToolStripMenuItem.Text = "Change User Account"
        '
        'ListUserAccountToolStripMenuItem
        '
        Me.ListUserAccountToolStripMenuItem.Name = "ListUserAccountToolStripMenuItem"
        Me.ListUserAccountToolStripMenuItem.Size = New System.Drawing.Size(178, 22)
        Me.ListUserAccountToolStripMenuItem.Text = "List User Account"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(175, 6)
        '
        'AutoHideTreeviewToolStripMenuItem
        '
        Me.AutoHideTreeviewToolStripMenuItem.Name = "AutoHideTreeviewToolStripMenuItem"
        Me.AutoHideTreeviewToolStripMenuItem.Size = New System.Drawing.Size(178, 22)
        Me.AutoHideTreeviewToolStripMenuItem.Text = "AutoHide TreeView"
        '
        'EfileToolStripMenuItem
        '
        Me.EfileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TransmittalW2s, Me.Transmittal1099s, Me.ToolStripSeparator10, Me.ViewFilesForEFW2ToolStripMenuItem, Me.ToolStripSeparator11, Me.LinkToDownloadAccuWage2007ToolStripMenuItem, Me.LinkToDownloadView1099sEfileText2007ToolStripMenuItem, Me.ToolStripSeparator12, Me.Form4419ApplicationToolStripMenuItem, Me.Form8809FileExtensionToolStripMenuItem, Me.ToolStripSeparator13, Me.LinkToInternetToolStripMenuItem, Me.LinkToInternetFireirsToolStripMenuItem})
        Me.EfileToolStripMenuItem.Name = "EfileToolStripMenuItem"
        Me.EfileToolStripMenuItem.Size = New System.Drawing.Size(41, 16)
        Me.EfileToolStripMenuItem.Text = "EFile"
        '
        'TransmittalW2s
        '
        Me.TransmittalW2s.Name = "TransmittalW2s"
        Me.TransmittalW2s.Size = New System.Drawing.Size(286, 22)
        Me.TransmittalW2s.Text = "Transmittal W2s"
        '
        'Transmittal1099s
        '
        Me.Transmittal1099s.Name = "Transmittal1099s"
        Me.Transmittal1099s.Size = New System.Drawing.Size(286, 22)
        Me.Transmittal1099s.Text = "Transmittal 1099s"
        '
        'ToolStripSeparator10
        '
        Me.ToolStripSeparator10.Name = "ToolStripSeparator10"
        Me.ToolStripSeparator10.Size = New System.Drawing.Size(283, 6)
        '
        'ViewFilesForEFW2ToolStripMenuItem
        '
        Me.ViewFilesForEFW2ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.W2ToolStripMenuItem, Me.SToolStripMenuItem})
        Me.ViewFilesForEFW2ToolStripMenuItem.Name = "ViewFilesForEFW2ToolStripMenuItem"
        Me.ViewFilesForEFW2ToolStripMenuItem.Size = New System.Drawing.Size(286, 22)
        Me.ViewFilesForEFW2ToolStripMenuItem.Text = "View or Clear Efiled File(s) "
        '
        'W2ToolStripMenuItem
        '
        Me.W2ToolStripMenuItem.Name = "W2ToolStripMenuItem"
        Me.W2ToolStripMenuItem.Size = New System.Drawing.Size(111, 22)
        Me.W2ToolStripMenuItem.Text = "W2"
        '
        'SToolStripMenuItem
        '
        Me.SToolStripMenuItem.Name = "SToolStripMenuItem"
        Me.SToolStripMenuItem.Size = New System.Drawing.Size(111, 22)
        Me.SToolStripMenuItem.Text = "1099(s)"
        '
        'ToolStripSeparator11
        '
        Me.ToolStripSeparator11.Name = "ToolStripSeparator11"
        Me.ToolStripSeparator11.Size = New System.Drawing.Size(283, 6)
        '
        'LinkToDownloadAccuWage2007ToolStripMenuItem
        '
        Me.LinkToDownloadAccuWage2007ToolStripMenuItem.Name = "LinkToDownloadAccuWage2007ToolStripMenuItem"
        Me.LinkToDownloadAccuWage2007ToolStripMenuItem.Size = New System.Drawing.Size(286, 22)
        Me.LinkToDownloadAccuWage2007ToolStripMenuItem.Text = "Link to download AccuWage 2010"
        '
        'LinkToDownloadView1099sEfileText2007ToolStripMenuItem
        '
        Me.LinkToDownloadView1099sEfileText2007ToolStripMenuItem.Name = "LinkToDownloadView1099sEfileText2007ToolStripMenuItem"
        Me.LinkToDownloadView1099sEfileText2007ToolStripMenuItem.Size = New System.Drawing.Size(286, 22)
        Me.LinkToDownloadView1099sEfileText2007ToolStripMenuItem.Text = "Link to download View 1099s Efile Text 2010"
        '
        'ToolStripSeparator12
        '
        Me.ToolStripSeparator12.Name = "ToolStripSeparator12"
        Me.ToolStripSeparator12.Size = New System.Drawing.Size(283, 6)
        '
        'Form4419ApplicationToolStripMenuItem
        '
        Me.Form4419ApplicationToolStripMenuItem.Name = "Form4419ApplicationToolStripMenuItem"
        Me.Form4419ApplicationToolStripMenuItem.Size = New System.Drawing.Size(286, 22)
        Me.Form4419ApplicationToolStripMenuItem.Text = "Form 4419 Application"
        '
        'Form8809FileExtensionToolStripMenuItem
        '
        Me.Form8809FileExtensionToolStripMenuItem.Name = "Form8809FileExtensionToolStripMenuItem"
        Me.Form8809FileExtensionToolStripMenuItem.Size = New System.Drawing.Size(286, 22)
        Me.Form8809FileExtensionToolStripMenuItem.Text = "Form 8809 File Extension..."
        '
        'ToolStripSeparator13
        '
        Me.ToolStripSeparator13.Name = "ToolStripSeparator13"
        Me.ToolStripSeparator13.Size = New System.Drawing.Size(283, 6)
        '
        'LinkToInternetToolStripMenuItem
        '
        Me.LinkToInternetToolStripMenuItem.Name = "LinkToInternetToolStripMenuItem"
        Me.LinkToInternetToolStripMenuItem.Size = New System.Drawing.Size(286, 22)
        Me.LinkToInternetToolStripMenuItem.Text = "Link to Internet (BSO)"
        '
        'LinkToInternetFireirsToolStripMenuItem
        '
        Me.LinkToInternetFireirsToolStripMenuItem.Name = "LinkToInternetFireirsToolStripMenuItem"
        Me.LinkToInternetFireirsToolStripMenuItem.Size = New System.Drawing.Size(286, 22)
        Me.LinkToInternetFireirsToolStripMenuItem.Text = "Link to Internet Fire.irs.gov"
        '
        'HelpToolStripMenuItem2
        '
        Me.HelpToolStripMenuItem2.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.InstructionToolStripMenuItem, Me.ToolStripSeparator8, Me.HelpToolStripMenuItem, Me.AboutToolStripMenuItem, Me.ToolStripSeparator9, Me.RegisterToolStripMenuItem})
        Me.HelpToolStripMenuItem2.Name = "HelpToolStripMenuItem2"
        Me.HelpToolStripMenuItem2.Size = New System.Drawing.Size(40, 16)
        Me.HelpToolStripMenuItem2.Text = "Help"
        '
        'InstructionToolStripMenuItem
        '
        Me.InstructionToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Ins1096ToolStrip, Me.Ins1099GENToolStrip, Me.Ins1098ToolStripMenuItem, Me.Ins1098CToolStripMenuItem, Me.Ins1098ETToolStripMenuItem, Me.Ins1099ACToolStripMenuItem, Me.Ins1099BToolStripMenuItem, Me.Ins1099CAPToolStripMenuItem, Me.Ins1099DIVToolStripMenuItem, Me.Ins1099GToolStripMenuItem, Me.Ins1099HToolStripMenuItem, Me.Ins1099INTOIDToolStripMenuItem, Me.Ins1099LTCToolStripMenuItem, Me.Ins1099MISCToolStripMenuItem, Me.Ins1099PTRToolStripMenuItem, Me.Ins1099QToolStripMenuItem, Me.Ins1099R5498ToolStripMenuItem, Me.Ins1099SToolStripMenuItem1, Me.Ins1099_5498SSAToolStripMenuItem, Me.Ins8935ToolStrip, Me.InsW2GToolStripMenuItem, Me.InsW2W3ToolStripMenuItem, Me.Publication42007W2EfilingToolStripMenuItem, Me.Publication1220ToolStripMenuItem})
        Me.InstructionToolStripMenuItem.Name = "InstructionToolStripMenuItem"
        Me.InstructionToolStripMenuItem.Size = New System.Drawing.Size(189, 22)
        Me.InstructionToolStripMenuItem.Text = "Instruction"
        '
        'Ins1096ToolStrip
        '
        Me.Ins1096ToolStrip.Name = "Ins1096ToolStrip"
        Me.Ins1096ToolStrip.Size = New System.Drawing.Size(191, 22)
        Me.Ins1096ToolStrip.Text = "1096"
        '
        'Ins1099GENToolStrip
        '
        Me.Ins1099GENToolStrip.Name = "Ins1099GENToolStrip"
        Me.Ins1099GENToolStrip.Size = New System.Drawing.Size(191, 22)
        Me.Ins1099GENToolStrip.Text = "1099GEN"
        '
        'Ins1098ToolStripMenuItem
        '
        Me.Ins1098ToolStripMenuItem.Name = "Ins1098ToolStripMenuItem"
        Me.Ins1098ToolStripMenuItem.Size = New System.Drawing.Size(191, 22)
        Me.Ins1098ToolStripMenuItem.Text = "1098"
        '
        'Ins1098CToolStripMenuItem
        '
        Me.Ins1098CToolStripMenuItem.Name = "Ins1098CToolStripMenuItem"
        Me.Ins1098CToolStripMenuItem.Size = New System.Drawing.Size(191, 22)
        Me.Ins1098CToolStripMenuItem.Text = "1098C"
        '
        'Ins1098ETToolStripMenuItem
        '
        Me.Ins1098ETToolStripMenuItem.Name = "Ins1098ETToolStripMenuItem"
        Me.Ins1098ETToolStripMenuItem.Size = New System.Drawing.Size(191, 22)
        Me.Ins1098ETToolStripMenuItem.Text = "1098ET"
        '
        'Ins1099ACToolStripMenuItem
        '
        Me.Ins1099ACToolStripMenuItem.Name = "Ins1099ACToolStripMenuItem"
        Me.Ins1099ACToolStripMenuItem.Size = New System.Drawing.Size(191, 22)
        Me.Ins1099ACToolStripMenuItem.Text = "1099AC"
        '
        'Ins1099BToolStripMenuItem
        '
        Me.Ins1099BToolStripMenuItem.Name = "Ins1099BToolStripMenuItem"
        Me.Ins1099BToolStripMenuItem.Size = New System.Drawing.Size(191, 22)
        Me.Ins1099BToolStripMenuItem.Text = "1099B"
        '
        'Ins1099CAPToolStripMenuItem
        '
        Me.Ins1099CAPToolStripMenuItem.Name = "Ins1099CAPToolStripMenuItem"
        Me.Ins1099CAPToolStripMenuItem.Size = New System.Drawing.Size(191, 22)
        Me.Ins1099CAPToolStripMenuItem.Text = "1099CAP"
        '
        'Ins1099DIVToolStripMenuItem
        '
        Me.Ins1099DIVToolStripMenuItem.Name = "Ins1099DIVToolStripMenuItem"
        Me.Ins1099DIVToolStripMenuItem.Size = New System.Drawing.Size(191, 22)
        Me.Ins1099DIVToolStripMenuItem.Text = "1099DIV"
        '
        'Ins1099GToolStripMenuItem
        '
        Me.Ins1099GToolStripMenuItem.Name = "Ins1099GToolStripMenuItem"
        Me.Ins1099GToolStripMenuItem.Size = New System.Drawing.Size(191, 22)
        Me.Ins1099GToolStripMenuItem.Text = "1099G"
        '
        'Ins1099HToolStripMenuItem
        '
        Me.Ins1099HToolStripMenuItem.Name = "Ins1099HToolStripMenuItem"
        Me.Ins1099HToolStripMenuItem.Size = New System.Drawing.Size(191, 22)
        Me.Ins1099HToolStripMenuItem.Text = "1099H"
        '
        'Ins1099INTOIDToolStripMenuItem
        '
        Me.Ins1099INTOIDToolStripMenuItem.Name = "Ins1099INTOIDToolStripMenuItem"
        Me.Ins1099INTOIDToolStripMenuItem.Size = New System.Drawing.Size(191, 22)
        Me.Ins1099INTOIDToolStripMenuItem.Text = "1099INT-OID"
        '
        'Ins1099LTCToolStripMenuItem
        '
        Me.Ins1099LTCToolStripMenuItem.Name = "Ins1099LTCToolStripMenuItem"
        Me.Ins1099LTCToolStripMenuItem.Size = New System.Drawing.Size(191, 22)
        Me.Ins1099LTCToolStripMenuItem.Text = "1099LTC"
        '
        'Ins1099MISCToolStripMenuItem
        '
        Me.Ins1099MISCToolStripMenuItem.Name = "Ins1099MISCToolStripMenuItem"
        Me.Ins1099MISCToolStripMenuItem.Size = New System.Drawing.Size(191, 22)
        Me.Ins1099MISCToolStripMenuItem.Text = "1099MISC"
        '
        'Ins1099PTRToolStripMenuItem
        '
        Me.Ins1099PTRToolStripMenuItem.Name = "Ins1099PTRToolStripMenuItem"
        Me.Ins1099PTRToolStripMenuItem.Size = New System.Drawing.Size(191, 22)
        Me.Ins1099PTRToolStripMenuItem.Text = "1099PTR"
        '
        'Ins1099QToolStripMenuItem
        '
        Me.Ins1099QToolStripMenuItem.Name = "Ins1099QToolStripMenuItem"
        Me.Ins1099QToolStripMenuItem.Size = New System.Drawing.Size(191, 22)
        Me.Ins1099QToolStripMenuItem.Text = "1099Q"
        '
        'Ins1099R5498ToolStripMenuItem
        '
        Me.Ins1099R5498ToolStripMenuItem.Name = "Ins1099R5498ToolStripMenuItem"
        Me.Ins1099R5498ToolStripMenuItem.Size = New System.Drawing.Size(191, 22)
        Me.Ins1099R5498ToolStripMenuItem.Text = "1099R-5498"
        '
        'Ins1099SToolStripMenuItem1
        '
        Me.Ins1099SToolStripMenuItem1.Name = "Ins1099SToolStripMenuItem1"
        Me.Ins1099SToolStripMenuItem1.Size = New System.Drawing.Size(191, 22)
        Me.Ins1099SToolStripMenuItem1.Text = "1099S"
        '
        'Ins1099_5498SSAToolStripMenuItem
        '
        Me.Ins1099_5498SSAToolStripMenuItem.Name = "Ins1099_5498SSAToolStripMenuItem"
        Me.Ins1099_5498SSAToolStripMenuItem.Size = New System.Drawing.Size(191, 22)
        Me.Ins1099_5498SSAToolStripMenuItem.Text = "1099SA-5498SA"
        '
        'Ins8935ToolStrip
        '
        Me.Ins8935ToolStrip.Name = "Ins8935ToolStrip"
        Me.Ins8935ToolStrip.Size = New System.Drawing.Size(191, 22)
        Me.Ins8935ToolStrip.Text = "8935"
        '
        'InsW2GToolStripMenuItem
        '
        Me.InsW2GToolStripMenuItem.Name = "InsW2GToolStripMenuItem"
        Me.InsW2GToolStripMenuItem.Size = New System.Drawing.Size(191, 22)
        Me.InsW2GToolStripMenuItem.Text = "W2G"
        '
        'InsW2W3ToolStripMenuItem
        '
        Me.InsW2W3ToolStripMenuItem.Name = "InsW2W3ToolStripMenuItem"
        Me.InsW2W3ToolStripMenuItem.Size = New System.Drawing.Size(191, 22)
        Me.InsW2W3ToolStripMenuItem.Text = "W2-W3"
        '
        'Publication42007W2EfilingToolStripMenuItem
        '
        Me.Publication42007W2EfilingToolStripMenuItem.Name = "Publication42007W2EfilingToolStripMenuItem"
        Me.Publication42007W2EfilingToolStripMenuItem.Size = New System.Drawing.Size(191, 22)
        Me.Publication42007W2EfilingToolStripMenuItem.Text = "Pub. 42-007(W2 Efiling)"
        '
        'Publication1220ToolStripMenuItem
        '
        Me.Publication1220ToolStripMenuItem.Name = "Publication1220ToolStripMenuItem"
        Me.Publication1220ToolStripMenuItem.Size = New System.Drawing.Size(191, 22)
        Me.Publication1220ToolStripMenuItem.Text = "Pub. 1220(1099s Efiling)"
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(186, 6)
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(189, 22)
        Me.HelpToolStripMenuItem.Text = "Help"
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(189, 22)
        Me.AboutToolStripMenuItem.Text = "About"
        '
        'ToolStripSeparator9
        '
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        Me.ToolStripSeparator9.Size = New System.Drawing.Size(186, 6)
        '
        'RegisterToolStripMenuItem
        '
        Me.RegisterToolStripMenuItem.Name = "RegisterToolStripMenuItem"
        Me.RegisterToolStripMenuItem.Size = New System.Drawing.Size(189, 22)
        Me.RegisterToolStripMenuItem.Text = "Enter Registration Code"
        '
        'ToolEasy
        '
        Me.ToolEasy.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ToolEasy.AutoSize = False
        Me.ToolEasy.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ToolEasy.BackgroundImage = CType(resources.GetObject("ToolEasy.BackgroundImage"), System.Drawing.Image)
        Me.ToolEasy.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ToolEasy.Dock = System.Windows.Forms.DockStyle.None
        Me.ToolEasy.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolEasy.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.ToolEasy.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewFilerToolStrip, Me.OpenFilerToolStrip, Me.AddRecipientToolStrip, Me.AddFormToolStrip, Me.SearchRecipientTooltrip, Me.SaveToolStrip, Me.PrintCurrentFormToolStrip, Me.DeleteToolStrip, Me.FrefeshTreeviewToolStrip, Me.ResetFormToolStrip, Me.W3ToolStrip, Me.Form1096ToolStrip, Me.Form8935TToolStrip})
        Me.ToolEasy.Location = New System.Drawing.Point(0, 20)
        Me.ToolEasy.Name = "ToolEasy"
        Me.ToolEasy.Size = New System.Drawing.Size(1020, 43)
        Me.ToolEasy.TabIndex = 1
        '
        'NewFilerToolStrip
        '
        Me.NewFilerToolStrip.AutoSize = False
        Me.NewFilerToolStrip.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.NewFilerToolStrip.Image = CType(resources.GetObject("NewFilerToolStrip.Image"), System.Drawing.Image)
        Me.NewFilerToolStrip.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.NewFilerToolStrip.Name = "NewFilerToolStrip"
        Me.NewFilerToolStrip.Size = New System.Drawing.Size(40, 40)
        Me.NewFilerToolStrip.Text = "New Filer"
        Me.NewFilerToolStrip.TextDirection = System.Windows.Forms.ToolStripTextDirection.Horizontal
        '
        'OpenFilerToolStrip
        '
        Me.OpenFilerToolStrip.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.OpenFilerToolStrip.Image = CType(resources.GetObject("OpenFilerToolStrip.Image"), System.Drawing.Image)
        Me.OpenFilerToolStrip.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.OpenFilerToolStrip.Name = "OpenFilerToolStrip"
        Me.OpenFilerToolStrip.Size = New System.Drawing.Size(36, 40)
        Me.OpenFilerToolStrip.Text = "Open Filer(s) List"
        '
        'AddRecipientToolStrip
        '
        Me.AddRecipientToolStrip.AutoSize = False
        Me.AddRecipientToolStrip.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.AddRecipientToolStrip.Image = CType(resources.GetObject("AddRecipientToolStrip.Image"), System.Drawing.Image)
        Me.AddRecipientToolStrip.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.AddRecipientToolStrip.Name = "AddRecipientToolStrip"
        Me.AddRecipientToolStrip.Size = New System.Drawing.Size(40, 40)
        Me.AddRecipientToolStrip.Text = "Add Recipient"
        '
        'AddFormToolStrip
        '
        Me.AddFormToolStrip.AutoSize = False
        Me.AddFormToolStrip.BackColor = System.Drawing.Color.Transparent
        Me.AddFormToolStrip.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.AddFormToolStrip.Enabled = False
        Me.AddFormToolStrip.Image = CType(resources.GetObject("AddFormToolStrip.Image"), System.Drawing.Image)
        Me.AddFormToolStrip.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.AddFormToolStrip.Name = "AddFormToolStrip"
        Me.AddFormToolStrip.Size = New System.Drawing.Size(40, 40)
        Me.AddFormToolStrip.Text = "Add Form"
        '
        'SearchRecipientTooltrip
        '
        Me.SearchRecipientTooltrip.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.SearchRecipientTooltrip.Image = CType(resources.GetObject("SearchRecipientTooltrip.Image"), System.Drawing.Image)
        Me.SearchRecipientTooltrip.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.SearchRecipientTooltrip.Name = "SearchRecipientTooltrip"
        Me.SearchRecipientTooltrip.Size = New System.Drawing.Size(36, 40)
        Me.SearchRecipientTooltrip.Text = "Search Recipient"
        '
        'SaveToolStrip
        '
        Me.SaveToolStrip.AutoSize = False
        Me.SaveToolStrip.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.SaveToolStrip.Image = CType(resources.GetObject("SaveToolStrip.Image"), System.Drawing.Image)
        Me.SaveToolStrip.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.SaveToolStrip.Name = "SaveToolStrip"
        Me.SaveToolStrip.Size = New System.Drawing.Size(40, 40)
        Me.SaveToolStrip.Text = "Save"
        '
        'PrintCurrentFormToolStrip
        '
        Me.PrintCurrentFormToolStrip.AutoSize = False
        Me.PrintCurrentFormToolStrip.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.PrintCurrentFormToolStrip.Image = CType(resources.GetObject("PrintCurrentFormToolStrip.Image"), System.Drawing.Image)
        Me.PrintCurrentFormToolStrip.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.PrintCurrentFormToolStrip.Name = "PrintCurrentFormToolStrip"
        Me.PrintCurrentFormToolStrip.Size = New System.Drawing.Size(40, 40)
        Me.PrintCurrentFormToolStrip.Text = "Print"
        '
        'DeleteToolStrip
        '
        Me.DeleteToolStrip.BackColor = System.Drawing.Color.Transparent
        Me.DeleteToolStrip.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.DeleteToolStrip.Image = CType(resources.GetObject("DeleteToolStrip.Image"), System.Drawing.Image)
        Me.DeleteToolStrip.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.DeleteToolStrip.Name = "DeleteToolStrip"
        Me.DeleteToolStrip.Size = New System.Drawing.Size(36, 40)
        Me.DeleteToolStrip.Text = "Delete"
        '
        'FrefeshTreeviewToolStrip
        '
        Me.FrefeshTreeviewToolStrip.AutoSize = False
        Me.FrefeshTreeviewToolStrip.BackColor = System.Drawing.Color.Transparent
        Me.FrefeshTreeviewToolStrip.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.FrefeshTreeviewToolStrip.Image = CType(resources.GetObject("FrefeshTreeviewToolStrip.Image"), System.Drawing.Image)
        Me.FrefeshTreeviewToolStrip.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.FrefeshTreeviewToolStrip.Name = "FrefeshTreeviewToolStrip"
        Me.FrefeshTreeviewToolStrip.Size = New System.Drawing.Size(40, 40)
        Me.FrefeshTreeviewToolStrip.Text = "Frefesh Treeview"
        '
        'ResetFormToolStrip
        '
        Me.ResetFormToolStrip.AutoSize = False
        Me.ResetFormToolStrip.BackColor = System.Drawing.Color.Transparent
        Me.ResetFormToolStrip.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ResetFormToolStrip.Image = CType(resources.GetObject("ResetFormToolStrip.Image"), System.Drawing.Image)
        Me.ResetFormToolStrip.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ResetFormToolStrip.Name = "ResetFormToolStrip"
        Me.ResetFormToolStrip.Size = New System.Drawing.Size(40, 40)
        Me.ResetFormToolStrip.Text = "Reset  Form"
        '
        'W3ToolStrip
        '
        Me.W3ToolStrip.AutoSize = False
        Me.W3ToolStrip.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.W3ToolStrip.Image = CType(resources.GetObject("W3ToolStrip.Image"), System.Drawing.Image)
        Me.W3ToolStrip.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.W3ToolStrip.Name = "W3ToolStrip"
        Me.W3ToolStrip.Size = New System.Drawing.Size(40, 40)
        Me.W3ToolStrip.Text = "Form W3"
        Me.W3ToolStrip.ToolTipText = "Form W3"
        '
        'Form1096ToolStrip
        '
        Me.Form1096ToolStrip.AutoSize = False
        Me.Form1096ToolStrip.BackColor = System.Drawing.Color.Transparent
        Me.Form1096ToolStrip.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Form1096ToolStrip.Image = CType(resources.GetObject("Form1096ToolStrip.Image"), System.Drawing.Image)
        Me.Form1096ToolStrip.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Form1096ToolStrip.Name = "Form1096ToolStrip"
        Me.Form1096ToolStrip.Size = New System.Drawing.Size(40, 40)
        Me.Form1096ToolStrip.Text = "Form  1096"
        '
        'Form8935TToolStrip
        '
        Me.Form8935TToolStrip.BackColor = System.Drawing.Color.Transparent
        Me.Form8935TToolStrip.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Form8935TToolStrip.Image = CType(resources.GetObject("Form8935TToolStrip.Image"), System.Drawing.Image)
        Me.Form8935TToolStrip.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Form8935TToolStrip.Name = "Form8935TToolStrip"
        Me.Form8935TToolStrip.Size = New System.Drawing.Size(36, 40)
        Me.Form8935TToolStrip.Text = "Form 8935-T"
        '
        'ContextMenuStrip
        '
        Me.ContextMenuStrip.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ContextMenuStrip.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ContextMenuStrip.ImageScalingSize = New System.Drawing.Size(10, 10)
        Me.ContextMenuStrip.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.VerticalStackWithOverflow
        Me.ContextMenuStrip.MaximumSize = New System.Drawing.Size(500, 400)
        Me.ContextMenuStrip.Name = "ContextMenuStrip"
        Me.ContextMenuStrip.Size = New System.Drawing.Size(61, 4)
        '
        'IconsImageList
        '
        Me.IconsImageList.ImageStream = CType(resources.GetObject("IconsImageList.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.IconsImageList.TransparentColor = System.Drawing.Color.Transparent
        Me.IconsImageList.Images.SetKeyName(0, "united_statesflag.gif")
        Me.IconsImageList.Images.SetKeyName(1, "newfilter.ICO")
        Me.IconsImageList.Images.SetKeyName(2, "recipient1.ico")
        Me.IconsImageList.Images.SetKeyName(3, "form.ico")
        '
        'StatusBar1
        '
        Me.StatusBar1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.StatusBar1.Dock = System.Windows.Forms.DockStyle.None
        Me.StatusBar1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StatusBar1.Location = New System.Drawing.Point(0, 696)
        Me.StatusBar1.Name = "StatusBar1"
        Me.StatusBar1.Panels.AddRange(New System.Windows.Forms.StatusBarPanel() {Me.StatusBarPanel1, Me.StatusBarPanel2, Me.StatusBarPanel3})
        Me.StatusBar1.ShowPanels = True
        Me.StatusBar1.Size = New System.Drawing.Size(1018, 20)
        Me.StatusBar1.TabIndex = 13
        Me.StatusBar1.Text = "         Status"
        '
        'StatusBarPanel1
        '
        Me.StatusBarPanel1.BorderStyle = System.Windows.Forms.StatusBarPanelBorderStyle.None
        Me.StatusBarPanel1.Name = "StatusBarPanel1"
        Me.StatusBarPanel1.Text = "    Status"
        Me.StatusBarPanel1.Width = 750
        '
        'StatusBarPanel2
        '
        Me.StatusBarPanel2.BorderStyle = System.Windows.Forms.StatusBarPanelBorderStyle.Raised
        Me.StatusBarPanel2.Name = "StatusBarPanel2"
        Me.StatusBarPanel2.Text = "Date"
        Me.StatusBarPanel2.Width = 160
        '
        'StatusBarPanel3
        '
        Me.StatusBarPanel3.BorderStyle = System.Windows.Forms.StatusBarPanelBorderStyle.None
        Me.StatusBarPanel3.Name = "StatusBarPanel3"
        Me.StatusBarPanel3.Text = "Time"
        Me.StatusBarPanel3.Width = 90
        '
        'pbTaskProgress
        '
        Me.pbTaskProgress.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pbTaskProgress.BackColor = System.Drawing.Color.DarkRed
        Me.pbTaskProgress.ForeColor = System.Drawing.SystemColors.Control
        Me.pbTaskProgress.Location = New System.Drawing.Point(0, 83)
        Me.pbTaskProgress.Name = "pbTaskProgress"
        Me.pbTaskProgress.Size = New System.Drawing.Size(1019, 1)
        Me.pbTaskProgress.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.pbTaskProgress.TabIndex = 8
        Me.pbTaskProgress.UseWaitCursor = True
        Me.pbTaskProgress.Visible = False
        '
        'ColorDialogTreeView
        '
        Me.ColorDialogTreeView.Color = System.Drawing.Color.Blue
        Me.ColorDialogTreeView.FullOpen = True
        Me.ColorDialogTreeView.ShowHelp = True
        '
        'SplitFrm
        '
        Me.SplitFrm.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SplitFrm.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SplitFrm.Location = New System.Drawing.Point(0, 83)
        Me.SplitFrm.Name = "SplitFrm"
        '
        'SplitFrm.Panel1
        '
        Me.SplitFrm.Panel1.BackColor = System.Drawing.Color.LightSteelBlue
        Me.SplitFrm.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SplitFrm.Panel1.Controls.Add(Me.TreeView)
        Me.SplitFrm.Panel1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SplitFrm.Panel1MinSize = 0
        '
        'SplitFrm.Panel2
        '
        Me.SplitFrm.Panel2.AllowDrop = True
        Me.SplitFrm.Panel2.AutoScroll = True
        Me.SplitFrm.Panel2.BackgroundImage = CType(resources.GetObject("SplitFrm.Panel2.BackgroundImage"), System.Drawing.Image)
        Me.SplitFrm.Panel2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.SplitFrm.Panel2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SplitFrm.Panel2MinSize = 0
        Me.SplitFrm.Size = New System.Drawing.Size(1020, 607)
        Me.SplitFrm.SplitterDistance = 179
        Me.SplitFrm.SplitterWidth = 6
        Me.SplitFrm.TabIndex = 10
        '
        'TreeView
        '
        Me.TreeView.BackColor = System.Drawing.Color.AliceBlue
        Me.TreeView.ContextMenuStrip = Me.ContextMenuStrip
        Me.TreeView.Cursor = System.Windows.Forms.Cursors.Default
        Me.TreeView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TreeView.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TreeView.ForeColor = System.Drawing.Color.Black
        Me.TreeView.HotTracking = True
        Me.TreeView.ImageIndex = 0
        Me.TreeView.ImageList = Me.IconsImageList
        Me.TreeView.LineColor = System.Drawing.Color.Gray
        Me.TreeView.Location = New System.Drawing.Point(0, 0)
        Me.TreeView.Name = "TreeView"
        TreeNode1.Name = "Node1"
        TreeNode1.Text = "Sample Node"
        TreeNode2.Name = "Node2"
        TreeNode2.Text = "Sample Node"
        TreeNode3.Name = "Node0"
        TreeNode3.Text = "Sample Node"
        TreeNode4.Name = "Node3"
        TreeNode4.Text = "Sample Node"
        Me.TreeView.Nodes.AddRange(New System.Windows.Forms.TreeNode() {TreeNode3, TreeNode4})
        Me.TreeView.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TreeView.SelectedImageIndex = 0
        Me.TreeView.ShowLines = False
        Me.TreeView.ShowNodeToolTips = True
        Me.TreeView.ShowPlusMinus = False
        Me.TreeView.ShowRootLines = False
        Me.TreeView.Size = New System.Drawing.Size(175, 603)
        Me.TreeView.TabIndex = 0
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = ".dat"
        '
        'GroupLinks_
        '
        Me.GroupLinks_.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupLinks_.BackColor = System.Drawing.Color.Transparent
        Me.GroupLinks_.BackgroundImage = CType(resources.GetObject("GroupLinks_.BackgroundImage"), System.Drawing.Image)
        Me.GroupLinks_.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.GroupLinks_.Controls.Add(Me.GroupLinks)
        Me.GroupLinks_.Controls.Add(Me.lblForm)
        Me.GroupLinks_.Controls.Add(Me.lblTreeview)
        Me.GroupLinks_.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupLinks_.Font = New System.Drawing.Font("Microsoft Sans Serif", 1.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupLinks_.Location = New System.Drawing.Point(-1, 60)
        Me.GroupLinks_.Name = "GroupLinks_"
        Me.GroupLinks_.Size = New System.Drawing.Size(1021, 23)
        Me.GroupLinks_.TabIndex = 14
        Me.GroupLinks_.TabStop = False
        '
        'GroupLinks
        '
        Me.GroupLinks.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupLinks.Controls.Add(Me.input)
        Me.GroupLinks.Controls.Add(Me.FourUp)
        Me.GroupLinks.Controls.Add(Me.Copy1)
        Me.GroupLinks.Controls.Add(Me.Copy2)
        Me.GroupLinks.Controls.Add(Me.ThreeUp)
        Me.GroupLinks.Controls.Add(Me.CopyD)
        Me.GroupLinks.Controls.Add(Me.CopyC)
        Me.GroupLinks.Controls.Add(Me.CopyA)
        Me.GroupLinks.Controls.Add(Me.CopyB)
        Me.GroupLinks.Font = New System.Drawing.Font("Microsoft Sans Serif", 1.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(163, Byte))
        Me.GroupLinks.Location = New System.Drawing.Point(781, 0)
        Me.GroupLinks.Name = "GroupLinks"
        Me.GroupLinks.Size = New System.Drawing.Size(236, 25)
        Me.GroupLinks.TabIndex = 0
        Me.GroupLinks.TabStop = False
        Me.GroupLinks.Visible = False
        '
        'input
        '
        Me.input.BackColor = System.Drawing.Color.WhiteSmoke
        Me.input.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.input.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.input.ForeColor = System.Drawing.Color.DimGray
        Me.input.Image = CType(resources.GetObject("input.Image"), System.Drawing.Image)
        Me.input.Location = New System.Drawing.Point(0, 4)
        Me.input.Name = "input"
        Me.input.Size = New System.Drawing.Size(42, 17)
        Me.input.TabIndex = 11
        Me.input.UseVisualStyleBackColor = False
        '
        'FourUp
        '
        Me.FourUp.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.FourUp.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FourUp.ForeColor = System.Drawing.Color.Red
        Me.FourUp.Image = CType(resources.GetObject("FourUp.Image"), System.Drawing.Image)
        Me.FourUp.Location = New System.Drawing.Point(205, 4)
        Me.FourUp.Name = "FourUp"
        Me.FourUp.Size = New System.Drawing.Size(32, 17)
        Me.FourUp.TabIndex = 0
        Me.FourUp.UseVisualStyleBackColor = True
        '
        'Copy1
        '
        Me.Copy1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Copy1.ForeColor = System.Drawing.Color.Transparent
        Me.Copy1.Image = CType(resources.GetObject("Copy1.Image"), System.Drawing.Image)
        Me.Copy1.Location = New System.Drawing.Point(130, 4)
        Me.Copy1.Name = "Copy1"
        Me.Copy1.Size = New System.Drawing.Size(20, 17)
        Me.Copy1.TabIndex = 10
        Me.Copy1.UseVisualStyleBackColor = True
        '
        'Copy2
        '
        Me.Copy2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Copy2.ForeColor = System.Drawing.Color.Transparent
        Me.Copy2.Image = CType(resources.GetObject("Copy2.Image"), System.Drawing.Image)
        Me.Copy2.Location = New System.Drawing.Point(152, 4)
        Me.Copy2.Name = "Copy2"
        Me.Copy2.Size = New System.Drawing.Size(20, 17)
        Me.Copy2.TabIndex = 10
        Me.Copy2.UseVisualStyleBackColor = True
        '
        'ThreeUp
        '
        Me.ThreeUp.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ThreeUp.Image = CType(resources.GetObject("ThreeUp.Image"), System.Drawing.Image)
        Me.ThreeUp.Location = New System.Drawing.Point(173, 4)
        Me.ThreeUp.Name = "ThreeUp"
        Me.ThreeUp.Size = New System.Drawing.Size(32, 17)
        Me.ThreeUp.TabIndex = 12
        Me.ThreeUp.UseVisualStyleBackColor = True
        '
        'CopyD
        '
        Me.CopyD.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.CopyD.ForeColor = System.Drawing.Color.Transparent
        Me.CopyD.Image = CType(resources.GetObject("CopyD.Image"), System.Drawing.Image)
        Me.CopyD.Location = New System.Drawing.Point(109, 4)
        Me.CopyD.Name = "CopyD"
        Me.CopyD.Size = New System.Drawing.Size(20, 17)
        Me.CopyD.TabIndex = 10
        Me.CopyD.UseVisualStyleBackColor = True
        '
        'CopyC
        '
        Me.CopyC.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.CopyC.ForeColor = System.Drawing.Color.Transparent
        Me.CopyC.Image = CType(resources.GetObject("CopyC.Image"), System.Drawing.Image)
        Me.CopyC.Location = New System.Drawing.Point(88, 4)
        Me.CopyC.Name = "CopyC"
        Me.CopyC.Size = New System.Drawing.Size(20, 17)
        Me.CopyC.TabIndex = 10
        Me.CopyC.UseVisualStyleBackColor = True
        '
        'CopyA
        '
        Me.CopyA.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.CopyA.ForeColor = System.Drawing.Color.Transparent
        Me.CopyA.Image = CType(resources.GetObject("CopyA.Image"), System.Drawing.Image)
        Me.CopyA.Location = New System.Drawing.Point(46, 4)
        Me.CopyA.Name = "CopyA"
        Me.CopyA.Size = New System.Drawing.Size(20, 17)
        Me.CopyA.TabIndex = 10
        Me.CopyA.Text = "pp"
        Me.CopyA.UseVisualStyleBackColor = True
        '
        'CopyB
        '
        Me.CopyB.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.CopyB.ForeColor = System.Drawing.Color.Transparent
        Me.CopyB.Image = CType(resources.GetObject("CopyB.Image"), System.Drawing.Image)
        Me.CopyB.Location = New System.Drawing.Point(67, 4)
        Me.CopyB.Name = "CopyB"
        Me.CopyB.Size = New System.Drawing.Size(20, 17)
        Me.CopyB.TabIndex = 10
        Me.CopyB.UseVisualStyleBackColor = True
        '
        'lblForm
        '
        Me.lblForm.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblForm.BackColor = System.Drawing.Color.Transparent
        Me.lblForm.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblForm.ForeColor = System.Drawing.Color.White
        Me.lblForm.Location = New System.Drawing.Point(199, 2)
        Me.lblForm.Name = "lblForm"
        Me.lblForm.Size = New System.Drawing.Size(574, 18)
        Me.lblForm.TabIndex = 7
        Me.lblForm.Text = "Form:  "
        Me.lblForm.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblTreeview
        '
        Me.lblTreeview.BackColor = System.Drawing.Color.Transparent
        Me.lblTreeview.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblTreeview.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTreeview.ForeColor = System.Drawing.Color.LightCyan
        Me.lblTreeview.Location = New System.Drawing.Point(4, 2)
        Me.lblTreeview.Name = "lblTreeview"
        Me.lblTreeview.Size = New System.Drawing.Size(154, 19)
        Me.lblTreeview.TabIndex = 5
        Me.lblTreeview.Text = "Treeview : (Show)"
        Me.lblTreeview.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'FormMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightSteelBlue
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(1020, 716)
        Me.Controls.Add(Me.GroupLinks_)
        Me.Controls.Add(Me.StatusBar1)
        Me.Controls.Add(Me.pbTaskProgress)
        Me.Controls.Add(Me.SplitFrm)
        Me.Controls.Add(Me.ToolEasy)
        Me.Controls.Add(Me.MenuStrip)
        Me.ForeColor = System.Drawing.Color.Red
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MainMenuStrip = Me.MenuStrip
        Me.Name = "FormMain"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Easy W2-1099s Forms Processing Software For Year 2010"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.MenuStrip.ResumeLayout(False)
        Me.MenuStrip.PerformLayout()
        Me.ToolEasy.ResumeLayout(False)
        Me.ToolEasy.PerformLayout()
        CType(Me.StatusBarPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StatusBarPanel2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StatusBarPanel3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitFrm.Panel1.ResumeLayout(False)
        Me.SplitFrm.ResumeLayout(False)
        Me.GroupLinks_.ResumeLayout(False)
        Me.GroupLinks.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
