Partial Class Frm1099INT
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Frm1099INT))
        Me.bt_close = New System.Windows.Forms.Button
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.closeform = New System.Windows.Forms.Button
        Me.Reset = New System.Windows.Forms.Button
        Me.Save = New System.Windows.Forms.Button
        Me.Frame1 = New System.Windows.Forms.GroupBox
        Me.LabelCurrentYear = New System.Windows.Forms.Label
        Me.IDRECIPIENT = New System.Windows.Forms.TextBox
        Me.IDFILER = New System.Windows.Forms.TextBox
        Me.EFILE = New System.Windows.Forms.TextBox
        Me.IDFORM = New System.Windows.Forms.TextBox
        Me.PayerOfRTN = New System.Windows.Forms.TextBox
        Me.InterestOnUSSavingsBondsAndTreasObligations = New System.Windows.Forms.TextBox
        Me.SpecifiedPrivateActivityBond = New System.Windows.Forms.TextBox
        Me.ForeignCountryOrUS = New System.Windows.Forms.TextBox
        Me.ForeignTaxPaid = New System.Windows.Forms.TextBox
        Me.TaxExemptBondCuripNo = New System.Windows.Forms.TextBox
        Me.TaxExemptInterest = New System.Windows.Forms.TextBox
        Me.InverstmentExpenses = New System.Windows.Forms.TextBox
        Me.FederalIncomeTaxWithheld = New System.Windows.Forms.TextBox
        Me.EarlyWithdrawalPenalty = New System.Windows.Forms.TextBox
        Me.InterestIncomeNotIncludeInBox3 = New System.Windows.Forms.TextBox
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
        Me.Corrected = New System.Windows.Forms.TextBox
        Me.TinNot = New System.Windows.Forms.TextBox
        Me.Void = New System.Windows.Forms.TextBox
        Me.Frame1_1 = New System.Windows.Forms.GroupBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.IDRECIPIENT_1 = New System.Windows.Forms.TextBox
        Me.IDFILER_1 = New System.Windows.Forms.TextBox
        Me.EFILE_1 = New System.Windows.Forms.TextBox
        Me.IDFORM_1 = New System.Windows.Forms.TextBox
        Me.PayerOfRTN_1 = New System.Windows.Forms.TextBox
        Me.InterestOnUSSavingsBondsAndTreasObligations_1 = New System.Windows.Forms.TextBox
        Me.SpecifiedPrivateActivityBond_1 = New System.Windows.Forms.TextBox
        Me.ForeignCountryOrUS_1 = New System.Windows.Forms.TextBox
        Me.ForeignTaxPaid_1 = New System.Windows.Forms.TextBox
        Me.TaxExemptInterest_1 = New System.Windows.Forms.TextBox
        Me.InverstmentExpenses_1 = New System.Windows.Forms.TextBox
        Me.FederalIncomeTaxWithheld_1 = New System.Windows.Forms.TextBox
        Me.EarlyWithdrawalPenalty_1 = New System.Windows.Forms.TextBox
        Me.InterestIncomeNotIncludeInBox3_1 = New System.Windows.Forms.TextBox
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
        Me.Corrected_1 = New System.Windows.Forms.TextBox
        Me.TinNot_1 = New System.Windows.Forms.TextBox
        Me.Void_1 = New System.Windows.Forms.TextBox
        Me.Frame1_2 = New System.Windows.Forms.GroupBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.IDRECIPIENT_2 = New System.Windows.Forms.TextBox
        Me.IDFILER_2 = New System.Windows.Forms.TextBox
        Me.EFILE_2 = New System.Windows.Forms.TextBox
        Me.IDFORM_2 = New System.Windows.Forms.TextBox
        Me.PayerOfRTN_2 = New System.Windows.Forms.TextBox
        Me.InterestOnUSSavingsBondsAndTreasObligations_2 = New System.Windows.Forms.TextBox
        Me.SpecifiedPrivateActivityBond_2 = New System.Windows.Forms.TextBox
        Me.ForeignCountryOrUS_2 = New System.Windows.Forms.TextBox
        Me.ForeignTaxPaid_2 = New System.Windows.Forms.TextBox
        Me.TaxExemptInterest_2 = New System.Windows.Forms.TextBox
        Me.InverstmentExpenses_2 = New System.Windows.Forms.TextBox
        Me.FederalIncomeTaxWithheld_2 = New System.Windows.Forms.TextBox
        Me.EarlyWithdrawalPenalty_2 = New System.Windows.Forms.TextBox
        Me.InterestIncomeNotIncludeInBox3_2 = New System.Windows.Forms.TextBox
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
        Me.Corrected_2 = New System.Windows.Forms.TextBox
        Me.TinNot_2 = New System.Windows.Forms.TextBox
        Me.Void_2 = New System.Windows.Forms.TextBox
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
        Me.bt_close.Location = New System.Drawing.Point(714, -1)
        Me.bt_close.Name = "bt_close"
        Me.bt_close.Size = New System.Drawing.Size(29, 28)
        Me.bt_close.TabIndex = 44
        Me.bt_close.UseVisualStyleBackColor = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(2, -1)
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
        Me.closeform.Location = New System.Drawing.Point(472, 362)
        Me.closeform.Name = "closeform"
        Me.closeform.Size = New System.Drawing.Size(79, 32)
        Me.closeform.TabIndex = 43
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
        Me.Reset.Location = New System.Drawing.Point(327, 362)
        Me.Reset.Name = "Reset"
        Me.Reset.Size = New System.Drawing.Size(79, 32)
        Me.Reset.TabIndex = 42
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
        Me.Save.Location = New System.Drawing.Point(191, 362)
        Me.Save.Name = "Save"
        Me.Save.Size = New System.Drawing.Size(79, 32)
        Me.Save.TabIndex = 41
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
        Me.Frame1.Controls.Add(Me.PayerOfRTN)
        Me.Frame1.Controls.Add(Me.InterestOnUSSavingsBondsAndTreasObligations)
        Me.Frame1.Controls.Add(Me.SpecifiedPrivateActivityBond)
        Me.Frame1.Controls.Add(Me.ForeignCountryOrUS)
        Me.Frame1.Controls.Add(Me.ForeignTaxPaid)
        Me.Frame1.Controls.Add(Me.TaxExemptBondCuripNo)
        Me.Frame1.Controls.Add(Me.TaxExemptInterest)
        Me.Frame1.Controls.Add(Me.InverstmentExpenses)
        Me.Frame1.Controls.Add(Me.FederalIncomeTaxWithheld)
        Me.Frame1.Controls.Add(Me.EarlyWithdrawalPenalty)
        Me.Frame1.Controls.Add(Me.InterestIncomeNotIncludeInBox3)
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
        Me.Frame1.Controls.Add(Me.Corrected)
        Me.Frame1.Controls.Add(Me.TinNot)
        Me.Frame1.Controls.Add(Me.Void)
        Me.Frame1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame1.Location = New System.Drawing.Point(1, 19)
        Me.Frame1.Name = "Frame1"
        Me.Frame1.Size = New System.Drawing.Size(740, 334)
        Me.Frame1.TabIndex = 0
        Me.Frame1.TabStop = False
        '
        'LabelCurrentYear
        '
        Me.LabelCurrentYear.AutoSize = True
        Me.LabelCurrentYear.BackColor = System.Drawing.Color.Transparent
        Me.LabelCurrentYear.Font = New System.Drawing.Font("Times New Roman", 22.0!, System.Drawing.FontStyle.Bold)
        Me.LabelCurrentYear.ForeColor = System.Drawing.Color.Crimson
        Me.LabelCurrentYear.Location = New System.Drawing.Point(496, 58)
        Me.LabelCurrentYear.Name = "LabelCurrentYear"
        Me.LabelCurrentYear.Size = New System.Drawing.Size(75, 35)
        Me.LabelCurrentYear.TabIndex = 47
        Me.LabelCurrentYear.Text = "2010"
        '
        'IDRECIPIENT
        '
        Me.IDRECIPIENT.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IDRECIPIENT.ForeColor = System.Drawing.Color.Blue
        Me.IDRECIPIENT.Location = New System.Drawing.Point(710, 15)
        Me.IDRECIPIENT.Multiline = True
        Me.IDRECIPIENT.Name = "IDRECIPIENT"
        Me.IDRECIPIENT.ReadOnly = True
        Me.IDRECIPIENT.Size = New System.Drawing.Size(24, 18)
        Me.IDRECIPIENT.TabIndex = 45
        Me.IDRECIPIENT.Visible = False
        '
        'IDFILER
        '
        Me.IDFILER.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IDFILER.ForeColor = System.Drawing.Color.Blue
        Me.IDFILER.Location = New System.Drawing.Point(710, 12)
        Me.IDFILER.Multiline = True
        Me.IDFILER.Name = "IDFILER"
        Me.IDFILER.ReadOnly = True
        Me.IDFILER.Size = New System.Drawing.Size(24, 18)
        Me.IDFILER.TabIndex = 46
        Me.IDFILER.Visible = False
        '
        'EFILE
        '
        Me.EFILE.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EFILE.ForeColor = System.Drawing.Color.Blue
        Me.EFILE.Location = New System.Drawing.Point(715, 15)
        Me.EFILE.Multiline = True
        Me.EFILE.Name = "EFILE"
        Me.EFILE.Size = New System.Drawing.Size(19, 18)
        Me.EFILE.TabIndex = 43
        Me.EFILE.Visible = False
        '
        'IDFORM
        '
        Me.IDFORM.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IDFORM.ForeColor = System.Drawing.Color.Blue
        Me.IDFORM.Location = New System.Drawing.Point(715, 15)
        Me.IDFORM.Multiline = True
        Me.IDFORM.Name = "IDFORM"
        Me.IDFORM.ReadOnly = True
        Me.IDFORM.Size = New System.Drawing.Size(22, 18)
        Me.IDFORM.TabIndex = 44
        Me.IDFORM.Visible = False
        '
        'PayerOfRTN
        '
        Me.PayerOfRTN.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PayerOfRTN.BackColor = System.Drawing.Color.Gainsboro
        Me.PayerOfRTN.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.PayerOfRTN.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PayerOfRTN.ForeColor = System.Drawing.Color.Blue
        Me.PayerOfRTN.Location = New System.Drawing.Point(349, 44)
        Me.PayerOfRTN.Name = "PayerOfRTN"
        Me.PayerOfRTN.Size = New System.Drawing.Size(132, 17)
        Me.PayerOfRTN.TabIndex = 2
        '
        'InterestOnUSSavingsBondsAndTreasObligations
        '
        Me.InterestOnUSSavingsBondsAndTreasObligations.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.InterestOnUSSavingsBondsAndTreasObligations.BackColor = System.Drawing.Color.Gainsboro
        Me.InterestOnUSSavingsBondsAndTreasObligations.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.InterestOnUSSavingsBondsAndTreasObligations.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InterestOnUSSavingsBondsAndTreasObligations.ForeColor = System.Drawing.Color.Blue
        Me.InterestOnUSSavingsBondsAndTreasObligations.Location = New System.Drawing.Point(366, 142)
        Me.InterestOnUSSavingsBondsAndTreasObligations.Name = "InterestOnUSSavingsBondsAndTreasObligations"
        Me.InterestOnUSSavingsBondsAndTreasObligations.Size = New System.Drawing.Size(251, 17)
        Me.InterestOnUSSavingsBondsAndTreasObligations.TabIndex = 5
        Me.InterestOnUSSavingsBondsAndTreasObligations.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'SpecifiedPrivateActivityBond
        '
        Me.SpecifiedPrivateActivityBond.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SpecifiedPrivateActivityBond.BackColor = System.Drawing.Color.Gainsboro
        Me.SpecifiedPrivateActivityBond.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.SpecifiedPrivateActivityBond.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpecifiedPrivateActivityBond.ForeColor = System.Drawing.Color.Blue
        Me.SpecifiedPrivateActivityBond.Location = New System.Drawing.Point(505, 256)
        Me.SpecifiedPrivateActivityBond.Name = "SpecifiedPrivateActivityBond"
        Me.SpecifiedPrivateActivityBond.Size = New System.Drawing.Size(115, 17)
        Me.SpecifiedPrivateActivityBond.TabIndex = 11
        Me.SpecifiedPrivateActivityBond.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ForeignCountryOrUS
        '
        Me.ForeignCountryOrUS.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ForeignCountryOrUS.BackColor = System.Drawing.Color.Gainsboro
        Me.ForeignCountryOrUS.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ForeignCountryOrUS.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeignCountryOrUS.ForeColor = System.Drawing.Color.Blue
        Me.ForeignCountryOrUS.Location = New System.Drawing.Point(554, 224)
        Me.ForeignCountryOrUS.Name = "ForeignCountryOrUS"
        Me.ForeignCountryOrUS.Size = New System.Drawing.Size(63, 17)
        Me.ForeignCountryOrUS.TabIndex = 9
        Me.ForeignCountryOrUS.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ForeignTaxPaid
        '
        Me.ForeignTaxPaid.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ForeignTaxPaid.BackColor = System.Drawing.Color.Gainsboro
        Me.ForeignTaxPaid.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ForeignTaxPaid.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeignTaxPaid.ForeColor = System.Drawing.Color.Blue
        Me.ForeignTaxPaid.Location = New System.Drawing.Point(366, 224)
        Me.ForeignTaxPaid.Name = "ForeignTaxPaid"
        Me.ForeignTaxPaid.Size = New System.Drawing.Size(115, 17)
        Me.ForeignTaxPaid.TabIndex = 8
        Me.ForeignTaxPaid.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TaxExemptBondCuripNo
        '
        Me.TaxExemptBondCuripNo.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TaxExemptBondCuripNo.BackColor = System.Drawing.Color.Gainsboro
        Me.TaxExemptBondCuripNo.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TaxExemptBondCuripNo.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TaxExemptBondCuripNo.ForeColor = System.Drawing.Color.Blue
        Me.TaxExemptBondCuripNo.Location = New System.Drawing.Point(367, 288)
        Me.TaxExemptBondCuripNo.Name = "TaxExemptBondCuripNo"
        Me.TaxExemptBondCuripNo.Size = New System.Drawing.Size(250, 17)
        Me.TaxExemptBondCuripNo.TabIndex = 12
        Me.TaxExemptBondCuripNo.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TaxExemptInterest
        '
        Me.TaxExemptInterest.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TaxExemptInterest.BackColor = System.Drawing.Color.Gainsboro
        Me.TaxExemptInterest.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TaxExemptInterest.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TaxExemptInterest.ForeColor = System.Drawing.Color.Blue
        Me.TaxExemptInterest.Location = New System.Drawing.Point(366, 255)
        Me.TaxExemptInterest.Name = "TaxExemptInterest"
        Me.TaxExemptInterest.Size = New System.Drawing.Size(115, 17)
        Me.TaxExemptInterest.TabIndex = 10
        Me.TaxExemptInterest.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'InverstmentExpenses
        '
        Me.InverstmentExpenses.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.InverstmentExpenses.BackColor = System.Drawing.Color.Gainsboro
        Me.InverstmentExpenses.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.InverstmentExpenses.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InverstmentExpenses.ForeColor = System.Drawing.Color.Blue
        Me.InverstmentExpenses.Location = New System.Drawing.Point(502, 191)
        Me.InverstmentExpenses.Name = "InverstmentExpenses"
        Me.InverstmentExpenses.Size = New System.Drawing.Size(115, 17)
        Me.InverstmentExpenses.TabIndex = 7
        Me.InverstmentExpenses.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'FederalIncomeTaxWithheld
        '
        Me.FederalIncomeTaxWithheld.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FederalIncomeTaxWithheld.BackColor = System.Drawing.Color.Gainsboro
        Me.FederalIncomeTaxWithheld.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FederalIncomeTaxWithheld.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FederalIncomeTaxWithheld.ForeColor = System.Drawing.Color.Blue
        Me.FederalIncomeTaxWithheld.Location = New System.Drawing.Point(366, 191)
        Me.FederalIncomeTaxWithheld.Name = "FederalIncomeTaxWithheld"
        Me.FederalIncomeTaxWithheld.Size = New System.Drawing.Size(115, 17)
        Me.FederalIncomeTaxWithheld.TabIndex = 6
        Me.FederalIncomeTaxWithheld.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'EarlyWithdrawalPenalty
        '
        Me.EarlyWithdrawalPenalty.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EarlyWithdrawalPenalty.BackColor = System.Drawing.Color.Gainsboro
        Me.EarlyWithdrawalPenalty.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.EarlyWithdrawalPenalty.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EarlyWithdrawalPenalty.ForeColor = System.Drawing.Color.Blue
        Me.EarlyWithdrawalPenalty.Location = New System.Drawing.Point(366, 110)
        Me.EarlyWithdrawalPenalty.Name = "EarlyWithdrawalPenalty"
        Me.EarlyWithdrawalPenalty.Size = New System.Drawing.Size(115, 17)
        Me.EarlyWithdrawalPenalty.TabIndex = 4
        Me.EarlyWithdrawalPenalty.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'InterestIncomeNotIncludeInBox3
        '
        Me.InterestIncomeNotIncludeInBox3.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.InterestIncomeNotIncludeInBox3.BackColor = System.Drawing.Color.Gainsboro
        Me.InterestIncomeNotIncludeInBox3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.InterestIncomeNotIncludeInBox3.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InterestIncomeNotIncludeInBox3.ForeColor = System.Drawing.Color.Blue
        Me.InterestIncomeNotIncludeInBox3.Location = New System.Drawing.Point(366, 77)
        Me.InterestIncomeNotIncludeInBox3.Name = "InterestIncomeNotIncludeInBox3"
        Me.InterestIncomeNotIncludeInBox3.Size = New System.Drawing.Size(115, 17)
        Me.InterestIncomeNotIncludeInBox3.TabIndex = 3
        Me.InterestIncomeNotIncludeInBox3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'FilerIdentificationNumber
        '
        Me.FilerIdentificationNumber.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FilerIdentificationNumber.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.FilerIdentificationNumber.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FilerIdentificationNumber.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FilerIdentificationNumber.ForeColor = System.Drawing.Color.Blue
        Me.FilerIdentificationNumber.Location = New System.Drawing.Point(19, 143)
        Me.FilerIdentificationNumber.Name = "FilerIdentificationNumber"
        Me.FilerIdentificationNumber.ReadOnly = True
        Me.FilerIdentificationNumber.Size = New System.Drawing.Size(160, 17)
        Me.FilerIdentificationNumber.TabIndex = 35
        '
        'RecipientSocialSecurityNumber
        '
        Me.RecipientSocialSecurityNumber.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RecipientSocialSecurityNumber.BackColor = System.Drawing.Color.Gainsboro
        Me.RecipientSocialSecurityNumber.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RecipientSocialSecurityNumber.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecipientSocialSecurityNumber.ForeColor = System.Drawing.Color.Blue
        Me.RecipientSocialSecurityNumber.Location = New System.Drawing.Point(189, 143)
        Me.RecipientSocialSecurityNumber.Name = "RecipientSocialSecurityNumber"
        Me.RecipientSocialSecurityNumber.ReadOnly = True
        Me.RecipientSocialSecurityNumber.Size = New System.Drawing.Size(154, 17)
        Me.RecipientSocialSecurityNumber.TabIndex = 36
        '
        'RecipientStreetAddress
        '
        Me.RecipientStreetAddress.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RecipientStreetAddress.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RecipientStreetAddress.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RecipientStreetAddress.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecipientStreetAddress.ForeColor = System.Drawing.Color.Blue
        Me.RecipientStreetAddress.Location = New System.Drawing.Point(20, 224)
        Me.RecipientStreetAddress.Name = "RecipientStreetAddress"
        Me.RecipientStreetAddress.ReadOnly = True
        Me.RecipientStreetAddress.Size = New System.Drawing.Size(322, 17)
        Me.RecipientStreetAddress.TabIndex = 39
        '
        'RecipientName1
        '
        Me.RecipientName1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RecipientName1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RecipientName1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RecipientName1.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecipientName1.ForeColor = System.Drawing.Color.Blue
        Me.RecipientName1.Location = New System.Drawing.Point(20, 191)
        Me.RecipientName1.Name = "RecipientName1"
        Me.RecipientName1.ReadOnly = True
        Me.RecipientName1.Size = New System.Drawing.Size(322, 17)
        Me.RecipientName1.TabIndex = 38
        '
        'RecipientName
        '
        Me.RecipientName.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RecipientName.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RecipientName.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RecipientName.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecipientName.ForeColor = System.Drawing.Color.Blue
        Me.RecipientName.Location = New System.Drawing.Point(20, 175)
        Me.RecipientName.Name = "RecipientName"
        Me.RecipientName.ReadOnly = True
        Me.RecipientName.Size = New System.Drawing.Size(322, 17)
        Me.RecipientName.TabIndex = 37
        '
        'AccountNumber
        '
        Me.AccountNumber.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.AccountNumber.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.AccountNumber.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.AccountNumber.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AccountNumber.ForeColor = System.Drawing.Color.Blue
        Me.AccountNumber.Location = New System.Drawing.Point(22, 289)
        Me.AccountNumber.Name = "AccountNumber"
        Me.AccountNumber.Size = New System.Drawing.Size(263, 17)
        Me.AccountNumber.TabIndex = 13
        '
        'RecipientCityStateZipcode
        '
        Me.RecipientCityStateZipcode.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RecipientCityStateZipcode.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RecipientCityStateZipcode.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RecipientCityStateZipcode.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecipientCityStateZipcode.ForeColor = System.Drawing.Color.Blue
        Me.RecipientCityStateZipcode.Location = New System.Drawing.Point(20, 256)
        Me.RecipientCityStateZipcode.Name = "RecipientCityStateZipcode"
        Me.RecipientCityStateZipcode.ReadOnly = True
        Me.RecipientCityStateZipcode.Size = New System.Drawing.Size(322, 17)
        Me.RecipientCityStateZipcode.TabIndex = 40
        '
        'FilerName
        '
        Me.FilerName.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FilerName.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.FilerName.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FilerName.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FilerName.ForeColor = System.Drawing.Color.Blue
        Me.FilerName.Location = New System.Drawing.Point(20, 42)
        Me.FilerName.Name = "FilerName"
        Me.FilerName.ReadOnly = True
        Me.FilerName.Size = New System.Drawing.Size(323, 17)
        Me.FilerName.TabIndex = 30
        '
        'FilerTelephone
        '
        Me.FilerTelephone.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FilerTelephone.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.FilerTelephone.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FilerTelephone.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FilerTelephone.ForeColor = System.Drawing.Color.Blue
        Me.FilerTelephone.Location = New System.Drawing.Point(20, 110)
        Me.FilerTelephone.Name = "FilerTelephone"
        Me.FilerTelephone.ReadOnly = True
        Me.FilerTelephone.Size = New System.Drawing.Size(323, 17)
        Me.FilerTelephone.TabIndex = 34
        '
        'FilerCityStateZipcode
        '
        Me.FilerCityStateZipcode.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FilerCityStateZipcode.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.FilerCityStateZipcode.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FilerCityStateZipcode.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FilerCityStateZipcode.ForeColor = System.Drawing.Color.Blue
        Me.FilerCityStateZipcode.Location = New System.Drawing.Point(20, 93)
        Me.FilerCityStateZipcode.Name = "FilerCityStateZipcode"
        Me.FilerCityStateZipcode.ReadOnly = True
        Me.FilerCityStateZipcode.Size = New System.Drawing.Size(323, 17)
        Me.FilerCityStateZipcode.TabIndex = 33
        '
        'FilerStreetAddress1
        '
        Me.FilerStreetAddress1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FilerStreetAddress1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.FilerStreetAddress1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FilerStreetAddress1.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FilerStreetAddress1.ForeColor = System.Drawing.Color.Blue
        Me.FilerStreetAddress1.Location = New System.Drawing.Point(20, 76)
        Me.FilerStreetAddress1.Name = "FilerStreetAddress1"
        Me.FilerStreetAddress1.ReadOnly = True
        Me.FilerStreetAddress1.Size = New System.Drawing.Size(323, 17)
        Me.FilerStreetAddress1.TabIndex = 32
        '
        'FilerStreetAddress
        '
        Me.FilerStreetAddress.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FilerStreetAddress.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.FilerStreetAddress.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FilerStreetAddress.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FilerStreetAddress.ForeColor = System.Drawing.Color.Blue
        Me.FilerStreetAddress.Location = New System.Drawing.Point(20, 59)
        Me.FilerStreetAddress.Name = "FilerStreetAddress"
        Me.FilerStreetAddress.ReadOnly = True
        Me.FilerStreetAddress.Size = New System.Drawing.Size(323, 17)
        Me.FilerStreetAddress.TabIndex = 31
        '
        'Corrected
        '
        Me.Corrected.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Corrected.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Corrected.ForeColor = System.Drawing.Color.Blue
        Me.Corrected.Location = New System.Drawing.Point(277, 8)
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
        Me.TinNot.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TinNot.ForeColor = System.Drawing.Color.Blue
        Me.TinNot.Location = New System.Drawing.Point(305, 285)
        Me.TinNot.MaxLength = 1
        Me.TinNot.Multiline = True
        Me.TinNot.Name = "TinNot"
        Me.TinNot.Size = New System.Drawing.Size(20, 20)
        Me.TinNot.TabIndex = 14
        Me.TinNot.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Void
        '
        Me.Void.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Void.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Void.ForeColor = System.Drawing.Color.Blue
        Me.Void.Location = New System.Drawing.Point(197, 8)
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
        Me.Frame1_1.Controls.Add(Me.PayerOfRTN_1)
        Me.Frame1_1.Controls.Add(Me.InterestOnUSSavingsBondsAndTreasObligations_1)
        Me.Frame1_1.Controls.Add(Me.SpecifiedPrivateActivityBond_1)
        Me.Frame1_1.Controls.Add(Me.ForeignCountryOrUS_1)
        Me.Frame1_1.Controls.Add(Me.ForeignTaxPaid_1)
        Me.Frame1_1.Controls.Add(Me.TaxExemptInterest_1)
        Me.Frame1_1.Controls.Add(Me.InverstmentExpenses_1)
        Me.Frame1_1.Controls.Add(Me.FederalIncomeTaxWithheld_1)
        Me.Frame1_1.Controls.Add(Me.EarlyWithdrawalPenalty_1)
        Me.Frame1_1.Controls.Add(Me.InterestIncomeNotIncludeInBox3_1)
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
        Me.Frame1_1.Controls.Add(Me.Corrected_1)
        Me.Frame1_1.Controls.Add(Me.TinNot_1)
        Me.Frame1_1.Controls.Add(Me.Void_1)
        Me.Frame1_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame1_1.Location = New System.Drawing.Point(1, 379)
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
        Me.Label1.Location = New System.Drawing.Point(496, 58)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(75, 35)
        Me.Label1.TabIndex = 47
        Me.Label1.Text = "2010"
        '
        'IDRECIPIENT_1
        '
        Me.IDRECIPIENT_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IDRECIPIENT_1.ForeColor = System.Drawing.Color.Blue
        Me.IDRECIPIENT_1.Location = New System.Drawing.Point(685, 15)
        Me.IDRECIPIENT_1.Multiline = True
        Me.IDRECIPIENT_1.Name = "IDRECIPIENT_1"
        Me.IDRECIPIENT_1.ReadOnly = True
        Me.IDRECIPIENT_1.Size = New System.Drawing.Size(24, 18)
        Me.IDRECIPIENT_1.TabIndex = 45
        Me.IDRECIPIENT_1.Visible = False
        '
        'IDFILER_1
        '
        Me.IDFILER_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IDFILER_1.ForeColor = System.Drawing.Color.Blue
        Me.IDFILER_1.Location = New System.Drawing.Point(655, 15)
        Me.IDFILER_1.Multiline = True
        Me.IDFILER_1.Name = "IDFILER_1"
        Me.IDFILER_1.ReadOnly = True
        Me.IDFILER_1.Size = New System.Drawing.Size(24, 18)
        Me.IDFILER_1.TabIndex = 46
        Me.IDFILER_1.Visible = False
        '
        'EFILE_1
        '
        Me.EFILE_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EFILE_1.ForeColor = System.Drawing.Color.Blue
        Me.EFILE_1.Location = New System.Drawing.Point(630, 15)
        Me.EFILE_1.Multiline = True
        Me.EFILE_1.Name = "EFILE_1"
        Me.EFILE_1.Size = New System.Drawing.Size(19, 18)
        Me.EFILE_1.TabIndex = 43
        Me.EFILE_1.Visible = False
        '
        'IDFORM_1
        '
        Me.IDFORM_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IDFORM_1.ForeColor = System.Drawing.Color.Blue
        Me.IDFORM_1.Location = New System.Drawing.Point(715, 15)
        Me.IDFORM_1.Multiline = True
        Me.IDFORM_1.Name = "IDFORM_1"
        Me.IDFORM_1.ReadOnly = True
        Me.IDFORM_1.Size = New System.Drawing.Size(22, 18)
        Me.IDFORM_1.TabIndex = 44
        Me.IDFORM_1.Visible = False
        '
        'PayerOfRTN_1
        '
        Me.PayerOfRTN_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PayerOfRTN_1.BackColor = System.Drawing.Color.Gainsboro
        Me.PayerOfRTN_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.PayerOfRTN_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PayerOfRTN_1.ForeColor = System.Drawing.Color.Blue
        Me.PayerOfRTN_1.Location = New System.Drawing.Point(349, 46)
        Me.PayerOfRTN_1.Name = "PayerOfRTN_1"
        Me.PayerOfRTN_1.Size = New System.Drawing.Size(132, 15)
        Me.PayerOfRTN_1.TabIndex = 2
        '
        'InterestOnUSSavingsBondsAndTreasObligations_1
        '
        Me.InterestOnUSSavingsBondsAndTreasObligations_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.InterestOnUSSavingsBondsAndTreasObligations_1.BackColor = System.Drawing.Color.Gainsboro
        Me.InterestOnUSSavingsBondsAndTreasObligations_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.InterestOnUSSavingsBondsAndTreasObligations_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InterestOnUSSavingsBondsAndTreasObligations_1.ForeColor = System.Drawing.Color.Blue
        Me.InterestOnUSSavingsBondsAndTreasObligations_1.Location = New System.Drawing.Point(366, 144)
        Me.InterestOnUSSavingsBondsAndTreasObligations_1.Name = "InterestOnUSSavingsBondsAndTreasObligations_1"
        Me.InterestOnUSSavingsBondsAndTreasObligations_1.Size = New System.Drawing.Size(251, 15)
        Me.InterestOnUSSavingsBondsAndTreasObligations_1.TabIndex = 5
        Me.InterestOnUSSavingsBondsAndTreasObligations_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'SpecifiedPrivateActivityBond_1
        '
        Me.SpecifiedPrivateActivityBond_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SpecifiedPrivateActivityBond_1.BackColor = System.Drawing.Color.Gainsboro
        Me.SpecifiedPrivateActivityBond_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.SpecifiedPrivateActivityBond_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpecifiedPrivateActivityBond_1.ForeColor = System.Drawing.Color.Blue
        Me.SpecifiedPrivateActivityBond_1.Location = New System.Drawing.Point(502, 290)
        Me.SpecifiedPrivateActivityBond_1.Name = "SpecifiedPrivateActivityBond_1"
        Me.SpecifiedPrivateActivityBond_1.Size = New System.Drawing.Size(115, 15)
        Me.SpecifiedPrivateActivityBond_1.TabIndex = 11
        Me.SpecifiedPrivateActivityBond_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ForeignCountryOrUS_1
        '
        Me.ForeignCountryOrUS_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ForeignCountryOrUS_1.BackColor = System.Drawing.Color.Gainsboro
        Me.ForeignCountryOrUS_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ForeignCountryOrUS_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeignCountryOrUS_1.ForeColor = System.Drawing.Color.Blue
        Me.ForeignCountryOrUS_1.Location = New System.Drawing.Point(554, 226)
        Me.ForeignCountryOrUS_1.Name = "ForeignCountryOrUS_1"
        Me.ForeignCountryOrUS_1.Size = New System.Drawing.Size(63, 15)
        Me.ForeignCountryOrUS_1.TabIndex = 9
        Me.ForeignCountryOrUS_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ForeignTaxPaid_1
        '
        Me.ForeignTaxPaid_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ForeignTaxPaid_1.BackColor = System.Drawing.Color.Gainsboro
        Me.ForeignTaxPaid_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ForeignTaxPaid_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeignTaxPaid_1.ForeColor = System.Drawing.Color.Blue
        Me.ForeignTaxPaid_1.Location = New System.Drawing.Point(366, 226)
        Me.ForeignTaxPaid_1.Name = "ForeignTaxPaid_1"
        Me.ForeignTaxPaid_1.Size = New System.Drawing.Size(115, 15)
        Me.ForeignTaxPaid_1.TabIndex = 8
        Me.ForeignTaxPaid_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TaxExemptInterest_1
        '
        Me.TaxExemptInterest_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TaxExemptInterest_1.BackColor = System.Drawing.Color.Gainsboro
        Me.TaxExemptInterest_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TaxExemptInterest_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TaxExemptInterest_1.ForeColor = System.Drawing.Color.Blue
        Me.TaxExemptInterest_1.Location = New System.Drawing.Point(366, 290)
        Me.TaxExemptInterest_1.Name = "TaxExemptInterest_1"
        Me.TaxExemptInterest_1.Size = New System.Drawing.Size(115, 15)
        Me.TaxExemptInterest_1.TabIndex = 10
        Me.TaxExemptInterest_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'InverstmentExpenses_1
        '
        Me.InverstmentExpenses_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.InverstmentExpenses_1.BackColor = System.Drawing.Color.Gainsboro
        Me.InverstmentExpenses_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.InverstmentExpenses_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InverstmentExpenses_1.ForeColor = System.Drawing.Color.Blue
        Me.InverstmentExpenses_1.Location = New System.Drawing.Point(502, 193)
        Me.InverstmentExpenses_1.Name = "InverstmentExpenses_1"
        Me.InverstmentExpenses_1.Size = New System.Drawing.Size(115, 15)
        Me.InverstmentExpenses_1.TabIndex = 7
        Me.InverstmentExpenses_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'FederalIncomeTaxWithheld_1
        '
        Me.FederalIncomeTaxWithheld_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FederalIncomeTaxWithheld_1.BackColor = System.Drawing.Color.Gainsboro
        Me.FederalIncomeTaxWithheld_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FederalIncomeTaxWithheld_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FederalIncomeTaxWithheld_1.ForeColor = System.Drawing.Color.Blue
        Me.FederalIncomeTaxWithheld_1.Location = New System.Drawing.Point(366, 193)
        Me.FederalIncomeTaxWithheld_1.Name = "FederalIncomeTaxWithheld_1"
        Me.FederalIncomeTaxWithheld_1.Size = New System.Drawing.Size(115, 15)
        Me.FederalIncomeTaxWithheld_1.TabIndex = 6
        Me.FederalIncomeTaxWithheld_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'EarlyWithdrawalPenalty_1
        '
        Me.EarlyWithdrawalPenalty_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EarlyWithdrawalPenalty_1.BackColor = System.Drawing.Color.Gainsboro
        Me.EarlyWithdrawalPenalty_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.EarlyWithdrawalPenalty_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EarlyWithdrawalPenalty_1.ForeColor = System.Drawing.Color.Blue
        Me.EarlyWithdrawalPenalty_1.Location = New System.Drawing.Point(366, 112)
        Me.EarlyWithdrawalPenalty_1.Name = "EarlyWithdrawalPenalty_1"
        Me.EarlyWithdrawalPenalty_1.Size = New System.Drawing.Size(115, 15)
        Me.EarlyWithdrawalPenalty_1.TabIndex = 4
        Me.EarlyWithdrawalPenalty_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'InterestIncomeNotIncludeInBox3_1
        '
        Me.InterestIncomeNotIncludeInBox3_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.InterestIncomeNotIncludeInBox3_1.BackColor = System.Drawing.Color.Gainsboro
        Me.InterestIncomeNotIncludeInBox3_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.InterestIncomeNotIncludeInBox3_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InterestIncomeNotIncludeInBox3_1.ForeColor = System.Drawing.Color.Blue
        Me.InterestIncomeNotIncludeInBox3_1.Location = New System.Drawing.Point(366, 79)
        Me.InterestIncomeNotIncludeInBox3_1.Name = "InterestIncomeNotIncludeInBox3_1"
        Me.InterestIncomeNotIncludeInBox3_1.Size = New System.Drawing.Size(115, 15)
        Me.InterestIncomeNotIncludeInBox3_1.TabIndex = 3
        Me.InterestIncomeNotIncludeInBox3_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'FilerIdentificationNumber_1
        '
        Me.FilerIdentificationNumber_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FilerIdentificationNumber_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.FilerIdentificationNumber_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FilerIdentificationNumber_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FilerIdentificationNumber_1.ForeColor = System.Drawing.Color.Blue
        Me.FilerIdentificationNumber_1.Location = New System.Drawing.Point(19, 144)
        Me.FilerIdentificationNumber_1.Name = "FilerIdentificationNumber_1"
        Me.FilerIdentificationNumber_1.ReadOnly = True
        Me.FilerIdentificationNumber_1.Size = New System.Drawing.Size(160, 15)
        Me.FilerIdentificationNumber_1.TabIndex = 35
        '
        'RecipientSocialSecurityNumber_1
        '
        Me.RecipientSocialSecurityNumber_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RecipientSocialSecurityNumber_1.BackColor = System.Drawing.Color.Gainsboro
        Me.RecipientSocialSecurityNumber_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RecipientSocialSecurityNumber_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecipientSocialSecurityNumber_1.ForeColor = System.Drawing.Color.Blue
        Me.RecipientSocialSecurityNumber_1.Location = New System.Drawing.Point(189, 144)
        Me.RecipientSocialSecurityNumber_1.Name = "RecipientSocialSecurityNumber_1"
        Me.RecipientSocialSecurityNumber_1.ReadOnly = True
        Me.RecipientSocialSecurityNumber_1.Size = New System.Drawing.Size(154, 15)
        Me.RecipientSocialSecurityNumber_1.TabIndex = 36
        '
        'RecipientStreetAddress_1
        '
        Me.RecipientStreetAddress_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RecipientStreetAddress_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RecipientStreetAddress_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RecipientStreetAddress_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecipientStreetAddress_1.ForeColor = System.Drawing.Color.Blue
        Me.RecipientStreetAddress_1.Location = New System.Drawing.Point(20, 226)
        Me.RecipientStreetAddress_1.Name = "RecipientStreetAddress_1"
        Me.RecipientStreetAddress_1.ReadOnly = True
        Me.RecipientStreetAddress_1.Size = New System.Drawing.Size(322, 15)
        Me.RecipientStreetAddress_1.TabIndex = 39
        '
        'RecipientName1_1
        '
        Me.RecipientName1_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RecipientName1_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RecipientName1_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RecipientName1_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecipientName1_1.ForeColor = System.Drawing.Color.Blue
        Me.RecipientName1_1.Location = New System.Drawing.Point(20, 192)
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
        Me.RecipientName_1.Location = New System.Drawing.Point(20, 176)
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
        Me.AccountNumber_1.Location = New System.Drawing.Point(22, 291)
        Me.AccountNumber_1.Name = "AccountNumber_1"
        Me.AccountNumber_1.Size = New System.Drawing.Size(263, 15)
        Me.AccountNumber_1.TabIndex = 12
        '
        'RecipientCityStateZipcode_1
        '
        Me.RecipientCityStateZipcode_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RecipientCityStateZipcode_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RecipientCityStateZipcode_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RecipientCityStateZipcode_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecipientCityStateZipcode_1.ForeColor = System.Drawing.Color.Blue
        Me.RecipientCityStateZipcode_1.Location = New System.Drawing.Point(20, 258)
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
        Me.FilerName_1.Location = New System.Drawing.Point(20, 46)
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
        Me.FilerTelephone_1.Location = New System.Drawing.Point(20, 110)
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
        Me.FilerCityStateZipcode_1.Location = New System.Drawing.Point(20, 94)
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
        Me.FilerStreetAddress1_1.Location = New System.Drawing.Point(20, 78)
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
        Me.FilerStreetAddress_1.Location = New System.Drawing.Point(20, 62)
        Me.FilerStreetAddress_1.Name = "FilerStreetAddress_1"
        Me.FilerStreetAddress_1.ReadOnly = True
        Me.FilerStreetAddress_1.Size = New System.Drawing.Size(323, 15)
        Me.FilerStreetAddress_1.TabIndex = 31
        '
        'Corrected_1
        '
        Me.Corrected_1.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Corrected_1.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Corrected_1.ForeColor = System.Drawing.Color.Blue
        Me.Corrected_1.Location = New System.Drawing.Point(277, 10)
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
        Me.TinNot_1.Location = New System.Drawing.Point(306, 287)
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
        Me.Void_1.Location = New System.Drawing.Point(197, 10)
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
        Me.Frame1_2.Controls.Add(Me.IDRECIPIENT_2)
        Me.Frame1_2.Controls.Add(Me.IDFILER_2)
        Me.Frame1_2.Controls.Add(Me.EFILE_2)
        Me.Frame1_2.Controls.Add(Me.IDFORM_2)
        Me.Frame1_2.Controls.Add(Me.PayerOfRTN_2)
        Me.Frame1_2.Controls.Add(Me.InterestOnUSSavingsBondsAndTreasObligations_2)
        Me.Frame1_2.Controls.Add(Me.SpecifiedPrivateActivityBond_2)
        Me.Frame1_2.Controls.Add(Me.ForeignCountryOrUS_2)
        Me.Frame1_2.Controls.Add(Me.ForeignTaxPaid_2)
        Me.Frame1_2.Controls.Add(Me.TaxExemptInterest_2)
        Me.Frame1_2.Controls.Add(Me.InverstmentExpenses_2)
        Me.Frame1_2.Controls.Add(Me.FederalIncomeTaxWithheld_2)
        Me.Frame1_2.Controls.Add(Me.EarlyWithdrawalPenalty_2)
        Me.Frame1_2.Controls.Add(Me.InterestIncomeNotIncludeInBox3_2)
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
        Me.Frame1_2.Controls.Add(Me.Corrected_2)
        Me.Frame1_2.Controls.Add(Me.TinNot_2)
        Me.Frame1_2.Controls.Add(Me.Void_2)
        Me.Frame1_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame1_2.Location = New System.Drawing.Point(2, 736)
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
        Me.Label2.Location = New System.Drawing.Point(496, 58)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(75, 35)
        Me.Label2.TabIndex = 47
        Me.Label2.Text = "2010"
        '
        'IDRECIPIENT_2
        '
        Me.IDRECIPIENT_2.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IDRECIPIENT_2.ForeColor = System.Drawing.Color.Blue
        Me.IDRECIPIENT_2.Location = New System.Drawing.Point(685, 15)
        Me.IDRECIPIENT_2.Multiline = True
        Me.IDRECIPIENT_2.Name = "IDRECIPIENT_2"
        Me.IDRECIPIENT_2.ReadOnly = True
        Me.IDRECIPIENT_2.Size = New System.Drawing.Size(24, 18)
        Me.IDRECIPIENT_2.TabIndex = 45
        Me.IDRECIPIENT_2.Visible = False
        '
        'IDFILER_2
        '
        Me.IDFILER_2.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IDFILER_2.ForeColor = System.Drawing.Color.Blue
        Me.IDFILER_2.Location = New System.Drawing.Point(655, 15)
        Me.IDFILER_2.Multiline = True
        Me.IDFILER_2.Name = "IDFILER_2"
        Me.IDFILER_2.ReadOnly = True
        Me.IDFILER_2.Size = New System.Drawing.Size(24, 18)
        Me.IDFILER_2.TabIndex = 46
        Me.IDFILER_2.Visible = False
        '
        'EFILE_2
        '
        Me.EFILE_2.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EFILE_2.ForeColor = System.Drawing.Color.Blue
        Me.EFILE_2.Location = New System.Drawing.Point(630, 15)
        Me.EFILE_2.Multiline = True
        Me.EFILE_2.Name = "EFILE_2"
        Me.EFILE_2.Size = New System.Drawing.Size(19, 18)
        Me.EFILE_2.TabIndex = 43
        Me.EFILE_2.Visible = False
        '
        'IDFORM_2
        '
        Me.IDFORM_2.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IDFORM_2.ForeColor = System.Drawing.Color.Blue
        Me.IDFORM_2.Location = New System.Drawing.Point(715, 15)
        Me.IDFORM_2.Multiline = True
        Me.IDFORM_2.Name = "IDFORM_2"
        Me.IDFORM_2.ReadOnly = True
        Me.IDFORM_2.Size = New System.Drawing.Size(22, 18)
        Me.IDFORM_2.TabIndex = 44
        Me.IDFORM_2.Visible = False
        '
        'PayerOfRTN_2
        '
        Me.PayerOfRTN_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PayerOfRTN_2.BackColor = System.Drawing.Color.Gainsboro
        Me.PayerOfRTN_2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.PayerOfRTN_2.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PayerOfRTN_2.ForeColor = System.Drawing.Color.Blue
        Me.PayerOfRTN_2.Location = New System.Drawing.Point(349, 46)
        Me.PayerOfRTN_2.Name = "PayerOfRTN_2"
        Me.PayerOfRTN_2.Size = New System.Drawing.Size(132, 15)
        Me.PayerOfRTN_2.TabIndex = 2
        '
        'InterestOnUSSavingsBondsAndTreasObligations_2
        '
        Me.InterestOnUSSavingsBondsAndTreasObligations_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.InterestOnUSSavingsBondsAndTreasObligations_2.BackColor = System.Drawing.Color.Gainsboro
        Me.InterestOnUSSavingsBondsAndTreasObligations_2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.InterestOnUSSavingsBondsAndTreasObligations_2.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InterestOnUSSavingsBondsAndTreasObligations_2.ForeColor = System.Drawing.Color.Blue
        Me.InterestOnUSSavingsBondsAndTreasObligations_2.Location = New System.Drawing.Point(366, 144)
        Me.InterestOnUSSavingsBondsAndTreasObligations_2.Name = "InterestOnUSSavingsBondsAndTreasObligations_2"
        Me.InterestOnUSSavingsBondsAndTreasObligations_2.Size = New System.Drawing.Size(251, 15)
        Me.InterestOnUSSavingsBondsAndTreasObligations_2.TabIndex = 5
        Me.InterestOnUSSavingsBondsAndTreasObligations_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'SpecifiedPrivateActivityBond_2
        '
        Me.SpecifiedPrivateActivityBond_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SpecifiedPrivateActivityBond_2.BackColor = System.Drawing.Color.Gainsboro
        Me.SpecifiedPrivateActivityBond_2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.SpecifiedPrivateActivityBond_2.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpecifiedPrivateActivityBond_2.ForeColor = System.Drawing.Color.Blue
        Me.SpecifiedPrivateActivityBond_2.Location = New System.Drawing.Point(502, 290)
        Me.SpecifiedPrivateActivityBond_2.Name = "SpecifiedPrivateActivityBond_2"
        Me.SpecifiedPrivateActivityBond_2.Size = New System.Drawing.Size(115, 15)
        Me.SpecifiedPrivateActivityBond_2.TabIndex = 11
        Me.SpecifiedPrivateActivityBond_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ForeignCountryOrUS_2
        '
        Me.ForeignCountryOrUS_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ForeignCountryOrUS_2.BackColor = System.Drawing.Color.Gainsboro
        Me.ForeignCountryOrUS_2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ForeignCountryOrUS_2.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeignCountryOrUS_2.ForeColor = System.Drawing.Color.Blue
        Me.ForeignCountryOrUS_2.Location = New System.Drawing.Point(554, 226)
        Me.ForeignCountryOrUS_2.Name = "ForeignCountryOrUS_2"
        Me.ForeignCountryOrUS_2.Size = New System.Drawing.Size(63, 15)
        Me.ForeignCountryOrUS_2.TabIndex = 9
        Me.ForeignCountryOrUS_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ForeignTaxPaid_2
        '
        Me.ForeignTaxPaid_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ForeignTaxPaid_2.BackColor = System.Drawing.Color.Gainsboro
        Me.ForeignTaxPaid_2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ForeignTaxPaid_2.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeignTaxPaid_2.ForeColor = System.Drawing.Color.Blue
        Me.ForeignTaxPaid_2.Location = New System.Drawing.Point(366, 226)
        Me.ForeignTaxPaid_2.Name = "ForeignTaxPaid_2"
        Me.ForeignTaxPaid_2.Size = New System.Drawing.Size(115, 15)
        Me.ForeignTaxPaid_2.TabIndex = 8
        Me.ForeignTaxPaid_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TaxExemptInterest_2
        '
        Me.TaxExemptInterest_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TaxExemptInterest_2.BackColor = System.Drawing.Color.Gainsboro
        Me.TaxExemptInterest_2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TaxExemptInterest_2.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TaxExemptInterest_2.ForeColor = System.Drawing.Color.Blue
        Me.TaxExemptInterest_2.Location = New System.Drawing.Point(366, 290)
        Me.TaxExemptInterest_2.Name = "TaxExemptInterest_2"
        Me.TaxExemptInterest_2.Size = New System.Drawing.Size(115, 15)
        Me.TaxExemptInterest_2.TabIndex = 10
        Me.TaxExemptInterest_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'InverstmentExpenses_2
        '
        Me.InverstmentExpenses_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.InverstmentExpenses_2.BackColor = System.Drawing.Color.Gainsboro
        Me.InverstmentExpenses_2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.InverstmentExpenses_2.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InverstmentExpenses_2.ForeColor = System.Drawing.Color.Blue
        Me.InverstmentExpenses_2.Location = New System.Drawing.Point(502, 193)
        Me.InverstmentExpenses_2.Name = "InverstmentExpenses_2"
        Me.InverstmentExpenses_2.Size = New System.Drawing.Size(115, 15)
        Me.InverstmentExpenses_2.TabIndex = 7
        Me.InverstmentExpenses_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'FederalIncomeTaxWithheld_2
        '
        Me.FederalIncomeTaxWithheld_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FederalIncomeTaxWithheld_2.BackColor = System.Drawing.Color.Gainsboro
        Me.FederalIncomeTaxWithheld_2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FederalIncomeTaxWithheld_2.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FederalIncomeTaxWithheld_2.ForeColor = System.Drawing.Color.Blue
        Me.FederalIncomeTaxWithheld_2.Location = New System.Drawing.Point(366, 193)
        Me.FederalIncomeTaxWithheld_2.Name = "FederalIncomeTaxWithheld_2"
        Me.FederalIncomeTaxWithheld_2.Size = New System.Drawing.Size(115, 15)
        Me.FederalIncomeTaxWithheld_2.TabIndex = 6
        Me.FederalIncomeTaxWithheld_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'EarlyWithdrawalPenalty_2
        '
        Me.EarlyWithdrawalPenalty_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EarlyWithdrawalPenalty_2.BackColor = System.Drawing.Color.Gainsboro
        Me.EarlyWithdrawalPenalty_2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.EarlyWithdrawalPenalty_2.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EarlyWithdrawalPenalty_2.ForeColor = System.Drawing.Color.Blue
        Me.EarlyWithdrawalPenalty_2.Location = New System.Drawing.Point(366, 112)
        Me.EarlyWithdrawalPenalty_2.Name = "EarlyWithdrawalPenalty_2"
        Me.EarlyWithdrawalPenalty_2.Size = New System.Drawing.Size(115, 15)
        Me.EarlyWithdrawalPenalty_2.TabIndex = 4
        Me.EarlyWithdrawalPenalty_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'InterestIncomeNotIncludeInBox3_2
        '
        Me.InterestIncomeNotIncludeInBox3_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.InterestIncomeNotIncludeInBox3_2.BackColor = System.Drawing.Color.Gainsboro
        Me.InterestIncomeNotIncludeInBox3_2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.InterestIncomeNotIncludeInBox3_2.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InterestIncomeNotIncludeInBox3_2.ForeColor = System.Drawing.Color.Blue
        Me.InterestIncomeNotIncludeInBox3_2.Location = New System.Drawing.Point(366, 79)
        Me.InterestIncomeNotIncludeInBox3_2.Name = "InterestIncomeNotIncludeInBox3_2"
        Me.InterestIncomeNotIncludeInBox3_2.Size = New System.Drawing.Size(115, 15)
        Me.InterestIncomeNotIncludeInBox3_2.TabIndex = 3
        Me.InterestIncomeNotIncludeInBox3_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'FilerIdentificationNumber_2
        '
        Me.FilerIdentificationNumber_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FilerIdentificationNumber_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.FilerIdentificationNumber_2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FilerIdentificationNumber_2.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FilerIdentificationNumber_2.ForeColor = System.Drawing.Color.Blue
        Me.FilerIdentificationNumber_2.Location = New System.Drawing.Point(19, 144)
        Me.FilerIdentificationNumber_2.Name = "FilerIdentificationNumber_2"
        Me.FilerIdentificationNumber_2.ReadOnly = True
        Me.FilerIdentificationNumber_2.Size = New System.Drawing.Size(160, 15)
        Me.FilerIdentificationNumber_2.TabIndex = 35
        '
        'RecipientSocialSecurityNumber_2
        '
        Me.RecipientSocialSecurityNumber_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RecipientSocialSecurityNumber_2.BackColor = System.Drawing.Color.Gainsboro
        Me.RecipientSocialSecurityNumber_2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RecipientSocialSecurityNumber_2.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecipientSocialSecurityNumber_2.ForeColor = System.Drawing.Color.Blue
        Me.RecipientSocialSecurityNumber_2.Location = New System.Drawing.Point(189, 144)
        Me.RecipientSocialSecurityNumber_2.Name = "RecipientSocialSecurityNumber_2"
        Me.RecipientSocialSecurityNumber_2.ReadOnly = True
        Me.RecipientSocialSecurityNumber_2.Size = New System.Drawing.Size(154, 15)
        Me.RecipientSocialSecurityNumber_2.TabIndex = 36
        '
        'RecipientStreetAddress_2
        '
        Me.RecipientStreetAddress_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RecipientStreetAddress_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RecipientStreetAddress_2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RecipientStreetAddress_2.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecipientStreetAddress_2.ForeColor = System.Drawing.Color.Blue
        Me.RecipientStreetAddress_2.Location = New System.Drawing.Point(20, 226)
        Me.RecipientStreetAddress_2.Name = "RecipientStreetAddress_2"
        Me.RecipientStreetAddress_2.ReadOnly = True
        Me.RecipientStreetAddress_2.Size = New System.Drawing.Size(322, 15)
        Me.RecipientStreetAddress_2.TabIndex = 39
        '
        'RecipientName1_2
        '
        Me.RecipientName1_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RecipientName1_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RecipientName1_2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RecipientName1_2.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecipientName1_2.ForeColor = System.Drawing.Color.Blue
        Me.RecipientName1_2.Location = New System.Drawing.Point(20, 192)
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
        Me.RecipientName_2.Location = New System.Drawing.Point(20, 176)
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
        Me.AccountNumber_2.Location = New System.Drawing.Point(22, 291)
        Me.AccountNumber_2.Name = "AccountNumber_2"
        Me.AccountNumber_2.Size = New System.Drawing.Size(263, 15)
        Me.AccountNumber_2.TabIndex = 12
        '
        'RecipientCityStateZipcode_2
        '
        Me.RecipientCityStateZipcode_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RecipientCityStateZipcode_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RecipientCityStateZipcode_2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RecipientCityStateZipcode_2.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecipientCityStateZipcode_2.ForeColor = System.Drawing.Color.Blue
        Me.RecipientCityStateZipcode_2.Location = New System.Drawing.Point(20, 258)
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
        Me.FilerName_2.Location = New System.Drawing.Point(20, 46)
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
        Me.FilerTelephone_2.Location = New System.Drawing.Point(20, 110)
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
        Me.FilerCityStateZipcode_2.Location = New System.Drawing.Point(20, 94)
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
        Me.FilerStreetAddress1_2.Location = New System.Drawing.Point(20, 78)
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
        Me.FilerStreetAddress_2.Location = New System.Drawing.Point(20, 62)
        Me.FilerStreetAddress_2.Name = "FilerStreetAddress_2"
        Me.FilerStreetAddress_2.ReadOnly = True
        Me.FilerStreetAddress_2.Size = New System.Drawing.Size(323, 15)
        Me.FilerStreetAddress_2.TabIndex = 31
        '
        'Corrected_2
        '
        Me.Corrected_2.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Corrected_2.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Corrected_2.ForeColor = System.Drawing.Color.Blue
        Me.Corrected_2.Location = New System.Drawing.Point(277, 10)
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
        Me.TinNot_2.Location = New System.Drawing.Point(306, 287)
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
        Me.Void_2.Location = New System.Drawing.Point(197, 10)
        Me.Void_2.MaxLength = 1
        Me.Void_2.Multiline = True
        Me.Void_2.Name = "Void_2"
        Me.Void_2.Size = New System.Drawing.Size(20, 18)
        Me.Void_2.TabIndex = 0
        Me.Void_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Frm1099INT
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ClientSize = New System.Drawing.Size(742, 402)
        Me.Controls.Add(Me.Frame1_2)
        Me.Controls.Add(Me.closeform)
        Me.Controls.Add(Me.Reset)
        Me.Controls.Add(Me.Save)
        Me.Controls.Add(Me.Frame1_1)
        Me.Controls.Add(Me.bt_close)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Frame1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "Frm1099INT"
        Me.Text = "Frm1099INT"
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
