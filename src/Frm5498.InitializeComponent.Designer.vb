Partial Class Frm5498
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Frm5498))
        Me.bt_close = New System.Windows.Forms.Button
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.closeform = New System.Windows.Forms.Button
        Me.Reset = New System.Windows.Forms.Button
        Me.Save = New System.Windows.Forms.Button
        Me.Frame1 = New System.Windows.Forms.GroupBox
        Me.LabelCurrentYear = New System.Windows.Forms.Label
        Me.IRA = New System.Windows.Forms.TextBox
        Me.Void = New System.Windows.Forms.TextBox
        Me.Corrected = New System.Windows.Forms.TextBox
        Me.Code13c = New System.Windows.Forms.TextBox
        Me.DD = New System.Windows.Forms.TextBox
        Me.MM = New System.Windows.Forms.TextBox
        Me.Year = New System.Windows.Forms.TextBox
        Me.YYYY = New System.Windows.Forms.TextBox
        Me.FilerIdentificationNumber = New System.Windows.Forms.TextBox
        Me.Code14b = New System.Windows.Forms.TextBox
        Me.Repayment = New System.Windows.Forms.TextBox
        Me.PostponedContribution = New System.Windows.Forms.TextBox
        Me.RMDamount = New System.Windows.Forms.TextBox
        Me.RothIraContributions = New System.Windows.Forms.TextBox
        Me.SimpleContributions = New System.Windows.Forms.TextBox
        Me.SepContributions = New System.Windows.Forms.TextBox
        Me.LifeInsuranceCost = New System.Windows.Forms.TextBox
        Me.FairMarketValueOfAccount = New System.Windows.Forms.TextBox
        Me.RecharacterizedContributions = New System.Windows.Forms.TextBox
        Me.RothIraConversionAmount = New System.Windows.Forms.TextBox
        Me.RolloverContributions = New System.Windows.Forms.TextBox
        Me.IraContributions = New System.Windows.Forms.TextBox
        Me.RecipientSocialSecurityNumber = New System.Windows.Forms.TextBox
        Me.RecipientStreetAddress1 = New System.Windows.Forms.TextBox
        Me.RecipientStreetAddress = New System.Windows.Forms.TextBox
        Me.RecipientName1 = New System.Windows.Forms.TextBox
        Me.RecipientName = New System.Windows.Forms.TextBox
        Me.AccountNumber = New System.Windows.Forms.TextBox
        Me.RecipientCityStateZipcode = New System.Windows.Forms.TextBox
        Me.FilerName = New System.Windows.Forms.TextBox
        Me.FilerCityStateZipcode = New System.Windows.Forms.TextBox
        Me.FilerStreetAddress1 = New System.Windows.Forms.TextBox
        Me.FilerStreetAddress = New System.Windows.Forms.TextBox
        Me.IDRECIPIENT = New System.Windows.Forms.TextBox
        Me.IDFILER = New System.Windows.Forms.TextBox
        Me.SEP = New System.Windows.Forms.TextBox
        Me.SIMPLE = New System.Windows.Forms.TextBox
        Me.ROTHIRA = New System.Windows.Forms.TextBox
        Me.RMDForThisYear = New System.Windows.Forms.TextBox
        Me.EFILE = New System.Windows.Forms.TextBox
        Me.IDFORM = New System.Windows.Forms.TextBox
        Me.Frame1_1 = New System.Windows.Forms.GroupBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.IRA_1 = New System.Windows.Forms.TextBox
        Me.Void_1 = New System.Windows.Forms.TextBox
        Me.Corrected_1 = New System.Windows.Forms.TextBox
        Me.Code13c_1 = New System.Windows.Forms.TextBox
        Me.DD_1 = New System.Windows.Forms.TextBox
        Me.MM_1 = New System.Windows.Forms.TextBox
        Me.Year_1 = New System.Windows.Forms.TextBox
        Me.YYYY_1 = New System.Windows.Forms.TextBox
        Me.FilerIdentificationNumber_1 = New System.Windows.Forms.TextBox
        Me.Code15b_1 = New System.Windows.Forms.TextBox
        Me.Code14b_1 = New System.Windows.Forms.TextBox
        Me.Othercontribution15a_1 = New System.Windows.Forms.TextBox
        Me.Repayment_1 = New System.Windows.Forms.TextBox
        Me.PostponedContribution_1 = New System.Windows.Forms.TextBox
        Me.RMDamount_1 = New System.Windows.Forms.TextBox
        Me.RothIraContributions_1 = New System.Windows.Forms.TextBox
        Me.SimpleContributions_1 = New System.Windows.Forms.TextBox
        Me.SepContributions_1 = New System.Windows.Forms.TextBox
        Me.LifeInsuranceCost_1 = New System.Windows.Forms.TextBox
        Me.FairMarketValueOfAccount_1 = New System.Windows.Forms.TextBox
        Me.RecharacterizedContributions_1 = New System.Windows.Forms.TextBox
        Me.RothIraConversionAmount_1 = New System.Windows.Forms.TextBox
        Me.RolloverContributions_1 = New System.Windows.Forms.TextBox
        Me.IraContributions_1 = New System.Windows.Forms.TextBox
        Me.RecipientSocialSecurityNumber_1 = New System.Windows.Forms.TextBox
        Me.RecipientStreetAddress1_1 = New System.Windows.Forms.TextBox
        Me.RecipientStreetAddress_1 = New System.Windows.Forms.TextBox
        Me.RecipientName1_1 = New System.Windows.Forms.TextBox
        Me.RecipientName_1 = New System.Windows.Forms.TextBox
        Me.AccountNumber_1 = New System.Windows.Forms.TextBox
        Me.RecipientCityStateZipcode_1 = New System.Windows.Forms.TextBox
        Me.FilerName_1 = New System.Windows.Forms.TextBox
        Me.FilerCityStateZipcode_1 = New System.Windows.Forms.TextBox
        Me.FilerStreetAddress1_1 = New System.Windows.Forms.TextBox
        Me.FilerStreetAddress_1 = New System.Windows.Forms.TextBox
        Me.IDRECIPIENT_1 = New System.Windows.Forms.TextBox
        Me.IDFILER_1 = New System.Windows.Forms.TextBox
        Me.SEP_1 = New System.Windows.Forms.TextBox
        Me.SIMPLE_1 = New System.Windows.Forms.TextBox
        Me.ROTHIRA_1 = New System.Windows.Forms.TextBox
        Me.RMDForThisYear_1 = New System.Windows.Forms.TextBox
        Me.EFILE_1 = New System.Windows.Forms.TextBox
        Me.IDFORM_1 = New System.Windows.Forms.TextBox
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Frame1.SuspendLayout()
        Me.Frame1_1.SuspendLayout()
        Me.SuspendLayout()
        'bt_close
        Me.bt_close.BackColor = System.Drawing.Color.Transparent
        Me.bt_close.BackgroundImage = CType(resources.GetObject("bt_close.BackgroundImage"), System.Drawing.Image)
        Me.bt_close.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.bt_close.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.bt_close.ForeColor = System.Drawing.Color.Transparent
        Me.bt_close.Location = New System.Drawing.Point(712, 0)
        Me.bt_close.Name = "bt_close"
        Me.bt_close.Size = New System.Drawing.Size(29, 28)
        Me.bt_close.TabIndex = 42
        Me.bt_close.UseVisualStyleBackColor = False
        'PictureBox1
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(1, 0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(740, 28)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 79
        Me.PictureBox1.TabStop = False
        'closeform
        Me.closeform.BackColor = System.Drawing.Color.White
        Me.closeform.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.closeform.FlatAppearance.BorderColor = System.Drawing.Color.WhiteSmoke
        Me.closeform.FlatAppearance.BorderSize = 0
        Me.closeform.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.closeform.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.closeform.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.closeform.ForeColor = System.Drawing.Color.Transparent
        Me.closeform.Image = CType(resources.GetObject("closeform.Image"), System.Drawing.Image)
        Me.closeform.Location = New System.Drawing.Point(470, 516)
        Me.closeform.Name = "closeform"
        Me.closeform.Size = New System.Drawing.Size(79, 32)
        Me.closeform.TabIndex = 41
        Me.closeform.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.closeform.UseVisualStyleBackColor = False
        'Reset
        Me.Reset.BackColor = System.Drawing.Color.White
        Me.Reset.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Reset.FlatAppearance.BorderColor = System.Drawing.Color.WhiteSmoke
        Me.Reset.FlatAppearance.BorderSize = 0
        Me.Reset.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Reset.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Reset.ForeColor = System.Drawing.Color.Transparent
        Me.Reset.Image = CType(resources.GetObject("Reset.Image"), System.Drawing.Image)
        Me.Reset.Location = New System.Drawing.Point(325, 516)
        Me.Reset.Name = "Reset"
        Me.Reset.Size = New System.Drawing.Size(79, 32)
        Me.Reset.TabIndex = 40
        Me.Reset.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Reset.UseVisualStyleBackColor = False
        'Save
        Me.Save.BackColor = System.Drawing.Color.White
        Me.Save.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Save.FlatAppearance.BorderColor = System.Drawing.Color.WhiteSmoke
        Me.Save.FlatAppearance.BorderSize = 0
        Me.Save.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Save.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Save.ForeColor = System.Drawing.Color.Transparent
        Me.Save.Image = CType(resources.GetObject("Save.Image"), System.Drawing.Image)
        Me.Save.Location = New System.Drawing.Point(189, 516)
        Me.Save.Name = "Save"
        Me.Save.Size = New System.Drawing.Size(79, 32)
        Me.Save.TabIndex = 39
        Me.Save.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Save.UseVisualStyleBackColor = False
        'Frame1
        Me.Frame1.BackgroundImage = CType(resources.GetObject("Frame1.BackgroundImage"), System.Drawing.Image)
        Me.Frame1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Frame1.Controls.Add(Me.LabelCurrentYear)
        Me.Frame1.Controls.Add(Me.IRA)
        Me.Frame1.Controls.Add(Me.Void)
        Me.Frame1.Controls.Add(Me.Corrected)
        Me.Frame1.Controls.Add(Me.Code13c)
        Me.Frame1.Controls.Add(Me.DD)
        Me.Frame1.Controls.Add(Me.MM)
        Me.Frame1.Controls.Add(Me.Year)
        Me.Frame1.Controls.Add(Me.YYYY)
        Me.Frame1.Controls.Add(Me.FilerIdentificationNumber)
        Me.Frame1.Controls.Add(Me.Code14b)
        Me.Frame1.Controls.Add(Me.Repayment)
        Me.Frame1.Controls.Add(Me.PostponedContribution)
        Me.Frame1.Controls.Add(Me.RMDamount)
        Me.Frame1.Controls.Add(Me.RothIraContributions)
        Me.Frame1.Controls.Add(Me.SimpleContributions)
        Me.Frame1.Controls.Add(Me.SepContributions)
        Me.Frame1.Controls.Add(Me.LifeInsuranceCost)
        Me.Frame1.Controls.Add(Me.FairMarketValueOfAccount)
        Me.Frame1.Controls.Add(Me.RecharacterizedContributions)
        Me.Frame1.Controls.Add(Me.RothIraConversionAmount)
        Me.Frame1.Controls.Add(Me.RolloverContributions)
        Me.Frame1.Controls.Add(Me.IraContributions)
        Me.Frame1.Controls.Add(Me.RecipientSocialSecurityNumber)
        Me.Frame1.Controls.Add(Me.RecipientStreetAddress1)
        Me.Frame1.Controls.Add(Me.RecipientStreetAddress)
        Me.Frame1.Controls.Add(Me.RecipientName1)
        Me.Frame1.Controls.Add(Me.RecipientName)
        Me.Frame1.Controls.Add(Me.AccountNumber)
        Me.Frame1.Controls.Add(Me.RecipientCityStateZipcode)
        Me.Frame1.Controls.Add(Me.FilerName)
        Me.Frame1.Controls.Add(Me.FilerCityStateZipcode)
        Me.Frame1.Controls.Add(Me.FilerStreetAddress1)
        Me.Frame1.Controls.Add(Me.FilerStreetAddress)
        Me.Frame1.Controls.Add(Me.IDRECIPIENT)
        Me.Frame1.Controls.Add(Me.IDFILER)
        Me.Frame1.Controls.Add(Me.SEP)
        Me.Frame1.Controls.Add(Me.SIMPLE)
        Me.Frame1.Controls.Add(Me.ROTHIRA)
        Me.Frame1.Controls.Add(Me.RMDForThisYear)
        Me.Frame1.Controls.Add(Me.EFILE)
        Me.Frame1.Controls.Add(Me.IDFORM)
        Me.Frame1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame1.Location = New System.Drawing.Point(1, 20)
        Me.Frame1.Name = "Frame1"
        Me.Frame1.Size = New System.Drawing.Size(740, 480)
        Me.Frame1.TabIndex = 1
        Me.Frame1.TabStop = False
        'LabelCurrentYear
        Me.LabelCurrentYear.AutoSize = True
        Me.LabelCurrentYear.BackColor = System.Drawing.Color.Transparent
        Me.LabelCurrentYear.Font = New System.Drawing.Font("Times New Roman", 22.0!, System.Drawing.FontStyle.Bold)
        Me.LabelCurrentYear.ForeColor = System.Drawing.Color.Crimson
        Me.LabelCurrentYear.Location = New System.Drawing.Point(493, 53)
        Me.LabelCurrentYear.Name = "LabelCurrentYear"
        Me.LabelCurrentYear.Size = New System.Drawing.Size(75, 35)
        Me.LabelCurrentYear.TabIndex = 39
        Me.LabelCurrentYear.Text = "2010"
        'IRA
        Me.IRA.AcceptsReturn = True
        Me.IRA.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.IRA.Font = New System.Drawing.Font("Courier New", 7.87!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IRA.ForeColor = System.Drawing.Color.Blue
        Me.IRA.Location = New System.Drawing.Point(388, 217)
        Me.IRA.MaxLength = 1
        Me.IRA.Multiline = True
        Me.IRA.Name = "IRA"
        Me.IRA.Size = New System.Drawing.Size(17, 15)
        Me.IRA.TabIndex = 8
        Me.IRA.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Void
        Me.Void.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Void.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.Void.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Void.ForeColor = System.Drawing.Color.Blue
        Me.Void.Location = New System.Drawing.Point(198, 3)
        Me.Void.MaxLength = 1
        Me.Void.Multiline = True
        Me.Void.Name = "Void"
        Me.Void.Size = New System.Drawing.Size(20, 20)
        Me.Void.TabIndex = 0
        Me.Void.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Corrected
        Me.Corrected.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Corrected.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.Corrected.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Corrected.ForeColor = System.Drawing.Color.Blue
        Me.Corrected.Location = New System.Drawing.Point(276, 3)
        Me.Corrected.MaxLength = 1
        Me.Corrected.Multiline = True
        Me.Corrected.Name = "Corrected"
        Me.Corrected.Size = New System.Drawing.Size(20, 20)
        Me.Corrected.TabIndex = 1
        Me.Corrected.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Code13c
        Me.Code13c.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Code13c.BackColor = System.Drawing.Color.Gainsboro
        Me.Code13c.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Code13c.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Code13c.ForeColor = System.Drawing.Color.Blue
        Me.Code13c.Location = New System.Drawing.Point(568, 346)
        Me.Code13c.MaxLength = 2
        Me.Code13c.Name = "Code13c"
        Me.Code13c.Size = New System.Drawing.Size(48, 17)
        Me.Code13c.TabIndex = 22
        'DD
        Me.DD.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DD.BackColor = System.Drawing.Color.Gainsboro
        Me.DD.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DD.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DD.ForeColor = System.Drawing.Color.Blue
        Me.DD.Location = New System.Drawing.Point(388, 317)
        Me.DD.MaxLength = 2
        Me.DD.Name = "DD"
        Me.DD.Size = New System.Drawing.Size(30, 17)
        Me.DD.TabIndex = 17
        Me.ToolTip1.SetToolTip(Me.DD, "Day: 00")
        'MM
        Me.MM.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MM.BackColor = System.Drawing.Color.Gainsboro
        Me.MM.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.MM.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MM.ForeColor = System.Drawing.Color.Blue
        Me.MM.Location = New System.Drawing.Point(353, 317)
        Me.MM.MaxLength = 2
        Me.MM.Name = "MM"
        Me.MM.Size = New System.Drawing.Size(30, 17)
        Me.MM.TabIndex = 16
        Me.ToolTip1.SetToolTip(Me.MM, "Month: 00")
        'Year
        Me.Year.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Year.BackColor = System.Drawing.Color.Gainsboro
        Me.Year.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Year.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Year.ForeColor = System.Drawing.Color.Blue
        Me.Year.Location = New System.Drawing.Point(525, 346)
        Me.Year.MaxLength = 4
        Me.Year.Name = "Year"
        Me.Year.Size = New System.Drawing.Size(42, 17)
        Me.Year.TabIndex = 21
        Me.ToolTip1.SetToolTip(Me.Year, "Year: 0000")
        'YYYY
        Me.YYYY.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.YYYY.BackColor = System.Drawing.Color.Gainsboro
        Me.YYYY.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.YYYY.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.YYYY.ForeColor = System.Drawing.Color.Blue
        Me.YYYY.Location = New System.Drawing.Point(424, 316)
        Me.YYYY.MaxLength = 4
        Me.YYYY.Name = "YYYY"
        Me.YYYY.Size = New System.Drawing.Size(55, 17)
        Me.YYYY.TabIndex = 18
        Me.ToolTip1.SetToolTip(Me.YYYY, "Year: 0000")
        'FilerIdentificationNumber
        Me.FilerIdentificationNumber.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FilerIdentificationNumber.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.FilerIdentificationNumber.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FilerIdentificationNumber.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FilerIdentificationNumber.ForeColor = System.Drawing.Color.Blue
        Me.FilerIdentificationNumber.Location = New System.Drawing.Point(21, 199)
        Me.FilerIdentificationNumber.Name = "FilerIdentificationNumber"
        Me.FilerIdentificationNumber.ReadOnly = True
        Me.FilerIdentificationNumber.Size = New System.Drawing.Size(150, 17)
        Me.FilerIdentificationNumber.TabIndex = 32
        'Code14b
        Me.Code14b.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Code14b.BackColor = System.Drawing.Color.Gainsboro
        Me.Code14b.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Code14b.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Code14b.ForeColor = System.Drawing.Color.Blue
        Me.Code14b.Location = New System.Drawing.Point(482, 394)
        Me.Code14b.MaxLength = 2
        Me.Code14b.Name = "Code14b"
        Me.Code14b.Size = New System.Drawing.Size(132, 17)
        Me.Code14b.TabIndex = 24
        'Repayment
        Me.Repayment.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Repayment.BackColor = System.Drawing.Color.Gainsboro
        Me.Repayment.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Repayment.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Repayment.ForeColor = System.Drawing.Color.Blue
        Me.Repayment.Location = New System.Drawing.Point(364, 394)
        Me.Repayment.Name = "Repayment"
        Me.Repayment.Size = New System.Drawing.Size(114, 17)
        Me.Repayment.TabIndex = 23
        Me.Repayment.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'PostponedContribution
        Me.PostponedContribution.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PostponedContribution.BackColor = System.Drawing.Color.Gainsboro
        Me.PostponedContribution.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.PostponedContribution.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PostponedContribution.ForeColor = System.Drawing.Color.Blue
        Me.PostponedContribution.Location = New System.Drawing.Point(364, 346)
        Me.PostponedContribution.Name = "PostponedContribution"
        Me.PostponedContribution.Size = New System.Drawing.Size(114, 17)
        Me.PostponedContribution.TabIndex = 20
        Me.PostponedContribution.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'RMDamount
        Me.RMDamount.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RMDamount.BackColor = System.Drawing.Color.Gainsboro
        Me.RMDamount.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RMDamount.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RMDamount.ForeColor = System.Drawing.Color.Blue
        Me.RMDamount.Location = New System.Drawing.Point(500, 317)
        Me.RMDamount.Name = "RMDamount"
        Me.RMDamount.Size = New System.Drawing.Size(114, 17)
        Me.RMDamount.TabIndex = 19
        Me.RMDamount.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'RothIraContributions
        Me.RothIraContributions.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RothIraContributions.BackColor = System.Drawing.Color.Gainsboro
        Me.RothIraContributions.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RothIraContributions.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RothIraContributions.ForeColor = System.Drawing.Color.Blue
        Me.RothIraContributions.Location = New System.Drawing.Point(364, 283)
        Me.RothIraContributions.Name = "RothIraContributions"
        Me.RothIraContributions.Size = New System.Drawing.Size(114, 17)
        Me.RothIraContributions.TabIndex = 14
        Me.RothIraContributions.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'SimpleContributions
        Me.SimpleContributions.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SimpleContributions.BackColor = System.Drawing.Color.Gainsboro
        Me.SimpleContributions.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.SimpleContributions.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleContributions.ForeColor = System.Drawing.Color.Blue
        Me.SimpleContributions.Location = New System.Drawing.Point(500, 249)
        Me.SimpleContributions.Name = "SimpleContributions"
        Me.SimpleContributions.Size = New System.Drawing.Size(114, 17)
        Me.SimpleContributions.TabIndex = 13
        Me.SimpleContributions.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'SepContributions
        Me.SepContributions.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SepContributions.BackColor = System.Drawing.Color.Gainsboro
        Me.SepContributions.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.SepContributions.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SepContributions.ForeColor = System.Drawing.Color.Blue
        Me.SepContributions.Location = New System.Drawing.Point(364, 249)
        Me.SepContributions.Name = "SepContributions"
        Me.SepContributions.Size = New System.Drawing.Size(114, 17)
        Me.SepContributions.TabIndex = 12
        Me.SepContributions.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'LifeInsuranceCost
        Me.LifeInsuranceCost.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LifeInsuranceCost.BackColor = System.Drawing.Color.Gainsboro
        Me.LifeInsuranceCost.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.LifeInsuranceCost.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LifeInsuranceCost.ForeColor = System.Drawing.Color.Blue
        Me.LifeInsuranceCost.Location = New System.Drawing.Point(505, 196)
        Me.LifeInsuranceCost.Name = "LifeInsuranceCost"
        Me.LifeInsuranceCost.Size = New System.Drawing.Size(109, 17)
        Me.LifeInsuranceCost.TabIndex = 7
        Me.LifeInsuranceCost.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'FairMarketValueOfAccount
        Me.FairMarketValueOfAccount.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FairMarketValueOfAccount.BackColor = System.Drawing.Color.Gainsboro
        Me.FairMarketValueOfAccount.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FairMarketValueOfAccount.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FairMarketValueOfAccount.ForeColor = System.Drawing.Color.Blue
        Me.FairMarketValueOfAccount.Location = New System.Drawing.Point(364, 196)
        Me.FairMarketValueOfAccount.Name = "FairMarketValueOfAccount"
        Me.FairMarketValueOfAccount.Size = New System.Drawing.Size(114, 17)
        Me.FairMarketValueOfAccount.TabIndex = 6
        Me.FairMarketValueOfAccount.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'RecharacterizedContributions
        Me.RecharacterizedContributions.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RecharacterizedContributions.BackColor = System.Drawing.Color.Gainsboro
        Me.RecharacterizedContributions.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RecharacterizedContributions.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecharacterizedContributions.ForeColor = System.Drawing.Color.Blue
        Me.RecharacterizedContributions.Location = New System.Drawing.Point(502, 142)
        Me.RecharacterizedContributions.Name = "RecharacterizedContributions"
        Me.RecharacterizedContributions.Size = New System.Drawing.Size(114, 17)
        Me.RecharacterizedContributions.TabIndex = 5
        Me.RecharacterizedContributions.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'RothIraConversionAmount
        Me.RothIraConversionAmount.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RothIraConversionAmount.BackColor = System.Drawing.Color.Gainsboro
        Me.RothIraConversionAmount.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RothIraConversionAmount.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RothIraConversionAmount.ForeColor = System.Drawing.Color.Blue
        Me.RothIraConversionAmount.Location = New System.Drawing.Point(364, 142)
        Me.RothIraConversionAmount.Name = "RothIraConversionAmount"
        Me.RothIraConversionAmount.Size = New System.Drawing.Size(114, 17)
        Me.RothIraConversionAmount.TabIndex = 4
        Me.RothIraConversionAmount.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'RolloverContributions
        Me.RolloverContributions.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RolloverContributions.BackColor = System.Drawing.Color.Gainsboro
        Me.RolloverContributions.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RolloverContributions.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RolloverContributions.ForeColor = System.Drawing.Color.Blue
        Me.RolloverContributions.Location = New System.Drawing.Point(365, 103)
        Me.RolloverContributions.Name = "RolloverContributions"
        Me.RolloverContributions.Size = New System.Drawing.Size(114, 17)
        Me.RolloverContributions.TabIndex = 3
        Me.RolloverContributions.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'IraContributions
        Me.IraContributions.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.IraContributions.BackColor = System.Drawing.Color.Gainsboro
        Me.IraContributions.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.IraContributions.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IraContributions.ForeColor = System.Drawing.Color.Blue
        Me.IraContributions.Location = New System.Drawing.Point(370, 64)
        Me.IraContributions.Name = "IraContributions"
        Me.IraContributions.Size = New System.Drawing.Size(109, 17)
        Me.IraContributions.TabIndex = 2
        Me.IraContributions.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'RecipientSocialSecurityNumber
        Me.RecipientSocialSecurityNumber.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RecipientSocialSecurityNumber.BackColor = System.Drawing.Color.Gainsboro
        Me.RecipientSocialSecurityNumber.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RecipientSocialSecurityNumber.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecipientSocialSecurityNumber.ForeColor = System.Drawing.Color.Blue
        Me.RecipientSocialSecurityNumber.Location = New System.Drawing.Point(198, 199)
        Me.RecipientSocialSecurityNumber.Name = "RecipientSocialSecurityNumber"
        Me.RecipientSocialSecurityNumber.ReadOnly = True
        Me.RecipientSocialSecurityNumber.Size = New System.Drawing.Size(141, 17)
        Me.RecipientSocialSecurityNumber.TabIndex = 33
        'RecipientStreetAddress1
        Me.RecipientStreetAddress1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RecipientStreetAddress1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RecipientStreetAddress1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RecipientStreetAddress1.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecipientStreetAddress1.ForeColor = System.Drawing.Color.Blue
        Me.RecipientStreetAddress1.Location = New System.Drawing.Point(26, 309)
        Me.RecipientStreetAddress1.Name = "RecipientStreetAddress1"
        Me.RecipientStreetAddress1.ReadOnly = True
        Me.RecipientStreetAddress1.Size = New System.Drawing.Size(316, 17)
        Me.RecipientStreetAddress1.TabIndex = 37
        'RecipientStreetAddress
        Me.RecipientStreetAddress.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RecipientStreetAddress.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RecipientStreetAddress.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RecipientStreetAddress.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecipientStreetAddress.ForeColor = System.Drawing.Color.Blue
        Me.RecipientStreetAddress.Location = New System.Drawing.Point(26, 291)
        Me.RecipientStreetAddress.Name = "RecipientStreetAddress"
        Me.RecipientStreetAddress.ReadOnly = True
        Me.RecipientStreetAddress.Size = New System.Drawing.Size(316, 17)
        Me.RecipientStreetAddress.TabIndex = 36
        'RecipientName1
        Me.RecipientName1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RecipientName1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RecipientName1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RecipientName1.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecipientName1.ForeColor = System.Drawing.Color.Blue
        Me.RecipientName1.Location = New System.Drawing.Point(26, 248)
        Me.RecipientName1.Name = "RecipientName1"
        Me.RecipientName1.ReadOnly = True
        Me.RecipientName1.Size = New System.Drawing.Size(316, 17)
        Me.RecipientName1.TabIndex = 35
        'RecipientName
        Me.RecipientName.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RecipientName.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RecipientName.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RecipientName.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecipientName.ForeColor = System.Drawing.Color.Blue
        Me.RecipientName.Location = New System.Drawing.Point(26, 232)
        Me.RecipientName.Name = "RecipientName"
        Me.RecipientName.ReadOnly = True
        Me.RecipientName.Size = New System.Drawing.Size(316, 17)
        Me.RecipientName.TabIndex = 34
        'AccountNumber
        Me.AccountNumber.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.AccountNumber.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.AccountNumber.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.AccountNumber.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AccountNumber.ForeColor = System.Drawing.Color.Blue
        Me.AccountNumber.Location = New System.Drawing.Point(26, 443)
        Me.AccountNumber.Name = "AccountNumber"
        Me.AccountNumber.Size = New System.Drawing.Size(316, 17)
        Me.AccountNumber.TabIndex = 27
        'RecipientCityStateZipcode
        Me.RecipientCityStateZipcode.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RecipientCityStateZipcode.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RecipientCityStateZipcode.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RecipientCityStateZipcode.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecipientCityStateZipcode.ForeColor = System.Drawing.Color.Blue
        Me.RecipientCityStateZipcode.Location = New System.Drawing.Point(21, 346)
        Me.RecipientCityStateZipcode.Name = "RecipientCityStateZipcode"
        Me.RecipientCityStateZipcode.ReadOnly = True
        Me.RecipientCityStateZipcode.Size = New System.Drawing.Size(321, 17)
        Me.RecipientCityStateZipcode.TabIndex = 38
        'FilerName
        Me.FilerName.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FilerName.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.FilerName.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FilerName.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FilerName.ForeColor = System.Drawing.Color.Blue
        Me.FilerName.Location = New System.Drawing.Point(28, 45)
        Me.FilerName.Name = "FilerName"
        Me.FilerName.ReadOnly = True
        Me.FilerName.Size = New System.Drawing.Size(312, 17)
        Me.FilerName.TabIndex = 28
        'FilerCityStateZipcode
        Me.FilerCityStateZipcode.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FilerCityStateZipcode.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.FilerCityStateZipcode.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FilerCityStateZipcode.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FilerCityStateZipcode.ForeColor = System.Drawing.Color.Blue
        Me.FilerCityStateZipcode.Location = New System.Drawing.Point(28, 96)
        Me.FilerCityStateZipcode.Name = "FilerCityStateZipcode"
        Me.FilerCityStateZipcode.ReadOnly = True
        Me.FilerCityStateZipcode.Size = New System.Drawing.Size(312, 17)
        Me.FilerCityStateZipcode.TabIndex = 31
        'FilerStreetAddress1
        Me.FilerStreetAddress1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FilerStreetAddress1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.FilerStreetAddress1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FilerStreetAddress1.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FilerStreetAddress1.ForeColor = System.Drawing.Color.Blue
        Me.FilerStreetAddress1.Location = New System.Drawing.Point(28, 79)
        Me.FilerStreetAddress1.Name = "FilerStreetAddress1"
        Me.FilerStreetAddress1.ReadOnly = True
        Me.FilerStreetAddress1.Size = New System.Drawing.Size(312, 17)
        Me.FilerStreetAddress1.TabIndex = 30
        'FilerStreetAddress
        Me.FilerStreetAddress.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FilerStreetAddress.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.FilerStreetAddress.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FilerStreetAddress.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FilerStreetAddress.ForeColor = System.Drawing.Color.Blue
        Me.FilerStreetAddress.Location = New System.Drawing.Point(28, 62)
        Me.FilerStreetAddress.Name = "FilerStreetAddress"
        Me.FilerStreetAddress.ReadOnly = True
        Me.FilerStreetAddress.Size = New System.Drawing.Size(312, 17)
        Me.FilerStreetAddress.TabIndex = 29
        'IDRECIPIENT
        Me.IDRECIPIENT.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IDRECIPIENT.ForeColor = System.Drawing.Color.Blue
        Me.IDRECIPIENT.Location = New System.Drawing.Point(705, 13)
        Me.IDRECIPIENT.Multiline = True
        Me.IDRECIPIENT.Name = "IDRECIPIENT"
        Me.IDRECIPIENT.ReadOnly = True
        Me.IDRECIPIENT.Size = New System.Drawing.Size(24, 18)
        Me.IDRECIPIENT.TabIndex = 0
        Me.IDRECIPIENT.Visible = False
        'IDFILER
        Me.IDFILER.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IDFILER.ForeColor = System.Drawing.Color.Blue
        Me.IDFILER.Location = New System.Drawing.Point(705, 13)
        Me.IDFILER.Multiline = True
        Me.IDFILER.Name = "IDFILER"
        Me.IDFILER.ReadOnly = True
        Me.IDFILER.Size = New System.Drawing.Size(24, 18)
        Me.IDFILER.TabIndex = 0
        Me.IDFILER.Visible = False
        'SEP
        Me.SEP.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.SEP.Font = New System.Drawing.Font("Courier New", 7.87!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SEP.ForeColor = System.Drawing.Color.Blue
        Me.SEP.Location = New System.Drawing.Point(452, 217)
        Me.SEP.MaxLength = 1
        Me.SEP.Multiline = True
        Me.SEP.Name = "SEP"
        Me.SEP.Size = New System.Drawing.Size(17, 15)
        Me.SEP.TabIndex = 9
        Me.SEP.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'SIMPLE
        Me.SIMPLE.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.SIMPLE.Font = New System.Drawing.Font("Courier New", 7.87!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SIMPLE.ForeColor = System.Drawing.Color.Blue
        Me.SIMPLE.Location = New System.Drawing.Point(520, 217)
        Me.SIMPLE.MaxLength = 1
        Me.SIMPLE.Multiline = True
        Me.SIMPLE.Name = "SIMPLE"
        Me.SIMPLE.Size = New System.Drawing.Size(17, 15)
        Me.SIMPLE.TabIndex = 10
        Me.SIMPLE.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'ROTHIRA
        Me.ROTHIRA.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.ROTHIRA.Font = New System.Drawing.Font("Courier New", 7.87!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ROTHIRA.ForeColor = System.Drawing.Color.Blue
        Me.ROTHIRA.Location = New System.Drawing.Point(595, 217)
        Me.ROTHIRA.MaxLength = 1
        Me.ROTHIRA.Multiline = True
        Me.ROTHIRA.Name = "ROTHIRA"
        Me.ROTHIRA.Size = New System.Drawing.Size(17, 15)
        Me.ROTHIRA.TabIndex = 11
        Me.ROTHIRA.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'RMDForThisYear
        Me.RMDForThisYear.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.RMDForThisYear.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.RMDForThisYear.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RMDForThisYear.ForeColor = System.Drawing.Color.Blue
        Me.RMDForThisYear.Location = New System.Drawing.Point(533, 281)
        Me.RMDForThisYear.MaxLength = 1
        Me.RMDForThisYear.Multiline = True
        Me.RMDForThisYear.Name = "RMDForThisYear"
        Me.RMDForThisYear.Size = New System.Drawing.Size(20, 18)
        Me.RMDForThisYear.TabIndex = 15
        Me.RMDForThisYear.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'EFILE
        Me.EFILE.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EFILE.ForeColor = System.Drawing.Color.Blue
        Me.EFILE.Location = New System.Drawing.Point(705, 13)
        Me.EFILE.Multiline = True
        Me.EFILE.Name = "EFILE"
        Me.EFILE.Size = New System.Drawing.Size(19, 18)
        Me.EFILE.TabIndex = 0
        Me.EFILE.Visible = False
        'IDFORM
        Me.IDFORM.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IDFORM.ForeColor = System.Drawing.Color.Blue
        Me.IDFORM.Location = New System.Drawing.Point(706, 13)
        Me.IDFORM.Multiline = True
        Me.IDFORM.Name = "IDFORM"
        Me.IDFORM.ReadOnly = True
        Me.IDFORM.Size = New System.Drawing.Size(22, 18)
        Me.IDFORM.TabIndex = 0
        Me.IDFORM.Visible = False
        'Frame1_1
        Me.Frame1_1.BackgroundImage = CType(resources.GetObject("Frame1_1.BackgroundImage"), System.Drawing.Image)
        Me.Frame1_1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Frame1_1.Controls.Add(Me.Label1)
        Me.Frame1_1.Controls.Add(Me.IRA_1)
        Me.Frame1_1.Controls.Add(Me.Void_1)
        Me.Frame1_1.Controls.Add(Me.Corrected_1)
        Me.Frame1_1.Controls.Add(Me.Code13c_1)
        Me.Frame1_1.Controls.Add(Me.DD_1)
        Me.Frame1_1.Controls.Add(Me.MM_1)
        Me.Frame1_1.Controls.Add(Me.Year_1)
        Me.Frame1_1.Controls.Add(Me.YYYY_1)
        Me.Frame1_1.Controls.Add(Me.FilerIdentificationNumber_1)
        Me.Frame1_1.Controls.Add(Me.Code15b_1)
        Me.Frame1_1.Controls.Add(Me.Code14b_1)
        Me.Frame1_1.Controls.Add(Me.Othercontribution15a_1)
        Me.Frame1_1.Controls.Add(Me.Repayment_1)
        Me.Frame1_1.Controls.Add(Me.PostponedContribution_1)
        Me.Frame1_1.Controls.Add(Me.RMDamount_1)
        Me.Frame1_1.Controls.Add(Me.RothIraContributions_1)
        Me.Frame1_1.Controls.Add(Me.SimpleContributions_1)
        Me.Frame1_1.Controls.Add(Me.SepContributions_1)
        Me.Frame1_1.Controls.Add(Me.LifeInsuranceCost_1)
        Me.Frame1_1.Controls.Add(Me.FairMarketValueOfAccount_1)
        Me.Frame1_1.Controls.Add(Me.RecharacterizedContributions_1)
        Me.Frame1_1.Controls.Add(Me.RothIraConversionAmount_1)
        Me.Frame1_1.Controls.Add(Me.RolloverContributions_1)
        Me.Frame1_1.Controls.Add(Me.IraContributions_1)
        Me.Frame1_1.Controls.Add(Me.RecipientSocialSecurityNumber_1)
        Me.Frame1_1.Controls.Add(Me.RecipientStreetAddress1_1)
        Me.Frame1_1.Controls.Add(Me.RecipientStreetAddress_1)
        Me.Frame1_1.Controls.Add(Me.RecipientName1_1)
        Me.Frame1_1.Controls.Add(Me.RecipientName_1)
        Me.Frame1_1.Controls.Add(Me.AccountNumber_1)
        Me.Frame1_1.Controls.Add(Me.RecipientCityStateZipcode_1)
        Me.Frame1_1.Controls.Add(Me.FilerName_1)
        Me.Frame1_1.Controls.Add(Me.FilerCityStateZipcode_1)
        Me.Frame1_1.Controls.Add(Me.FilerStreetAddress1_1)
        Me.Frame1_1.Controls.Add(Me.FilerStreetAddress_1)
        Me.Frame1_1.Controls.Add(Me.IDRECIPIENT_1)
        Me.Frame1_1.Controls.Add(Me.IDFILER_1)
        Me.Frame1_1.Controls.Add(Me.SEP_1)
        Me.Frame1_1.Controls.Add(Me.SIMPLE_1)
        Me.Frame1_1.Controls.Add(Me.ROTHIRA_1)
        Me.Frame1_1.Controls.Add(Me.RMDForThisYear_1)
        Me.Frame1_1.Controls.Add(Me.EFILE_1)
        Me.Frame1_1.Controls.Add(Me.IDFORM_1)
        Me.Frame1_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame1_1.Location = New System.Drawing.Point(1, 564)
        Me.Frame1_1.Name = "Frame1_1"
        Me.Frame1_1.Size = New System.Drawing.Size(740, 480)
        Me.Frame1_1.TabIndex = 80
        Me.Frame1_1.TabStop = False
        'Label1
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Times New Roman", 22.0!, System.Drawing.FontStyle.Bold)
        Me.Label1.ForeColor = System.Drawing.Color.Crimson
        Me.Label1.Location = New System.Drawing.Point(493, 53)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(75, 35)
        Me.Label1.TabIndex = 39
        Me.Label1.Text = "2010"
        'IRA_1
        Me.IRA_1.AcceptsReturn = True
        Me.IRA_1.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.IRA_1.Font = New System.Drawing.Font("Courier New", 7.87!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IRA_1.ForeColor = System.Drawing.Color.Blue
        Me.IRA_1.Location = New System.Drawing.Point(388, 217)
        Me.IRA_1.MaxLength = 1
        Me.IRA_1.Multiline = True
        Me.IRA_1.Name = "IRA_1"
        Me.IRA_1.Size = New System.Drawing.Size(17, 15)
        Me.IRA_1.TabIndex = 8
        Me.IRA_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Void_1
        Me.Void_1.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Void_1.Font = New System.Drawing.Font("Courier New", 7.87!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Void_1.ForeColor = System.Drawing.Color.Blue
        Me.Void_1.Location = New System.Drawing.Point(198, 3)
        Me.Void_1.Multiline = True
        Me.Void_1.Name = "Void_1"
        Me.Void_1.Size = New System.Drawing.Size(17, 15)
        Me.Void_1.TabIndex = 0
        Me.Void_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Corrected_1
        Me.Corrected_1.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Corrected_1.Font = New System.Drawing.Font("Courier New", 7.87!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Corrected_1.ForeColor = System.Drawing.Color.Blue
        Me.Corrected_1.Location = New System.Drawing.Point(276, 3)
        Me.Corrected_1.Multiline = True
        Me.Corrected_1.Name = "Corrected_1"
        Me.Corrected_1.Size = New System.Drawing.Size(17, 15)
        Me.Corrected_1.TabIndex = 1
        Me.Corrected_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Code13c_1
        Me.Code13c_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Code13c_1.BackColor = System.Drawing.Color.Gainsboro
        Me.Code13c_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Code13c_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Code13c_1.ForeColor = System.Drawing.Color.Blue
        Me.Code13c_1.Location = New System.Drawing.Point(568, 348)
        Me.Code13c_1.Name = "Code13c_1"
        Me.Code13c_1.Size = New System.Drawing.Size(48, 15)
        Me.Code13c_1.TabIndex = 22
        'DD_1
        Me.DD_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DD_1.BackColor = System.Drawing.Color.Gainsboro
        Me.DD_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DD_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DD_1.ForeColor = System.Drawing.Color.Blue
        Me.DD_1.Location = New System.Drawing.Point(388, 319)
        Me.DD_1.MaxLength = 2
        Me.DD_1.Name = "DD_1"
        Me.DD_1.Size = New System.Drawing.Size(30, 15)
        Me.DD_1.TabIndex = 17
        'MM_1
        Me.MM_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MM_1.BackColor = System.Drawing.Color.Gainsboro
        Me.MM_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.MM_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MM_1.ForeColor = System.Drawing.Color.Blue
        Me.MM_1.Location = New System.Drawing.Point(353, 319)
        Me.MM_1.MaxLength = 2
        Me.MM_1.Name = "MM_1"
        Me.MM_1.Size = New System.Drawing.Size(30, 15)
        Me.MM_1.TabIndex = 16
        'Year_1
        Me.Year_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Year_1.BackColor = System.Drawing.Color.Gainsboro
        Me.Year_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Year_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Year_1.ForeColor = System.Drawing.Color.Blue
        Me.Year_1.Location = New System.Drawing.Point(525, 347)
        Me.Year_1.MaxLength = 4
        Me.Year_1.Name = "Year_1"
        Me.Year_1.Size = New System.Drawing.Size(42, 15)
        Me.Year_1.TabIndex = 21
        'YYYY_1
        Me.YYYY_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.YYYY_1.BackColor = System.Drawing.Color.Gainsboro
        Me.YYYY_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.YYYY_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.YYYY_1.ForeColor = System.Drawing.Color.Blue
        Me.YYYY_1.Location = New System.Drawing.Point(424, 318)
        Me.YYYY_1.MaxLength = 4
        Me.YYYY_1.Name = "YYYY_1"
        Me.YYYY_1.Size = New System.Drawing.Size(55, 15)
        Me.YYYY_1.TabIndex = 18
        'FilerIdentificationNumber_1
        Me.FilerIdentificationNumber_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FilerIdentificationNumber_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.FilerIdentificationNumber_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FilerIdentificationNumber_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FilerIdentificationNumber_1.ForeColor = System.Drawing.Color.Blue
        Me.FilerIdentificationNumber_1.Location = New System.Drawing.Point(21, 201)
        Me.FilerIdentificationNumber_1.Name = "FilerIdentificationNumber_1"
        Me.FilerIdentificationNumber_1.ReadOnly = True
        Me.FilerIdentificationNumber_1.Size = New System.Drawing.Size(150, 15)
        Me.FilerIdentificationNumber_1.TabIndex = 20
        'Code15b_1
        Me.Code15b_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Code15b_1.BackColor = System.Drawing.Color.Gainsboro
        Me.Code15b_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Code15b_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Code15b_1.ForeColor = System.Drawing.Color.Blue
        Me.Code15b_1.Location = New System.Drawing.Point(482, 445)
        Me.Code15b_1.Name = "Code15b_1"
        Me.Code15b_1.Size = New System.Drawing.Size(132, 15)
        Me.Code15b_1.TabIndex = 26
        'Code14b_1
        Me.Code14b_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Code14b_1.BackColor = System.Drawing.Color.Gainsboro
        Me.Code14b_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Code14b_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Code14b_1.ForeColor = System.Drawing.Color.Blue
        Me.Code14b_1.Location = New System.Drawing.Point(482, 396)
        Me.Code14b_1.Name = "Code14b_1"
        Me.Code14b_1.Size = New System.Drawing.Size(132, 15)
        Me.Code14b_1.TabIndex = 24
        'Othercontribution15a_1
        Me.Othercontribution15a_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Othercontribution15a_1.BackColor = System.Drawing.Color.Gainsboro
        Me.Othercontribution15a_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Othercontribution15a_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Othercontribution15a_1.ForeColor = System.Drawing.Color.Blue
        Me.Othercontribution15a_1.Location = New System.Drawing.Point(364, 445)
        Me.Othercontribution15a_1.Name = "Othercontribution15a_1"
        Me.Othercontribution15a_1.Size = New System.Drawing.Size(114, 15)
        Me.Othercontribution15a_1.TabIndex = 25
        Me.Othercontribution15a_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'Repayment_1
        Me.Repayment_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Repayment_1.BackColor = System.Drawing.Color.Gainsboro
        Me.Repayment_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Repayment_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Repayment_1.ForeColor = System.Drawing.Color.Blue
        Me.Repayment_1.Location = New System.Drawing.Point(364, 396)
        Me.Repayment_1.Name = "Repayment_1"
        Me.Repayment_1.Size = New System.Drawing.Size(114, 15)
        Me.Repayment_1.TabIndex = 23
        Me.Repayment_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'PostponedContribution_1
        Me.PostponedContribution_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PostponedContribution_1.BackColor = System.Drawing.Color.Gainsboro
        Me.PostponedContribution_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.PostponedContribution_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PostponedContribution_1.ForeColor = System.Drawing.Color.Blue
        Me.PostponedContribution_1.Location = New System.Drawing.Point(364, 348)
        Me.PostponedContribution_1.Name = "PostponedContribution_1"
        Me.PostponedContribution_1.Size = New System.Drawing.Size(114, 15)
        Me.PostponedContribution_1.TabIndex = 20
        Me.PostponedContribution_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'RMDamount_1
        Me.RMDamount_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RMDamount_1.BackColor = System.Drawing.Color.Gainsboro
        Me.RMDamount_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RMDamount_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RMDamount_1.ForeColor = System.Drawing.Color.Blue
        Me.RMDamount_1.Location = New System.Drawing.Point(500, 319)
        Me.RMDamount_1.Name = "RMDamount_1"
        Me.RMDamount_1.Size = New System.Drawing.Size(114, 15)
        Me.RMDamount_1.TabIndex = 19
        Me.RMDamount_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'RothIraContributions_1
        Me.RothIraContributions_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RothIraContributions_1.BackColor = System.Drawing.Color.Gainsboro
        Me.RothIraContributions_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RothIraContributions_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RothIraContributions_1.ForeColor = System.Drawing.Color.Blue
        Me.RothIraContributions_1.Location = New System.Drawing.Point(364, 285)
        Me.RothIraContributions_1.Name = "RothIraContributions_1"
        Me.RothIraContributions_1.Size = New System.Drawing.Size(114, 15)
        Me.RothIraContributions_1.TabIndex = 14
        Me.RothIraContributions_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'SimpleContributions_1
        Me.SimpleContributions_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SimpleContributions_1.BackColor = System.Drawing.Color.Gainsboro
        Me.SimpleContributions_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.SimpleContributions_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleContributions_1.ForeColor = System.Drawing.Color.Blue
        Me.SimpleContributions_1.Location = New System.Drawing.Point(500, 251)
        Me.SimpleContributions_1.Name = "SimpleContributions_1"
        Me.SimpleContributions_1.Size = New System.Drawing.Size(114, 15)
        Me.SimpleContributions_1.TabIndex = 13
        Me.SimpleContributions_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'SepContributions_1
        Me.SepContributions_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SepContributions_1.BackColor = System.Drawing.Color.Gainsboro
        Me.SepContributions_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.SepContributions_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SepContributions_1.ForeColor = System.Drawing.Color.Blue
        Me.SepContributions_1.Location = New System.Drawing.Point(364, 251)
        Me.SepContributions_1.Name = "SepContributions_1"
        Me.SepContributions_1.Size = New System.Drawing.Size(114, 15)
        Me.SepContributions_1.TabIndex = 12
        Me.SepContributions_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'LifeInsuranceCost_1
        Me.LifeInsuranceCost_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LifeInsuranceCost_1.BackColor = System.Drawing.Color.Gainsboro
        Me.LifeInsuranceCost_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.LifeInsuranceCost_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LifeInsuranceCost_1.ForeColor = System.Drawing.Color.Blue
        Me.LifeInsuranceCost_1.Location = New System.Drawing.Point(505, 198)
        Me.LifeInsuranceCost_1.Name = "LifeInsuranceCost_1"
        Me.LifeInsuranceCost_1.Size = New System.Drawing.Size(109, 15)
        Me.LifeInsuranceCost_1.TabIndex = 7
        Me.LifeInsuranceCost_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'FairMarketValueOfAccount_1
        Me.FairMarketValueOfAccount_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FairMarketValueOfAccount_1.BackColor = System.Drawing.Color.Gainsboro
        Me.FairMarketValueOfAccount_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FairMarketValueOfAccount_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FairMarketValueOfAccount_1.ForeColor = System.Drawing.Color.Blue
        Me.FairMarketValueOfAccount_1.Location = New System.Drawing.Point(364, 198)
        Me.FairMarketValueOfAccount_1.Name = "FairMarketValueOfAccount_1"
        Me.FairMarketValueOfAccount_1.Size = New System.Drawing.Size(114, 15)
        Me.FairMarketValueOfAccount_1.TabIndex = 6
        Me.FairMarketValueOfAccount_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'RecharacterizedContributions_1
        Me.RecharacterizedContributions_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RecharacterizedContributions_1.BackColor = System.Drawing.Color.Gainsboro
        Me.RecharacterizedContributions_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RecharacterizedContributions_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecharacterizedContributions_1.ForeColor = System.Drawing.Color.Blue
        Me.RecharacterizedContributions_1.Location = New System.Drawing.Point(502, 144)
        Me.RecharacterizedContributions_1.Name = "RecharacterizedContributions_1"
        Me.RecharacterizedContributions_1.Size = New System.Drawing.Size(114, 15)
        Me.RecharacterizedContributions_1.TabIndex = 5
        Me.RecharacterizedContributions_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'RothIraConversionAmount_1
        Me.RothIraConversionAmount_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RothIraConversionAmount_1.BackColor = System.Drawing.Color.Gainsboro
        Me.RothIraConversionAmount_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RothIraConversionAmount_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RothIraConversionAmount_1.ForeColor = System.Drawing.Color.Blue
        Me.RothIraConversionAmount_1.Location = New System.Drawing.Point(364, 144)
        Me.RothIraConversionAmount_1.Name = "RothIraConversionAmount_1"
        Me.RothIraConversionAmount_1.Size = New System.Drawing.Size(114, 15)
        Me.RothIraConversionAmount_1.TabIndex = 4
        Me.RothIraConversionAmount_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'RolloverContributions_1
        Me.RolloverContributions_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RolloverContributions_1.BackColor = System.Drawing.Color.Gainsboro
        Me.RolloverContributions_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RolloverContributions_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RolloverContributions_1.ForeColor = System.Drawing.Color.Blue
        Me.RolloverContributions_1.Location = New System.Drawing.Point(365, 105)
        Me.RolloverContributions_1.Name = "RolloverContributions_1"
        Me.RolloverContributions_1.Size = New System.Drawing.Size(114, 15)
        Me.RolloverContributions_1.TabIndex = 3
        Me.RolloverContributions_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'IraContributions_1
        Me.IraContributions_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.IraContributions_1.BackColor = System.Drawing.Color.Gainsboro
        Me.IraContributions_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.IraContributions_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IraContributions_1.ForeColor = System.Drawing.Color.Blue
        Me.IraContributions_1.Location = New System.Drawing.Point(370, 66)
        Me.IraContributions_1.Name = "IraContributions_1"
        Me.IraContributions_1.Size = New System.Drawing.Size(109, 15)
        Me.IraContributions_1.TabIndex = 2
        Me.IraContributions_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'RecipientSocialSecurityNumber_1
        Me.RecipientSocialSecurityNumber_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RecipientSocialSecurityNumber_1.BackColor = System.Drawing.Color.Gainsboro
        Me.RecipientSocialSecurityNumber_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RecipientSocialSecurityNumber_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecipientSocialSecurityNumber_1.ForeColor = System.Drawing.Color.Blue
        Me.RecipientSocialSecurityNumber_1.Location = New System.Drawing.Point(198, 201)
        Me.RecipientSocialSecurityNumber_1.Name = "RecipientSocialSecurityNumber_1"
        Me.RecipientSocialSecurityNumber_1.ReadOnly = True
        Me.RecipientSocialSecurityNumber_1.Size = New System.Drawing.Size(141, 15)
        Me.RecipientSocialSecurityNumber_1.TabIndex = 21
        'RecipientStreetAddress1_1
        Me.RecipientStreetAddress1_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RecipientStreetAddress1_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RecipientStreetAddress1_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RecipientStreetAddress1_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecipientStreetAddress1_1.ForeColor = System.Drawing.Color.Blue
        Me.RecipientStreetAddress1_1.Location = New System.Drawing.Point(26, 311)
        Me.RecipientStreetAddress1_1.Name = "RecipientStreetAddress1_1"
        Me.RecipientStreetAddress1_1.ReadOnly = True
        Me.RecipientStreetAddress1_1.Size = New System.Drawing.Size(316, 15)
        Me.RecipientStreetAddress1_1.TabIndex = 24
        'RecipientStreetAddress_1
        Me.RecipientStreetAddress_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RecipientStreetAddress_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RecipientStreetAddress_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RecipientStreetAddress_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecipientStreetAddress_1.ForeColor = System.Drawing.Color.Blue
        Me.RecipientStreetAddress_1.Location = New System.Drawing.Point(26, 293)
        Me.RecipientStreetAddress_1.Name = "RecipientStreetAddress_1"
        Me.RecipientStreetAddress_1.ReadOnly = True
        Me.RecipientStreetAddress_1.Size = New System.Drawing.Size(316, 15)
        Me.RecipientStreetAddress_1.TabIndex = 24
        'RecipientName1_1
        Me.RecipientName1_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RecipientName1_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RecipientName1_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RecipientName1_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecipientName1_1.ForeColor = System.Drawing.Color.Blue
        Me.RecipientName1_1.Location = New System.Drawing.Point(26, 250)
        Me.RecipientName1_1.Name = "RecipientName1_1"
        Me.RecipientName1_1.ReadOnly = True
        Me.RecipientName1_1.Size = New System.Drawing.Size(316, 15)
        Me.RecipientName1_1.TabIndex = 23
        'RecipientName_1
        Me.RecipientName_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RecipientName_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RecipientName_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RecipientName_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecipientName_1.ForeColor = System.Drawing.Color.Blue
        Me.RecipientName_1.Location = New System.Drawing.Point(26, 234)
        Me.RecipientName_1.Name = "RecipientName_1"
        Me.RecipientName_1.ReadOnly = True
        Me.RecipientName_1.Size = New System.Drawing.Size(316, 15)
        Me.RecipientName_1.TabIndex = 22
        'AccountNumber_1
        Me.AccountNumber_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.AccountNumber_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.AccountNumber_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.AccountNumber_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AccountNumber_1.ForeColor = System.Drawing.Color.Blue
        Me.AccountNumber_1.Location = New System.Drawing.Point(26, 445)
        Me.AccountNumber_1.Name = "AccountNumber_1"
        Me.AccountNumber_1.Size = New System.Drawing.Size(316, 15)
        Me.AccountNumber_1.TabIndex = 27
        'RecipientCityStateZipcode_1
        Me.RecipientCityStateZipcode_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RecipientCityStateZipcode_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RecipientCityStateZipcode_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RecipientCityStateZipcode_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecipientCityStateZipcode_1.ForeColor = System.Drawing.Color.Blue
        Me.RecipientCityStateZipcode_1.Location = New System.Drawing.Point(21, 348)
        Me.RecipientCityStateZipcode_1.Name = "RecipientCityStateZipcode_1"
        Me.RecipientCityStateZipcode_1.ReadOnly = True
        Me.RecipientCityStateZipcode_1.Size = New System.Drawing.Size(321, 15)
        Me.RecipientCityStateZipcode_1.TabIndex = 25
        'FilerName_1
        Me.FilerName_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FilerName_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.FilerName_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FilerName_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FilerName_1.ForeColor = System.Drawing.Color.Blue
        Me.FilerName_1.Location = New System.Drawing.Point(28, 47)
        Me.FilerName_1.Name = "FilerName_1"
        Me.FilerName_1.ReadOnly = True
        Me.FilerName_1.Size = New System.Drawing.Size(312, 15)
        Me.FilerName_1.TabIndex = 15
        'FilerCityStateZipcode_1
        Me.FilerCityStateZipcode_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FilerCityStateZipcode_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.FilerCityStateZipcode_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FilerCityStateZipcode_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FilerCityStateZipcode_1.ForeColor = System.Drawing.Color.Blue
        Me.FilerCityStateZipcode_1.Location = New System.Drawing.Point(28, 95)
        Me.FilerCityStateZipcode_1.Name = "FilerCityStateZipcode_1"
        Me.FilerCityStateZipcode_1.ReadOnly = True
        Me.FilerCityStateZipcode_1.Size = New System.Drawing.Size(311, 15)
        Me.FilerCityStateZipcode_1.TabIndex = 18
        'FilerStreetAddress1_1
        Me.FilerStreetAddress1_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FilerStreetAddress1_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.FilerStreetAddress1_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FilerStreetAddress1_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FilerStreetAddress1_1.ForeColor = System.Drawing.Color.Blue
        Me.FilerStreetAddress1_1.Location = New System.Drawing.Point(28, 79)
        Me.FilerStreetAddress1_1.Name = "FilerStreetAddress1_1"
        Me.FilerStreetAddress1_1.ReadOnly = True
        Me.FilerStreetAddress1_1.Size = New System.Drawing.Size(312, 15)
        Me.FilerStreetAddress1_1.TabIndex = 17
        'FilerStreetAddress_1
        Me.FilerStreetAddress_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FilerStreetAddress_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.FilerStreetAddress_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FilerStreetAddress_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FilerStreetAddress_1.ForeColor = System.Drawing.Color.Blue
        Me.FilerStreetAddress_1.Location = New System.Drawing.Point(28, 63)
        Me.FilerStreetAddress_1.Name = "FilerStreetAddress_1"
        Me.FilerStreetAddress_1.ReadOnly = True
        Me.FilerStreetAddress_1.Size = New System.Drawing.Size(312, 15)
        Me.FilerStreetAddress_1.TabIndex = 16
        'IDRECIPIENT_1
        Me.IDRECIPIENT_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IDRECIPIENT_1.ForeColor = System.Drawing.Color.Blue
        Me.IDRECIPIENT_1.Location = New System.Drawing.Point(676, 13)
        Me.IDRECIPIENT_1.Multiline = True
        Me.IDRECIPIENT_1.Name = "IDRECIPIENT_1"
        Me.IDRECIPIENT_1.ReadOnly = True
        Me.IDRECIPIENT_1.Size = New System.Drawing.Size(24, 18)
        Me.IDRECIPIENT_1.TabIndex = 0
        Me.IDRECIPIENT_1.Visible = False
        'IDFILER_1
        Me.IDFILER_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IDFILER_1.ForeColor = System.Drawing.Color.Blue
        Me.IDFILER_1.Location = New System.Drawing.Point(646, 13)
        Me.IDFILER_1.Multiline = True
        Me.IDFILER_1.Name = "IDFILER_1"
        Me.IDFILER_1.ReadOnly = True
        Me.IDFILER_1.Size = New System.Drawing.Size(24, 18)
        Me.IDFILER_1.TabIndex = 0
        Me.IDFILER_1.Visible = False
        'SEP_1
        Me.SEP_1.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.SEP_1.Font = New System.Drawing.Font("Courier New", 7.87!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SEP_1.ForeColor = System.Drawing.Color.Blue
        Me.SEP_1.Location = New System.Drawing.Point(452, 217)
        Me.SEP_1.MaxLength = 1
        Me.SEP_1.Multiline = True
        Me.SEP_1.Name = "SEP_1"
        Me.SEP_1.Size = New System.Drawing.Size(17, 15)
        Me.SEP_1.TabIndex = 9
        Me.SEP_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'SIMPLE_1
        Me.SIMPLE_1.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.SIMPLE_1.Font = New System.Drawing.Font("Courier New", 7.87!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SIMPLE_1.ForeColor = System.Drawing.Color.Blue
        Me.SIMPLE_1.Location = New System.Drawing.Point(520, 217)
        Me.SIMPLE_1.MaxLength = 1
        Me.SIMPLE_1.Multiline = True
        Me.SIMPLE_1.Name = "SIMPLE_1"
        Me.SIMPLE_1.Size = New System.Drawing.Size(17, 15)
        Me.SIMPLE_1.TabIndex = 10
        Me.SIMPLE_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'ROTHIRA_1
        Me.ROTHIRA_1.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.ROTHIRA_1.Font = New System.Drawing.Font("Courier New", 7.87!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ROTHIRA_1.ForeColor = System.Drawing.Color.Blue
        Me.ROTHIRA_1.Location = New System.Drawing.Point(595, 217)
        Me.ROTHIRA_1.MaxLength = 1
        Me.ROTHIRA_1.Multiline = True
        Me.ROTHIRA_1.Name = "ROTHIRA_1"
        Me.ROTHIRA_1.Size = New System.Drawing.Size(17, 15)
        Me.ROTHIRA_1.TabIndex = 11
        Me.ROTHIRA_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'RMDForThisYear_1
        Me.RMDForThisYear_1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.RMDForThisYear_1.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.RMDForThisYear_1.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RMDForThisYear_1.ForeColor = System.Drawing.Color.Blue
        Me.RMDForThisYear_1.Location = New System.Drawing.Point(533, 281)
        Me.RMDForThisYear_1.MaxLength = 1
        Me.RMDForThisYear_1.Multiline = True
        Me.RMDForThisYear_1.Name = "RMDForThisYear_1"
        Me.RMDForThisYear_1.Size = New System.Drawing.Size(20, 18)
        Me.RMDForThisYear_1.TabIndex = 15
        Me.RMDForThisYear_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'EFILE_1
        Me.EFILE_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EFILE_1.ForeColor = System.Drawing.Color.Blue
        Me.EFILE_1.Location = New System.Drawing.Point(621, 13)
        Me.EFILE_1.Multiline = True
        Me.EFILE_1.Name = "EFILE_1"
        Me.EFILE_1.Size = New System.Drawing.Size(19, 18)
        Me.EFILE_1.TabIndex = 0
        Me.EFILE_1.Visible = False
        'IDFORM_1
        Me.IDFORM_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IDFORM_1.ForeColor = System.Drawing.Color.Blue
        Me.IDFORM_1.Location = New System.Drawing.Point(706, 13)
        Me.IDFORM_1.Multiline = True
        Me.IDFORM_1.Name = "IDFORM_1"
        Me.IDFORM_1.ReadOnly = True
        Me.IDFORM_1.Size = New System.Drawing.Size(22, 18)
        Me.IDFORM_1.TabIndex = 0
        Me.IDFORM_1.Visible = False
        'Frm5498
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ClientSize = New System.Drawing.Size(743, 559)
        Me.Controls.Add(Me.Frame1_1)
        Me.Controls.Add(Me.bt_close)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.closeform)
        Me.Controls.Add(Me.Reset)
        Me.Controls.Add(Me.Save)
        Me.Controls.Add(Me.Frame1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "Frm5498"
        Me.Text = "Frm5498"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Frame1.ResumeLayout(False)
        Me.Frame1.PerformLayout()
        Me.Frame1_1.ResumeLayout(False)
        Me.Frame1_1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
End Class
