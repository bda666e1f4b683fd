<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormTransmitter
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
        Dim GroupBox2 As System.Windows.Forms.GroupBox
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormTransmitter))
        Dim TreeNode1 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Sample Node")
        Dim TreeNode2 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Sample Node")
        Dim TreeNode3 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Sample Node", New System.Windows.Forms.TreeNode() {TreeNode1, TreeNode2})
        Dim TreeNode4 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Sample Node")
        Me.PaymentYear = New System.Windows.Forms.TextBox
        Me.btnNext2 = New System.Windows.Forms.Button
        Me.btnPrevious1 = New System.Windows.Forms.Button
        Me.Email = New System.Windows.Forms.TextBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.ContactName = New System.Windows.Forms.TextBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.Telephone = New System.Windows.Forms.TextBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.CompanyZipcode = New System.Windows.Forms.TextBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.CompanyState = New System.Windows.Forms.TextBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.CompanyCity = New System.Windows.Forms.TextBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.CompanyEmail = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.CompanyNames = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer
        Me.LineShape1 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.btnNext1 = New System.Windows.Forms.Button
        Me.ForeignEntity = New System.Windows.Forms.CheckBox
        Me.CorrectedIndicator = New System.Windows.Forms.CheckBox
        Me.TestFile = New System.Windows.Forms.CheckBox
        Me.TranmitterName = New System.Windows.Forms.TextBox
        Me.ElectronicFileNameForAReplacementFile = New System.Windows.Forms.TextBox
        Me.TCC = New System.Windows.Forms.TextBox
        Me.TranmitterOfTIN = New System.Windows.Forms.TextBox
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.TreeView = New System.Windows.Forms.TreeView
        Me.btnCreateEfileFile = New System.Windows.Forms.Button
        Me.btnPrevious2 = New System.Windows.Forms.Button
        Me.Label18 = New System.Windows.Forms.Label
        Me.lsvFiler = New System.Windows.Forms.ListView
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader2 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.dlgCommonDialog = New System.Windows.Forms.SaveFileDialog
        GroupBox2 = New System.Windows.Forms.GroupBox
        GroupBox2.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox2
        '
        GroupBox2.BackColor = System.Drawing.Color.WhiteSmoke
        GroupBox2.BackgroundImage = CType(resources.GetObject("GroupBox2.BackgroundImage"), System.Drawing.Image)
        GroupBox2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        GroupBox2.Controls.Add(Me.PaymentYear)
        GroupBox2.Controls.Add(Me.btnNext2)
        GroupBox2.Controls.Add(Me.btnPrevious1)
        GroupBox2.Controls.Add(Me.Email)
        GroupBox2.Controls.Add(Me.Label15)
        GroupBox2.Controls.Add(Me.ContactName)
        GroupBox2.Controls.Add(Me.Label17)
        GroupBox2.Controls.Add(Me.Telephone)
        GroupBox2.Controls.Add(Me.Label14)
        GroupBox2.Controls.Add(Me.CompanyZipcode)
        GroupBox2.Controls.Add(Me.Label16)
        GroupBox2.Controls.Add(Me.CompanyState)
        GroupBox2.Controls.Add(Me.Label13)
        GroupBox2.Controls.Add(Me.CompanyCity)
        GroupBox2.Controls.Add(Me.Label12)
        GroupBox2.Controls.Add(Me.CompanyEmail)
        GroupBox2.Controls.Add(Me.Label11)
        GroupBox2.Controls.Add(Me.CompanyNames)
        GroupBox2.Controls.Add(Me.Label10)
        GroupBox2.Controls.Add(Me.Label9)
        GroupBox2.Controls.Add(Me.Label8)
        GroupBox2.Controls.Add(Me.ShapeContainer1)
        GroupBox2.Dock = System.Windows.Forms.DockStyle.Fill
        GroupBox2.Location = New System.Drawing.Point(3, 3)
        GroupBox2.Name = "GroupBox2"
        GroupBox2.Size = New System.Drawing.Size(522, 337)
        GroupBox2.TabIndex = 0
        GroupBox2.TabStop = False
        '
        'PaymentYear
        '
        Me.PaymentYear.BackColor = System.Drawing.SystemColors.Info
        Me.PaymentYear.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PaymentYear.Location = New System.Drawing.Point(111, 81)
        Me.PaymentYear.MaxLength = 4
        Me.PaymentYear.Name = "PaymentYear"
        Me.PaymentYear.Size = New System.Drawing.Size(43, 20)
        Me.PaymentYear.TabIndex = 8
        '
        'btnNext2
        '
        Me.btnNext2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnNext2.ForeColor = System.Drawing.Color.Transparent
        Me.btnNext2.Image = CType(resources.GetObject("btnNext2.Image"), System.Drawing.Image)
        Me.btnNext2.Location = New System.Drawing.Point(401, 290)
        Me.btnNext2.Name = "btnNext2"
        Me.btnNext2.Size = New System.Drawing.Size(81, 32)
        Me.btnNext2.TabIndex = 18
        Me.btnNext2.UseVisualStyleBackColor = True
        '
        'btnPrevious1
        '
        Me.btnPrevious1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnPrevious1.ForeColor = System.Drawing.Color.Transparent
        Me.btnPrevious1.Image = CType(resources.GetObject("btnPrevious1.Image"), System.Drawing.Image)
        Me.btnPrevious1.Location = New System.Drawing.Point(288, 290)
        Me.btnPrevious1.Name = "btnPrevious1"
        Me.btnPrevious1.Size = New System.Drawing.Size(94, 33)
        Me.btnPrevious1.TabIndex = 17
        Me.btnPrevious1.UseVisualStyleBackColor = True
        '
        'Email
        '
        Me.Email.BackColor = System.Drawing.SystemColors.Info
        Me.Email.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Email.Location = New System.Drawing.Point(111, 260)
        Me.Email.Name = "Email"
        Me.Email.Size = New System.Drawing.Size(202, 20)
        Me.Email.TabIndex = 16
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.ForeColor = System.Drawing.Color.Blue
        Me.Label15.Location = New System.Drawing.Point(67, 261)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(38, 13)
        Me.Label15.TabIndex = 0
        Me.Label15.Text = "E-mail:"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ContactName
        '
        Me.ContactName.BackColor = System.Drawing.SystemColors.Info
        Me.ContactName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ContactName.Location = New System.Drawing.Point(111, 208)
        Me.ContactName.MaxLength = 40
        Me.ContactName.Name = "ContactName"
        Me.ContactName.Size = New System.Drawing.Size(371, 20)
        Me.ContactName.TabIndex = 14
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.ForeColor = System.Drawing.Color.Blue
        Me.Label17.Location = New System.Drawing.Point(27, 209)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(78, 13)
        Me.Label17.TabIndex = 0
        Me.Label17.Text = "Contact Name:"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Telephone
        '
        Me.Telephone.BackColor = System.Drawing.SystemColors.Info
        Me.Telephone.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Telephone.Location = New System.Drawing.Point(111, 234)
        Me.Telephone.Name = "Telephone"
        Me.Telephone.Size = New System.Drawing.Size(202, 20)
        Me.Telephone.TabIndex = 15
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.ForeColor = System.Drawing.Color.Blue
        Me.Label14.Location = New System.Drawing.Point(24, 239)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(81, 13)
        Me.Label14.TabIndex = 0
        Me.Label14.Text = "Contact Phone:"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CompanyZipcode
        '
        Me.CompanyZipcode.BackColor = System.Drawing.SystemColors.Info
        Me.CompanyZipcode.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CompanyZipcode.Location = New System.Drawing.Point(390, 159)
        Me.CompanyZipcode.MaxLength = 20
        Me.CompanyZipcode.Name = "CompanyZipcode"
        Me.CompanyZipcode.Size = New System.Drawing.Size(92, 20)
        Me.CompanyZipcode.TabIndex = 13
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.ForeColor = System.Drawing.Color.Blue
        Me.Label16.Location = New System.Drawing.Point(340, 162)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(46, 13)
        Me.Label16.TabIndex = 0
        Me.Label16.Text = "Zipcode"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CompanyState
        '
        Me.CompanyState.BackColor = System.Drawing.SystemColors.Info
        Me.CompanyState.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CompanyState.Location = New System.Drawing.Point(288, 159)
        Me.CompanyState.MaxLength = 2
        Me.CompanyState.Name = "CompanyState"
        Me.CompanyState.Size = New System.Drawing.Size(42, 20)
        Me.CompanyState.TabIndex = 12
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.ForeColor = System.Drawing.Color.Blue
        Me.Label13.Location = New System.Drawing.Point(253, 163)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(32, 13)
        Me.Label13.TabIndex = 0
        Me.Label13.Text = "State"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CompanyCity
        '
        Me.CompanyCity.BackColor = System.Drawing.SystemColors.Info
        Me.CompanyCity.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CompanyCity.Location = New System.Drawing.Point(111, 159)
        Me.CompanyCity.Name = "CompanyCity"
        Me.CompanyCity.Size = New System.Drawing.Size(129, 20)
        Me.CompanyCity.TabIndex = 11
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.ForeColor = System.Drawing.Color.Blue
        Me.Label12.Location = New System.Drawing.Point(28, 161)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(74, 13)
        Me.Label12.TabIndex = 0
        Me.Label12.Text = "Company City:"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CompanyEmail
        '
        Me.CompanyEmail.BackColor = System.Drawing.SystemColors.Info
        Me.CompanyEmail.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CompanyEmail.Location = New System.Drawing.Point(111, 133)
        Me.CompanyEmail.Name = "CompanyEmail"
        Me.CompanyEmail.Size = New System.Drawing.Size(371, 20)
        Me.CompanyEmail.TabIndex = 10
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.ForeColor = System.Drawing.Color.Blue
        Me.Label11.Location = New System.Drawing.Point(7, 135)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(95, 13)
        Me.Label11.TabIndex = 0
        Me.Label11.Text = "Company Address:"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CompanyNames
        '
        Me.CompanyNames.BackColor = System.Drawing.SystemColors.Info
        Me.CompanyNames.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CompanyNames.Location = New System.Drawing.Point(111, 107)
        Me.CompanyNames.MaxLength = 40
        Me.CompanyNames.Name = "CompanyNames"
        Me.CompanyNames.Size = New System.Drawing.Size(371, 20)
        Me.CompanyNames.TabIndex = 9
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.ForeColor = System.Drawing.Color.Blue
        Me.Label10.Location = New System.Drawing.Point(17, 109)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(85, 13)
        Me.Label10.TabIndex = 0
        Me.Label10.Text = "Company Name:"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.ForeColor = System.Drawing.Color.Blue
        Me.Label9.Location = New System.Drawing.Point(26, 83)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(76, 13)
        Me.Label9.TabIndex = 0
        Me.Label9.Text = "Payment Year:"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Blue
        Me.Label8.Location = New System.Drawing.Point(28, 16)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(464, 34)
        Me.Label8.TabIndex = 0
        Me.Label8.Text = "Enter the information of the company to be associated with the address  " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                         where corre" & _
            "spondence should be sent"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(3, 16)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape1})
        Me.ShapeContainer1.Size = New System.Drawing.Size(516, 318)
        Me.ShapeContainer1.TabIndex = 3
        Me.ShapeContainer1.TabStop = False
        '
        'LineShape1
        '
        Me.LineShape1.BorderColor = System.Drawing.Color.Gray
        Me.LineShape1.Name = "LineShape1"
        Me.LineShape1.X1 = -4
        Me.LineShape1.X2 = 498
        Me.LineShape1.Y1 = 177
        Me.LineShape1.Y2 = 177
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.ItemSize = New System.Drawing.Size(175, 20)
        Me.TabControl1.Location = New System.Drawing.Point(4, 2)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(536, 371)
        Me.TabControl1.SizeMode = System.Windows.Forms.TabSizeMode.Fixed
        Me.TabControl1.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TabPage1.BackgroundImage = CType(resources.GetObject("TabPage1.BackgroundImage"), System.Drawing.Image)
        Me.TabPage1.Controls.Add(Me.GroupBox1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 24)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(528, 343)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Transmitter"
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.BackgroundImage = CType(resources.GetObject("GroupBox1.BackgroundImage"), System.Drawing.Image)
        Me.GroupBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.btnNext1)
        Me.GroupBox1.Controls.Add(Me.ForeignEntity)
        Me.GroupBox1.Controls.Add(Me.CorrectedIndicator)
        Me.GroupBox1.Controls.Add(Me.TestFile)
        Me.GroupBox1.Controls.Add(Me.TranmitterName)
        Me.GroupBox1.Controls.Add(Me.ElectronicFileNameForAReplacementFile)
        Me.GroupBox1.Controls.Add(Me.TCC)
        Me.GroupBox1.Controls.Add(Me.TranmitterOfTIN)
        Me.GroupBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupBox1.Location = New System.Drawing.Point(3, 3)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(522, 337)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Red
        Me.Label3.Location = New System.Drawing.Point(186, 105)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(70, 13)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "(No hyphens)"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Blue
        Me.Label4.Location = New System.Drawing.Point(107, 105)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(79, 13)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "Ex: 123456789"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Blue
        Me.Label7.Location = New System.Drawing.Point(18, 177)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(90, 13)
        Me.Label7.TabIndex = 3
        Me.Label7.Text = "Transmitter Name"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Blue
        Me.Label6.Location = New System.Drawing.Point(17, 152)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(216, 13)
        Me.Label6.TabIndex = 3
        Me.Label6.Text = "Electronic File Name For a Replacement File"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Blue
        Me.Label5.Location = New System.Drawing.Point(268, 125)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(118, 13)
        Me.Label5.TabIndex = 3
        Me.Label5.Text = "Tranmitter Control Code"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Blue
        Me.Label2.Location = New System.Drawing.Point(17, 123)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(82, 13)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Tranmitter's TIN"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Blue
        Me.Label1.Location = New System.Drawing.Point(26, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(456, 51)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = resources.GetString("Label1.Text")
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnNext1
        '
        Me.btnNext1.BackColor = System.Drawing.Color.White
        Me.btnNext1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnNext1.ForeColor = System.Drawing.Color.Transparent
        Me.btnNext1.Image = CType(resources.GetObject("btnNext1.Image"), System.Drawing.Image)
        Me.btnNext1.Location = New System.Drawing.Point(399, 250)
        Me.btnNext1.Name = "btnNext1"
        Me.btnNext1.Size = New System.Drawing.Size(83, 32)
        Me.btnNext1.TabIndex = 7
        Me.btnNext1.UseVisualStyleBackColor = False
        '
        'ForeignEntity
        '
        Me.ForeignEntity.AutoSize = True
        Me.ForeignEntity.BackColor = System.Drawing.Color.Transparent
        Me.ForeignEntity.ForeColor = System.Drawing.Color.Blue
        Me.ForeignEntity.Location = New System.Drawing.Point(246, 209)
        Me.ForeignEntity.Name = "ForeignEntity"
        Me.ForeignEntity.Size = New System.Drawing.Size(134, 17)
        Me.ForeignEntity.TabIndex = 5
        Me.ForeignEntity.Text = "Foreign Entity Indicator"
        Me.ForeignEntity.UseVisualStyleBackColor = False
        '
        'CorrectedIndicator
        '
        Me.CorrectedIndicator.AutoSize = True
        Me.CorrectedIndicator.BackColor = System.Drawing.Color.Transparent
        Me.CorrectedIndicator.ForeColor = System.Drawing.Color.Blue
        Me.CorrectedIndicator.Location = New System.Drawing.Point(104, 233)
        Me.CorrectedIndicator.Name = "CorrectedIndicator"
        Me.CorrectedIndicator.Size = New System.Drawing.Size(119, 17)
        Me.CorrectedIndicator.TabIndex = 6
        Me.CorrectedIndicator.Text = "Corrected Indicator "
        Me.CorrectedIndicator.UseVisualStyleBackColor = False
        '
        'TestFile
        '
        Me.TestFile.AutoSize = True
        Me.TestFile.BackColor = System.Drawing.Color.Transparent
        Me.TestFile.ForeColor = System.Drawing.Color.Blue
        Me.TestFile.Location = New System.Drawing.Point(104, 209)
        Me.TestFile.Name = "TestFile"
        Me.TestFile.Size = New System.Drawing.Size(110, 17)
        Me.TestFile.TabIndex = 4
        Me.TestFile.Text = "Test File Indicator"
        Me.TestFile.UseVisualStyleBackColor = False
        '
        'TranmitterName
        '
        Me.TranmitterName.BackColor = System.Drawing.SystemColors.Info
        Me.TranmitterName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TranmitterName.Location = New System.Drawing.Point(115, 178)
        Me.TranmitterName.MaxLength = 40
        Me.TranmitterName.Name = "TranmitterName"
        Me.TranmitterName.Size = New System.Drawing.Size(367, 20)
        Me.TranmitterName.TabIndex = 3
        '
        'ElectronicFileNameForAReplacementFile
        '
        Me.ElectronicFileNameForAReplacementFile.BackColor = System.Drawing.SystemColors.Info
        Me.ElectronicFileNameForAReplacementFile.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ElectronicFileNameForAReplacementFile.Location = New System.Drawing.Point(246, 152)
        Me.ElectronicFileNameForAReplacementFile.Name = "ElectronicFileNameForAReplacementFile"
        Me.ElectronicFileNameForAReplacementFile.Size = New System.Drawing.Size(236, 20)
        Me.ElectronicFileNameForAReplacementFile.TabIndex = 2
        '
        'TCC
        '
        Me.TCC.BackColor = System.Drawing.SystemColors.Info
        Me.TCC.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TCC.Location = New System.Drawing.Point(402, 126)
        Me.TCC.MaxLength = 5
        Me.TCC.Name = "TCC"
        Me.TCC.Size = New System.Drawing.Size(80, 20)
        Me.TCC.TabIndex = 1
        '
        'TranmitterOfTIN
        '
        Me.TranmitterOfTIN.BackColor = System.Drawing.SystemColors.Control
        Me.TranmitterOfTIN.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TranmitterOfTIN.Location = New System.Drawing.Point(114, 124)
        Me.TranmitterOfTIN.MaxLength = 10
        Me.TranmitterOfTIN.Name = "TranmitterOfTIN"
        Me.TranmitterOfTIN.Size = New System.Drawing.Size(148, 20)
        Me.TranmitterOfTIN.TabIndex = 0
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TabPage2.Controls.Add(GroupBox2)
        Me.TabPage2.Location = New System.Drawing.Point(4, 24)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(528, 343)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Company"
        '
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TabPage3.Controls.Add(Me.GroupBox3)
        Me.TabPage3.Location = New System.Drawing.Point(4, 24)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(528, 343)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Select Payer"
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GroupBox3.BackgroundImage = CType(resources.GetObject("GroupBox3.BackgroundImage"), System.Drawing.Image)
        Me.GroupBox3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.GroupBox3.Controls.Add(Me.TreeView)
        Me.GroupBox3.Controls.Add(Me.btnCreateEfileFile)
        Me.GroupBox3.Controls.Add(Me.btnPrevious2)
        Me.GroupBox3.Controls.Add(Me.Label18)
        Me.GroupBox3.Controls.Add(Me.lsvFiler)
        Me.GroupBox3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox3.Location = New System.Drawing.Point(3, 3)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(522, 337)
        Me.GroupBox3.TabIndex = 0
        Me.GroupBox3.TabStop = False
        '
        'TreeView
        '
        Me.TreeView.BackColor = System.Drawing.Color.AliceBlue
        Me.TreeView.CheckBoxes = True
        Me.TreeView.Cursor = System.Windows.Forms.Cursors.Default
        Me.TreeView.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.World, CType(0, Byte))
        Me.TreeView.ForeColor = System.Drawing.Color.MediumBlue
        Me.TreeView.LineColor = System.Drawing.Color.Gray
        Me.TreeView.Location = New System.Drawing.Point(186, 69)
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
        Me.TreeView.Size = New System.Drawing.Size(169, 255)
        Me.TreeView.TabIndex = 20
        '
        'btnCreateEfileFile
        '
        Me.btnCreateEfileFile.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCreateEfileFile.ForeColor = System.Drawing.Color.Transparent
        Me.btnCreateEfileFile.Image = CType(resources.GetObject("btnCreateEfileFile.Image"), System.Drawing.Image)
        Me.btnCreateEfileFile.Location = New System.Drawing.Point(361, 291)
        Me.btnCreateEfileFile.Name = "btnCreateEfileFile"
        Me.btnCreateEfileFile.Size = New System.Drawing.Size(145, 32)
        Me.btnCreateEfileFile.TabIndex = 22
        Me.btnCreateEfileFile.UseVisualStyleBackColor = True
        '
        'btnPrevious2
        '
        Me.btnPrevious2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnPrevious2.ForeColor = System.Drawing.Color.Transparent
        Me.btnPrevious2.Image = CType(resources.GetObject("btnPrevious2.Image"), System.Drawing.Image)
        Me.btnPrevious2.Location = New System.Drawing.Point(390, 253)
        Me.btnPrevious2.Name = "btnPrevious2"
        Me.btnPrevious2.Size = New System.Drawing.Size(94, 32)
        Me.btnPrevious2.TabIndex = 21
        Me.btnPrevious2.UseVisualStyleBackColor = True
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.Blue
        Me.Label18.Location = New System.Drawing.Point(110, 16)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(321, 34)
        Me.Label18.TabIndex = 1
        Me.Label18.Text = "       Select the Filer you want to include in the" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "transmittal, by clicking the checkbox" & _
            " near the filer."
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lsvFiler
        '
        Me.lsvFiler.CheckBoxes = True
        Me.lsvFiler.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2})
        Me.lsvFiler.GridLines = True
        Me.lsvFiler.Location = New System.Drawing.Point(6, 69)
        Me.lsvFiler.Name = "lsvFiler"
        Me.lsvFiler.Size = New System.Drawing.Size(174, 255)
        Me.lsvFiler.TabIndex = 19
        Me.lsvFiler.UseCompatibleStateImageBehavior = False
        Me.lsvFiler.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "FilerName"
        Me.ColumnHeader1.Width = 170
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "IDFiler"
        Me.ColumnHeader2.Width = 0
        '
        'FormTransmitter
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(542, 374)
        Me.Controls.Add(Me.TabControl1)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FormTransmitter"
        Me.Text = "Transmittal"
        GroupBox2.ResumeLayout(False)
        GroupBox2.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnNext1 As System.Windows.Forms.Button
    Friend WithEvents TestFile As System.Windows.Forms.CheckBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TranmitterOfTIN As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents ForeignEntity As System.Windows.Forms.CheckBox
    Friend WithEvents CorrectedIndicator As System.Windows.Forms.CheckBox
    Friend WithEvents TranmitterName As System.Windows.Forms.TextBox
    Friend WithEvents ElectronicFileNameForAReplacementFile As System.Windows.Forms.TextBox
    Friend WithEvents TCC As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents btnPrevious1 As System.Windows.Forms.Button
    Friend WithEvents CompanyState As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents CompanyCity As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents CompanyEmail As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents CompanyNames As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Email As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents ContactName As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Telephone As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents CompanyZipcode As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents btnNext2 As System.Windows.Forms.Button
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents lsvFiler As System.Windows.Forms.ListView
    Friend WithEvents btnCreateEfileFile As System.Windows.Forms.Button
    Friend WithEvents btnPrevious2 As System.Windows.Forms.Button
    Friend WithEvents TreeView As System.Windows.Forms.TreeView
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents LineShape1 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents dlgCommonDialog As System.Windows.Forms.SaveFileDialog
    Friend WithEvents PaymentYear As System.Windows.Forms.TextBox
End Class
