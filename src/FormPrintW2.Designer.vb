<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormPrintW2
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormPrintW2))
        Me.lb_printfor = New System.Windows.Forms.Label()
        Me.chk_printallw2s = New System.Windows.Forms.CheckBox()
        Me.Exitform = New System.Windows.Forms.Button()
        Me.Print = New System.Windows.Forms.Button()
        Me.ComboName = New System.Windows.Forms.ComboBox()
        Me.cbbCopys = New System.Windows.Forms.ComboBox()
        Me.ChekAllCopy = New System.Windows.Forms.CheckBox()
        Me.RadioBlank = New System.Windows.Forms.RadioButton()
        Me.RadioFilledIn = New System.Windows.Forms.RadioButton()
        Me.RadioPreFormatted = New System.Windows.Forms.RadioButton()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.lb_name = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ListEMPLOYEE = New System.Windows.Forms.ListView()
        Me.SSN = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ReName = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.id = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.EIN_SSN = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.txtMarginTop = New System.Windows.Forms.TextBox()
        Me.txtMarginLeft = New System.Windows.Forms.TextBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'lb_printfor
        '
        Me.lb_printfor.BackColor = System.Drawing.Color.Transparent
        Me.lb_printfor.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_printfor.ForeColor = System.Drawing.Color.Blue
        Me.lb_printfor.Location = New System.Drawing.Point(-5, 9)
        Me.lb_printfor.Name = "lb_printfor"
        Me.lb_printfor.Size = New System.Drawing.Size(565, 14)
        Me.lb_printfor.TabIndex = 0
        Me.lb_printfor.Text = " Select ""PRINT ALL W2s.."""" or Recipient(s) to print out W2 forms of Recipient(s)"
        Me.lb_printfor.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'chk_printallw2s
        '
        Me.chk_printallw2s.AutoSize = True
        Me.chk_printallw2s.BackColor = System.Drawing.Color.Transparent
        Me.chk_printallw2s.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chk_printallw2s.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk_printallw2s.ForeColor = System.Drawing.Color.DarkOrchid
        Me.chk_printallw2s.Location = New System.Drawing.Point(14, 43)
        Me.chk_printallw2s.Name = "chk_printallw2s"
        Me.chk_printallw2s.Size = New System.Drawing.Size(307, 17)
        Me.chk_printallw2s.TabIndex = 1
        Me.chk_printallw2s.Text = "PRINT ALL W2s FORMS FOR EVERY RECIPIENT"
        Me.chk_printallw2s.UseVisualStyleBackColor = False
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
        Me.Exitform.Location = New System.Drawing.Point(442, 83)
        Me.Exitform.Name = "Exitform"
        Me.Exitform.Size = New System.Drawing.Size(85, 32)
        Me.Exitform.TabIndex = 58
        Me.Exitform.TabStop = False
        Me.Exitform.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Exitform.UseVisualStyleBackColor = False
        '
        'Print
        '
        Me.Print.BackColor = System.Drawing.Color.White
        Me.Print.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Print.FlatAppearance.BorderSize = 0
        Me.Print.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Print.Font = New System.Drawing.Font("Arial", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Print.ForeColor = System.Drawing.Color.Transparent
        Me.Print.Image = CType(resources.GetObject("Print.Image"), System.Drawing.Image)
        Me.Print.Location = New System.Drawing.Point(351, 83)
        Me.Print.Name = "Print"
        Me.Print.Size = New System.Drawing.Size(85, 32)
        Me.Print.TabIndex = 57
        Me.Print.TabStop = False
        Me.Print.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Print.UseVisualStyleBackColor = False
        '
        'ComboName
        '
        Me.ComboName.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboName.FormattingEnabled = True
        Me.ComboName.Location = New System.Drawing.Point(17, 91)
        Me.ComboName.Name = "ComboName"
        Me.ComboName.Size = New System.Drawing.Size(317, 24)
        Me.ComboName.TabIndex = 1
        '
        'cbbCopys
        '
        Me.cbbCopys.FormattingEnabled = True
        Me.cbbCopys.Location = New System.Drawing.Point(204, 54)
        Me.cbbCopys.Name = "cbbCopys"
        Me.cbbCopys.Size = New System.Drawing.Size(130, 22)
        Me.cbbCopys.TabIndex = 1
        '
        'ChekAllCopy
        '
        Me.ChekAllCopy.AutoSize = True
        Me.ChekAllCopy.BackColor = System.Drawing.Color.Transparent
        Me.ChekAllCopy.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ChekAllCopy.ForeColor = System.Drawing.Color.Blue
        Me.ChekAllCopy.Location = New System.Drawing.Point(17, 56)
        Me.ChekAllCopy.Name = "ChekAllCopy"
        Me.ChekAllCopy.Size = New System.Drawing.Size(172, 18)
        Me.ChekAllCopy.TabIndex = 5
        Me.ChekAllCopy.Text = "All Copy (Except CopyA)"
        Me.ChekAllCopy.UseVisualStyleBackColor = False
        '
        'RadioBlank
        '
        Me.RadioBlank.AutoSize = True
        Me.RadioBlank.BackColor = System.Drawing.Color.Transparent
        Me.RadioBlank.ForeColor = System.Drawing.Color.Blue
        Me.RadioBlank.Location = New System.Drawing.Point(258, 30)
        Me.RadioBlank.Name = "RadioBlank"
        Me.RadioBlank.Size = New System.Drawing.Size(58, 18)
        Me.RadioBlank.TabIndex = 3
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
        Me.RadioFilledIn.Location = New System.Drawing.Point(17, 30)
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
        Me.RadioPreFormatted.ForeColor = System.Drawing.Color.Blue
        Me.RadioPreFormatted.Location = New System.Drawing.Point(119, 30)
        Me.RadioPreFormatted.Name = "RadioPreFormatted"
        Me.RadioPreFormatted.Size = New System.Drawing.Size(114, 18)
        Me.RadioPreFormatted.TabIndex = 3
        Me.RadioPreFormatted.TabStop = True
        Me.RadioPreFormatted.Tag = "3"
        Me.RadioPreFormatted.Text = "Pre-Formatted"
        Me.RadioPreFormatted.UseVisualStyleBackColor = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.ProgressBar1)
        Me.GroupBox1.Controls.Add(Me.lb_name)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Font = New System.Drawing.Font("Tahoma", 1.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(160, 154)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(271, 100)
        Me.GroupBox1.TabIndex = 60
        Me.GroupBox1.TabStop = False
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(17, 52)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(248, 18)
        Me.ProgressBar1.TabIndex = 71
        Me.ProgressBar1.Visible = False
        '
        'lb_name
        '
        Me.lb_name.AutoSize = True
        Me.lb_name.BackColor = System.Drawing.Color.Transparent
        Me.lb_name.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_name.ForeColor = System.Drawing.Color.MediumBlue
        Me.lb_name.Location = New System.Drawing.Point(120, 32)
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
        Me.Label2.Location = New System.Drawing.Point(87, 73)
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
        Me.Label1.Location = New System.Drawing.Point(65, 10)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(140, 16)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Printing is in process"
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
        Me.ListEMPLOYEE.Size = New System.Drawing.Size(367, 365)
        Me.ListEMPLOYEE.TabIndex = 62
        Me.ListEMPLOYEE.UseCompatibleStateImageBehavior = False
        Me.ListEMPLOYEE.View = System.Windows.Forms.View.Details
        '
        'SSN
        '
        Me.SSN.Text = "SSN"
        Me.SSN.Width = 110
        '
        'ReName
        '
        Me.ReName.Text = "Name"
        Me.ReName.Width = 245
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
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label5.Location = New System.Drawing.Point(502, 47)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(18, 16)
        Me.Label5.TabIndex = 67
        Me.Label5.Text = "in"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label4.Location = New System.Drawing.Point(502, 18)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(18, 16)
        Me.Label4.TabIndex = 69
        Me.Label4.Text = "in"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label6.Location = New System.Drawing.Point(384, 47)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(73, 16)
        Me.Label6.TabIndex = 70
        Me.Label6.Text = "Margin Top"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label7.Location = New System.Drawing.Point(384, 18)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(72, 16)
        Me.Label7.TabIndex = 68
        Me.Label7.Text = "Margin Left"
        '
        'txtMarginTop
        '
        Me.txtMarginTop.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMarginTop.ForeColor = System.Drawing.Color.Black
        Me.txtMarginTop.Location = New System.Drawing.Point(463, 44)
        Me.txtMarginTop.Name = "txtMarginTop"
        Me.txtMarginTop.Size = New System.Drawing.Size(33, 23)
        Me.txtMarginTop.TabIndex = 66
        Me.txtMarginTop.Text = "0.00"
        '
        'txtMarginLeft
        '
        Me.txtMarginLeft.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMarginLeft.ForeColor = System.Drawing.Color.Black
        Me.txtMarginLeft.Location = New System.Drawing.Point(463, 15)
        Me.txtMarginLeft.Name = "txtMarginLeft"
        Me.txtMarginLeft.Size = New System.Drawing.Size(33, 23)
        Me.txtMarginLeft.TabIndex = 65
        Me.txtMarginLeft.Text = "0.00"
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox2.Controls.Add(Me.cbbCopys)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.Exitform)
        Me.GroupBox2.Controls.Add(Me.ComboName)
        Me.GroupBox2.Controls.Add(Me.Print)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.RadioFilledIn)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.RadioPreFormatted)
        Me.GroupBox2.Controls.Add(Me.txtMarginTop)
        Me.GroupBox2.Controls.Add(Me.ChekAllCopy)
        Me.GroupBox2.Controls.Add(Me.txtMarginLeft)
        Me.GroupBox2.Controls.Add(Me.RadioBlank)
        Me.GroupBox2.ForeColor = System.Drawing.Color.MediumBlue
        Me.GroupBox2.Location = New System.Drawing.Point(12, 437)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(534, 125)
        Me.GroupBox2.TabIndex = 71
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = " Printer"
        '
        'FormPrintW2
        '
        Me.AcceptButton = Me.Print
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(563, 565)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.chk_printallw2s)
        Me.Controls.Add(Me.lb_printfor)
        Me.Controls.Add(Me.ListEMPLOYEE)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FormPrintW2"
        Me.Text = "Select recipient(s) to print out W2 form(s)"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lb_printfor As System.Windows.Forms.Label
    Friend WithEvents chk_printallw2s As System.Windows.Forms.CheckBox
    Friend WithEvents Exitform As System.Windows.Forms.Button
    Friend WithEvents Print As System.Windows.Forms.Button
    Friend WithEvents ComboName As System.Windows.Forms.ComboBox
    Friend WithEvents cbbCopys As System.Windows.Forms.ComboBox
    Friend WithEvents ChekAllCopy As System.Windows.Forms.CheckBox
    Friend WithEvents RadioBlank As System.Windows.Forms.RadioButton
    Friend WithEvents RadioFilledIn As System.Windows.Forms.RadioButton
    Friend WithEvents RadioPreFormatted As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lb_name As System.Windows.Forms.Label
    Friend WithEvents ListEMPLOYEE As System.Windows.Forms.ListView
    Friend WithEvents SSN As System.Windows.Forms.ColumnHeader
    Friend WithEvents ReName As System.Windows.Forms.ColumnHeader
    Friend WithEvents id As System.Windows.Forms.ColumnHeader
    Friend WithEvents EIN_SSN As System.Windows.Forms.ColumnHeader
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtMarginTop As System.Windows.Forms.TextBox
    Friend WithEvents txtMarginLeft As System.Windows.Forms.TextBox
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
End Class
