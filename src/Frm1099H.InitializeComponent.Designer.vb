Partial Class Frm1099H
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Frm1099H))
        Me.closeform = New System.Windows.Forms.Button
        Me.Reset = New System.Windows.Forms.Button
        Me.Save = New System.Windows.Forms.Button
        Me.bt_close = New System.Windows.Forms.Button
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.Frame1 = New System.Windows.Forms.GroupBox
        Me.LabelCurrentYear = New System.Windows.Forms.Label
        Me.RecipientStreetAddress = New System.Windows.Forms.TextBox
        Me.RecipientCityStateZipcode = New System.Windows.Forms.TextBox
        Me.RecipientName = New System.Windows.Forms.TextBox
        Me.RepresentedCaseMatter = New System.Windows.Forms.TextBox
        Me.FilerName = New System.Windows.Forms.TextBox
        Me.FilerStreetAddress1 = New System.Windows.Forms.TextBox
        Me.FilerCityStateZipcode = New System.Windows.Forms.TextBox
        Me.FilerTelephone = New System.Windows.Forms.TextBox
        Me.FilerStreetAddress = New System.Windows.Forms.TextBox
        Me.RecipientSocialSecurityNumber = New System.Windows.Forms.TextBox
        Me.FilerIdentificationNumber = New System.Windows.Forms.TextBox
        Me.Dec = New System.Windows.Forms.TextBox
        Me.June = New System.Windows.Forms.TextBox
        Me.May = New System.Windows.Forms.TextBox
        Me.Apr = New System.Windows.Forms.TextBox
        Me.Mar = New System.Windows.Forms.TextBox
        Me.Nov = New System.Windows.Forms.TextBox
        Me.Oct = New System.Windows.Forms.TextBox
        Me.Sept = New System.Windows.Forms.TextBox
        Me.Aug = New System.Windows.Forms.TextBox
        Me.July = New System.Windows.Forms.TextBox
        Me.Feb = New System.Windows.Forms.TextBox
        Me.Jan = New System.Windows.Forms.TextBox
        Me.NoOfMonthsEligible = New System.Windows.Forms.TextBox
        Me.GrossAmountOfHealthInsuranceAdvancePayments = New System.Windows.Forms.TextBox
        Me.IDRECIPIENT = New System.Windows.Forms.TextBox
        Me.IDFILER = New System.Windows.Forms.TextBox
        Me.Corrected = New System.Windows.Forms.TextBox
        Me.Void = New System.Windows.Forms.TextBox
        Me.EFILE = New System.Windows.Forms.TextBox
        Me.Tinnot = New System.Windows.Forms.TextBox
        Me.IDFORM = New System.Windows.Forms.TextBox
        Me.Frame1_1 = New System.Windows.Forms.GroupBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.RecipientStreetAddress_1 = New System.Windows.Forms.TextBox
        Me.RecipientCityStateZipcode_1 = New System.Windows.Forms.TextBox
        Me.RecipientName_1 = New System.Windows.Forms.TextBox
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.FilerName_1 = New System.Windows.Forms.TextBox
        Me.FilerStreetAddress1_1 = New System.Windows.Forms.TextBox
        Me.FilerCityStateZipcode_1 = New System.Windows.Forms.TextBox
        Me.FilerTelephone_1 = New System.Windows.Forms.TextBox
        Me.FilerStreetAddress_1 = New System.Windows.Forms.TextBox
        Me.RecipientSocialSecurityNumber_1 = New System.Windows.Forms.TextBox
        Me.FilerIdentificationNumber_1 = New System.Windows.Forms.TextBox
        Me.Dec_1 = New System.Windows.Forms.TextBox
        Me.June_1 = New System.Windows.Forms.TextBox
        Me.May_1 = New System.Windows.Forms.TextBox
        Me.Apr_1 = New System.Windows.Forms.TextBox
        Me.Mar_1 = New System.Windows.Forms.TextBox
        Me.Nov_1 = New System.Windows.Forms.TextBox
        Me.Oct_1 = New System.Windows.Forms.TextBox
        Me.Sept_1 = New System.Windows.Forms.TextBox
        Me.Aug_1 = New System.Windows.Forms.TextBox
        Me.July_1 = New System.Windows.Forms.TextBox
        Me.Feb_1 = New System.Windows.Forms.TextBox
        Me.Jan_1 = New System.Windows.Forms.TextBox
        Me.NoOfMonthsEligible_1 = New System.Windows.Forms.TextBox
        Me.GrossAmountOfHealthInsuranceAdvancePayments_1 = New System.Windows.Forms.TextBox
        Me.IDRECIPIENT_1 = New System.Windows.Forms.TextBox
        Me.IDFILER_1 = New System.Windows.Forms.TextBox
        Me.Corrected_1 = New System.Windows.Forms.TextBox
        Me.Void_1 = New System.Windows.Forms.TextBox
        Me.EFILE_1 = New System.Windows.Forms.TextBox
        Me.Tinnot_1 = New System.Windows.Forms.TextBox
        Me.IDFORM_1 = New System.Windows.Forms.TextBox
        Me.Frame1_2 = New System.Windows.Forms.GroupBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.RecipientStreetAddress_2 = New System.Windows.Forms.TextBox
        Me.RecipientCityStateZipcode_2 = New System.Windows.Forms.TextBox
        Me.RecipientName_2 = New System.Windows.Forms.TextBox
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.FilerName_2 = New System.Windows.Forms.TextBox
        Me.FilerStreetAddress1_2 = New System.Windows.Forms.TextBox
        Me.FilerCityStateZipcode_2 = New System.Windows.Forms.TextBox
        Me.FilerTelephone_2 = New System.Windows.Forms.TextBox
        Me.FilerStreetAddress_2 = New System.Windows.Forms.TextBox
        Me.RecipientSocialSecurityNumber_2 = New System.Windows.Forms.TextBox
        Me.FilerIdentificationNumber_2 = New System.Windows.Forms.TextBox
        Me.Dec_2 = New System.Windows.Forms.TextBox
        Me.June_2 = New System.Windows.Forms.TextBox
        Me.May_2 = New System.Windows.Forms.TextBox
        Me.Apr_2 = New System.Windows.Forms.TextBox
        Me.Mar_2 = New System.Windows.Forms.TextBox
        Me.Nov_2 = New System.Windows.Forms.TextBox
        Me.Oct_2 = New System.Windows.Forms.TextBox
        Me.Sept_2 = New System.Windows.Forms.TextBox
        Me.Aug_2 = New System.Windows.Forms.TextBox
        Me.July_2 = New System.Windows.Forms.TextBox
        Me.Feb_2 = New System.Windows.Forms.TextBox
        Me.Jan_2 = New System.Windows.Forms.TextBox
        Me.NoOfMonthsEligible_2 = New System.Windows.Forms.TextBox
        Me.GrossAmountOfHealthInsuranceAdvancePayments_2 = New System.Windows.Forms.TextBox
        Me.IDRECIPIENT_2 = New System.Windows.Forms.TextBox
        Me.IDFILER_2 = New System.Windows.Forms.TextBox
        Me.Corrected_2 = New System.Windows.Forms.TextBox
        Me.Void_2 = New System.Windows.Forms.TextBox
        Me.EFILE_2 = New System.Windows.Forms.TextBox
        Me.Tinnot_2 = New System.Windows.Forms.TextBox
        Me.IDFORM_2 = New System.Windows.Forms.TextBox
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Frame1.SuspendLayout()
        Me.Frame1_1.SuspendLayout()
        Me.Frame1_2.SuspendLayout()
        Me.SuspendLayout()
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
        Me.closeform.Location = New System.Drawing.Point(442, 352)
        Me.closeform.Name = "closeform"
        Me.closeform.Size = New System.Drawing.Size(79, 32)
        Me.closeform.TabIndex = 33
        Me.closeform.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.closeform.UseVisualStyleBackColor = False
        '
        'Reset
        '
        Me.Reset.BackColor = System.Drawing.Color.White
        Me.Reset.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Reset.FlatAppearance.BorderSize = 0
        Me.Reset.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Reset.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Reset.ForeColor = System.Drawing.Color.Transparent
        Me.Reset.Image = CType(resources.GetObject("Reset.Image"), System.Drawing.Image)
        Me.Reset.Location = New System.Drawing.Point(297, 352)
        Me.Reset.Name = "Reset"
        Me.Reset.Size = New System.Drawing.Size(79, 32)
        Me.Reset.TabIndex = 32
        Me.Reset.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Reset.UseVisualStyleBackColor = False
        '
        'Save
        '
        Me.Save.BackColor = System.Drawing.Color.White
        Me.Save.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Save.FlatAppearance.BorderSize = 0
        Me.Save.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Save.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Save.ForeColor = System.Drawing.Color.Transparent
        Me.Save.Image = CType(resources.GetObject("Save.Image"), System.Drawing.Image)
        Me.Save.Location = New System.Drawing.Point(161, 352)
        Me.Save.Name = "Save"
        Me.Save.Size = New System.Drawing.Size(79, 32)
        Me.Save.TabIndex = 30
        Me.Save.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Save.UseVisualStyleBackColor = False
        '
        'bt_close
        '
        Me.bt_close.BackColor = System.Drawing.Color.Transparent
        Me.bt_close.BackgroundImage = CType(resources.GetObject("bt_close.BackgroundImage"), System.Drawing.Image)
        Me.bt_close.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.bt_close.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.bt_close.ForeColor = System.Drawing.Color.Transparent
        Me.bt_close.Location = New System.Drawing.Point(713, 0)
        Me.bt_close.Name = "bt_close"
        Me.bt_close.Size = New System.Drawing.Size(29, 28)
        Me.bt_close.TabIndex = 50
        Me.bt_close.UseVisualStyleBackColor = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(1, 0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(741, 28)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 49
        Me.PictureBox1.TabStop = False
        '
        'Frame1
        '
        Me.Frame1.BackgroundImage = CType(resources.GetObject("Frame1.BackgroundImage"), System.Drawing.Image)
        Me.Frame1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Frame1.Controls.Add(Me.LabelCurrentYear)
        Me.Frame1.Controls.Add(Me.RecipientStreetAddress)
        Me.Frame1.Controls.Add(Me.RecipientCityStateZipcode)
        Me.Frame1.Controls.Add(Me.RecipientName)
        Me.Frame1.Controls.Add(Me.RepresentedCaseMatter)
        Me.Frame1.Controls.Add(Me.FilerName)
        Me.Frame1.Controls.Add(Me.FilerStreetAddress1)
        Me.Frame1.Controls.Add(Me.FilerCityStateZipcode)
        Me.Frame1.Controls.Add(Me.FilerTelephone)
        Me.Frame1.Controls.Add(Me.FilerStreetAddress)
        Me.Frame1.Controls.Add(Me.RecipientSocialSecurityNumber)
        Me.Frame1.Controls.Add(Me.FilerIdentificationNumber)
        Me.Frame1.Controls.Add(Me.Dec)
        Me.Frame1.Controls.Add(Me.June)
        Me.Frame1.Controls.Add(Me.May)
        Me.Frame1.Controls.Add(Me.Apr)
        Me.Frame1.Controls.Add(Me.Mar)
        Me.Frame1.Controls.Add(Me.Nov)
        Me.Frame1.Controls.Add(Me.Oct)
        Me.Frame1.Controls.Add(Me.Sept)
        Me.Frame1.Controls.Add(Me.Aug)
        Me.Frame1.Controls.Add(Me.July)
        Me.Frame1.Controls.Add(Me.Feb)
        Me.Frame1.Controls.Add(Me.Jan)
        Me.Frame1.Controls.Add(Me.NoOfMonthsEligible)
        Me.Frame1.Controls.Add(Me.GrossAmountOfHealthInsuranceAdvancePayments)
        Me.Frame1.Controls.Add(Me.IDRECIPIENT)
        Me.Frame1.Controls.Add(Me.IDFILER)
        Me.Frame1.Controls.Add(Me.Corrected)
        Me.Frame1.Controls.Add(Me.Void)
        Me.Frame1.Controls.Add(Me.EFILE)
        Me.Frame1.Controls.Add(Me.Tinnot)
        Me.Frame1.Controls.Add(Me.IDFORM)
        Me.Frame1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame1.Location = New System.Drawing.Point(2, 19)
        Me.Frame1.Name = "Frame1"
        Me.Frame1.Size = New System.Drawing.Size(740, 326)
        Me.Frame1.TabIndex = 0
        Me.Frame1.TabStop = False
        '
        'LabelCurrentYear
        '
        Me.LabelCurrentYear.AutoSize = True
        Me.LabelCurrentYear.BackColor = System.Drawing.Color.Transparent
        Me.LabelCurrentYear.Font = New System.Drawing.Font("Times New Roman", 25.0!, System.Drawing.FontStyle.Bold)
        Me.LabelCurrentYear.ForeColor = System.Drawing.Color.Crimson
        Me.LabelCurrentYear.Location = New System.Drawing.Point(490, 55)
        Me.LabelCurrentYear.Name = "LabelCurrentYear"
        Me.LabelCurrentYear.Size = New System.Drawing.Size(85, 38)
        Me.LabelCurrentYear.TabIndex = 39
        Me.LabelCurrentYear.Text = "2010"
        '
        'RecipientStreetAddress
        '
        Me.RecipientStreetAddress.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RecipientStreetAddress.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RecipientStreetAddress.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RecipientStreetAddress.Font = New System.Drawing.Font("Courier New", 9.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecipientStreetAddress.ForeColor = System.Drawing.Color.Blue
        Me.RecipientStreetAddress.Location = New System.Drawing.Point(15, 224)
        Me.RecipientStreetAddress.Name = "RecipientStreetAddress"
        Me.RecipientStreetAddress.ReadOnly = True
        Me.RecipientStreetAddress.Size = New System.Drawing.Size(328, 15)
        Me.RecipientStreetAddress.TabIndex = 28
        '
        'RecipientCityStateZipcode
        '
        Me.RecipientCityStateZipcode.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RecipientCityStateZipcode.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RecipientCityStateZipcode.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RecipientCityStateZipcode.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecipientCityStateZipcode.ForeColor = System.Drawing.Color.Blue
        Me.RecipientCityStateZipcode.Location = New System.Drawing.Point(16, 253)
        Me.RecipientCityStateZipcode.Name = "RecipientCityStateZipcode"
        Me.RecipientCityStateZipcode.ReadOnly = True
        Me.RecipientCityStateZipcode.Size = New System.Drawing.Size(327, 17)
        Me.RecipientCityStateZipcode.TabIndex = 29
        '
        'RecipientName
        '
        Me.RecipientName.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RecipientName.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RecipientName.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RecipientName.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecipientName.ForeColor = System.Drawing.Color.Blue
        Me.RecipientName.Location = New System.Drawing.Point(16, 163)
        Me.RecipientName.Name = "RecipientName"
        Me.RecipientName.ReadOnly = True
        Me.RecipientName.Size = New System.Drawing.Size(327, 17)
        Me.RecipientName.TabIndex = 27
        '
        'RepresentedCaseMatter
        '
        Me.RepresentedCaseMatter.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RepresentedCaseMatter.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RepresentedCaseMatter.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RepresentedCaseMatter.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RepresentedCaseMatter.Location = New System.Drawing.Point(76, 758)
        Me.RepresentedCaseMatter.Multiline = True
        Me.RepresentedCaseMatter.Name = "RepresentedCaseMatter"
        Me.RepresentedCaseMatter.Size = New System.Drawing.Size(733, 53)
        Me.RepresentedCaseMatter.TabIndex = 34
        '
        'FilerName
        '
        Me.FilerName.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FilerName.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.FilerName.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FilerName.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FilerName.ForeColor = System.Drawing.Color.Blue
        Me.FilerName.Location = New System.Drawing.Point(19, 57)
        Me.FilerName.Name = "FilerName"
        Me.FilerName.ReadOnly = True
        Me.FilerName.Size = New System.Drawing.Size(142, 17)
        Me.FilerName.TabIndex = 20
        '
        'FilerStreetAddress1
        '
        Me.FilerStreetAddress1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FilerStreetAddress1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.FilerStreetAddress1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FilerStreetAddress1.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FilerStreetAddress1.ForeColor = System.Drawing.Color.Blue
        Me.FilerStreetAddress1.Location = New System.Drawing.Point(19, 74)
        Me.FilerStreetAddress1.Name = "FilerStreetAddress1"
        Me.FilerStreetAddress1.ReadOnly = True
        Me.FilerStreetAddress1.Size = New System.Drawing.Size(155, 17)
        Me.FilerStreetAddress1.TabIndex = 22
        '
        'FilerCityStateZipcode
        '
        Me.FilerCityStateZipcode.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FilerCityStateZipcode.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.FilerCityStateZipcode.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FilerCityStateZipcode.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FilerCityStateZipcode.ForeColor = System.Drawing.Color.Blue
        Me.FilerCityStateZipcode.Location = New System.Drawing.Point(19, 91)
        Me.FilerCityStateZipcode.Name = "FilerCityStateZipcode"
        Me.FilerCityStateZipcode.ReadOnly = True
        Me.FilerCityStateZipcode.Size = New System.Drawing.Size(318, 17)
        Me.FilerCityStateZipcode.TabIndex = 23
        '
        'FilerTelephone
        '
        Me.FilerTelephone.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FilerTelephone.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.FilerTelephone.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FilerTelephone.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FilerTelephone.ForeColor = System.Drawing.Color.Blue
        Me.FilerTelephone.Location = New System.Drawing.Point(176, 74)
        Me.FilerTelephone.Name = "FilerTelephone"
        Me.FilerTelephone.ReadOnly = True
        Me.FilerTelephone.Size = New System.Drawing.Size(161, 17)
        Me.FilerTelephone.TabIndex = 24
        '
        'FilerStreetAddress
        '
        Me.FilerStreetAddress.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FilerStreetAddress.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.FilerStreetAddress.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FilerStreetAddress.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FilerStreetAddress.ForeColor = System.Drawing.Color.Blue
        Me.FilerStreetAddress.Location = New System.Drawing.Point(163, 57)
        Me.FilerStreetAddress.Name = "FilerStreetAddress"
        Me.FilerStreetAddress.ReadOnly = True
        Me.FilerStreetAddress.Size = New System.Drawing.Size(174, 17)
        Me.FilerStreetAddress.TabIndex = 21
        '
        'RecipientSocialSecurityNumber
        '
        Me.RecipientSocialSecurityNumber.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RecipientSocialSecurityNumber.BackColor = System.Drawing.Color.Gainsboro
        Me.RecipientSocialSecurityNumber.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RecipientSocialSecurityNumber.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecipientSocialSecurityNumber.ForeColor = System.Drawing.Color.Blue
        Me.RecipientSocialSecurityNumber.Location = New System.Drawing.Point(188, 128)
        Me.RecipientSocialSecurityNumber.Name = "RecipientSocialSecurityNumber"
        Me.RecipientSocialSecurityNumber.ReadOnly = True
        Me.RecipientSocialSecurityNumber.Size = New System.Drawing.Size(149, 17)
        Me.RecipientSocialSecurityNumber.TabIndex = 26
        '
        'FilerIdentificationNumber
        '
        Me.FilerIdentificationNumber.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FilerIdentificationNumber.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.FilerIdentificationNumber.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FilerIdentificationNumber.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FilerIdentificationNumber.ForeColor = System.Drawing.Color.Blue
        Me.FilerIdentificationNumber.Location = New System.Drawing.Point(18, 128)
        Me.FilerIdentificationNumber.Name = "FilerIdentificationNumber"
        Me.FilerIdentificationNumber.ReadOnly = True
        Me.FilerIdentificationNumber.Size = New System.Drawing.Size(158, 17)
        Me.FilerIdentificationNumber.TabIndex = 25
        '
        'Dec
        '
        Me.Dec.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Dec.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Dec.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Dec.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Dec.ForeColor = System.Drawing.Color.Blue
        Me.Dec.Location = New System.Drawing.Point(501, 283)
        Me.Dec.Name = "Dec"
        Me.Dec.Size = New System.Drawing.Size(117, 17)
        Me.Dec.TabIndex = 15
        Me.Dec.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'June
        '
        Me.June.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.June.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.June.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.June.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.June.ForeColor = System.Drawing.Color.Blue
        Me.June.Location = New System.Drawing.Point(364, 283)
        Me.June.Name = "June"
        Me.June.Size = New System.Drawing.Size(116, 17)
        Me.June.TabIndex = 9
        Me.June.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'May
        '
        Me.May.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.May.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.May.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.May.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.May.ForeColor = System.Drawing.Color.Blue
        Me.May.Location = New System.Drawing.Point(363, 253)
        Me.May.Name = "May"
        Me.May.Size = New System.Drawing.Size(117, 17)
        Me.May.TabIndex = 8
        Me.May.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Apr
        '
        Me.Apr.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Apr.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Apr.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Apr.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Apr.ForeColor = System.Drawing.Color.Blue
        Me.Apr.Location = New System.Drawing.Point(365, 222)
        Me.Apr.Name = "Apr"
        Me.Apr.Size = New System.Drawing.Size(116, 17)
        Me.Apr.TabIndex = 7
        Me.Apr.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Mar
        '
        Me.Mar.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Mar.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Mar.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Mar.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Mar.ForeColor = System.Drawing.Color.Blue
        Me.Mar.Location = New System.Drawing.Point(364, 194)
        Me.Mar.Name = "Mar"
        Me.Mar.Size = New System.Drawing.Size(117, 17)
        Me.Mar.TabIndex = 6
        Me.Mar.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Nov
        '
        Me.Nov.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Nov.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Nov.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Nov.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Nov.ForeColor = System.Drawing.Color.Blue
        Me.Nov.Location = New System.Drawing.Point(501, 253)
        Me.Nov.Name = "Nov"
        Me.Nov.Size = New System.Drawing.Size(117, 17)
        Me.Nov.TabIndex = 14
        Me.Nov.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Oct
        '
        Me.Oct.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Oct.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Oct.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Oct.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oct.ForeColor = System.Drawing.Color.Blue
        Me.Oct.Location = New System.Drawing.Point(501, 222)
        Me.Oct.Name = "Oct"
        Me.Oct.Size = New System.Drawing.Size(117, 17)
        Me.Oct.TabIndex = 13
        Me.Oct.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Sept
        '
        Me.Sept.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Sept.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Sept.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Sept.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sept.ForeColor = System.Drawing.Color.Blue
        Me.Sept.Location = New System.Drawing.Point(500, 193)
        Me.Sept.Name = "Sept"
        Me.Sept.Size = New System.Drawing.Size(118, 17)
        Me.Sept.TabIndex = 12
        Me.Sept.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Aug
        '
        Me.Aug.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Aug.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Aug.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Aug.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aug.ForeColor = System.Drawing.Color.Blue
        Me.Aug.Location = New System.Drawing.Point(501, 162)
        Me.Aug.Name = "Aug"
        Me.Aug.Size = New System.Drawing.Size(116, 17)
        Me.Aug.TabIndex = 11
        Me.Aug.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'July
        '
        Me.July.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.July.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.July.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.July.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.July.ForeColor = System.Drawing.Color.Blue
        Me.July.Location = New System.Drawing.Point(500, 130)
        Me.July.Name = "July"
        Me.July.Size = New System.Drawing.Size(117, 17)
        Me.July.TabIndex = 10
        Me.July.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Feb
        '
        Me.Feb.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Feb.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Feb.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Feb.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Feb.ForeColor = System.Drawing.Color.Blue
        Me.Feb.Location = New System.Drawing.Point(363, 162)
        Me.Feb.Name = "Feb"
        Me.Feb.Size = New System.Drawing.Size(117, 17)
        Me.Feb.TabIndex = 5
        Me.Feb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Jan
        '
        Me.Jan.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Jan.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Jan.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Jan.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Jan.ForeColor = System.Drawing.Color.Blue
        Me.Jan.Location = New System.Drawing.Point(362, 130)
        Me.Jan.Name = "Jan"
        Me.Jan.Size = New System.Drawing.Size(119, 17)
        Me.Jan.TabIndex = 4
        Me.Jan.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NoOfMonthsEligible
        '
        Me.NoOfMonthsEligible.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NoOfMonthsEligible.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.NoOfMonthsEligible.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.NoOfMonthsEligible.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NoOfMonthsEligible.ForeColor = System.Drawing.Color.Blue
        Me.NoOfMonthsEligible.Location = New System.Drawing.Point(350, 96)
        Me.NoOfMonthsEligible.Name = "NoOfMonthsEligible"
        Me.NoOfMonthsEligible.Size = New System.Drawing.Size(130, 17)
        Me.NoOfMonthsEligible.TabIndex = 3
        Me.NoOfMonthsEligible.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'GrossAmountOfHealthInsuranceAdvancePayments
        '
        Me.GrossAmountOfHealthInsuranceAdvancePayments.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GrossAmountOfHealthInsuranceAdvancePayments.BackColor = System.Drawing.Color.Gainsboro
        Me.GrossAmountOfHealthInsuranceAdvancePayments.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.GrossAmountOfHealthInsuranceAdvancePayments.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GrossAmountOfHealthInsuranceAdvancePayments.ForeColor = System.Drawing.Color.Blue
        Me.GrossAmountOfHealthInsuranceAdvancePayments.Location = New System.Drawing.Point(362, 54)
        Me.GrossAmountOfHealthInsuranceAdvancePayments.Name = "GrossAmountOfHealthInsuranceAdvancePayments"
        Me.GrossAmountOfHealthInsuranceAdvancePayments.Size = New System.Drawing.Size(119, 17)
        Me.GrossAmountOfHealthInsuranceAdvancePayments.TabIndex = 2
        Me.GrossAmountOfHealthInsuranceAdvancePayments.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'IDRECIPIENT
        '
        Me.IDRECIPIENT.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IDRECIPIENT.ForeColor = System.Drawing.Color.Blue
        Me.IDRECIPIENT.Location = New System.Drawing.Point(681, 12)
        Me.IDRECIPIENT.Multiline = True
        Me.IDRECIPIENT.Name = "IDRECIPIENT"
        Me.IDRECIPIENT.ReadOnly = True
        Me.IDRECIPIENT.Size = New System.Drawing.Size(24, 18)
        Me.IDRECIPIENT.TabIndex = 0
        Me.IDRECIPIENT.Visible = False
        '
        'IDFILER
        '
        Me.IDFILER.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IDFILER.ForeColor = System.Drawing.Color.Blue
        Me.IDFILER.Location = New System.Drawing.Point(681, 12)
        Me.IDFILER.Multiline = True
        Me.IDFILER.Name = "IDFILER"
        Me.IDFILER.ReadOnly = True
        Me.IDFILER.Size = New System.Drawing.Size(24, 18)
        Me.IDFILER.TabIndex = 0
        Me.IDFILER.Visible = False
        '
        'Corrected
        '
        Me.Corrected.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Corrected.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Corrected.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Corrected.ForeColor = System.Drawing.Color.Blue
        Me.Corrected.Location = New System.Drawing.Point(275, 12)
        Me.Corrected.MaxLength = 1
        Me.Corrected.Multiline = True
        Me.Corrected.Name = "Corrected"
        Me.Corrected.Size = New System.Drawing.Size(18, 19)
        Me.Corrected.TabIndex = 1
        Me.Corrected.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Void
        '
        Me.Void.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Void.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Void.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Void.ForeColor = System.Drawing.Color.Blue
        Me.Void.Location = New System.Drawing.Point(198, 12)
        Me.Void.MaxLength = 1
        Me.Void.Multiline = True
        Me.Void.Name = "Void"
        Me.Void.Size = New System.Drawing.Size(18, 18)
        Me.Void.TabIndex = 0
        Me.Void.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'EFILE
        '
        Me.EFILE.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EFILE.ForeColor = System.Drawing.Color.Blue
        Me.EFILE.Location = New System.Drawing.Point(686, 12)
        Me.EFILE.Multiline = True
        Me.EFILE.Name = "EFILE"
        Me.EFILE.Size = New System.Drawing.Size(19, 18)
        Me.EFILE.TabIndex = 0
        Me.EFILE.Visible = False
        '
        'Tinnot
        '
        Me.Tinnot.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tinnot.ForeColor = System.Drawing.Color.Blue
        Me.Tinnot.Location = New System.Drawing.Point(686, 12)
        Me.Tinnot.Multiline = True
        Me.Tinnot.Name = "Tinnot"
        Me.Tinnot.Size = New System.Drawing.Size(10, 18)
        Me.Tinnot.TabIndex = 0
        Me.Tinnot.Visible = False
        '
        'IDFORM
        '
        Me.IDFORM.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IDFORM.ForeColor = System.Drawing.Color.Blue
        Me.IDFORM.Location = New System.Drawing.Point(681, 12)
        Me.IDFORM.Multiline = True
        Me.IDFORM.Name = "IDFORM"
        Me.IDFORM.ReadOnly = True
        Me.IDFORM.Size = New System.Drawing.Size(22, 18)
        Me.IDFORM.TabIndex = 0
        Me.IDFORM.Visible = False
        '
        'Frame1_1
        '
        Me.Frame1_1.BackgroundImage = CType(resources.GetObject("Frame1_1.BackgroundImage"), System.Drawing.Image)
        Me.Frame1_1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Frame1_1.Controls.Add(Me.Label1)
        Me.Frame1_1.Controls.Add(Me.RecipientStreetAddress_1)
        Me.Frame1_1.Controls.Add(Me.RecipientCityStateZipcode_1)
        Me.Frame1_1.Controls.Add(Me.RecipientName_1)
        Me.Frame1_1.Controls.Add(Me.TextBox1)
        Me.Frame1_1.Controls.Add(Me.FilerName_1)
        Me.Frame1_1.Controls.Add(Me.FilerStreetAddress1_1)
        Me.Frame1_1.Controls.Add(Me.FilerCityStateZipcode_1)
        Me.Frame1_1.Controls.Add(Me.FilerTelephone_1)
        Me.Frame1_1.Controls.Add(Me.FilerStreetAddress_1)
        Me.Frame1_1.Controls.Add(Me.RecipientSocialSecurityNumber_1)
        Me.Frame1_1.Controls.Add(Me.FilerIdentificationNumber_1)
        Me.Frame1_1.Controls.Add(Me.Dec_1)
        Me.Frame1_1.Controls.Add(Me.June_1)
        Me.Frame1_1.Controls.Add(Me.May_1)
        Me.Frame1_1.Controls.Add(Me.Apr_1)
        Me.Frame1_1.Controls.Add(Me.Mar_1)
        Me.Frame1_1.Controls.Add(Me.Nov_1)
        Me.Frame1_1.Controls.Add(Me.Oct_1)
        Me.Frame1_1.Controls.Add(Me.Sept_1)
        Me.Frame1_1.Controls.Add(Me.Aug_1)
        Me.Frame1_1.Controls.Add(Me.July_1)
        Me.Frame1_1.Controls.Add(Me.Feb_1)
        Me.Frame1_1.Controls.Add(Me.Jan_1)
        Me.Frame1_1.Controls.Add(Me.NoOfMonthsEligible_1)
        Me.Frame1_1.Controls.Add(Me.GrossAmountOfHealthInsuranceAdvancePayments_1)
        Me.Frame1_1.Controls.Add(Me.IDRECIPIENT_1)
        Me.Frame1_1.Controls.Add(Me.IDFILER_1)
        Me.Frame1_1.Controls.Add(Me.Corrected_1)
        Me.Frame1_1.Controls.Add(Me.Void_1)
        Me.Frame1_1.Controls.Add(Me.EFILE_1)
        Me.Frame1_1.Controls.Add(Me.Tinnot_1)
        Me.Frame1_1.Controls.Add(Me.IDFORM_1)
        Me.Frame1_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame1_1.Location = New System.Drawing.Point(1, 380)
        Me.Frame1_1.Name = "Frame1_1"
        Me.Frame1_1.Size = New System.Drawing.Size(740, 326)
        Me.Frame1_1.TabIndex = 51
        Me.Frame1_1.TabStop = False
        Me.Frame1_1.Visible = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Times New Roman", 22.0!, System.Drawing.FontStyle.Bold)
        Me.Label1.ForeColor = System.Drawing.Color.Crimson
        Me.Label1.Location = New System.Drawing.Point(497, 54)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(75, 35)
        Me.Label1.TabIndex = 39
        Me.Label1.Text = "2010"
        '
        'RecipientStreetAddress_1
        '
        Me.RecipientStreetAddress_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RecipientStreetAddress_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RecipientStreetAddress_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RecipientStreetAddress_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecipientStreetAddress_1.ForeColor = System.Drawing.Color.Blue
        Me.RecipientStreetAddress_1.Location = New System.Drawing.Point(15, 224)
        Me.RecipientStreetAddress_1.Name = "RecipientStreetAddress_1"
        Me.RecipientStreetAddress_1.ReadOnly = True
        Me.RecipientStreetAddress_1.Size = New System.Drawing.Size(328, 15)
        Me.RecipientStreetAddress_1.TabIndex = 28
        '
        'RecipientCityStateZipcode_1
        '
        Me.RecipientCityStateZipcode_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RecipientCityStateZipcode_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RecipientCityStateZipcode_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RecipientCityStateZipcode_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecipientCityStateZipcode_1.ForeColor = System.Drawing.Color.Blue
        Me.RecipientCityStateZipcode_1.Location = New System.Drawing.Point(16, 255)
        Me.RecipientCityStateZipcode_1.Name = "RecipientCityStateZipcode_1"
        Me.RecipientCityStateZipcode_1.ReadOnly = True
        Me.RecipientCityStateZipcode_1.Size = New System.Drawing.Size(327, 15)
        Me.RecipientCityStateZipcode_1.TabIndex = 29
        '
        'RecipientName_1
        '
        Me.RecipientName_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RecipientName_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RecipientName_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RecipientName_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecipientName_1.ForeColor = System.Drawing.Color.Blue
        Me.RecipientName_1.Location = New System.Drawing.Point(16, 166)
        Me.RecipientName_1.Name = "RecipientName_1"
        Me.RecipientName_1.ReadOnly = True
        Me.RecipientName_1.Size = New System.Drawing.Size(327, 15)
        Me.RecipientName_1.TabIndex = 27
        '
        'TextBox1
        '
        Me.TextBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(76, 758)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(733, 53)
        Me.TextBox1.TabIndex = 34
        '
        'FilerName_1
        '
        Me.FilerName_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FilerName_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.FilerName_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FilerName_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FilerName_1.ForeColor = System.Drawing.Color.Blue
        Me.FilerName_1.Location = New System.Drawing.Point(19, 60)
        Me.FilerName_1.Name = "FilerName_1"
        Me.FilerName_1.ReadOnly = True
        Me.FilerName_1.Size = New System.Drawing.Size(142, 15)
        Me.FilerName_1.TabIndex = 20
        '
        'FilerStreetAddress1_1
        '
        Me.FilerStreetAddress1_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FilerStreetAddress1_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.FilerStreetAddress1_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FilerStreetAddress1_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FilerStreetAddress1_1.ForeColor = System.Drawing.Color.Blue
        Me.FilerStreetAddress1_1.Location = New System.Drawing.Point(19, 77)
        Me.FilerStreetAddress1_1.Name = "FilerStreetAddress1_1"
        Me.FilerStreetAddress1_1.ReadOnly = True
        Me.FilerStreetAddress1_1.Size = New System.Drawing.Size(155, 15)
        Me.FilerStreetAddress1_1.TabIndex = 22
        '
        'FilerCityStateZipcode_1
        '
        Me.FilerCityStateZipcode_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FilerCityStateZipcode_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.FilerCityStateZipcode_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FilerCityStateZipcode_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FilerCityStateZipcode_1.ForeColor = System.Drawing.Color.Blue
        Me.FilerCityStateZipcode_1.Location = New System.Drawing.Point(19, 94)
        Me.FilerCityStateZipcode_1.Name = "FilerCityStateZipcode_1"
        Me.FilerCityStateZipcode_1.ReadOnly = True
        Me.FilerCityStateZipcode_1.Size = New System.Drawing.Size(318, 15)
        Me.FilerCityStateZipcode_1.TabIndex = 23
        '
        'FilerTelephone_1
        '
        Me.FilerTelephone_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FilerTelephone_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.FilerTelephone_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FilerTelephone_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FilerTelephone_1.ForeColor = System.Drawing.Color.Blue
        Me.FilerTelephone_1.Location = New System.Drawing.Point(176, 77)
        Me.FilerTelephone_1.Name = "FilerTelephone_1"
        Me.FilerTelephone_1.ReadOnly = True
        Me.FilerTelephone_1.Size = New System.Drawing.Size(161, 15)
        Me.FilerTelephone_1.TabIndex = 24
        '
        'FilerStreetAddress_1
        '
        Me.FilerStreetAddress_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FilerStreetAddress_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.FilerStreetAddress_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FilerStreetAddress_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FilerStreetAddress_1.ForeColor = System.Drawing.Color.Blue
        Me.FilerStreetAddress_1.Location = New System.Drawing.Point(163, 60)
        Me.FilerStreetAddress_1.Name = "FilerStreetAddress_1"
        Me.FilerStreetAddress_1.ReadOnly = True
        Me.FilerStreetAddress_1.Size = New System.Drawing.Size(174, 15)
        Me.FilerStreetAddress_1.TabIndex = 21
        '
        'RecipientSocialSecurityNumber_1
        '
        Me.RecipientSocialSecurityNumber_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RecipientSocialSecurityNumber_1.BackColor = System.Drawing.Color.Gainsboro
        Me.RecipientSocialSecurityNumber_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RecipientSocialSecurityNumber_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecipientSocialSecurityNumber_1.ForeColor = System.Drawing.Color.Blue
        Me.RecipientSocialSecurityNumber_1.Location = New System.Drawing.Point(188, 130)
        Me.RecipientSocialSecurityNumber_1.Name = "RecipientSocialSecurityNumber_1"
        Me.RecipientSocialSecurityNumber_1.ReadOnly = True
        Me.RecipientSocialSecurityNumber_1.Size = New System.Drawing.Size(149, 15)
        Me.RecipientSocialSecurityNumber_1.TabIndex = 26
        '
        'FilerIdentificationNumber_1
        '
        Me.FilerIdentificationNumber_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FilerIdentificationNumber_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.FilerIdentificationNumber_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FilerIdentificationNumber_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FilerIdentificationNumber_1.ForeColor = System.Drawing.Color.Blue
        Me.FilerIdentificationNumber_1.Location = New System.Drawing.Point(18, 130)
        Me.FilerIdentificationNumber_1.Name = "FilerIdentificationNumber_1"
        Me.FilerIdentificationNumber_1.ReadOnly = True
        Me.FilerIdentificationNumber_1.Size = New System.Drawing.Size(158, 15)
        Me.FilerIdentificationNumber_1.TabIndex = 25
        '
        'Dec_1
        '
        Me.Dec_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Dec_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Dec_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Dec_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Dec_1.ForeColor = System.Drawing.Color.Blue
        Me.Dec_1.Location = New System.Drawing.Point(501, 285)
        Me.Dec_1.Name = "Dec_1"
        Me.Dec_1.Size = New System.Drawing.Size(117, 15)
        Me.Dec_1.TabIndex = 15
        Me.Dec_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'June_1
        '
        Me.June_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.June_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.June_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.June_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.June_1.ForeColor = System.Drawing.Color.Blue
        Me.June_1.Location = New System.Drawing.Point(364, 285)
        Me.June_1.Name = "June_1"
        Me.June_1.Size = New System.Drawing.Size(116, 15)
        Me.June_1.TabIndex = 9
        Me.June_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'May_1
        '
        Me.May_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.May_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.May_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.May_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.May_1.ForeColor = System.Drawing.Color.Blue
        Me.May_1.Location = New System.Drawing.Point(363, 255)
        Me.May_1.Name = "May_1"
        Me.May_1.Size = New System.Drawing.Size(117, 15)
        Me.May_1.TabIndex = 8
        Me.May_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Apr_1
        '
        Me.Apr_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Apr_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Apr_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Apr_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Apr_1.ForeColor = System.Drawing.Color.Blue
        Me.Apr_1.Location = New System.Drawing.Point(365, 224)
        Me.Apr_1.Name = "Apr_1"
        Me.Apr_1.Size = New System.Drawing.Size(116, 15)
        Me.Apr_1.TabIndex = 7
        Me.Apr_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Mar_1
        '
        Me.Mar_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Mar_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Mar_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Mar_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Mar_1.ForeColor = System.Drawing.Color.Blue
        Me.Mar_1.Location = New System.Drawing.Point(364, 196)
        Me.Mar_1.Name = "Mar_1"
        Me.Mar_1.Size = New System.Drawing.Size(117, 15)
        Me.Mar_1.TabIndex = 6
        Me.Mar_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Nov_1
        '
        Me.Nov_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Nov_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Nov_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Nov_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Nov_1.ForeColor = System.Drawing.Color.Blue
        Me.Nov_1.Location = New System.Drawing.Point(501, 254)
        Me.Nov_1.Name = "Nov_1"
        Me.Nov_1.Size = New System.Drawing.Size(117, 15)
        Me.Nov_1.TabIndex = 14
        Me.Nov_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Oct_1
        '
        Me.Oct_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Oct_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Oct_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Oct_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oct_1.ForeColor = System.Drawing.Color.Blue
        Me.Oct_1.Location = New System.Drawing.Point(501, 224)
        Me.Oct_1.Name = "Oct_1"
        Me.Oct_1.Size = New System.Drawing.Size(117, 15)
        Me.Oct_1.TabIndex = 13
        Me.Oct_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Sept_1
        '
        Me.Sept_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Sept_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Sept_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Sept_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sept_1.ForeColor = System.Drawing.Color.Blue
        Me.Sept_1.Location = New System.Drawing.Point(500, 196)
        Me.Sept_1.Name = "Sept_1"
        Me.Sept_1.Size = New System.Drawing.Size(118, 15)
        Me.Sept_1.TabIndex = 12
        Me.Sept_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Aug_1
        '
        Me.Aug_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Aug_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Aug_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Aug_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aug_1.ForeColor = System.Drawing.Color.Blue
        Me.Aug_1.Location = New System.Drawing.Point(501, 164)
        Me.Aug_1.Name = "Aug_1"
        Me.Aug_1.Size = New System.Drawing.Size(116, 15)
        Me.Aug_1.TabIndex = 11
        Me.Aug_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'July_1
        '
        Me.July_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.July_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.July_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.July_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.July_1.ForeColor = System.Drawing.Color.Blue
        Me.July_1.Location = New System.Drawing.Point(500, 132)
        Me.July_1.Name = "July_1"
        Me.July_1.Size = New System.Drawing.Size(117, 15)
        Me.July_1.TabIndex = 10
        Me.July_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Feb_1
        '
        Me.Feb_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Feb_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Feb_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Feb_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Feb_1.ForeColor = System.Drawing.Color.Blue
        Me.Feb_1.Location = New System.Drawing.Point(363, 164)
        Me.Feb_1.Name = "Feb_1"
        Me.Feb_1.Size = New System.Drawing.Size(117, 15)
        Me.Feb_1.TabIndex = 5
        Me.Feb_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Jan_1
        '
        Me.Jan_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Jan_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Jan_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Jan_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Jan_1.ForeColor = System.Drawing.Color.Blue
        Me.Jan_1.Location = New System.Drawing.Point(362, 132)
        Me.Jan_1.Name = "Jan_1"
        Me.Jan_1.Size = New System.Drawing.Size(119, 15)
        Me.Jan_1.TabIndex = 4
        Me.Jan_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NoOfMonthsEligible_1
        '
        Me.NoOfMonthsEligible_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NoOfMonthsEligible_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.NoOfMonthsEligible_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.NoOfMonthsEligible_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NoOfMonthsEligible_1.ForeColor = System.Drawing.Color.Blue
        Me.NoOfMonthsEligible_1.Location = New System.Drawing.Point(350, 99)
        Me.NoOfMonthsEligible_1.Name = "NoOfMonthsEligible_1"
        Me.NoOfMonthsEligible_1.Size = New System.Drawing.Size(130, 15)
        Me.NoOfMonthsEligible_1.TabIndex = 3
        Me.NoOfMonthsEligible_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'GrossAmountOfHealthInsuranceAdvancePayments_1
        '
        Me.GrossAmountOfHealthInsuranceAdvancePayments_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GrossAmountOfHealthInsuranceAdvancePayments_1.BackColor = System.Drawing.Color.Gainsboro
        Me.GrossAmountOfHealthInsuranceAdvancePayments_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.GrossAmountOfHealthInsuranceAdvancePayments_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GrossAmountOfHealthInsuranceAdvancePayments_1.ForeColor = System.Drawing.Color.Blue
        Me.GrossAmountOfHealthInsuranceAdvancePayments_1.Location = New System.Drawing.Point(362, 57)
        Me.GrossAmountOfHealthInsuranceAdvancePayments_1.Name = "GrossAmountOfHealthInsuranceAdvancePayments_1"
        Me.GrossAmountOfHealthInsuranceAdvancePayments_1.Size = New System.Drawing.Size(119, 15)
        Me.GrossAmountOfHealthInsuranceAdvancePayments_1.TabIndex = 2
        Me.GrossAmountOfHealthInsuranceAdvancePayments_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'IDRECIPIENT_1
        '
        Me.IDRECIPIENT_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IDRECIPIENT_1.ForeColor = System.Drawing.Color.Blue
        Me.IDRECIPIENT_1.Location = New System.Drawing.Point(651, 11)
        Me.IDRECIPIENT_1.Multiline = True
        Me.IDRECIPIENT_1.Name = "IDRECIPIENT_1"
        Me.IDRECIPIENT_1.ReadOnly = True
        Me.IDRECIPIENT_1.Size = New System.Drawing.Size(24, 18)
        Me.IDRECIPIENT_1.TabIndex = 0
        Me.IDRECIPIENT_1.Visible = False
        '
        'IDFILER_1
        '
        Me.IDFILER_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IDFILER_1.ForeColor = System.Drawing.Color.Blue
        Me.IDFILER_1.Location = New System.Drawing.Point(621, 11)
        Me.IDFILER_1.Multiline = True
        Me.IDFILER_1.Name = "IDFILER_1"
        Me.IDFILER_1.ReadOnly = True
        Me.IDFILER_1.Size = New System.Drawing.Size(24, 18)
        Me.IDFILER_1.TabIndex = 0
        Me.IDFILER_1.Visible = False
        '
        'Corrected_1
        '
        Me.Corrected_1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Corrected_1.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Corrected_1.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Corrected_1.ForeColor = System.Drawing.Color.Blue
        Me.Corrected_1.Location = New System.Drawing.Point(275, 12)
        Me.Corrected_1.Multiline = True
        Me.Corrected_1.Name = "Corrected_1"
        Me.Corrected_1.Size = New System.Drawing.Size(18, 19)
        Me.Corrected_1.TabIndex = 1
        Me.Corrected_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Void_1
        '
        Me.Void_1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Void_1.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Void_1.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Void_1.ForeColor = System.Drawing.Color.Blue
        Me.Void_1.Location = New System.Drawing.Point(198, 12)
        Me.Void_1.Multiline = True
        Me.Void_1.Name = "Void_1"
        Me.Void_1.Size = New System.Drawing.Size(18, 18)
        Me.Void_1.TabIndex = 0
        Me.Void_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'EFILE_1
        '
        Me.EFILE_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EFILE_1.ForeColor = System.Drawing.Color.Blue
        Me.EFILE_1.Location = New System.Drawing.Point(709, 12)
        Me.EFILE_1.Multiline = True
        Me.EFILE_1.Name = "EFILE_1"
        Me.EFILE_1.Size = New System.Drawing.Size(19, 18)
        Me.EFILE_1.TabIndex = 0
        Me.EFILE_1.Visible = False
        '
        'Tinnot_1
        '
        Me.Tinnot_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tinnot_1.ForeColor = System.Drawing.Color.Blue
        Me.Tinnot_1.Location = New System.Drawing.Point(681, 36)
        Me.Tinnot_1.Multiline = True
        Me.Tinnot_1.Name = "Tinnot_1"
        Me.Tinnot_1.Size = New System.Drawing.Size(10, 18)
        Me.Tinnot_1.TabIndex = 0
        Me.Tinnot_1.Visible = False
        '
        'IDFORM_1
        '
        Me.IDFORM_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IDFORM_1.ForeColor = System.Drawing.Color.Blue
        Me.IDFORM_1.Location = New System.Drawing.Point(681, 12)
        Me.IDFORM_1.Multiline = True
        Me.IDFORM_1.Name = "IDFORM_1"
        Me.IDFORM_1.ReadOnly = True
        Me.IDFORM_1.Size = New System.Drawing.Size(22, 18)
        Me.IDFORM_1.TabIndex = 0
        Me.IDFORM_1.Visible = False
        '
        'Frame1_2
        '
        Me.Frame1_2.BackgroundImage = CType(resources.GetObject("Frame1_2.BackgroundImage"), System.Drawing.Image)
        Me.Frame1_2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Frame1_2.Controls.Add(Me.Label2)
        Me.Frame1_2.Controls.Add(Me.RecipientStreetAddress_2)
        Me.Frame1_2.Controls.Add(Me.RecipientCityStateZipcode_2)
        Me.Frame1_2.Controls.Add(Me.RecipientName_2)
        Me.Frame1_2.Controls.Add(Me.TextBox2)
        Me.Frame1_2.Controls.Add(Me.FilerName_2)
        Me.Frame1_2.Controls.Add(Me.FilerStreetAddress1_2)
        Me.Frame1_2.Controls.Add(Me.FilerCityStateZipcode_2)
        Me.Frame1_2.Controls.Add(Me.FilerTelephone_2)
        Me.Frame1_2.Controls.Add(Me.FilerStreetAddress_2)
        Me.Frame1_2.Controls.Add(Me.RecipientSocialSecurityNumber_2)
        Me.Frame1_2.Controls.Add(Me.FilerIdentificationNumber_2)
        Me.Frame1_2.Controls.Add(Me.Dec_2)
        Me.Frame1_2.Controls.Add(Me.June_2)
        Me.Frame1_2.Controls.Add(Me.May_2)
        Me.Frame1_2.Controls.Add(Me.Apr_2)
        Me.Frame1_2.Controls.Add(Me.Mar_2)
        Me.Frame1_2.Controls.Add(Me.Nov_2)
        Me.Frame1_2.Controls.Add(Me.Oct_2)
        Me.Frame1_2.Controls.Add(Me.Sept_2)
        Me.Frame1_2.Controls.Add(Me.Aug_2)
        Me.Frame1_2.Controls.Add(Me.July_2)
        Me.Frame1_2.Controls.Add(Me.Feb_2)
        Me.Frame1_2.Controls.Add(Me.Jan_2)
        Me.Frame1_2.Controls.Add(Me.NoOfMonthsEligible_2)
        Me.Frame1_2.Controls.Add(Me.GrossAmountOfHealthInsuranceAdvancePayments_2)
        Me.Frame1_2.Controls.Add(Me.IDRECIPIENT_2)
        Me.Frame1_2.Controls.Add(Me.IDFILER_2)
        Me.Frame1_2.Controls.Add(Me.Corrected_2)
        Me.Frame1_2.Controls.Add(Me.Void_2)
        Me.Frame1_2.Controls.Add(Me.EFILE_2)
        Me.Frame1_2.Controls.Add(Me.Tinnot_2)
        Me.Frame1_2.Controls.Add(Me.IDFORM_2)
        Me.Frame1_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame1_2.Location = New System.Drawing.Point(2, 736)
        Me.Frame1_2.Name = "Frame1_2"
        Me.Frame1_2.Size = New System.Drawing.Size(740, 326)
        Me.Frame1_2.TabIndex = 52
        Me.Frame1_2.TabStop = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Times New Roman", 22.0!, System.Drawing.FontStyle.Bold)
        Me.Label2.ForeColor = System.Drawing.Color.Crimson
        Me.Label2.Location = New System.Drawing.Point(497, 54)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(75, 35)
        Me.Label2.TabIndex = 39
        Me.Label2.Text = "2010"
        '
        'RecipientStreetAddress_2
        '
        Me.RecipientStreetAddress_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RecipientStreetAddress_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RecipientStreetAddress_2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RecipientStreetAddress_2.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecipientStreetAddress_2.ForeColor = System.Drawing.Color.Blue
        Me.RecipientStreetAddress_2.Location = New System.Drawing.Point(15, 224)
        Me.RecipientStreetAddress_2.Name = "RecipientStreetAddress_2"
        Me.RecipientStreetAddress_2.ReadOnly = True
        Me.RecipientStreetAddress_2.Size = New System.Drawing.Size(328, 15)
        Me.RecipientStreetAddress_2.TabIndex = 28
        '
        'RecipientCityStateZipcode_2
        '
        Me.RecipientCityStateZipcode_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RecipientCityStateZipcode_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RecipientCityStateZipcode_2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RecipientCityStateZipcode_2.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecipientCityStateZipcode_2.ForeColor = System.Drawing.Color.Blue
        Me.RecipientCityStateZipcode_2.Location = New System.Drawing.Point(16, 255)
        Me.RecipientCityStateZipcode_2.Name = "RecipientCityStateZipcode_2"
        Me.RecipientCityStateZipcode_2.ReadOnly = True
        Me.RecipientCityStateZipcode_2.Size = New System.Drawing.Size(327, 15)
        Me.RecipientCityStateZipcode_2.TabIndex = 29
        '
        'RecipientName_2
        '
        Me.RecipientName_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RecipientName_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RecipientName_2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RecipientName_2.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecipientName_2.ForeColor = System.Drawing.Color.Blue
        Me.RecipientName_2.Location = New System.Drawing.Point(16, 166)
        Me.RecipientName_2.Name = "RecipientName_2"
        Me.RecipientName_2.ReadOnly = True
        Me.RecipientName_2.Size = New System.Drawing.Size(327, 15)
        Me.RecipientName_2.TabIndex = 27
        '
        'TextBox2
        '
        Me.TextBox2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TextBox2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox2.Location = New System.Drawing.Point(76, 758)
        Me.TextBox2.Multiline = True
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(733, 53)
        Me.TextBox2.TabIndex = 34
        '
        'FilerName_2
        '
        Me.FilerName_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FilerName_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.FilerName_2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FilerName_2.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FilerName_2.ForeColor = System.Drawing.Color.Blue
        Me.FilerName_2.Location = New System.Drawing.Point(19, 60)
        Me.FilerName_2.Name = "FilerName_2"
        Me.FilerName_2.ReadOnly = True
        Me.FilerName_2.Size = New System.Drawing.Size(142, 15)
        Me.FilerName_2.TabIndex = 20
        '
        'FilerStreetAddress1_2
        '
        Me.FilerStreetAddress1_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FilerStreetAddress1_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.FilerStreetAddress1_2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FilerStreetAddress1_2.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FilerStreetAddress1_2.ForeColor = System.Drawing.Color.Blue
        Me.FilerStreetAddress1_2.Location = New System.Drawing.Point(19, 77)
        Me.FilerStreetAddress1_2.Name = "FilerStreetAddress1_2"
        Me.FilerStreetAddress1_2.ReadOnly = True
        Me.FilerStreetAddress1_2.Size = New System.Drawing.Size(155, 15)
        Me.FilerStreetAddress1_2.TabIndex = 22
        '
        'FilerCityStateZipcode_2
        '
        Me.FilerCityStateZipcode_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FilerCityStateZipcode_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.FilerCityStateZipcode_2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FilerCityStateZipcode_2.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FilerCityStateZipcode_2.ForeColor = System.Drawing.Color.Blue
        Me.FilerCityStateZipcode_2.Location = New System.Drawing.Point(19, 94)
        Me.FilerCityStateZipcode_2.Name = "FilerCityStateZipcode_2"
        Me.FilerCityStateZipcode_2.ReadOnly = True
        Me.FilerCityStateZipcode_2.Size = New System.Drawing.Size(318, 15)
        Me.FilerCityStateZipcode_2.TabIndex = 23
        '
        'FilerTelephone_2
        '
        Me.FilerTelephone_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FilerTelephone_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.FilerTelephone_2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FilerTelephone_2.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FilerTelephone_2.ForeColor = System.Drawing.Color.Blue
        Me.FilerTelephone_2.Location = New System.Drawing.Point(176, 77)
        Me.FilerTelephone_2.Name = "FilerTelephone_2"
        Me.FilerTelephone_2.ReadOnly = True
        Me.FilerTelephone_2.Size = New System.Drawing.Size(161, 15)
        Me.FilerTelephone_2.TabIndex = 24
        '
        'FilerStreetAddress_2
        '
        Me.FilerStreetAddress_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FilerStreetAddress_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.FilerStreetAddress_2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FilerStreetAddress_2.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FilerStreetAddress_2.ForeColor = System.Drawing.Color.Blue
        Me.FilerStreetAddress_2.Location = New System.Drawing.Point(163, 60)
        Me.FilerStreetAddress_2.Name = "FilerStreetAddress_2"
        Me.FilerStreetAddress_2.ReadOnly = True
        Me.FilerStreetAddress_2.Size = New System.Drawing.Size(174, 15)
        Me.FilerStreetAddress_2.TabIndex = 21
        '
        'RecipientSocialSecurityNumber_2
        '
        Me.RecipientSocialSecurityNumber_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RecipientSocialSecurityNumber_2.BackColor = System.Drawing.Color.Gainsboro
        Me.RecipientSocialSecurityNumber_2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RecipientSocialSecurityNumber_2.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecipientSocialSecurityNumber_2.ForeColor = System.Drawing.Color.Blue
        Me.RecipientSocialSecurityNumber_2.Location = New System.Drawing.Point(188, 130)
        Me.RecipientSocialSecurityNumber_2.Name = "RecipientSocialSecurityNumber_2"
        Me.RecipientSocialSecurityNumber_2.ReadOnly = True
        Me.RecipientSocialSecurityNumber_2.Size = New System.Drawing.Size(149, 15)
        Me.RecipientSocialSecurityNumber_2.TabIndex = 26
        '
        'FilerIdentificationNumber_2
        '
        Me.FilerIdentificationNumber_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FilerIdentificationNumber_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.FilerIdentificationNumber_2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FilerIdentificationNumber_2.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FilerIdentificationNumber_2.ForeColor = System.Drawing.Color.Blue
        Me.FilerIdentificationNumber_2.Location = New System.Drawing.Point(18, 130)
        Me.FilerIdentificationNumber_2.Name = "FilerIdentificationNumber_2"
        Me.FilerIdentificationNumber_2.ReadOnly = True
        Me.FilerIdentificationNumber_2.Size = New System.Drawing.Size(158, 15)
        Me.FilerIdentificationNumber_2.TabIndex = 25
        '
        'Dec_2
        '
        Me.Dec_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Dec_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Dec_2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Dec_2.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Dec_2.ForeColor = System.Drawing.Color.Blue
        Me.Dec_2.Location = New System.Drawing.Point(501, 285)
        Me.Dec_2.Name = "Dec_2"
        Me.Dec_2.Size = New System.Drawing.Size(117, 15)
        Me.Dec_2.TabIndex = 15
        Me.Dec_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'June_2
        '
        Me.June_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.June_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.June_2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.June_2.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.June_2.ForeColor = System.Drawing.Color.Blue
        Me.June_2.Location = New System.Drawing.Point(364, 285)
        Me.June_2.Name = "June_2"
        Me.June_2.Size = New System.Drawing.Size(116, 15)
        Me.June_2.TabIndex = 9
        Me.June_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'May_2
        '
        Me.May_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.May_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.May_2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.May_2.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.May_2.ForeColor = System.Drawing.Color.Blue
        Me.May_2.Location = New System.Drawing.Point(363, 255)
        Me.May_2.Name = "May_2"
        Me.May_2.Size = New System.Drawing.Size(117, 15)
        Me.May_2.TabIndex = 8
        Me.May_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Apr_2
        '
        Me.Apr_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Apr_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Apr_2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Apr_2.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Apr_2.ForeColor = System.Drawing.Color.Blue
        Me.Apr_2.Location = New System.Drawing.Point(365, 224)
        Me.Apr_2.Name = "Apr_2"
        Me.Apr_2.Size = New System.Drawing.Size(116, 15)
        Me.Apr_2.TabIndex = 7
        Me.Apr_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Mar_2
        '
        Me.Mar_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Mar_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Mar_2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Mar_2.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Mar_2.ForeColor = System.Drawing.Color.Blue
        Me.Mar_2.Location = New System.Drawing.Point(364, 196)
        Me.Mar_2.Name = "Mar_2"
        Me.Mar_2.Size = New System.Drawing.Size(117, 15)
        Me.Mar_2.TabIndex = 6
        Me.Mar_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Nov_2
        '
        Me.Nov_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Nov_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Nov_2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Nov_2.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Nov_2.ForeColor = System.Drawing.Color.Blue
        Me.Nov_2.Location = New System.Drawing.Point(501, 254)
        Me.Nov_2.Name = "Nov_2"
        Me.Nov_2.Size = New System.Drawing.Size(117, 15)
        Me.Nov_2.TabIndex = 14
        Me.Nov_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Oct_2
        '
        Me.Oct_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Oct_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Oct_2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Oct_2.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oct_2.ForeColor = System.Drawing.Color.Blue
        Me.Oct_2.Location = New System.Drawing.Point(501, 224)
        Me.Oct_2.Name = "Oct_2"
        Me.Oct_2.Size = New System.Drawing.Size(117, 15)
        Me.Oct_2.TabIndex = 13
        Me.Oct_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Sept_2
        '
        Me.Sept_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Sept_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Sept_2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Sept_2.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sept_2.ForeColor = System.Drawing.Color.Blue
        Me.Sept_2.Location = New System.Drawing.Point(500, 196)
        Me.Sept_2.Name = "Sept_2"
        Me.Sept_2.Size = New System.Drawing.Size(118, 15)
        Me.Sept_2.TabIndex = 12
        Me.Sept_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Aug_2
        '
        Me.Aug_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Aug_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Aug_2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Aug_2.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aug_2.ForeColor = System.Drawing.Color.Blue
        Me.Aug_2.Location = New System.Drawing.Point(501, 164)
        Me.Aug_2.Name = "Aug_2"
        Me.Aug_2.Size = New System.Drawing.Size(116, 15)
        Me.Aug_2.TabIndex = 11
        Me.Aug_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'July_2
        '
        Me.July_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.July_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.July_2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.July_2.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.July_2.ForeColor = System.Drawing.Color.Blue
        Me.July_2.Location = New System.Drawing.Point(500, 132)
        Me.July_2.Name = "July_2"
        Me.July_2.Size = New System.Drawing.Size(117, 15)
        Me.July_2.TabIndex = 10
        Me.July_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Feb_2
        '
        Me.Feb_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Feb_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Feb_2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Feb_2.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Feb_2.ForeColor = System.Drawing.Color.Blue
        Me.Feb_2.Location = New System.Drawing.Point(363, 164)
        Me.Feb_2.Name = "Feb_2"
        Me.Feb_2.Size = New System.Drawing.Size(117, 15)
        Me.Feb_2.TabIndex = 5
        Me.Feb_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Jan_2
        '
        Me.Jan_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Jan_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Jan_2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Jan_2.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Jan_2.ForeColor = System.Drawing.Color.Blue
        Me.Jan_2.Location = New System.Drawing.Point(362, 132)
        Me.Jan_2.Name = "Jan_2"
        Me.Jan_2.Size = New System.Drawing.Size(119, 15)
        Me.Jan_2.TabIndex = 4
        Me.Jan_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NoOfMonthsEligible_2
        '
        Me.NoOfMonthsEligible_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NoOfMonthsEligible_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.NoOfMonthsEligible_2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.NoOfMonthsEligible_2.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NoOfMonthsEligible_2.ForeColor = System.Drawing.Color.Blue
        Me.NoOfMonthsEligible_2.Location = New System.Drawing.Point(350, 99)
        Me.NoOfMonthsEligible_2.Name = "NoOfMonthsEligible_2"
        Me.NoOfMonthsEligible_2.Size = New System.Drawing.Size(130, 15)
        Me.NoOfMonthsEligible_2.TabIndex = 3
        Me.NoOfMonthsEligible_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'GrossAmountOfHealthInsuranceAdvancePayments_2
        '
        Me.GrossAmountOfHealthInsuranceAdvancePayments_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GrossAmountOfHealthInsuranceAdvancePayments_2.BackColor = System.Drawing.Color.Gainsboro
        Me.GrossAmountOfHealthInsuranceAdvancePayments_2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.GrossAmountOfHealthInsuranceAdvancePayments_2.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GrossAmountOfHealthInsuranceAdvancePayments_2.ForeColor = System.Drawing.Color.Blue
        Me.GrossAmountOfHealthInsuranceAdvancePayments_2.Location = New System.Drawing.Point(362, 57)
        Me.GrossAmountOfHealthInsuranceAdvancePayments_2.Name = "GrossAmountOfHealthInsuranceAdvancePayments_2"
        Me.GrossAmountOfHealthInsuranceAdvancePayments_2.Size = New System.Drawing.Size(119, 15)
        Me.GrossAmountOfHealthInsuranceAdvancePayments_2.TabIndex = 2
        Me.GrossAmountOfHealthInsuranceAdvancePayments_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'IDRECIPIENT_2
        '
        Me.IDRECIPIENT_2.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IDRECIPIENT_2.ForeColor = System.Drawing.Color.Blue
        Me.IDRECIPIENT_2.Location = New System.Drawing.Point(651, 11)
        Me.IDRECIPIENT_2.Multiline = True
        Me.IDRECIPIENT_2.Name = "IDRECIPIENT_2"
        Me.IDRECIPIENT_2.ReadOnly = True
        Me.IDRECIPIENT_2.Size = New System.Drawing.Size(24, 18)
        Me.IDRECIPIENT_2.TabIndex = 0
        Me.IDRECIPIENT_2.Visible = False
        '
        'IDFILER_2
        '
        Me.IDFILER_2.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IDFILER_2.ForeColor = System.Drawing.Color.Blue
        Me.IDFILER_2.Location = New System.Drawing.Point(621, 11)
        Me.IDFILER_2.Multiline = True
        Me.IDFILER_2.Name = "IDFILER_2"
        Me.IDFILER_2.ReadOnly = True
        Me.IDFILER_2.Size = New System.Drawing.Size(24, 18)
        Me.IDFILER_2.TabIndex = 0
        Me.IDFILER_2.Visible = False
        '
        'Corrected_2
        '
        Me.Corrected_2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Corrected_2.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Corrected_2.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Corrected_2.ForeColor = System.Drawing.Color.Blue
        Me.Corrected_2.Location = New System.Drawing.Point(275, 12)
        Me.Corrected_2.Multiline = True
        Me.Corrected_2.Name = "Corrected_2"
        Me.Corrected_2.Size = New System.Drawing.Size(18, 19)
        Me.Corrected_2.TabIndex = 1
        Me.Corrected_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Void_2
        '
        Me.Void_2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Void_2.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Void_2.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Void_2.ForeColor = System.Drawing.Color.Blue
        Me.Void_2.Location = New System.Drawing.Point(198, 12)
        Me.Void_2.Multiline = True
        Me.Void_2.Name = "Void_2"
        Me.Void_2.Size = New System.Drawing.Size(18, 18)
        Me.Void_2.TabIndex = 0
        Me.Void_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'EFILE_2
        '
        Me.EFILE_2.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EFILE_2.ForeColor = System.Drawing.Color.Blue
        Me.EFILE_2.Location = New System.Drawing.Point(709, 12)
        Me.EFILE_2.Multiline = True
        Me.EFILE_2.Name = "EFILE_2"
        Me.EFILE_2.Size = New System.Drawing.Size(19, 18)
        Me.EFILE_2.TabIndex = 0
        Me.EFILE_2.Visible = False
        '
        'Tinnot_2
        '
        Me.Tinnot_2.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tinnot_2.ForeColor = System.Drawing.Color.Blue
        Me.Tinnot_2.Location = New System.Drawing.Point(681, 36)
        Me.Tinnot_2.Multiline = True
        Me.Tinnot_2.Name = "Tinnot_2"
        Me.Tinnot_2.Size = New System.Drawing.Size(10, 18)
        Me.Tinnot_2.TabIndex = 0
        Me.Tinnot_2.Visible = False
        '
        'IDFORM_2
        '
        Me.IDFORM_2.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IDFORM_2.ForeColor = System.Drawing.Color.Blue
        Me.IDFORM_2.Location = New System.Drawing.Point(681, 12)
        Me.IDFORM_2.Multiline = True
        Me.IDFORM_2.Name = "IDFORM_2"
        Me.IDFORM_2.ReadOnly = True
        Me.IDFORM_2.Size = New System.Drawing.Size(22, 18)
        Me.IDFORM_2.TabIndex = 0
        Me.IDFORM_2.Visible = False
        '
        'Frm1099H
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ClientSize = New System.Drawing.Size(743, 394)
        Me.Controls.Add(Me.Frame1_2)
        Me.Controls.Add(Me.closeform)
        Me.Controls.Add(Me.Reset)
        Me.Controls.Add(Me.Save)
        Me.Controls.Add(Me.Frame1_1)
        Me.Controls.Add(Me.bt_close)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Frame1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "Frm1099H"
        Me.Text = "Frm1099H"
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
