<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormPrintForms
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormPrintForms))
        Me.chk_printallw2s = New System.Windows.Forms.CheckBox()
        Me.ListEMPLOYEE = New System.Windows.Forms.ListView()
        Me.SSN = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ReName = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.id = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.EIN_SSN = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.Exitform = New System.Windows.Forms.Button()
        Me.PrintForm = New System.Windows.Forms.Button()
        Me.ComboName = New System.Windows.Forms.ComboBox()
        Me.cbbCopys = New System.Windows.Forms.ComboBox()
        Me.ChekAllCopy = New System.Windows.Forms.CheckBox()
        Me.RadioBlank = New System.Windows.Forms.RadioButton()
        Me.RadioFilledIn = New System.Windows.Forms.RadioButton()
        Me.RadioPreFormatted = New System.Windows.Forms.RadioButton()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.lb_name = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.lb_printfor = New System.Windows.Forms.Label()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'chk_printallw2s
        '
        Me.chk_printallw2s.AutoSize = True
        Me.chk_printallw2s.BackColor = System.Drawing.Color.Transparent
        Me.chk_printallw2s.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chk_printallw2s.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk_printallw2s.ForeColor = System.Drawing.Color.Crimson
        Me.chk_printallw2s.Location = New System.Drawing.Point(27, 38)
        Me.chk_printallw2s.Name = "chk_printallw2s"
        Me.chk_printallw2s.Size = New System.Drawing.Size(301, 17)
        Me.chk_printallw2s.TabIndex = 1
        Me.chk_printallw2s.Text = "PRINT ALL W2 FORMS FOR EVERY RECIPIENT"
        Me.chk_printallw2s.UseVisualStyleBackColor = False
        '
        'ListEMPLOYEE
        '
        Me.ListEMPLOYEE.CheckBoxes = True
        Me.ListEMPLOYEE.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.SSN, Me.ReName, Me.id, Me.EIN_SSN})
        Me.ListEMPLOYEE.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListEMPLOYEE.ForeColor = System.Drawing.Color.MediumBlue
        Me.ListEMPLOYEE.GridLines = True
        Me.ListEMPLOYEE.Location = New System.Drawing.Point(81, 66)
        Me.ListEMPLOYEE.Name = "ListEMPLOYEE"
        Me.ListEMPLOYEE.Size = New System.Drawing.Size(404, 373)
        Me.ListEMPLOYEE.TabIndex = 2
        Me.ListEMPLOYEE.UseCompatibleStateImageBehavior = False
        Me.ListEMPLOYEE.View = System.Windows.Forms.View.Details
        '
        'SSN
        '
        Me.SSN.Text = "SSN"
        Me.SSN.Width = 100
        '
        'ReName
        '
        Me.ReName.Text = "Name"
        Me.ReName.Width = 300
        '
        'id
        '
        Me.id.Text = "ID"
        Me.id.Width = 0
        '
        'EIN_SSN
        '
        Me.EIN_SSN.Text = "EIN_SSN"
        Me.EIN_SSN.Width = 0
        '
        'Exitform
        '
        Me.Exitform.BackColor = System.Drawing.Color.White
        Me.Exitform.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Exitform.FlatAppearance.BorderSize = 0
        Me.Exitform.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Exitform.Font = New System.Drawing.Font("Arial", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Exitform.ForeColor = System.Drawing.Color.Transparent
        Me.Exitform.Image = CType(resources.GetObject("Exitform.Image"), System.Drawing.Image)
        Me.Exitform.Location = New System.Drawing.Point(459, 28)
        Me.Exitform.Name = "Exitform"
        Me.Exitform.Size = New System.Drawing.Size(80, 32)
        Me.Exitform.TabIndex = 10
        Me.Exitform.TabStop = False
        Me.Exitform.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Exitform.UseVisualStyleBackColor = False
        '
        'PrintForm
        '
        Me.PrintForm.BackColor = System.Drawing.Color.White
        Me.PrintForm.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PrintForm.FlatAppearance.BorderSize = 0
        Me.PrintForm.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PrintForm.Font = New System.Drawing.Font("Arial", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrintForm.ForeColor = System.Drawing.Color.Transparent
        Me.PrintForm.Image = CType(resources.GetObject("PrintForm.Image"), System.Drawing.Image)
        Me.PrintForm.Location = New System.Drawing.Point(459, 83)
        Me.PrintForm.Name = "PrintForm"
        Me.PrintForm.Size = New System.Drawing.Size(80, 32)
        Me.PrintForm.TabIndex = 9
        Me.PrintForm.TabStop = False
        Me.PrintForm.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.PrintForm.UseVisualStyleBackColor = False
        '
        'ComboName
        '
        Me.ComboName.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboName.FormattingEnabled = True
        Me.ComboName.Location = New System.Drawing.Point(14, 21)
        Me.ComboName.Name = "ComboName"
        Me.ComboName.Size = New System.Drawing.Size(394, 24)
        Me.ComboName.TabIndex = 8
        '
        'cbbCopys
        '
        Me.cbbCopys.FormattingEnabled = True
        Me.cbbCopys.Location = New System.Drawing.Point(221, 40)
        Me.cbbCopys.Name = "cbbCopys"
        Me.cbbCopys.Size = New System.Drawing.Size(130, 22)
        Me.cbbCopys.TabIndex = 7
        '
        'ChekAllCopy
        '
        Me.ChekAllCopy.AutoSize = True
        Me.ChekAllCopy.BackColor = System.Drawing.Color.Transparent
        Me.ChekAllCopy.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ChekAllCopy.ForeColor = System.Drawing.Color.Blue
        Me.ChekAllCopy.Location = New System.Drawing.Point(28, 42)
        Me.ChekAllCopy.Name = "ChekAllCopy"
        Me.ChekAllCopy.Size = New System.Drawing.Size(185, 18)
        Me.ChekAllCopy.TabIndex = 6
        Me.ChekAllCopy.Text = "All Copies (Except Copy A)"
        Me.ChekAllCopy.UseVisualStyleBackColor = False
        '
        'RadioBlank
        '
        Me.RadioBlank.AutoSize = True
        Me.RadioBlank.BackColor = System.Drawing.Color.Transparent
        Me.RadioBlank.ForeColor = System.Drawing.Color.Blue
        Me.RadioBlank.Location = New System.Drawing.Point(184, 18)
        Me.RadioBlank.Name = "RadioBlank"
        Me.RadioBlank.Size = New System.Drawing.Size(58, 18)
        Me.RadioBlank.TabIndex = 5
        Me.RadioBlank.TabStop = True
        Me.RadioBlank.Tag = "3"
        Me.RadioBlank.Text = "Blank"
        Me.RadioBlank.UseVisualStyleBackColor = False
        '
        'RadioFilledIn
        '
        Me.RadioFilledIn.AutoSize = True
        Me.RadioFilledIn.BackColor = System.Drawing.Color.Transparent
        Me.RadioFilledIn.ForeColor = System.Drawing.Color.Blue
        Me.RadioFilledIn.Location = New System.Drawing.Point(57, 17)
        Me.RadioFilledIn.Name = "RadioFilledIn"
        Me.RadioFilledIn.Size = New System.Drawing.Size(72, 18)
        Me.RadioFilledIn.TabIndex = 3
        Me.RadioFilledIn.TabStop = True
        Me.RadioFilledIn.Tag = "3"
        Me.RadioFilledIn.Text = "Filled In"
        Me.RadioFilledIn.UseVisualStyleBackColor = False
        '
        'RadioPreFormatted
        '
        Me.RadioPreFormatted.AutoSize = True
        Me.RadioPreFormatted.BackColor = System.Drawing.Color.Transparent
        Me.RadioPreFormatted.Enabled = False
        Me.RadioPreFormatted.ForeColor = System.Drawing.Color.Blue
        Me.RadioPreFormatted.Location = New System.Drawing.Point(286, 16)
        Me.RadioPreFormatted.Name = "RadioPreFormatted"
        Me.RadioPreFormatted.Size = New System.Drawing.Size(114, 18)
        Me.RadioPreFormatted.TabIndex = 4
        Me.RadioPreFormatted.TabStop = True
        Me.RadioPreFormatted.Tag = "3"
        Me.RadioPreFormatted.Text = "Pre-Formatted"
        Me.RadioPreFormatted.UseVisualStyleBackColor = False
        Me.RadioPreFormatted.Visible = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.TextBox1)
        Me.GroupBox1.Controls.Add(Me.ProgressBar1)
        Me.GroupBox1.Controls.Add(Me.lb_name)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Font = New System.Drawing.Font("Tahoma", 1.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(163, 184)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(271, 100)
        Me.GroupBox1.TabIndex = 60
        Me.GroupBox1.TabStop = False
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox1.Font = New System.Drawing.Font("Tahoma", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(247, 46)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(23, 25)
        Me.TextBox1.TabIndex = 4
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(8, 48)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(231, 18)
        Me.ProgressBar1.TabIndex = 3
        Me.ProgressBar1.Visible = False
        '
        'lb_name
        '
        Me.lb_name.AutoSize = True
        Me.lb_name.BackColor = System.Drawing.Color.Transparent
        Me.lb_name.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_name.ForeColor = System.Drawing.Color.MediumBlue
        Me.lb_name.Location = New System.Drawing.Point(111, 29)
        Me.lb_name.Name = "lb_name"
        Me.lb_name.Size = New System.Drawing.Size(12, 16)
        Me.lb_name.TabIndex = 0
        Me.lb_name.Text = "."
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Crimson
        Me.Label2.Location = New System.Drawing.Point(80, 71)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(99, 15)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "PLEASE WAIT ...."
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Crimson
        Me.Label1.Location = New System.Drawing.Point(49, 12)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(160, 16)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Printing is in processing"
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox2.Controls.Add(Me.ComboName)
        Me.GroupBox2.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox2.Location = New System.Drawing.Point(14, 67)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(420, 52)
        Me.GroupBox2.TabIndex = 62
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = " Printer"
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox3.Controls.Add(Me.RadioBlank)
        Me.GroupBox3.Controls.Add(Me.RadioPreFormatted)
        Me.GroupBox3.Controls.Add(Me.RadioFilledIn)
        Me.GroupBox3.Controls.Add(Me.GroupBox2)
        Me.GroupBox3.Controls.Add(Me.Exitform)
        Me.GroupBox3.Controls.Add(Me.ChekAllCopy)
        Me.GroupBox3.Controls.Add(Me.PrintForm)
        Me.GroupBox3.Controls.Add(Me.cbbCopys)
        Me.GroupBox3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupBox3.Location = New System.Drawing.Point(2, 445)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(550, 125)
        Me.GroupBox3.TabIndex = 63
        Me.GroupBox3.TabStop = False
        '
        'lb_printfor
        '
        Me.lb_printfor.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lb_printfor.BackColor = System.Drawing.Color.Transparent
        Me.lb_printfor.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_printfor.ForeColor = System.Drawing.Color.Blue
        Me.lb_printfor.Location = New System.Drawing.Point(-1, 9)
        Me.lb_printfor.Name = "lb_printfor"
        Me.lb_printfor.Size = New System.Drawing.Size(560, 18)
        Me.lb_printfor.TabIndex = 64
        Me.lb_printfor.Text = "Select ""PRINT ALL W2s ..."" or Recipient(s) to print out W2 forms"
        Me.lb_printfor.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'FormPrintForms
        '
        Me.AcceptButton = Me.PrintForm
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(558, 575)
        Me.Controls.Add(Me.lb_printfor)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.ListEMPLOYEE)
        Me.Controls.Add(Me.chk_printallw2s)
        Me.Controls.Add(Me.GroupBox3)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FormPrintForms"
        Me.Text = "Select Recipient(s) to print out W2 form(s)"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents chk_printallw2s As System.Windows.Forms.CheckBox
    Friend WithEvents ListEMPLOYEE As System.Windows.Forms.ListView
    Friend WithEvents SSN As System.Windows.Forms.ColumnHeader
    Friend WithEvents ReName As System.Windows.Forms.ColumnHeader
    Friend WithEvents id As System.Windows.Forms.ColumnHeader
    Friend WithEvents Exitform As System.Windows.Forms.Button
    Friend WithEvents PrintForm As System.Windows.Forms.Button
    Friend WithEvents ComboName As System.Windows.Forms.ComboBox
    Friend WithEvents cbbCopys As System.Windows.Forms.ComboBox
    Friend WithEvents ChekAllCopy As System.Windows.Forms.CheckBox
    Friend WithEvents RadioBlank As System.Windows.Forms.RadioButton
    Friend WithEvents RadioFilledIn As System.Windows.Forms.RadioButton
    Friend WithEvents RadioPreFormatted As System.Windows.Forms.RadioButton
    Friend WithEvents EIN_SSN As System.Windows.Forms.ColumnHeader
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lb_name As System.Windows.Forms.Label
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents lb_printfor As System.Windows.Forms.Label
End Class
