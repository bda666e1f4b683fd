Partial Class FormMain
    Inherits System.Windows.Forms.Form

    Friend WithEvents ListUserAccountToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TransmittalW2s As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Transmittal1099s As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ViewFilesForEFW2ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents W2ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LinkToDownloadAccuWage2007ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LinkToDownloadView1099sEfileText2007ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Form4419ApplicationToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Form8809FileExtensionToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LinkToInternetFireirsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InstructionToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Ins1096ToolStrip As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Ins1098ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Ins1098CToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Ins1098ETToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Ins1099ACToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Ins1099BToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Ins1099CAPToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Ins1099DIVToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Ins1099GToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Ins1099HToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Ins1099INTOIDToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Ins1099LTCToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Ins1099MISCToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Ins1099PTRToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Ins1099QToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Ins1099R5498ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Ins1099SToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Ins1099_5498SSAToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InsW2GToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InsW2W3ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TreeView As System.Windows.Forms.TreeView
    Friend WithEvents OpenFilerToolStrip As System.Windows.Forms.ToolStripButton
    Friend WithEvents IconsImageList As System.Windows.Forms.ImageList
    Friend WithEvents DeleteToolStrip As System.Windows.Forms.ToolStripButton
    Friend WithEvents ContextMenuStrip As System.Windows.Forms.ContextMenuStrip
End Class
