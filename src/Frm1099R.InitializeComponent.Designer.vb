Partial Class Frm1099R
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Frm1099R))
        Me.closeform = New System.Windows.Forms.Button()
        Me.bt_close = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Reset = New System.Windows.Forms.Button()
        Me.Save = New System.Windows.Forms.Button()
        Me.Frame1 = New System.Windows.Forms.GroupBox()
        Me.LabelCurrentYear = New System.Windows.Forms.Label()
        Me.IDRECIPIENT = New System.Windows.Forms.TextBox()
        Me.IDFILER = New System.Windows.Forms.TextBox()
        Me.EFILE = New System.Windows.Forms.TextBox()
        Me.IDFORM = New System.Windows.Forms.TextBox()
        Me.FederalIncomeTaxWithheld = New System.Windows.Forms.TextBox()
        Me.StateDistribution1 = New System.Windows.Forms.TextBox()
        Me.LocalDistribution1 = New System.Windows.Forms.TextBox()
        Me.LocalTaxWithheld1 = New System.Windows.Forms.TextBox()
        Me.StateTaxWithheld1 = New System.Windows.Forms.TextBox()
        Me.TotalEmployeeContributions = New System.Windows.Forms.TextBox()
        Me.StateDistribution = New System.Windows.Forms.TextBox()
        Me.LocalDistribution = New System.Windows.Forms.TextBox()
        Me.LocalTaxWithheld = New System.Windows.Forms.TextBox()
        Me.StateTaxWithheld = New System.Windows.Forms.TextBox()
        Me.Other = New System.Windows.Forms.TextBox()
        Me.NetUnrealizedAppreciationInEmployerOfSecurities = New System.Windows.Forms.TextBox()
        Me.EmployeeContributions = New System.Windows.Forms.TextBox()
        Me.CapitalGain = New System.Windows.Forms.TextBox()
        Me.NameOfLocality1 = New System.Windows.Forms.TextBox()
        Me.YourPercentageOfTotalDistribution = New System.Windows.Forms.TextBox()
        Me.Rothcontrib = New System.Windows.Forms.TextBox()
        Me.StateNo = New System.Windows.Forms.TextBox()
        Me.StateNo1 = New System.Windows.Forms.TextBox()
        Me.NameOfLocality = New System.Windows.Forms.TextBox()
        Me.TaxableAmount = New System.Windows.Forms.TextBox()
        Me.GrossDistribution = New System.Windows.Forms.TextBox()
        Me.FilerIdentificationNumber = New System.Windows.Forms.TextBox()
        Me.RecipientSocialSecurityNumber = New System.Windows.Forms.TextBox()
        Me.RecipientStreetAddress1 = New System.Windows.Forms.TextBox()
        Me.RecipientStreetAddress = New System.Windows.Forms.TextBox()
        Me.RecipientName1 = New System.Windows.Forms.TextBox()
        Me.RecipientName = New System.Windows.Forms.TextBox()
        Me.AccountNumber = New System.Windows.Forms.TextBox()
        Me.RecipientCityStateZipcode = New System.Windows.Forms.TextBox()
        Me.FilerName = New System.Windows.Forms.TextBox()
        Me.FilerTelephone = New System.Windows.Forms.TextBox()
        Me.FilerCityStateZipcode = New System.Windows.Forms.TextBox()
        Me.FilerStreetAddress1 = New System.Windows.Forms.TextBox()
        Me.FilerStreetAddress = New System.Windows.Forms.TextBox()
        Me.DistributionCodes = New System.Windows.Forms.TextBox()
        Me.TotalDistribution = New System.Windows.Forms.TextBox()
        Me.DistributionCode = New System.Windows.Forms.TextBox()
        Me.TaxableAmountNotDetermined = New System.Windows.Forms.TextBox()
        Me.Corrected = New System.Windows.Forms.TextBox()
        Me.Void = New System.Windows.Forms.TextBox()
        Me.Frame1_1 = New System.Windows.Forms.GroupBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.IDRECIPIENT_1 = New System.Windows.Forms.TextBox()
        Me.IDFILER_1 = New System.Windows.Forms.TextBox()
        Me.EFILE_1 = New System.Windows.Forms.TextBox()
        Me.IDFORM_1 = New System.Windows.Forms.TextBox()
        Me.FederalIncomeTaxWithheld_1 = New System.Windows.Forms.TextBox()
        Me.StateDistribution1_1 = New System.Windows.Forms.TextBox()
        Me.LocalDistribution1_1 = New System.Windows.Forms.TextBox()
        Me.LocalTaxWithheld1_1 = New System.Windows.Forms.TextBox()
        Me.StateTaxWithheld1_1 = New System.Windows.Forms.TextBox()
        Me.TotalEmployeeContributions_1 = New System.Windows.Forms.TextBox()
        Me.StateDistribution_1 = New System.Windows.Forms.TextBox()
        Me.LocalDistribution_1 = New System.Windows.Forms.TextBox()
        Me.LocalTaxWithheld_1 = New System.Windows.Forms.TextBox()
        Me.StateTaxWithheld_1 = New System.Windows.Forms.TextBox()
        Me.Other_1 = New System.Windows.Forms.TextBox()
        Me.NetUnrealizedAppreciationInEmployerOfSecurities_1 = New System.Windows.Forms.TextBox()
        Me.EmployeeContributions_1 = New System.Windows.Forms.TextBox()
        Me.CapitalGain_1 = New System.Windows.Forms.TextBox()
        Me.NameOfLocality1_1 = New System.Windows.Forms.TextBox()
        Me.YourPercentageOfTotalDistribution_1 = New System.Windows.Forms.TextBox()
        Me.Rothcontrib_1 = New System.Windows.Forms.TextBox()
        Me.StateNo_1 = New System.Windows.Forms.TextBox()
        Me.StateNo1_1 = New System.Windows.Forms.TextBox()
        Me.NameOfLocality_1 = New System.Windows.Forms.TextBox()
        Me.TaxableAmount_1 = New System.Windows.Forms.TextBox()
        Me.GrossDistribution_1 = New System.Windows.Forms.TextBox()
        Me.FilerIdentificationNumber_1 = New System.Windows.Forms.TextBox()
        Me.RecipientSocialSecurityNumber_1 = New System.Windows.Forms.TextBox()
        Me.RecipientStreetAddress1_1 = New System.Windows.Forms.TextBox()
        Me.RecipientStreetAddress_1 = New System.Windows.Forms.TextBox()
        Me.RecipientName1_1 = New System.Windows.Forms.TextBox()
        Me.RecipientName_1 = New System.Windows.Forms.TextBox()
        Me.AccountNumber_1 = New System.Windows.Forms.TextBox()
        Me.RecipientCityStateZipcode_1 = New System.Windows.Forms.TextBox()
        Me.FilerName_1 = New System.Windows.Forms.TextBox()
        Me.FilerTelephone_1 = New System.Windows.Forms.TextBox()
        Me.FilerCityStateZipcode_1 = New System.Windows.Forms.TextBox()
        Me.FilerStreetAddress1_1 = New System.Windows.Forms.TextBox()
        Me.FilerStreetAddress_1 = New System.Windows.Forms.TextBox()
        Me.DistributionCodes_1 = New System.Windows.Forms.TextBox()
        Me.TotalDistribution_1 = New System.Windows.Forms.TextBox()
        Me.DistributionCode_1 = New System.Windows.Forms.TextBox()
        Me.TaxableAmountNotDetermined_1 = New System.Windows.Forms.TextBox()
        Me.Corrected_1 = New System.Windows.Forms.TextBox()
        Me.Void_1 = New System.Windows.Forms.TextBox()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Frame1.SuspendLayout()
        Me.Frame1_1.SuspendLayout()
        Me.SuspendLayout()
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
        Me.closeform.Location = New System.Drawing.Point(473, 515)
        Me.closeform.Name = "closeform"
        Me.closeform.Size = New System.Drawing.Size(79, 32)
        Me.closeform.TabIndex = 4
        Me.closeform.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.closeform.UseVisualStyleBackColor = False
        '
        'bt_close
        '
        Me.bt_close.BackColor = System.Drawing.Color.Transparent
        Me.bt_close.BackgroundImage = CType(resources.GetObject("bt_close.BackgroundImage"), System.Drawing.Image)
        Me.bt_close.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.bt_close.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.bt_close.ForeColor = System.Drawing.Color.Transparent
        Me.bt_close.Location = New System.Drawing.Point(708, 1)
        Me.bt_close.Name = "bt_close"
        Me.bt_close.Size = New System.Drawing.Size(29, 28)
        Me.bt_close.TabIndex = 69
        Me.bt_close.UseVisualStyleBackColor = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(-3, -4)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(740, 28)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 70
        Me.PictureBox1.TabStop = False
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
        Me.Reset.Location = New System.Drawing.Point(328, 515)
        Me.Reset.Name = "Reset"
        Me.Reset.Size = New System.Drawing.Size(79, 32)
        Me.Reset.TabIndex = 3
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
        Me.Save.Location = New System.Drawing.Point(192, 515)
        Me.Save.Name = "Save"
        Me.Save.Size = New System.Drawing.Size(79, 32)
        Me.Save.TabIndex = 2
        Me.Save.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Save.UseVisualStyleBackColor = False
        '
        'Frame1
        '
        Me.Frame1.BackgroundImage = CType(resources.GetObject("Frame1.BackgroundImage"), System.Drawing.Image)
        Me.Frame1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Frame1.Controls.Add(Me.LabelCurrentYear)
        Me.Frame1.Controls.Add(Me.IDRECIPIENT)
        Me.Frame1.Controls.Add(Me.IDFILER)
        Me.Frame1.Controls.Add(Me.EFILE)
        Me.Frame1.Controls.Add(Me.IDFORM)
        Me.Frame1.Controls.Add(Me.FederalIncomeTaxWithheld)
        Me.Frame1.Controls.Add(Me.StateDistribution1)
        Me.Frame1.Controls.Add(Me.LocalDistribution1)
        Me.Frame1.Controls.Add(Me.LocalTaxWithheld1)
        Me.Frame1.Controls.Add(Me.StateTaxWithheld1)
        Me.Frame1.Controls.Add(Me.TotalEmployeeContributions)
        Me.Frame1.Controls.Add(Me.StateDistribution)
        Me.Frame1.Controls.Add(Me.LocalDistribution)
        Me.Frame1.Controls.Add(Me.LocalTaxWithheld)
        Me.Frame1.Controls.Add(Me.StateTaxWithheld)
        Me.Frame1.Controls.Add(Me.Other)
        Me.Frame1.Controls.Add(Me.NetUnrealizedAppreciationInEmployerOfSecurities)
        Me.Frame1.Controls.Add(Me.EmployeeContributions)
        Me.Frame1.Controls.Add(Me.CapitalGain)
        Me.Frame1.Controls.Add(Me.NameOfLocality1)
        Me.Frame1.Controls.Add(Me.YourPercentageOfTotalDistribution)
        Me.Frame1.Controls.Add(Me.Rothcontrib)
        Me.Frame1.Controls.Add(Me.StateNo)
        Me.Frame1.Controls.Add(Me.StateNo1)
        Me.Frame1.Controls.Add(Me.NameOfLocality)
        Me.Frame1.Controls.Add(Me.TaxableAmount)
        Me.Frame1.Controls.Add(Me.GrossDistribution)
        Me.Frame1.Controls.Add(Me.FilerIdentificationNumber)
        Me.Frame1.Controls.Add(Me.RecipientSocialSecurityNumber)
        Me.Frame1.Controls.Add(Me.RecipientStreetAddress1)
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
        Me.Frame1.Controls.Add(Me.DistributionCodes)
        Me.Frame1.Controls.Add(Me.TotalDistribution)
        Me.Frame1.Controls.Add(Me.DistributionCode)
        Me.Frame1.Controls.Add(Me.TaxableAmountNotDetermined)
        Me.Frame1.Controls.Add(Me.Corrected)
        Me.Frame1.Controls.Add(Me.Void)
        Me.Frame1.Font = New System.Drawing.Font("Courier New", 1.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame1.Location = New System.Drawing.Point(-3, 20)
        Me.Frame1.Name = "Frame1"
        Me.Frame1.Size = New System.Drawing.Size(740, 486)
        Me.Frame1.TabIndex = 1
        Me.Frame1.TabStop = False
        '
        'LabelCurrentYear
        '
        Me.LabelCurrentYear.AutoSize = True
        Me.LabelCurrentYear.BackColor = System.Drawing.Color.Transparent
        Me.LabelCurrentYear.Font = New System.Drawing.Font("Times New Roman", 22.0!, System.Drawing.FontStyle.Bold)
        Me.LabelCurrentYear.ForeColor = System.Drawing.Color.Crimson
        Me.LabelCurrentYear.Location = New System.Drawing.Point(490, 54)
        Me.LabelCurrentYear.Name = "LabelCurrentYear"
        Me.LabelCurrentYear.Size = New System.Drawing.Size(75, 35)
        Me.LabelCurrentYear.TabIndex = 41
        Me.LabelCurrentYear.Text = "2010"
        '
        'IDRECIPIENT
        '
        Me.IDRECIPIENT.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IDRECIPIENT.ForeColor = System.Drawing.Color.Blue
        Me.IDRECIPIENT.Location = New System.Drawing.Point(713, 13)
        Me.IDRECIPIENT.Multiline = True
        Me.IDRECIPIENT.Name = "IDRECIPIENT"
        Me.IDRECIPIENT.ReadOnly = True
        Me.IDRECIPIENT.Size = New System.Drawing.Size(21, 10)
        Me.IDRECIPIENT.TabIndex = 46
        Me.IDRECIPIENT.Visible = False
        '
        'IDFILER
        '
        Me.IDFILER.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IDFILER.ForeColor = System.Drawing.Color.Blue
        Me.IDFILER.Location = New System.Drawing.Point(713, 10)
        Me.IDFILER.Multiline = True
        Me.IDFILER.Name = "IDFILER"
        Me.IDFILER.ReadOnly = True
        Me.IDFILER.Size = New System.Drawing.Size(21, 10)
        Me.IDFILER.TabIndex = 47
        Me.IDFILER.Visible = False
        '
        'EFILE
        '
        Me.EFILE.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EFILE.ForeColor = System.Drawing.Color.Blue
        Me.EFILE.Location = New System.Drawing.Point(718, 13)
        Me.EFILE.Multiline = True
        Me.EFILE.Name = "EFILE"
        Me.EFILE.Size = New System.Drawing.Size(16, 10)
        Me.EFILE.TabIndex = 44
        Me.EFILE.Visible = False
        '
        'IDFORM
        '
        Me.IDFORM.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IDFORM.ForeColor = System.Drawing.Color.Blue
        Me.IDFORM.Location = New System.Drawing.Point(718, 13)
        Me.IDFORM.Multiline = True
        Me.IDFORM.Name = "IDFORM"
        Me.IDFORM.ReadOnly = True
        Me.IDFORM.Size = New System.Drawing.Size(19, 10)
        Me.IDFORM.TabIndex = 45
        Me.IDFORM.Visible = False
        '
        'FederalIncomeTaxWithheld
        '
        Me.FederalIncomeTaxWithheld.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FederalIncomeTaxWithheld.BackColor = System.Drawing.Color.Gainsboro
        Me.FederalIncomeTaxWithheld.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FederalIncomeTaxWithheld.Font = New System.Drawing.Font("Courier New", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FederalIncomeTaxWithheld.ForeColor = System.Drawing.Color.Blue
        Me.FederalIncomeTaxWithheld.Location = New System.Drawing.Point(514, 199)
        Me.FederalIncomeTaxWithheld.Name = "FederalIncomeTaxWithheld"
        Me.FederalIncomeTaxWithheld.Size = New System.Drawing.Size(105, 17)
        Me.FederalIncomeTaxWithheld.TabIndex = 7
        Me.FederalIncomeTaxWithheld.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'StateDistribution1
        '
        Me.StateDistribution1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.StateDistribution1.BackColor = System.Drawing.Color.Gainsboro
        Me.StateDistribution1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.StateDistribution1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StateDistribution1.ForeColor = System.Drawing.Color.Blue
        Me.StateDistribution1.Location = New System.Drawing.Point(637, 395)
        Me.StateDistribution1.Name = "StateDistribution1"
        Me.StateDistribution1.Size = New System.Drawing.Size(92, 15)
        Me.StateDistribution1.TabIndex = 20
        Me.StateDistribution1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LocalDistribution1
        '
        Me.LocalDistribution1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LocalDistribution1.BackColor = System.Drawing.Color.Gainsboro
        Me.LocalDistribution1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.LocalDistribution1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LocalDistribution1.ForeColor = System.Drawing.Color.Blue
        Me.LocalDistribution1.Location = New System.Drawing.Point(637, 443)
        Me.LocalDistribution1.Name = "LocalDistribution1"
        Me.LocalDistribution1.Size = New System.Drawing.Size(92, 15)
        Me.LocalDistribution1.TabIndex = 26
        Me.LocalDistribution1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LocalTaxWithheld1
        '
        Me.LocalTaxWithheld1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LocalTaxWithheld1.BackColor = System.Drawing.Color.Gainsboro
        Me.LocalTaxWithheld1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.LocalTaxWithheld1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LocalTaxWithheld1.ForeColor = System.Drawing.Color.Blue
        Me.LocalTaxWithheld1.Location = New System.Drawing.Point(372, 443)
        Me.LocalTaxWithheld1.Name = "LocalTaxWithheld1"
        Me.LocalTaxWithheld1.Size = New System.Drawing.Size(113, 15)
        Me.LocalTaxWithheld1.TabIndex = 24
        Me.LocalTaxWithheld1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'StateTaxWithheld1
        '
        Me.StateTaxWithheld1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.StateTaxWithheld1.BackColor = System.Drawing.Color.Gainsboro
        Me.StateTaxWithheld1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.StateTaxWithheld1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StateTaxWithheld1.ForeColor = System.Drawing.Color.Blue
        Me.StateTaxWithheld1.Location = New System.Drawing.Point(371, 395)
        Me.StateTaxWithheld1.Name = "StateTaxWithheld1"
        Me.StateTaxWithheld1.Size = New System.Drawing.Size(113, 15)
        Me.StateTaxWithheld1.TabIndex = 18
        Me.StateTaxWithheld1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TotalEmployeeContributions
        '
        Me.TotalEmployeeContributions.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TotalEmployeeContributions.BackColor = System.Drawing.Color.Gainsboro
        Me.TotalEmployeeContributions.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TotalEmployeeContributions.Font = New System.Drawing.Font("Courier New", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalEmployeeContributions.ForeColor = System.Drawing.Color.Blue
        Me.TotalEmployeeContributions.Location = New System.Drawing.Point(506, 344)
        Me.TotalEmployeeContributions.Name = "TotalEmployeeContributions"
        Me.TotalEmployeeContributions.Size = New System.Drawing.Size(113, 17)
        Me.TotalEmployeeContributions.TabIndex = 14
        '
        'StateDistribution
        '
        Me.StateDistribution.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.StateDistribution.BackColor = System.Drawing.Color.Gainsboro
        Me.StateDistribution.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.StateDistribution.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StateDistribution.ForeColor = System.Drawing.Color.Blue
        Me.StateDistribution.Location = New System.Drawing.Point(637, 379)
        Me.StateDistribution.Name = "StateDistribution"
        Me.StateDistribution.Size = New System.Drawing.Size(92, 15)
        Me.StateDistribution.TabIndex = 17
        Me.StateDistribution.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LocalDistribution
        '
        Me.LocalDistribution.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LocalDistribution.BackColor = System.Drawing.Color.Gainsboro
        Me.LocalDistribution.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.LocalDistribution.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LocalDistribution.ForeColor = System.Drawing.Color.Blue
        Me.LocalDistribution.Location = New System.Drawing.Point(637, 427)
        Me.LocalDistribution.Name = "LocalDistribution"
        Me.LocalDistribution.Size = New System.Drawing.Size(92, 15)
        Me.LocalDistribution.TabIndex = 23
        Me.LocalDistribution.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LocalTaxWithheld
        '
        Me.LocalTaxWithheld.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LocalTaxWithheld.BackColor = System.Drawing.Color.Gainsboro
        Me.LocalTaxWithheld.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.LocalTaxWithheld.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LocalTaxWithheld.ForeColor = System.Drawing.Color.Blue
        Me.LocalTaxWithheld.Location = New System.Drawing.Point(372, 427)
        Me.LocalTaxWithheld.Name = "LocalTaxWithheld"
        Me.LocalTaxWithheld.Size = New System.Drawing.Size(113, 15)
        Me.LocalTaxWithheld.TabIndex = 21
        Me.LocalTaxWithheld.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'StateTaxWithheld
        '
        Me.StateTaxWithheld.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.StateTaxWithheld.BackColor = System.Drawing.Color.Gainsboro
        Me.StateTaxWithheld.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.StateTaxWithheld.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StateTaxWithheld.ForeColor = System.Drawing.Color.Blue
        Me.StateTaxWithheld.Location = New System.Drawing.Point(371, 379)
        Me.StateTaxWithheld.Name = "StateTaxWithheld"
        Me.StateTaxWithheld.Size = New System.Drawing.Size(113, 15)
        Me.StateTaxWithheld.TabIndex = 15
        Me.StateTaxWithheld.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Other
        '
        Me.Other.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Other.BackColor = System.Drawing.Color.Gainsboro
        Me.Other.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Other.Font = New System.Drawing.Font("Courier New", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Other.ForeColor = System.Drawing.Color.Blue
        Me.Other.Location = New System.Drawing.Point(506, 312)
        Me.Other.Name = "Other"
        Me.Other.Size = New System.Drawing.Size(73, 17)
        Me.Other.TabIndex = 12
        Me.Other.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NetUnrealizedAppreciationInEmployerOfSecurities
        '
        Me.NetUnrealizedAppreciationInEmployerOfSecurities.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NetUnrealizedAppreciationInEmployerOfSecurities.BackColor = System.Drawing.Color.Gainsboro
        Me.NetUnrealizedAppreciationInEmployerOfSecurities.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.NetUnrealizedAppreciationInEmployerOfSecurities.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NetUnrealizedAppreciationInEmployerOfSecurities.ForeColor = System.Drawing.Color.Blue
        Me.NetUnrealizedAppreciationInEmployerOfSecurities.Location = New System.Drawing.Point(506, 265)
        Me.NetUnrealizedAppreciationInEmployerOfSecurities.Name = "NetUnrealizedAppreciationInEmployerOfSecurities"
        Me.NetUnrealizedAppreciationInEmployerOfSecurities.Size = New System.Drawing.Size(113, 15)
        Me.NetUnrealizedAppreciationInEmployerOfSecurities.TabIndex = 9
        Me.NetUnrealizedAppreciationInEmployerOfSecurities.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'EmployeeContributions
        '
        Me.EmployeeContributions.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EmployeeContributions.BackColor = System.Drawing.Color.Gainsboro
        Me.EmployeeContributions.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.EmployeeContributions.Font = New System.Drawing.Font("Courier New", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EmployeeContributions.ForeColor = System.Drawing.Color.Blue
        Me.EmployeeContributions.Location = New System.Drawing.Point(370, 263)
        Me.EmployeeContributions.Name = "EmployeeContributions"
        Me.EmployeeContributions.Size = New System.Drawing.Size(113, 17)
        Me.EmployeeContributions.TabIndex = 8
        Me.EmployeeContributions.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'CapitalGain
        '
        Me.CapitalGain.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CapitalGain.BackColor = System.Drawing.Color.Gainsboro
        Me.CapitalGain.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.CapitalGain.Font = New System.Drawing.Font("Courier New", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CapitalGain.ForeColor = System.Drawing.Color.Blue
        Me.CapitalGain.Location = New System.Drawing.Point(369, 199)
        Me.CapitalGain.Name = "CapitalGain"
        Me.CapitalGain.Size = New System.Drawing.Size(113, 17)
        Me.CapitalGain.TabIndex = 6
        Me.CapitalGain.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NameOfLocality1
        '
        Me.NameOfLocality1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NameOfLocality1.BackColor = System.Drawing.Color.Gainsboro
        Me.NameOfLocality1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.NameOfLocality1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NameOfLocality1.ForeColor = System.Drawing.Color.Blue
        Me.NameOfLocality1.Location = New System.Drawing.Point(492, 443)
        Me.NameOfLocality1.Name = "NameOfLocality1"
        Me.NameOfLocality1.Size = New System.Drawing.Size(127, 15)
        Me.NameOfLocality1.TabIndex = 25
        '
        'YourPercentageOfTotalDistribution
        '
        Me.YourPercentageOfTotalDistribution.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.YourPercentageOfTotalDistribution.BackColor = System.Drawing.Color.Gainsboro
        Me.YourPercentageOfTotalDistribution.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.YourPercentageOfTotalDistribution.Font = New System.Drawing.Font("Courier New", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.YourPercentageOfTotalDistribution.ForeColor = System.Drawing.Color.Blue
        Me.YourPercentageOfTotalDistribution.Location = New System.Drawing.Point(426, 344)
        Me.YourPercentageOfTotalDistribution.Name = "YourPercentageOfTotalDistribution"
        Me.YourPercentageOfTotalDistribution.Size = New System.Drawing.Size(38, 17)
        Me.YourPercentageOfTotalDistribution.TabIndex = 13
        '
        'Rothcontrib
        '
        Me.Rothcontrib.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Rothcontrib.BackColor = System.Drawing.Color.Gainsboro
        Me.Rothcontrib.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Rothcontrib.Font = New System.Drawing.Font("Courier New", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Rothcontrib.ForeColor = System.Drawing.Color.Blue
        Me.Rothcontrib.Location = New System.Drawing.Point(194, 391)
        Me.Rothcontrib.Name = "Rothcontrib"
        Me.Rothcontrib.Size = New System.Drawing.Size(147, 17)
        Me.Rothcontrib.TabIndex = 27
        '
        'StateNo
        '
        Me.StateNo.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.StateNo.BackColor = System.Drawing.Color.Gainsboro
        Me.StateNo.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.StateNo.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StateNo.ForeColor = System.Drawing.Color.Blue
        Me.StateNo.Location = New System.Drawing.Point(490, 379)
        Me.StateNo.Name = "StateNo"
        Me.StateNo.Size = New System.Drawing.Size(127, 15)
        Me.StateNo.TabIndex = 16
        '
        'StateNo1
        '
        Me.StateNo1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.StateNo1.BackColor = System.Drawing.Color.Gainsboro
        Me.StateNo1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.StateNo1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StateNo1.ForeColor = System.Drawing.Color.Blue
        Me.StateNo1.Location = New System.Drawing.Point(490, 395)
        Me.StateNo1.Name = "StateNo1"
        Me.StateNo1.Size = New System.Drawing.Size(127, 15)
        Me.StateNo1.TabIndex = 19
        '
        'NameOfLocality
        '
        Me.NameOfLocality.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NameOfLocality.BackColor = System.Drawing.Color.Gainsboro
        Me.NameOfLocality.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.NameOfLocality.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NameOfLocality.ForeColor = System.Drawing.Color.Blue
        Me.NameOfLocality.Location = New System.Drawing.Point(492, 427)
        Me.NameOfLocality.Name = "NameOfLocality"
        Me.NameOfLocality.Size = New System.Drawing.Size(127, 15)
        Me.NameOfLocality.TabIndex = 22
        '
        'TaxableAmount
        '
        Me.TaxableAmount.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TaxableAmount.BackColor = System.Drawing.Color.Gainsboro
        Me.TaxableAmount.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TaxableAmount.Font = New System.Drawing.Font("Courier New", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TaxableAmount.ForeColor = System.Drawing.Color.Blue
        Me.TaxableAmount.Location = New System.Drawing.Point(370, 103)
        Me.TaxableAmount.Name = "TaxableAmount"
        Me.TaxableAmount.Size = New System.Drawing.Size(115, 17)
        Me.TaxableAmount.TabIndex = 3
        Me.TaxableAmount.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'GrossDistribution
        '
        Me.GrossDistribution.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GrossDistribution.BackColor = System.Drawing.Color.Gainsboro
        Me.GrossDistribution.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.GrossDistribution.Font = New System.Drawing.Font("Courier New", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GrossDistribution.ForeColor = System.Drawing.Color.Blue
        Me.GrossDistribution.Location = New System.Drawing.Point(370, 54)
        Me.GrossDistribution.Name = "GrossDistribution"
        Me.GrossDistribution.Size = New System.Drawing.Size(115, 17)
        Me.GrossDistribution.TabIndex = 2
        Me.GrossDistribution.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'FilerIdentificationNumber
        '
        Me.FilerIdentificationNumber.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FilerIdentificationNumber.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.FilerIdentificationNumber.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FilerIdentificationNumber.Font = New System.Drawing.Font("Courier New", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FilerIdentificationNumber.ForeColor = System.Drawing.Color.Blue
        Me.FilerIdentificationNumber.Location = New System.Drawing.Point(31, 193)
        Me.FilerIdentificationNumber.Name = "FilerIdentificationNumber"
        Me.FilerIdentificationNumber.ReadOnly = True
        Me.FilerIdentificationNumber.Size = New System.Drawing.Size(146, 17)
        Me.FilerIdentificationNumber.TabIndex = 34
        '
        'RecipientSocialSecurityNumber
        '
        Me.RecipientSocialSecurityNumber.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RecipientSocialSecurityNumber.BackColor = System.Drawing.Color.Gainsboro
        Me.RecipientSocialSecurityNumber.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RecipientSocialSecurityNumber.Font = New System.Drawing.Font("Courier New", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecipientSocialSecurityNumber.ForeColor = System.Drawing.Color.Blue
        Me.RecipientSocialSecurityNumber.Location = New System.Drawing.Point(195, 193)
        Me.RecipientSocialSecurityNumber.Name = "RecipientSocialSecurityNumber"
        Me.RecipientSocialSecurityNumber.ReadOnly = True
        Me.RecipientSocialSecurityNumber.Size = New System.Drawing.Size(145, 17)
        Me.RecipientSocialSecurityNumber.TabIndex = 35
        '
        'RecipientStreetAddress1
        '
        Me.RecipientStreetAddress1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RecipientStreetAddress1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RecipientStreetAddress1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RecipientStreetAddress1.Font = New System.Drawing.Font("Courier New", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecipientStreetAddress1.ForeColor = System.Drawing.Color.Blue
        Me.RecipientStreetAddress1.Location = New System.Drawing.Point(26, 312)
        Me.RecipientStreetAddress1.Name = "RecipientStreetAddress1"
        Me.RecipientStreetAddress1.ReadOnly = True
        Me.RecipientStreetAddress1.Size = New System.Drawing.Size(315, 17)
        Me.RecipientStreetAddress1.TabIndex = 39
        '
        'RecipientStreetAddress
        '
        Me.RecipientStreetAddress.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RecipientStreetAddress.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RecipientStreetAddress.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RecipientStreetAddress.Font = New System.Drawing.Font("Courier New", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecipientStreetAddress.ForeColor = System.Drawing.Color.Blue
        Me.RecipientStreetAddress.Location = New System.Drawing.Point(26, 295)
        Me.RecipientStreetAddress.Name = "RecipientStreetAddress"
        Me.RecipientStreetAddress.ReadOnly = True
        Me.RecipientStreetAddress.Size = New System.Drawing.Size(315, 17)
        Me.RecipientStreetAddress.TabIndex = 38
        '
        'RecipientName1
        '
        Me.RecipientName1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RecipientName1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RecipientName1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RecipientName1.Font = New System.Drawing.Font("Courier New", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecipientName1.ForeColor = System.Drawing.Color.Blue
        Me.RecipientName1.Location = New System.Drawing.Point(26, 249)
        Me.RecipientName1.Name = "RecipientName1"
        Me.RecipientName1.ReadOnly = True
        Me.RecipientName1.Size = New System.Drawing.Size(311, 17)
        Me.RecipientName1.TabIndex = 37
        '
        'RecipientName
        '
        Me.RecipientName.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RecipientName.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RecipientName.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RecipientName.Font = New System.Drawing.Font("Courier New", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecipientName.ForeColor = System.Drawing.Color.Blue
        Me.RecipientName.Location = New System.Drawing.Point(26, 231)
        Me.RecipientName.Name = "RecipientName"
        Me.RecipientName.ReadOnly = True
        Me.RecipientName.Size = New System.Drawing.Size(311, 17)
        Me.RecipientName.TabIndex = 36
        '
        'AccountNumber
        '
        Me.AccountNumber.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.AccountNumber.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.AccountNumber.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.AccountNumber.Font = New System.Drawing.Font("Courier New", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AccountNumber.ForeColor = System.Drawing.Color.Blue
        Me.AccountNumber.Location = New System.Drawing.Point(26, 441)
        Me.AccountNumber.Name = "AccountNumber"
        Me.AccountNumber.Size = New System.Drawing.Size(315, 17)
        Me.AccountNumber.TabIndex = 28
        '
        'RecipientCityStateZipcode
        '
        Me.RecipientCityStateZipcode.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RecipientCityStateZipcode.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RecipientCityStateZipcode.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RecipientCityStateZipcode.Font = New System.Drawing.Font("Courier New", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecipientCityStateZipcode.ForeColor = System.Drawing.Color.Blue
        Me.RecipientCityStateZipcode.Location = New System.Drawing.Point(26, 344)
        Me.RecipientCityStateZipcode.Name = "RecipientCityStateZipcode"
        Me.RecipientCityStateZipcode.ReadOnly = True
        Me.RecipientCityStateZipcode.Size = New System.Drawing.Size(315, 17)
        Me.RecipientCityStateZipcode.TabIndex = 40
        '
        'FilerName
        '
        Me.FilerName.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FilerName.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.FilerName.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FilerName.Font = New System.Drawing.Font("Courier New", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FilerName.ForeColor = System.Drawing.Color.Blue
        Me.FilerName.Location = New System.Drawing.Point(29, 41)
        Me.FilerName.Name = "FilerName"
        Me.FilerName.ReadOnly = True
        Me.FilerName.Size = New System.Drawing.Size(314, 17)
        Me.FilerName.TabIndex = 29
        '
        'FilerTelephone
        '
        Me.FilerTelephone.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FilerTelephone.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.FilerTelephone.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FilerTelephone.Font = New System.Drawing.Font("Courier New", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FilerTelephone.ForeColor = System.Drawing.Color.Blue
        Me.FilerTelephone.Location = New System.Drawing.Point(29, 109)
        Me.FilerTelephone.Name = "FilerTelephone"
        Me.FilerTelephone.ReadOnly = True
        Me.FilerTelephone.Size = New System.Drawing.Size(314, 17)
        Me.FilerTelephone.TabIndex = 33
        '
        'FilerCityStateZipcode
        '
        Me.FilerCityStateZipcode.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FilerCityStateZipcode.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.FilerCityStateZipcode.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FilerCityStateZipcode.Font = New System.Drawing.Font("Courier New", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FilerCityStateZipcode.ForeColor = System.Drawing.Color.Blue
        Me.FilerCityStateZipcode.Location = New System.Drawing.Point(29, 92)
        Me.FilerCityStateZipcode.Name = "FilerCityStateZipcode"
        Me.FilerCityStateZipcode.ReadOnly = True
        Me.FilerCityStateZipcode.Size = New System.Drawing.Size(314, 17)
        Me.FilerCityStateZipcode.TabIndex = 32
        '
        'FilerStreetAddress1
        '
        Me.FilerStreetAddress1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FilerStreetAddress1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.FilerStreetAddress1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FilerStreetAddress1.Font = New System.Drawing.Font("Courier New", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FilerStreetAddress1.ForeColor = System.Drawing.Color.Blue
        Me.FilerStreetAddress1.Location = New System.Drawing.Point(29, 75)
        Me.FilerStreetAddress1.Name = "FilerStreetAddress1"
        Me.FilerStreetAddress1.ReadOnly = True
        Me.FilerStreetAddress1.Size = New System.Drawing.Size(314, 17)
        Me.FilerStreetAddress1.TabIndex = 31
        '
        'FilerStreetAddress
        '
        Me.FilerStreetAddress.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FilerStreetAddress.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.FilerStreetAddress.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FilerStreetAddress.Font = New System.Drawing.Font("Courier New", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FilerStreetAddress.ForeColor = System.Drawing.Color.Blue
        Me.FilerStreetAddress.Location = New System.Drawing.Point(29, 58)
        Me.FilerStreetAddress.Name = "FilerStreetAddress"
        Me.FilerStreetAddress.ReadOnly = True
        Me.FilerStreetAddress.Size = New System.Drawing.Size(314, 17)
        Me.FilerStreetAddress.TabIndex = 30
        '
        'DistributionCodes
        '
        Me.DistributionCodes.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.DistributionCodes.Font = New System.Drawing.Font("Courier New", 7.87!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DistributionCodes.ForeColor = System.Drawing.Color.Blue
        Me.DistributionCodes.Location = New System.Drawing.Point(460, 313)
        Me.DistributionCodes.MaxLength = 1
        Me.DistributionCodes.Multiline = True
        Me.DistributionCodes.Name = "DistributionCodes"
        Me.DistributionCodes.Size = New System.Drawing.Size(17, 15)
        Me.DistributionCodes.TabIndex = 11
        Me.DistributionCodes.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TotalDistribution
        '
        Me.TotalDistribution.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.TotalDistribution.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TotalDistribution.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalDistribution.ForeColor = System.Drawing.Color.Blue
        Me.TotalDistribution.Location = New System.Drawing.Point(588, 130)
        Me.TotalDistribution.MaxLength = 1
        Me.TotalDistribution.Multiline = True
        Me.TotalDistribution.Name = "TotalDistribution"
        Me.TotalDistribution.Size = New System.Drawing.Size(20, 20)
        Me.TotalDistribution.TabIndex = 5
        Me.TotalDistribution.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DistributionCode
        '
        Me.DistributionCode.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.DistributionCode.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.DistributionCode.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DistributionCode.ForeColor = System.Drawing.Color.Blue
        Me.DistributionCode.Location = New System.Drawing.Point(423, 305)
        Me.DistributionCode.MaxLength = 1
        Me.DistributionCode.Name = "DistributionCode"
        Me.DistributionCode.Size = New System.Drawing.Size(20, 24)
        Me.DistributionCode.TabIndex = 10
        Me.DistributionCode.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TaxableAmountNotDetermined
        '
        Me.TaxableAmountNotDetermined.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.TaxableAmountNotDetermined.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TaxableAmountNotDetermined.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TaxableAmountNotDetermined.ForeColor = System.Drawing.Color.Blue
        Me.TaxableAmountNotDetermined.Location = New System.Drawing.Point(455, 130)
        Me.TaxableAmountNotDetermined.MaxLength = 1
        Me.TaxableAmountNotDetermined.Multiline = True
        Me.TaxableAmountNotDetermined.Name = "TaxableAmountNotDetermined"
        Me.TaxableAmountNotDetermined.Size = New System.Drawing.Size(20, 20)
        Me.TaxableAmountNotDetermined.TabIndex = 4
        Me.TaxableAmountNotDetermined.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Corrected
        '
        Me.Corrected.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Corrected.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.Corrected.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Corrected.ForeColor = System.Drawing.Color.Blue
        Me.Corrected.Location = New System.Drawing.Point(278, 3)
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
        Me.Void.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.Void.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Void.ForeColor = System.Drawing.Color.Blue
        Me.Void.Location = New System.Drawing.Point(201, 3)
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
        Me.Frame1_1.Controls.Add(Me.IDRECIPIENT_1)
        Me.Frame1_1.Controls.Add(Me.IDFILER_1)
        Me.Frame1_1.Controls.Add(Me.EFILE_1)
        Me.Frame1_1.Controls.Add(Me.IDFORM_1)
        Me.Frame1_1.Controls.Add(Me.FederalIncomeTaxWithheld_1)
        Me.Frame1_1.Controls.Add(Me.StateDistribution1_1)
        Me.Frame1_1.Controls.Add(Me.LocalDistribution1_1)
        Me.Frame1_1.Controls.Add(Me.LocalTaxWithheld1_1)
        Me.Frame1_1.Controls.Add(Me.StateTaxWithheld1_1)
        Me.Frame1_1.Controls.Add(Me.TotalEmployeeContributions_1)
        Me.Frame1_1.Controls.Add(Me.StateDistribution_1)
        Me.Frame1_1.Controls.Add(Me.LocalDistribution_1)
        Me.Frame1_1.Controls.Add(Me.LocalTaxWithheld_1)
        Me.Frame1_1.Controls.Add(Me.StateTaxWithheld_1)
        Me.Frame1_1.Controls.Add(Me.Other_1)
        Me.Frame1_1.Controls.Add(Me.NetUnrealizedAppreciationInEmployerOfSecurities_1)
        Me.Frame1_1.Controls.Add(Me.EmployeeContributions_1)
        Me.Frame1_1.Controls.Add(Me.CapitalGain_1)
        Me.Frame1_1.Controls.Add(Me.NameOfLocality1_1)
        Me.Frame1_1.Controls.Add(Me.YourPercentageOfTotalDistribution_1)
        Me.Frame1_1.Controls.Add(Me.Rothcontrib_1)
        Me.Frame1_1.Controls.Add(Me.StateNo_1)
        Me.Frame1_1.Controls.Add(Me.StateNo1_1)
        Me.Frame1_1.Controls.Add(Me.NameOfLocality_1)
        Me.Frame1_1.Controls.Add(Me.TaxableAmount_1)
        Me.Frame1_1.Controls.Add(Me.GrossDistribution_1)
        Me.Frame1_1.Controls.Add(Me.FilerIdentificationNumber_1)
        Me.Frame1_1.Controls.Add(Me.RecipientSocialSecurityNumber_1)
        Me.Frame1_1.Controls.Add(Me.RecipientStreetAddress1_1)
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
        Me.Frame1_1.Controls.Add(Me.DistributionCodes_1)
        Me.Frame1_1.Controls.Add(Me.TotalDistribution_1)
        Me.Frame1_1.Controls.Add(Me.DistributionCode_1)
        Me.Frame1_1.Controls.Add(Me.TaxableAmountNotDetermined_1)
        Me.Frame1_1.Controls.Add(Me.Corrected_1)
        Me.Frame1_1.Controls.Add(Me.Void_1)
        Me.Frame1_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame1_1.Location = New System.Drawing.Point(-3, 554)
        Me.Frame1_1.Name = "Frame1_1"
        Me.Frame1_1.Size = New System.Drawing.Size(740, 486)
        Me.Frame1_1.TabIndex = 71
        Me.Frame1_1.TabStop = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Times New Roman", 22.0!, System.Drawing.FontStyle.Bold)
        Me.Label1.ForeColor = System.Drawing.Color.Crimson
        Me.Label1.Location = New System.Drawing.Point(500, 54)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(75, 35)
        Me.Label1.TabIndex = 48
        Me.Label1.Text = "2010"
        '
        'IDRECIPIENT_1
        '
        Me.IDRECIPIENT_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IDRECIPIENT_1.ForeColor = System.Drawing.Color.Blue
        Me.IDRECIPIENT_1.Location = New System.Drawing.Point(686, 13)
        Me.IDRECIPIENT_1.Multiline = True
        Me.IDRECIPIENT_1.Name = "IDRECIPIENT_1"
        Me.IDRECIPIENT_1.ReadOnly = True
        Me.IDRECIPIENT_1.Size = New System.Drawing.Size(21, 10)
        Me.IDRECIPIENT_1.TabIndex = 46
        Me.IDRECIPIENT_1.Visible = False
        '
        'IDFILER_1
        '
        Me.IDFILER_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IDFILER_1.ForeColor = System.Drawing.Color.Blue
        Me.IDFILER_1.Location = New System.Drawing.Point(659, 13)
        Me.IDFILER_1.Multiline = True
        Me.IDFILER_1.Name = "IDFILER_1"
        Me.IDFILER_1.ReadOnly = True
        Me.IDFILER_1.Size = New System.Drawing.Size(21, 10)
        Me.IDFILER_1.TabIndex = 47
        Me.IDFILER_1.Visible = False
        '
        'EFILE_1
        '
        Me.EFILE_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EFILE_1.ForeColor = System.Drawing.Color.Blue
        Me.EFILE_1.Location = New System.Drawing.Point(637, 13)
        Me.EFILE_1.Multiline = True
        Me.EFILE_1.Name = "EFILE_1"
        Me.EFILE_1.Size = New System.Drawing.Size(16, 10)
        Me.EFILE_1.TabIndex = 44
        Me.EFILE_1.Visible = False
        '
        'IDFORM_1
        '
        Me.IDFORM_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IDFORM_1.ForeColor = System.Drawing.Color.Blue
        Me.IDFORM_1.Location = New System.Drawing.Point(718, 13)
        Me.IDFORM_1.Multiline = True
        Me.IDFORM_1.Name = "IDFORM_1"
        Me.IDFORM_1.ReadOnly = True
        Me.IDFORM_1.Size = New System.Drawing.Size(19, 10)
        Me.IDFORM_1.TabIndex = 45
        Me.IDFORM_1.Visible = False
        '
        'FederalIncomeTaxWithheld_1
        '
        Me.FederalIncomeTaxWithheld_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FederalIncomeTaxWithheld_1.BackColor = System.Drawing.Color.Gainsboro
        Me.FederalIncomeTaxWithheld_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FederalIncomeTaxWithheld_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FederalIncomeTaxWithheld_1.ForeColor = System.Drawing.Color.Blue
        Me.FederalIncomeTaxWithheld_1.Location = New System.Drawing.Point(514, 201)
        Me.FederalIncomeTaxWithheld_1.Name = "FederalIncomeTaxWithheld_1"
        Me.FederalIncomeTaxWithheld_1.Size = New System.Drawing.Size(105, 15)
        Me.FederalIncomeTaxWithheld_1.TabIndex = 7
        Me.FederalIncomeTaxWithheld_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'StateDistribution1_1
        '
        Me.StateDistribution1_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.StateDistribution1_1.BackColor = System.Drawing.Color.Gainsboro
        Me.StateDistribution1_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.StateDistribution1_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StateDistribution1_1.ForeColor = System.Drawing.Color.Blue
        Me.StateDistribution1_1.Location = New System.Drawing.Point(637, 395)
        Me.StateDistribution1_1.Name = "StateDistribution1_1"
        Me.StateDistribution1_1.Size = New System.Drawing.Size(92, 15)
        Me.StateDistribution1_1.TabIndex = 20
        Me.StateDistribution1_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LocalDistribution1_1
        '
        Me.LocalDistribution1_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LocalDistribution1_1.BackColor = System.Drawing.Color.Gainsboro
        Me.LocalDistribution1_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.LocalDistribution1_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LocalDistribution1_1.ForeColor = System.Drawing.Color.Blue
        Me.LocalDistribution1_1.Location = New System.Drawing.Point(637, 443)
        Me.LocalDistribution1_1.Name = "LocalDistribution1_1"
        Me.LocalDistribution1_1.Size = New System.Drawing.Size(92, 15)
        Me.LocalDistribution1_1.TabIndex = 26
        Me.LocalDistribution1_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LocalTaxWithheld1_1
        '
        Me.LocalTaxWithheld1_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LocalTaxWithheld1_1.BackColor = System.Drawing.Color.Gainsboro
        Me.LocalTaxWithheld1_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.LocalTaxWithheld1_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LocalTaxWithheld1_1.ForeColor = System.Drawing.Color.Blue
        Me.LocalTaxWithheld1_1.Location = New System.Drawing.Point(372, 443)
        Me.LocalTaxWithheld1_1.Name = "LocalTaxWithheld1_1"
        Me.LocalTaxWithheld1_1.Size = New System.Drawing.Size(113, 15)
        Me.LocalTaxWithheld1_1.TabIndex = 22
        Me.LocalTaxWithheld1_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'StateTaxWithheld1_1
        '
        Me.StateTaxWithheld1_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.StateTaxWithheld1_1.BackColor = System.Drawing.Color.Gainsboro
        Me.StateTaxWithheld1_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.StateTaxWithheld1_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StateTaxWithheld1_1.ForeColor = System.Drawing.Color.Blue
        Me.StateTaxWithheld1_1.Location = New System.Drawing.Point(371, 395)
        Me.StateTaxWithheld1_1.Name = "StateTaxWithheld1_1"
        Me.StateTaxWithheld1_1.Size = New System.Drawing.Size(113, 15)
        Me.StateTaxWithheld1_1.TabIndex = 16
        Me.StateTaxWithheld1_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TotalEmployeeContributions_1
        '
        Me.TotalEmployeeContributions_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TotalEmployeeContributions_1.BackColor = System.Drawing.Color.Gainsboro
        Me.TotalEmployeeContributions_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TotalEmployeeContributions_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalEmployeeContributions_1.ForeColor = System.Drawing.Color.Blue
        Me.TotalEmployeeContributions_1.Location = New System.Drawing.Point(506, 346)
        Me.TotalEmployeeContributions_1.Name = "TotalEmployeeContributions_1"
        Me.TotalEmployeeContributions_1.Size = New System.Drawing.Size(113, 15)
        Me.TotalEmployeeContributions_1.TabIndex = 14
        '
        'StateDistribution_1
        '
        Me.StateDistribution_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.StateDistribution_1.BackColor = System.Drawing.Color.Gainsboro
        Me.StateDistribution_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.StateDistribution_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StateDistribution_1.ForeColor = System.Drawing.Color.Blue
        Me.StateDistribution_1.Location = New System.Drawing.Point(637, 379)
        Me.StateDistribution_1.Name = "StateDistribution_1"
        Me.StateDistribution_1.Size = New System.Drawing.Size(92, 15)
        Me.StateDistribution_1.TabIndex = 19
        Me.StateDistribution_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LocalDistribution_1
        '
        Me.LocalDistribution_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LocalDistribution_1.BackColor = System.Drawing.Color.Gainsboro
        Me.LocalDistribution_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.LocalDistribution_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LocalDistribution_1.ForeColor = System.Drawing.Color.Blue
        Me.LocalDistribution_1.Location = New System.Drawing.Point(637, 427)
        Me.LocalDistribution_1.Name = "LocalDistribution_1"
        Me.LocalDistribution_1.Size = New System.Drawing.Size(92, 15)
        Me.LocalDistribution_1.TabIndex = 25
        Me.LocalDistribution_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LocalTaxWithheld_1
        '
        Me.LocalTaxWithheld_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LocalTaxWithheld_1.BackColor = System.Drawing.Color.Gainsboro
        Me.LocalTaxWithheld_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.LocalTaxWithheld_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LocalTaxWithheld_1.ForeColor = System.Drawing.Color.Blue
        Me.LocalTaxWithheld_1.Location = New System.Drawing.Point(372, 427)
        Me.LocalTaxWithheld_1.Name = "LocalTaxWithheld_1"
        Me.LocalTaxWithheld_1.Size = New System.Drawing.Size(113, 15)
        Me.LocalTaxWithheld_1.TabIndex = 21
        Me.LocalTaxWithheld_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'StateTaxWithheld_1
        '
        Me.StateTaxWithheld_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.StateTaxWithheld_1.BackColor = System.Drawing.Color.Gainsboro
        Me.StateTaxWithheld_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.StateTaxWithheld_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StateTaxWithheld_1.ForeColor = System.Drawing.Color.Blue
        Me.StateTaxWithheld_1.Location = New System.Drawing.Point(371, 379)
        Me.StateTaxWithheld_1.Name = "StateTaxWithheld_1"
        Me.StateTaxWithheld_1.Size = New System.Drawing.Size(113, 15)
        Me.StateTaxWithheld_1.TabIndex = 15
        Me.StateTaxWithheld_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Other_1
        '
        Me.Other_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Other_1.BackColor = System.Drawing.Color.Gainsboro
        Me.Other_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Other_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Other_1.ForeColor = System.Drawing.Color.Blue
        Me.Other_1.Location = New System.Drawing.Point(506, 314)
        Me.Other_1.Name = "Other_1"
        Me.Other_1.Size = New System.Drawing.Size(73, 15)
        Me.Other_1.TabIndex = 12
        Me.Other_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NetUnrealizedAppreciationInEmployerOfSecurities_1
        '
        Me.NetUnrealizedAppreciationInEmployerOfSecurities_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NetUnrealizedAppreciationInEmployerOfSecurities_1.BackColor = System.Drawing.Color.Gainsboro
        Me.NetUnrealizedAppreciationInEmployerOfSecurities_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.NetUnrealizedAppreciationInEmployerOfSecurities_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NetUnrealizedAppreciationInEmployerOfSecurities_1.ForeColor = System.Drawing.Color.Blue
        Me.NetUnrealizedAppreciationInEmployerOfSecurities_1.Location = New System.Drawing.Point(506, 265)
        Me.NetUnrealizedAppreciationInEmployerOfSecurities_1.Name = "NetUnrealizedAppreciationInEmployerOfSecurities_1"
        Me.NetUnrealizedAppreciationInEmployerOfSecurities_1.Size = New System.Drawing.Size(113, 15)
        Me.NetUnrealizedAppreciationInEmployerOfSecurities_1.TabIndex = 9
        Me.NetUnrealizedAppreciationInEmployerOfSecurities_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'EmployeeContributions_1
        '
        Me.EmployeeContributions_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EmployeeContributions_1.BackColor = System.Drawing.Color.Gainsboro
        Me.EmployeeContributions_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.EmployeeContributions_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EmployeeContributions_1.ForeColor = System.Drawing.Color.Blue
        Me.EmployeeContributions_1.Location = New System.Drawing.Point(370, 265)
        Me.EmployeeContributions_1.Name = "EmployeeContributions_1"
        Me.EmployeeContributions_1.Size = New System.Drawing.Size(113, 15)
        Me.EmployeeContributions_1.TabIndex = 8
        Me.EmployeeContributions_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'CapitalGain_1
        '
        Me.CapitalGain_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CapitalGain_1.BackColor = System.Drawing.Color.Gainsboro
        Me.CapitalGain_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.CapitalGain_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CapitalGain_1.ForeColor = System.Drawing.Color.Blue
        Me.CapitalGain_1.Location = New System.Drawing.Point(369, 201)
        Me.CapitalGain_1.Name = "CapitalGain_1"
        Me.CapitalGain_1.Size = New System.Drawing.Size(113, 15)
        Me.CapitalGain_1.TabIndex = 6
        Me.CapitalGain_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NameOfLocality1_1
        '
        Me.NameOfLocality1_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NameOfLocality1_1.BackColor = System.Drawing.Color.Gainsboro
        Me.NameOfLocality1_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.NameOfLocality1_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NameOfLocality1_1.ForeColor = System.Drawing.Color.Blue
        Me.NameOfLocality1_1.Location = New System.Drawing.Point(492, 443)
        Me.NameOfLocality1_1.Name = "NameOfLocality1_1"
        Me.NameOfLocality1_1.Size = New System.Drawing.Size(127, 15)
        Me.NameOfLocality1_1.TabIndex = 24
        '
        'YourPercentageOfTotalDistribution_1
        '
        Me.YourPercentageOfTotalDistribution_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.YourPercentageOfTotalDistribution_1.BackColor = System.Drawing.Color.Gainsboro
        Me.YourPercentageOfTotalDistribution_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.YourPercentageOfTotalDistribution_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.YourPercentageOfTotalDistribution_1.ForeColor = System.Drawing.Color.Blue
        Me.YourPercentageOfTotalDistribution_1.Location = New System.Drawing.Point(426, 346)
        Me.YourPercentageOfTotalDistribution_1.Name = "YourPercentageOfTotalDistribution_1"
        Me.YourPercentageOfTotalDistribution_1.Size = New System.Drawing.Size(38, 15)
        Me.YourPercentageOfTotalDistribution_1.TabIndex = 13
        '
        'Rothcontrib_1
        '
        Me.Rothcontrib_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Rothcontrib_1.BackColor = System.Drawing.Color.Gainsboro
        Me.Rothcontrib_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Rothcontrib_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Rothcontrib_1.ForeColor = System.Drawing.Color.Blue
        Me.Rothcontrib_1.Location = New System.Drawing.Point(194, 391)
        Me.Rothcontrib_1.Name = "Rothcontrib_1"
        Me.Rothcontrib_1.Size = New System.Drawing.Size(147, 15)
        Me.Rothcontrib_1.TabIndex = 27
        '
        'StateNo_1
        '
        Me.StateNo_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.StateNo_1.BackColor = System.Drawing.Color.Gainsboro
        Me.StateNo_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.StateNo_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StateNo_1.ForeColor = System.Drawing.Color.Blue
        Me.StateNo_1.Location = New System.Drawing.Point(490, 379)
        Me.StateNo_1.Name = "StateNo_1"
        Me.StateNo_1.Size = New System.Drawing.Size(127, 15)
        Me.StateNo_1.TabIndex = 17
        '
        'StateNo1_1
        '
        Me.StateNo1_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.StateNo1_1.BackColor = System.Drawing.Color.Gainsboro
        Me.StateNo1_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.StateNo1_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StateNo1_1.ForeColor = System.Drawing.Color.Blue
        Me.StateNo1_1.Location = New System.Drawing.Point(490, 395)
        Me.StateNo1_1.Name = "StateNo1_1"
        Me.StateNo1_1.Size = New System.Drawing.Size(127, 15)
        Me.StateNo1_1.TabIndex = 18
        '
        'NameOfLocality_1
        '
        Me.NameOfLocality_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NameOfLocality_1.BackColor = System.Drawing.Color.Gainsboro
        Me.NameOfLocality_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.NameOfLocality_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NameOfLocality_1.ForeColor = System.Drawing.Color.Blue
        Me.NameOfLocality_1.Location = New System.Drawing.Point(492, 427)
        Me.NameOfLocality_1.Name = "NameOfLocality_1"
        Me.NameOfLocality_1.Size = New System.Drawing.Size(127, 15)
        Me.NameOfLocality_1.TabIndex = 23
        '
        'TaxableAmount_1
        '
        Me.TaxableAmount_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TaxableAmount_1.BackColor = System.Drawing.Color.Gainsboro
        Me.TaxableAmount_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TaxableAmount_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TaxableAmount_1.ForeColor = System.Drawing.Color.Blue
        Me.TaxableAmount_1.Location = New System.Drawing.Point(370, 105)
        Me.TaxableAmount_1.Name = "TaxableAmount_1"
        Me.TaxableAmount_1.Size = New System.Drawing.Size(115, 15)
        Me.TaxableAmount_1.TabIndex = 3
        Me.TaxableAmount_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'GrossDistribution_1
        '
        Me.GrossDistribution_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GrossDistribution_1.BackColor = System.Drawing.Color.Gainsboro
        Me.GrossDistribution_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.GrossDistribution_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GrossDistribution_1.ForeColor = System.Drawing.Color.Blue
        Me.GrossDistribution_1.Location = New System.Drawing.Point(370, 56)
        Me.GrossDistribution_1.Name = "GrossDistribution_1"
        Me.GrossDistribution_1.Size = New System.Drawing.Size(115, 15)
        Me.GrossDistribution_1.TabIndex = 2
        Me.GrossDistribution_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'FilerIdentificationNumber_1
        '
        Me.FilerIdentificationNumber_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FilerIdentificationNumber_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.FilerIdentificationNumber_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FilerIdentificationNumber_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FilerIdentificationNumber_1.ForeColor = System.Drawing.Color.Blue
        Me.FilerIdentificationNumber_1.Location = New System.Drawing.Point(31, 196)
        Me.FilerIdentificationNumber_1.Name = "FilerIdentificationNumber_1"
        Me.FilerIdentificationNumber_1.ReadOnly = True
        Me.FilerIdentificationNumber_1.Size = New System.Drawing.Size(146, 15)
        Me.FilerIdentificationNumber_1.TabIndex = 36
        '
        'RecipientSocialSecurityNumber_1
        '
        Me.RecipientSocialSecurityNumber_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RecipientSocialSecurityNumber_1.BackColor = System.Drawing.Color.Gainsboro
        Me.RecipientSocialSecurityNumber_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RecipientSocialSecurityNumber_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecipientSocialSecurityNumber_1.ForeColor = System.Drawing.Color.Blue
        Me.RecipientSocialSecurityNumber_1.Location = New System.Drawing.Point(195, 196)
        Me.RecipientSocialSecurityNumber_1.Name = "RecipientSocialSecurityNumber_1"
        Me.RecipientSocialSecurityNumber_1.ReadOnly = True
        Me.RecipientSocialSecurityNumber_1.Size = New System.Drawing.Size(145, 15)
        Me.RecipientSocialSecurityNumber_1.TabIndex = 37
        '
        'RecipientStreetAddress1_1
        '
        Me.RecipientStreetAddress1_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RecipientStreetAddress1_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RecipientStreetAddress1_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RecipientStreetAddress1_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecipientStreetAddress1_1.ForeColor = System.Drawing.Color.Blue
        Me.RecipientStreetAddress1_1.Location = New System.Drawing.Point(26, 312)
        Me.RecipientStreetAddress1_1.Name = "RecipientStreetAddress1_1"
        Me.RecipientStreetAddress1_1.ReadOnly = True
        Me.RecipientStreetAddress1_1.Size = New System.Drawing.Size(315, 15)
        Me.RecipientStreetAddress1_1.TabIndex = 41
        '
        'RecipientStreetAddress_1
        '
        Me.RecipientStreetAddress_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RecipientStreetAddress_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RecipientStreetAddress_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RecipientStreetAddress_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecipientStreetAddress_1.ForeColor = System.Drawing.Color.Blue
        Me.RecipientStreetAddress_1.Location = New System.Drawing.Point(26, 296)
        Me.RecipientStreetAddress_1.Name = "RecipientStreetAddress_1"
        Me.RecipientStreetAddress_1.ReadOnly = True
        Me.RecipientStreetAddress_1.Size = New System.Drawing.Size(315, 15)
        Me.RecipientStreetAddress_1.TabIndex = 40
        '
        'RecipientName1_1
        '
        Me.RecipientName1_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RecipientName1_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RecipientName1_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RecipientName1_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecipientName1_1.ForeColor = System.Drawing.Color.Blue
        Me.RecipientName1_1.Location = New System.Drawing.Point(26, 250)
        Me.RecipientName1_1.Name = "RecipientName1_1"
        Me.RecipientName1_1.ReadOnly = True
        Me.RecipientName1_1.Size = New System.Drawing.Size(311, 15)
        Me.RecipientName1_1.TabIndex = 39
        '
        'RecipientName_1
        '
        Me.RecipientName_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RecipientName_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RecipientName_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RecipientName_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecipientName_1.ForeColor = System.Drawing.Color.Blue
        Me.RecipientName_1.Location = New System.Drawing.Point(26, 233)
        Me.RecipientName_1.Name = "RecipientName_1"
        Me.RecipientName_1.ReadOnly = True
        Me.RecipientName_1.Size = New System.Drawing.Size(311, 15)
        Me.RecipientName_1.TabIndex = 38
        '
        'AccountNumber_1
        '
        Me.AccountNumber_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.AccountNumber_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.AccountNumber_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.AccountNumber_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AccountNumber_1.ForeColor = System.Drawing.Color.Blue
        Me.AccountNumber_1.Location = New System.Drawing.Point(26, 443)
        Me.AccountNumber_1.Name = "AccountNumber_1"
        Me.AccountNumber_1.Size = New System.Drawing.Size(315, 15)
        Me.AccountNumber_1.TabIndex = 28
        '
        'RecipientCityStateZipcode_1
        '
        Me.RecipientCityStateZipcode_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RecipientCityStateZipcode_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RecipientCityStateZipcode_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RecipientCityStateZipcode_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecipientCityStateZipcode_1.ForeColor = System.Drawing.Color.Blue
        Me.RecipientCityStateZipcode_1.Location = New System.Drawing.Point(26, 346)
        Me.RecipientCityStateZipcode_1.Name = "RecipientCityStateZipcode_1"
        Me.RecipientCityStateZipcode_1.ReadOnly = True
        Me.RecipientCityStateZipcode_1.Size = New System.Drawing.Size(315, 15)
        Me.RecipientCityStateZipcode_1.TabIndex = 42
        '
        'FilerName_1
        '
        Me.FilerName_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FilerName_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.FilerName_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FilerName_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FilerName_1.ForeColor = System.Drawing.Color.Blue
        Me.FilerName_1.Location = New System.Drawing.Point(29, 46)
        Me.FilerName_1.Name = "FilerName_1"
        Me.FilerName_1.ReadOnly = True
        Me.FilerName_1.Size = New System.Drawing.Size(314, 15)
        Me.FilerName_1.TabIndex = 31
        '
        'FilerTelephone_1
        '
        Me.FilerTelephone_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FilerTelephone_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.FilerTelephone_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FilerTelephone_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FilerTelephone_1.ForeColor = System.Drawing.Color.Blue
        Me.FilerTelephone_1.Location = New System.Drawing.Point(29, 110)
        Me.FilerTelephone_1.Name = "FilerTelephone_1"
        Me.FilerTelephone_1.ReadOnly = True
        Me.FilerTelephone_1.Size = New System.Drawing.Size(314, 15)
        Me.FilerTelephone_1.TabIndex = 35
        '
        'FilerCityStateZipcode_1
        '
        Me.FilerCityStateZipcode_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FilerCityStateZipcode_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.FilerCityStateZipcode_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FilerCityStateZipcode_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FilerCityStateZipcode_1.ForeColor = System.Drawing.Color.Blue
        Me.FilerCityStateZipcode_1.Location = New System.Drawing.Point(29, 94)
        Me.FilerCityStateZipcode_1.Name = "FilerCityStateZipcode_1"
        Me.FilerCityStateZipcode_1.ReadOnly = True
        Me.FilerCityStateZipcode_1.Size = New System.Drawing.Size(314, 15)
        Me.FilerCityStateZipcode_1.TabIndex = 34
        '
        'FilerStreetAddress1_1
        '
        Me.FilerStreetAddress1_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FilerStreetAddress1_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.FilerStreetAddress1_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FilerStreetAddress1_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FilerStreetAddress1_1.ForeColor = System.Drawing.Color.Blue
        Me.FilerStreetAddress1_1.Location = New System.Drawing.Point(29, 78)
        Me.FilerStreetAddress1_1.Name = "FilerStreetAddress1_1"
        Me.FilerStreetAddress1_1.ReadOnly = True
        Me.FilerStreetAddress1_1.Size = New System.Drawing.Size(314, 15)
        Me.FilerStreetAddress1_1.TabIndex = 33
        '
        'FilerStreetAddress_1
        '
        Me.FilerStreetAddress_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FilerStreetAddress_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.FilerStreetAddress_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FilerStreetAddress_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FilerStreetAddress_1.ForeColor = System.Drawing.Color.Blue
        Me.FilerStreetAddress_1.Location = New System.Drawing.Point(29, 62)
        Me.FilerStreetAddress_1.Name = "FilerStreetAddress_1"
        Me.FilerStreetAddress_1.ReadOnly = True
        Me.FilerStreetAddress_1.Size = New System.Drawing.Size(314, 15)
        Me.FilerStreetAddress_1.TabIndex = 32
        '
        'DistributionCodes_1
        '
        Me.DistributionCodes_1.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.DistributionCodes_1.Font = New System.Drawing.Font("Courier New", 7.87!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DistributionCodes_1.ForeColor = System.Drawing.Color.Blue
        Me.DistributionCodes_1.Location = New System.Drawing.Point(460, 313)
        Me.DistributionCodes_1.MaxLength = 1
        Me.DistributionCodes_1.Multiline = True
        Me.DistributionCodes_1.Name = "DistributionCodes_1"
        Me.DistributionCodes_1.Size = New System.Drawing.Size(17, 15)
        Me.DistributionCodes_1.TabIndex = 11
        Me.DistributionCodes_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TotalDistribution_1
        '
        Me.TotalDistribution_1.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.TotalDistribution_1.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalDistribution_1.ForeColor = System.Drawing.Color.Blue
        Me.TotalDistribution_1.Location = New System.Drawing.Point(588, 133)
        Me.TotalDistribution_1.MaxLength = 1
        Me.TotalDistribution_1.Multiline = True
        Me.TotalDistribution_1.Name = "TotalDistribution_1"
        Me.TotalDistribution_1.Size = New System.Drawing.Size(20, 18)
        Me.TotalDistribution_1.TabIndex = 5
        Me.TotalDistribution_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DistributionCode_1
        '
        Me.DistributionCode_1.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.DistributionCode_1.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DistributionCode_1.ForeColor = System.Drawing.Color.Blue
        Me.DistributionCode_1.Location = New System.Drawing.Point(417, 309)
        Me.DistributionCode_1.Multiline = True
        Me.DistributionCode_1.Name = "DistributionCode_1"
        Me.DistributionCode_1.Size = New System.Drawing.Size(20, 18)
        Me.DistributionCode_1.TabIndex = 10
        Me.DistributionCode_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TaxableAmountNotDetermined_1
        '
        Me.TaxableAmountNotDetermined_1.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.TaxableAmountNotDetermined_1.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TaxableAmountNotDetermined_1.ForeColor = System.Drawing.Color.Blue
        Me.TaxableAmountNotDetermined_1.Location = New System.Drawing.Point(455, 133)
        Me.TaxableAmountNotDetermined_1.MaxLength = 1
        Me.TaxableAmountNotDetermined_1.Multiline = True
        Me.TaxableAmountNotDetermined_1.Name = "TaxableAmountNotDetermined_1"
        Me.TaxableAmountNotDetermined_1.Size = New System.Drawing.Size(20, 18)
        Me.TaxableAmountNotDetermined_1.TabIndex = 4
        Me.TaxableAmountNotDetermined_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Corrected_1
        '
        Me.Corrected_1.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Corrected_1.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Corrected_1.ForeColor = System.Drawing.Color.Blue
        Me.Corrected_1.Location = New System.Drawing.Point(278, 5)
        Me.Corrected_1.MaxLength = 1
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
        Me.Void_1.Location = New System.Drawing.Point(201, 5)
        Me.Void_1.MaxLength = 1
        Me.Void_1.Multiline = True
        Me.Void_1.Name = "Void_1"
        Me.Void_1.Size = New System.Drawing.Size(20, 18)
        Me.Void_1.TabIndex = 0
        Me.Void_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Frm1099R
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ClientSize = New System.Drawing.Size(736, 555)
        Me.Controls.Add(Me.Frame1_1)
        Me.Controls.Add(Me.closeform)
        Me.Controls.Add(Me.bt_close)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Reset)
        Me.Controls.Add(Me.Save)
        Me.Controls.Add(Me.Frame1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "Frm1099R"
        Me.Text = "Frm1099R"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Frame1.ResumeLayout(False)
        Me.Frame1.PerformLayout()
        Me.Frame1_1.ResumeLayout(False)
        Me.Frame1_1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Public WithEvents Frame1 As System.Windows.Forms.GroupBox
    Public WithEvents LabelCurrentYear As System.Windows.Forms.Label
    Public WithEvents IDRECIPIENT As System.Windows.Forms.TextBox
    Public WithEvents IDFILER As System.Windows.Forms.TextBox
    Public WithEvents EFILE As System.Windows.Forms.TextBox
    Public WithEvents IDFORM As System.Windows.Forms.TextBox
    Public WithEvents FederalIncomeTaxWithheld As System.Windows.Forms.TextBox
    Public WithEvents StateDistribution1 As System.Windows.Forms.TextBox
    Public WithEvents LocalDistribution1 As System.Windows.Forms.TextBox
    Public WithEvents LocalTaxWithheld1 As System.Windows.Forms.TextBox
    Public WithEvents StateTaxWithheld1 As System.Windows.Forms.TextBox
    Public WithEvents TotalEmployeeContributions As System.Windows.Forms.TextBox
    Public WithEvents StateDistribution As System.Windows.Forms.TextBox
    Public WithEvents LocalDistribution As System.Windows.Forms.TextBox
    Public WithEvents LocalTaxWithheld As System.Windows.Forms.TextBox
    Public WithEvents StateTaxWithheld As System.Windows.Forms.TextBox
    Public WithEvents Other As System.Windows.Forms.TextBox
    Public WithEvents NetUnrealizedAppreciationInEmployerOfSecurities As System.Windows.Forms.TextBox
    Public WithEvents EmployeeContributions As System.Windows.Forms.TextBox
    Public WithEvents CapitalGain As System.Windows.Forms.TextBox
    Public WithEvents NameOfLocality1 As System.Windows.Forms.TextBox
    Public WithEvents YourPercentageOfTotalDistribution As System.Windows.Forms.TextBox
    Public WithEvents Rothcontrib As System.Windows.Forms.TextBox
    Public WithEvents StateNo As System.Windows.Forms.TextBox
    Public WithEvents StateNo1 As System.Windows.Forms.TextBox
    Public WithEvents NameOfLocality As System.Windows.Forms.TextBox
    Public WithEvents TaxableAmount As System.Windows.Forms.TextBox
    Public WithEvents GrossDistribution As System.Windows.Forms.TextBox
    Public WithEvents FilerIdentificationNumber As System.Windows.Forms.TextBox
    Public WithEvents RecipientSocialSecurityNumber As System.Windows.Forms.TextBox
    Public WithEvents RecipientStreetAddress1 As System.Windows.Forms.TextBox
    Public WithEvents RecipientStreetAddress As System.Windows.Forms.TextBox
    Public WithEvents RecipientName1 As System.Windows.Forms.TextBox
    Public WithEvents RecipientName As System.Windows.Forms.TextBox
    Public WithEvents AccountNumber As System.Windows.Forms.TextBox
    Public WithEvents RecipientCityStateZipcode As System.Windows.Forms.TextBox
    Public WithEvents FilerName As System.Windows.Forms.TextBox
    Public WithEvents FilerTelephone As System.Windows.Forms.TextBox
    Public WithEvents FilerCityStateZipcode As System.Windows.Forms.TextBox
    Public WithEvents FilerStreetAddress1 As System.Windows.Forms.TextBox
    Public WithEvents FilerStreetAddress As System.Windows.Forms.TextBox
    Public WithEvents DistributionCodes As System.Windows.Forms.TextBox
    Public WithEvents TotalDistribution As System.Windows.Forms.TextBox
    Public WithEvents DistributionCode As System.Windows.Forms.TextBox
    Public WithEvents TaxableAmountNotDetermined As System.Windows.Forms.TextBox
    Public WithEvents Corrected As System.Windows.Forms.TextBox
    Public WithEvents Void As System.Windows.Forms.TextBox
    Public WithEvents Frame1_1 As System.Windows.Forms.GroupBox
    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents IDRECIPIENT_1 As System.Windows.Forms.TextBox
    Public WithEvents IDFILER_1 As System.Windows.Forms.TextBox
    Public WithEvents EFILE_1 As System.Windows.Forms.TextBox
    Public WithEvents IDFORM_1 As System.Windows.Forms.TextBox
    Public WithEvents FederalIncomeTaxWithheld_1 As System.Windows.Forms.TextBox
    Public WithEvents StateDistribution1_1 As System.Windows.Forms.TextBox
    Public WithEvents LocalDistribution1_1 As System.Windows.Forms.TextBox
    Public WithEvents LocalTaxWithheld1_1 As System.Windows.Forms.TextBox
    Public WithEvents StateTaxWithheld1_1 As System.Windows.Forms.TextBox
    Public WithEvents TotalEmployeeContributions_1 As System.Windows.Forms.TextBox
    Public WithEvents StateDistribution_1 As System.Windows.Forms.TextBox
    Public WithEvents LocalDistribution_1 As System.Windows.Forms.TextBox
    Public WithEvents LocalTaxWithheld_1 As System.Windows.Forms.TextBox
    Public WithEvents StateTaxWithheld_1 As System.Windows.Forms.TextBox
    Public WithEvents Other_1 As System.Windows.Forms.TextBox
    Public WithEvents NetUnrealizedAppreciationInEmployerOfSecurities_1 As System.Windows.Forms.TextBox
    Public WithEvents EmployeeContributions_1 As System.Windows.Forms.TextBox
    Public WithEvents CapitalGain_1 As System.Windows.Forms.TextBox
    Public WithEvents NameOfLocality1_1 As System.Windows.Forms.TextBox
    Public WithEvents YourPercentageOfTotalDistribution_1 As System.Windows.Forms.TextBox
    Public WithEvents Rothcontrib_1 As System.Windows.Forms.TextBox
    Public WithEvents StateNo_1 As System.Windows.Forms.TextBox
    Public WithEvents StateNo1_1 As System.Windows.Forms.TextBox
    Public WithEvents NameOfLocality_1 As System.Windows.Forms.TextBox
    Public WithEvents TaxableAmount_1 As System.Windows.Forms.TextBox
    Public WithEvents GrossDistribution_1 As System.Windows.Forms.TextBox
    Public WithEvents FilerIdentificationNumber_1 As System.Windows.Forms.TextBox
    Public WithEvents RecipientSocialSecurityNumber_1 As System.Windows.Forms.TextBox
    Public WithEvents RecipientStreetAddress1_1 As System.Windows.Forms.TextBox
    Public WithEvents RecipientStreetAddress_1 As System.Windows.Forms.TextBox
    Public WithEvents RecipientName1_1 As System.Windows.Forms.TextBox
    Public WithEvents RecipientName_1 As System.Windows.Forms.TextBox
    Public WithEvents AccountNumber_1 As System.Windows.Forms.TextBox
    Public WithEvents RecipientCityStateZipcode_1 As System.Windows.Forms.TextBox
    Public WithEvents FilerName_1 As System.Windows.Forms.TextBox
    Public WithEvents FilerTelephone_1 As System.Windows.Forms.TextBox
    Public WithEvents FilerCityStateZipcode_1 As System.Windows.Forms.TextBox
    Public WithEvents FilerStreetAddress1_1 As System.Windows.Forms.TextBox
    Public WithEvents FilerStreetAddress_1 As System.Windows.Forms.TextBox
    Public WithEvents DistributionCodes_1 As System.Windows.Forms.TextBox
    Public WithEvents TotalDistribution_1 As System.Windows.Forms.TextBox
    Public WithEvents DistributionCode_1 As System.Windows.Forms.TextBox
    Public WithEvents TaxableAmountNotDetermined_1 As System.Windows.Forms.TextBox
    Public WithEvents Corrected_1 As System.Windows.Forms.TextBox
    Public WithEvents Void_1 As System.Windows.Forms.TextBox
End Class
