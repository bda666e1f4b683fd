Partial Class Frm1099LTC
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Frm1099LTC))
        Me.bt_close = New System.Windows.Forms.Button
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.closeform = New System.Windows.Forms.Button
        Me.Reset = New System.Windows.Forms.Button
        Me.Save = New System.Windows.Forms.Button
        Me.Frame1 = New System.Windows.Forms.GroupBox
        Me.LabelCurrentYear = New System.Windows.Forms.Label
        Me.YYYY = New System.Windows.Forms.TextBox
        Me.MM = New System.Windows.Forms.TextBox
        Me.DD = New System.Windows.Forms.TextBox
        Me.IDRECIPIENT = New System.Windows.Forms.TextBox
        Me.IDFILER = New System.Windows.Forms.TextBox
        Me.EFILE = New System.Windows.Forms.TextBox
        Me.IDFORM = New System.Windows.Forms.TextBox
        Me.InsuredZipcode = New System.Windows.Forms.TextBox
        Me.InsuredState = New System.Windows.Forms.TextBox
        Me.InsuredCity = New System.Windows.Forms.TextBox
        Me.InsuredOfStreetaddress = New System.Windows.Forms.TextBox
        Me.InsuredOfName = New System.Windows.Forms.TextBox
        Me.InsuredSocialSecurityNo = New System.Windows.Forms.TextBox
        Me.AcceleratedDeathBenefitsPaid = New System.Windows.Forms.TextBox
        Me.GrossLongTermCareBenefitsPaid = New System.Windows.Forms.TextBox
        Me.FilerIdentificationNumber = New System.Windows.Forms.TextBox
        Me.RecipientSocialSecurityNumber = New System.Windows.Forms.TextBox
        Me.RecipientStreetAddress = New System.Windows.Forms.TextBox
        Me.RecipientName1 = New System.Windows.Forms.TextBox
        Me.RecipientName = New System.Windows.Forms.TextBox
        Me.AccountNumber = New System.Windows.Forms.TextBox
        Me.RecipientCityStateZipcode = New System.Windows.Forms.TextBox
        Me.FilerName = New System.Windows.Forms.TextBox
        Me.FilerTelephone = New System.Windows.Forms.TextBox
        Me.FilerCityStateZipcode = New System.Windows.Forms.TextBox
        Me.FilerStreetAddress1 = New System.Windows.Forms.TextBox
        Me.FilerStreetAddress = New System.Windows.Forms.TextBox
        Me.QualifiedContract = New System.Windows.Forms.TextBox
        Me.PerDiem = New System.Windows.Forms.TextBox
        Me.TerminallyIll = New System.Windows.Forms.TextBox
        Me.ChronicallyIll = New System.Windows.Forms.TextBox
        Me.ReimbursedAmount = New System.Windows.Forms.TextBox
        Me.Corrected = New System.Windows.Forms.TextBox
        Me.Void = New System.Windows.Forms.TextBox
        Me.Frame1_1 = New System.Windows.Forms.GroupBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.YYYY_1 = New System.Windows.Forms.TextBox
        Me.MM_1 = New System.Windows.Forms.TextBox
        Me.DD_1 = New System.Windows.Forms.TextBox
        Me.IDRECIPIENT_1 = New System.Windows.Forms.TextBox
        Me.IDFILER_1 = New System.Windows.Forms.TextBox
        Me.EFILE_1 = New System.Windows.Forms.TextBox
        Me.IDFORM_1 = New System.Windows.Forms.TextBox
        Me.InsuredZipcode_1 = New System.Windows.Forms.TextBox
        Me.InsuredState_1 = New System.Windows.Forms.TextBox
        Me.InsuredCity_1 = New System.Windows.Forms.TextBox
        Me.InsuredOfStreetaddress_1 = New System.Windows.Forms.TextBox
        Me.InsuredOfName_1 = New System.Windows.Forms.TextBox
        Me.InsuredSocialSecurityNo_1 = New System.Windows.Forms.TextBox
        Me.AcceleratedDeathBenefitsPaid_1 = New System.Windows.Forms.TextBox
        Me.GrossLongTermCareBenefitsPaid_1 = New System.Windows.Forms.TextBox
        Me.FilerIdentificationNumber_1 = New System.Windows.Forms.TextBox
        Me.RecipientSocialSecurityNumber_1 = New System.Windows.Forms.TextBox
        Me.RecipientStreetAddress_1 = New System.Windows.Forms.TextBox
        Me.RecipientName1_1 = New System.Windows.Forms.TextBox
        Me.RecipientName_1 = New System.Windows.Forms.TextBox
        Me.AccountNumber_1 = New System.Windows.Forms.TextBox
        Me.RecipientCityStateZipcode_1 = New System.Windows.Forms.TextBox
        Me.FilerName_1 = New System.Windows.Forms.TextBox
        Me.FilerTelephone_1 = New System.Windows.Forms.TextBox
        Me.FilerCityStateZipcode_1 = New System.Windows.Forms.TextBox
        Me.FilerStreetAddress1_1 = New System.Windows.Forms.TextBox
        Me.FilerStreetAddress_1 = New System.Windows.Forms.TextBox
        Me.QualifiedContract_1 = New System.Windows.Forms.TextBox
        Me.PerDiem_1 = New System.Windows.Forms.TextBox
        Me.TerminallyIll_1 = New System.Windows.Forms.TextBox
        Me.ChronicallyIll_1 = New System.Windows.Forms.TextBox
        Me.ReimbursedAmount_1 = New System.Windows.Forms.TextBox
        Me.Corrected_1 = New System.Windows.Forms.TextBox
        Me.Void_1 = New System.Windows.Forms.TextBox
        Me.Frame1_2 = New System.Windows.Forms.GroupBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.YYYY_2 = New System.Windows.Forms.TextBox
        Me.MM_2 = New System.Windows.Forms.TextBox
        Me.DD_2 = New System.Windows.Forms.TextBox
        Me.IDRECIPIENT_2 = New System.Windows.Forms.TextBox
        Me.IDFILER_2 = New System.Windows.Forms.TextBox
        Me.EFILE_2 = New System.Windows.Forms.TextBox
        Me.IDFORM_2 = New System.Windows.Forms.TextBox
        Me.InsuredZipcode_2 = New System.Windows.Forms.TextBox
        Me.InsuredState_2 = New System.Windows.Forms.TextBox
        Me.InsuredCity_2 = New System.Windows.Forms.TextBox
        Me.InsuredOfStreetaddress_2 = New System.Windows.Forms.TextBox
        Me.InsuredOfName_2 = New System.Windows.Forms.TextBox
        Me.InsuredSocialSecurityNo_2 = New System.Windows.Forms.TextBox
        Me.AcceleratedDeathBenefitsPaid_2 = New System.Windows.Forms.TextBox
        Me.GrossLongTermCareBenefitsPaid_2 = New System.Windows.Forms.TextBox
        Me.FilerIdentificationNumber_2 = New System.Windows.Forms.TextBox
        Me.RecipientSocialSecurityNumber_2 = New System.Windows.Forms.TextBox
        Me.RecipientStreetAddress_2 = New System.Windows.Forms.TextBox
        Me.RecipientName1_2 = New System.Windows.Forms.TextBox
        Me.RecipientName_2 = New System.Windows.Forms.TextBox
        Me.AccountNumber_2 = New System.Windows.Forms.TextBox
        Me.RecipientCityStateZipcode_2 = New System.Windows.Forms.TextBox
        Me.FilerName_2 = New System.Windows.Forms.TextBox
        Me.FilerTelephone_2 = New System.Windows.Forms.TextBox
        Me.FilerCityStateZipcode_2 = New System.Windows.Forms.TextBox
        Me.FilerStreetAddress1_2 = New System.Windows.Forms.TextBox
        Me.FilerStreetAddress_2 = New System.Windows.Forms.TextBox
        Me.QualifiedContract_2 = New System.Windows.Forms.TextBox
        Me.PerDiem_2 = New System.Windows.Forms.TextBox
        Me.TerminallyIll_2 = New System.Windows.Forms.TextBox
        Me.ChronicallyIll_2 = New System.Windows.Forms.TextBox
        Me.ReimbursedAmount_2 = New System.Windows.Forms.TextBox
        Me.Corrected_2 = New System.Windows.Forms.TextBox
        Me.Void_2 = New System.Windows.Forms.TextBox
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Frame1.SuspendLayout()
        Me.Frame1_1.SuspendLayout()
        Me.Frame1_2.SuspendLayout()
        Me.SuspendLayout()
        '
        'bt_close
        '
        Me.bt_close.BackColor = System.Drawing.Color.Transparent
        Me.bt_close.BackgroundImage = CType(resources.GetObject("bt_close.BackgroundImage"), System.Drawing.Image)
        Me.bt_close.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.bt_close.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.bt_close.ForeColor = System.Drawing.Color.Transparent
        Me.bt_close.Location = New System.Drawing.Point(710, 0)
        Me.bt_close.Name = "bt_close"
        Me.bt_close.Size = New System.Drawing.Size(29, 28)
        Me.bt_close.TabIndex = 3
        Me.bt_close.UseVisualStyleBackColor = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(-1, -1)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(740, 28)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 64
        Me.PictureBox1.TabStop = False
        '
        'closeform
        '
        Me.closeform.BackColor = System.Drawing.Color.White
        Me.closeform.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.closeform.FlatAppearance.BorderColor = System.Drawing.Color.WhiteSmoke
        Me.closeform.FlatAppearance.BorderSize = 0
        Me.closeform.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.closeform.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.closeform.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.closeform.ForeColor = System.Drawing.Color.Transparent
        Me.closeform.Image = CType(resources.GetObject("closeform.Image"), System.Drawing.Image)
        Me.closeform.Location = New System.Drawing.Point(464, 361)
        Me.closeform.Name = "closeform"
        Me.closeform.Size = New System.Drawing.Size(79, 32)
        Me.closeform.TabIndex = 3
        Me.closeform.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.closeform.UseVisualStyleBackColor = False
        '
        'Reset
        '
        Me.Reset.BackColor = System.Drawing.Color.White
        Me.Reset.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Reset.FlatAppearance.BorderColor = System.Drawing.Color.WhiteSmoke
        Me.Reset.FlatAppearance.BorderSize = 0
        Me.Reset.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Reset.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Reset.ForeColor = System.Drawing.Color.Transparent
        Me.Reset.Image = CType(resources.GetObject("Reset.Image"), System.Drawing.Image)
        Me.Reset.Location = New System.Drawing.Point(319, 361)
        Me.Reset.Name = "Reset"
        Me.Reset.Size = New System.Drawing.Size(79, 32)
        Me.Reset.TabIndex = 2
        Me.Reset.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Reset.UseVisualStyleBackColor = False
        '
        'Save
        '
        Me.Save.BackColor = System.Drawing.Color.White
        Me.Save.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Save.FlatAppearance.BorderColor = System.Drawing.Color.WhiteSmoke
        Me.Save.FlatAppearance.BorderSize = 0
        Me.Save.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Save.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Save.ForeColor = System.Drawing.Color.Transparent
        Me.Save.Image = CType(resources.GetObject("Save.Image"), System.Drawing.Image)
        Me.Save.Location = New System.Drawing.Point(183, 361)
        Me.Save.Name = "Save"
        Me.Save.Size = New System.Drawing.Size(79, 32)
        Me.Save.TabIndex = 1
        Me.Save.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Save.UseVisualStyleBackColor = False
        '
        'Frame1
        '
        Me.Frame1.BackgroundImage = CType(resources.GetObject("Frame1.BackgroundImage"), System.Drawing.Image)
        Me.Frame1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Frame1.Controls.Add(Me.LabelCurrentYear)
        Me.Frame1.Controls.Add(Me.YYYY)
        Me.Frame1.Controls.Add(Me.MM)
        Me.Frame1.Controls.Add(Me.DD)
        Me.Frame1.Controls.Add(Me.IDRECIPIENT)
        Me.Frame1.Controls.Add(Me.IDFILER)
        Me.Frame1.Controls.Add(Me.EFILE)
        Me.Frame1.Controls.Add(Me.IDFORM)
        Me.Frame1.Controls.Add(Me.InsuredZipcode)
        Me.Frame1.Controls.Add(Me.InsuredState)
        Me.Frame1.Controls.Add(Me.InsuredCity)
        Me.Frame1.Controls.Add(Me.InsuredOfStreetaddress)
        Me.Frame1.Controls.Add(Me.InsuredOfName)
        Me.Frame1.Controls.Add(Me.InsuredSocialSecurityNo)
        Me.Frame1.Controls.Add(Me.AcceleratedDeathBenefitsPaid)
        Me.Frame1.Controls.Add(Me.GrossLongTermCareBenefitsPaid)
        Me.Frame1.Controls.Add(Me.FilerIdentificationNumber)
        Me.Frame1.Controls.Add(Me.RecipientSocialSecurityNumber)
        Me.Frame1.Controls.Add(Me.RecipientStreetAddress)
        Me.Frame1.Controls.Add(Me.RecipientName1)
        Me.Frame1.Controls.Add(Me.RecipientName)
        Me.Frame1.Controls.Add(Me.AccountNumber)
        Me.Frame1.Controls.Add(Me.RecipientCityStateZipcode)
        Me.Frame1.Controls.Add(Me.FilerName)
        Me.Frame1.Controls.Add(Me.FilerTelephone)
        Me.Frame1.Controls.Add(Me.FilerCityStateZipcode)
        Me.Frame1.Controls.Add(Me.FilerStreetAddress1)
        Me.Frame1.Controls.Add(Me.FilerStreetAddress)
        Me.Frame1.Controls.Add(Me.QualifiedContract)
        Me.Frame1.Controls.Add(Me.PerDiem)
        Me.Frame1.Controls.Add(Me.TerminallyIll)
        Me.Frame1.Controls.Add(Me.ChronicallyIll)
        Me.Frame1.Controls.Add(Me.ReimbursedAmount)
        Me.Frame1.Controls.Add(Me.Corrected)
        Me.Frame1.Controls.Add(Me.Void)
        Me.Frame1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame1.Location = New System.Drawing.Point(0, 20)
        Me.Frame1.Name = "Frame1"
        Me.Frame1.Size = New System.Drawing.Size(739, 334)
        Me.Frame1.TabIndex = 0
        Me.Frame1.TabStop = False
        '
        'LabelCurrentYear
        '
        Me.LabelCurrentYear.AutoSize = True
        Me.LabelCurrentYear.BackColor = System.Drawing.Color.Transparent
        Me.LabelCurrentYear.Font = New System.Drawing.Font("Times New Roman", 22.0!, System.Drawing.FontStyle.Bold)
        Me.LabelCurrentYear.ForeColor = System.Drawing.Color.Crimson
        Me.LabelCurrentYear.Location = New System.Drawing.Point(497, 59)
        Me.LabelCurrentYear.Name = "LabelCurrentYear"
        Me.LabelCurrentYear.Size = New System.Drawing.Size(75, 35)
        Me.LabelCurrentYear.TabIndex = 30
        Me.LabelCurrentYear.Text = "2010"
        '
        'YYYY
        '
        Me.YYYY.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.YYYY.BackColor = System.Drawing.Color.Gainsboro
        Me.YYYY.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.YYYY.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.YYYY.ForeColor = System.Drawing.Color.Blue
        Me.YYYY.Location = New System.Drawing.Point(581, 287)
        Me.YYYY.MaxLength = 4
        Me.YYYY.Name = "YYYY"
        Me.YYYY.Size = New System.Drawing.Size(35, 17)
        Me.YYYY.TabIndex = 17
        Me.ToolTip1.SetToolTip(Me.YYYY, "Year: 0000")
        '
        'MM
        '
        Me.MM.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MM.BackColor = System.Drawing.Color.Gainsboro
        Me.MM.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.MM.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MM.ForeColor = System.Drawing.Color.Blue
        Me.MM.Location = New System.Drawing.Point(534, 287)
        Me.MM.MaxLength = 2
        Me.MM.Name = "MM"
        Me.MM.Size = New System.Drawing.Size(21, 17)
        Me.MM.TabIndex = 15
        Me.ToolTip1.SetToolTip(Me.MM, "Month: 00")
        '
        'DD
        '
        Me.DD.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DD.BackColor = System.Drawing.Color.Gainsboro
        Me.DD.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DD.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DD.ForeColor = System.Drawing.Color.Blue
        Me.DD.Location = New System.Drawing.Point(558, 287)
        Me.DD.MaxLength = 2
        Me.DD.Name = "DD"
        Me.DD.Size = New System.Drawing.Size(21, 17)
        Me.DD.TabIndex = 16
        Me.ToolTip1.SetToolTip(Me.DD, "Day: 00")
        '
        'IDRECIPIENT
        '
        Me.IDRECIPIENT.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IDRECIPIENT.ForeColor = System.Drawing.Color.Blue
        Me.IDRECIPIENT.Location = New System.Drawing.Point(710, 10)
        Me.IDRECIPIENT.Multiline = True
        Me.IDRECIPIENT.Name = "IDRECIPIENT"
        Me.IDRECIPIENT.ReadOnly = True
        Me.IDRECIPIENT.Size = New System.Drawing.Size(24, 21)
        Me.IDRECIPIENT.TabIndex = 46
        Me.IDRECIPIENT.Visible = False
        '
        'IDFILER
        '
        Me.IDFILER.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IDFILER.ForeColor = System.Drawing.Color.Blue
        Me.IDFILER.Location = New System.Drawing.Point(710, 10)
        Me.IDFILER.Multiline = True
        Me.IDFILER.Name = "IDFILER"
        Me.IDFILER.ReadOnly = True
        Me.IDFILER.Size = New System.Drawing.Size(24, 18)
        Me.IDFILER.TabIndex = 47
        Me.IDFILER.Visible = False
        '
        'EFILE
        '
        Me.EFILE.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EFILE.ForeColor = System.Drawing.Color.Blue
        Me.EFILE.Location = New System.Drawing.Point(715, 13)
        Me.EFILE.Multiline = True
        Me.EFILE.Name = "EFILE"
        Me.EFILE.Size = New System.Drawing.Size(19, 18)
        Me.EFILE.TabIndex = 44
        Me.EFILE.Visible = False
        '
        'IDFORM
        '
        Me.IDFORM.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IDFORM.ForeColor = System.Drawing.Color.Blue
        Me.IDFORM.Location = New System.Drawing.Point(715, 13)
        Me.IDFORM.Multiline = True
        Me.IDFORM.Name = "IDFORM"
        Me.IDFORM.ReadOnly = True
        Me.IDFORM.Size = New System.Drawing.Size(19, 18)
        Me.IDFORM.TabIndex = 45
        Me.IDFORM.Visible = False
        '
        'InsuredZipcode
        '
        Me.InsuredZipcode.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.InsuredZipcode.BackColor = System.Drawing.Color.Gainsboro
        Me.InsuredZipcode.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.InsuredZipcode.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InsuredZipcode.ForeColor = System.Drawing.Color.Blue
        Me.InsuredZipcode.Location = New System.Drawing.Point(523, 255)
        Me.InsuredZipcode.Name = "InsuredZipcode"
        Me.InsuredZipcode.Size = New System.Drawing.Size(92, 17)
        Me.InsuredZipcode.TabIndex = 11
        '
        'InsuredState
        '
        Me.InsuredState.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.InsuredState.BackColor = System.Drawing.Color.Gainsboro
        Me.InsuredState.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.InsuredState.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InsuredState.ForeColor = System.Drawing.Color.Blue
        Me.InsuredState.Location = New System.Drawing.Point(477, 255)
        Me.InsuredState.Name = "InsuredState"
        Me.InsuredState.Size = New System.Drawing.Size(42, 17)
        Me.InsuredState.TabIndex = 10
        '
        'InsuredCity
        '
        Me.InsuredCity.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.InsuredCity.BackColor = System.Drawing.Color.Gainsboro
        Me.InsuredCity.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.InsuredCity.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InsuredCity.ForeColor = System.Drawing.Color.Blue
        Me.InsuredCity.Location = New System.Drawing.Point(357, 255)
        Me.InsuredCity.Name = "InsuredCity"
        Me.InsuredCity.Size = New System.Drawing.Size(115, 17)
        Me.InsuredCity.TabIndex = 9
        '
        'InsuredOfStreetaddress
        '
        Me.InsuredOfStreetaddress.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.InsuredOfStreetaddress.BackColor = System.Drawing.Color.Gainsboro
        Me.InsuredOfStreetaddress.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.InsuredOfStreetaddress.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InsuredOfStreetaddress.ForeColor = System.Drawing.Color.Blue
        Me.InsuredOfStreetaddress.Location = New System.Drawing.Point(354, 223)
        Me.InsuredOfStreetaddress.Name = "InsuredOfStreetaddress"
        Me.InsuredOfStreetaddress.Size = New System.Drawing.Size(260, 17)
        Me.InsuredOfStreetaddress.TabIndex = 8
        '
        'InsuredOfName
        '
        Me.InsuredOfName.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.InsuredOfName.BackColor = System.Drawing.Color.Gainsboro
        Me.InsuredOfName.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.InsuredOfName.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InsuredOfName.ForeColor = System.Drawing.Color.Blue
        Me.InsuredOfName.Location = New System.Drawing.Point(352, 175)
        Me.InsuredOfName.Name = "InsuredOfName"
        Me.InsuredOfName.Size = New System.Drawing.Size(260, 17)
        Me.InsuredOfName.TabIndex = 7
        '
        'InsuredSocialSecurityNo
        '
        Me.InsuredSocialSecurityNo.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.InsuredSocialSecurityNo.BackColor = System.Drawing.Color.Gainsboro
        Me.InsuredSocialSecurityNo.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.InsuredSocialSecurityNo.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InsuredSocialSecurityNo.ForeColor = System.Drawing.Color.Blue
        Me.InsuredSocialSecurityNo.Location = New System.Drawing.Point(487, 142)
        Me.InsuredSocialSecurityNo.Name = "InsuredSocialSecurityNo"
        Me.InsuredSocialSecurityNo.Size = New System.Drawing.Size(128, 17)
        Me.InsuredSocialSecurityNo.TabIndex = 6
        Me.InsuredSocialSecurityNo.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'AcceleratedDeathBenefitsPaid
        '
        Me.AcceleratedDeathBenefitsPaid.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.AcceleratedDeathBenefitsPaid.BackColor = System.Drawing.Color.Gainsboro
        Me.AcceleratedDeathBenefitsPaid.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.AcceleratedDeathBenefitsPaid.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AcceleratedDeathBenefitsPaid.ForeColor = System.Drawing.Color.Blue
        Me.AcceleratedDeathBenefitsPaid.Location = New System.Drawing.Point(366, 110)
        Me.AcceleratedDeathBenefitsPaid.Name = "AcceleratedDeathBenefitsPaid"
        Me.AcceleratedDeathBenefitsPaid.Size = New System.Drawing.Size(114, 17)
        Me.AcceleratedDeathBenefitsPaid.TabIndex = 3
        Me.AcceleratedDeathBenefitsPaid.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'GrossLongTermCareBenefitsPaid
        '
        Me.GrossLongTermCareBenefitsPaid.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GrossLongTermCareBenefitsPaid.BackColor = System.Drawing.Color.Gainsboro
        Me.GrossLongTermCareBenefitsPaid.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.GrossLongTermCareBenefitsPaid.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GrossLongTermCareBenefitsPaid.ForeColor = System.Drawing.Color.Blue
        Me.GrossLongTermCareBenefitsPaid.Location = New System.Drawing.Point(366, 62)
        Me.GrossLongTermCareBenefitsPaid.Name = "GrossLongTermCareBenefitsPaid"
        Me.GrossLongTermCareBenefitsPaid.Size = New System.Drawing.Size(114, 17)
        Me.GrossLongTermCareBenefitsPaid.TabIndex = 2
        Me.GrossLongTermCareBenefitsPaid.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'FilerIdentificationNumber
        '
        Me.FilerIdentificationNumber.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FilerIdentificationNumber.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.FilerIdentificationNumber.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FilerIdentificationNumber.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FilerIdentificationNumber.ForeColor = System.Drawing.Color.Blue
        Me.FilerIdentificationNumber.Location = New System.Drawing.Point(21, 142)
        Me.FilerIdentificationNumber.Name = "FilerIdentificationNumber"
        Me.FilerIdentificationNumber.ReadOnly = True
        Me.FilerIdentificationNumber.Size = New System.Drawing.Size(158, 17)
        Me.FilerIdentificationNumber.TabIndex = 24
        '
        'RecipientSocialSecurityNumber
        '
        Me.RecipientSocialSecurityNumber.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RecipientSocialSecurityNumber.BackColor = System.Drawing.Color.Gainsboro
        Me.RecipientSocialSecurityNumber.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RecipientSocialSecurityNumber.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecipientSocialSecurityNumber.ForeColor = System.Drawing.Color.Blue
        Me.RecipientSocialSecurityNumber.Location = New System.Drawing.Point(187, 142)
        Me.RecipientSocialSecurityNumber.Name = "RecipientSocialSecurityNumber"
        Me.RecipientSocialSecurityNumber.ReadOnly = True
        Me.RecipientSocialSecurityNumber.Size = New System.Drawing.Size(156, 17)
        Me.RecipientSocialSecurityNumber.TabIndex = 25
        '
        'RecipientStreetAddress
        '
        Me.RecipientStreetAddress.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RecipientStreetAddress.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RecipientStreetAddress.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RecipientStreetAddress.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecipientStreetAddress.ForeColor = System.Drawing.Color.Blue
        Me.RecipientStreetAddress.Location = New System.Drawing.Point(21, 223)
        Me.RecipientStreetAddress.Name = "RecipientStreetAddress"
        Me.RecipientStreetAddress.ReadOnly = True
        Me.RecipientStreetAddress.Size = New System.Drawing.Size(322, 17)
        Me.RecipientStreetAddress.TabIndex = 28
        '
        'RecipientName1
        '
        Me.RecipientName1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RecipientName1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RecipientName1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RecipientName1.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecipientName1.ForeColor = System.Drawing.Color.Blue
        Me.RecipientName1.Location = New System.Drawing.Point(21, 190)
        Me.RecipientName1.Name = "RecipientName1"
        Me.RecipientName1.ReadOnly = True
        Me.RecipientName1.Size = New System.Drawing.Size(321, 17)
        Me.RecipientName1.TabIndex = 27
        '
        'RecipientName
        '
        Me.RecipientName.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RecipientName.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RecipientName.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RecipientName.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecipientName.ForeColor = System.Drawing.Color.Blue
        Me.RecipientName.Location = New System.Drawing.Point(21, 174)
        Me.RecipientName.Name = "RecipientName"
        Me.RecipientName.ReadOnly = True
        Me.RecipientName.Size = New System.Drawing.Size(321, 17)
        Me.RecipientName.TabIndex = 26
        '
        'AccountNumber
        '
        Me.AccountNumber.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.AccountNumber.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.AccountNumber.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.AccountNumber.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AccountNumber.ForeColor = System.Drawing.Color.Blue
        Me.AccountNumber.Location = New System.Drawing.Point(20, 287)
        Me.AccountNumber.Name = "AccountNumber"
        Me.AccountNumber.Size = New System.Drawing.Size(218, 17)
        Me.AccountNumber.TabIndex = 18
        '
        'RecipientCityStateZipcode
        '
        Me.RecipientCityStateZipcode.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RecipientCityStateZipcode.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RecipientCityStateZipcode.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RecipientCityStateZipcode.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecipientCityStateZipcode.ForeColor = System.Drawing.Color.Blue
        Me.RecipientCityStateZipcode.Location = New System.Drawing.Point(21, 255)
        Me.RecipientCityStateZipcode.Name = "RecipientCityStateZipcode"
        Me.RecipientCityStateZipcode.ReadOnly = True
        Me.RecipientCityStateZipcode.Size = New System.Drawing.Size(321, 17)
        Me.RecipientCityStateZipcode.TabIndex = 29
        '
        'FilerName
        '
        Me.FilerName.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FilerName.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.FilerName.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FilerName.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FilerName.ForeColor = System.Drawing.Color.Blue
        Me.FilerName.Location = New System.Drawing.Point(21, 43)
        Me.FilerName.Name = "FilerName"
        Me.FilerName.ReadOnly = True
        Me.FilerName.Size = New System.Drawing.Size(322, 17)
        Me.FilerName.TabIndex = 19
        '
        'FilerTelephone
        '
        Me.FilerTelephone.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FilerTelephone.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.FilerTelephone.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FilerTelephone.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FilerTelephone.ForeColor = System.Drawing.Color.Blue
        Me.FilerTelephone.Location = New System.Drawing.Point(21, 111)
        Me.FilerTelephone.Name = "FilerTelephone"
        Me.FilerTelephone.ReadOnly = True
        Me.FilerTelephone.Size = New System.Drawing.Size(322, 17)
        Me.FilerTelephone.TabIndex = 23
        '
        'FilerCityStateZipcode
        '
        Me.FilerCityStateZipcode.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FilerCityStateZipcode.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.FilerCityStateZipcode.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FilerCityStateZipcode.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FilerCityStateZipcode.ForeColor = System.Drawing.Color.Blue
        Me.FilerCityStateZipcode.Location = New System.Drawing.Point(21, 94)
        Me.FilerCityStateZipcode.Name = "FilerCityStateZipcode"
        Me.FilerCityStateZipcode.ReadOnly = True
        Me.FilerCityStateZipcode.Size = New System.Drawing.Size(322, 17)
        Me.FilerCityStateZipcode.TabIndex = 22
        '
        'FilerStreetAddress1
        '
        Me.FilerStreetAddress1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FilerStreetAddress1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.FilerStreetAddress1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FilerStreetAddress1.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FilerStreetAddress1.ForeColor = System.Drawing.Color.Blue
        Me.FilerStreetAddress1.Location = New System.Drawing.Point(21, 77)
        Me.FilerStreetAddress1.Name = "FilerStreetAddress1"
        Me.FilerStreetAddress1.ReadOnly = True
        Me.FilerStreetAddress1.Size = New System.Drawing.Size(322, 17)
        Me.FilerStreetAddress1.TabIndex = 21
        '
        'FilerStreetAddress
        '
        Me.FilerStreetAddress.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FilerStreetAddress.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.FilerStreetAddress.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FilerStreetAddress.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FilerStreetAddress.ForeColor = System.Drawing.Color.Blue
        Me.FilerStreetAddress.Location = New System.Drawing.Point(21, 60)
        Me.FilerStreetAddress.Name = "FilerStreetAddress"
        Me.FilerStreetAddress.ReadOnly = True
        Me.FilerStreetAddress.Size = New System.Drawing.Size(322, 17)
        Me.FilerStreetAddress.TabIndex = 20
        '
        'QualifiedContract
        '
        Me.QualifiedContract.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.QualifiedContract.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.QualifiedContract.Font = New System.Drawing.Font("Courier New", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QualifiedContract.ForeColor = System.Drawing.Color.Blue
        Me.QualifiedContract.Location = New System.Drawing.Point(242, 284)
        Me.QualifiedContract.MaxLength = 1
        Me.QualifiedContract.Multiline = True
        Me.QualifiedContract.Name = "QualifiedContract"
        Me.QualifiedContract.Size = New System.Drawing.Size(20, 20)
        Me.QualifiedContract.TabIndex = 12
        Me.QualifiedContract.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PerDiem
        '
        Me.PerDiem.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.PerDiem.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.PerDiem.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PerDiem.ForeColor = System.Drawing.Color.Blue
        Me.PerDiem.Location = New System.Drawing.Point(352, 140)
        Me.PerDiem.MaxLength = 1
        Me.PerDiem.Multiline = True
        Me.PerDiem.Name = "PerDiem"
        Me.PerDiem.Size = New System.Drawing.Size(19, 19)
        Me.PerDiem.TabIndex = 4
        Me.PerDiem.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TerminallyIll
        '
        Me.TerminallyIll.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.TerminallyIll.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TerminallyIll.Font = New System.Drawing.Font("Courier New", 7.87!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TerminallyIll.ForeColor = System.Drawing.Color.Blue
        Me.TerminallyIll.Location = New System.Drawing.Point(450, 290)
        Me.TerminallyIll.MaxLength = 1
        Me.TerminallyIll.Multiline = True
        Me.TerminallyIll.Name = "TerminallyIll"
        Me.TerminallyIll.Size = New System.Drawing.Size(16, 14)
        Me.TerminallyIll.TabIndex = 14
        Me.TerminallyIll.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ChronicallyIll
        '
        Me.ChronicallyIll.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.ChronicallyIll.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.ChronicallyIll.Font = New System.Drawing.Font("Courier New", 7.87!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChronicallyIll.ForeColor = System.Drawing.Color.Blue
        Me.ChronicallyIll.Location = New System.Drawing.Point(450, 275)
        Me.ChronicallyIll.MaxLength = 1
        Me.ChronicallyIll.Multiline = True
        Me.ChronicallyIll.Name = "ChronicallyIll"
        Me.ChronicallyIll.Size = New System.Drawing.Size(16, 14)
        Me.ChronicallyIll.TabIndex = 13
        Me.ChronicallyIll.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ReimbursedAmount
        '
        Me.ReimbursedAmount.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.ReimbursedAmount.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.ReimbursedAmount.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ReimbursedAmount.ForeColor = System.Drawing.Color.Blue
        Me.ReimbursedAmount.Location = New System.Drawing.Point(402, 140)
        Me.ReimbursedAmount.MaxLength = 1
        Me.ReimbursedAmount.Multiline = True
        Me.ReimbursedAmount.Name = "ReimbursedAmount"
        Me.ReimbursedAmount.Size = New System.Drawing.Size(19, 19)
        Me.ReimbursedAmount.TabIndex = 5
        Me.ReimbursedAmount.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Corrected
        '
        Me.Corrected.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Corrected.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Corrected.ForeColor = System.Drawing.Color.Blue
        Me.Corrected.Location = New System.Drawing.Point(279, 9)
        Me.Corrected.MaxLength = 1
        Me.Corrected.Multiline = True
        Me.Corrected.Name = "Corrected"
        Me.Corrected.Size = New System.Drawing.Size(20, 20)
        Me.Corrected.TabIndex = 1
        Me.Corrected.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Void
        '
        Me.Void.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Void.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Void.ForeColor = System.Drawing.Color.Blue
        Me.Void.Location = New System.Drawing.Point(199, 9)
        Me.Void.MaxLength = 1
        Me.Void.Multiline = True
        Me.Void.Name = "Void"
        Me.Void.Size = New System.Drawing.Size(20, 20)
        Me.Void.TabIndex = 0
        Me.Void.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Frame1_1
        '
        Me.Frame1_1.BackgroundImage = CType(resources.GetObject("Frame1_1.BackgroundImage"), System.Drawing.Image)
        Me.Frame1_1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Frame1_1.Controls.Add(Me.Label1)
        Me.Frame1_1.Controls.Add(Me.YYYY_1)
        Me.Frame1_1.Controls.Add(Me.MM_1)
        Me.Frame1_1.Controls.Add(Me.DD_1)
        Me.Frame1_1.Controls.Add(Me.IDRECIPIENT_1)
        Me.Frame1_1.Controls.Add(Me.IDFILER_1)
        Me.Frame1_1.Controls.Add(Me.EFILE_1)
        Me.Frame1_1.Controls.Add(Me.IDFORM_1)
        Me.Frame1_1.Controls.Add(Me.InsuredZipcode_1)
        Me.Frame1_1.Controls.Add(Me.InsuredState_1)
        Me.Frame1_1.Controls.Add(Me.InsuredCity_1)
        Me.Frame1_1.Controls.Add(Me.InsuredOfStreetaddress_1)
        Me.Frame1_1.Controls.Add(Me.InsuredOfName_1)
        Me.Frame1_1.Controls.Add(Me.InsuredSocialSecurityNo_1)
        Me.Frame1_1.Controls.Add(Me.AcceleratedDeathBenefitsPaid_1)
        Me.Frame1_1.Controls.Add(Me.GrossLongTermCareBenefitsPaid_1)
        Me.Frame1_1.Controls.Add(Me.FilerIdentificationNumber_1)
        Me.Frame1_1.Controls.Add(Me.RecipientSocialSecurityNumber_1)
        Me.Frame1_1.Controls.Add(Me.RecipientStreetAddress_1)
        Me.Frame1_1.Controls.Add(Me.RecipientName1_1)
        Me.Frame1_1.Controls.Add(Me.RecipientName_1)
        Me.Frame1_1.Controls.Add(Me.AccountNumber_1)
        Me.Frame1_1.Controls.Add(Me.RecipientCityStateZipcode_1)
        Me.Frame1_1.Controls.Add(Me.FilerName_1)
        Me.Frame1_1.Controls.Add(Me.FilerTelephone_1)
        Me.Frame1_1.Controls.Add(Me.FilerCityStateZipcode_1)
        Me.Frame1_1.Controls.Add(Me.FilerStreetAddress1_1)
        Me.Frame1_1.Controls.Add(Me.FilerStreetAddress_1)
        Me.Frame1_1.Controls.Add(Me.QualifiedContract_1)
        Me.Frame1_1.Controls.Add(Me.PerDiem_1)
        Me.Frame1_1.Controls.Add(Me.TerminallyIll_1)
        Me.Frame1_1.Controls.Add(Me.ChronicallyIll_1)
        Me.Frame1_1.Controls.Add(Me.ReimbursedAmount_1)
        Me.Frame1_1.Controls.Add(Me.Corrected_1)
        Me.Frame1_1.Controls.Add(Me.Void_1)
        Me.Frame1_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame1_1.Location = New System.Drawing.Point(0, 375)
        Me.Frame1_1.Name = "Frame1_1"
        Me.Frame1_1.Size = New System.Drawing.Size(740, 334)
        Me.Frame1_1.TabIndex = 65
        Me.Frame1_1.TabStop = False
        Me.Frame1_1.Visible = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Times New Roman", 22.0!, System.Drawing.FontStyle.Bold)
        Me.Label1.ForeColor = System.Drawing.Color.Crimson
        Me.Label1.Location = New System.Drawing.Point(497, 59)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(75, 35)
        Me.Label1.TabIndex = 48
        Me.Label1.Text = "2010"
        '
        'YYYY_1
        '
        Me.YYYY_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.YYYY_1.BackColor = System.Drawing.Color.Gainsboro
        Me.YYYY_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.YYYY_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.YYYY_1.ForeColor = System.Drawing.Color.Blue
        Me.YYYY_1.Location = New System.Drawing.Point(578, 290)
        Me.YYYY_1.MaxLength = 4
        Me.YYYY_1.Name = "YYYY_1"
        Me.YYYY_1.Size = New System.Drawing.Size(36, 15)
        Me.YYYY_1.TabIndex = 16
        '
        'MM_1
        '
        Me.MM_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MM_1.BackColor = System.Drawing.Color.Gainsboro
        Me.MM_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.MM_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MM_1.ForeColor = System.Drawing.Color.Blue
        Me.MM_1.Location = New System.Drawing.Point(534, 290)
        Me.MM_1.MaxLength = 2
        Me.MM_1.Name = "MM_1"
        Me.MM_1.Size = New System.Drawing.Size(19, 15)
        Me.MM_1.TabIndex = 14
        '
        'DD_1
        '
        Me.DD_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DD_1.BackColor = System.Drawing.Color.Gainsboro
        Me.DD_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DD_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DD_1.ForeColor = System.Drawing.Color.Blue
        Me.DD_1.Location = New System.Drawing.Point(557, 290)
        Me.DD_1.MaxLength = 2
        Me.DD_1.Name = "DD_1"
        Me.DD_1.Size = New System.Drawing.Size(17, 15)
        Me.DD_1.TabIndex = 15
        '
        'IDRECIPIENT_1
        '
        Me.IDRECIPIENT_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IDRECIPIENT_1.ForeColor = System.Drawing.Color.Blue
        Me.IDRECIPIENT_1.Location = New System.Drawing.Point(685, 11)
        Me.IDRECIPIENT_1.Multiline = True
        Me.IDRECIPIENT_1.Name = "IDRECIPIENT_1"
        Me.IDRECIPIENT_1.ReadOnly = True
        Me.IDRECIPIENT_1.Size = New System.Drawing.Size(24, 21)
        Me.IDRECIPIENT_1.TabIndex = 46
        Me.IDRECIPIENT_1.Visible = False
        '
        'IDFILER_1
        '
        Me.IDFILER_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IDFILER_1.ForeColor = System.Drawing.Color.Blue
        Me.IDFILER_1.Location = New System.Drawing.Point(655, 11)
        Me.IDFILER_1.Multiline = True
        Me.IDFILER_1.Name = "IDFILER_1"
        Me.IDFILER_1.ReadOnly = True
        Me.IDFILER_1.Size = New System.Drawing.Size(24, 18)
        Me.IDFILER_1.TabIndex = 47
        Me.IDFILER_1.Visible = False
        '
        'EFILE_1
        '
        Me.EFILE_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EFILE_1.ForeColor = System.Drawing.Color.Blue
        Me.EFILE_1.Location = New System.Drawing.Point(630, 12)
        Me.EFILE_1.Multiline = True
        Me.EFILE_1.Name = "EFILE_1"
        Me.EFILE_1.Size = New System.Drawing.Size(19, 18)
        Me.EFILE_1.TabIndex = 44
        Me.EFILE_1.Visible = False
        '
        'IDFORM_1
        '
        Me.IDFORM_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IDFORM_1.ForeColor = System.Drawing.Color.Blue
        Me.IDFORM_1.Location = New System.Drawing.Point(715, 13)
        Me.IDFORM_1.Multiline = True
        Me.IDFORM_1.Name = "IDFORM_1"
        Me.IDFORM_1.ReadOnly = True
        Me.IDFORM_1.Size = New System.Drawing.Size(19, 18)
        Me.IDFORM_1.TabIndex = 45
        Me.IDFORM_1.Visible = False
        '
        'InsuredZipcode_1
        '
        Me.InsuredZipcode_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.InsuredZipcode_1.BackColor = System.Drawing.Color.Gainsboro
        Me.InsuredZipcode_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.InsuredZipcode_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InsuredZipcode_1.ForeColor = System.Drawing.Color.Blue
        Me.InsuredZipcode_1.Location = New System.Drawing.Point(523, 257)
        Me.InsuredZipcode_1.Name = "InsuredZipcode_1"
        Me.InsuredZipcode_1.Size = New System.Drawing.Size(93, 15)
        Me.InsuredZipcode_1.TabIndex = 11
        '
        'InsuredState_1
        '
        Me.InsuredState_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.InsuredState_1.BackColor = System.Drawing.Color.Gainsboro
        Me.InsuredState_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.InsuredState_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InsuredState_1.ForeColor = System.Drawing.Color.Blue
        Me.InsuredState_1.Location = New System.Drawing.Point(477, 257)
        Me.InsuredState_1.Name = "InsuredState_1"
        Me.InsuredState_1.Size = New System.Drawing.Size(43, 15)
        Me.InsuredState_1.TabIndex = 10
        '
        'InsuredCity_1
        '
        Me.InsuredCity_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.InsuredCity_1.BackColor = System.Drawing.Color.Gainsboro
        Me.InsuredCity_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.InsuredCity_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InsuredCity_1.ForeColor = System.Drawing.Color.Blue
        Me.InsuredCity_1.Location = New System.Drawing.Point(357, 257)
        Me.InsuredCity_1.Name = "InsuredCity_1"
        Me.InsuredCity_1.Size = New System.Drawing.Size(116, 15)
        Me.InsuredCity_1.TabIndex = 9
        '
        'InsuredOfStreetaddress_1
        '
        Me.InsuredOfStreetaddress_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.InsuredOfStreetaddress_1.BackColor = System.Drawing.Color.Gainsboro
        Me.InsuredOfStreetaddress_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.InsuredOfStreetaddress_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InsuredOfStreetaddress_1.ForeColor = System.Drawing.Color.Blue
        Me.InsuredOfStreetaddress_1.Location = New System.Drawing.Point(354, 225)
        Me.InsuredOfStreetaddress_1.Name = "InsuredOfStreetaddress_1"
        Me.InsuredOfStreetaddress_1.Size = New System.Drawing.Size(261, 15)
        Me.InsuredOfStreetaddress_1.TabIndex = 8
        '
        'InsuredOfName_1
        '
        Me.InsuredOfName_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.InsuredOfName_1.BackColor = System.Drawing.Color.Gainsboro
        Me.InsuredOfName_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.InsuredOfName_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InsuredOfName_1.ForeColor = System.Drawing.Color.Blue
        Me.InsuredOfName_1.Location = New System.Drawing.Point(352, 177)
        Me.InsuredOfName_1.Name = "InsuredOfName_1"
        Me.InsuredOfName_1.Size = New System.Drawing.Size(261, 15)
        Me.InsuredOfName_1.TabIndex = 7
        '
        'InsuredSocialSecurityNo_1
        '
        Me.InsuredSocialSecurityNo_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.InsuredSocialSecurityNo_1.BackColor = System.Drawing.Color.Gainsboro
        Me.InsuredSocialSecurityNo_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.InsuredSocialSecurityNo_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InsuredSocialSecurityNo_1.ForeColor = System.Drawing.Color.Blue
        Me.InsuredSocialSecurityNo_1.Location = New System.Drawing.Point(487, 144)
        Me.InsuredSocialSecurityNo_1.Name = "InsuredSocialSecurityNo_1"
        Me.InsuredSocialSecurityNo_1.Size = New System.Drawing.Size(129, 15)
        Me.InsuredSocialSecurityNo_1.TabIndex = 6
        Me.InsuredSocialSecurityNo_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'AcceleratedDeathBenefitsPaid_1
        '
        Me.AcceleratedDeathBenefitsPaid_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.AcceleratedDeathBenefitsPaid_1.BackColor = System.Drawing.Color.Gainsboro
        Me.AcceleratedDeathBenefitsPaid_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.AcceleratedDeathBenefitsPaid_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AcceleratedDeathBenefitsPaid_1.ForeColor = System.Drawing.Color.Blue
        Me.AcceleratedDeathBenefitsPaid_1.Location = New System.Drawing.Point(366, 112)
        Me.AcceleratedDeathBenefitsPaid_1.Name = "AcceleratedDeathBenefitsPaid_1"
        Me.AcceleratedDeathBenefitsPaid_1.Size = New System.Drawing.Size(115, 15)
        Me.AcceleratedDeathBenefitsPaid_1.TabIndex = 3
        Me.AcceleratedDeathBenefitsPaid_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'GrossLongTermCareBenefitsPaid_1
        '
        Me.GrossLongTermCareBenefitsPaid_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GrossLongTermCareBenefitsPaid_1.BackColor = System.Drawing.Color.Gainsboro
        Me.GrossLongTermCareBenefitsPaid_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.GrossLongTermCareBenefitsPaid_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GrossLongTermCareBenefitsPaid_1.ForeColor = System.Drawing.Color.Blue
        Me.GrossLongTermCareBenefitsPaid_1.Location = New System.Drawing.Point(366, 64)
        Me.GrossLongTermCareBenefitsPaid_1.Name = "GrossLongTermCareBenefitsPaid_1"
        Me.GrossLongTermCareBenefitsPaid_1.Size = New System.Drawing.Size(115, 15)
        Me.GrossLongTermCareBenefitsPaid_1.TabIndex = 2
        Me.GrossLongTermCareBenefitsPaid_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'FilerIdentificationNumber_1
        '
        Me.FilerIdentificationNumber_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FilerIdentificationNumber_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.FilerIdentificationNumber_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FilerIdentificationNumber_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FilerIdentificationNumber_1.ForeColor = System.Drawing.Color.Blue
        Me.FilerIdentificationNumber_1.Location = New System.Drawing.Point(21, 144)
        Me.FilerIdentificationNumber_1.Name = "FilerIdentificationNumber_1"
        Me.FilerIdentificationNumber_1.ReadOnly = True
        Me.FilerIdentificationNumber_1.Size = New System.Drawing.Size(159, 15)
        Me.FilerIdentificationNumber_1.TabIndex = 35
        '
        'RecipientSocialSecurityNumber_1
        '
        Me.RecipientSocialSecurityNumber_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RecipientSocialSecurityNumber_1.BackColor = System.Drawing.Color.Gainsboro
        Me.RecipientSocialSecurityNumber_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RecipientSocialSecurityNumber_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecipientSocialSecurityNumber_1.ForeColor = System.Drawing.Color.Blue
        Me.RecipientSocialSecurityNumber_1.Location = New System.Drawing.Point(187, 144)
        Me.RecipientSocialSecurityNumber_1.Name = "RecipientSocialSecurityNumber_1"
        Me.RecipientSocialSecurityNumber_1.ReadOnly = True
        Me.RecipientSocialSecurityNumber_1.Size = New System.Drawing.Size(157, 15)
        Me.RecipientSocialSecurityNumber_1.TabIndex = 36
        '
        'RecipientStreetAddress_1
        '
        Me.RecipientStreetAddress_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RecipientStreetAddress_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RecipientStreetAddress_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RecipientStreetAddress_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecipientStreetAddress_1.ForeColor = System.Drawing.Color.Blue
        Me.RecipientStreetAddress_1.Location = New System.Drawing.Point(21, 224)
        Me.RecipientStreetAddress_1.Name = "RecipientStreetAddress_1"
        Me.RecipientStreetAddress_1.ReadOnly = True
        Me.RecipientStreetAddress_1.Size = New System.Drawing.Size(323, 15)
        Me.RecipientStreetAddress_1.TabIndex = 39
        '
        'RecipientName1_1
        '
        Me.RecipientName1_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RecipientName1_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RecipientName1_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RecipientName1_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecipientName1_1.ForeColor = System.Drawing.Color.Blue
        Me.RecipientName1_1.Location = New System.Drawing.Point(21, 192)
        Me.RecipientName1_1.Name = "RecipientName1_1"
        Me.RecipientName1_1.ReadOnly = True
        Me.RecipientName1_1.Size = New System.Drawing.Size(322, 15)
        Me.RecipientName1_1.TabIndex = 38
        '
        'RecipientName_1
        '
        Me.RecipientName_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RecipientName_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RecipientName_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RecipientName_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecipientName_1.ForeColor = System.Drawing.Color.Blue
        Me.RecipientName_1.Location = New System.Drawing.Point(21, 176)
        Me.RecipientName_1.Name = "RecipientName_1"
        Me.RecipientName_1.ReadOnly = True
        Me.RecipientName_1.Size = New System.Drawing.Size(322, 15)
        Me.RecipientName_1.TabIndex = 37
        '
        'AccountNumber_1
        '
        Me.AccountNumber_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.AccountNumber_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.AccountNumber_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.AccountNumber_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AccountNumber_1.ForeColor = System.Drawing.Color.Blue
        Me.AccountNumber_1.Location = New System.Drawing.Point(20, 289)
        Me.AccountNumber_1.Name = "AccountNumber_1"
        Me.AccountNumber_1.Size = New System.Drawing.Size(219, 15)
        Me.AccountNumber_1.TabIndex = 17
        '
        'RecipientCityStateZipcode_1
        '
        Me.RecipientCityStateZipcode_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RecipientCityStateZipcode_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RecipientCityStateZipcode_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RecipientCityStateZipcode_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecipientCityStateZipcode_1.ForeColor = System.Drawing.Color.Blue
        Me.RecipientCityStateZipcode_1.Location = New System.Drawing.Point(21, 257)
        Me.RecipientCityStateZipcode_1.Name = "RecipientCityStateZipcode_1"
        Me.RecipientCityStateZipcode_1.ReadOnly = True
        Me.RecipientCityStateZipcode_1.Size = New System.Drawing.Size(322, 15)
        Me.RecipientCityStateZipcode_1.TabIndex = 40
        '
        'FilerName_1
        '
        Me.FilerName_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FilerName_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.FilerName_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FilerName_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FilerName_1.ForeColor = System.Drawing.Color.Blue
        Me.FilerName_1.Location = New System.Drawing.Point(21, 48)
        Me.FilerName_1.Name = "FilerName_1"
        Me.FilerName_1.ReadOnly = True
        Me.FilerName_1.Size = New System.Drawing.Size(323, 15)
        Me.FilerName_1.TabIndex = 30
        '
        'FilerTelephone_1
        '
        Me.FilerTelephone_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FilerTelephone_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.FilerTelephone_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FilerTelephone_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FilerTelephone_1.ForeColor = System.Drawing.Color.Blue
        Me.FilerTelephone_1.Location = New System.Drawing.Point(21, 112)
        Me.FilerTelephone_1.Name = "FilerTelephone_1"
        Me.FilerTelephone_1.ReadOnly = True
        Me.FilerTelephone_1.Size = New System.Drawing.Size(323, 15)
        Me.FilerTelephone_1.TabIndex = 34
        '
        'FilerCityStateZipcode_1
        '
        Me.FilerCityStateZipcode_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FilerCityStateZipcode_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.FilerCityStateZipcode_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FilerCityStateZipcode_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FilerCityStateZipcode_1.ForeColor = System.Drawing.Color.Blue
        Me.FilerCityStateZipcode_1.Location = New System.Drawing.Point(21, 96)
        Me.FilerCityStateZipcode_1.Name = "FilerCityStateZipcode_1"
        Me.FilerCityStateZipcode_1.ReadOnly = True
        Me.FilerCityStateZipcode_1.Size = New System.Drawing.Size(323, 15)
        Me.FilerCityStateZipcode_1.TabIndex = 33
        '
        'FilerStreetAddress1_1
        '
        Me.FilerStreetAddress1_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FilerStreetAddress1_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.FilerStreetAddress1_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FilerStreetAddress1_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FilerStreetAddress1_1.ForeColor = System.Drawing.Color.Blue
        Me.FilerStreetAddress1_1.Location = New System.Drawing.Point(21, 80)
        Me.FilerStreetAddress1_1.Name = "FilerStreetAddress1_1"
        Me.FilerStreetAddress1_1.ReadOnly = True
        Me.FilerStreetAddress1_1.Size = New System.Drawing.Size(323, 15)
        Me.FilerStreetAddress1_1.TabIndex = 32
        '
        'FilerStreetAddress_1
        '
        Me.FilerStreetAddress_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FilerStreetAddress_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.FilerStreetAddress_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FilerStreetAddress_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FilerStreetAddress_1.ForeColor = System.Drawing.Color.Blue
        Me.FilerStreetAddress_1.Location = New System.Drawing.Point(21, 64)
        Me.FilerStreetAddress_1.Name = "FilerStreetAddress_1"
        Me.FilerStreetAddress_1.ReadOnly = True
        Me.FilerStreetAddress_1.Size = New System.Drawing.Size(323, 15)
        Me.FilerStreetAddress_1.TabIndex = 31
        '
        'QualifiedContract_1
        '
        Me.QualifiedContract_1.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.QualifiedContract_1.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.QualifiedContract_1.Font = New System.Drawing.Font("Courier New", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QualifiedContract_1.ForeColor = System.Drawing.Color.Blue
        Me.QualifiedContract_1.Location = New System.Drawing.Point(243, 285)
        Me.QualifiedContract_1.MaxLength = 1
        Me.QualifiedContract_1.Multiline = True
        Me.QualifiedContract_1.Name = "QualifiedContract_1"
        Me.QualifiedContract_1.Size = New System.Drawing.Size(18, 19)
        Me.QualifiedContract_1.TabIndex = 18
        Me.QualifiedContract_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PerDiem_1
        '
        Me.PerDiem_1.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.PerDiem_1.Font = New System.Drawing.Font("Courier New", 7.87!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PerDiem_1.ForeColor = System.Drawing.Color.Blue
        Me.PerDiem_1.Location = New System.Drawing.Point(352, 141)
        Me.PerDiem_1.MaxLength = 1
        Me.PerDiem_1.Multiline = True
        Me.PerDiem_1.Name = "PerDiem_1"
        Me.PerDiem_1.Size = New System.Drawing.Size(17, 15)
        Me.PerDiem_1.TabIndex = 4
        Me.PerDiem_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TerminallyIll_1
        '
        Me.TerminallyIll_1.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.TerminallyIll_1.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TerminallyIll_1.Font = New System.Drawing.Font("Courier New", 7.87!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TerminallyIll_1.ForeColor = System.Drawing.Color.Blue
        Me.TerminallyIll_1.Location = New System.Drawing.Point(450, 290)
        Me.TerminallyIll_1.Multiline = True
        Me.TerminallyIll_1.Name = "TerminallyIll_1"
        Me.TerminallyIll_1.Size = New System.Drawing.Size(16, 14)
        Me.TerminallyIll_1.TabIndex = 13
        Me.TerminallyIll_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ChronicallyIll_1
        '
        Me.ChronicallyIll_1.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.ChronicallyIll_1.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.ChronicallyIll_1.Font = New System.Drawing.Font("Courier New", 7.87!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChronicallyIll_1.ForeColor = System.Drawing.Color.Blue
        Me.ChronicallyIll_1.Location = New System.Drawing.Point(450, 275)
        Me.ChronicallyIll_1.MaxLength = 1
        Me.ChronicallyIll_1.Multiline = True
        Me.ChronicallyIll_1.Name = "ChronicallyIll_1"
        Me.ChronicallyIll_1.Size = New System.Drawing.Size(16, 14)
        Me.ChronicallyIll_1.TabIndex = 12
        Me.ChronicallyIll_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ReimbursedAmount_1
        '
        Me.ReimbursedAmount_1.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.ReimbursedAmount_1.Font = New System.Drawing.Font("Courier New", 7.87!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ReimbursedAmount_1.ForeColor = System.Drawing.Color.Blue
        Me.ReimbursedAmount_1.Location = New System.Drawing.Point(402, 142)
        Me.ReimbursedAmount_1.MaxLength = 1
        Me.ReimbursedAmount_1.Multiline = True
        Me.ReimbursedAmount_1.Name = "ReimbursedAmount_1"
        Me.ReimbursedAmount_1.Size = New System.Drawing.Size(17, 15)
        Me.ReimbursedAmount_1.TabIndex = 5
        Me.ReimbursedAmount_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Corrected_1
        '
        Me.Corrected_1.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Corrected_1.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Corrected_1.ForeColor = System.Drawing.Color.Blue
        Me.Corrected_1.Location = New System.Drawing.Point(279, 12)
        Me.Corrected_1.Multiline = True
        Me.Corrected_1.Name = "Corrected_1"
        Me.Corrected_1.Size = New System.Drawing.Size(20, 18)
        Me.Corrected_1.TabIndex = 1
        Me.Corrected_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Void_1
        '
        Me.Void_1.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Void_1.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Void_1.ForeColor = System.Drawing.Color.Blue
        Me.Void_1.Location = New System.Drawing.Point(199, 12)
        Me.Void_1.MaxLength = 1
        Me.Void_1.Multiline = True
        Me.Void_1.Name = "Void_1"
        Me.Void_1.Size = New System.Drawing.Size(20, 18)
        Me.Void_1.TabIndex = 0
        Me.Void_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Frame1_2
        '
        Me.Frame1_2.BackgroundImage = CType(resources.GetObject("Frame1_2.BackgroundImage"), System.Drawing.Image)
        Me.Frame1_2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Frame1_2.Controls.Add(Me.Label2)
        Me.Frame1_2.Controls.Add(Me.YYYY_2)
        Me.Frame1_2.Controls.Add(Me.MM_2)
        Me.Frame1_2.Controls.Add(Me.DD_2)
        Me.Frame1_2.Controls.Add(Me.IDRECIPIENT_2)
        Me.Frame1_2.Controls.Add(Me.IDFILER_2)
        Me.Frame1_2.Controls.Add(Me.EFILE_2)
        Me.Frame1_2.Controls.Add(Me.IDFORM_2)
        Me.Frame1_2.Controls.Add(Me.InsuredZipcode_2)
        Me.Frame1_2.Controls.Add(Me.InsuredState_2)
        Me.Frame1_2.Controls.Add(Me.InsuredCity_2)
        Me.Frame1_2.Controls.Add(Me.InsuredOfStreetaddress_2)
        Me.Frame1_2.Controls.Add(Me.InsuredOfName_2)
        Me.Frame1_2.Controls.Add(Me.InsuredSocialSecurityNo_2)
        Me.Frame1_2.Controls.Add(Me.AcceleratedDeathBenefitsPaid_2)
        Me.Frame1_2.Controls.Add(Me.GrossLongTermCareBenefitsPaid_2)
        Me.Frame1_2.Controls.Add(Me.FilerIdentificationNumber_2)
        Me.Frame1_2.Controls.Add(Me.RecipientSocialSecurityNumber_2)
        Me.Frame1_2.Controls.Add(Me.RecipientStreetAddress_2)
        Me.Frame1_2.Controls.Add(Me.RecipientName1_2)
        Me.Frame1_2.Controls.Add(Me.RecipientName_2)
        Me.Frame1_2.Controls.Add(Me.AccountNumber_2)
        Me.Frame1_2.Controls.Add(Me.RecipientCityStateZipcode_2)
        Me.Frame1_2.Controls.Add(Me.FilerName_2)
        Me.Frame1_2.Controls.Add(Me.FilerTelephone_2)
        Me.Frame1_2.Controls.Add(Me.FilerCityStateZipcode_2)
        Me.Frame1_2.Controls.Add(Me.FilerStreetAddress1_2)
        Me.Frame1_2.Controls.Add(Me.FilerStreetAddress_2)
        Me.Frame1_2.Controls.Add(Me.QualifiedContract_2)
        Me.Frame1_2.Controls.Add(Me.PerDiem_2)
        Me.Frame1_2.Controls.Add(Me.TerminallyIll_2)
        Me.Frame1_2.Controls.Add(Me.ChronicallyIll_2)
        Me.Frame1_2.Controls.Add(Me.ReimbursedAmount_2)
        Me.Frame1_2.Controls.Add(Me.Corrected_2)
        Me.Frame1_2.Controls.Add(Me.Void_2)
        Me.Frame1_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame1_2.Location = New System.Drawing.Point(0, 729)
        Me.Frame1_2.Name = "Frame1_2"
        Me.Frame1_2.Size = New System.Drawing.Size(740, 334)
        Me.Frame1_2.TabIndex = 66
        Me.Frame1_2.TabStop = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Times New Roman", 22.0!, System.Drawing.FontStyle.Bold)
        Me.Label2.ForeColor = System.Drawing.Color.Crimson
        Me.Label2.Location = New System.Drawing.Point(497, 59)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(75, 35)
        Me.Label2.TabIndex = 48
        Me.Label2.Text = "2010"
        '
        'YYYY_2
        '
        Me.YYYY_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.YYYY_2.BackColor = System.Drawing.Color.Gainsboro
        Me.YYYY_2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.YYYY_2.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.YYYY_2.ForeColor = System.Drawing.Color.Blue
        Me.YYYY_2.Location = New System.Drawing.Point(578, 290)
        Me.YYYY_2.MaxLength = 4
        Me.YYYY_2.Name = "YYYY_2"
        Me.YYYY_2.Size = New System.Drawing.Size(36, 15)
        Me.YYYY_2.TabIndex = 16
        '
        'MM_2
        '
        Me.MM_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MM_2.BackColor = System.Drawing.Color.Gainsboro
        Me.MM_2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.MM_2.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MM_2.ForeColor = System.Drawing.Color.Blue
        Me.MM_2.Location = New System.Drawing.Point(534, 290)
        Me.MM_2.MaxLength = 2
        Me.MM_2.Name = "MM_2"
        Me.MM_2.Size = New System.Drawing.Size(19, 15)
        Me.MM_2.TabIndex = 14
        '
        'DD_2
        '
        Me.DD_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DD_2.BackColor = System.Drawing.Color.Gainsboro
        Me.DD_2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DD_2.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DD_2.ForeColor = System.Drawing.Color.Blue
        Me.DD_2.Location = New System.Drawing.Point(557, 290)
        Me.DD_2.MaxLength = 2
        Me.DD_2.Name = "DD_2"
        Me.DD_2.Size = New System.Drawing.Size(17, 15)
        Me.DD_2.TabIndex = 15
        '
        'IDRECIPIENT_2
        '
        Me.IDRECIPIENT_2.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IDRECIPIENT_2.ForeColor = System.Drawing.Color.Blue
        Me.IDRECIPIENT_2.Location = New System.Drawing.Point(685, 11)
        Me.IDRECIPIENT_2.Multiline = True
        Me.IDRECIPIENT_2.Name = "IDRECIPIENT_2"
        Me.IDRECIPIENT_2.ReadOnly = True
        Me.IDRECIPIENT_2.Size = New System.Drawing.Size(24, 21)
        Me.IDRECIPIENT_2.TabIndex = 46
        Me.IDRECIPIENT_2.Visible = False
        '
        'IDFILER_2
        '
        Me.IDFILER_2.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IDFILER_2.ForeColor = System.Drawing.Color.Blue
        Me.IDFILER_2.Location = New System.Drawing.Point(655, 11)
        Me.IDFILER_2.Multiline = True
        Me.IDFILER_2.Name = "IDFILER_2"
        Me.IDFILER_2.ReadOnly = True
        Me.IDFILER_2.Size = New System.Drawing.Size(24, 18)
        Me.IDFILER_2.TabIndex = 47
        Me.IDFILER_2.Visible = False
        '
        'EFILE_2
        '
        Me.EFILE_2.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EFILE_2.ForeColor = System.Drawing.Color.Blue
        Me.EFILE_2.Location = New System.Drawing.Point(630, 12)
        Me.EFILE_2.Multiline = True
        Me.EFILE_2.Name = "EFILE_2"
        Me.EFILE_2.Size = New System.Drawing.Size(19, 18)
        Me.EFILE_2.TabIndex = 44
        Me.EFILE_2.Visible = False
        '
        'IDFORM_2
        '
        Me.IDFORM_2.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IDFORM_2.ForeColor = System.Drawing.Color.Blue
        Me.IDFORM_2.Location = New System.Drawing.Point(715, 13)
        Me.IDFORM_2.Multiline = True
        Me.IDFORM_2.Name = "IDFORM_2"
        Me.IDFORM_2.ReadOnly = True
        Me.IDFORM_2.Size = New System.Drawing.Size(19, 18)
        Me.IDFORM_2.TabIndex = 45
        Me.IDFORM_2.Visible = False
        '
        'InsuredZipcode_2
        '
        Me.InsuredZipcode_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.InsuredZipcode_2.BackColor = System.Drawing.Color.Gainsboro
        Me.InsuredZipcode_2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.InsuredZipcode_2.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InsuredZipcode_2.ForeColor = System.Drawing.Color.Blue
        Me.InsuredZipcode_2.Location = New System.Drawing.Point(523, 257)
        Me.InsuredZipcode_2.Name = "InsuredZipcode_2"
        Me.InsuredZipcode_2.Size = New System.Drawing.Size(93, 15)
        Me.InsuredZipcode_2.TabIndex = 11
        '
        'InsuredState_2
        '
        Me.InsuredState_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.InsuredState_2.BackColor = System.Drawing.Color.Gainsboro
        Me.InsuredState_2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.InsuredState_2.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InsuredState_2.ForeColor = System.Drawing.Color.Blue
        Me.InsuredState_2.Location = New System.Drawing.Point(477, 257)
        Me.InsuredState_2.Name = "InsuredState_2"
        Me.InsuredState_2.Size = New System.Drawing.Size(43, 15)
        Me.InsuredState_2.TabIndex = 10
        '
        'InsuredCity_2
        '
        Me.InsuredCity_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.InsuredCity_2.BackColor = System.Drawing.Color.Gainsboro
        Me.InsuredCity_2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.InsuredCity_2.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InsuredCity_2.ForeColor = System.Drawing.Color.Blue
        Me.InsuredCity_2.Location = New System.Drawing.Point(357, 257)
        Me.InsuredCity_2.Name = "InsuredCity_2"
        Me.InsuredCity_2.Size = New System.Drawing.Size(116, 15)
        Me.InsuredCity_2.TabIndex = 9
        '
        'InsuredOfStreetaddress_2
        '
        Me.InsuredOfStreetaddress_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.InsuredOfStreetaddress_2.BackColor = System.Drawing.Color.Gainsboro
        Me.InsuredOfStreetaddress_2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.InsuredOfStreetaddress_2.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InsuredOfStreetaddress_2.ForeColor = System.Drawing.Color.Blue
        Me.InsuredOfStreetaddress_2.Location = New System.Drawing.Point(354, 225)
        Me.InsuredOfStreetaddress_2.Name = "InsuredOfStreetaddress_2"
        Me.InsuredOfStreetaddress_2.Size = New System.Drawing.Size(261, 15)
        Me.InsuredOfStreetaddress_2.TabIndex = 8
        '
        'InsuredOfName_2
        '
        Me.InsuredOfName_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.InsuredOfName_2.BackColor = System.Drawing.Color.Gainsboro
        Me.InsuredOfName_2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.InsuredOfName_2.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InsuredOfName_2.ForeColor = System.Drawing.Color.Blue
        Me.InsuredOfName_2.Location = New System.Drawing.Point(352, 177)
        Me.InsuredOfName_2.Name = "InsuredOfName_2"
        Me.InsuredOfName_2.Size = New System.Drawing.Size(261, 15)
        Me.InsuredOfName_2.TabIndex = 7
        '
        'InsuredSocialSecurityNo_2
        '
        Me.InsuredSocialSecurityNo_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.InsuredSocialSecurityNo_2.BackColor = System.Drawing.Color.Gainsboro
        Me.InsuredSocialSecurityNo_2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.InsuredSocialSecurityNo_2.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InsuredSocialSecurityNo_2.ForeColor = System.Drawing.Color.Blue
        Me.InsuredSocialSecurityNo_2.Location = New System.Drawing.Point(487, 144)
        Me.InsuredSocialSecurityNo_2.Name = "InsuredSocialSecurityNo_2"
        Me.InsuredSocialSecurityNo_2.Size = New System.Drawing.Size(129, 15)
        Me.InsuredSocialSecurityNo_2.TabIndex = 6
        Me.InsuredSocialSecurityNo_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'AcceleratedDeathBenefitsPaid_2
        '
        Me.AcceleratedDeathBenefitsPaid_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.AcceleratedDeathBenefitsPaid_2.BackColor = System.Drawing.Color.Gainsboro
        Me.AcceleratedDeathBenefitsPaid_2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.AcceleratedDeathBenefitsPaid_2.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AcceleratedDeathBenefitsPaid_2.ForeColor = System.Drawing.Color.Blue
        Me.AcceleratedDeathBenefitsPaid_2.Location = New System.Drawing.Point(366, 112)
        Me.AcceleratedDeathBenefitsPaid_2.Name = "AcceleratedDeathBenefitsPaid_2"
        Me.AcceleratedDeathBenefitsPaid_2.Size = New System.Drawing.Size(115, 15)
        Me.AcceleratedDeathBenefitsPaid_2.TabIndex = 3
        Me.AcceleratedDeathBenefitsPaid_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'GrossLongTermCareBenefitsPaid_2
        '
        Me.GrossLongTermCareBenefitsPaid_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GrossLongTermCareBenefitsPaid_2.BackColor = System.Drawing.Color.Gainsboro
        Me.GrossLongTermCareBenefitsPaid_2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.GrossLongTermCareBenefitsPaid_2.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GrossLongTermCareBenefitsPaid_2.ForeColor = System.Drawing.Color.Blue
        Me.GrossLongTermCareBenefitsPaid_2.Location = New System.Drawing.Point(366, 64)
        Me.GrossLongTermCareBenefitsPaid_2.Name = "GrossLongTermCareBenefitsPaid_2"
        Me.GrossLongTermCareBenefitsPaid_2.Size = New System.Drawing.Size(115, 15)
        Me.GrossLongTermCareBenefitsPaid_2.TabIndex = 2
        Me.GrossLongTermCareBenefitsPaid_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'FilerIdentificationNumber_2
        '
        Me.FilerIdentificationNumber_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FilerIdentificationNumber_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.FilerIdentificationNumber_2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FilerIdentificationNumber_2.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FilerIdentificationNumber_2.ForeColor = System.Drawing.Color.Blue
        Me.FilerIdentificationNumber_2.Location = New System.Drawing.Point(21, 144)
        Me.FilerIdentificationNumber_2.Name = "FilerIdentificationNumber_2"
        Me.FilerIdentificationNumber_2.ReadOnly = True
        Me.FilerIdentificationNumber_2.Size = New System.Drawing.Size(159, 15)
        Me.FilerIdentificationNumber_2.TabIndex = 35
        '
        'RecipientSocialSecurityNumber_2
        '
        Me.RecipientSocialSecurityNumber_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RecipientSocialSecurityNumber_2.BackColor = System.Drawing.Color.Gainsboro
        Me.RecipientSocialSecurityNumber_2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RecipientSocialSecurityNumber_2.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecipientSocialSecurityNumber_2.ForeColor = System.Drawing.Color.Blue
        Me.RecipientSocialSecurityNumber_2.Location = New System.Drawing.Point(187, 144)
        Me.RecipientSocialSecurityNumber_2.Name = "RecipientSocialSecurityNumber_2"
        Me.RecipientSocialSecurityNumber_2.ReadOnly = True
        Me.RecipientSocialSecurityNumber_2.Size = New System.Drawing.Size(157, 15)
        Me.RecipientSocialSecurityNumber_2.TabIndex = 36
        '
        'RecipientStreetAddress_2
        '
        Me.RecipientStreetAddress_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RecipientStreetAddress_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RecipientStreetAddress_2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RecipientStreetAddress_2.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecipientStreetAddress_2.ForeColor = System.Drawing.Color.Blue
        Me.RecipientStreetAddress_2.Location = New System.Drawing.Point(21, 224)
        Me.RecipientStreetAddress_2.Name = "RecipientStreetAddress_2"
        Me.RecipientStreetAddress_2.ReadOnly = True
        Me.RecipientStreetAddress_2.Size = New System.Drawing.Size(323, 15)
        Me.RecipientStreetAddress_2.TabIndex = 39
        '
        'RecipientName1_2
        '
        Me.RecipientName1_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RecipientName1_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RecipientName1_2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RecipientName1_2.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecipientName1_2.ForeColor = System.Drawing.Color.Blue
        Me.RecipientName1_2.Location = New System.Drawing.Point(21, 192)
        Me.RecipientName1_2.Name = "RecipientName1_2"
        Me.RecipientName1_2.ReadOnly = True
        Me.RecipientName1_2.Size = New System.Drawing.Size(322, 15)
        Me.RecipientName1_2.TabIndex = 38
        '
        'RecipientName_2
        '
        Me.RecipientName_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RecipientName_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RecipientName_2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RecipientName_2.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecipientName_2.ForeColor = System.Drawing.Color.Blue
        Me.RecipientName_2.Location = New System.Drawing.Point(21, 176)
        Me.RecipientName_2.Name = "RecipientName_2"
        Me.RecipientName_2.ReadOnly = True
        Me.RecipientName_2.Size = New System.Drawing.Size(322, 15)
        Me.RecipientName_2.TabIndex = 37
        '
        'AccountNumber_2
        '
        Me.AccountNumber_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.AccountNumber_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.AccountNumber_2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.AccountNumber_2.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AccountNumber_2.ForeColor = System.Drawing.Color.Blue
        Me.AccountNumber_2.Location = New System.Drawing.Point(20, 289)
        Me.AccountNumber_2.Name = "AccountNumber_2"
        Me.AccountNumber_2.Size = New System.Drawing.Size(219, 15)
        Me.AccountNumber_2.TabIndex = 17
        '
        'RecipientCityStateZipcode_2
        '
        Me.RecipientCityStateZipcode_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RecipientCityStateZipcode_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RecipientCityStateZipcode_2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RecipientCityStateZipcode_2.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecipientCityStateZipcode_2.ForeColor = System.Drawing.Color.Blue
        Me.RecipientCityStateZipcode_2.Location = New System.Drawing.Point(21, 257)
        Me.RecipientCityStateZipcode_2.Name = "RecipientCityStateZipcode_2"
        Me.RecipientCityStateZipcode_2.ReadOnly = True
        Me.RecipientCityStateZipcode_2.Size = New System.Drawing.Size(322, 15)
        Me.RecipientCityStateZipcode_2.TabIndex = 40
        '
        'FilerName_2
        '
        Me.FilerName_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FilerName_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.FilerName_2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FilerName_2.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FilerName_2.ForeColor = System.Drawing.Color.Blue
        Me.FilerName_2.Location = New System.Drawing.Point(21, 48)
        Me.FilerName_2.Name = "FilerName_2"
        Me.FilerName_2.ReadOnly = True
        Me.FilerName_2.Size = New System.Drawing.Size(323, 15)
        Me.FilerName_2.TabIndex = 30
        '
        'FilerTelephone_2
        '
        Me.FilerTelephone_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FilerTelephone_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.FilerTelephone_2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FilerTelephone_2.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FilerTelephone_2.ForeColor = System.Drawing.Color.Blue
        Me.FilerTelephone_2.Location = New System.Drawing.Point(21, 112)
        Me.FilerTelephone_2.Name = "FilerTelephone_2"
        Me.FilerTelephone_2.ReadOnly = True
        Me.FilerTelephone_2.Size = New System.Drawing.Size(323, 15)
        Me.FilerTelephone_2.TabIndex = 34
        '
        'FilerCityStateZipcode_2
        '
        Me.FilerCityStateZipcode_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FilerCityStateZipcode_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.FilerCityStateZipcode_2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FilerCityStateZipcode_2.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FilerCityStateZipcode_2.ForeColor = System.Drawing.Color.Blue
        Me.FilerCityStateZipcode_2.Location = New System.Drawing.Point(21, 96)
        Me.FilerCityStateZipcode_2.Name = "FilerCityStateZipcode_2"
        Me.FilerCityStateZipcode_2.ReadOnly = True
        Me.FilerCityStateZipcode_2.Size = New System.Drawing.Size(323, 15)
        Me.FilerCityStateZipcode_2.TabIndex = 33
        '
        'FilerStreetAddress1_2
        '
        Me.FilerStreetAddress1_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FilerStreetAddress1_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.FilerStreetAddress1_2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FilerStreetAddress1_2.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FilerStreetAddress1_2.ForeColor = System.Drawing.Color.Blue
        Me.FilerStreetAddress1_2.Location = New System.Drawing.Point(21, 80)
        Me.FilerStreetAddress1_2.Name = "FilerStreetAddress1_2"
        Me.FilerStreetAddress1_2.ReadOnly = True
        Me.FilerStreetAddress1_2.Size = New System.Drawing.Size(323, 15)
        Me.FilerStreetAddress1_2.TabIndex = 32
        '
        'FilerStreetAddress_2
        '
        Me.FilerStreetAddress_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FilerStreetAddress_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.FilerStreetAddress_2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FilerStreetAddress_2.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FilerStreetAddress_2.ForeColor = System.Drawing.Color.Blue
        Me.FilerStreetAddress_2.Location = New System.Drawing.Point(21, 64)
        Me.FilerStreetAddress_2.Name = "FilerStreetAddress_2"
        Me.FilerStreetAddress_2.ReadOnly = True
        Me.FilerStreetAddress_2.Size = New System.Drawing.Size(323, 15)
        Me.FilerStreetAddress_2.TabIndex = 31
        '
        'QualifiedContract_2
        '
        Me.QualifiedContract_2.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.QualifiedContract_2.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.QualifiedContract_2.Font = New System.Drawing.Font("Courier New", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QualifiedContract_2.ForeColor = System.Drawing.Color.Blue
        Me.QualifiedContract_2.Location = New System.Drawing.Point(243, 285)
        Me.QualifiedContract_2.MaxLength = 1
        Me.QualifiedContract_2.Multiline = True
        Me.QualifiedContract_2.Name = "QualifiedContract_2"
        Me.QualifiedContract_2.Size = New System.Drawing.Size(18, 19)
        Me.QualifiedContract_2.TabIndex = 18
        Me.QualifiedContract_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PerDiem_2
        '
        Me.PerDiem_2.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.PerDiem_2.Font = New System.Drawing.Font("Courier New", 7.87!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PerDiem_2.ForeColor = System.Drawing.Color.Blue
        Me.PerDiem_2.Location = New System.Drawing.Point(352, 141)
        Me.PerDiem_2.MaxLength = 1
        Me.PerDiem_2.Multiline = True
        Me.PerDiem_2.Name = "PerDiem_2"
        Me.PerDiem_2.Size = New System.Drawing.Size(17, 15)
        Me.PerDiem_2.TabIndex = 4
        Me.PerDiem_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TerminallyIll_2
        '
        Me.TerminallyIll_2.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.TerminallyIll_2.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TerminallyIll_2.Font = New System.Drawing.Font("Courier New", 7.87!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TerminallyIll_2.ForeColor = System.Drawing.Color.Blue
        Me.TerminallyIll_2.Location = New System.Drawing.Point(450, 290)
        Me.TerminallyIll_2.Multiline = True
        Me.TerminallyIll_2.Name = "TerminallyIll_2"
        Me.TerminallyIll_2.Size = New System.Drawing.Size(16, 14)
        Me.TerminallyIll_2.TabIndex = 13
        Me.TerminallyIll_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ChronicallyIll_2
        '
        Me.ChronicallyIll_2.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.ChronicallyIll_2.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.ChronicallyIll_2.Font = New System.Drawing.Font("Courier New", 7.87!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChronicallyIll_2.ForeColor = System.Drawing.Color.Blue
        Me.ChronicallyIll_2.Location = New System.Drawing.Point(450, 275)
        Me.ChronicallyIll_2.MaxLength = 1
        Me.ChronicallyIll_2.Multiline = True
        Me.ChronicallyIll_2.Name = "ChronicallyIll_2"
        Me.ChronicallyIll_2.Size = New System.Drawing.Size(16, 14)
        Me.ChronicallyIll_2.TabIndex = 12
        Me.ChronicallyIll_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ReimbursedAmount_2
        '
        Me.ReimbursedAmount_2.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.ReimbursedAmount_2.Font = New System.Drawing.Font("Courier New", 7.87!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ReimbursedAmount_2.ForeColor = System.Drawing.Color.Blue
        Me.ReimbursedAmount_2.Location = New System.Drawing.Point(402, 142)
        Me.ReimbursedAmount_2.MaxLength = 1
        Me.ReimbursedAmount_2.Multiline = True
        Me.ReimbursedAmount_2.Name = "ReimbursedAmount_2"
        Me.ReimbursedAmount_2.Size = New System.Drawing.Size(17, 15)
        Me.ReimbursedAmount_2.TabIndex = 5
        Me.ReimbursedAmount_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Corrected_2
        '
        Me.Corrected_2.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Corrected_2.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Corrected_2.ForeColor = System.Drawing.Color.Blue
        Me.Corrected_2.Location = New System.Drawing.Point(279, 12)
        Me.Corrected_2.MaxLength = 1
        Me.Corrected_2.Multiline = True
        Me.Corrected_2.Name = "Corrected_2"
        Me.Corrected_2.Size = New System.Drawing.Size(20, 18)
        Me.Corrected_2.TabIndex = 1
        Me.Corrected_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Void_2
        '
        Me.Void_2.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Void_2.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Void_2.ForeColor = System.Drawing.Color.Blue
        Me.Void_2.Location = New System.Drawing.Point(199, 12)
        Me.Void_2.MaxLength = 1
        Me.Void_2.Multiline = True
        Me.Void_2.Name = "Void_2"
        Me.Void_2.Size = New System.Drawing.Size(20, 18)
        Me.Void_2.TabIndex = 0
        Me.Void_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Frm1099LTC
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ClientSize = New System.Drawing.Size(741, 400)
        Me.Controls.Add(Me.Frame1_2)
        Me.Controls.Add(Me.closeform)
        Me.Controls.Add(Me.Reset)
        Me.Controls.Add(Me.Save)
        Me.Controls.Add(Me.Frame1_1)
        Me.Controls.Add(Me.bt_close)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Frame1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "Frm1099LTC"
        Me.Text = "Frm1099LTC"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Frame1.ResumeLayout(False)
        Me.Frame1.PerformLayout()
        Me.Frame1_1.ResumeLayout(False)
        Me.Frame1_1.PerformLayout()
        Me.Frame1_2.ResumeLayout(False)
        Me.Frame1_2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
End Class
