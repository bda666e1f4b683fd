Partial Class FormMain
    Inherits System.Windows.Forms.Form

    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents AutoHideTreeviewToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ColorDialogTreeView As ColorDialog
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents StatusBar1 As System.Windows.Forms.StatusBar
    Friend WithEvents StatusBarPanel1 As System.Windows.Forms.StatusBarPanel
    Friend WithEvents StatusBarPanel2 As System.Windows.Forms.StatusBarPanel
    Friend WithEvents StatusBarPanel3 As System.Windows.Forms.StatusBarPanel
    Friend WithEvents ExportExcelToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents ToolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SearchRecipientTooltrip As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator8 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator9 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents RegisterToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator10 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator11 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator12 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator13 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents LinkToInternetToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DownloadPDFPrinterDriversToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DoPDFToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrimoPDFToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PDF995ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Form8935TToolStrip As System.Windows.Forms.ToolStripButton
    Friend WithEvents Ins8935ToolStrip As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Ins1099GENToolStrip As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AddRecipientToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AddFormsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ResetFormToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RecalculateToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EditToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FindRecipientToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DeleteToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GroupLinks_ As System.Windows.Forms.GroupBox
    Friend WithEvents GroupLinks As System.Windows.Forms.GroupBox
    Friend WithEvents input As System.Windows.Forms.Button
    Friend WithEvents FourUp As System.Windows.Forms.Button
    Friend WithEvents Copy1 As System.Windows.Forms.Button
    Friend WithEvents Copy2 As System.Windows.Forms.Button
    Friend WithEvents ThreeUp As System.Windows.Forms.Button
    Friend WithEvents CopyD As System.Windows.Forms.Button
    Friend WithEvents CopyC As System.Windows.Forms.Button
    Friend WithEvents CopyA As System.Windows.Forms.Button
    Friend WithEvents CopyB As System.Windows.Forms.Button
    Friend WithEvents lblForm As System.Windows.Forms.Label
    Friend WithEvents lblTreeview As System.Windows.Forms.Label
    Friend WithEvents ToolStripSeparator15 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CloseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator14 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Publication1220ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

End Class
