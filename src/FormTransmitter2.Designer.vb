Partial Class FormTransmitter2
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormTransmitter2))
        Dim TreeNode1 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Sample Node")
        Dim TreeNode2 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Sample Node")
        Dim TreeNode3 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Sample Node", New System.Windows.Forms.TreeNode() {TreeNode1, TreeNode2})
        Dim TreeNode4 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Sample Node")
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.CompanyName1 = New System.Windows.Forms.TextBox()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.WFID = New System.Windows.Forms.TextBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Istate = New System.Windows.Forms.ComboBox()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.ComboBox3 = New System.Windows.Forms.ComboBox()
        Me.ComForeignState = New System.Windows.Forms.TextBox()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Comcity = New System.Windows.Forms.TextBox()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.ComDeliveryAddress = New System.Windows.Forms.TextBox()
        Me.ComLocationAddress = New System.Windows.Forms.TextBox()
        Me.ResubIndicator = New System.Windows.Forms.TextBox()
        Me.CState = New System.Windows.Forms.TextBox()
        Me.Year = New System.Windows.Forms.TextBox()
        Me.ComZipcode1 = New System.Windows.Forms.TextBox()
        Me.ComPostalCode = New System.Windows.Forms.TextBox()
        Me.ComZipcode = New System.Windows.Forms.TextBox()
        Me.TextBox12 = New System.Windows.Forms.TextBox()
        Me.EmployerIdentificationNumber = New System.Windows.Forms.TextBox()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.EnterWFID = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Softwarevendorcode = New System.Windows.Forms.TextBox()
        Me.ComCountryCode = New System.Windows.Forms.ComboBox()
        Me.ComCountryCode1 = New System.Windows.Forms.ComboBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.PIN = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Istate1 = New System.Windows.Forms.ComboBox()
        Me.ForeignState = New System.Windows.Forms.TextBox()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.PostalCode = New System.Windows.Forms.TextBox()
        Me.Countrycode = New System.Windows.Forms.ComboBox()
        Me.Combo1 = New System.Windows.Forms.ComboBox()
        Me.Combo2 = New System.Windows.Forms.ComboBox()
        Me.CountryCode1 = New System.Windows.Forms.ComboBox()
        Me.Email = New System.Windows.Forms.TextBox()
        Me.Telephone = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.City = New System.Windows.Forms.TextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.DeliveryAddress = New System.Windows.Forms.TextBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.LocationAddress = New System.Windows.Forms.TextBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.CONTACTNAME = New System.Windows.Forms.TextBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.State = New System.Windows.Forms.TextBox()
        Me.ContactFax = New System.Windows.Forms.TextBox()
        Me.Telephone1 = New System.Windows.Forms.TextBox()
        Me.ZIPCODE1 = New System.Windows.Forms.TextBox()
        Me.Zipcode = New System.Windows.Forms.TextBox()
        Me.SubmitterName = New System.Windows.Forms.TextBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.lb_stt = New System.Windows.Forms.Label()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.RadioSelectEmployer = New System.Windows.Forms.RadioButton()
        Me.RadioSelectAll = New System.Windows.Forms.RadioButton()
        Me.btCreateEfile = New System.Windows.Forms.Button()
        Me.TreeView = New System.Windows.Forms.TreeView()
        Me.IconsImageList = New System.Windows.Forms.ImageList(Me.components)
        Me.List1 = New System.Windows.Forms.ListView()
        Me.ColumnHeader4 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader3 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.TBD = New System.Windows.Forms.TextBox()
        Me.btNext2 = New System.Windows.Forms.Button()
        Me.btClose2 = New System.Windows.Forms.Button()
        Me.btPrevious2 = New System.Windows.Forms.Button()
        Me.dlgCommonDialog = New System.Windows.Forms.SaveFileDialog()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.ItemSize = New System.Drawing.Size(1, 1)
        Me.TabControl1.Location = New System.Drawing.Point(-4, -15)
        Me.TabControl1.Multiline = True
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.ShowToolTips = True
        Me.TabControl1.Size = New System.Drawing.Size(630, 396)
        Me.TabControl1.TabIndex = 143
        '
        'TabPage1
        '
        Me.TabPage1.BackgroundImage = CType(resources.GetObject("TabPage1.BackgroundImage"), System.Drawing.Image)
        Me.TabPage1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabPage1.Controls.Add(Me.GroupBox6)
        Me.TabPage1.Controls.Add(Me.GroupBox1)
        Me.TabPage1.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.TabPage1.Location = New System.Drawing.Point(4, 5)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(622, 387)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'GroupBox6
        '
        Me.GroupBox6.BackgroundImage = CType(resources.GetObject("GroupBox6.BackgroundImage"), System.Drawing.Image)
        Me.GroupBox6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.GroupBox6.Controls.Add(Me.CompanyName1)
        Me.GroupBox6.Controls.Add(Me.Label39)
        Me.GroupBox6.Controls.Add(Me.WFID)
        Me.GroupBox6.Controls.Add(Me.TextBox1)
        Me.GroupBox6.Controls.Add(Me.Istate)
        Me.GroupBox6.Controls.Add(Me.ComboBox2)
        Me.GroupBox6.Controls.Add(Me.ComboBox3)
        Me.GroupBox6.Controls.Add(Me.ComForeignState)
        Me.GroupBox6.Controls.Add(Me.Label40)
        Me.GroupBox6.Controls.Add(Me.Label41)
        Me.GroupBox6.Controls.Add(Me.Label42)
        Me.GroupBox6.Controls.Add(Me.Label43)
        Me.GroupBox6.Controls.Add(Me.Comcity)
        Me.GroupBox6.Controls.Add(Me.Label44)
        Me.GroupBox6.Controls.Add(Me.Label45)
        Me.GroupBox6.Controls.Add(Me.Label46)
        Me.GroupBox6.Controls.Add(Me.Label47)
        Me.GroupBox6.Controls.Add(Me.Label48)
        Me.GroupBox6.Controls.Add(Me.Label49)
        Me.GroupBox6.Controls.Add(Me.Label50)
        Me.GroupBox6.Controls.Add(Me.ComDeliveryAddress)
        Me.GroupBox6.Controls.Add(Me.ComLocationAddress)
        Me.GroupBox6.Controls.Add(Me.ResubIndicator)
        Me.GroupBox6.Controls.Add(Me.CState)
        Me.GroupBox6.Controls.Add(Me.Year)
        Me.GroupBox6.Controls.Add(Me.ComZipcode1)
        Me.GroupBox6.Controls.Add(Me.ComPostalCode)
        Me.GroupBox6.Controls.Add(Me.ComZipcode)
        Me.GroupBox6.Controls.Add(Me.TextBox12)
        Me.GroupBox6.Controls.Add(Me.EmployerIdentificationNumber)
        Me.GroupBox6.Controls.Add(Me.Label51)
        Me.GroupBox6.Controls.Add(Me.EnterWFID)
        Me.GroupBox6.Controls.Add(Me.Label53)
        Me.GroupBox6.Controls.Add(Me.Label54)
        Me.GroupBox6.Controls.Add(Me.Label55)
        Me.GroupBox6.Controls.Add(Me.Label56)
        Me.GroupBox6.Controls.Add(Me.Label57)
        Me.GroupBox6.Location = New System.Drawing.Point(-1, 2)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(616, 388)
        Me.GroupBox6.TabIndex = 70
        Me.GroupBox6.TabStop = False
        '
        'CompanyName1
        '
        Me.CompanyName1.BackColor = System.Drawing.Color.White
        Me.CompanyName1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CompanyName1.ForeColor = System.Drawing.Color.MediumBlue
        Me.CompanyName1.Location = New System.Drawing.Point(169, 175)
        Me.CompanyName1.Name = "CompanyName1"
        Me.CompanyName1.Size = New System.Drawing.Size(398, 20)
        Me.CompanyName1.TabIndex = 6
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.BackColor = System.Drawing.Color.Transparent
        Me.Label39.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label39.Location = New System.Drawing.Point(382, 124)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(129, 15)
        Me.Label39.TabIndex = 106
        Me.Label39.Text = "Software Vender Code"
        '
        'WFID
        '
        Me.WFID.BackColor = System.Drawing.Color.White
        Me.WFID.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WFID.ForeColor = System.Drawing.Color.MediumBlue
        Me.WFID.Location = New System.Drawing.Point(403, 81)
        Me.WFID.MaxLength = 6
        Me.WFID.Name = "WFID"
        Me.WFID.Size = New System.Drawing.Size(54, 20)
        Me.WFID.TabIndex = 3
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.Color.White
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox1.ForeColor = System.Drawing.Color.MediumBlue
        Me.TextBox1.Location = New System.Drawing.Point(513, 122)
        Me.TextBox1.MaxLength = 4
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(54, 20)
        Me.TextBox1.TabIndex = 5
        '
        'Istate
        '
        Me.Istate.FormattingEnabled = True
        Me.Istate.Location = New System.Drawing.Point(360, 271)
        Me.Istate.Name = "Istate"
        Me.Istate.Size = New System.Drawing.Size(155, 21)
        Me.Istate.TabIndex = 11
        Me.Istate.Visible = False
        '
        'ComboBox2
        '
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Items.AddRange(New Object() {"One of the 50states of the U.S.A", "Distric of columbia", "Military Post Office (MPO)", "American Samoa", "Guam", "Northern Mariana Islands", "Puerto Rico", "Virgin Islands", "Kosovo", "St Barthelemy", "St Martin"})
        Me.ComboBox2.Location = New System.Drawing.Point(418, 334)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(150, 21)
        Me.ComboBox2.TabIndex = 17
        '
        'ComboBox3
        '
        Me.ComboBox3.FormattingEnabled = True
        Me.ComboBox3.Location = New System.Drawing.Point(169, 333)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(163, 21)
        Me.ComboBox3.TabIndex = 16
        '
        'ComForeignState
        '
        Me.ComForeignState.BackColor = System.Drawing.Color.White
        Me.ComForeignState.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ComForeignState.ForeColor = System.Drawing.Color.MediumBlue
        Me.ComForeignState.Location = New System.Drawing.Point(169, 306)
        Me.ComForeignState.Name = "ComForeignState"
        Me.ComForeignState.Size = New System.Drawing.Size(208, 20)
        Me.ComForeignState.TabIndex = 14
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.BackColor = System.Drawing.Color.Transparent
        Me.Label40.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label40.Location = New System.Drawing.Point(127, 253)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(31, 17)
        Me.Label40.TabIndex = 93
        Me.Label40.Text = "City"
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.BackColor = System.Drawing.Color.Transparent
        Me.Label41.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label41.Location = New System.Drawing.Point(42, 201)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(118, 17)
        Me.Label41.TabIndex = 85
        Me.Label41.Text = "Location Address"
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.BackColor = System.Drawing.Color.Transparent
        Me.Label42.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label42.Location = New System.Drawing.Point(340, 337)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(71, 17)
        Me.Label42.TabIndex = 92
        Me.Label42.Text = "or choose"
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.BackColor = System.Drawing.Color.Transparent
        Me.Label43.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label43.Location = New System.Drawing.Point(45, 228)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(115, 17)
        Me.Label43.TabIndex = 95
        Me.Label43.Text = "Delivery Address"
        '
        'Comcity
        '
        Me.Comcity.BackColor = System.Drawing.Color.White
        Me.Comcity.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Comcity.ForeColor = System.Drawing.Color.MediumBlue
        Me.Comcity.Location = New System.Drawing.Point(169, 251)
        Me.Comcity.Name = "Comcity"
        Me.Comcity.Size = New System.Drawing.Size(129, 20)
        Me.Comcity.TabIndex = 9
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.BackColor = System.Drawing.Color.Transparent
        Me.Label44.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label44.Location = New System.Drawing.Point(52, 175)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(108, 17)
        Me.Label44.TabIndex = 86
        Me.Label44.Text = "Company Name"
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.BackColor = System.Drawing.Color.Transparent
        Me.Label45.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label45.Location = New System.Drawing.Point(512, 255)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(10, 13)
        Me.Label45.TabIndex = 89
        Me.Label45.Text = "-"
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.BackColor = System.Drawing.Color.Transparent
        Me.Label46.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label46.Location = New System.Drawing.Point(67, 305)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(93, 17)
        Me.Label46.TabIndex = 91
        Me.Label46.Text = "Foreign State"
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.BackColor = System.Drawing.Color.Transparent
        Me.Label47.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label47.Location = New System.Drawing.Point(66, 337)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(94, 17)
        Me.Label47.TabIndex = 94
        Me.Label47.Text = "Country Code"
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.BackColor = System.Drawing.Color.Transparent
        Me.Label48.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label48.Location = New System.Drawing.Point(389, 305)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(84, 17)
        Me.Label48.TabIndex = 90
        Me.Label48.Text = "Postal Code"
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.BackColor = System.Drawing.Color.Transparent
        Me.Label49.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label49.Location = New System.Drawing.Point(400, 253)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(63, 17)
        Me.Label49.TabIndex = 87
        Me.Label49.Text = "Zip code"
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.BackColor = System.Drawing.Color.Transparent
        Me.Label50.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label50.Location = New System.Drawing.Point(312, 253)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(41, 17)
        Me.Label50.TabIndex = 88
        Me.Label50.Text = "State"
        '
        'ComDeliveryAddress
        '
        Me.ComDeliveryAddress.BackColor = System.Drawing.Color.White
        Me.ComDeliveryAddress.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ComDeliveryAddress.ForeColor = System.Drawing.Color.MediumBlue
        Me.ComDeliveryAddress.Location = New System.Drawing.Point(169, 226)
        Me.ComDeliveryAddress.Name = "ComDeliveryAddress"
        Me.ComDeliveryAddress.Size = New System.Drawing.Size(398, 20)
        Me.ComDeliveryAddress.TabIndex = 8
        '
        'ComLocationAddress
        '
        Me.ComLocationAddress.BackColor = System.Drawing.Color.White
        Me.ComLocationAddress.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ComLocationAddress.ForeColor = System.Drawing.Color.MediumBlue
        Me.ComLocationAddress.Location = New System.Drawing.Point(169, 200)
        Me.ComLocationAddress.Name = "ComLocationAddress"
        Me.ComLocationAddress.Size = New System.Drawing.Size(398, 20)
        Me.ComLocationAddress.TabIndex = 7
        '
        'ResubIndicator
        '
        Me.ResubIndicator.BackColor = System.Drawing.Color.White
        Me.ResubIndicator.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ResubIndicator.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ResubIndicator.ForeColor = System.Drawing.Color.MediumBlue
        Me.ResubIndicator.Location = New System.Drawing.Point(285, 78)
        Me.ResubIndicator.MaxLength = 1
        Me.ResubIndicator.Name = "ResubIndicator"
        Me.ResubIndicator.Size = New System.Drawing.Size(20, 21)
        Me.ResubIndicator.TabIndex = 1
        Me.ResubIndicator.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CState
        '
        Me.CState.BackColor = System.Drawing.Color.White
        Me.CState.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CState.ForeColor = System.Drawing.Color.MediumBlue
        Me.CState.Location = New System.Drawing.Point(354, 251)
        Me.CState.MaxLength = 2
        Me.CState.Name = "CState"
        Me.CState.Size = New System.Drawing.Size(40, 20)
        Me.CState.TabIndex = 10
        '
        'Year
        '
        Me.Year.BackColor = System.Drawing.Color.Ivory
        Me.Year.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Year.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(163, Byte))
        Me.Year.ForeColor = System.Drawing.Color.MediumBlue
        Me.Year.Location = New System.Drawing.Point(114, 81)
        Me.Year.MaxLength = 4
        Me.Year.Name = "Year"
        Me.Year.Size = New System.Drawing.Size(47, 20)
        Me.Year.TabIndex = 13
        Me.Year.Text = "2010"
        '
        'ComZipcode1
        '
        Me.ComZipcode1.BackColor = System.Drawing.Color.White
        Me.ComZipcode1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ComZipcode1.ForeColor = System.Drawing.Color.MediumBlue
        Me.ComZipcode1.Location = New System.Drawing.Point(525, 251)
        Me.ComZipcode1.MaxLength = 4
        Me.ComZipcode1.Name = "ComZipcode1"
        Me.ComZipcode1.Size = New System.Drawing.Size(42, 20)
        Me.ComZipcode1.TabIndex = 13
        '
        'ComPostalCode
        '
        Me.ComPostalCode.BackColor = System.Drawing.Color.White
        Me.ComPostalCode.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ComPostalCode.ForeColor = System.Drawing.Color.MediumBlue
        Me.ComPostalCode.Location = New System.Drawing.Point(476, 304)
        Me.ComPostalCode.MaxLength = 20
        Me.ComPostalCode.Name = "ComPostalCode"
        Me.ComPostalCode.Size = New System.Drawing.Size(91, 20)
        Me.ComPostalCode.TabIndex = 15
        '
        'ComZipcode
        '
        Me.ComZipcode.BackColor = System.Drawing.Color.White
        Me.ComZipcode.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ComZipcode.ForeColor = System.Drawing.Color.MediumBlue
        Me.ComZipcode.Location = New System.Drawing.Point(465, 251)
        Me.ComZipcode.MaxLength = 5
        Me.ComZipcode.Name = "ComZipcode"
        Me.ComZipcode.Size = New System.Drawing.Size(44, 20)
        Me.ComZipcode.TabIndex = 12
        '
        'TextBox12
        '
        Me.TextBox12.BackColor = System.Drawing.Color.White
        Me.TextBox12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox12.ForeColor = System.Drawing.Color.MediumBlue
        Me.TextBox12.Location = New System.Drawing.Point(273, 121)
        Me.TextBox12.MaxLength = 8
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New System.Drawing.Size(93, 21)
        Me.TextBox12.TabIndex = 5
        '
        'EmployerIdentificationNumber
        '
        Me.EmployerIdentificationNumber.BackColor = System.Drawing.Color.White
        Me.EmployerIdentificationNumber.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EmployerIdentificationNumber.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EmployerIdentificationNumber.ForeColor = System.Drawing.Color.MediumBlue
        Me.EmployerIdentificationNumber.Location = New System.Drawing.Point(37, 124)
        Me.EmployerIdentificationNumber.MaxLength = 10
        Me.EmployerIdentificationNumber.Name = "EmployerIdentificationNumber"
        Me.EmployerIdentificationNumber.Size = New System.Drawing.Size(133, 21)
        Me.EmployerIdentificationNumber.TabIndex = 4
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.BackColor = System.Drawing.Color.Transparent
        Me.Label51.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.ForeColor = System.Drawing.Color.Blue
        Me.Label51.Location = New System.Drawing.Point(100, 148)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(68, 12)
        Me.Label51.TabIndex = 75
        Me.Label51.Text = "Ex: 123456789"
        '
        'EnterWFID
        '
        Me.EnterWFID.AutoSize = True
        Me.EnterWFID.BackColor = System.Drawing.Color.Transparent
        Me.EnterWFID.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EnterWFID.ForeColor = System.Drawing.Color.MediumBlue
        Me.EnterWFID.Location = New System.Drawing.Point(320, 81)
        Me.EnterWFID.Name = "EnterWFID"
        Me.EnterWFID.Size = New System.Drawing.Size(80, 17)
        Me.EnterWFID.TabIndex = 71
        Me.EnterWFID.Text = "Enter WFID"
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.BackColor = System.Drawing.Color.Transparent
        Me.Label53.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label53.Location = New System.Drawing.Point(173, 81)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(107, 17)
        Me.Label53.TabIndex = 70
        Me.Label53.Text = "Resub Indicator"
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.BackColor = System.Drawing.Color.Transparent
        Me.Label54.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label54.Location = New System.Drawing.Point(179, 123)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(91, 17)
        Me.Label54.TabIndex = 72
        Me.Label54.Text = "User ID (PIN)"
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.BackColor = System.Drawing.Color.Transparent
        Me.Label55.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label55.Location = New System.Drawing.Point(45, 106)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(68, 17)
        Me.Label55.TabIndex = 74
        Me.Label55.Text = "Enter EIN"
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.BackColor = System.Drawing.Color.Transparent
        Me.Label56.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label56.Location = New System.Drawing.Point(74, 80)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(38, 17)
        Me.Label56.TabIndex = 73
        Me.Label56.Text = "Year"
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.BackColor = System.Drawing.Color.Transparent
        Me.Label57.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label57.Location = New System.Drawing.Point(65, 24)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(416, 34)
        Me.Label57.TabIndex = 69
        Me.Label57.Text = "The following information pertains to the name of the company to" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                       " & _
            "receive MMREF-2 annual filing instructions."
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Softwarevendorcode)
        Me.GroupBox1.Controls.Add(Me.ComCountryCode)
        Me.GroupBox1.Controls.Add(Me.ComCountryCode1)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.Label17)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.Label15)
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Controls.Add(Me.Label16)
        Me.GroupBox1.Controls.Add(Me.Label18)
        Me.GroupBox1.Controls.Add(Me.Label14)
        Me.GroupBox1.Controls.Add(Me.Label13)
        Me.GroupBox1.Controls.Add(Me.PIN)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Location = New System.Drawing.Point(0, 3)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(619, 385)
        Me.GroupBox1.TabIndex = 70
        Me.GroupBox1.TabStop = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label2.Location = New System.Drawing.Point(392, 137)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(116, 30)
        Me.Label2.TabIndex = 106
        Me.Label2.Text = "Software Vender " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Code"
        '
        'Softwarevendorcode
        '
        Me.Softwarevendorcode.BackColor = System.Drawing.Color.AliceBlue
        Me.Softwarevendorcode.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Softwarevendorcode.Location = New System.Drawing.Point(518, 142)
        Me.Softwarevendorcode.Name = "Softwarevendorcode"
        Me.Softwarevendorcode.Size = New System.Drawing.Size(49, 20)
        Me.Softwarevendorcode.TabIndex = 105
        '
        'ComCountryCode
        '
        Me.ComCountryCode.FormattingEnabled = True
        Me.ComCountryCode.Items.AddRange(New Object() {"One of the 50states of the U.S.A", "Distric of columbia", "Military Post Office (MPO)", "American Samoa", "Guam", "Northern Mariana Islands", "Puerto Rico", "Virgin Islands", "Kosovo", "St Barthelemy", "St Martin"})
        Me.ComCountryCode.Location = New System.Drawing.Point(418, 334)
        Me.ComCountryCode.Name = "ComCountryCode"
        Me.ComCountryCode.Size = New System.Drawing.Size(150, 21)
        Me.ComCountryCode.TabIndex = 101
        '
        'ComCountryCode1
        '
        Me.ComCountryCode1.FormattingEnabled = True
        Me.ComCountryCode1.Location = New System.Drawing.Point(169, 333)
        Me.ComCountryCode1.Name = "ComCountryCode1"
        Me.ComCountryCode1.Size = New System.Drawing.Size(163, 21)
        Me.ComCountryCode1.TabIndex = 102
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label11.Location = New System.Drawing.Point(127, 253)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(31, 17)
        Me.Label11.TabIndex = 93
        Me.Label11.Text = "City"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label8.Location = New System.Drawing.Point(42, 201)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(118, 17)
        Me.Label8.TabIndex = 85
        Me.Label8.Text = "Location Address"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label17.Location = New System.Drawing.Point(340, 337)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(71, 17)
        Me.Label17.TabIndex = 92
        Me.Label17.Text = "or choose"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label9.Location = New System.Drawing.Point(45, 228)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(115, 17)
        Me.Label9.TabIndex = 95
        Me.Label9.Text = "Delivery Address"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label10.Location = New System.Drawing.Point(52, 175)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(108, 17)
        Me.Label10.TabIndex = 86
        Me.Label10.Text = "Company Name"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(520, 257)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(10, 13)
        Me.Label15.TabIndex = 89
        Me.Label15.Text = "-"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label12.Location = New System.Drawing.Point(67, 305)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(93, 17)
        Me.Label12.TabIndex = 91
        Me.Label12.Text = "Foreign State"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label16.Location = New System.Drawing.Point(66, 337)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(94, 17)
        Me.Label16.TabIndex = 94
        Me.Label16.Text = "Country Code"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label18.Location = New System.Drawing.Point(385, 307)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(84, 17)
        Me.Label18.TabIndex = 90
        Me.Label18.Text = "Postal Code"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label14.Location = New System.Drawing.Point(408, 255)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(63, 17)
        Me.Label14.TabIndex = 87
        Me.Label14.Text = "Zip code"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label13.Location = New System.Drawing.Point(322, 255)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(41, 17)
        Me.Label13.TabIndex = 88
        Me.Label13.Text = "State"
        '
        'PIN
        '
        Me.PIN.BackColor = System.Drawing.Color.AliceBlue
        Me.PIN.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PIN.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PIN.Location = New System.Drawing.Point(303, 142)
        Me.PIN.Multiline = True
        Me.PIN.Name = "PIN"
        Me.PIN.Size = New System.Drawing.Size(86, 25)
        Me.PIN.TabIndex = 82
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Blue
        Me.Label4.Location = New System.Drawing.Point(59, 127)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(68, 12)
        Me.Label4.TabIndex = 75
        Me.Label4.Text = "Ex: 123456789"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label1.Location = New System.Drawing.Point(166, 91)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(122, 17)
        Me.Label1.TabIndex = 70
        Me.Label1.Text = "Resub Indicator"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label7.Location = New System.Drawing.Point(193, 144)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(104, 17)
        Me.Label7.TabIndex = 72
        Me.Label7.Text = "User ID (PIN)"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label6.Location = New System.Drawing.Point(18, 143)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(33, 17)
        Me.Label6.TabIndex = 74
        Me.Label6.Text = "EIN"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label3.Location = New System.Drawing.Point(65, 92)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(42, 17)
        Me.Label3.TabIndex = 73
        Me.Label3.Text = "Year"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label5.Location = New System.Drawing.Point(65, 36)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(416, 34)
        Me.Label5.TabIndex = 69
        Me.Label5.Text = "The following information pertains to the name of the company to" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                       " & _
            "receive MMREF-2 annual filing instructions."
        '
        'TabPage2
        '
        Me.TabPage2.BackgroundImage = CType(resources.GetObject("TabPage2.BackgroundImage"), System.Drawing.Image)
        Me.TabPage2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.TabPage2.Controls.Add(Me.GroupBox2)
        Me.TabPage2.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.TabPage2.Location = New System.Drawing.Point(4, 5)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(622, 387)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.BackgroundImage = CType(resources.GetObject("GroupBox2.BackgroundImage"), System.Drawing.Image)
        Me.GroupBox2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.GroupBox2.Controls.Add(Me.Label35)
        Me.GroupBox2.Controls.Add(Me.Istate1)
        Me.GroupBox2.Controls.Add(Me.ForeignState)
        Me.GroupBox2.Controls.Add(Me.Label37)
        Me.GroupBox2.Controls.Add(Me.Label38)
        Me.GroupBox2.Controls.Add(Me.PostalCode)
        Me.GroupBox2.Controls.Add(Me.Countrycode)
        Me.GroupBox2.Controls.Add(Me.Combo1)
        Me.GroupBox2.Controls.Add(Me.Combo2)
        Me.GroupBox2.Controls.Add(Me.CountryCode1)
        Me.GroupBox2.Controls.Add(Me.Email)
        Me.GroupBox2.Controls.Add(Me.Telephone)
        Me.GroupBox2.Controls.Add(Me.Label19)
        Me.GroupBox2.Controls.Add(Me.Label32)
        Me.GroupBox2.Controls.Add(Me.Label31)
        Me.GroupBox2.Controls.Add(Me.Label30)
        Me.GroupBox2.Controls.Add(Me.Label20)
        Me.GroupBox2.Controls.Add(Me.Label21)
        Me.GroupBox2.Controls.Add(Me.City)
        Me.GroupBox2.Controls.Add(Me.Label22)
        Me.GroupBox2.Controls.Add(Me.Label23)
        Me.GroupBox2.Controls.Add(Me.Label24)
        Me.GroupBox2.Controls.Add(Me.Label25)
        Me.GroupBox2.Controls.Add(Me.DeliveryAddress)
        Me.GroupBox2.Controls.Add(Me.Label26)
        Me.GroupBox2.Controls.Add(Me.LocationAddress)
        Me.GroupBox2.Controls.Add(Me.Label27)
        Me.GroupBox2.Controls.Add(Me.CONTACTNAME)
        Me.GroupBox2.Controls.Add(Me.Label28)
        Me.GroupBox2.Controls.Add(Me.State)
        Me.GroupBox2.Controls.Add(Me.ContactFax)
        Me.GroupBox2.Controls.Add(Me.Telephone1)
        Me.GroupBox2.Controls.Add(Me.ZIPCODE1)
        Me.GroupBox2.Controls.Add(Me.Zipcode)
        Me.GroupBox2.Controls.Add(Me.SubmitterName)
        Me.GroupBox2.Controls.Add(Me.Label33)
        Me.GroupBox2.Controls.Add(Me.Label29)
        Me.GroupBox2.Location = New System.Drawing.Point(0, 3)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(614, 382)
        Me.GroupBox2.TabIndex = 70
        Me.GroupBox2.TabStop = False
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label35.Location = New System.Drawing.Point(3, 36)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(605, 34)
        Me.Label35.TabIndex = 145
        Me.Label35.Text = "The following information pertains to the person who is sending the transmittal f" & _
            "ile; This should " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "          correspond to the information given to the SSA" & _
            " when applying for a PIN Number"
        '
        'Istate1
        '
        Me.Istate1.FormattingEnabled = True
        Me.Istate1.Location = New System.Drawing.Point(343, 198)
        Me.Istate1.Name = "Istate1"
        Me.Istate1.Size = New System.Drawing.Size(121, 21)
        Me.Istate1.TabIndex = 26
        Me.Istate1.Visible = False
        '
        'ForeignState
        '
        Me.ForeignState.BackColor = System.Drawing.Color.White
        Me.ForeignState.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ForeignState.ForeColor = System.Drawing.Color.MediumBlue
        Me.ForeignState.Location = New System.Drawing.Point(157, 205)
        Me.ForeignState.Name = "ForeignState"
        Me.ForeignState.Size = New System.Drawing.Size(208, 20)
        Me.ForeignState.TabIndex = 29
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label37.Location = New System.Drawing.Point(54, 204)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(93, 17)
        Me.Label37.TabIndex = 140
        Me.Label37.Text = "Foreign State"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label38.Location = New System.Drawing.Point(373, 206)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(84, 17)
        Me.Label38.TabIndex = 139
        Me.Label38.Text = "Postal Code"
        '
        'PostalCode
        '
        Me.PostalCode.BackColor = System.Drawing.Color.White
        Me.PostalCode.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PostalCode.ForeColor = System.Drawing.Color.MediumBlue
        Me.PostalCode.Location = New System.Drawing.Point(464, 203)
        Me.PostalCode.Name = "PostalCode"
        Me.PostalCode.Size = New System.Drawing.Size(91, 20)
        Me.PostalCode.TabIndex = 30
        '
        'Countrycode
        '
        Me.Countrycode.FormattingEnabled = True
        Me.Countrycode.Items.AddRange(New Object() {"One of the 50states of the U.S.A", "Distric of columbia", "Military Post Office (MPO)", "American Samoa", "Guam", "Northern Mariana Islands", "Puerto Rico"})
        Me.Countrycode.Location = New System.Drawing.Point(405, 234)
        Me.Countrycode.Name = "Countrycode"
        Me.Countrycode.Size = New System.Drawing.Size(150, 21)
        Me.Countrycode.TabIndex = 32
        '
        'Combo1
        '
        Me.Combo1.FormattingEnabled = True
        Me.Combo1.Items.AddRange(New Object() {"E-Mail/Internet", "U.S. Postal Service"})
        Me.Combo1.Location = New System.Drawing.Point(177, 350)
        Me.Combo1.Name = "Combo1"
        Me.Combo1.Size = New System.Drawing.Size(147, 21)
        Me.Combo1.TabIndex = 38
        '
        'Combo2
        '
        Me.Combo2.FormattingEnabled = True
        Me.Combo2.Items.AddRange(New Object() {"Accounting Firm", "Self-Prepared", "Service Bureau", "Parent Company", "Other"})
        Me.Combo2.Location = New System.Drawing.Point(464, 353)
        Me.Combo2.Name = "Combo2"
        Me.Combo2.Size = New System.Drawing.Size(122, 21)
        Me.Combo2.TabIndex = 39
        '
        'CountryCode1
        '
        Me.CountryCode1.FormattingEnabled = True
        Me.CountryCode1.Location = New System.Drawing.Point(156, 236)
        Me.CountryCode1.Name = "CountryCode1"
        Me.CountryCode1.Size = New System.Drawing.Size(163, 21)
        Me.CountryCode1.TabIndex = 31
        '
        'Email
        '
        Me.Email.BackColor = System.Drawing.Color.White
        Me.Email.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Email.ForeColor = System.Drawing.Color.MediumBlue
        Me.Email.Location = New System.Drawing.Point(157, 312)
        Me.Email.Name = "Email"
        Me.Email.Size = New System.Drawing.Size(397, 20)
        Me.Email.TabIndex = 67
        '
        'Telephone
        '
        Me.Telephone.BackColor = System.Drawing.Color.White
        Me.Telephone.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Telephone.ForeColor = System.Drawing.Color.MediumBlue
        Me.Telephone.Location = New System.Drawing.Point(156, 286)
        Me.Telephone.Name = "Telephone"
        Me.Telephone.Size = New System.Drawing.Size(168, 20)
        Me.Telephone.TabIndex = 34
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label19.Location = New System.Drawing.Point(327, 236)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(71, 17)
        Me.Label19.TabIndex = 127
        Me.Label19.Text = "or choose"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label32.Location = New System.Drawing.Point(337, 343)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(127, 30)
        Me.Label32.TabIndex = 126
        Me.Label32.Text = "Select one, to indicate" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Who prepare this file:"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label31.Location = New System.Drawing.Point(30, 343)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(148, 30)
        Me.Label31.TabIndex = 126
        Me.Label31.Text = "If there are problems with " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "transmittal notify me by:"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label30.Location = New System.Drawing.Point(103, 314)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(42, 17)
        Me.Label30.TabIndex = 126
        Me.Label30.Text = "Email"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label20.Location = New System.Drawing.Point(51, 238)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(94, 17)
        Me.Label20.TabIndex = 129
        Me.Label20.Text = "Country Code"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label21.Location = New System.Drawing.Point(69, 288)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(76, 17)
        Me.Label21.TabIndex = 126
        Me.Label21.Text = "Telephone"
        '
        'City
        '
        Me.City.BackColor = System.Drawing.Color.White
        Me.City.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.City.ForeColor = System.Drawing.Color.MediumBlue
        Me.City.Location = New System.Drawing.Point(157, 179)
        Me.City.Name = "City"
        Me.City.Size = New System.Drawing.Size(129, 20)
        Me.City.TabIndex = 24
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label22.Location = New System.Drawing.Point(396, 287)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(82, 17)
        Me.Label22.TabIndex = 125
        Me.Label22.Text = "Contact Fax"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label23.Location = New System.Drawing.Point(395, 180)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(63, 17)
        Me.Label23.TabIndex = 123
        Me.Label23.Text = "Zip code"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label24.Location = New System.Drawing.Point(300, 180)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(41, 17)
        Me.Label24.TabIndex = 124
        Me.Label24.Text = "State"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label25.Location = New System.Drawing.Point(114, 180)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(31, 17)
        Me.Label25.TabIndex = 128
        Me.Label25.Text = "City"
        '
        'DeliveryAddress
        '
        Me.DeliveryAddress.BackColor = System.Drawing.Color.White
        Me.DeliveryAddress.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DeliveryAddress.ForeColor = System.Drawing.Color.MediumBlue
        Me.DeliveryAddress.Location = New System.Drawing.Point(156, 154)
        Me.DeliveryAddress.Name = "DeliveryAddress"
        Me.DeliveryAddress.Size = New System.Drawing.Size(398, 20)
        Me.DeliveryAddress.TabIndex = 23
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label26.Location = New System.Drawing.Point(30, 156)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(115, 17)
        Me.Label26.TabIndex = 130
        Me.Label26.Text = "Delivery Address"
        '
        'LocationAddress
        '
        Me.LocationAddress.BackColor = System.Drawing.Color.White
        Me.LocationAddress.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LocationAddress.ForeColor = System.Drawing.Color.MediumBlue
        Me.LocationAddress.Location = New System.Drawing.Point(156, 128)
        Me.LocationAddress.Name = "LocationAddress"
        Me.LocationAddress.Size = New System.Drawing.Size(398, 20)
        Me.LocationAddress.TabIndex = 22
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label27.Location = New System.Drawing.Point(27, 130)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(118, 17)
        Me.Label27.TabIndex = 121
        Me.Label27.Text = "Location Address"
        '
        'CONTACTNAME
        '
        Me.CONTACTNAME.BackColor = System.Drawing.Color.White
        Me.CONTACTNAME.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CONTACTNAME.ForeColor = System.Drawing.Color.MediumBlue
        Me.CONTACTNAME.Location = New System.Drawing.Point(157, 262)
        Me.CONTACTNAME.Name = "CONTACTNAME"
        Me.CONTACTNAME.Size = New System.Drawing.Size(398, 20)
        Me.CONTACTNAME.TabIndex = 33
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label28.Location = New System.Drawing.Point(48, 264)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(97, 17)
        Me.Label28.TabIndex = 122
        Me.Label28.Text = "Contact Name"
        '
        'State
        '
        Me.State.BackColor = System.Drawing.Color.White
        Me.State.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.State.ForeColor = System.Drawing.Color.MediumBlue
        Me.State.Location = New System.Drawing.Point(343, 179)
        Me.State.MaxLength = 2
        Me.State.Name = "State"
        Me.State.Size = New System.Drawing.Size(40, 20)
        Me.State.TabIndex = 25
        '
        'ContactFax
        '
        Me.ContactFax.BackColor = System.Drawing.Color.White
        Me.ContactFax.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ContactFax.ForeColor = System.Drawing.Color.MediumBlue
        Me.ContactFax.Location = New System.Drawing.Point(486, 286)
        Me.ContactFax.Name = "ContactFax"
        Me.ContactFax.Size = New System.Drawing.Size(68, 20)
        Me.ContactFax.TabIndex = 36
        '
        'Telephone1
        '
        Me.Telephone1.BackColor = System.Drawing.Color.White
        Me.Telephone1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Telephone1.ForeColor = System.Drawing.Color.MediumBlue
        Me.Telephone1.Location = New System.Drawing.Point(330, 286)
        Me.Telephone1.Name = "Telephone1"
        Me.Telephone1.Size = New System.Drawing.Size(59, 20)
        Me.Telephone1.TabIndex = 35
        '
        'ZIPCODE1
        '
        Me.ZIPCODE1.BackColor = System.Drawing.Color.White
        Me.ZIPCODE1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ZIPCODE1.ForeColor = System.Drawing.Color.MediumBlue
        Me.ZIPCODE1.Location = New System.Drawing.Point(515, 179)
        Me.ZIPCODE1.MaxLength = 4
        Me.ZIPCODE1.Name = "ZIPCODE1"
        Me.ZIPCODE1.Size = New System.Drawing.Size(39, 20)
        Me.ZIPCODE1.TabIndex = 28
        '
        'Zipcode
        '
        Me.Zipcode.BackColor = System.Drawing.Color.White
        Me.Zipcode.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Zipcode.ForeColor = System.Drawing.Color.MediumBlue
        Me.Zipcode.Location = New System.Drawing.Point(460, 179)
        Me.Zipcode.MaxLength = 5
        Me.Zipcode.Name = "Zipcode"
        Me.Zipcode.Size = New System.Drawing.Size(42, 20)
        Me.Zipcode.TabIndex = 27
        '
        'SubmitterName
        '
        Me.SubmitterName.BackColor = System.Drawing.Color.White
        Me.SubmitterName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SubmitterName.ForeColor = System.Drawing.Color.MediumBlue
        Me.SubmitterName.Location = New System.Drawing.Point(156, 103)
        Me.SubmitterName.Name = "SubmitterName"
        Me.SubmitterName.Size = New System.Drawing.Size(398, 20)
        Me.SubmitterName.TabIndex = 21
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label33.Location = New System.Drawing.Point(36, 104)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(109, 17)
        Me.Label33.TabIndex = 111
        Me.Label33.Text = "Submitter Name"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label29.Location = New System.Drawing.Point(503, 181)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(13, 17)
        Me.Label29.TabIndex = 124
        Me.Label29.Text = "-"
        '
        'TabPage3
        '
        Me.TabPage3.BackgroundImage = CType(resources.GetObject("TabPage3.BackgroundImage"), System.Drawing.Image)
        Me.TabPage3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabPage3.Controls.Add(Me.GroupBox3)
        Me.TabPage3.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.TabPage3.Location = New System.Drawing.Point(4, 5)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(622, 387)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.BackgroundImage = CType(resources.GetObject("GroupBox3.BackgroundImage"), System.Drawing.Image)
        Me.GroupBox3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.GroupBox3.Controls.Add(Me.GroupBox7)
        Me.GroupBox3.Controls.Add(Me.GroupBox4)
        Me.GroupBox3.Controls.Add(Me.btCreateEfile)
        Me.GroupBox3.Controls.Add(Me.TreeView)
        Me.GroupBox3.Controls.Add(Me.List1)
        Me.GroupBox3.Controls.Add(Me.Label36)
        Me.GroupBox3.Controls.Add(Me.Label34)
        Me.GroupBox3.Controls.Add(Me.TBD)
        Me.GroupBox3.Location = New System.Drawing.Point(-3, -5)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(622, 392)
        Me.GroupBox3.TabIndex = 141
        Me.GroupBox3.TabStop = False
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.Label58)
        Me.GroupBox7.Controls.Add(Me.lb_stt)
        Me.GroupBox7.Controls.Add(Me.Label59)
        Me.GroupBox7.Controls.Add(Me.ProgressBar1)
        Me.GroupBox7.Font = New System.Drawing.Font("Tahoma", 1.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox7.Location = New System.Drawing.Point(176, 146)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(278, 75)
        Me.GroupBox7.TabIndex = 142
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Visible = False
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.BackColor = System.Drawing.Color.Transparent
        Me.Label58.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.ForeColor = System.Drawing.Color.Crimson
        Me.Label58.Location = New System.Drawing.Point(80, 55)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(119, 14)
        Me.Label58.TabIndex = 0
        Me.Label58.Text = "PLEASE WAIT ...."
        '
        'lb_stt
        '
        Me.lb_stt.AutoSize = True
        Me.lb_stt.BackColor = System.Drawing.Color.Transparent
        Me.lb_stt.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_stt.ForeColor = System.Drawing.Color.Crimson
        Me.lb_stt.Location = New System.Drawing.Point(211, 10)
        Me.lb_stt.Name = "lb_stt"
        Me.lb_stt.Size = New System.Drawing.Size(0, 14)
        Me.lb_stt.TabIndex = 0
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.BackColor = System.Drawing.Color.Transparent
        Me.Label59.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label59.ForeColor = System.Drawing.Color.Crimson
        Me.Label59.Location = New System.Drawing.Point(80, 10)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(125, 14)
        Me.Label59.TabIndex = 0
        Me.Label59.Text = "Efile is in creating"
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(8, 30)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(264, 18)
        Me.ProgressBar1.TabIndex = 3
        Me.ProgressBar1.Visible = False
        '
        'GroupBox4
        '
        Me.GroupBox4.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox4.BackgroundImage = CType(resources.GetObject("GroupBox4.BackgroundImage"), System.Drawing.Image)
        Me.GroupBox4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.GroupBox4.Controls.Add(Me.RadioSelectEmployer)
        Me.GroupBox4.Controls.Add(Me.RadioSelectAll)
        Me.GroupBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 1.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox4.Location = New System.Drawing.Point(27, 202)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(123, 59)
        Me.GroupBox4.TabIndex = 121
        Me.GroupBox4.TabStop = False
        '
        'RadioSelectEmployer
        '
        Me.RadioSelectEmployer.AutoSize = True
        Me.RadioSelectEmployer.BackColor = System.Drawing.Color.Transparent
        Me.RadioSelectEmployer.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioSelectEmployer.ForeColor = System.Drawing.Color.MediumBlue
        Me.RadioSelectEmployer.Location = New System.Drawing.Point(11, 13)
        Me.RadioSelectEmployer.Name = "RadioSelectEmployer"
        Me.RadioSelectEmployer.Size = New System.Drawing.Size(101, 17)
        Me.RadioSelectEmployer.TabIndex = 122
        Me.RadioSelectEmployer.TabStop = True
        Me.RadioSelectEmployer.Text = "Select Employer"
        Me.RadioSelectEmployer.UseVisualStyleBackColor = False
        '
        'RadioSelectAll
        '
        Me.RadioSelectAll.AutoSize = True
        Me.RadioSelectAll.BackColor = System.Drawing.Color.Transparent
        Me.RadioSelectAll.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioSelectAll.ForeColor = System.Drawing.Color.MediumBlue
        Me.RadioSelectAll.Location = New System.Drawing.Point(12, 35)
        Me.RadioSelectAll.Name = "RadioSelectAll"
        Me.RadioSelectAll.Size = New System.Drawing.Size(69, 17)
        Me.RadioSelectAll.TabIndex = 122
        Me.RadioSelectAll.TabStop = True
        Me.RadioSelectAll.Text = "Select All"
        Me.RadioSelectAll.UseVisualStyleBackColor = False
        '
        'btCreateEfile
        '
        Me.btCreateEfile.BackColor = System.Drawing.Color.White
        Me.btCreateEfile.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btCreateEfile.FlatAppearance.BorderSize = 0
        Me.btCreateEfile.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btCreateEfile.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btCreateEfile.ForeColor = System.Drawing.Color.Transparent
        Me.btCreateEfile.Image = CType(resources.GetObject("btCreateEfile.Image"), System.Drawing.Image)
        Me.btCreateEfile.Location = New System.Drawing.Point(199, 338)
        Me.btCreateEfile.Name = "btCreateEfile"
        Me.btCreateEfile.Size = New System.Drawing.Size(140, 32)
        Me.btCreateEfile.TabIndex = 141
        Me.btCreateEfile.UseVisualStyleBackColor = False
        '
        'TreeView
        '
        Me.TreeView.BackColor = System.Drawing.Color.AliceBlue
        Me.TreeView.CheckBoxes = True
        Me.TreeView.Cursor = System.Windows.Forms.Cursors.Default
        Me.TreeView.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.World, CType(0, Byte))
        Me.TreeView.ForeColor = System.Drawing.Color.MediumBlue
        Me.TreeView.ImageIndex = 0
        Me.TreeView.ImageList = Me.IconsImageList
        Me.TreeView.LineColor = System.Drawing.Color.Gray
        Me.TreeView.Location = New System.Drawing.Point(395, 68)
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
        Me.TreeView.Size = New System.Drawing.Size(166, 317)
        Me.TreeView.TabIndex = 123
        '
        'IconsImageList
        '
        Me.IconsImageList.ImageStream = CType(resources.GetObject("IconsImageList.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.IconsImageList.TransparentColor = System.Drawing.Color.Transparent
        Me.IconsImageList.Images.SetKeyName(0, "united_statesflag.gif")
        Me.IconsImageList.Images.SetKeyName(1, "newfilter.ICO")
        Me.IconsImageList.Images.SetKeyName(2, "EMPLOYEE1.ico")
        Me.IconsImageList.Images.SetKeyName(3, "form.ico")
        '
        'List1
        '
        Me.List1.BackColor = System.Drawing.Color.White
        Me.List1.BackgroundImageTiled = True
        Me.List1.CheckBoxes = True
        Me.List1.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader4, Me.ColumnHeader3})
        Me.List1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.List1.ForeColor = System.Drawing.Color.MediumBlue
        Me.List1.FullRowSelect = True
        Me.List1.GridLines = True
        Me.List1.HideSelection = False
        Me.List1.Location = New System.Drawing.Point(178, 74)
        Me.List1.MultiSelect = False
        Me.List1.Name = "List1"
        Me.List1.ShowItemToolTips = True
        Me.List1.Size = New System.Drawing.Size(180, 252)
        Me.List1.TabIndex = 122
        Me.List1.UseCompatibleStateImageBehavior = False
        Me.List1.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "Employer(s)"
        Me.ColumnHeader4.Width = 197
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "FileID"
        Me.ColumnHeader3.Width = 0
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.BackColor = System.Drawing.Color.Transparent
        Me.Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label36.Location = New System.Drawing.Point(13, 85)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(147, 45)
        Me.Label36.TabIndex = 111
        Me.Label36.Text = "    Enter " & Global.Microsoft.VisualBasic.ChrW(34) & "1" & Global.Microsoft.VisualBasic.ChrW(34) & " if you have " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "terminated your business" & _
            " " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "   during this tax year."
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.BackColor = System.Drawing.Color.Transparent
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label34.Location = New System.Drawing.Point(41, 20)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(529, 34)
        Me.Label34.TabIndex = 106
        Me.Label34.Text = "   Select the Employer(s) you would to include in the Transmittal, by choosing" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "either All Employers or" & _
            " Single Employer. Next select the W2(s) you want to transmit"
        '
        'TBD
        '
        Me.TBD.BackColor = System.Drawing.Color.AliceBlue
        Me.TBD.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TBD.Location = New System.Drawing.Point(66, 147)
        Me.TBD.MaxLength = 1
        Me.TBD.Multiline = True
        Me.TBD.Name = "TBD"
        Me.TBD.Size = New System.Drawing.Size(22, 18)
        Me.TBD.TabIndex = 120
        Me.TBD.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'btNext2
        '
        Me.btNext2.BackColor = System.Drawing.Color.White
        Me.btNext2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btNext2.FlatAppearance.BorderSize = 0
        Me.btNext2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btNext2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btNext2.ForeColor = System.Drawing.Color.Transparent
        Me.btNext2.Image = CType(resources.GetObject("btNext2.Image"), System.Drawing.Image)
        Me.btNext2.Location = New System.Drawing.Point(250, 22)
        Me.btNext2.Name = "btNext2"
        Me.btNext2.Size = New System.Drawing.Size(74, 32)
        Me.btNext2.TabIndex = 18
        Me.btNext2.UseVisualStyleBackColor = False
        '
        'btClose2
        '
        Me.btClose2.BackColor = System.Drawing.Color.White
        Me.btClose2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btClose2.FlatAppearance.BorderSize = 0
        Me.btClose2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btClose2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btClose2.ForeColor = System.Drawing.Color.Transparent
        Me.btClose2.Image = CType(resources.GetObject("btClose2.Image"), System.Drawing.Image)
        Me.btClose2.Location = New System.Drawing.Point(394, 22)
        Me.btClose2.Name = "btClose2"
        Me.btClose2.Size = New System.Drawing.Size(74, 32)
        Me.btClose2.TabIndex = 20
        Me.btClose2.UseVisualStyleBackColor = False
        '
        'btPrevious2
        '
        Me.btPrevious2.BackColor = System.Drawing.Color.White
        Me.btPrevious2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btPrevious2.FlatAppearance.BorderSize = 0
        Me.btPrevious2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btPrevious2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btPrevious2.ForeColor = System.Drawing.Color.Transparent
        Me.btPrevious2.Image = CType(resources.GetObject("btPrevious2.Image"), System.Drawing.Image)
        Me.btPrevious2.Location = New System.Drawing.Point(121, 22)
        Me.btPrevious2.Name = "btPrevious2"
        Me.btPrevious2.Size = New System.Drawing.Size(74, 32)
        Me.btPrevious2.TabIndex = 19
        Me.btPrevious2.UseVisualStyleBackColor = False
        '
        'GroupBox5
        '
        Me.GroupBox5.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox5.BackgroundImage = CType(resources.GetObject("GroupBox5.BackgroundImage"), System.Drawing.Image)
        Me.GroupBox5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.GroupBox5.Controls.Add(Me.btNext2)
        Me.GroupBox5.Controls.Add(Me.btClose2)
        Me.GroupBox5.Controls.Add(Me.btPrevious2)
        Me.GroupBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 1.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox5.Location = New System.Drawing.Point(1, 376)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(613, 78)
        Me.GroupBox5.TabIndex = 144
        Me.GroupBox5.TabStop = False
        '
        'FormTransmitter2
        '
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(614, 455)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.TabControl1)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FormTransmitter2"
        Me.Text = "Tranmitter"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
