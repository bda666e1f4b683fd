<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormRestoredBackup
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormRestoredBackup))
        Me.Drives = New Microsoft.VisualBasic.Compatibility.VB6.DriveListBox
        Me.DirDrive = New Microsoft.VisualBasic.Compatibility.VB6.DirListBox
        Me.Listfiler = New System.Windows.Forms.ListView
        Me.ColumnHeader4 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader3 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.closeform = New System.Windows.Forms.Button
        Me.bt_Backup = New System.Windows.Forms.Button
        Me.bt_restore = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'Drives
        '
        Me.Drives.FormattingEnabled = True
        Me.Drives.Location = New System.Drawing.Point(223, 34)
        Me.Drives.Name = "Drives"
        Me.Drives.Size = New System.Drawing.Size(244, 21)
        Me.Drives.TabIndex = 10
        '
        'DirDrive
        '
        Me.DirDrive.AllowDrop = True
        Me.DirDrive.FormattingEnabled = True
        Me.DirDrive.IntegralHeight = False
        Me.DirDrive.Location = New System.Drawing.Point(223, 61)
        Me.DirDrive.Name = "DirDrive"
        Me.DirDrive.Size = New System.Drawing.Size(244, 326)
        Me.DirDrive.TabIndex = 9
        '
        'Listfiler
        '
        Me.Listfiler.BackgroundImageTiled = True
        Me.Listfiler.CheckBoxes = True
        Me.Listfiler.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader4, Me.ColumnHeader3})
        Me.Listfiler.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Listfiler.ForeColor = System.Drawing.Color.Blue
        Me.Listfiler.FullRowSelect = True
        Me.Listfiler.GridLines = True
        Me.Listfiler.HideSelection = False
        Me.Listfiler.Location = New System.Drawing.Point(6, 32)
        Me.Listfiler.MultiSelect = False
        Me.Listfiler.Name = "Listfiler"
        Me.Listfiler.ShowItemToolTips = True
        Me.Listfiler.Size = New System.Drawing.Size(201, 355)
        Me.Listfiler.TabIndex = 8
        Me.Listfiler.UseCompatibleStateImageBehavior = False
        Me.Listfiler.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "Filer(s)"
        Me.ColumnHeader4.Width = 197
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "FileID"
        Me.ColumnHeader3.Width = 0
        '
        'closeform
        '
        Me.closeform.BackColor = System.Drawing.Color.White
        Me.closeform.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.closeform.FlatAppearance.BorderSize = 0
        Me.closeform.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.closeform.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.closeform.ForeColor = System.Drawing.Color.Transparent
        Me.closeform.Image = CType(resources.GetObject("closeform.Image"), System.Drawing.Image)
        Me.closeform.Location = New System.Drawing.Point(250, 407)
        Me.closeform.Name = "closeform"
        Me.closeform.Size = New System.Drawing.Size(79, 32)
        Me.closeform.TabIndex = 12
        Me.closeform.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.closeform.UseVisualStyleBackColor = False
        '
        'bt_Backup
        '
        Me.bt_Backup.BackColor = System.Drawing.Color.White
        Me.bt_Backup.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.bt_Backup.FlatAppearance.BorderSize = 0
        Me.bt_Backup.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bt_Backup.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt_Backup.ForeColor = System.Drawing.Color.Transparent
        Me.bt_Backup.Image = CType(resources.GetObject("bt_Backup.Image"), System.Drawing.Image)
        Me.bt_Backup.Location = New System.Drawing.Point(110, 407)
        Me.bt_Backup.Name = "bt_Backup"
        Me.bt_Backup.Size = New System.Drawing.Size(93, 32)
        Me.bt_Backup.TabIndex = 11
        Me.bt_Backup.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.bt_Backup.UseVisualStyleBackColor = False
        '
        'bt_restore
        '
        Me.bt_restore.BackColor = System.Drawing.Color.White
        Me.bt_restore.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.bt_restore.FlatAppearance.BorderSize = 0
        Me.bt_restore.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bt_restore.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt_restore.ForeColor = System.Drawing.Color.Transparent
        Me.bt_restore.Image = CType(resources.GetObject("bt_restore.Image"), System.Drawing.Image)
        Me.bt_restore.Location = New System.Drawing.Point(110, 408)
        Me.bt_restore.Name = "bt_restore"
        Me.bt_restore.Size = New System.Drawing.Size(93, 32)
        Me.bt_restore.TabIndex = 13
        Me.bt_restore.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.bt_restore.UseVisualStyleBackColor = False
        '
        'FormRestoredBackup
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(473, 463)
        Me.Controls.Add(Me.bt_restore)
        Me.Controls.Add(Me.closeform)
        Me.Controls.Add(Me.bt_Backup)
        Me.Controls.Add(Me.Drives)
        Me.Controls.Add(Me.DirDrive)
        Me.Controls.Add(Me.Listfiler)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FormRestoredBackup"
        Me.Text = "FormRestoredBackup"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Drives As Microsoft.VisualBasic.Compatibility.VB6.DriveListBox
    Friend WithEvents DirDrive As Microsoft.VisualBasic.Compatibility.VB6.DirListBox
    Public WithEvents Listfiler As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader4 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
    Friend WithEvents closeform As System.Windows.Forms.Button
    Friend WithEvents bt_Backup As System.Windows.Forms.Button
    Friend WithEvents bt_restore As System.Windows.Forms.Button

End Class
