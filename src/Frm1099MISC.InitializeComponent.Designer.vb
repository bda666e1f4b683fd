Partial Class Frm1099MISC
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Frm1099MISC))
        Me.closeform = New System.Windows.Forms.Button()
        Me.Reset = New System.Windows.Forms.Button()
        Me.Save = New System.Windows.Forms.Button()
        Me.bt_close = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.IDFORM = New System.Windows.Forms.TextBox()
        Me.EFILE = New System.Windows.Forms.TextBox()
        Me.Void = New System.Windows.Forms.TextBox()
        Me.PayerMadeDirectSalesOf = New System.Windows.Forms.TextBox()
        Me.Corrected = New System.Windows.Forms.TextBox()
        Me.IDFILER = New System.Windows.Forms.TextBox()
        Me.IDRECIPIENT = New System.Windows.Forms.TextBox()
        Me.Rents = New System.Windows.Forms.TextBox()
        Me.Royalties = New System.Windows.Forms.TextBox()
        Me.OtherIncome = New System.Windows.Forms.TextBox()
        Me.FishingBoatProceeds = New System.Windows.Forms.TextBox()
        Me.FilerIdentificationNumber = New System.Windows.Forms.TextBox()
        Me.RecipientIdentificationNumber = New System.Windows.Forms.TextBox()
        Me.NonemployeeCompensation = New System.Windows.Forms.TextBox()
        Me.FederalIncomeTaxWithheld = New System.Windows.Forms.TextBox()
        Me.MedicalAndHealthCarePayments = New System.Windows.Forms.TextBox()
        Me.SubstitutePaymentsInLieuOfDividendsOrInterest = New System.Windows.Forms.TextBox()
        Me.CropInsuranceProceeds = New System.Windows.Forms.TextBox()
        Me.ExcessGoldenParachutePayments = New System.Windows.Forms.TextBox()
        Me.Section409Aincome = New System.Windows.Forms.TextBox()
        Me.Section409Adeferrals = New System.Windows.Forms.TextBox()
        Me.AccountNumber = New System.Windows.Forms.TextBox()
        Me.RecipientCityStateZipcode = New System.Windows.Forms.TextBox()
        Me.RecipientStreetAddress = New System.Windows.Forms.TextBox()
        Me.RecipientStreetAddress1 = New System.Windows.Forms.TextBox()
        Me.RecipientName = New System.Windows.Forms.TextBox()
        Me.RecipientName1 = New System.Windows.Forms.TextBox()
        Me.FilerName = New System.Windows.Forms.TextBox()
        Me.FilerStreetAddress = New System.Windows.Forms.TextBox()
        Me.FilerStreetAddress1 = New System.Windows.Forms.TextBox()
        Me.FilerCityStateZipcode = New System.Windows.Forms.TextBox()
        Me.FilerTelephone = New System.Windows.Forms.TextBox()
        Me.StateTaxWithheld = New System.Windows.Forms.TextBox()
        Me.StateTaxWithheld1 = New System.Windows.Forms.TextBox()
        Me.StateNo1 = New System.Windows.Forms.TextBox()
        Me.GrossProceedsPaidToAnAttorney = New System.Windows.Forms.TextBox()
        Me.StateIncome1 = New System.Windows.Forms.TextBox()
        Me.StateNo = New System.Windows.Forms.TextBox()
        Me.StateIncome = New System.Windows.Forms.TextBox()
        Me.TinNot = New System.Windows.Forms.TextBox()
        Me.LabelCurrentYear = New System.Windows.Forms.Label()
        Me.Frame1 = New System.Windows.Forms.GroupBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.IDFORM_1 = New System.Windows.Forms.TextBox()
        Me.EFILE_1 = New System.Windows.Forms.TextBox()
        Me.Void_1 = New System.Windows.Forms.TextBox()
        Me.PayerMadeDirectSalesOf_1 = New System.Windows.Forms.TextBox()
        Me.Corrected_1 = New System.Windows.Forms.TextBox()
        Me.IDFILER_1 = New System.Windows.Forms.TextBox()
        Me.IDRECIPIENT_1 = New System.Windows.Forms.TextBox()
        Me.Rents_1 = New System.Windows.Forms.TextBox()
        Me.Royalties_1 = New System.Windows.Forms.TextBox()
        Me.OtherIncome_1 = New System.Windows.Forms.TextBox()
        Me.FishingBoatProceeds_1 = New System.Windows.Forms.TextBox()
        Me.FilerIdentificationNumber_1 = New System.Windows.Forms.TextBox()
        Me.RecipientIdentificationNumber_1 = New System.Windows.Forms.TextBox()
        Me.NonemployeeCompensation_1 = New System.Windows.Forms.TextBox()
        Me.FederalIncomeTaxWithheld_1 = New System.Windows.Forms.TextBox()
        Me.MedicalAndHealthCarePayments_1 = New System.Windows.Forms.TextBox()
        Me.SubstitutePaymentsInLieuOfDividendsOrInterest_1 = New System.Windows.Forms.TextBox()
        Me.CropInsuranceProceeds_1 = New System.Windows.Forms.TextBox()
        Me.ExcessGoldenParachutePayments_1 = New System.Windows.Forms.TextBox()
        Me.Section409Aincome_1 = New System.Windows.Forms.TextBox()
        Me.Section409Adeferrals_1 = New System.Windows.Forms.TextBox()
        Me.AccountNumber_1 = New System.Windows.Forms.TextBox()
        Me.RecipientCityStateZipcode_1 = New System.Windows.Forms.TextBox()
        Me.RecipientStreetAddress_1 = New System.Windows.Forms.TextBox()
        Me.RecipientStreetAddress1_1 = New System.Windows.Forms.TextBox()
        Me.RecipientName_1 = New System.Windows.Forms.TextBox()
        Me.RecipientName1_1 = New System.Windows.Forms.TextBox()
        Me.FilerName_1 = New System.Windows.Forms.TextBox()
        Me.FilerStreetAddress_1 = New System.Windows.Forms.TextBox()
        Me.FilerStreetAddress1_1 = New System.Windows.Forms.TextBox()
        Me.FilerCityStateZipcode_1 = New System.Windows.Forms.TextBox()
        Me.FilerTelephone_1 = New System.Windows.Forms.TextBox()
        Me.StateTaxWithheld_1 = New System.Windows.Forms.TextBox()
        Me.StateTaxWithheld1_1 = New System.Windows.Forms.TextBox()
        Me.StateNo1_1 = New System.Windows.Forms.TextBox()
        Me.GrossProceedsPaidToAnAttorney_1 = New System.Windows.Forms.TextBox()
        Me.StateIncome1_1 = New System.Windows.Forms.TextBox()
        Me.StateNo_1 = New System.Windows.Forms.TextBox()
        Me.StateIncome_1 = New System.Windows.Forms.TextBox()
        Me.TinNot_1 = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Frame1_1 = New System.Windows.Forms.GroupBox()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Frame1.SuspendLayout()
        Me.Frame1_1.SuspendLayout()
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
        Me.closeform.Location = New System.Drawing.Point(480, 517)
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
        Me.Reset.FlatAppearance.BorderSize = 0
        Me.Reset.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Reset.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Reset.ForeColor = System.Drawing.Color.Transparent
        Me.Reset.Image = CType(resources.GetObject("Reset.Image"), System.Drawing.Image)
        Me.Reset.Location = New System.Drawing.Point(335, 517)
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
        Me.Save.FlatAppearance.BorderSize = 0
        Me.Save.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Save.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Save.ForeColor = System.Drawing.Color.Transparent
        Me.Save.Image = CType(resources.GetObject("Save.Image"), System.Drawing.Image)
        Me.Save.Location = New System.Drawing.Point(199, 517)
        Me.Save.Name = "Save"
        Me.Save.Size = New System.Drawing.Size(79, 32)
        Me.Save.TabIndex = 1
        Me.Save.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Save.UseVisualStyleBackColor = False
        '
        'bt_close
        '
        Me.bt_close.BackColor = System.Drawing.Color.Transparent
        Me.bt_close.BackgroundImage = CType(resources.GetObject("bt_close.BackgroundImage"), System.Drawing.Image)
        Me.bt_close.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.bt_close.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.bt_close.ForeColor = System.Drawing.Color.Transparent
        Me.bt_close.Location = New System.Drawing.Point(715, 0)
        Me.bt_close.Name = "bt_close"
        Me.bt_close.Size = New System.Drawing.Size(27, 28)
        Me.bt_close.TabIndex = 5
        Me.bt_close.UseVisualStyleBackColor = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(2, 0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(740, 28)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 2
        Me.PictureBox1.TabStop = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Verdana", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(482, 56)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(0, 32)
        Me.Label2.TabIndex = 36
        '
        'IDFORM
        '
        Me.IDFORM.Location = New System.Drawing.Point(696, 12)
        Me.IDFORM.Multiline = True
        Me.IDFORM.Name = "IDFORM"
        Me.IDFORM.ReadOnly = True
        Me.IDFORM.Size = New System.Drawing.Size(25, 21)
        Me.IDFORM.TabIndex = 0
        Me.IDFORM.Visible = False
        '
        'EFILE
        '
        Me.EFILE.Location = New System.Drawing.Point(696, 12)
        Me.EFILE.Multiline = True
        Me.EFILE.Name = "EFILE"
        Me.EFILE.Size = New System.Drawing.Size(25, 21)
        Me.EFILE.TabIndex = 0
        Me.EFILE.Visible = False
        '
        'Void
        '
        Me.Void.BackColor = System.Drawing.SystemColors.Window
        Me.Void.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Void.ForeColor = System.Drawing.Color.MediumBlue
        Me.Void.Location = New System.Drawing.Point(200, 10)
        Me.Void.MaxLength = 1
        Me.Void.Name = "Void"
        Me.Void.Size = New System.Drawing.Size(20, 20)
        Me.Void.TabIndex = 0
        Me.Void.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PayerMadeDirectSalesOf
        '
        Me.PayerMadeDirectSalesOf.BackColor = System.Drawing.SystemColors.Window
        Me.PayerMadeDirectSalesOf.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PayerMadeDirectSalesOf.ForeColor = System.Drawing.Color.MediumBlue
        Me.PayerMadeDirectSalesOf.Location = New System.Drawing.Point(461, 312)
        Me.PayerMadeDirectSalesOf.MaxLength = 1
        Me.PayerMadeDirectSalesOf.Name = "PayerMadeDirectSalesOf"
        Me.PayerMadeDirectSalesOf.Size = New System.Drawing.Size(19, 20)
        Me.PayerMadeDirectSalesOf.TabIndex = 10
        Me.PayerMadeDirectSalesOf.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Corrected
        '
        Me.Corrected.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Corrected.ForeColor = System.Drawing.Color.Blue
        Me.Corrected.Location = New System.Drawing.Point(279, 10)
        Me.Corrected.MaxLength = 1
        Me.Corrected.Name = "Corrected"
        Me.Corrected.Size = New System.Drawing.Size(20, 20)
        Me.Corrected.TabIndex = 1
        Me.Corrected.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'IDFILER
        '
        Me.IDFILER.Location = New System.Drawing.Point(678, 39)
        Me.IDFILER.Multiline = True
        Me.IDFILER.Name = "IDFILER"
        Me.IDFILER.ReadOnly = True
        Me.IDFILER.Size = New System.Drawing.Size(25, 21)
        Me.IDFILER.TabIndex = 0
        Me.IDFILER.Visible = False
        '
        'IDRECIPIENT
        '
        Me.IDRECIPIENT.BackColor = System.Drawing.Color.White
        Me.IDRECIPIENT.Location = New System.Drawing.Point(647, 19)
        Me.IDRECIPIENT.Multiline = True
        Me.IDRECIPIENT.Name = "IDRECIPIENT"
        Me.IDRECIPIENT.ReadOnly = True
        Me.IDRECIPIENT.Size = New System.Drawing.Size(25, 21)
        Me.IDRECIPIENT.TabIndex = 0
        Me.IDRECIPIENT.Visible = False
        '
        'Rents
        '
        Me.Rents.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Rents.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Rents.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Rents.Font = New System.Drawing.Font("Courier New", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Rents.ForeColor = System.Drawing.Color.Blue
        Me.Rents.Location = New System.Drawing.Point(367, 59)
        Me.Rents.Name = "Rents"
        Me.Rents.Size = New System.Drawing.Size(113, 17)
        Me.Rents.TabIndex = 2
        Me.Rents.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Royalties
        '
        Me.Royalties.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Royalties.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Royalties.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Royalties.Font = New System.Drawing.Font("Courier New", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Royalties.ForeColor = System.Drawing.Color.Blue
        Me.Royalties.Location = New System.Drawing.Point(367, 107)
        Me.Royalties.Name = "Royalties"
        Me.Royalties.Size = New System.Drawing.Size(110, 17)
        Me.Royalties.TabIndex = 3
        Me.Royalties.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'OtherIncome
        '
        Me.OtherIncome.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.OtherIncome.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.OtherIncome.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.OtherIncome.Font = New System.Drawing.Font("Courier New", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OtherIncome.ForeColor = System.Drawing.Color.Blue
        Me.OtherIncome.Location = New System.Drawing.Point(367, 147)
        Me.OtherIncome.Name = "OtherIncome"
        Me.OtherIncome.Size = New System.Drawing.Size(110, 17)
        Me.OtherIncome.TabIndex = 4
        Me.OtherIncome.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'FishingBoatProceeds
        '
        Me.FishingBoatProceeds.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FishingBoatProceeds.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.FishingBoatProceeds.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FishingBoatProceeds.Font = New System.Drawing.Font("Courier New", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FishingBoatProceeds.ForeColor = System.Drawing.Color.Blue
        Me.FishingBoatProceeds.Location = New System.Drawing.Point(366, 204)
        Me.FishingBoatProceeds.Name = "FishingBoatProceeds"
        Me.FishingBoatProceeds.Size = New System.Drawing.Size(110, 17)
        Me.FishingBoatProceeds.TabIndex = 6
        Me.FishingBoatProceeds.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'FilerIdentificationNumber
        '
        Me.FilerIdentificationNumber.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FilerIdentificationNumber.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.FilerIdentificationNumber.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FilerIdentificationNumber.Font = New System.Drawing.Font("Courier New", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FilerIdentificationNumber.ForeColor = System.Drawing.Color.Blue
        Me.FilerIdentificationNumber.Location = New System.Drawing.Point(28, 200)
        Me.FilerIdentificationNumber.Name = "FilerIdentificationNumber"
        Me.FilerIdentificationNumber.ReadOnly = True
        Me.FilerIdentificationNumber.Size = New System.Drawing.Size(151, 17)
        Me.FilerIdentificationNumber.TabIndex = 29
        '
        'RecipientIdentificationNumber
        '
        Me.RecipientIdentificationNumber.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RecipientIdentificationNumber.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RecipientIdentificationNumber.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RecipientIdentificationNumber.Font = New System.Drawing.Font("Courier New", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecipientIdentificationNumber.ForeColor = System.Drawing.Color.Blue
        Me.RecipientIdentificationNumber.Location = New System.Drawing.Point(188, 200)
        Me.RecipientIdentificationNumber.Name = "RecipientIdentificationNumber"
        Me.RecipientIdentificationNumber.ReadOnly = True
        Me.RecipientIdentificationNumber.Size = New System.Drawing.Size(156, 17)
        Me.RecipientIdentificationNumber.TabIndex = 30
        '
        'NonemployeeCompensation
        '
        Me.NonemployeeCompensation.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NonemployeeCompensation.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.NonemployeeCompensation.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.NonemployeeCompensation.Font = New System.Drawing.Font("Courier New", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NonemployeeCompensation.ForeColor = System.Drawing.Color.Blue
        Me.NonemployeeCompensation.Location = New System.Drawing.Point(367, 267)
        Me.NonemployeeCompensation.Name = "NonemployeeCompensation"
        Me.NonemployeeCompensation.Size = New System.Drawing.Size(110, 17)
        Me.NonemployeeCompensation.TabIndex = 8
        Me.NonemployeeCompensation.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'FederalIncomeTaxWithheld
        '
        Me.FederalIncomeTaxWithheld.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FederalIncomeTaxWithheld.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.FederalIncomeTaxWithheld.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FederalIncomeTaxWithheld.Font = New System.Drawing.Font("Courier New", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FederalIncomeTaxWithheld.ForeColor = System.Drawing.Color.Blue
        Me.FederalIncomeTaxWithheld.Location = New System.Drawing.Point(502, 148)
        Me.FederalIncomeTaxWithheld.Name = "FederalIncomeTaxWithheld"
        Me.FederalIncomeTaxWithheld.Size = New System.Drawing.Size(111, 17)
        Me.FederalIncomeTaxWithheld.TabIndex = 5
        Me.FederalIncomeTaxWithheld.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'MedicalAndHealthCarePayments
        '
        Me.MedicalAndHealthCarePayments.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MedicalAndHealthCarePayments.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.MedicalAndHealthCarePayments.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.MedicalAndHealthCarePayments.Font = New System.Drawing.Font("Courier New", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MedicalAndHealthCarePayments.ForeColor = System.Drawing.Color.Blue
        Me.MedicalAndHealthCarePayments.Location = New System.Drawing.Point(501, 203)
        Me.MedicalAndHealthCarePayments.Name = "MedicalAndHealthCarePayments"
        Me.MedicalAndHealthCarePayments.Size = New System.Drawing.Size(112, 17)
        Me.MedicalAndHealthCarePayments.TabIndex = 7
        Me.MedicalAndHealthCarePayments.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'SubstitutePaymentsInLieuOfDividendsOrInterest
        '
        Me.SubstitutePaymentsInLieuOfDividendsOrInterest.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SubstitutePaymentsInLieuOfDividendsOrInterest.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.SubstitutePaymentsInLieuOfDividendsOrInterest.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.SubstitutePaymentsInLieuOfDividendsOrInterest.Font = New System.Drawing.Font("Courier New", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SubstitutePaymentsInLieuOfDividendsOrInterest.ForeColor = System.Drawing.Color.Blue
        Me.SubstitutePaymentsInLieuOfDividendsOrInterest.Location = New System.Drawing.Point(501, 267)
        Me.SubstitutePaymentsInLieuOfDividendsOrInterest.Name = "SubstitutePaymentsInLieuOfDividendsOrInterest"
        Me.SubstitutePaymentsInLieuOfDividendsOrInterest.Size = New System.Drawing.Size(112, 17)
        Me.SubstitutePaymentsInLieuOfDividendsOrInterest.TabIndex = 9
        Me.SubstitutePaymentsInLieuOfDividendsOrInterest.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'CropInsuranceProceeds
        '
        Me.CropInsuranceProceeds.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CropInsuranceProceeds.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.CropInsuranceProceeds.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.CropInsuranceProceeds.Font = New System.Drawing.Font("Courier New", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CropInsuranceProceeds.ForeColor = System.Drawing.Color.Blue
        Me.CropInsuranceProceeds.Location = New System.Drawing.Point(501, 315)
        Me.CropInsuranceProceeds.Name = "CropInsuranceProceeds"
        Me.CropInsuranceProceeds.Size = New System.Drawing.Size(112, 17)
        Me.CropInsuranceProceeds.TabIndex = 11
        Me.CropInsuranceProceeds.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ExcessGoldenParachutePayments
        '
        Me.ExcessGoldenParachutePayments.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ExcessGoldenParachutePayments.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ExcessGoldenParachutePayments.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ExcessGoldenParachutePayments.Font = New System.Drawing.Font("Courier New", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExcessGoldenParachutePayments.ForeColor = System.Drawing.Color.Blue
        Me.ExcessGoldenParachutePayments.Location = New System.Drawing.Point(365, 394)
        Me.ExcessGoldenParachutePayments.Name = "ExcessGoldenParachutePayments"
        Me.ExcessGoldenParachutePayments.Size = New System.Drawing.Size(117, 17)
        Me.ExcessGoldenParachutePayments.TabIndex = 12
        Me.ExcessGoldenParachutePayments.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Section409Aincome
        '
        Me.Section409Aincome.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Section409Aincome.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Section409Aincome.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Section409Aincome.Font = New System.Drawing.Font("Courier New", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Section409Aincome.ForeColor = System.Drawing.Color.Blue
        Me.Section409Aincome.Location = New System.Drawing.Point(203, 443)
        Me.Section409Aincome.Name = "Section409Aincome"
        Me.Section409Aincome.Size = New System.Drawing.Size(141, 17)
        Me.Section409Aincome.TabIndex = 15
        Me.Section409Aincome.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Section409Adeferrals
        '
        Me.Section409Adeferrals.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Section409Adeferrals.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Section409Adeferrals.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Section409Adeferrals.Font = New System.Drawing.Font("Courier New", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Section409Adeferrals.ForeColor = System.Drawing.Color.Blue
        Me.Section409Adeferrals.Location = New System.Drawing.Point(41, 443)
        Me.Section409Adeferrals.Name = "Section409Adeferrals"
        Me.Section409Adeferrals.Size = New System.Drawing.Size(138, 17)
        Me.Section409Adeferrals.TabIndex = 14
        Me.Section409Adeferrals.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'AccountNumber
        '
        Me.AccountNumber.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.AccountNumber.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.AccountNumber.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.AccountNumber.Font = New System.Drawing.Font("Courier New", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AccountNumber.ForeColor = System.Drawing.Color.Blue
        Me.AccountNumber.Location = New System.Drawing.Point(25, 392)
        Me.AccountNumber.Name = "AccountNumber"
        Me.AccountNumber.Size = New System.Drawing.Size(259, 17)
        Me.AccountNumber.TabIndex = 22
        '
        'RecipientCityStateZipcode
        '
        Me.RecipientCityStateZipcode.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RecipientCityStateZipcode.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RecipientCityStateZipcode.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RecipientCityStateZipcode.Font = New System.Drawing.Font("Courier New", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecipientCityStateZipcode.ForeColor = System.Drawing.Color.Blue
        Me.RecipientCityStateZipcode.Location = New System.Drawing.Point(23, 345)
        Me.RecipientCityStateZipcode.Name = "RecipientCityStateZipcode"
        Me.RecipientCityStateZipcode.ReadOnly = True
        Me.RecipientCityStateZipcode.Size = New System.Drawing.Size(321, 17)
        Me.RecipientCityStateZipcode.TabIndex = 35
        '
        'RecipientStreetAddress
        '
        Me.RecipientStreetAddress.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RecipientStreetAddress.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RecipientStreetAddress.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RecipientStreetAddress.Font = New System.Drawing.Font("Courier New", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecipientStreetAddress.ForeColor = System.Drawing.Color.Blue
        Me.RecipientStreetAddress.Location = New System.Drawing.Point(25, 296)
        Me.RecipientStreetAddress.Name = "RecipientStreetAddress"
        Me.RecipientStreetAddress.ReadOnly = True
        Me.RecipientStreetAddress.Size = New System.Drawing.Size(319, 17)
        Me.RecipientStreetAddress.TabIndex = 33
        '
        'RecipientStreetAddress1
        '
        Me.RecipientStreetAddress1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RecipientStreetAddress1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RecipientStreetAddress1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RecipientStreetAddress1.Font = New System.Drawing.Font("Courier New", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecipientStreetAddress1.ForeColor = System.Drawing.Color.Blue
        Me.RecipientStreetAddress1.Location = New System.Drawing.Point(25, 313)
        Me.RecipientStreetAddress1.Name = "RecipientStreetAddress1"
        Me.RecipientStreetAddress1.ReadOnly = True
        Me.RecipientStreetAddress1.Size = New System.Drawing.Size(319, 17)
        Me.RecipientStreetAddress1.TabIndex = 34
        '
        'RecipientName
        '
        Me.RecipientName.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RecipientName.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RecipientName.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RecipientName.Font = New System.Drawing.Font("Courier New", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecipientName.ForeColor = System.Drawing.Color.Blue
        Me.RecipientName.Location = New System.Drawing.Point(25, 240)
        Me.RecipientName.Name = "RecipientName"
        Me.RecipientName.ReadOnly = True
        Me.RecipientName.Size = New System.Drawing.Size(319, 17)
        Me.RecipientName.TabIndex = 31
        '
        'RecipientName1
        '
        Me.RecipientName1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RecipientName1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RecipientName1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RecipientName1.Font = New System.Drawing.Font("Courier New", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecipientName1.ForeColor = System.Drawing.Color.Blue
        Me.RecipientName1.Location = New System.Drawing.Point(25, 258)
        Me.RecipientName1.Name = "RecipientName1"
        Me.RecipientName1.ReadOnly = True
        Me.RecipientName1.Size = New System.Drawing.Size(319, 17)
        Me.RecipientName1.TabIndex = 32
        '
        'FilerName
        '
        Me.FilerName.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FilerName.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.FilerName.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FilerName.Font = New System.Drawing.Font("Courier New", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FilerName.ForeColor = System.Drawing.Color.Blue
        Me.FilerName.Location = New System.Drawing.Point(25, 53)
        Me.FilerName.Name = "FilerName"
        Me.FilerName.ReadOnly = True
        Me.FilerName.Size = New System.Drawing.Size(319, 17)
        Me.FilerName.TabIndex = 24
        '
        'FilerStreetAddress
        '
        Me.FilerStreetAddress.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FilerStreetAddress.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.FilerStreetAddress.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FilerStreetAddress.Font = New System.Drawing.Font("Courier New", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FilerStreetAddress.ForeColor = System.Drawing.Color.Blue
        Me.FilerStreetAddress.Location = New System.Drawing.Point(25, 70)
        Me.FilerStreetAddress.Name = "FilerStreetAddress"
        Me.FilerStreetAddress.ReadOnly = True
        Me.FilerStreetAddress.Size = New System.Drawing.Size(319, 17)
        Me.FilerStreetAddress.TabIndex = 25
        '
        'FilerStreetAddress1
        '
        Me.FilerStreetAddress1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FilerStreetAddress1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.FilerStreetAddress1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FilerStreetAddress1.Font = New System.Drawing.Font("Courier New", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FilerStreetAddress1.ForeColor = System.Drawing.Color.Blue
        Me.FilerStreetAddress1.Location = New System.Drawing.Point(25, 87)
        Me.FilerStreetAddress1.Name = "FilerStreetAddress1"
        Me.FilerStreetAddress1.ReadOnly = True
        Me.FilerStreetAddress1.Size = New System.Drawing.Size(319, 17)
        Me.FilerStreetAddress1.TabIndex = 26
        '
        'FilerCityStateZipcode
        '
        Me.FilerCityStateZipcode.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FilerCityStateZipcode.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.FilerCityStateZipcode.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FilerCityStateZipcode.Font = New System.Drawing.Font("Courier New", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FilerCityStateZipcode.ForeColor = System.Drawing.Color.Blue
        Me.FilerCityStateZipcode.Location = New System.Drawing.Point(25, 104)
        Me.FilerCityStateZipcode.Name = "FilerCityStateZipcode"
        Me.FilerCityStateZipcode.ReadOnly = True
        Me.FilerCityStateZipcode.Size = New System.Drawing.Size(319, 17)
        Me.FilerCityStateZipcode.TabIndex = 27
        '
        'FilerTelephone
        '
        Me.FilerTelephone.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FilerTelephone.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.FilerTelephone.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FilerTelephone.Font = New System.Drawing.Font("Courier New", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FilerTelephone.ForeColor = System.Drawing.Color.Blue
        Me.FilerTelephone.Location = New System.Drawing.Point(25, 121)
        Me.FilerTelephone.Name = "FilerTelephone"
        Me.FilerTelephone.ReadOnly = True
        Me.FilerTelephone.Size = New System.Drawing.Size(319, 17)
        Me.FilerTelephone.TabIndex = 28
        '
        'StateTaxWithheld
        '
        Me.StateTaxWithheld.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.StateTaxWithheld.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.StateTaxWithheld.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.StateTaxWithheld.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StateTaxWithheld.ForeColor = System.Drawing.Color.Blue
        Me.StateTaxWithheld.Location = New System.Drawing.Point(366, 430)
        Me.StateTaxWithheld.Name = "StateTaxWithheld"
        Me.StateTaxWithheld.Size = New System.Drawing.Size(114, 14)
        Me.StateTaxWithheld.TabIndex = 16
        Me.StateTaxWithheld.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'StateTaxWithheld1
        '
        Me.StateTaxWithheld1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.StateTaxWithheld1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.StateTaxWithheld1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.StateTaxWithheld1.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StateTaxWithheld1.ForeColor = System.Drawing.Color.Blue
        Me.StateTaxWithheld1.Location = New System.Drawing.Point(366, 447)
        Me.StateTaxWithheld1.Name = "StateTaxWithheld1"
        Me.StateTaxWithheld1.Size = New System.Drawing.Size(114, 14)
        Me.StateTaxWithheld1.TabIndex = 19
        Me.StateTaxWithheld1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'StateNo1
        '
        Me.StateNo1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.StateNo1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.StateNo1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.StateNo1.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StateNo1.ForeColor = System.Drawing.Color.Blue
        Me.StateNo1.Location = New System.Drawing.Point(489, 447)
        Me.StateNo1.Name = "StateNo1"
        Me.StateNo1.Size = New System.Drawing.Size(124, 14)
        Me.StateNo1.TabIndex = 20
        Me.StateNo1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'GrossProceedsPaidToAnAttorney
        '
        Me.GrossProceedsPaidToAnAttorney.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GrossProceedsPaidToAnAttorney.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.GrossProceedsPaidToAnAttorney.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.GrossProceedsPaidToAnAttorney.Font = New System.Drawing.Font("Courier New", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GrossProceedsPaidToAnAttorney.ForeColor = System.Drawing.Color.Blue
        Me.GrossProceedsPaidToAnAttorney.Location = New System.Drawing.Point(501, 394)
        Me.GrossProceedsPaidToAnAttorney.Name = "GrossProceedsPaidToAnAttorney"
        Me.GrossProceedsPaidToAnAttorney.Size = New System.Drawing.Size(112, 17)
        Me.GrossProceedsPaidToAnAttorney.TabIndex = 13
        Me.GrossProceedsPaidToAnAttorney.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'StateIncome1
        '
        Me.StateIncome1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.StateIncome1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.StateIncome1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.StateIncome1.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StateIncome1.ForeColor = System.Drawing.Color.Blue
        Me.StateIncome1.Location = New System.Drawing.Point(634, 447)
        Me.StateIncome1.Name = "StateIncome1"
        Me.StateIncome1.Size = New System.Drawing.Size(87, 14)
        Me.StateIncome1.TabIndex = 21
        Me.StateIncome1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'StateNo
        '
        Me.StateNo.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.StateNo.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.StateNo.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.StateNo.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StateNo.ForeColor = System.Drawing.Color.Blue
        Me.StateNo.Location = New System.Drawing.Point(489, 429)
        Me.StateNo.Name = "StateNo"
        Me.StateNo.Size = New System.Drawing.Size(124, 14)
        Me.StateNo.TabIndex = 17
        Me.StateNo.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'StateIncome
        '
        Me.StateIncome.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.StateIncome.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.StateIncome.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.StateIncome.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StateIncome.ForeColor = System.Drawing.Color.Blue
        Me.StateIncome.Location = New System.Drawing.Point(634, 430)
        Me.StateIncome.Name = "StateIncome"
        Me.StateIncome.Size = New System.Drawing.Size(87, 14)
        Me.StateIncome.TabIndex = 18
        Me.StateIncome.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TinNot
        '
        Me.TinNot.BackColor = System.Drawing.SystemColors.Window
        Me.TinNot.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TinNot.ForeColor = System.Drawing.Color.MediumBlue
        Me.TinNot.Location = New System.Drawing.Point(309, 392)
        Me.TinNot.MaxLength = 1
        Me.TinNot.Name = "TinNot"
        Me.TinNot.Size = New System.Drawing.Size(19, 20)
        Me.TinNot.TabIndex = 23
        Me.TinNot.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelCurrentYear
        '
        Me.LabelCurrentYear.AutoSize = True
        Me.LabelCurrentYear.BackColor = System.Drawing.Color.Transparent
        Me.LabelCurrentYear.Font = New System.Drawing.Font("Times New Roman", 22.0!, System.Drawing.FontStyle.Bold)
        Me.LabelCurrentYear.ForeColor = System.Drawing.Color.Crimson
        Me.LabelCurrentYear.Location = New System.Drawing.Point(496, 56)
        Me.LabelCurrentYear.Name = "LabelCurrentYear"
        Me.LabelCurrentYear.Size = New System.Drawing.Size(75, 35)
        Me.LabelCurrentYear.TabIndex = 37
        Me.LabelCurrentYear.Text = "2010"
        '
        'Frame1
        '
        Me.Frame1.BackColor = System.Drawing.Color.Transparent
        Me.Frame1.BackgroundImage = CType(resources.GetObject("Frame1.BackgroundImage"), System.Drawing.Image)
        Me.Frame1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Frame1.Controls.Add(Me.LabelCurrentYear)
        Me.Frame1.Controls.Add(Me.TinNot)
        Me.Frame1.Controls.Add(Me.StateIncome)
        Me.Frame1.Controls.Add(Me.StateNo)
        Me.Frame1.Controls.Add(Me.StateIncome1)
        Me.Frame1.Controls.Add(Me.GrossProceedsPaidToAnAttorney)
        Me.Frame1.Controls.Add(Me.StateNo1)
        Me.Frame1.Controls.Add(Me.StateTaxWithheld1)
        Me.Frame1.Controls.Add(Me.StateTaxWithheld)
        Me.Frame1.Controls.Add(Me.FilerTelephone)
        Me.Frame1.Controls.Add(Me.FilerCityStateZipcode)
        Me.Frame1.Controls.Add(Me.FilerStreetAddress1)
        Me.Frame1.Controls.Add(Me.FilerStreetAddress)
        Me.Frame1.Controls.Add(Me.FilerName)
        Me.Frame1.Controls.Add(Me.RecipientName1)
        Me.Frame1.Controls.Add(Me.RecipientName)
        Me.Frame1.Controls.Add(Me.RecipientStreetAddress1)
        Me.Frame1.Controls.Add(Me.RecipientStreetAddress)
        Me.Frame1.Controls.Add(Me.RecipientCityStateZipcode)
        Me.Frame1.Controls.Add(Me.AccountNumber)
        Me.Frame1.Controls.Add(Me.Section409Adeferrals)
        Me.Frame1.Controls.Add(Me.Section409Aincome)
        Me.Frame1.Controls.Add(Me.ExcessGoldenParachutePayments)
        Me.Frame1.Controls.Add(Me.CropInsuranceProceeds)
        Me.Frame1.Controls.Add(Me.SubstitutePaymentsInLieuOfDividendsOrInterest)
        Me.Frame1.Controls.Add(Me.MedicalAndHealthCarePayments)
        Me.Frame1.Controls.Add(Me.FederalIncomeTaxWithheld)
        Me.Frame1.Controls.Add(Me.NonemployeeCompensation)
        Me.Frame1.Controls.Add(Me.RecipientIdentificationNumber)
        Me.Frame1.Controls.Add(Me.FilerIdentificationNumber)
        Me.Frame1.Controls.Add(Me.FishingBoatProceeds)
        Me.Frame1.Controls.Add(Me.OtherIncome)
        Me.Frame1.Controls.Add(Me.Royalties)
        Me.Frame1.Controls.Add(Me.Rents)
        Me.Frame1.Controls.Add(Me.IDRECIPIENT)
        Me.Frame1.Controls.Add(Me.IDFILER)
        Me.Frame1.Controls.Add(Me.Corrected)
        Me.Frame1.Controls.Add(Me.PayerMadeDirectSalesOf)
        Me.Frame1.Controls.Add(Me.Void)
        Me.Frame1.Controls.Add(Me.EFILE)
        Me.Frame1.Controls.Add(Me.IDFORM)
        Me.Frame1.Controls.Add(Me.Label2)
        Me.Frame1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame1.Location = New System.Drawing.Point(2, 19)
        Me.Frame1.Name = "Frame1"
        Me.Frame1.Size = New System.Drawing.Size(740, 492)
        Me.Frame1.TabIndex = 0
        Me.Frame1.TabStop = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Verdana", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(482, 56)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(0, 32)
        Me.Label3.TabIndex = 8
        '
        'IDFORM_1
        '
        Me.IDFORM_1.Location = New System.Drawing.Point(696, 12)
        Me.IDFORM_1.Multiline = True
        Me.IDFORM_1.Name = "IDFORM_1"
        Me.IDFORM_1.ReadOnly = True
        Me.IDFORM_1.Size = New System.Drawing.Size(25, 21)
        Me.IDFORM_1.TabIndex = 0
        Me.IDFORM_1.Visible = False
        '
        'EFILE_1
        '
        Me.EFILE_1.Location = New System.Drawing.Point(696, 12)
        Me.EFILE_1.Multiline = True
        Me.EFILE_1.Name = "EFILE_1"
        Me.EFILE_1.Size = New System.Drawing.Size(25, 21)
        Me.EFILE_1.TabIndex = 0
        Me.EFILE_1.Visible = False
        '
        'Void_1
        '
        Me.Void_1.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.Void_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Void_1.ForeColor = System.Drawing.Color.MediumBlue
        Me.Void_1.Location = New System.Drawing.Point(200, 10)
        Me.Void_1.MaxLength = 1
        Me.Void_1.Name = "Void_1"
        Me.Void_1.Size = New System.Drawing.Size(20, 20)
        Me.Void_1.TabIndex = 0
        Me.Void_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PayerMadeDirectSalesOf_1
        '
        Me.PayerMadeDirectSalesOf_1.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.PayerMadeDirectSalesOf_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PayerMadeDirectSalesOf_1.ForeColor = System.Drawing.Color.MediumBlue
        Me.PayerMadeDirectSalesOf_1.Location = New System.Drawing.Point(462, 315)
        Me.PayerMadeDirectSalesOf_1.MaxLength = 1
        Me.PayerMadeDirectSalesOf_1.Name = "PayerMadeDirectSalesOf_1"
        Me.PayerMadeDirectSalesOf_1.Size = New System.Drawing.Size(19, 20)
        Me.PayerMadeDirectSalesOf_1.TabIndex = 21
        Me.PayerMadeDirectSalesOf_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Corrected_1
        '
        Me.Corrected_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Corrected_1.ForeColor = System.Drawing.Color.Blue
        Me.Corrected_1.Location = New System.Drawing.Point(279, 10)
        Me.Corrected_1.MaxLength = 1
        Me.Corrected_1.Name = "Corrected_1"
        Me.Corrected_1.Size = New System.Drawing.Size(20, 20)
        Me.Corrected_1.TabIndex = 1
        Me.Corrected_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'IDFILER_1
        '
        Me.IDFILER_1.Location = New System.Drawing.Point(678, 39)
        Me.IDFILER_1.Multiline = True
        Me.IDFILER_1.Name = "IDFILER_1"
        Me.IDFILER_1.ReadOnly = True
        Me.IDFILER_1.Size = New System.Drawing.Size(25, 21)
        Me.IDFILER_1.TabIndex = 0
        Me.IDFILER_1.Visible = False
        '
        'IDRECIPIENT_1
        '
        Me.IDRECIPIENT_1.BackColor = System.Drawing.Color.White
        Me.IDRECIPIENT_1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.IDRECIPIENT_1.Location = New System.Drawing.Point(647, 19)
        Me.IDRECIPIENT_1.Multiline = True
        Me.IDRECIPIENT_1.Name = "IDRECIPIENT_1"
        Me.IDRECIPIENT_1.ReadOnly = True
        Me.IDRECIPIENT_1.Size = New System.Drawing.Size(25, 21)
        Me.IDRECIPIENT_1.TabIndex = 0
        Me.IDRECIPIENT_1.Visible = False
        '
        'Rents_1
        '
        Me.Rents_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Rents_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Rents_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Rents_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Rents_1.ForeColor = System.Drawing.Color.Blue
        Me.Rents_1.Location = New System.Drawing.Point(367, 62)
        Me.Rents_1.Name = "Rents_1"
        Me.Rents_1.Size = New System.Drawing.Size(113, 15)
        Me.Rents_1.TabIndex = 7
        Me.Rents_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Royalties_1
        '
        Me.Royalties_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Royalties_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Royalties_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Royalties_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Royalties_1.ForeColor = System.Drawing.Color.Blue
        Me.Royalties_1.Location = New System.Drawing.Point(367, 110)
        Me.Royalties_1.Name = "Royalties_1"
        Me.Royalties_1.Size = New System.Drawing.Size(110, 15)
        Me.Royalties_1.TabIndex = 8
        Me.Royalties_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'OtherIncome_1
        '
        Me.OtherIncome_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.OtherIncome_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.OtherIncome_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.OtherIncome_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OtherIncome_1.ForeColor = System.Drawing.Color.Blue
        Me.OtherIncome_1.Location = New System.Drawing.Point(367, 150)
        Me.OtherIncome_1.Name = "OtherIncome_1"
        Me.OtherIncome_1.Size = New System.Drawing.Size(110, 15)
        Me.OtherIncome_1.TabIndex = 9
        Me.OtherIncome_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'FishingBoatProceeds_1
        '
        Me.FishingBoatProceeds_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FishingBoatProceeds_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.FishingBoatProceeds_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FishingBoatProceeds_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FishingBoatProceeds_1.ForeColor = System.Drawing.Color.Blue
        Me.FishingBoatProceeds_1.Location = New System.Drawing.Point(366, 207)
        Me.FishingBoatProceeds_1.Name = "FishingBoatProceeds_1"
        Me.FishingBoatProceeds_1.Size = New System.Drawing.Size(110, 15)
        Me.FishingBoatProceeds_1.TabIndex = 13
        Me.FishingBoatProceeds_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'FilerIdentificationNumber_1
        '
        Me.FilerIdentificationNumber_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FilerIdentificationNumber_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.FilerIdentificationNumber_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FilerIdentificationNumber_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FilerIdentificationNumber_1.ForeColor = System.Drawing.Color.Blue
        Me.FilerIdentificationNumber_1.Location = New System.Drawing.Point(28, 203)
        Me.FilerIdentificationNumber_1.Name = "FilerIdentificationNumber_1"
        Me.FilerIdentificationNumber_1.ReadOnly = True
        Me.FilerIdentificationNumber_1.Size = New System.Drawing.Size(151, 15)
        Me.FilerIdentificationNumber_1.TabIndex = 11
        '
        'RecipientIdentificationNumber_1
        '
        Me.RecipientIdentificationNumber_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RecipientIdentificationNumber_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RecipientIdentificationNumber_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RecipientIdentificationNumber_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecipientIdentificationNumber_1.ForeColor = System.Drawing.Color.Blue
        Me.RecipientIdentificationNumber_1.Location = New System.Drawing.Point(188, 203)
        Me.RecipientIdentificationNumber_1.Name = "RecipientIdentificationNumber_1"
        Me.RecipientIdentificationNumber_1.ReadOnly = True
        Me.RecipientIdentificationNumber_1.Size = New System.Drawing.Size(156, 15)
        Me.RecipientIdentificationNumber_1.TabIndex = 12
        '
        'NonemployeeCompensation_1
        '
        Me.NonemployeeCompensation_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NonemployeeCompensation_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.NonemployeeCompensation_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.NonemployeeCompensation_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NonemployeeCompensation_1.ForeColor = System.Drawing.Color.Blue
        Me.NonemployeeCompensation_1.Location = New System.Drawing.Point(367, 270)
        Me.NonemployeeCompensation_1.Name = "NonemployeeCompensation_1"
        Me.NonemployeeCompensation_1.Size = New System.Drawing.Size(110, 15)
        Me.NonemployeeCompensation_1.TabIndex = 17
        Me.NonemployeeCompensation_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'FederalIncomeTaxWithheld_1
        '
        Me.FederalIncomeTaxWithheld_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FederalIncomeTaxWithheld_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.FederalIncomeTaxWithheld_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FederalIncomeTaxWithheld_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FederalIncomeTaxWithheld_1.ForeColor = System.Drawing.Color.Blue
        Me.FederalIncomeTaxWithheld_1.Location = New System.Drawing.Point(502, 151)
        Me.FederalIncomeTaxWithheld_1.Name = "FederalIncomeTaxWithheld_1"
        Me.FederalIncomeTaxWithheld_1.Size = New System.Drawing.Size(111, 15)
        Me.FederalIncomeTaxWithheld_1.TabIndex = 10
        Me.FederalIncomeTaxWithheld_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'MedicalAndHealthCarePayments_1
        '
        Me.MedicalAndHealthCarePayments_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MedicalAndHealthCarePayments_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.MedicalAndHealthCarePayments_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.MedicalAndHealthCarePayments_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MedicalAndHealthCarePayments_1.ForeColor = System.Drawing.Color.Blue
        Me.MedicalAndHealthCarePayments_1.Location = New System.Drawing.Point(501, 206)
        Me.MedicalAndHealthCarePayments_1.Name = "MedicalAndHealthCarePayments_1"
        Me.MedicalAndHealthCarePayments_1.Size = New System.Drawing.Size(112, 15)
        Me.MedicalAndHealthCarePayments_1.TabIndex = 14
        Me.MedicalAndHealthCarePayments_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'SubstitutePaymentsInLieuOfDividendsOrInterest_1
        '
        Me.SubstitutePaymentsInLieuOfDividendsOrInterest_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SubstitutePaymentsInLieuOfDividendsOrInterest_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.SubstitutePaymentsInLieuOfDividendsOrInterest_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.SubstitutePaymentsInLieuOfDividendsOrInterest_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SubstitutePaymentsInLieuOfDividendsOrInterest_1.ForeColor = System.Drawing.Color.Blue
        Me.SubstitutePaymentsInLieuOfDividendsOrInterest_1.Location = New System.Drawing.Point(501, 270)
        Me.SubstitutePaymentsInLieuOfDividendsOrInterest_1.Name = "SubstitutePaymentsInLieuOfDividendsOrInterest_1"
        Me.SubstitutePaymentsInLieuOfDividendsOrInterest_1.Size = New System.Drawing.Size(112, 15)
        Me.SubstitutePaymentsInLieuOfDividendsOrInterest_1.TabIndex = 18
        Me.SubstitutePaymentsInLieuOfDividendsOrInterest_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'CropInsuranceProceeds_1
        '
        Me.CropInsuranceProceeds_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CropInsuranceProceeds_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.CropInsuranceProceeds_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.CropInsuranceProceeds_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CropInsuranceProceeds_1.ForeColor = System.Drawing.Color.Blue
        Me.CropInsuranceProceeds_1.Location = New System.Drawing.Point(501, 318)
        Me.CropInsuranceProceeds_1.Name = "CropInsuranceProceeds_1"
        Me.CropInsuranceProceeds_1.Size = New System.Drawing.Size(112, 15)
        Me.CropInsuranceProceeds_1.TabIndex = 22
        Me.CropInsuranceProceeds_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ExcessGoldenParachutePayments_1
        '
        Me.ExcessGoldenParachutePayments_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ExcessGoldenParachutePayments_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ExcessGoldenParachutePayments_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ExcessGoldenParachutePayments_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExcessGoldenParachutePayments_1.ForeColor = System.Drawing.Color.Blue
        Me.ExcessGoldenParachutePayments_1.Location = New System.Drawing.Point(365, 397)
        Me.ExcessGoldenParachutePayments_1.Name = "ExcessGoldenParachutePayments_1"
        Me.ExcessGoldenParachutePayments_1.Size = New System.Drawing.Size(117, 15)
        Me.ExcessGoldenParachutePayments_1.TabIndex = 26
        Me.ExcessGoldenParachutePayments_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Section409Aincome_1
        '
        Me.Section409Aincome_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Section409Aincome_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Section409Aincome_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Section409Aincome_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Section409Aincome_1.ForeColor = System.Drawing.Color.Blue
        Me.Section409Aincome_1.Location = New System.Drawing.Point(203, 444)
        Me.Section409Aincome_1.Name = "Section409Aincome_1"
        Me.Section409Aincome_1.Size = New System.Drawing.Size(141, 15)
        Me.Section409Aincome_1.TabIndex = 29
        Me.Section409Aincome_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Section409Adeferrals_1
        '
        Me.Section409Adeferrals_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Section409Adeferrals_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Section409Adeferrals_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Section409Adeferrals_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Section409Adeferrals_1.ForeColor = System.Drawing.Color.Blue
        Me.Section409Adeferrals_1.Location = New System.Drawing.Point(41, 444)
        Me.Section409Adeferrals_1.Name = "Section409Adeferrals_1"
        Me.Section409Adeferrals_1.Size = New System.Drawing.Size(138, 15)
        Me.Section409Adeferrals_1.TabIndex = 28
        Me.Section409Adeferrals_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'AccountNumber_1
        '
        Me.AccountNumber_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.AccountNumber_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.AccountNumber_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.AccountNumber_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AccountNumber_1.ForeColor = System.Drawing.Color.Blue
        Me.AccountNumber_1.Location = New System.Drawing.Point(25, 395)
        Me.AccountNumber_1.Name = "AccountNumber_1"
        Me.AccountNumber_1.Size = New System.Drawing.Size(259, 15)
        Me.AccountNumber_1.TabIndex = 24
        '
        'RecipientCityStateZipcode_1
        '
        Me.RecipientCityStateZipcode_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RecipientCityStateZipcode_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RecipientCityStateZipcode_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RecipientCityStateZipcode_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecipientCityStateZipcode_1.ForeColor = System.Drawing.Color.Blue
        Me.RecipientCityStateZipcode_1.Location = New System.Drawing.Point(23, 348)
        Me.RecipientCityStateZipcode_1.Name = "RecipientCityStateZipcode_1"
        Me.RecipientCityStateZipcode_1.ReadOnly = True
        Me.RecipientCityStateZipcode_1.Size = New System.Drawing.Size(321, 15)
        Me.RecipientCityStateZipcode_1.TabIndex = 23
        '
        'RecipientStreetAddress_1
        '
        Me.RecipientStreetAddress_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RecipientStreetAddress_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RecipientStreetAddress_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RecipientStreetAddress_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecipientStreetAddress_1.ForeColor = System.Drawing.Color.Blue
        Me.RecipientStreetAddress_1.Location = New System.Drawing.Point(25, 299)
        Me.RecipientStreetAddress_1.Name = "RecipientStreetAddress_1"
        Me.RecipientStreetAddress_1.ReadOnly = True
        Me.RecipientStreetAddress_1.Size = New System.Drawing.Size(319, 15)
        Me.RecipientStreetAddress_1.TabIndex = 19
        '
        'RecipientStreetAddress1_1
        '
        Me.RecipientStreetAddress1_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RecipientStreetAddress1_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RecipientStreetAddress1_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RecipientStreetAddress1_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecipientStreetAddress1_1.ForeColor = System.Drawing.Color.Blue
        Me.RecipientStreetAddress1_1.Location = New System.Drawing.Point(25, 316)
        Me.RecipientStreetAddress1_1.Name = "RecipientStreetAddress1_1"
        Me.RecipientStreetAddress1_1.ReadOnly = True
        Me.RecipientStreetAddress1_1.Size = New System.Drawing.Size(319, 15)
        Me.RecipientStreetAddress1_1.TabIndex = 20
        '
        'RecipientName_1
        '
        Me.RecipientName_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RecipientName_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RecipientName_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RecipientName_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecipientName_1.ForeColor = System.Drawing.Color.Blue
        Me.RecipientName_1.Location = New System.Drawing.Point(25, 243)
        Me.RecipientName_1.Name = "RecipientName_1"
        Me.RecipientName_1.ReadOnly = True
        Me.RecipientName_1.Size = New System.Drawing.Size(319, 15)
        Me.RecipientName_1.TabIndex = 15
        '
        'RecipientName1_1
        '
        Me.RecipientName1_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RecipientName1_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RecipientName1_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RecipientName1_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecipientName1_1.ForeColor = System.Drawing.Color.Blue
        Me.RecipientName1_1.Location = New System.Drawing.Point(25, 261)
        Me.RecipientName1_1.Name = "RecipientName1_1"
        Me.RecipientName1_1.ReadOnly = True
        Me.RecipientName1_1.Size = New System.Drawing.Size(319, 15)
        Me.RecipientName1_1.TabIndex = 16
        '
        'FilerName_1
        '
        Me.FilerName_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FilerName_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.FilerName_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FilerName_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FilerName_1.ForeColor = System.Drawing.Color.Blue
        Me.FilerName_1.Location = New System.Drawing.Point(25, 56)
        Me.FilerName_1.Name = "FilerName_1"
        Me.FilerName_1.ReadOnly = True
        Me.FilerName_1.Size = New System.Drawing.Size(319, 15)
        Me.FilerName_1.TabIndex = 2
        '
        'FilerStreetAddress_1
        '
        Me.FilerStreetAddress_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FilerStreetAddress_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.FilerStreetAddress_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FilerStreetAddress_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FilerStreetAddress_1.ForeColor = System.Drawing.Color.Blue
        Me.FilerStreetAddress_1.Location = New System.Drawing.Point(25, 74)
        Me.FilerStreetAddress_1.Name = "FilerStreetAddress_1"
        Me.FilerStreetAddress_1.ReadOnly = True
        Me.FilerStreetAddress_1.Size = New System.Drawing.Size(319, 15)
        Me.FilerStreetAddress_1.TabIndex = 3
        '
        'FilerStreetAddress1_1
        '
        Me.FilerStreetAddress1_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FilerStreetAddress1_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.FilerStreetAddress1_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FilerStreetAddress1_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FilerStreetAddress1_1.ForeColor = System.Drawing.Color.Blue
        Me.FilerStreetAddress1_1.Location = New System.Drawing.Point(25, 92)
        Me.FilerStreetAddress1_1.Name = "FilerStreetAddress1_1"
        Me.FilerStreetAddress1_1.ReadOnly = True
        Me.FilerStreetAddress1_1.Size = New System.Drawing.Size(319, 15)
        Me.FilerStreetAddress1_1.TabIndex = 4
        '
        'FilerCityStateZipcode_1
        '
        Me.FilerCityStateZipcode_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FilerCityStateZipcode_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.FilerCityStateZipcode_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FilerCityStateZipcode_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FilerCityStateZipcode_1.ForeColor = System.Drawing.Color.Blue
        Me.FilerCityStateZipcode_1.Location = New System.Drawing.Point(25, 110)
        Me.FilerCityStateZipcode_1.Name = "FilerCityStateZipcode_1"
        Me.FilerCityStateZipcode_1.ReadOnly = True
        Me.FilerCityStateZipcode_1.Size = New System.Drawing.Size(319, 15)
        Me.FilerCityStateZipcode_1.TabIndex = 5
        '
        'FilerTelephone_1
        '
        Me.FilerTelephone_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FilerTelephone_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.FilerTelephone_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FilerTelephone_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FilerTelephone_1.ForeColor = System.Drawing.Color.Blue
        Me.FilerTelephone_1.Location = New System.Drawing.Point(25, 128)
        Me.FilerTelephone_1.Name = "FilerTelephone_1"
        Me.FilerTelephone_1.ReadOnly = True
        Me.FilerTelephone_1.Size = New System.Drawing.Size(319, 15)
        Me.FilerTelephone_1.TabIndex = 6
        '
        'StateTaxWithheld_1
        '
        Me.StateTaxWithheld_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.StateTaxWithheld_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.StateTaxWithheld_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.StateTaxWithheld_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StateTaxWithheld_1.ForeColor = System.Drawing.Color.Blue
        Me.StateTaxWithheld_1.Location = New System.Drawing.Point(366, 429)
        Me.StateTaxWithheld_1.Name = "StateTaxWithheld_1"
        Me.StateTaxWithheld_1.Size = New System.Drawing.Size(114, 15)
        Me.StateTaxWithheld_1.TabIndex = 30
        Me.StateTaxWithheld_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'StateTaxWithheld1_1
        '
        Me.StateTaxWithheld1_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.StateTaxWithheld1_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.StateTaxWithheld1_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.StateTaxWithheld1_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StateTaxWithheld1_1.ForeColor = System.Drawing.Color.Blue
        Me.StateTaxWithheld1_1.Location = New System.Drawing.Point(366, 446)
        Me.StateTaxWithheld1_1.Name = "StateTaxWithheld1_1"
        Me.StateTaxWithheld1_1.Size = New System.Drawing.Size(114, 15)
        Me.StateTaxWithheld1_1.TabIndex = 31
        Me.StateTaxWithheld1_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'StateNo1_1
        '
        Me.StateNo1_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.StateNo1_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.StateNo1_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.StateNo1_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StateNo1_1.ForeColor = System.Drawing.Color.Blue
        Me.StateNo1_1.Location = New System.Drawing.Point(489, 446)
        Me.StateNo1_1.Name = "StateNo1_1"
        Me.StateNo1_1.Size = New System.Drawing.Size(124, 15)
        Me.StateNo1_1.TabIndex = 33
        Me.StateNo1_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'GrossProceedsPaidToAnAttorney_1
        '
        Me.GrossProceedsPaidToAnAttorney_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GrossProceedsPaidToAnAttorney_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.GrossProceedsPaidToAnAttorney_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.GrossProceedsPaidToAnAttorney_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GrossProceedsPaidToAnAttorney_1.ForeColor = System.Drawing.Color.Blue
        Me.GrossProceedsPaidToAnAttorney_1.Location = New System.Drawing.Point(501, 397)
        Me.GrossProceedsPaidToAnAttorney_1.Name = "GrossProceedsPaidToAnAttorney_1"
        Me.GrossProceedsPaidToAnAttorney_1.Size = New System.Drawing.Size(112, 15)
        Me.GrossProceedsPaidToAnAttorney_1.TabIndex = 27
        Me.GrossProceedsPaidToAnAttorney_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'StateIncome1_1
        '
        Me.StateIncome1_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.StateIncome1_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.StateIncome1_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.StateIncome1_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StateIncome1_1.ForeColor = System.Drawing.Color.Blue
        Me.StateIncome1_1.Location = New System.Drawing.Point(634, 446)
        Me.StateIncome1_1.Name = "StateIncome1_1"
        Me.StateIncome1_1.Size = New System.Drawing.Size(87, 15)
        Me.StateIncome1_1.TabIndex = 35
        Me.StateIncome1_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'StateNo_1
        '
        Me.StateNo_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.StateNo_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.StateNo_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.StateNo_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StateNo_1.ForeColor = System.Drawing.Color.Blue
        Me.StateNo_1.Location = New System.Drawing.Point(489, 430)
        Me.StateNo_1.Name = "StateNo_1"
        Me.StateNo_1.Size = New System.Drawing.Size(124, 15)
        Me.StateNo_1.TabIndex = 32
        Me.StateNo_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'StateIncome_1
        '
        Me.StateIncome_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.StateIncome_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.StateIncome_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.StateIncome_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StateIncome_1.ForeColor = System.Drawing.Color.Blue
        Me.StateIncome_1.Location = New System.Drawing.Point(634, 430)
        Me.StateIncome_1.Name = "StateIncome_1"
        Me.StateIncome_1.Size = New System.Drawing.Size(87, 15)
        Me.StateIncome_1.TabIndex = 34
        Me.StateIncome_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TinNot_1
        '
        Me.TinNot_1.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.TinNot_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TinNot_1.ForeColor = System.Drawing.Color.MediumBlue
        Me.TinNot_1.Location = New System.Drawing.Point(309, 394)
        Me.TinNot_1.MaxLength = 1
        Me.TinNot_1.Name = "TinNot_1"
        Me.TinNot_1.Size = New System.Drawing.Size(19, 20)
        Me.TinNot_1.TabIndex = 25
        Me.TinNot_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Times New Roman", 22.0!, System.Drawing.FontStyle.Bold)
        Me.Label1.ForeColor = System.Drawing.Color.Crimson
        Me.Label1.Location = New System.Drawing.Point(496, 56)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(75, 35)
        Me.Label1.TabIndex = 40
        Me.Label1.Text = "2010"
        '
        'Frame1_1
        '
        Me.Frame1_1.BackColor = System.Drawing.Color.Transparent
        Me.Frame1_1.BackgroundImage = CType(resources.GetObject("Frame1_1.BackgroundImage"), System.Drawing.Image)
        Me.Frame1_1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Frame1_1.Controls.Add(Me.Label1)
        Me.Frame1_1.Controls.Add(Me.TinNot_1)
        Me.Frame1_1.Controls.Add(Me.StateIncome_1)
        Me.Frame1_1.Controls.Add(Me.StateNo_1)
        Me.Frame1_1.Controls.Add(Me.StateIncome1_1)
        Me.Frame1_1.Controls.Add(Me.GrossProceedsPaidToAnAttorney_1)
        Me.Frame1_1.Controls.Add(Me.StateNo1_1)
        Me.Frame1_1.Controls.Add(Me.StateTaxWithheld1_1)
        Me.Frame1_1.Controls.Add(Me.StateTaxWithheld_1)
        Me.Frame1_1.Controls.Add(Me.FilerTelephone_1)
        Me.Frame1_1.Controls.Add(Me.FilerCityStateZipcode_1)
        Me.Frame1_1.Controls.Add(Me.FilerStreetAddress1_1)
        Me.Frame1_1.Controls.Add(Me.FilerStreetAddress_1)
        Me.Frame1_1.Controls.Add(Me.FilerName_1)
        Me.Frame1_1.Controls.Add(Me.RecipientName1_1)
        Me.Frame1_1.Controls.Add(Me.RecipientName_1)
        Me.Frame1_1.Controls.Add(Me.RecipientStreetAddress1_1)
        Me.Frame1_1.Controls.Add(Me.RecipientStreetAddress_1)
        Me.Frame1_1.Controls.Add(Me.RecipientCityStateZipcode_1)
        Me.Frame1_1.Controls.Add(Me.AccountNumber_1)
        Me.Frame1_1.Controls.Add(Me.Section409Adeferrals_1)
        Me.Frame1_1.Controls.Add(Me.Section409Aincome_1)
        Me.Frame1_1.Controls.Add(Me.ExcessGoldenParachutePayments_1)
        Me.Frame1_1.Controls.Add(Me.CropInsuranceProceeds_1)
        Me.Frame1_1.Controls.Add(Me.SubstitutePaymentsInLieuOfDividendsOrInterest_1)
        Me.Frame1_1.Controls.Add(Me.MedicalAndHealthCarePayments_1)
        Me.Frame1_1.Controls.Add(Me.FederalIncomeTaxWithheld_1)
        Me.Frame1_1.Controls.Add(Me.NonemployeeCompensation_1)
        Me.Frame1_1.Controls.Add(Me.RecipientIdentificationNumber_1)
        Me.Frame1_1.Controls.Add(Me.FilerIdentificationNumber_1)
        Me.Frame1_1.Controls.Add(Me.FishingBoatProceeds_1)
        Me.Frame1_1.Controls.Add(Me.OtherIncome_1)
        Me.Frame1_1.Controls.Add(Me.Royalties_1)
        Me.Frame1_1.Controls.Add(Me.Rents_1)
        Me.Frame1_1.Controls.Add(Me.IDRECIPIENT_1)
        Me.Frame1_1.Controls.Add(Me.IDFILER_1)
        Me.Frame1_1.Controls.Add(Me.Corrected_1)
        Me.Frame1_1.Controls.Add(Me.PayerMadeDirectSalesOf_1)
        Me.Frame1_1.Controls.Add(Me.Void_1)
        Me.Frame1_1.Controls.Add(Me.EFILE_1)
        Me.Frame1_1.Controls.Add(Me.IDFORM_1)
        Me.Frame1_1.Controls.Add(Me.Label3)
        Me.Frame1_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame1_1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Frame1_1.Location = New System.Drawing.Point(2, 547)
        Me.Frame1_1.Name = "Frame1_1"
        Me.Frame1_1.Size = New System.Drawing.Size(740, 492)
        Me.Frame1_1.TabIndex = 27
        Me.Frame1_1.TabStop = False
        Me.Frame1_1.Visible = False
        '
        'Frm1099MISC
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ClientSize = New System.Drawing.Size(742, 562)
        Me.Controls.Add(Me.closeform)
        Me.Controls.Add(Me.Reset)
        Me.Controls.Add(Me.Save)
        Me.Controls.Add(Me.Frame1_1)
        Me.Controls.Add(Me.bt_close)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Frame1)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "Frm1099MISC"
        Me.Text = "Form 1099MISC, Misellaneous Income"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Frame1.ResumeLayout(False)
        Me.Frame1.PerformLayout()
        Me.Frame1_1.ResumeLayout(False)
        Me.Frame1_1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
End Class
