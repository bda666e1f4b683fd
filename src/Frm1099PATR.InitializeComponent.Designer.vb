Partial Class Frm1099PATR
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Frm1099PATR))
        Me.bt_close = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.closeform = New System.Windows.Forms.Button()
        Me.Reset = New System.Windows.Forms.Button()
        Me.Save = New System.Windows.Forms.Button()
        Me.Frame1 = New System.Windows.Forms.GroupBox()
        Me.LabelCurrentYear = New System.Windows.Forms.Label()
        Me.FilerIdentificationNumber = New System.Windows.Forms.TextBox()
        Me.Credit10 = New System.Windows.Forms.TextBox()
        Me.WorkOpportunityCredit = New System.Windows.Forms.TextBox()
        Me.PatronOfAmtAdjustment = New System.Windows.Forms.TextBox()
        Me.InvestmentCredit = New System.Windows.Forms.TextBox()
        Me.CertainCredits = New System.Windows.Forms.TextBox()
        Me.RedemptionOfNonqualifiedNoticesandRetainAllocations = New System.Windows.Forms.TextBox()
        Me.FederalIncomeTaxWithheld = New System.Windows.Forms.TextBox()
        Me.PerUnitRetainAllocations = New System.Windows.Forms.TextBox()
        Me.NonpatronageDistributions = New System.Windows.Forms.TextBox()
        Me.PatronageDividends = New System.Windows.Forms.TextBox()
        Me.RecipientSocialSecurityNumber = New System.Windows.Forms.TextBox()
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
        Me.IDRECIPIENT = New System.Windows.Forms.TextBox()
        Me.IDFILER = New System.Windows.Forms.TextBox()
        Me.Corrected = New System.Windows.Forms.TextBox()
        Me.TinNot = New System.Windows.Forms.TextBox()
        Me.Void = New System.Windows.Forms.TextBox()
        Me.EFILE = New System.Windows.Forms.TextBox()
        Me.IDFORM = New System.Windows.Forms.TextBox()
        Me.Frame1_1 = New System.Windows.Forms.GroupBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.FilerIdentificationNumber_1 = New System.Windows.Forms.TextBox()
        Me.Credit10_1 = New System.Windows.Forms.TextBox()
        Me.WorkOpportunityCredit_1 = New System.Windows.Forms.TextBox()
        Me.PatronOfAmtAdjustment_1 = New System.Windows.Forms.TextBox()
        Me.InvestmentCredit_1 = New System.Windows.Forms.TextBox()
        Me.CertainCredits_1 = New System.Windows.Forms.TextBox()
        Me.RedemptionOfNonqualifiedNoticesandRetainAllocations_1 = New System.Windows.Forms.TextBox()
        Me.FederalIncomeTaxWithheld_1 = New System.Windows.Forms.TextBox()
        Me.PerUnitRetainAllocations_1 = New System.Windows.Forms.TextBox()
        Me.NonpatronageDistributions_1 = New System.Windows.Forms.TextBox()
        Me.PatronageDividends_1 = New System.Windows.Forms.TextBox()
        Me.RecipientSocialSecurityNumber_1 = New System.Windows.Forms.TextBox()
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
        Me.IDRECIPIENT_1 = New System.Windows.Forms.TextBox()
        Me.IDFILER_1 = New System.Windows.Forms.TextBox()
        Me.Corrected_1 = New System.Windows.Forms.TextBox()
        Me.TinNot_1 = New System.Windows.Forms.TextBox()
        Me.Void_1 = New System.Windows.Forms.TextBox()
        Me.EFILE_1 = New System.Windows.Forms.TextBox()
        Me.IDFORM_1 = New System.Windows.Forms.TextBox()
        Me.Frame1_2 = New System.Windows.Forms.GroupBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.FilerIdentificationNumber_2 = New System.Windows.Forms.TextBox()
        Me.Credit10_2 = New System.Windows.Forms.TextBox()
        Me.WorkOpportunityCredit_2 = New System.Windows.Forms.TextBox()
        Me.PatronOfAmtAdjustment_2 = New System.Windows.Forms.TextBox()
        Me.InvestmentCredit_2 = New System.Windows.Forms.TextBox()
        Me.CertainCredits_2 = New System.Windows.Forms.TextBox()
        Me.RedemptionOfNonqualifiedNoticesandRetainAllocations_2 = New System.Windows.Forms.TextBox()
        Me.FederalIncomeTaxWithheld_2 = New System.Windows.Forms.TextBox()
        Me.PerUnitRetainAllocations_2 = New System.Windows.Forms.TextBox()
        Me.NonpatronageDistributions_2 = New System.Windows.Forms.TextBox()
        Me.PatronageDividends_2 = New System.Windows.Forms.TextBox()
        Me.RecipientSocialSecurityNumber_2 = New System.Windows.Forms.TextBox()
        Me.RecipientStreetAddress_2 = New System.Windows.Forms.TextBox()
        Me.RecipientName1_2 = New System.Windows.Forms.TextBox()
        Me.RecipientName_2 = New System.Windows.Forms.TextBox()
        Me.AccountNumber_2 = New System.Windows.Forms.TextBox()
        Me.RecipientCityStateZipcode_2 = New System.Windows.Forms.TextBox()
        Me.FilerName_2 = New System.Windows.Forms.TextBox()
        Me.FilerTelephone_2 = New System.Windows.Forms.TextBox()
        Me.FilerCityStateZipcode_2 = New System.Windows.Forms.TextBox()
        Me.FilerStreetAddress1_2 = New System.Windows.Forms.TextBox()
        Me.FilerStreetAddress_2 = New System.Windows.Forms.TextBox()
        Me.IDRECIPIENT_2 = New System.Windows.Forms.TextBox()
        Me.IDFILER_2 = New System.Windows.Forms.TextBox()
        Me.Corrected_2 = New System.Windows.Forms.TextBox()
        Me.TinNot_2 = New System.Windows.Forms.TextBox()
        Me.Void_2 = New System.Windows.Forms.TextBox()
        Me.EFILE_2 = New System.Windows.Forms.TextBox()
        Me.IDFORM_2 = New System.Windows.Forms.TextBox()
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
        Me.bt_close.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.bt_close.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.bt_close.ForeColor = System.Drawing.Color.Transparent
        Me.bt_close.Location = New System.Drawing.Point(711, 0)
        Me.bt_close.Name = "bt_close"
        Me.bt_close.Size = New System.Drawing.Size(29, 28)
        Me.bt_close.TabIndex = 29
        Me.bt_close.UseVisualStyleBackColor = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(740, 28)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 73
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
        Me.closeform.Location = New System.Drawing.Point(481, 360)
        Me.closeform.Name = "closeform"
        Me.closeform.Size = New System.Drawing.Size(79, 32)
        Me.closeform.TabIndex = 28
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
        Me.Reset.Location = New System.Drawing.Point(336, 360)
        Me.Reset.Name = "Reset"
        Me.Reset.Size = New System.Drawing.Size(79, 32)
        Me.Reset.TabIndex = 27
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
        Me.Save.Location = New System.Drawing.Point(200, 360)
        Me.Save.Name = "Save"
        Me.Save.Size = New System.Drawing.Size(79, 32)
        Me.Save.TabIndex = 26
        Me.Save.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Save.UseVisualStyleBackColor = False
        '
        'Frame1
        '
        Me.Frame1.BackgroundImage = CType(resources.GetObject("Frame1.BackgroundImage"), System.Drawing.Image)
        Me.Frame1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Frame1.Controls.Add(Me.LabelCurrentYear)
        Me.Frame1.Controls.Add(Me.FilerIdentificationNumber)
        Me.Frame1.Controls.Add(Me.Credit10)
        Me.Frame1.Controls.Add(Me.WorkOpportunityCredit)
        Me.Frame1.Controls.Add(Me.PatronOfAmtAdjustment)
        Me.Frame1.Controls.Add(Me.InvestmentCredit)
        Me.Frame1.Controls.Add(Me.CertainCredits)
        Me.Frame1.Controls.Add(Me.RedemptionOfNonqualifiedNoticesandRetainAllocations)
        Me.Frame1.Controls.Add(Me.FederalIncomeTaxWithheld)
        Me.Frame1.Controls.Add(Me.PerUnitRetainAllocations)
        Me.Frame1.Controls.Add(Me.NonpatronageDistributions)
        Me.Frame1.Controls.Add(Me.PatronageDividends)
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
        Me.Frame1.Controls.Add(Me.IDRECIPIENT)
        Me.Frame1.Controls.Add(Me.IDFILER)
        Me.Frame1.Controls.Add(Me.Corrected)
        Me.Frame1.Controls.Add(Me.TinNot)
        Me.Frame1.Controls.Add(Me.Void)
        Me.Frame1.Controls.Add(Me.EFILE)
        Me.Frame1.Controls.Add(Me.IDFORM)
        Me.Frame1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame1.Location = New System.Drawing.Point(0, 20)
        Me.Frame1.Name = "Frame1"
        Me.Frame1.Size = New System.Drawing.Size(740, 332)
        Me.Frame1.TabIndex = 0
        Me.Frame1.TabStop = False
        '
        'LabelCurrentYear
        '
        Me.LabelCurrentYear.AutoSize = True
        Me.LabelCurrentYear.BackColor = System.Drawing.Color.Transparent
        Me.LabelCurrentYear.Font = New System.Drawing.Font("Times New Roman", 22.0!, System.Drawing.FontStyle.Bold)
        Me.LabelCurrentYear.ForeColor = System.Drawing.Color.Crimson
        Me.LabelCurrentYear.Location = New System.Drawing.Point(503, 57)
        Me.LabelCurrentYear.Name = "LabelCurrentYear"
        Me.LabelCurrentYear.Size = New System.Drawing.Size(75, 35)
        Me.LabelCurrentYear.TabIndex = 39
        Me.LabelCurrentYear.Text = "2010"
        '
        'FilerIdentificationNumber
        '
        Me.FilerIdentificationNumber.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FilerIdentificationNumber.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.FilerIdentificationNumber.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FilerIdentificationNumber.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FilerIdentificationNumber.ForeColor = System.Drawing.Color.Blue
        Me.FilerIdentificationNumber.Location = New System.Drawing.Point(16, 138)
        Me.FilerIdentificationNumber.Name = "FilerIdentificationNumber"
        Me.FilerIdentificationNumber.ReadOnly = True
        Me.FilerIdentificationNumber.Size = New System.Drawing.Size(163, 17)
        Me.FilerIdentificationNumber.TabIndex = 20
        '
        'Credit10
        '
        Me.Credit10.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Credit10.BackColor = System.Drawing.Color.Gainsboro
        Me.Credit10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Credit10.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Credit10.ForeColor = System.Drawing.Color.Blue
        Me.Credit10.Location = New System.Drawing.Point(364, 287)
        Me.Credit10.Name = "Credit10"
        Me.Credit10.Size = New System.Drawing.Size(256, 17)
        Me.Credit10.TabIndex = 11
        Me.Credit10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'WorkOpportunityCredit
        '
        Me.WorkOpportunityCredit.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.WorkOpportunityCredit.BackColor = System.Drawing.Color.Gainsboro
        Me.WorkOpportunityCredit.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.WorkOpportunityCredit.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WorkOpportunityCredit.ForeColor = System.Drawing.Color.Blue
        Me.WorkOpportunityCredit.Location = New System.Drawing.Point(364, 254)
        Me.WorkOpportunityCredit.Name = "WorkOpportunityCredit"
        Me.WorkOpportunityCredit.Size = New System.Drawing.Size(119, 17)
        Me.WorkOpportunityCredit.TabIndex = 9
        Me.WorkOpportunityCredit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'PatronOfAmtAdjustment
        '
        Me.PatronOfAmtAdjustment.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PatronOfAmtAdjustment.BackColor = System.Drawing.Color.Gainsboro
        Me.PatronOfAmtAdjustment.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.PatronOfAmtAdjustment.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PatronOfAmtAdjustment.ForeColor = System.Drawing.Color.Blue
        Me.PatronOfAmtAdjustment.Location = New System.Drawing.Point(501, 254)
        Me.PatronOfAmtAdjustment.Name = "PatronOfAmtAdjustment"
        Me.PatronOfAmtAdjustment.Size = New System.Drawing.Size(119, 17)
        Me.PatronOfAmtAdjustment.TabIndex = 10
        Me.PatronOfAmtAdjustment.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'InvestmentCredit
        '
        Me.InvestmentCredit.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.InvestmentCredit.BackColor = System.Drawing.Color.Gainsboro
        Me.InvestmentCredit.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.InvestmentCredit.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InvestmentCredit.ForeColor = System.Drawing.Color.Blue
        Me.InvestmentCredit.Location = New System.Drawing.Point(501, 222)
        Me.InvestmentCredit.Name = "InvestmentCredit"
        Me.InvestmentCredit.Size = New System.Drawing.Size(119, 17)
        Me.InvestmentCredit.TabIndex = 8
        Me.InvestmentCredit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'CertainCredits
        '
        Me.CertainCredits.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CertainCredits.BackColor = System.Drawing.Color.Gainsboro
        Me.CertainCredits.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.CertainCredits.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CertainCredits.ForeColor = System.Drawing.Color.Blue
        Me.CertainCredits.Location = New System.Drawing.Point(501, 189)
        Me.CertainCredits.Name = "CertainCredits"
        Me.CertainCredits.Size = New System.Drawing.Size(119, 17)
        Me.CertainCredits.TabIndex = 7
        Me.CertainCredits.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'RedemptionOfNonqualifiedNoticesandRetainAllocations
        '
        Me.RedemptionOfNonqualifiedNoticesandRetainAllocations.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RedemptionOfNonqualifiedNoticesandRetainAllocations.BackColor = System.Drawing.Color.Gainsboro
        Me.RedemptionOfNonqualifiedNoticesandRetainAllocations.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RedemptionOfNonqualifiedNoticesandRetainAllocations.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RedemptionOfNonqualifiedNoticesandRetainAllocations.ForeColor = System.Drawing.Color.Blue
        Me.RedemptionOfNonqualifiedNoticesandRetainAllocations.Location = New System.Drawing.Point(364, 189)
        Me.RedemptionOfNonqualifiedNoticesandRetainAllocations.Name = "RedemptionOfNonqualifiedNoticesandRetainAllocations"
        Me.RedemptionOfNonqualifiedNoticesandRetainAllocations.Size = New System.Drawing.Size(119, 17)
        Me.RedemptionOfNonqualifiedNoticesandRetainAllocations.TabIndex = 6
        Me.RedemptionOfNonqualifiedNoticesandRetainAllocations.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'FederalIncomeTaxWithheld
        '
        Me.FederalIncomeTaxWithheld.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FederalIncomeTaxWithheld.BackColor = System.Drawing.Color.Gainsboro
        Me.FederalIncomeTaxWithheld.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FederalIncomeTaxWithheld.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FederalIncomeTaxWithheld.ForeColor = System.Drawing.Color.Blue
        Me.FederalIncomeTaxWithheld.Location = New System.Drawing.Point(364, 139)
        Me.FederalIncomeTaxWithheld.Name = "FederalIncomeTaxWithheld"
        Me.FederalIncomeTaxWithheld.Size = New System.Drawing.Size(119, 17)
        Me.FederalIncomeTaxWithheld.TabIndex = 5
        Me.FederalIncomeTaxWithheld.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'PerUnitRetainAllocations
        '
        Me.PerUnitRetainAllocations.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PerUnitRetainAllocations.BackColor = System.Drawing.Color.Gainsboro
        Me.PerUnitRetainAllocations.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.PerUnitRetainAllocations.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PerUnitRetainAllocations.ForeColor = System.Drawing.Color.Blue
        Me.PerUnitRetainAllocations.Location = New System.Drawing.Point(364, 107)
        Me.PerUnitRetainAllocations.Name = "PerUnitRetainAllocations"
        Me.PerUnitRetainAllocations.Size = New System.Drawing.Size(119, 17)
        Me.PerUnitRetainAllocations.TabIndex = 4
        Me.PerUnitRetainAllocations.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NonpatronageDistributions
        '
        Me.NonpatronageDistributions.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NonpatronageDistributions.BackColor = System.Drawing.Color.Gainsboro
        Me.NonpatronageDistributions.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.NonpatronageDistributions.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NonpatronageDistributions.ForeColor = System.Drawing.Color.Blue
        Me.NonpatronageDistributions.Location = New System.Drawing.Point(364, 74)
        Me.NonpatronageDistributions.Name = "NonpatronageDistributions"
        Me.NonpatronageDistributions.Size = New System.Drawing.Size(119, 17)
        Me.NonpatronageDistributions.TabIndex = 3
        Me.NonpatronageDistributions.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'PatronageDividends
        '
        Me.PatronageDividends.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PatronageDividends.BackColor = System.Drawing.Color.Gainsboro
        Me.PatronageDividends.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.PatronageDividends.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PatronageDividends.ForeColor = System.Drawing.Color.Blue
        Me.PatronageDividends.Location = New System.Drawing.Point(364, 41)
        Me.PatronageDividends.Name = "PatronageDividends"
        Me.PatronageDividends.Size = New System.Drawing.Size(119, 17)
        Me.PatronageDividends.TabIndex = 2
        Me.PatronageDividends.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'RecipientSocialSecurityNumber
        '
        Me.RecipientSocialSecurityNumber.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RecipientSocialSecurityNumber.BackColor = System.Drawing.Color.Gainsboro
        Me.RecipientSocialSecurityNumber.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RecipientSocialSecurityNumber.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecipientSocialSecurityNumber.ForeColor = System.Drawing.Color.Blue
        Me.RecipientSocialSecurityNumber.Location = New System.Drawing.Point(184, 138)
        Me.RecipientSocialSecurityNumber.Name = "RecipientSocialSecurityNumber"
        Me.RecipientSocialSecurityNumber.ReadOnly = True
        Me.RecipientSocialSecurityNumber.Size = New System.Drawing.Size(157, 17)
        Me.RecipientSocialSecurityNumber.TabIndex = 21
        '
        'RecipientStreetAddress
        '
        Me.RecipientStreetAddress.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RecipientStreetAddress.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RecipientStreetAddress.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RecipientStreetAddress.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecipientStreetAddress.ForeColor = System.Drawing.Color.Blue
        Me.RecipientStreetAddress.Location = New System.Drawing.Point(20, 222)
        Me.RecipientStreetAddress.Name = "RecipientStreetAddress"
        Me.RecipientStreetAddress.ReadOnly = True
        Me.RecipientStreetAddress.Size = New System.Drawing.Size(325, 17)
        Me.RecipientStreetAddress.TabIndex = 24
        '
        'RecipientName1
        '
        Me.RecipientName1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RecipientName1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RecipientName1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RecipientName1.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecipientName1.ForeColor = System.Drawing.Color.Blue
        Me.RecipientName1.Location = New System.Drawing.Point(20, 188)
        Me.RecipientName1.Name = "RecipientName1"
        Me.RecipientName1.ReadOnly = True
        Me.RecipientName1.Size = New System.Drawing.Size(325, 17)
        Me.RecipientName1.TabIndex = 23
        '
        'RecipientName
        '
        Me.RecipientName.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RecipientName.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RecipientName.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RecipientName.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecipientName.ForeColor = System.Drawing.Color.Blue
        Me.RecipientName.Location = New System.Drawing.Point(20, 170)
        Me.RecipientName.Name = "RecipientName"
        Me.RecipientName.ReadOnly = True
        Me.RecipientName.Size = New System.Drawing.Size(325, 17)
        Me.RecipientName.TabIndex = 22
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
        Me.AccountNumber.Size = New System.Drawing.Size(257, 17)
        Me.AccountNumber.TabIndex = 12
        '
        'RecipientCityStateZipcode
        '
        Me.RecipientCityStateZipcode.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RecipientCityStateZipcode.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RecipientCityStateZipcode.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RecipientCityStateZipcode.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecipientCityStateZipcode.ForeColor = System.Drawing.Color.Blue
        Me.RecipientCityStateZipcode.Location = New System.Drawing.Point(20, 254)
        Me.RecipientCityStateZipcode.Name = "RecipientCityStateZipcode"
        Me.RecipientCityStateZipcode.ReadOnly = True
        Me.RecipientCityStateZipcode.Size = New System.Drawing.Size(325, 17)
        Me.RecipientCityStateZipcode.TabIndex = 25
        '
        'FilerName
        '
        Me.FilerName.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FilerName.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.FilerName.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FilerName.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FilerName.ForeColor = System.Drawing.Color.Blue
        Me.FilerName.Location = New System.Drawing.Point(19, 38)
        Me.FilerName.Name = "FilerName"
        Me.FilerName.ReadOnly = True
        Me.FilerName.Size = New System.Drawing.Size(323, 17)
        Me.FilerName.TabIndex = 15
        '
        'FilerTelephone
        '
        Me.FilerTelephone.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FilerTelephone.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.FilerTelephone.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FilerTelephone.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FilerTelephone.ForeColor = System.Drawing.Color.Blue
        Me.FilerTelephone.Location = New System.Drawing.Point(20, 106)
        Me.FilerTelephone.Name = "FilerTelephone"
        Me.FilerTelephone.ReadOnly = True
        Me.FilerTelephone.Size = New System.Drawing.Size(322, 17)
        Me.FilerTelephone.TabIndex = 19
        '
        'FilerCityStateZipcode
        '
        Me.FilerCityStateZipcode.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FilerCityStateZipcode.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.FilerCityStateZipcode.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FilerCityStateZipcode.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FilerCityStateZipcode.ForeColor = System.Drawing.Color.Blue
        Me.FilerCityStateZipcode.Location = New System.Drawing.Point(20, 89)
        Me.FilerCityStateZipcode.Name = "FilerCityStateZipcode"
        Me.FilerCityStateZipcode.ReadOnly = True
        Me.FilerCityStateZipcode.Size = New System.Drawing.Size(322, 17)
        Me.FilerCityStateZipcode.TabIndex = 18
        '
        'FilerStreetAddress1
        '
        Me.FilerStreetAddress1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FilerStreetAddress1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.FilerStreetAddress1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FilerStreetAddress1.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FilerStreetAddress1.ForeColor = System.Drawing.Color.Blue
        Me.FilerStreetAddress1.Location = New System.Drawing.Point(19, 72)
        Me.FilerStreetAddress1.Name = "FilerStreetAddress1"
        Me.FilerStreetAddress1.ReadOnly = True
        Me.FilerStreetAddress1.Size = New System.Drawing.Size(323, 17)
        Me.FilerStreetAddress1.TabIndex = 17
        '
        'FilerStreetAddress
        '
        Me.FilerStreetAddress.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FilerStreetAddress.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.FilerStreetAddress.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FilerStreetAddress.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FilerStreetAddress.ForeColor = System.Drawing.Color.Blue
        Me.FilerStreetAddress.Location = New System.Drawing.Point(19, 55)
        Me.FilerStreetAddress.Name = "FilerStreetAddress"
        Me.FilerStreetAddress.ReadOnly = True
        Me.FilerStreetAddress.Size = New System.Drawing.Size(323, 17)
        Me.FilerStreetAddress.TabIndex = 16
        '
        'IDRECIPIENT
        '
        Me.IDRECIPIENT.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IDRECIPIENT.ForeColor = System.Drawing.Color.Blue
        Me.IDRECIPIENT.Location = New System.Drawing.Point(705, 13)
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
        Me.IDFILER.Location = New System.Drawing.Point(705, 13)
        Me.IDFILER.Multiline = True
        Me.IDFILER.Name = "IDFILER"
        Me.IDFILER.ReadOnly = True
        Me.IDFILER.Size = New System.Drawing.Size(24, 18)
        Me.IDFILER.TabIndex = 0
        Me.IDFILER.Visible = False
        '
        'Corrected
        '
        Me.Corrected.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Corrected.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.Corrected.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Corrected.ForeColor = System.Drawing.Color.Blue
        Me.Corrected.Location = New System.Drawing.Point(275, 5)
        Me.Corrected.MaxLength = 1
        Me.Corrected.Multiline = True
        Me.Corrected.Name = "Corrected"
        Me.Corrected.Size = New System.Drawing.Size(20, 20)
        Me.Corrected.TabIndex = 1
        Me.Corrected.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TinNot
        '
        Me.TinNot.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.TinNot.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TinNot.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TinNot.ForeColor = System.Drawing.Color.Blue
        Me.TinNot.Location = New System.Drawing.Point(308, 284)
        Me.TinNot.MaxLength = 1
        Me.TinNot.Multiline = True
        Me.TinNot.Name = "TinNot"
        Me.TinNot.Size = New System.Drawing.Size(20, 20)
        Me.TinNot.TabIndex = 13
        Me.TinNot.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Void
        '
        Me.Void.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Void.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.Void.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Void.ForeColor = System.Drawing.Color.Blue
        Me.Void.Location = New System.Drawing.Point(200, 5)
        Me.Void.MaxLength = 1
        Me.Void.Multiline = True
        Me.Void.Name = "Void"
        Me.Void.Size = New System.Drawing.Size(20, 20)
        Me.Void.TabIndex = 0
        Me.Void.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'EFILE
        '
        Me.EFILE.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EFILE.ForeColor = System.Drawing.Color.Blue
        Me.EFILE.Location = New System.Drawing.Point(705, 13)
        Me.EFILE.Multiline = True
        Me.EFILE.Name = "EFILE"
        Me.EFILE.Size = New System.Drawing.Size(19, 18)
        Me.EFILE.TabIndex = 0
        Me.EFILE.Visible = False
        '
        'IDFORM
        '
        Me.IDFORM.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IDFORM.ForeColor = System.Drawing.Color.Blue
        Me.IDFORM.Location = New System.Drawing.Point(706, 13)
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
        Me.Frame1_1.Controls.Add(Me.FilerIdentificationNumber_1)
        Me.Frame1_1.Controls.Add(Me.Credit10_1)
        Me.Frame1_1.Controls.Add(Me.WorkOpportunityCredit_1)
        Me.Frame1_1.Controls.Add(Me.PatronOfAmtAdjustment_1)
        Me.Frame1_1.Controls.Add(Me.InvestmentCredit_1)
        Me.Frame1_1.Controls.Add(Me.CertainCredits_1)
        Me.Frame1_1.Controls.Add(Me.RedemptionOfNonqualifiedNoticesandRetainAllocations_1)
        Me.Frame1_1.Controls.Add(Me.FederalIncomeTaxWithheld_1)
        Me.Frame1_1.Controls.Add(Me.PerUnitRetainAllocations_1)
        Me.Frame1_1.Controls.Add(Me.NonpatronageDistributions_1)
        Me.Frame1_1.Controls.Add(Me.PatronageDividends_1)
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
        Me.Frame1_1.Controls.Add(Me.IDRECIPIENT_1)
        Me.Frame1_1.Controls.Add(Me.IDFILER_1)
        Me.Frame1_1.Controls.Add(Me.Corrected_1)
        Me.Frame1_1.Controls.Add(Me.TinNot_1)
        Me.Frame1_1.Controls.Add(Me.Void_1)
        Me.Frame1_1.Controls.Add(Me.EFILE_1)
        Me.Frame1_1.Controls.Add(Me.IDFORM_1)
        Me.Frame1_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame1_1.Location = New System.Drawing.Point(0, 380)
        Me.Frame1_1.Name = "Frame1_1"
        Me.Frame1_1.Size = New System.Drawing.Size(740, 332)
        Me.Frame1_1.TabIndex = 74
        Me.Frame1_1.TabStop = False
        Me.Frame1_1.Visible = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Times New Roman", 22.0!, System.Drawing.FontStyle.Bold)
        Me.Label1.ForeColor = System.Drawing.Color.Crimson
        Me.Label1.Location = New System.Drawing.Point(503, 57)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(75, 35)
        Me.Label1.TabIndex = 39
        Me.Label1.Text = "2010"
        '
        'FilerIdentificationNumber_1
        '
        Me.FilerIdentificationNumber_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FilerIdentificationNumber_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.FilerIdentificationNumber_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FilerIdentificationNumber_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FilerIdentificationNumber_1.ForeColor = System.Drawing.Color.Blue
        Me.FilerIdentificationNumber_1.Location = New System.Drawing.Point(16, 140)
        Me.FilerIdentificationNumber_1.Name = "FilerIdentificationNumber_1"
        Me.FilerIdentificationNumber_1.ReadOnly = True
        Me.FilerIdentificationNumber_1.Size = New System.Drawing.Size(163, 15)
        Me.FilerIdentificationNumber_1.TabIndex = 20
        '
        'Credit10_1
        '
        Me.Credit10_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Credit10_1.BackColor = System.Drawing.Color.Gainsboro
        Me.Credit10_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Credit10_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Credit10_1.ForeColor = System.Drawing.Color.Blue
        Me.Credit10_1.Location = New System.Drawing.Point(364, 289)
        Me.Credit10_1.Name = "Credit10_1"
        Me.Credit10_1.Size = New System.Drawing.Size(256, 15)
        Me.Credit10_1.TabIndex = 11
        Me.Credit10_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'WorkOpportunityCredit_1
        '
        Me.WorkOpportunityCredit_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.WorkOpportunityCredit_1.BackColor = System.Drawing.Color.Gainsboro
        Me.WorkOpportunityCredit_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.WorkOpportunityCredit_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WorkOpportunityCredit_1.ForeColor = System.Drawing.Color.Blue
        Me.WorkOpportunityCredit_1.Location = New System.Drawing.Point(364, 256)
        Me.WorkOpportunityCredit_1.Name = "WorkOpportunityCredit_1"
        Me.WorkOpportunityCredit_1.Size = New System.Drawing.Size(119, 15)
        Me.WorkOpportunityCredit_1.TabIndex = 9
        Me.WorkOpportunityCredit_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'PatronOfAmtAdjustment_1
        '
        Me.PatronOfAmtAdjustment_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PatronOfAmtAdjustment_1.BackColor = System.Drawing.Color.Gainsboro
        Me.PatronOfAmtAdjustment_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.PatronOfAmtAdjustment_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PatronOfAmtAdjustment_1.ForeColor = System.Drawing.Color.Blue
        Me.PatronOfAmtAdjustment_1.Location = New System.Drawing.Point(501, 256)
        Me.PatronOfAmtAdjustment_1.Name = "PatronOfAmtAdjustment_1"
        Me.PatronOfAmtAdjustment_1.Size = New System.Drawing.Size(119, 15)
        Me.PatronOfAmtAdjustment_1.TabIndex = 10
        Me.PatronOfAmtAdjustment_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'InvestmentCredit_1
        '
        Me.InvestmentCredit_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.InvestmentCredit_1.BackColor = System.Drawing.Color.Gainsboro
        Me.InvestmentCredit_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.InvestmentCredit_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InvestmentCredit_1.ForeColor = System.Drawing.Color.Blue
        Me.InvestmentCredit_1.Location = New System.Drawing.Point(501, 224)
        Me.InvestmentCredit_1.Name = "InvestmentCredit_1"
        Me.InvestmentCredit_1.Size = New System.Drawing.Size(119, 15)
        Me.InvestmentCredit_1.TabIndex = 8
        Me.InvestmentCredit_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'CertainCredits_1
        '
        Me.CertainCredits_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CertainCredits_1.BackColor = System.Drawing.Color.Gainsboro
        Me.CertainCredits_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.CertainCredits_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CertainCredits_1.ForeColor = System.Drawing.Color.Blue
        Me.CertainCredits_1.Location = New System.Drawing.Point(501, 191)
        Me.CertainCredits_1.Name = "CertainCredits_1"
        Me.CertainCredits_1.Size = New System.Drawing.Size(119, 15)
        Me.CertainCredits_1.TabIndex = 7
        Me.CertainCredits_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'RedemptionOfNonqualifiedNoticesandRetainAllocations_1
        '
        Me.RedemptionOfNonqualifiedNoticesandRetainAllocations_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RedemptionOfNonqualifiedNoticesandRetainAllocations_1.BackColor = System.Drawing.Color.Gainsboro
        Me.RedemptionOfNonqualifiedNoticesandRetainAllocations_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RedemptionOfNonqualifiedNoticesandRetainAllocations_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RedemptionOfNonqualifiedNoticesandRetainAllocations_1.ForeColor = System.Drawing.Color.Blue
        Me.RedemptionOfNonqualifiedNoticesandRetainAllocations_1.Location = New System.Drawing.Point(364, 191)
        Me.RedemptionOfNonqualifiedNoticesandRetainAllocations_1.Name = "RedemptionOfNonqualifiedNoticesandRetainAllocations_1"
        Me.RedemptionOfNonqualifiedNoticesandRetainAllocations_1.Size = New System.Drawing.Size(119, 15)
        Me.RedemptionOfNonqualifiedNoticesandRetainAllocations_1.TabIndex = 6
        Me.RedemptionOfNonqualifiedNoticesandRetainAllocations_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'FederalIncomeTaxWithheld_1
        '
        Me.FederalIncomeTaxWithheld_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FederalIncomeTaxWithheld_1.BackColor = System.Drawing.Color.Gainsboro
        Me.FederalIncomeTaxWithheld_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FederalIncomeTaxWithheld_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FederalIncomeTaxWithheld_1.ForeColor = System.Drawing.Color.Blue
        Me.FederalIncomeTaxWithheld_1.Location = New System.Drawing.Point(364, 141)
        Me.FederalIncomeTaxWithheld_1.Name = "FederalIncomeTaxWithheld_1"
        Me.FederalIncomeTaxWithheld_1.Size = New System.Drawing.Size(119, 15)
        Me.FederalIncomeTaxWithheld_1.TabIndex = 5
        Me.FederalIncomeTaxWithheld_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'PerUnitRetainAllocations_1
        '
        Me.PerUnitRetainAllocations_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PerUnitRetainAllocations_1.BackColor = System.Drawing.Color.Gainsboro
        Me.PerUnitRetainAllocations_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.PerUnitRetainAllocations_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PerUnitRetainAllocations_1.ForeColor = System.Drawing.Color.Blue
        Me.PerUnitRetainAllocations_1.Location = New System.Drawing.Point(364, 109)
        Me.PerUnitRetainAllocations_1.Name = "PerUnitRetainAllocations_1"
        Me.PerUnitRetainAllocations_1.Size = New System.Drawing.Size(119, 15)
        Me.PerUnitRetainAllocations_1.TabIndex = 4
        Me.PerUnitRetainAllocations_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NonpatronageDistributions_1
        '
        Me.NonpatronageDistributions_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NonpatronageDistributions_1.BackColor = System.Drawing.Color.Gainsboro
        Me.NonpatronageDistributions_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.NonpatronageDistributions_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NonpatronageDistributions_1.ForeColor = System.Drawing.Color.Blue
        Me.NonpatronageDistributions_1.Location = New System.Drawing.Point(364, 76)
        Me.NonpatronageDistributions_1.Name = "NonpatronageDistributions_1"
        Me.NonpatronageDistributions_1.Size = New System.Drawing.Size(119, 15)
        Me.NonpatronageDistributions_1.TabIndex = 3
        Me.NonpatronageDistributions_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'PatronageDividends_1
        '
        Me.PatronageDividends_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PatronageDividends_1.BackColor = System.Drawing.Color.Gainsboro
        Me.PatronageDividends_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.PatronageDividends_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PatronageDividends_1.ForeColor = System.Drawing.Color.Blue
        Me.PatronageDividends_1.Location = New System.Drawing.Point(364, 43)
        Me.PatronageDividends_1.Name = "PatronageDividends_1"
        Me.PatronageDividends_1.Size = New System.Drawing.Size(119, 15)
        Me.PatronageDividends_1.TabIndex = 2
        Me.PatronageDividends_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'RecipientSocialSecurityNumber_1
        '
        Me.RecipientSocialSecurityNumber_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RecipientSocialSecurityNumber_1.BackColor = System.Drawing.Color.Gainsboro
        Me.RecipientSocialSecurityNumber_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RecipientSocialSecurityNumber_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecipientSocialSecurityNumber_1.ForeColor = System.Drawing.Color.Blue
        Me.RecipientSocialSecurityNumber_1.Location = New System.Drawing.Point(184, 140)
        Me.RecipientSocialSecurityNumber_1.Name = "RecipientSocialSecurityNumber_1"
        Me.RecipientSocialSecurityNumber_1.ReadOnly = True
        Me.RecipientSocialSecurityNumber_1.Size = New System.Drawing.Size(157, 15)
        Me.RecipientSocialSecurityNumber_1.TabIndex = 21
        '
        'RecipientStreetAddress_1
        '
        Me.RecipientStreetAddress_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RecipientStreetAddress_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RecipientStreetAddress_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RecipientStreetAddress_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecipientStreetAddress_1.ForeColor = System.Drawing.Color.Blue
        Me.RecipientStreetAddress_1.Location = New System.Drawing.Point(20, 223)
        Me.RecipientStreetAddress_1.Name = "RecipientStreetAddress_1"
        Me.RecipientStreetAddress_1.ReadOnly = True
        Me.RecipientStreetAddress_1.Size = New System.Drawing.Size(325, 15)
        Me.RecipientStreetAddress_1.TabIndex = 24
        '
        'RecipientName1_1
        '
        Me.RecipientName1_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RecipientName1_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RecipientName1_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RecipientName1_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecipientName1_1.ForeColor = System.Drawing.Color.Blue
        Me.RecipientName1_1.Location = New System.Drawing.Point(20, 191)
        Me.RecipientName1_1.Name = "RecipientName1_1"
        Me.RecipientName1_1.ReadOnly = True
        Me.RecipientName1_1.Size = New System.Drawing.Size(325, 15)
        Me.RecipientName1_1.TabIndex = 23
        '
        'RecipientName_1
        '
        Me.RecipientName_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RecipientName_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RecipientName_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RecipientName_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecipientName_1.ForeColor = System.Drawing.Color.Blue
        Me.RecipientName_1.Location = New System.Drawing.Point(20, 175)
        Me.RecipientName_1.Name = "RecipientName_1"
        Me.RecipientName_1.ReadOnly = True
        Me.RecipientName_1.Size = New System.Drawing.Size(325, 15)
        Me.RecipientName_1.TabIndex = 22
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
        Me.AccountNumber_1.Size = New System.Drawing.Size(257, 15)
        Me.AccountNumber_1.TabIndex = 12
        '
        'RecipientCityStateZipcode_1
        '
        Me.RecipientCityStateZipcode_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RecipientCityStateZipcode_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RecipientCityStateZipcode_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RecipientCityStateZipcode_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecipientCityStateZipcode_1.ForeColor = System.Drawing.Color.Blue
        Me.RecipientCityStateZipcode_1.Location = New System.Drawing.Point(20, 256)
        Me.RecipientCityStateZipcode_1.Name = "RecipientCityStateZipcode_1"
        Me.RecipientCityStateZipcode_1.ReadOnly = True
        Me.RecipientCityStateZipcode_1.Size = New System.Drawing.Size(325, 15)
        Me.RecipientCityStateZipcode_1.TabIndex = 25
        '
        'FilerName_1
        '
        Me.FilerName_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FilerName_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.FilerName_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FilerName_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FilerName_1.ForeColor = System.Drawing.Color.Blue
        Me.FilerName_1.Location = New System.Drawing.Point(19, 41)
        Me.FilerName_1.Name = "FilerName_1"
        Me.FilerName_1.ReadOnly = True
        Me.FilerName_1.Size = New System.Drawing.Size(323, 15)
        Me.FilerName_1.TabIndex = 15
        '
        'FilerTelephone_1
        '
        Me.FilerTelephone_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FilerTelephone_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.FilerTelephone_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FilerTelephone_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FilerTelephone_1.ForeColor = System.Drawing.Color.Blue
        Me.FilerTelephone_1.Location = New System.Drawing.Point(19, 105)
        Me.FilerTelephone_1.Name = "FilerTelephone_1"
        Me.FilerTelephone_1.ReadOnly = True
        Me.FilerTelephone_1.Size = New System.Drawing.Size(322, 15)
        Me.FilerTelephone_1.TabIndex = 19
        '
        'FilerCityStateZipcode_1
        '
        Me.FilerCityStateZipcode_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FilerCityStateZipcode_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.FilerCityStateZipcode_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FilerCityStateZipcode_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FilerCityStateZipcode_1.ForeColor = System.Drawing.Color.Blue
        Me.FilerCityStateZipcode_1.Location = New System.Drawing.Point(19, 89)
        Me.FilerCityStateZipcode_1.Name = "FilerCityStateZipcode_1"
        Me.FilerCityStateZipcode_1.ReadOnly = True
        Me.FilerCityStateZipcode_1.Size = New System.Drawing.Size(322, 15)
        Me.FilerCityStateZipcode_1.TabIndex = 18
        '
        'FilerStreetAddress1_1
        '
        Me.FilerStreetAddress1_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FilerStreetAddress1_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.FilerStreetAddress1_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FilerStreetAddress1_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FilerStreetAddress1_1.ForeColor = System.Drawing.Color.Blue
        Me.FilerStreetAddress1_1.Location = New System.Drawing.Point(19, 73)
        Me.FilerStreetAddress1_1.Name = "FilerStreetAddress1_1"
        Me.FilerStreetAddress1_1.ReadOnly = True
        Me.FilerStreetAddress1_1.Size = New System.Drawing.Size(323, 15)
        Me.FilerStreetAddress1_1.TabIndex = 17
        '
        'FilerStreetAddress_1
        '
        Me.FilerStreetAddress_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FilerStreetAddress_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.FilerStreetAddress_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FilerStreetAddress_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FilerStreetAddress_1.ForeColor = System.Drawing.Color.Blue
        Me.FilerStreetAddress_1.Location = New System.Drawing.Point(19, 57)
        Me.FilerStreetAddress_1.Name = "FilerStreetAddress_1"
        Me.FilerStreetAddress_1.ReadOnly = True
        Me.FilerStreetAddress_1.Size = New System.Drawing.Size(323, 15)
        Me.FilerStreetAddress_1.TabIndex = 16
        '
        'IDRECIPIENT_1
        '
        Me.IDRECIPIENT_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IDRECIPIENT_1.ForeColor = System.Drawing.Color.Blue
        Me.IDRECIPIENT_1.Location = New System.Drawing.Point(676, 13)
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
        Me.IDFILER_1.Location = New System.Drawing.Point(646, 13)
        Me.IDFILER_1.Multiline = True
        Me.IDFILER_1.Name = "IDFILER_1"
        Me.IDFILER_1.ReadOnly = True
        Me.IDFILER_1.Size = New System.Drawing.Size(24, 18)
        Me.IDFILER_1.TabIndex = 0
        Me.IDFILER_1.Visible = False
        '
        'Corrected_1
        '
        Me.Corrected_1.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Corrected_1.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Corrected_1.ForeColor = System.Drawing.Color.Blue
        Me.Corrected_1.Location = New System.Drawing.Point(275, 7)
        Me.Corrected_1.MaxLength = 1
        Me.Corrected_1.Multiline = True
        Me.Corrected_1.Name = "Corrected_1"
        Me.Corrected_1.Size = New System.Drawing.Size(20, 18)
        Me.Corrected_1.TabIndex = 1
        Me.Corrected_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TinNot_1
        '
        Me.TinNot_1.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.TinNot_1.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TinNot_1.ForeColor = System.Drawing.Color.Blue
        Me.TinNot_1.Location = New System.Drawing.Point(308, 286)
        Me.TinNot_1.MaxLength = 1
        Me.TinNot_1.Multiline = True
        Me.TinNot_1.Name = "TinNot_1"
        Me.TinNot_1.Size = New System.Drawing.Size(20, 18)
        Me.TinNot_1.TabIndex = 13
        Me.TinNot_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Void_1
        '
        Me.Void_1.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Void_1.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Void_1.ForeColor = System.Drawing.Color.Blue
        Me.Void_1.Location = New System.Drawing.Point(200, 7)
        Me.Void_1.MaxLength = 1
        Me.Void_1.Multiline = True
        Me.Void_1.Name = "Void_1"
        Me.Void_1.Size = New System.Drawing.Size(20, 18)
        Me.Void_1.TabIndex = 0
        Me.Void_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'EFILE_1
        '
        Me.EFILE_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EFILE_1.ForeColor = System.Drawing.Color.Blue
        Me.EFILE_1.Location = New System.Drawing.Point(621, 13)
        Me.EFILE_1.Multiline = True
        Me.EFILE_1.Name = "EFILE_1"
        Me.EFILE_1.Size = New System.Drawing.Size(19, 18)
        Me.EFILE_1.TabIndex = 0
        Me.EFILE_1.Visible = False
        '
        'IDFORM_1
        '
        Me.IDFORM_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IDFORM_1.ForeColor = System.Drawing.Color.Blue
        Me.IDFORM_1.Location = New System.Drawing.Point(706, 13)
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
        Me.Frame1_2.Controls.Add(Me.FilerIdentificationNumber_2)
        Me.Frame1_2.Controls.Add(Me.Credit10_2)
        Me.Frame1_2.Controls.Add(Me.WorkOpportunityCredit_2)
        Me.Frame1_2.Controls.Add(Me.PatronOfAmtAdjustment_2)
        Me.Frame1_2.Controls.Add(Me.InvestmentCredit_2)
        Me.Frame1_2.Controls.Add(Me.CertainCredits_2)
        Me.Frame1_2.Controls.Add(Me.RedemptionOfNonqualifiedNoticesandRetainAllocations_2)
        Me.Frame1_2.Controls.Add(Me.FederalIncomeTaxWithheld_2)
        Me.Frame1_2.Controls.Add(Me.PerUnitRetainAllocations_2)
        Me.Frame1_2.Controls.Add(Me.NonpatronageDistributions_2)
        Me.Frame1_2.Controls.Add(Me.PatronageDividends_2)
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
        Me.Frame1_2.Controls.Add(Me.IDRECIPIENT_2)
        Me.Frame1_2.Controls.Add(Me.IDFILER_2)
        Me.Frame1_2.Controls.Add(Me.Corrected_2)
        Me.Frame1_2.Controls.Add(Me.TinNot_2)
        Me.Frame1_2.Controls.Add(Me.Void_2)
        Me.Frame1_2.Controls.Add(Me.EFILE_2)
        Me.Frame1_2.Controls.Add(Me.IDFORM_2)
        Me.Frame1_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame1_2.Location = New System.Drawing.Point(0, 738)
        Me.Frame1_2.Name = "Frame1_2"
        Me.Frame1_2.Size = New System.Drawing.Size(740, 332)
        Me.Frame1_2.TabIndex = 75
        Me.Frame1_2.TabStop = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Times New Roman", 22.0!, System.Drawing.FontStyle.Bold)
        Me.Label2.ForeColor = System.Drawing.Color.Crimson
        Me.Label2.Location = New System.Drawing.Point(503, 57)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(75, 35)
        Me.Label2.TabIndex = 39
        Me.Label2.Text = "2010"
        '
        'FilerIdentificationNumber_2
        '
        Me.FilerIdentificationNumber_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FilerIdentificationNumber_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.FilerIdentificationNumber_2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FilerIdentificationNumber_2.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FilerIdentificationNumber_2.ForeColor = System.Drawing.Color.Blue
        Me.FilerIdentificationNumber_2.Location = New System.Drawing.Point(16, 140)
        Me.FilerIdentificationNumber_2.Name = "FilerIdentificationNumber_2"
        Me.FilerIdentificationNumber_2.ReadOnly = True
        Me.FilerIdentificationNumber_2.Size = New System.Drawing.Size(163, 15)
        Me.FilerIdentificationNumber_2.TabIndex = 20
        '
        'Credit10_2
        '
        Me.Credit10_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Credit10_2.BackColor = System.Drawing.Color.Gainsboro
        Me.Credit10_2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Credit10_2.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Credit10_2.ForeColor = System.Drawing.Color.Blue
        Me.Credit10_2.Location = New System.Drawing.Point(364, 289)
        Me.Credit10_2.Name = "Credit10_2"
        Me.Credit10_2.Size = New System.Drawing.Size(256, 15)
        Me.Credit10_2.TabIndex = 11
        Me.Credit10_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'WorkOpportunityCredit_2
        '
        Me.WorkOpportunityCredit_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.WorkOpportunityCredit_2.BackColor = System.Drawing.Color.Gainsboro
        Me.WorkOpportunityCredit_2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.WorkOpportunityCredit_2.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WorkOpportunityCredit_2.ForeColor = System.Drawing.Color.Blue
        Me.WorkOpportunityCredit_2.Location = New System.Drawing.Point(364, 256)
        Me.WorkOpportunityCredit_2.Name = "WorkOpportunityCredit_2"
        Me.WorkOpportunityCredit_2.Size = New System.Drawing.Size(119, 15)
        Me.WorkOpportunityCredit_2.TabIndex = 9
        Me.WorkOpportunityCredit_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'PatronOfAmtAdjustment_2
        '
        Me.PatronOfAmtAdjustment_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PatronOfAmtAdjustment_2.BackColor = System.Drawing.Color.Gainsboro
        Me.PatronOfAmtAdjustment_2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.PatronOfAmtAdjustment_2.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PatronOfAmtAdjustment_2.ForeColor = System.Drawing.Color.Blue
        Me.PatronOfAmtAdjustment_2.Location = New System.Drawing.Point(501, 256)
        Me.PatronOfAmtAdjustment_2.Name = "PatronOfAmtAdjustment_2"
        Me.PatronOfAmtAdjustment_2.Size = New System.Drawing.Size(119, 15)
        Me.PatronOfAmtAdjustment_2.TabIndex = 10
        Me.PatronOfAmtAdjustment_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'InvestmentCredit_2
        '
        Me.InvestmentCredit_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.InvestmentCredit_2.BackColor = System.Drawing.Color.Gainsboro
        Me.InvestmentCredit_2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.InvestmentCredit_2.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InvestmentCredit_2.ForeColor = System.Drawing.Color.Blue
        Me.InvestmentCredit_2.Location = New System.Drawing.Point(501, 224)
        Me.InvestmentCredit_2.Name = "InvestmentCredit_2"
        Me.InvestmentCredit_2.Size = New System.Drawing.Size(119, 15)
        Me.InvestmentCredit_2.TabIndex = 8
        Me.InvestmentCredit_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'CertainCredits_2
        '
        Me.CertainCredits_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CertainCredits_2.BackColor = System.Drawing.Color.Gainsboro
        Me.CertainCredits_2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.CertainCredits_2.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CertainCredits_2.ForeColor = System.Drawing.Color.Blue
        Me.CertainCredits_2.Location = New System.Drawing.Point(501, 191)
        Me.CertainCredits_2.Name = "CertainCredits_2"
        Me.CertainCredits_2.Size = New System.Drawing.Size(119, 15)
        Me.CertainCredits_2.TabIndex = 7
        Me.CertainCredits_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'RedemptionOfNonqualifiedNoticesandRetainAllocations_2
        '
        Me.RedemptionOfNonqualifiedNoticesandRetainAllocations_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RedemptionOfNonqualifiedNoticesandRetainAllocations_2.BackColor = System.Drawing.Color.Gainsboro
        Me.RedemptionOfNonqualifiedNoticesandRetainAllocations_2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RedemptionOfNonqualifiedNoticesandRetainAllocations_2.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RedemptionOfNonqualifiedNoticesandRetainAllocations_2.ForeColor = System.Drawing.Color.Blue
        Me.RedemptionOfNonqualifiedNoticesandRetainAllocations_2.Location = New System.Drawing.Point(364, 191)
        Me.RedemptionOfNonqualifiedNoticesandRetainAllocations_2.Name = "RedemptionOfNonqualifiedNoticesandRetainAllocations_2"
        Me.RedemptionOfNonqualifiedNoticesandRetainAllocations_2.Size = New System.Drawing.Size(119, 15)
        Me.RedemptionOfNonqualifiedNoticesandRetainAllocations_2.TabIndex = 6
        Me.RedemptionOfNonqualifiedNoticesandRetainAllocations_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'FederalIncomeTaxWithheld_2
        '
        Me.FederalIncomeTaxWithheld_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FederalIncomeTaxWithheld_2.BackColor = System.Drawing.Color.Gainsboro
        Me.FederalIncomeTaxWithheld_2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FederalIncomeTaxWithheld_2.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FederalIncomeTaxWithheld_2.ForeColor = System.Drawing.Color.Blue
        Me.FederalIncomeTaxWithheld_2.Location = New System.Drawing.Point(364, 141)
        Me.FederalIncomeTaxWithheld_2.Name = "FederalIncomeTaxWithheld_2"
        Me.FederalIncomeTaxWithheld_2.Size = New System.Drawing.Size(119, 15)
        Me.FederalIncomeTaxWithheld_2.TabIndex = 5
        Me.FederalIncomeTaxWithheld_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'PerUnitRetainAllocations_2
        '
        Me.PerUnitRetainAllocations_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PerUnitRetainAllocations_2.BackColor = System.Drawing.Color.Gainsboro
        Me.PerUnitRetainAllocations_2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.PerUnitRetainAllocations_2.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PerUnitRetainAllocations_2.ForeColor = System.Drawing.Color.Blue
        Me.PerUnitRetainAllocations_2.Location = New System.Drawing.Point(364, 109)
        Me.PerUnitRetainAllocations_2.Name = "PerUnitRetainAllocations_2"
        Me.PerUnitRetainAllocations_2.Size = New System.Drawing.Size(119, 15)
        Me.PerUnitRetainAllocations_2.TabIndex = 4
        Me.PerUnitRetainAllocations_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NonpatronageDistributions_2
        '
        Me.NonpatronageDistributions_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NonpatronageDistributions_2.BackColor = System.Drawing.Color.Gainsboro
        Me.NonpatronageDistributions_2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.NonpatronageDistributions_2.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NonpatronageDistributions_2.ForeColor = System.Drawing.Color.Blue
        Me.NonpatronageDistributions_2.Location = New System.Drawing.Point(364, 76)
        Me.NonpatronageDistributions_2.Name = "NonpatronageDistributions_2"
        Me.NonpatronageDistributions_2.Size = New System.Drawing.Size(119, 15)
        Me.NonpatronageDistributions_2.TabIndex = 3
        Me.NonpatronageDistributions_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'PatronageDividends_2
        '
        Me.PatronageDividends_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PatronageDividends_2.BackColor = System.Drawing.Color.Gainsboro
        Me.PatronageDividends_2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.PatronageDividends_2.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PatronageDividends_2.ForeColor = System.Drawing.Color.Blue
        Me.PatronageDividends_2.Location = New System.Drawing.Point(364, 43)
        Me.PatronageDividends_2.Name = "PatronageDividends_2"
        Me.PatronageDividends_2.Size = New System.Drawing.Size(119, 15)
        Me.PatronageDividends_2.TabIndex = 2
        Me.PatronageDividends_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'RecipientSocialSecurityNumber_2
        '
        Me.RecipientSocialSecurityNumber_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RecipientSocialSecurityNumber_2.BackColor = System.Drawing.Color.Gainsboro
        Me.RecipientSocialSecurityNumber_2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RecipientSocialSecurityNumber_2.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecipientSocialSecurityNumber_2.ForeColor = System.Drawing.Color.Blue
        Me.RecipientSocialSecurityNumber_2.Location = New System.Drawing.Point(184, 140)
        Me.RecipientSocialSecurityNumber_2.Name = "RecipientSocialSecurityNumber_2"
        Me.RecipientSocialSecurityNumber_2.ReadOnly = True
        Me.RecipientSocialSecurityNumber_2.Size = New System.Drawing.Size(157, 15)
        Me.RecipientSocialSecurityNumber_2.TabIndex = 21
        '
        'RecipientStreetAddress_2
        '
        Me.RecipientStreetAddress_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RecipientStreetAddress_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RecipientStreetAddress_2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RecipientStreetAddress_2.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecipientStreetAddress_2.ForeColor = System.Drawing.Color.Blue
        Me.RecipientStreetAddress_2.Location = New System.Drawing.Point(20, 223)
        Me.RecipientStreetAddress_2.Name = "RecipientStreetAddress_2"
        Me.RecipientStreetAddress_2.ReadOnly = True
        Me.RecipientStreetAddress_2.Size = New System.Drawing.Size(325, 15)
        Me.RecipientStreetAddress_2.TabIndex = 24
        '
        'RecipientName1_2
        '
        Me.RecipientName1_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RecipientName1_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RecipientName1_2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RecipientName1_2.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecipientName1_2.ForeColor = System.Drawing.Color.Blue
        Me.RecipientName1_2.Location = New System.Drawing.Point(20, 191)
        Me.RecipientName1_2.Name = "RecipientName1_2"
        Me.RecipientName1_2.ReadOnly = True
        Me.RecipientName1_2.Size = New System.Drawing.Size(325, 15)
        Me.RecipientName1_2.TabIndex = 23
        '
        'RecipientName_2
        '
        Me.RecipientName_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RecipientName_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RecipientName_2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RecipientName_2.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecipientName_2.ForeColor = System.Drawing.Color.Blue
        Me.RecipientName_2.Location = New System.Drawing.Point(20, 175)
        Me.RecipientName_2.Name = "RecipientName_2"
        Me.RecipientName_2.ReadOnly = True
        Me.RecipientName_2.Size = New System.Drawing.Size(325, 15)
        Me.RecipientName_2.TabIndex = 22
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
        Me.AccountNumber_2.Size = New System.Drawing.Size(257, 15)
        Me.AccountNumber_2.TabIndex = 12
        '
        'RecipientCityStateZipcode_2
        '
        Me.RecipientCityStateZipcode_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RecipientCityStateZipcode_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RecipientCityStateZipcode_2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RecipientCityStateZipcode_2.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecipientCityStateZipcode_2.ForeColor = System.Drawing.Color.Blue
        Me.RecipientCityStateZipcode_2.Location = New System.Drawing.Point(20, 256)
        Me.RecipientCityStateZipcode_2.Name = "RecipientCityStateZipcode_2"
        Me.RecipientCityStateZipcode_2.ReadOnly = True
        Me.RecipientCityStateZipcode_2.Size = New System.Drawing.Size(325, 15)
        Me.RecipientCityStateZipcode_2.TabIndex = 25
        '
        'FilerName_2
        '
        Me.FilerName_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FilerName_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.FilerName_2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FilerName_2.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FilerName_2.ForeColor = System.Drawing.Color.Blue
        Me.FilerName_2.Location = New System.Drawing.Point(19, 41)
        Me.FilerName_2.Name = "FilerName_2"
        Me.FilerName_2.ReadOnly = True
        Me.FilerName_2.Size = New System.Drawing.Size(323, 15)
        Me.FilerName_2.TabIndex = 15
        '
        'FilerTelephone_2
        '
        Me.FilerTelephone_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FilerTelephone_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.FilerTelephone_2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FilerTelephone_2.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FilerTelephone_2.ForeColor = System.Drawing.Color.Blue
        Me.FilerTelephone_2.Location = New System.Drawing.Point(19, 105)
        Me.FilerTelephone_2.Name = "FilerTelephone_2"
        Me.FilerTelephone_2.ReadOnly = True
        Me.FilerTelephone_2.Size = New System.Drawing.Size(322, 15)
        Me.FilerTelephone_2.TabIndex = 19
        '
        'FilerCityStateZipcode_2
        '
        Me.FilerCityStateZipcode_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FilerCityStateZipcode_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.FilerCityStateZipcode_2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FilerCityStateZipcode_2.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FilerCityStateZipcode_2.ForeColor = System.Drawing.Color.Blue
        Me.FilerCityStateZipcode_2.Location = New System.Drawing.Point(19, 89)
        Me.FilerCityStateZipcode_2.Name = "FilerCityStateZipcode_2"
        Me.FilerCityStateZipcode_2.ReadOnly = True
        Me.FilerCityStateZipcode_2.Size = New System.Drawing.Size(322, 15)
        Me.FilerCityStateZipcode_2.TabIndex = 18
        '
        'FilerStreetAddress1_2
        '
        Me.FilerStreetAddress1_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FilerStreetAddress1_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.FilerStreetAddress1_2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FilerStreetAddress1_2.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FilerStreetAddress1_2.ForeColor = System.Drawing.Color.Blue
        Me.FilerStreetAddress1_2.Location = New System.Drawing.Point(19, 73)
        Me.FilerStreetAddress1_2.Name = "FilerStreetAddress1_2"
        Me.FilerStreetAddress1_2.ReadOnly = True
        Me.FilerStreetAddress1_2.Size = New System.Drawing.Size(323, 15)
        Me.FilerStreetAddress1_2.TabIndex = 17
        '
        'FilerStreetAddress_2
        '
        Me.FilerStreetAddress_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FilerStreetAddress_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.FilerStreetAddress_2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FilerStreetAddress_2.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FilerStreetAddress_2.ForeColor = System.Drawing.Color.Blue
        Me.FilerStreetAddress_2.Location = New System.Drawing.Point(19, 57)
        Me.FilerStreetAddress_2.Name = "FilerStreetAddress_2"
        Me.FilerStreetAddress_2.ReadOnly = True
        Me.FilerStreetAddress_2.Size = New System.Drawing.Size(323, 15)
        Me.FilerStreetAddress_2.TabIndex = 16
        '
        'IDRECIPIENT_2
        '
        Me.IDRECIPIENT_2.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IDRECIPIENT_2.ForeColor = System.Drawing.Color.Blue
        Me.IDRECIPIENT_2.Location = New System.Drawing.Point(676, 13)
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
        Me.IDFILER_2.Location = New System.Drawing.Point(646, 13)
        Me.IDFILER_2.Multiline = True
        Me.IDFILER_2.Name = "IDFILER_2"
        Me.IDFILER_2.ReadOnly = True
        Me.IDFILER_2.Size = New System.Drawing.Size(24, 18)
        Me.IDFILER_2.TabIndex = 0
        Me.IDFILER_2.Visible = False
        '
        'Corrected_2
        '
        Me.Corrected_2.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Corrected_2.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Corrected_2.ForeColor = System.Drawing.Color.Blue
        Me.Corrected_2.Location = New System.Drawing.Point(275, 7)
        Me.Corrected_2.MaxLength = 1
        Me.Corrected_2.Multiline = True
        Me.Corrected_2.Name = "Corrected_2"
        Me.Corrected_2.Size = New System.Drawing.Size(20, 18)
        Me.Corrected_2.TabIndex = 1
        Me.Corrected_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TinNot_2
        '
        Me.TinNot_2.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.TinNot_2.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TinNot_2.ForeColor = System.Drawing.Color.Blue
        Me.TinNot_2.Location = New System.Drawing.Point(308, 286)
        Me.TinNot_2.MaxLength = 1
        Me.TinNot_2.Multiline = True
        Me.TinNot_2.Name = "TinNot_2"
        Me.TinNot_2.Size = New System.Drawing.Size(20, 18)
        Me.TinNot_2.TabIndex = 13
        Me.TinNot_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Void_2
        '
        Me.Void_2.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Void_2.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Void_2.ForeColor = System.Drawing.Color.Blue
        Me.Void_2.Location = New System.Drawing.Point(200, 7)
        Me.Void_2.MaxLength = 1
        Me.Void_2.Multiline = True
        Me.Void_2.Name = "Void_2"
        Me.Void_2.Size = New System.Drawing.Size(20, 18)
        Me.Void_2.TabIndex = 0
        Me.Void_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'EFILE_2
        '
        Me.EFILE_2.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EFILE_2.ForeColor = System.Drawing.Color.Blue
        Me.EFILE_2.Location = New System.Drawing.Point(621, 13)
        Me.EFILE_2.Multiline = True
        Me.EFILE_2.Name = "EFILE_2"
        Me.EFILE_2.Size = New System.Drawing.Size(19, 18)
        Me.EFILE_2.TabIndex = 0
        Me.EFILE_2.Visible = False
        '
        'IDFORM_2
        '
        Me.IDFORM_2.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IDFORM_2.ForeColor = System.Drawing.Color.Blue
        Me.IDFORM_2.Location = New System.Drawing.Point(706, 13)
        Me.IDFORM_2.Multiline = True
        Me.IDFORM_2.Name = "IDFORM_2"
        Me.IDFORM_2.ReadOnly = True
        Me.IDFORM_2.Size = New System.Drawing.Size(22, 18)
        Me.IDFORM_2.TabIndex = 0
        Me.IDFORM_2.Visible = False
        '
        'Frm1099PATR
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ClientSize = New System.Drawing.Size(743, 401)
        Me.Controls.Add(Me.Frame1_2)
        Me.Controls.Add(Me.closeform)
        Me.Controls.Add(Me.Reset)
        Me.Controls.Add(Me.Save)
        Me.Controls.Add(Me.Frame1_1)
        Me.Controls.Add(Me.bt_close)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Frame1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "Frm1099PATR"
        Me.Text = "Frm1099PATR"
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
