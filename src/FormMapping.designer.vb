<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormMapping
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormMapping))
        Me.rd_excelfile = New System.Windows.Forms.RadioButton
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.FileListBox = New Microsoft.VisualBasic.Compatibility.VB6.FileListBox
        Me.Drives = New Microsoft.VisualBasic.Compatibility.VB6.DriveListBox
        Me.DirDrive = New Microsoft.VisualBasic.Compatibility.VB6.DirListBox
        Me.rd_CSVfile = New System.Windows.Forms.RadioButton
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.ProgressBarImEx = New System.Windows.Forms.ProgressBar
        Me.ListView2 = New System.Windows.Forms.ListView
        Me.ListView1 = New System.Windows.Forms.ListView
        Me.bt_import = New System.Windows.Forms.Button
        Me.bt_clearallfield = New System.Windows.Forms.Button
        Me.bt_selectallfield = New System.Windows.Forms.Button
        Me.ComboBox2 = New System.Windows.Forms.ComboBox
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'rd_excelfile
        '
        Me.rd_excelfile.AutoSize = True
        Me.rd_excelfile.ForeColor = System.Drawing.Color.Black
        Me.rd_excelfile.Location = New System.Drawing.Point(18, 44)
        Me.rd_excelfile.Name = "rd_excelfile"
        Me.rd_excelfile.Size = New System.Drawing.Size(70, 17)
        Me.rd_excelfile.TabIndex = 0
        Me.rd_excelfile.TabStop = True
        Me.rd_excelfile.Text = "Excel File"
        Me.rd_excelfile.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.FileListBox)
        Me.GroupBox1.Controls.Add(Me.Drives)
        Me.GroupBox1.Controls.Add(Me.DirDrive)
        Me.GroupBox1.Controls.Add(Me.rd_CSVfile)
        Me.GroupBox1.Controls.Add(Me.rd_excelfile)
        Me.GroupBox1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.GroupBox1.Location = New System.Drawing.Point(12, 6)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(810, 124)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        '
        'FileListBox
        '
        Me.FileListBox.FormattingEnabled = True
        Me.FileListBox.Location = New System.Drawing.Point(382, 19)
        Me.FileListBox.Name = "FileListBox"
        Me.FileListBox.Pattern = "*.*"
        Me.FileListBox.Size = New System.Drawing.Size(289, 95)
        Me.FileListBox.TabIndex = 16
        '
        'Drives
        '
        Me.Drives.FormattingEnabled = True
        Me.Drives.Location = New System.Drawing.Point(105, 10)
        Me.Drives.Name = "Drives"
        Me.Drives.Size = New System.Drawing.Size(239, 21)
        Me.Drives.TabIndex = 15
        '
        'DirDrive
        '
        Me.DirDrive.AllowDrop = True
        Me.DirDrive.FormattingEnabled = True
        Me.DirDrive.IntegralHeight = False
        Me.DirDrive.Location = New System.Drawing.Point(105, 37)
        Me.DirDrive.Name = "DirDrive"
        Me.DirDrive.Size = New System.Drawing.Size(239, 81)
        Me.DirDrive.TabIndex = 14
        '
        'rd_CSVfile
        '
        Me.rd_CSVfile.AutoSize = True
        Me.rd_CSVfile.ForeColor = System.Drawing.Color.Black
        Me.rd_CSVfile.Location = New System.Drawing.Point(19, 74)
        Me.rd_CSVfile.Name = "rd_CSVfile"
        Me.rd_CSVfile.Size = New System.Drawing.Size(65, 17)
        Me.rd_CSVfile.TabIndex = 0
        Me.rd_CSVfile.TabStop = True
        Me.rd_CSVfile.Text = "CSV File"
        Me.rd_CSVfile.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox2.Controls.Add(Me.ProgressBarImEx)
        Me.GroupBox2.Controls.Add(Me.ListView2)
        Me.GroupBox2.Controls.Add(Me.ListView1)
        Me.GroupBox2.Controls.Add(Me.bt_import)
        Me.GroupBox2.Controls.Add(Me.bt_clearallfield)
        Me.GroupBox2.Controls.Add(Me.bt_selectallfield)
        Me.GroupBox2.Controls.Add(Me.ComboBox2)
        Me.GroupBox2.Controls.Add(Me.ComboBox1)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.GroupBox2.Location = New System.Drawing.Point(3, 132)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(819, 483)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        '
        'ProgressBarImEx
        '
        Me.ProgressBarImEx.Location = New System.Drawing.Point(42, 53)
        Me.ProgressBarImEx.Name = "ProgressBarImEx"
        Me.ProgressBarImEx.Size = New System.Drawing.Size(10, 10)
        Me.ProgressBarImEx.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.ProgressBarImEx.TabIndex = 17
        Me.ProgressBarImEx.UseWaitCursor = True
        Me.ProgressBarImEx.Visible = False
        '
        'ListView2
        '
        Me.ListView2.AllowDrop = True
        Me.ListView2.BackColor = System.Drawing.SystemColors.Window
        Me.ListView2.BackgroundImageTiled = True
        Me.ListView2.CheckBoxes = True
        Me.ListView2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListView2.ForeColor = System.Drawing.Color.Blue
        Me.ListView2.GridLines = True
        Me.ListView2.HideSelection = False
        Me.ListView2.LabelEdit = True
        Me.ListView2.Location = New System.Drawing.Point(334, 83)
        Me.ListView2.MultiSelect = False
        Me.ListView2.Name = "ListView2"
        Me.ListView2.ShowItemToolTips = True
        Me.ListView2.Size = New System.Drawing.Size(479, 394)
        Me.ListView2.TabIndex = 17
        Me.ListView2.UseCompatibleStateImageBehavior = False
        Me.ListView2.View = System.Windows.Forms.View.Details
        '
        'ListView1
        '
        Me.ListView1.AllowDrop = True
        Me.ListView1.BackColor = System.Drawing.SystemColors.Window
        Me.ListView1.CheckBoxes = True
        Me.ListView1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListView1.ForeColor = System.Drawing.Color.Blue
        Me.ListView1.GridLines = True
        Me.ListView1.HideSelection = False
        Me.ListView1.Location = New System.Drawing.Point(6, 80)
        Me.ListView1.Name = "ListView1"
        Me.ListView1.ShowItemToolTips = True
        Me.ListView1.Size = New System.Drawing.Size(311, 397)
        Me.ListView1.TabIndex = 16
        Me.ListView1.UseCompatibleStateImageBehavior = False
        Me.ListView1.View = System.Windows.Forms.View.Details
        '
        'bt_import
        '
        Me.bt_import.BackColor = System.Drawing.Color.White
        Me.bt_import.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.bt_import.FlatAppearance.BorderSize = 0
        Me.bt_import.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bt_import.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt_import.ForeColor = System.Drawing.Color.Transparent
        Me.bt_import.Image = CType(resources.GetObject("bt_import.Image"), System.Drawing.Image)
        Me.bt_import.Location = New System.Drawing.Point(535, 37)
        Me.bt_import.Name = "bt_import"
        Me.bt_import.Size = New System.Drawing.Size(83, 31)
        Me.bt_import.TabIndex = 15
        Me.bt_import.UseVisualStyleBackColor = False
        '
        'bt_clearallfield
        '
        Me.bt_clearallfield.BackColor = System.Drawing.Color.White
        Me.bt_clearallfield.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.bt_clearallfield.FlatAppearance.BorderSize = 0
        Me.bt_clearallfield.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bt_clearallfield.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt_clearallfield.ForeColor = System.Drawing.Color.Transparent
        Me.bt_clearallfield.Image = CType(resources.GetObject("bt_clearallfield.Image"), System.Drawing.Image)
        Me.bt_clearallfield.Location = New System.Drawing.Point(310, 36)
        Me.bt_clearallfield.Name = "bt_clearallfield"
        Me.bt_clearallfield.Size = New System.Drawing.Size(130, 32)
        Me.bt_clearallfield.TabIndex = 15
        Me.bt_clearallfield.UseVisualStyleBackColor = False
        '
        'bt_selectallfield
        '
        Me.bt_selectallfield.BackColor = System.Drawing.Color.White
        Me.bt_selectallfield.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.bt_selectallfield.FlatAppearance.BorderSize = 0
        Me.bt_selectallfield.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bt_selectallfield.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt_selectallfield.ForeColor = System.Drawing.Color.Transparent
        Me.bt_selectallfield.Image = CType(resources.GetObject("bt_selectallfield.Image"), System.Drawing.Image)
        Me.bt_selectallfield.Location = New System.Drawing.Point(149, 36)
        Me.bt_selectallfield.Name = "bt_selectallfield"
        Me.bt_selectallfield.Size = New System.Drawing.Size(132, 32)
        Me.bt_selectallfield.TabIndex = 15
        Me.bt_selectallfield.UseVisualStyleBackColor = False
        '
        'ComboBox2
        '
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Items.AddRange(New Object() {"Filer", "Recipient"})
        Me.ComboBox2.Location = New System.Drawing.Point(404, 10)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(183, 21)
        Me.ComboBox2.TabIndex = 7
        '
        'ComboBox1
        '
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(133, 10)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(133, 21)
        Me.ComboBox1.TabIndex = 7
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(282, 16)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(116, 13)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "Destination Data Fields"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(30, 13)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(97, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Source Data Fields"
        '
        'FormMapping
        '
        Me.AllowDrop = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(826, 616)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FormMapping"
        Me.Text = "Mapping For Import Data"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents rd_excelfile As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents rd_CSVfile As System.Windows.Forms.RadioButton
    Friend WithEvents FileListBox As Microsoft.VisualBasic.Compatibility.VB6.FileListBox
    Friend WithEvents Drives As Microsoft.VisualBasic.Compatibility.VB6.DriveListBox
    Friend WithEvents DirDrive As Microsoft.VisualBasic.Compatibility.VB6.DirListBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents bt_selectallfield As System.Windows.Forms.Button
    Friend WithEvents bt_import As System.Windows.Forms.Button
    Friend WithEvents bt_clearallfield As System.Windows.Forms.Button
    Friend WithEvents ListView2 As System.Windows.Forms.ListView
    Friend WithEvents ListView1 As System.Windows.Forms.ListView
    Friend WithEvents ProgressBarImEx As System.Windows.Forms.ProgressBar
End Class
