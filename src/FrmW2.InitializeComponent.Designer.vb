Partial Class FrmW2
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmW2))
        Me.closeform = New System.Windows.Forms.Button
        Me.Reset = New System.Windows.Forms.Button
        Me.Save = New System.Windows.Forms.Button
        Me.bt_close = New System.Windows.Forms.Button
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.Frame1 = New System.Windows.Forms.GroupBox
        Me.LabelCurrentYear = New System.Windows.Forms.Label
        Me.State1 = New System.Windows.Forms.TextBox
        Me.FilerState = New System.Windows.Forms.TextBox
        Me.RecipientSuff = New System.Windows.Forms.TextBox
        Me.RecipientLastName = New System.Windows.Forms.TextBox
        Me.ControlNumber = New System.Windows.Forms.TextBox
        Me.LocalityName1 = New System.Windows.Forms.TextBox
        Me.LocalIncomeTax1 = New System.Windows.Forms.TextBox
        Me.LocalWagesTips1 = New System.Windows.Forms.TextBox
        Me.StateIncomeTax1 = New System.Windows.Forms.TextBox
        Me.StateWagesTips1 = New System.Windows.Forms.TextBox
        Me.EmployersStateIDNumber1 = New System.Windows.Forms.TextBox
        Me.LocalityName = New System.Windows.Forms.TextBox
        Me.LocalIncomeTax = New System.Windows.Forms.TextBox
        Me.LocalWagesTips = New System.Windows.Forms.TextBox
        Me.StateIncomeTax = New System.Windows.Forms.TextBox
        Me.StateWagesTips = New System.Windows.Forms.TextBox
        Me.FilerStateID = New System.Windows.Forms.TextBox
        Me.RecipientFirstNameAndInitial = New System.Windows.Forms.TextBox
        Me.FilerName = New System.Windows.Forms.TextBox
        Me.RecipientCityStateZipcode = New System.Windows.Forms.TextBox
        Me.RecipientStreetAddress1 = New System.Windows.Forms.TextBox
        Me.RecipientStreetAddress = New System.Windows.Forms.TextBox
        Me.FilerCityStateZipcode = New System.Windows.Forms.TextBox
        Me.FilerStreetAddress1 = New System.Windows.Forms.TextBox
        Me.FilerStreetAddress = New System.Windows.Forms.TextBox
        Me.EmployeeSSN = New System.Windows.Forms.TextBox
        Me.EmployerIdentificationNumber = New System.Windows.Forms.TextBox
        Me.Other8 = New System.Windows.Forms.TextBox
        Me.Other4 = New System.Windows.Forms.TextBox
        Me.Other7 = New System.Windows.Forms.TextBox
        Me.Other3 = New System.Windows.Forms.TextBox
        Me.Other6 = New System.Windows.Forms.TextBox
        Me.Other5 = New System.Windows.Forms.TextBox
        Me.Other2 = New System.Windows.Forms.TextBox
        Me.Other1 = New System.Windows.Forms.TextBox
        Me.C12d1 = New System.Windows.Forms.TextBox
        Me.C12c1 = New System.Windows.Forms.TextBox
        Me.C12b1 = New System.Windows.Forms.TextBox
        Me.NonqualifiedPlans = New System.Windows.Forms.TextBox
        Me.AdvanceEICPayment = New System.Windows.Forms.TextBox
        Me.C12b = New System.Windows.Forms.TextBox
        Me.C12d = New System.Windows.Forms.TextBox
        Me.C12c = New System.Windows.Forms.TextBox
        Me.C12a = New System.Windows.Forms.TextBox
        Me.C12a1 = New System.Windows.Forms.TextBox
        Me.DependentCareBenefits = New System.Windows.Forms.TextBox
        Me.AllocatedTips = New System.Windows.Forms.TextBox
        Me.MedicareTaxWithheld = New System.Windows.Forms.TextBox
        Me.SocialSecurityTaxWithheld = New System.Windows.Forms.TextBox
        Me.FederalIncomeTaxWithheld = New System.Windows.Forms.TextBox
        Me.SocialSecurityTips = New System.Windows.Forms.TextBox
        Me.MedicareWagesAndTips = New System.Windows.Forms.TextBox
        Me.SocialSecurityWages = New System.Windows.Forms.TextBox
        Me.WagesTipsOtherCompensation = New System.Windows.Forms.TextBox
        Me.IDRECIPIENT = New System.Windows.Forms.TextBox
        Me.IDFILER = New System.Windows.Forms.TextBox
        Me.ThirdPartySickPay = New System.Windows.Forms.TextBox
        Me.RetirementPlan = New System.Windows.Forms.TextBox
        Me.Void = New System.Windows.Forms.TextBox
        Me.StatutoryEmployee = New System.Windows.Forms.TextBox
        Me.Efile = New System.Windows.Forms.TextBox
        Me.sent = New System.Windows.Forms.TextBox
        Me.IDFORM = New System.Windows.Forms.TextBox
        Me.Frame1_1 = New System.Windows.Forms.GroupBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.State1_1 = New System.Windows.Forms.TextBox
        Me.State_1 = New System.Windows.Forms.TextBox
        Me.RecipientSuff_1 = New System.Windows.Forms.TextBox
        Me.RecipientLastName_1 = New System.Windows.Forms.TextBox
        Me.ControlNumber_1 = New System.Windows.Forms.TextBox
        Me.LocalityName1_1 = New System.Windows.Forms.TextBox
        Me.LocalIncomeTax1_1 = New System.Windows.Forms.TextBox
        Me.LocalWagesTips1_1 = New System.Windows.Forms.TextBox
        Me.StateIncomeTax1_1 = New System.Windows.Forms.TextBox
        Me.StateWagesTips1_1 = New System.Windows.Forms.TextBox
        Me.EmployersStateIDNumber1_1 = New System.Windows.Forms.TextBox
        Me.LocalityName_1 = New System.Windows.Forms.TextBox
        Me.LocalIncomeTax_1 = New System.Windows.Forms.TextBox
        Me.LocalWagesTips_1 = New System.Windows.Forms.TextBox
        Me.StateIncomeTax_1 = New System.Windows.Forms.TextBox
        Me.StateWagesTips_1 = New System.Windows.Forms.TextBox
        Me.EmployersStateIDNumber_1 = New System.Windows.Forms.TextBox
        Me.RecipientFirstName_1 = New System.Windows.Forms.TextBox
        Me.FilerName_1 = New System.Windows.Forms.TextBox
        Me.RecipientStreetAddress12_1 = New System.Windows.Forms.TextBox
        Me.RecipientCityStateZipcode_1 = New System.Windows.Forms.TextBox
        Me.RecipientStreetAddress1_1 = New System.Windows.Forms.TextBox
        Me.RecipientStreetAddress_1 = New System.Windows.Forms.TextBox
        Me.FilerZipcode_1 = New System.Windows.Forms.TextBox
        Me.FilerStreetAddress1_1 = New System.Windows.Forms.TextBox
        Me.FilerStreetAddress_1 = New System.Windows.Forms.TextBox
        Me.EmployeeSSN_1 = New System.Windows.Forms.TextBox
        Me.EmployerIdentificationNumber_1 = New System.Windows.Forms.TextBox
        Me.Other8_1 = New System.Windows.Forms.TextBox
        Me.Other4_1 = New System.Windows.Forms.TextBox
        Me.Other7_1 = New System.Windows.Forms.TextBox
        Me.Other3_1 = New System.Windows.Forms.TextBox
        Me.Other6_1 = New System.Windows.Forms.TextBox
        Me.Other5_1 = New System.Windows.Forms.TextBox
        Me.Other2_1 = New System.Windows.Forms.TextBox
        Me.Other1_1 = New System.Windows.Forms.TextBox
        Me.C12d1_1 = New System.Windows.Forms.TextBox
        Me.C12c1_1 = New System.Windows.Forms.TextBox
        Me.C12b1_1 = New System.Windows.Forms.TextBox
        Me.NonqualifiedPlans_1 = New System.Windows.Forms.TextBox
        Me.AdvanceEICPayment_1 = New System.Windows.Forms.TextBox
        Me.C12b_1 = New System.Windows.Forms.TextBox
        Me.C12d_1 = New System.Windows.Forms.TextBox
        Me.C12c_1 = New System.Windows.Forms.TextBox
        Me.C12a_1 = New System.Windows.Forms.TextBox
        Me.C12a1_1 = New System.Windows.Forms.TextBox
        Me.DependentCareBenefits_1 = New System.Windows.Forms.TextBox
        Me.AllocatedTips_1 = New System.Windows.Forms.TextBox
        Me.MedicareTaxWithheld_1 = New System.Windows.Forms.TextBox
        Me.SocialSecurityTaxWithheld_1 = New System.Windows.Forms.TextBox
        Me.FederalIncomeTaxWithheld_1 = New System.Windows.Forms.TextBox
        Me.SocialSecurityTips_1 = New System.Windows.Forms.TextBox
        Me.MedicareWagesAndTips_1 = New System.Windows.Forms.TextBox
        Me.SocialSecurityWages_1 = New System.Windows.Forms.TextBox
        Me.WagesTipsOtherCompensation_1 = New System.Windows.Forms.TextBox
        Me.IDRECIPIENT_1 = New System.Windows.Forms.TextBox
        Me.IDFILER_1 = New System.Windows.Forms.TextBox
        Me.ThirdPartySickPay_1 = New System.Windows.Forms.TextBox
        Me.RetirementPlan_1 = New System.Windows.Forms.TextBox
        Me.Void_1 = New System.Windows.Forms.TextBox
        Me.StatutoryEmployee_1 = New System.Windows.Forms.TextBox
        Me.Efile_1 = New System.Windows.Forms.TextBox
        Me.sent_1 = New System.Windows.Forms.TextBox
        Me.IDFORM_1 = New System.Windows.Forms.TextBox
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
        Me.closeform.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.closeform.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.closeform.ForeColor = System.Drawing.Color.Transparent
        Me.closeform.Image = CType(resources.GetObject("closeform.Image"), System.Drawing.Image)
        Me.closeform.Location = New System.Drawing.Point(465, 480)
        Me.closeform.Name = "closeform"
        Me.closeform.Size = New System.Drawing.Size(79, 32)
        Me.closeform.TabIndex = 56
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
        Me.Reset.Location = New System.Drawing.Point(321, 480)
        Me.Reset.Name = "Reset"
        Me.Reset.Size = New System.Drawing.Size(79, 32)
        Me.Reset.TabIndex = 55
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
        Me.Save.Location = New System.Drawing.Point(188, 480)
        Me.Save.Name = "Save"
        Me.Save.Size = New System.Drawing.Size(79, 32)
        Me.Save.TabIndex = 54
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
        Me.bt_close.Location = New System.Drawing.Point(713, 1)
        Me.bt_close.Name = "bt_close"
        Me.bt_close.Size = New System.Drawing.Size(29, 28)
        Me.bt_close.TabIndex = 57
        Me.bt_close.UseVisualStyleBackColor = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(2, 1)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(740, 28)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 3
        Me.PictureBox1.TabStop = False
        '
        'Frame1
        '
        Me.Frame1.BackgroundImage = CType(resources.GetObject("Frame1.BackgroundImage"), System.Drawing.Image)
        Me.Frame1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Frame1.Controls.Add(Me.LabelCurrentYear)
        Me.Frame1.Controls.Add(Me.State1)
        Me.Frame1.Controls.Add(Me.FilerState)
        Me.Frame1.Controls.Add(Me.RecipientSuff)
        Me.Frame1.Controls.Add(Me.RecipientLastName)
        Me.Frame1.Controls.Add(Me.ControlNumber)
        Me.Frame1.Controls.Add(Me.LocalityName1)
        Me.Frame1.Controls.Add(Me.LocalIncomeTax1)
        Me.Frame1.Controls.Add(Me.LocalWagesTips1)
        Me.Frame1.Controls.Add(Me.StateIncomeTax1)
        Me.Frame1.Controls.Add(Me.StateWagesTips1)
        Me.Frame1.Controls.Add(Me.EmployersStateIDNumber1)
        Me.Frame1.Controls.Add(Me.LocalityName)
        Me.Frame1.Controls.Add(Me.LocalIncomeTax)
        Me.Frame1.Controls.Add(Me.LocalWagesTips)
        Me.Frame1.Controls.Add(Me.StateIncomeTax)
        Me.Frame1.Controls.Add(Me.StateWagesTips)
        Me.Frame1.Controls.Add(Me.FilerStateID)
        Me.Frame1.Controls.Add(Me.RecipientFirstNameAndInitial)
        Me.Frame1.Controls.Add(Me.FilerName)
        Me.Frame1.Controls.Add(Me.RecipientCityStateZipcode)
        Me.Frame1.Controls.Add(Me.RecipientStreetAddress1)
        Me.Frame1.Controls.Add(Me.RecipientStreetAddress)
        Me.Frame1.Controls.Add(Me.FilerCityStateZipcode)
        Me.Frame1.Controls.Add(Me.FilerStreetAddress1)
        Me.Frame1.Controls.Add(Me.FilerStreetAddress)
        Me.Frame1.Controls.Add(Me.EmployeeSSN)
        Me.Frame1.Controls.Add(Me.EmployerIdentificationNumber)
        Me.Frame1.Controls.Add(Me.Other8)
        Me.Frame1.Controls.Add(Me.Other4)
        Me.Frame1.Controls.Add(Me.Other7)
        Me.Frame1.Controls.Add(Me.Other3)
        Me.Frame1.Controls.Add(Me.Other6)
        Me.Frame1.Controls.Add(Me.Other5)
        Me.Frame1.Controls.Add(Me.Other2)
        Me.Frame1.Controls.Add(Me.Other1)
        Me.Frame1.Controls.Add(Me.C12d1)
        Me.Frame1.Controls.Add(Me.C12c1)
        Me.Frame1.Controls.Add(Me.C12b1)
        Me.Frame1.Controls.Add(Me.NonqualifiedPlans)
        Me.Frame1.Controls.Add(Me.AdvanceEICPayment)
        Me.Frame1.Controls.Add(Me.C12b)
        Me.Frame1.Controls.Add(Me.C12d)
        Me.Frame1.Controls.Add(Me.C12c)
        Me.Frame1.Controls.Add(Me.C12a)
        Me.Frame1.Controls.Add(Me.C12a1)
        Me.Frame1.Controls.Add(Me.DependentCareBenefits)
        Me.Frame1.Controls.Add(Me.AllocatedTips)
        Me.Frame1.Controls.Add(Me.MedicareTaxWithheld)
        Me.Frame1.Controls.Add(Me.SocialSecurityTaxWithheld)
        Me.Frame1.Controls.Add(Me.FederalIncomeTaxWithheld)
        Me.Frame1.Controls.Add(Me.SocialSecurityTips)
        Me.Frame1.Controls.Add(Me.MedicareWagesAndTips)
        Me.Frame1.Controls.Add(Me.SocialSecurityWages)
        Me.Frame1.Controls.Add(Me.WagesTipsOtherCompensation)
        Me.Frame1.Controls.Add(Me.IDRECIPIENT)
        Me.Frame1.Controls.Add(Me.IDFILER)
        Me.Frame1.Controls.Add(Me.ThirdPartySickPay)
        Me.Frame1.Controls.Add(Me.RetirementPlan)
        Me.Frame1.Controls.Add(Me.Void)
        Me.Frame1.Controls.Add(Me.StatutoryEmployee)
        Me.Frame1.Controls.Add(Me.Efile)
        Me.Frame1.Controls.Add(Me.sent)
        Me.Frame1.Controls.Add(Me.IDFORM)
        Me.Frame1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame1.Location = New System.Drawing.Point(2, 19)
        Me.Frame1.MaximumSize = New System.Drawing.Size(689, 513)
        Me.Frame1.MinimumSize = New System.Drawing.Size(740, 410)
        Me.Frame1.Name = "Frame1"
        Me.Frame1.Size = New System.Drawing.Size(740, 451)
        Me.Frame1.TabIndex = 2
        Me.Frame1.TabStop = False
        '
        'LabelCurrentYear
        '
        Me.LabelCurrentYear.AutoSize = True
        Me.LabelCurrentYear.BackColor = System.Drawing.Color.Transparent
        Me.LabelCurrentYear.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold)
        Me.LabelCurrentYear.ForeColor = System.Drawing.Color.Crimson
        Me.LabelCurrentYear.Location = New System.Drawing.Point(337, 416)
        Me.LabelCurrentYear.Name = "LabelCurrentYear"
        Me.LabelCurrentYear.Size = New System.Drawing.Size(75, 32)
        Me.LabelCurrentYear.TabIndex = 38
        Me.LabelCurrentYear.Text = "2010"
        '
        'State1
        '
        Me.State1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.State1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.State1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.State1.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.State1.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.State1.ForeColor = System.Drawing.Color.Blue
        Me.State1.Location = New System.Drawing.Point(27, 395)
        Me.State1.MaxLength = 2
        Me.State1.Name = "State1"
        Me.State1.Size = New System.Drawing.Size(32, 17)
        Me.State1.TabIndex = 38
        Me.State1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'FilerState
        '
        Me.FilerState.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FilerState.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.FilerState.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FilerState.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.FilerState.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FilerState.ForeColor = System.Drawing.Color.Blue
        Me.FilerState.Location = New System.Drawing.Point(26, 365)
        Me.FilerState.MaxLength = 2
        Me.FilerState.Name = "FilerState"
        Me.FilerState.ReadOnly = True
        Me.FilerState.Size = New System.Drawing.Size(33, 17)
        Me.FilerState.TabIndex = 31
        Me.FilerState.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RecipientSuff
        '
        Me.RecipientSuff.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RecipientSuff.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RecipientSuff.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RecipientSuff.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecipientSuff.ForeColor = System.Drawing.Color.Blue
        Me.RecipientSuff.Location = New System.Drawing.Point(378, 226)
        Me.RecipientSuff.Name = "RecipientSuff"
        Me.RecipientSuff.ReadOnly = True
        Me.RecipientSuff.Size = New System.Drawing.Size(23, 17)
        Me.RecipientSuff.TabIndex = 58
        '
        'RecipientLastName
        '
        Me.RecipientLastName.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RecipientLastName.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RecipientLastName.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RecipientLastName.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecipientLastName.ForeColor = System.Drawing.Color.Blue
        Me.RecipientLastName.Location = New System.Drawing.Point(202, 226)
        Me.RecipientLastName.Name = "RecipientLastName"
        Me.RecipientLastName.ReadOnly = True
        Me.RecipientLastName.Size = New System.Drawing.Size(170, 17)
        Me.RecipientLastName.TabIndex = 57
        '
        'ControlNumber
        '
        Me.ControlNumber.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ControlNumber.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ControlNumber.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ControlNumber.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ControlNumber.ForeColor = System.Drawing.Color.Blue
        Me.ControlNumber.Location = New System.Drawing.Point(108, 195)
        Me.ControlNumber.Name = "ControlNumber"
        Me.ControlNumber.Size = New System.Drawing.Size(290, 17)
        Me.ControlNumber.TabIndex = 54
        '
        'LocalityName1
        '
        Me.LocalityName1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LocalityName1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.LocalityName1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.LocalityName1.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LocalityName1.ForeColor = System.Drawing.Color.Blue
        Me.LocalityName1.Location = New System.Drawing.Point(657, 395)
        Me.LocalityName1.Name = "LocalityName1"
        Me.LocalityName1.Size = New System.Drawing.Size(59, 17)
        Me.LocalityName1.TabIndex = 44
        '
        'LocalIncomeTax1
        '
        Me.LocalIncomeTax1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LocalIncomeTax1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.LocalIncomeTax1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.LocalIncomeTax1.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LocalIncomeTax1.ForeColor = System.Drawing.Color.Blue
        Me.LocalIncomeTax1.Location = New System.Drawing.Point(556, 395)
        Me.LocalIncomeTax1.Name = "LocalIncomeTax1"
        Me.LocalIncomeTax1.Size = New System.Drawing.Size(95, 17)
        Me.LocalIncomeTax1.TabIndex = 43
        Me.LocalIncomeTax1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LocalWagesTips1
        '
        Me.LocalWagesTips1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LocalWagesTips1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.LocalWagesTips1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.LocalWagesTips1.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LocalWagesTips1.ForeColor = System.Drawing.Color.Blue
        Me.LocalWagesTips1.Location = New System.Drawing.Point(445, 395)
        Me.LocalWagesTips1.Name = "LocalWagesTips1"
        Me.LocalWagesTips1.Size = New System.Drawing.Size(105, 17)
        Me.LocalWagesTips1.TabIndex = 42
        Me.LocalWagesTips1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'StateIncomeTax1
        '
        Me.StateIncomeTax1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.StateIncomeTax1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.StateIncomeTax1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.StateIncomeTax1.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StateIncomeTax1.ForeColor = System.Drawing.Color.Blue
        Me.StateIncomeTax1.Location = New System.Drawing.Point(339, 395)
        Me.StateIncomeTax1.Name = "StateIncomeTax1"
        Me.StateIncomeTax1.Size = New System.Drawing.Size(100, 17)
        Me.StateIncomeTax1.TabIndex = 41
        Me.StateIncomeTax1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'StateWagesTips1
        '
        Me.StateWagesTips1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.StateWagesTips1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.StateWagesTips1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.StateWagesTips1.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StateWagesTips1.ForeColor = System.Drawing.Color.Blue
        Me.StateWagesTips1.Location = New System.Drawing.Point(231, 395)
        Me.StateWagesTips1.Name = "StateWagesTips1"
        Me.StateWagesTips1.Size = New System.Drawing.Size(104, 17)
        Me.StateWagesTips1.TabIndex = 40
        Me.StateWagesTips1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'EmployersStateIDNumber1
        '
        Me.EmployersStateIDNumber1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EmployersStateIDNumber1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.EmployersStateIDNumber1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.EmployersStateIDNumber1.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EmployersStateIDNumber1.ForeColor = System.Drawing.Color.Blue
        Me.EmployersStateIDNumber1.Location = New System.Drawing.Point(64, 394)
        Me.EmployersStateIDNumber1.Name = "EmployersStateIDNumber1"
        Me.EmployersStateIDNumber1.Size = New System.Drawing.Size(159, 17)
        Me.EmployersStateIDNumber1.TabIndex = 39
        '
        'LocalityName
        '
        Me.LocalityName.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LocalityName.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.LocalityName.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.LocalityName.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LocalityName.ForeColor = System.Drawing.Color.Blue
        Me.LocalityName.Location = New System.Drawing.Point(657, 365)
        Me.LocalityName.Name = "LocalityName"
        Me.LocalityName.Size = New System.Drawing.Size(59, 17)
        Me.LocalityName.TabIndex = 37
        '
        'LocalIncomeTax
        '
        Me.LocalIncomeTax.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LocalIncomeTax.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.LocalIncomeTax.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.LocalIncomeTax.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LocalIncomeTax.ForeColor = System.Drawing.Color.Blue
        Me.LocalIncomeTax.Location = New System.Drawing.Point(554, 365)
        Me.LocalIncomeTax.Name = "LocalIncomeTax"
        Me.LocalIncomeTax.Size = New System.Drawing.Size(97, 17)
        Me.LocalIncomeTax.TabIndex = 36
        Me.LocalIncomeTax.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LocalWagesTips
        '
        Me.LocalWagesTips.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LocalWagesTips.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.LocalWagesTips.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.LocalWagesTips.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LocalWagesTips.ForeColor = System.Drawing.Color.Blue
        Me.LocalWagesTips.Location = New System.Drawing.Point(445, 365)
        Me.LocalWagesTips.Name = "LocalWagesTips"
        Me.LocalWagesTips.Size = New System.Drawing.Size(105, 17)
        Me.LocalWagesTips.TabIndex = 35
        Me.LocalWagesTips.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'StateIncomeTax
        '
        Me.StateIncomeTax.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.StateIncomeTax.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.StateIncomeTax.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.StateIncomeTax.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StateIncomeTax.ForeColor = System.Drawing.Color.Blue
        Me.StateIncomeTax.Location = New System.Drawing.Point(339, 365)
        Me.StateIncomeTax.Name = "StateIncomeTax"
        Me.StateIncomeTax.Size = New System.Drawing.Size(100, 17)
        Me.StateIncomeTax.TabIndex = 34
        Me.StateIncomeTax.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'StateWagesTips
        '
        Me.StateWagesTips.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.StateWagesTips.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.StateWagesTips.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.StateWagesTips.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StateWagesTips.ForeColor = System.Drawing.Color.Blue
        Me.StateWagesTips.Location = New System.Drawing.Point(231, 365)
        Me.StateWagesTips.Name = "StateWagesTips"
        Me.StateWagesTips.Size = New System.Drawing.Size(104, 17)
        Me.StateWagesTips.TabIndex = 33
        Me.StateWagesTips.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'FilerStateID
        '
        Me.FilerStateID.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FilerStateID.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.FilerStateID.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FilerStateID.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FilerStateID.ForeColor = System.Drawing.Color.Blue
        Me.FilerStateID.Location = New System.Drawing.Point(65, 364)
        Me.FilerStateID.Name = "FilerStateID"
        Me.FilerStateID.ReadOnly = True
        Me.FilerStateID.Size = New System.Drawing.Size(158, 17)
        Me.FilerStateID.TabIndex = 32
        '
        'RecipientFirstNameAndInitial
        '
        Me.RecipientFirstNameAndInitial.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RecipientFirstNameAndInitial.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RecipientFirstNameAndInitial.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RecipientFirstNameAndInitial.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecipientFirstNameAndInitial.ForeColor = System.Drawing.Color.Blue
        Me.RecipientFirstNameAndInitial.Location = New System.Drawing.Point(31, 226)
        Me.RecipientFirstNameAndInitial.Name = "RecipientFirstNameAndInitial"
        Me.RecipientFirstNameAndInitial.ReadOnly = True
        Me.RecipientFirstNameAndInitial.Size = New System.Drawing.Size(165, 17)
        Me.RecipientFirstNameAndInitial.TabIndex = 55
        '
        'FilerName
        '
        Me.FilerName.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FilerName.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.FilerName.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FilerName.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FilerName.ForeColor = System.Drawing.Color.Blue
        Me.FilerName.Location = New System.Drawing.Point(31, 107)
        Me.FilerName.Name = "FilerName"
        Me.FilerName.ReadOnly = True
        Me.FilerName.Size = New System.Drawing.Size(367, 17)
        Me.FilerName.TabIndex = 50
        '
        'RecipientCityStateZipcode
        '
        Me.RecipientCityStateZipcode.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RecipientCityStateZipcode.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RecipientCityStateZipcode.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RecipientCityStateZipcode.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecipientCityStateZipcode.ForeColor = System.Drawing.Color.Blue
        Me.RecipientCityStateZipcode.Location = New System.Drawing.Point(26, 291)
        Me.RecipientCityStateZipcode.Name = "RecipientCityStateZipcode"
        Me.RecipientCityStateZipcode.ReadOnly = True
        Me.RecipientCityStateZipcode.Size = New System.Drawing.Size(375, 17)
        Me.RecipientCityStateZipcode.TabIndex = 53
        '
        'RecipientStreetAddress1
        '
        Me.RecipientStreetAddress1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RecipientStreetAddress1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RecipientStreetAddress1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RecipientStreetAddress1.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecipientStreetAddress1.ForeColor = System.Drawing.Color.Blue
        Me.RecipientStreetAddress1.Location = New System.Drawing.Point(26, 273)
        Me.RecipientStreetAddress1.Name = "RecipientStreetAddress1"
        Me.RecipientStreetAddress1.ReadOnly = True
        Me.RecipientStreetAddress1.Size = New System.Drawing.Size(375, 17)
        Me.RecipientStreetAddress1.TabIndex = 53
        '
        'RecipientStreetAddress
        '
        Me.RecipientStreetAddress.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RecipientStreetAddress.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RecipientStreetAddress.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RecipientStreetAddress.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecipientStreetAddress.ForeColor = System.Drawing.Color.Blue
        Me.RecipientStreetAddress.Location = New System.Drawing.Point(26, 255)
        Me.RecipientStreetAddress.Name = "RecipientStreetAddress"
        Me.RecipientStreetAddress.ReadOnly = True
        Me.RecipientStreetAddress.Size = New System.Drawing.Size(375, 17)
        Me.RecipientStreetAddress.TabIndex = 53
        '
        'FilerCityStateZipcode
        '
        Me.FilerCityStateZipcode.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FilerCityStateZipcode.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.FilerCityStateZipcode.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FilerCityStateZipcode.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FilerCityStateZipcode.ForeColor = System.Drawing.Color.Blue
        Me.FilerCityStateZipcode.Location = New System.Drawing.Point(31, 161)
        Me.FilerCityStateZipcode.Name = "FilerCityStateZipcode"
        Me.FilerCityStateZipcode.ReadOnly = True
        Me.FilerCityStateZipcode.Size = New System.Drawing.Size(366, 17)
        Me.FilerCityStateZipcode.TabIndex = 53
        '
        'FilerStreetAddress1
        '
        Me.FilerStreetAddress1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FilerStreetAddress1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.FilerStreetAddress1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FilerStreetAddress1.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FilerStreetAddress1.ForeColor = System.Drawing.Color.Blue
        Me.FilerStreetAddress1.Location = New System.Drawing.Point(31, 143)
        Me.FilerStreetAddress1.Name = "FilerStreetAddress1"
        Me.FilerStreetAddress1.ReadOnly = True
        Me.FilerStreetAddress1.Size = New System.Drawing.Size(367, 17)
        Me.FilerStreetAddress1.TabIndex = 52
        '
        'FilerStreetAddress
        '
        Me.FilerStreetAddress.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FilerStreetAddress.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.FilerStreetAddress.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FilerStreetAddress.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FilerStreetAddress.ForeColor = System.Drawing.Color.Blue
        Me.FilerStreetAddress.Location = New System.Drawing.Point(31, 125)
        Me.FilerStreetAddress.Name = "FilerStreetAddress"
        Me.FilerStreetAddress.ReadOnly = True
        Me.FilerStreetAddress.Size = New System.Drawing.Size(367, 17)
        Me.FilerStreetAddress.TabIndex = 51
        '
        'EmployeeSSN
        '
        Me.EmployeeSSN.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EmployeeSSN.BackColor = System.Drawing.Color.Gainsboro
        Me.EmployeeSSN.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.EmployeeSSN.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EmployeeSSN.ForeColor = System.Drawing.Color.Blue
        Me.EmployeeSSN.Location = New System.Drawing.Point(176, 41)
        Me.EmployeeSSN.Name = "EmployeeSSN"
        Me.EmployeeSSN.Size = New System.Drawing.Size(157, 17)
        Me.EmployeeSSN.TabIndex = 48
        '
        'EmployerIdentificationNumber
        '
        Me.EmployerIdentificationNumber.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EmployerIdentificationNumber.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.EmployerIdentificationNumber.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.EmployerIdentificationNumber.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EmployerIdentificationNumber.ForeColor = System.Drawing.Color.Blue
        Me.EmployerIdentificationNumber.Location = New System.Drawing.Point(193, 70)
        Me.EmployerIdentificationNumber.Name = "EmployerIdentificationNumber"
        Me.EmployerIdentificationNumber.Size = New System.Drawing.Size(207, 17)
        Me.EmployerIdentificationNumber.TabIndex = 49
        '
        'Other8
        '
        Me.Other8.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Other8.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Other8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Other8.Font = New System.Drawing.Font("Courier New", 9.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Other8.ForeColor = System.Drawing.Color.Blue
        Me.Other8.Location = New System.Drawing.Point(471, 335)
        Me.Other8.Name = "Other8"
        Me.Other8.Size = New System.Drawing.Size(87, 15)
        Me.Other8.TabIndex = 30
        '
        'Other4
        '
        Me.Other4.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Other4.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Other4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Other4.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.Other4.Font = New System.Drawing.Font("Courier New", 9.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Other4.ForeColor = System.Drawing.Color.Blue
        Me.Other4.Location = New System.Drawing.Point(407, 335)
        Me.Other4.Name = "Other4"
        Me.Other4.Size = New System.Drawing.Size(58, 15)
        Me.Other4.TabIndex = 29
        '
        'Other7
        '
        Me.Other7.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Other7.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Other7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Other7.Font = New System.Drawing.Font("Courier New", 9.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Other7.ForeColor = System.Drawing.Color.Blue
        Me.Other7.Location = New System.Drawing.Point(471, 319)
        Me.Other7.Name = "Other7"
        Me.Other7.Size = New System.Drawing.Size(87, 15)
        Me.Other7.TabIndex = 28
        '
        'Other3
        '
        Me.Other3.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Other3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Other3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Other3.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.Other3.Font = New System.Drawing.Font("Courier New", 9.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Other3.ForeColor = System.Drawing.Color.Blue
        Me.Other3.Location = New System.Drawing.Point(407, 319)
        Me.Other3.Name = "Other3"
        Me.Other3.Size = New System.Drawing.Size(58, 15)
        Me.Other3.TabIndex = 27
        '
        'Other6
        '
        Me.Other6.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Other6.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Other6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Other6.Font = New System.Drawing.Font("Courier New", 9.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Other6.ForeColor = System.Drawing.Color.Blue
        Me.Other6.Location = New System.Drawing.Point(471, 303)
        Me.Other6.Name = "Other6"
        Me.Other6.Size = New System.Drawing.Size(86, 15)
        Me.Other6.TabIndex = 26
        '
        'Other5
        '
        Me.Other5.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Other5.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Other5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Other5.Font = New System.Drawing.Font("Courier New", 9.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Other5.ForeColor = System.Drawing.Color.Blue
        Me.Other5.Location = New System.Drawing.Point(471, 287)
        Me.Other5.Name = "Other5"
        Me.Other5.Size = New System.Drawing.Size(86, 15)
        Me.Other5.TabIndex = 24
        '
        'Other2
        '
        Me.Other2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Other2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Other2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Other2.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.Other2.Font = New System.Drawing.Font("Courier New", 9.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Other2.ForeColor = System.Drawing.Color.Blue
        Me.Other2.Location = New System.Drawing.Point(407, 303)
        Me.Other2.Name = "Other2"
        Me.Other2.Size = New System.Drawing.Size(58, 15)
        Me.Other2.TabIndex = 25
        '
        'Other1
        '
        Me.Other1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Other1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Other1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Other1.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.Other1.Font = New System.Drawing.Font("Courier New", 9.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Other1.ForeColor = System.Drawing.Color.Blue
        Me.Other1.Location = New System.Drawing.Point(407, 287)
        Me.Other1.Name = "Other1"
        Me.Other1.Size = New System.Drawing.Size(58, 15)
        Me.Other1.TabIndex = 23
        '
        'C12d1
        '
        Me.C12d1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.C12d1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.C12d1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.C12d1.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C12d1.ForeColor = System.Drawing.Color.Blue
        Me.C12d1.Location = New System.Drawing.Point(610, 318)
        Me.C12d1.Name = "C12d1"
        Me.C12d1.Size = New System.Drawing.Size(106, 17)
        Me.C12d1.TabIndex = 19
        '
        'C12c1
        '
        Me.C12c1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.C12c1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.C12c1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.C12c1.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C12c1.ForeColor = System.Drawing.Color.Blue
        Me.C12c1.Location = New System.Drawing.Point(610, 287)
        Me.C12c1.Name = "C12c1"
        Me.C12c1.Size = New System.Drawing.Size(106, 17)
        Me.C12c1.TabIndex = 17
        '
        'C12b1
        '
        Me.C12b1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.C12b1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.C12b1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.C12b1.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C12b1.ForeColor = System.Drawing.Color.Blue
        Me.C12b1.Location = New System.Drawing.Point(610, 257)
        Me.C12b1.Name = "C12b1"
        Me.C12b1.Size = New System.Drawing.Size(106, 17)
        Me.C12b1.TabIndex = 15
        '
        'NonqualifiedPlans
        '
        Me.NonqualifiedPlans.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NonqualifiedPlans.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.NonqualifiedPlans.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.NonqualifiedPlans.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NonqualifiedPlans.ForeColor = System.Drawing.Color.Blue
        Me.NonqualifiedPlans.Location = New System.Drawing.Point(407, 225)
        Me.NonqualifiedPlans.Name = "NonqualifiedPlans"
        Me.NonqualifiedPlans.Size = New System.Drawing.Size(151, 17)
        Me.NonqualifiedPlans.TabIndex = 11
        Me.NonqualifiedPlans.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'AdvanceEICPayment
        '
        Me.AdvanceEICPayment.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.AdvanceEICPayment.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.AdvanceEICPayment.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.AdvanceEICPayment.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AdvanceEICPayment.ForeColor = System.Drawing.Color.Blue
        Me.AdvanceEICPayment.Location = New System.Drawing.Point(406, 196)
        Me.AdvanceEICPayment.Name = "AdvanceEICPayment"
        Me.AdvanceEICPayment.Size = New System.Drawing.Size(152, 17)
        Me.AdvanceEICPayment.TabIndex = 9
        Me.AdvanceEICPayment.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'C12b
        '
        Me.C12b.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.C12b.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.C12b.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.C12b.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.C12b.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C12b.ForeColor = System.Drawing.Color.Blue
        Me.C12b.Location = New System.Drawing.Point(571, 257)
        Me.C12b.Name = "C12b"
        Me.C12b.Size = New System.Drawing.Size(33, 17)
        Me.C12b.TabIndex = 14
        '
        'C12d
        '
        Me.C12d.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.C12d.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.C12d.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.C12d.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.C12d.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C12d.ForeColor = System.Drawing.Color.Blue
        Me.C12d.Location = New System.Drawing.Point(572, 319)
        Me.C12d.Name = "C12d"
        Me.C12d.Size = New System.Drawing.Size(31, 17)
        Me.C12d.TabIndex = 18
        '
        'C12c
        '
        Me.C12c.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.C12c.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.C12c.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.C12c.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.C12c.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C12c.ForeColor = System.Drawing.Color.Blue
        Me.C12c.Location = New System.Drawing.Point(572, 287)
        Me.C12c.Name = "C12c"
        Me.C12c.Size = New System.Drawing.Size(31, 17)
        Me.C12c.TabIndex = 16
        '
        'C12a
        '
        Me.C12a.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.C12a.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.C12a.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.C12a.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.C12a.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C12a.ForeColor = System.Drawing.Color.Blue
        Me.C12a.Location = New System.Drawing.Point(571, 225)
        Me.C12a.Name = "C12a"
        Me.C12a.Size = New System.Drawing.Size(33, 17)
        Me.C12a.TabIndex = 12
        '
        'C12a1
        '
        Me.C12a1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.C12a1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.C12a1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.C12a1.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C12a1.ForeColor = System.Drawing.Color.Blue
        Me.C12a1.Location = New System.Drawing.Point(610, 225)
        Me.C12a1.Name = "C12a1"
        Me.C12a1.Size = New System.Drawing.Size(106, 17)
        Me.C12a1.TabIndex = 13
        '
        'DependentCareBenefits
        '
        Me.DependentCareBenefits.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DependentCareBenefits.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.DependentCareBenefits.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DependentCareBenefits.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DependentCareBenefits.ForeColor = System.Drawing.Color.Blue
        Me.DependentCareBenefits.Location = New System.Drawing.Point(562, 196)
        Me.DependentCareBenefits.Name = "DependentCareBenefits"
        Me.DependentCareBenefits.Size = New System.Drawing.Size(154, 17)
        Me.DependentCareBenefits.TabIndex = 10
        Me.DependentCareBenefits.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'AllocatedTips
        '
        Me.AllocatedTips.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.AllocatedTips.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.AllocatedTips.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.AllocatedTips.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AllocatedTips.ForeColor = System.Drawing.Color.Blue
        Me.AllocatedTips.Location = New System.Drawing.Point(562, 165)
        Me.AllocatedTips.Name = "AllocatedTips"
        Me.AllocatedTips.Size = New System.Drawing.Size(154, 17)
        Me.AllocatedTips.TabIndex = 8
        Me.AllocatedTips.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'MedicareTaxWithheld
        '
        Me.MedicareTaxWithheld.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MedicareTaxWithheld.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.MedicareTaxWithheld.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.MedicareTaxWithheld.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MedicareTaxWithheld.ForeColor = System.Drawing.Color.Blue
        Me.MedicareTaxWithheld.Location = New System.Drawing.Point(561, 134)
        Me.MedicareTaxWithheld.Name = "MedicareTaxWithheld"
        Me.MedicareTaxWithheld.Size = New System.Drawing.Size(155, 17)
        Me.MedicareTaxWithheld.TabIndex = 6
        Me.MedicareTaxWithheld.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'SocialSecurityTaxWithheld
        '
        Me.SocialSecurityTaxWithheld.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SocialSecurityTaxWithheld.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.SocialSecurityTaxWithheld.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.SocialSecurityTaxWithheld.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SocialSecurityTaxWithheld.ForeColor = System.Drawing.Color.Blue
        Me.SocialSecurityTaxWithheld.Location = New System.Drawing.Point(563, 103)
        Me.SocialSecurityTaxWithheld.Name = "SocialSecurityTaxWithheld"
        Me.SocialSecurityTaxWithheld.Size = New System.Drawing.Size(153, 17)
        Me.SocialSecurityTaxWithheld.TabIndex = 4
        Me.SocialSecurityTaxWithheld.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'FederalIncomeTaxWithheld
        '
        Me.FederalIncomeTaxWithheld.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FederalIncomeTaxWithheld.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.FederalIncomeTaxWithheld.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FederalIncomeTaxWithheld.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FederalIncomeTaxWithheld.ForeColor = System.Drawing.Color.Blue
        Me.FederalIncomeTaxWithheld.Location = New System.Drawing.Point(562, 72)
        Me.FederalIncomeTaxWithheld.Name = "FederalIncomeTaxWithheld"
        Me.FederalIncomeTaxWithheld.Size = New System.Drawing.Size(154, 17)
        Me.FederalIncomeTaxWithheld.TabIndex = 2
        Me.FederalIncomeTaxWithheld.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'SocialSecurityTips
        '
        Me.SocialSecurityTips.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SocialSecurityTips.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.SocialSecurityTips.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.SocialSecurityTips.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SocialSecurityTips.ForeColor = System.Drawing.Color.Blue
        Me.SocialSecurityTips.Location = New System.Drawing.Point(405, 165)
        Me.SocialSecurityTips.Name = "SocialSecurityTips"
        Me.SocialSecurityTips.Size = New System.Drawing.Size(152, 17)
        Me.SocialSecurityTips.TabIndex = 7
        Me.SocialSecurityTips.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'MedicareWagesAndTips
        '
        Me.MedicareWagesAndTips.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MedicareWagesAndTips.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.MedicareWagesAndTips.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.MedicareWagesAndTips.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MedicareWagesAndTips.ForeColor = System.Drawing.Color.Blue
        Me.MedicareWagesAndTips.Location = New System.Drawing.Point(404, 134)
        Me.MedicareWagesAndTips.Name = "MedicareWagesAndTips"
        Me.MedicareWagesAndTips.Size = New System.Drawing.Size(154, 17)
        Me.MedicareWagesAndTips.TabIndex = 5
        Me.MedicareWagesAndTips.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'SocialSecurityWages
        '
        Me.SocialSecurityWages.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SocialSecurityWages.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.SocialSecurityWages.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.SocialSecurityWages.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SocialSecurityWages.ForeColor = System.Drawing.Color.Blue
        Me.SocialSecurityWages.Location = New System.Drawing.Point(405, 103)
        Me.SocialSecurityWages.Name = "SocialSecurityWages"
        Me.SocialSecurityWages.Size = New System.Drawing.Size(153, 17)
        Me.SocialSecurityWages.TabIndex = 3
        Me.SocialSecurityWages.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'WagesTipsOtherCompensation
        '
        Me.WagesTipsOtherCompensation.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.WagesTipsOtherCompensation.BackColor = System.Drawing.Color.Gainsboro
        Me.WagesTipsOtherCompensation.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.WagesTipsOtherCompensation.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WagesTipsOtherCompensation.ForeColor = System.Drawing.Color.Blue
        Me.WagesTipsOtherCompensation.Location = New System.Drawing.Point(406, 72)
        Me.WagesTipsOtherCompensation.Name = "WagesTipsOtherCompensation"
        Me.WagesTipsOtherCompensation.Size = New System.Drawing.Size(152, 17)
        Me.WagesTipsOtherCompensation.TabIndex = 1
        Me.WagesTipsOtherCompensation.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'IDRECIPIENT
        '
        Me.IDRECIPIENT.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IDRECIPIENT.ForeColor = System.Drawing.Color.Blue
        Me.IDRECIPIENT.Location = New System.Drawing.Point(618, 35)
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
        Me.IDFILER.Location = New System.Drawing.Point(622, 34)
        Me.IDFILER.Multiline = True
        Me.IDFILER.Name = "IDFILER"
        Me.IDFILER.ReadOnly = True
        Me.IDFILER.Size = New System.Drawing.Size(20, 18)
        Me.IDFILER.TabIndex = 0
        Me.IDFILER.Visible = False
        '
        'ThirdPartySickPay
        '
        Me.ThirdPartySickPay.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.ThirdPartySickPay.Font = New System.Drawing.Font("Courier New", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ThirdPartySickPay.ForeColor = System.Drawing.Color.Blue
        Me.ThirdPartySickPay.Location = New System.Drawing.Point(513, 257)
        Me.ThirdPartySickPay.MaxLength = 1
        Me.ThirdPartySickPay.Name = "ThirdPartySickPay"
        Me.ThirdPartySickPay.Size = New System.Drawing.Size(18, 17)
        Me.ThirdPartySickPay.TabIndex = 22
        Me.ThirdPartySickPay.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RetirementPlan
        '
        Me.RetirementPlan.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.RetirementPlan.Font = New System.Drawing.Font("Courier New", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RetirementPlan.ForeColor = System.Drawing.Color.Blue
        Me.RetirementPlan.Location = New System.Drawing.Point(468, 257)
        Me.RetirementPlan.MaxLength = 1
        Me.RetirementPlan.Name = "RetirementPlan"
        Me.RetirementPlan.Size = New System.Drawing.Size(18, 17)
        Me.RetirementPlan.TabIndex = 21
        Me.RetirementPlan.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Void
        '
        Me.Void.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Void.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Void.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Void.ForeColor = System.Drawing.Color.Blue
        Me.Void.Location = New System.Drawing.Point(149, 35)
        Me.Void.MaxLength = 1
        Me.Void.Multiline = True
        Me.Void.Name = "Void"
        Me.Void.Size = New System.Drawing.Size(19, 18)
        Me.Void.TabIndex = 0
        Me.Void.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'StatutoryEmployee
        '
        Me.StatutoryEmployee.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.StatutoryEmployee.Font = New System.Drawing.Font("Courier New", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StatutoryEmployee.ForeColor = System.Drawing.Color.Blue
        Me.StatutoryEmployee.Location = New System.Drawing.Point(421, 258)
        Me.StatutoryEmployee.MaxLength = 1
        Me.StatutoryEmployee.Name = "StatutoryEmployee"
        Me.StatutoryEmployee.Size = New System.Drawing.Size(18, 17)
        Me.StatutoryEmployee.TabIndex = 20
        Me.StatutoryEmployee.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Efile
        '
        Me.Efile.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Efile.ForeColor = System.Drawing.Color.Blue
        Me.Efile.Location = New System.Drawing.Point(623, 35)
        Me.Efile.Multiline = True
        Me.Efile.Name = "Efile"
        Me.Efile.Size = New System.Drawing.Size(19, 18)
        Me.Efile.TabIndex = 0
        Me.Efile.Visible = False
        '
        'sent
        '
        Me.sent.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sent.ForeColor = System.Drawing.Color.Blue
        Me.sent.Location = New System.Drawing.Point(632, 35)
        Me.sent.Multiline = True
        Me.sent.Name = "sent"
        Me.sent.Size = New System.Drawing.Size(10, 18)
        Me.sent.TabIndex = 0
        Me.sent.Visible = False
        '
        'IDFORM
        '
        Me.IDFORM.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IDFORM.ForeColor = System.Drawing.Color.Blue
        Me.IDFORM.Location = New System.Drawing.Point(622, 34)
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
        Me.Frame1_1.Controls.Add(Me.State1_1)
        Me.Frame1_1.Controls.Add(Me.State_1)
        Me.Frame1_1.Controls.Add(Me.RecipientSuff_1)
        Me.Frame1_1.Controls.Add(Me.RecipientLastName_1)
        Me.Frame1_1.Controls.Add(Me.ControlNumber_1)
        Me.Frame1_1.Controls.Add(Me.LocalityName1_1)
        Me.Frame1_1.Controls.Add(Me.LocalIncomeTax1_1)
        Me.Frame1_1.Controls.Add(Me.LocalWagesTips1_1)
        Me.Frame1_1.Controls.Add(Me.StateIncomeTax1_1)
        Me.Frame1_1.Controls.Add(Me.StateWagesTips1_1)
        Me.Frame1_1.Controls.Add(Me.EmployersStateIDNumber1_1)
        Me.Frame1_1.Controls.Add(Me.LocalityName_1)
        Me.Frame1_1.Controls.Add(Me.LocalIncomeTax_1)
        Me.Frame1_1.Controls.Add(Me.LocalWagesTips_1)
        Me.Frame1_1.Controls.Add(Me.StateIncomeTax_1)
        Me.Frame1_1.Controls.Add(Me.StateWagesTips_1)
        Me.Frame1_1.Controls.Add(Me.EmployersStateIDNumber_1)
        Me.Frame1_1.Controls.Add(Me.RecipientFirstName_1)
        Me.Frame1_1.Controls.Add(Me.FilerName_1)
        Me.Frame1_1.Controls.Add(Me.RecipientStreetAddress12_1)
        Me.Frame1_1.Controls.Add(Me.RecipientCityStateZipcode_1)
        Me.Frame1_1.Controls.Add(Me.RecipientStreetAddress1_1)
        Me.Frame1_1.Controls.Add(Me.RecipientStreetAddress_1)
        Me.Frame1_1.Controls.Add(Me.FilerZipcode_1)
        Me.Frame1_1.Controls.Add(Me.FilerStreetAddress1_1)
        Me.Frame1_1.Controls.Add(Me.FilerStreetAddress_1)
        Me.Frame1_1.Controls.Add(Me.EmployeeSSN_1)
        Me.Frame1_1.Controls.Add(Me.EmployerIdentificationNumber_1)
        Me.Frame1_1.Controls.Add(Me.Other8_1)
        Me.Frame1_1.Controls.Add(Me.Other4_1)
        Me.Frame1_1.Controls.Add(Me.Other7_1)
        Me.Frame1_1.Controls.Add(Me.Other3_1)
        Me.Frame1_1.Controls.Add(Me.Other6_1)
        Me.Frame1_1.Controls.Add(Me.Other5_1)
        Me.Frame1_1.Controls.Add(Me.Other2_1)
        Me.Frame1_1.Controls.Add(Me.Other1_1)
        Me.Frame1_1.Controls.Add(Me.C12d1_1)
        Me.Frame1_1.Controls.Add(Me.C12c1_1)
        Me.Frame1_1.Controls.Add(Me.C12b1_1)
        Me.Frame1_1.Controls.Add(Me.NonqualifiedPlans_1)
        Me.Frame1_1.Controls.Add(Me.AdvanceEICPayment_1)
        Me.Frame1_1.Controls.Add(Me.C12b_1)
        Me.Frame1_1.Controls.Add(Me.C12d_1)
        Me.Frame1_1.Controls.Add(Me.C12c_1)
        Me.Frame1_1.Controls.Add(Me.C12a_1)
        Me.Frame1_1.Controls.Add(Me.C12a1_1)
        Me.Frame1_1.Controls.Add(Me.DependentCareBenefits_1)
        Me.Frame1_1.Controls.Add(Me.AllocatedTips_1)
        Me.Frame1_1.Controls.Add(Me.MedicareTaxWithheld_1)
        Me.Frame1_1.Controls.Add(Me.SocialSecurityTaxWithheld_1)
        Me.Frame1_1.Controls.Add(Me.FederalIncomeTaxWithheld_1)
        Me.Frame1_1.Controls.Add(Me.SocialSecurityTips_1)
        Me.Frame1_1.Controls.Add(Me.MedicareWagesAndTips_1)
        Me.Frame1_1.Controls.Add(Me.SocialSecurityWages_1)
        Me.Frame1_1.Controls.Add(Me.WagesTipsOtherCompensation_1)
        Me.Frame1_1.Controls.Add(Me.IDRECIPIENT_1)
        Me.Frame1_1.Controls.Add(Me.IDFILER_1)
        Me.Frame1_1.Controls.Add(Me.ThirdPartySickPay_1)
        Me.Frame1_1.Controls.Add(Me.RetirementPlan_1)
        Me.Frame1_1.Controls.Add(Me.Void_1)
        Me.Frame1_1.Controls.Add(Me.StatutoryEmployee_1)
        Me.Frame1_1.Controls.Add(Me.Efile_1)
        Me.Frame1_1.Controls.Add(Me.sent_1)
        Me.Frame1_1.Controls.Add(Me.IDFORM_1)
        Me.Frame1_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame1_1.Location = New System.Drawing.Point(2, 532)
        Me.Frame1_1.MaximumSize = New System.Drawing.Size(689, 513)
        Me.Frame1_1.MinimumSize = New System.Drawing.Size(740, 410)
        Me.Frame1_1.Name = "Frame1_1"
        Me.Frame1_1.Size = New System.Drawing.Size(740, 451)
        Me.Frame1_1.TabIndex = 48
        Me.Frame1_1.TabStop = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Helvetica Neue", 20.25!, System.Drawing.FontStyle.Bold)
        Me.Label1.ForeColor = System.Drawing.Color.Crimson
        Me.Label1.Location = New System.Drawing.Point(337, 416)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(67, 32)
        Me.Label1.TabIndex = 38
        Me.Label1.Text = "2010"
        '
        'State1_1
        '
        Me.State1_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.State1_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.State1_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.State1_1.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.State1_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.State1_1.ForeColor = System.Drawing.Color.Blue
        Me.State1_1.Location = New System.Drawing.Point(27, 397)
        Me.State1_1.Name = "State1_1"
        Me.State1_1.Size = New System.Drawing.Size(32, 15)
        Me.State1_1.TabIndex = 38
        Me.State1_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'State_1
        '
        Me.State_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.State_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.State_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.State_1.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.State_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.State_1.ForeColor = System.Drawing.Color.Blue
        Me.State_1.Location = New System.Drawing.Point(26, 366)
        Me.State_1.Name = "State_1"
        Me.State_1.Size = New System.Drawing.Size(33, 15)
        Me.State_1.TabIndex = 31
        Me.State_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RecipientSuff_1
        '
        Me.RecipientSuff_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RecipientSuff_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RecipientSuff_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RecipientSuff_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecipientSuff_1.ForeColor = System.Drawing.Color.Blue
        Me.RecipientSuff_1.Location = New System.Drawing.Point(378, 226)
        Me.RecipientSuff_1.Name = "RecipientSuff_1"
        Me.RecipientSuff_1.ReadOnly = True
        Me.RecipientSuff_1.Size = New System.Drawing.Size(23, 15)
        Me.RecipientSuff_1.TabIndex = 58
        '
        'RecipientLastName_1
        '
        Me.RecipientLastName_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RecipientLastName_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RecipientLastName_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RecipientLastName_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecipientLastName_1.ForeColor = System.Drawing.Color.Blue
        Me.RecipientLastName_1.Location = New System.Drawing.Point(202, 226)
        Me.RecipientLastName_1.Name = "RecipientLastName_1"
        Me.RecipientLastName_1.ReadOnly = True
        Me.RecipientLastName_1.Size = New System.Drawing.Size(170, 15)
        Me.RecipientLastName_1.TabIndex = 57
        '
        'ControlNumber_1
        '
        Me.ControlNumber_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ControlNumber_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ControlNumber_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ControlNumber_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ControlNumber_1.ForeColor = System.Drawing.Color.Blue
        Me.ControlNumber_1.Location = New System.Drawing.Point(27, 196)
        Me.ControlNumber_1.Name = "ControlNumber_1"
        Me.ControlNumber_1.Size = New System.Drawing.Size(141, 15)
        Me.ControlNumber_1.TabIndex = 54
        '
        'LocalityName1_1
        '
        Me.LocalityName1_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LocalityName1_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.LocalityName1_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.LocalityName1_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LocalityName1_1.ForeColor = System.Drawing.Color.Blue
        Me.LocalityName1_1.Location = New System.Drawing.Point(657, 397)
        Me.LocalityName1_1.Name = "LocalityName1_1"
        Me.LocalityName1_1.Size = New System.Drawing.Size(59, 15)
        Me.LocalityName1_1.TabIndex = 44
        '
        'LocalIncomeTax1_1
        '
        Me.LocalIncomeTax1_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LocalIncomeTax1_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.LocalIncomeTax1_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.LocalIncomeTax1_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LocalIncomeTax1_1.ForeColor = System.Drawing.Color.Blue
        Me.LocalIncomeTax1_1.Location = New System.Drawing.Point(556, 397)
        Me.LocalIncomeTax1_1.Name = "LocalIncomeTax1_1"
        Me.LocalIncomeTax1_1.Size = New System.Drawing.Size(95, 15)
        Me.LocalIncomeTax1_1.TabIndex = 43
        Me.LocalIncomeTax1_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LocalWagesTips1_1
        '
        Me.LocalWagesTips1_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LocalWagesTips1_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.LocalWagesTips1_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.LocalWagesTips1_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LocalWagesTips1_1.ForeColor = System.Drawing.Color.Blue
        Me.LocalWagesTips1_1.Location = New System.Drawing.Point(445, 397)
        Me.LocalWagesTips1_1.Name = "LocalWagesTips1_1"
        Me.LocalWagesTips1_1.Size = New System.Drawing.Size(105, 15)
        Me.LocalWagesTips1_1.TabIndex = 42
        Me.LocalWagesTips1_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'StateIncomeTax1_1
        '
        Me.StateIncomeTax1_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.StateIncomeTax1_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.StateIncomeTax1_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.StateIncomeTax1_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StateIncomeTax1_1.ForeColor = System.Drawing.Color.Blue
        Me.StateIncomeTax1_1.Location = New System.Drawing.Point(339, 397)
        Me.StateIncomeTax1_1.Name = "StateIncomeTax1_1"
        Me.StateIncomeTax1_1.Size = New System.Drawing.Size(100, 15)
        Me.StateIncomeTax1_1.TabIndex = 41
        Me.StateIncomeTax1_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'StateWagesTips1_1
        '
        Me.StateWagesTips1_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.StateWagesTips1_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.StateWagesTips1_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.StateWagesTips1_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StateWagesTips1_1.ForeColor = System.Drawing.Color.Blue
        Me.StateWagesTips1_1.Location = New System.Drawing.Point(231, 397)
        Me.StateWagesTips1_1.Name = "StateWagesTips1_1"
        Me.StateWagesTips1_1.Size = New System.Drawing.Size(104, 15)
        Me.StateWagesTips1_1.TabIndex = 40
        Me.StateWagesTips1_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'EmployersStateIDNumber1_1
        '
        Me.EmployersStateIDNumber1_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EmployersStateIDNumber1_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.EmployersStateIDNumber1_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.EmployersStateIDNumber1_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EmployersStateIDNumber1_1.ForeColor = System.Drawing.Color.Blue
        Me.EmployersStateIDNumber1_1.Location = New System.Drawing.Point(64, 397)
        Me.EmployersStateIDNumber1_1.Name = "EmployersStateIDNumber1_1"
        Me.EmployersStateIDNumber1_1.Size = New System.Drawing.Size(159, 15)
        Me.EmployersStateIDNumber1_1.TabIndex = 39
        '
        'LocalityName_1
        '
        Me.LocalityName_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LocalityName_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.LocalityName_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.LocalityName_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LocalityName_1.ForeColor = System.Drawing.Color.Blue
        Me.LocalityName_1.Location = New System.Drawing.Point(657, 366)
        Me.LocalityName_1.Name = "LocalityName_1"
        Me.LocalityName_1.Size = New System.Drawing.Size(59, 15)
        Me.LocalityName_1.TabIndex = 37
        '
        'LocalIncomeTax_1
        '
        Me.LocalIncomeTax_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LocalIncomeTax_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.LocalIncomeTax_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.LocalIncomeTax_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LocalIncomeTax_1.ForeColor = System.Drawing.Color.Blue
        Me.LocalIncomeTax_1.Location = New System.Drawing.Point(554, 366)
        Me.LocalIncomeTax_1.Name = "LocalIncomeTax_1"
        Me.LocalIncomeTax_1.Size = New System.Drawing.Size(97, 15)
        Me.LocalIncomeTax_1.TabIndex = 36
        Me.LocalIncomeTax_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LocalWagesTips_1
        '
        Me.LocalWagesTips_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LocalWagesTips_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.LocalWagesTips_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.LocalWagesTips_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LocalWagesTips_1.ForeColor = System.Drawing.Color.Blue
        Me.LocalWagesTips_1.Location = New System.Drawing.Point(445, 366)
        Me.LocalWagesTips_1.Name = "LocalWagesTips_1"
        Me.LocalWagesTips_1.Size = New System.Drawing.Size(105, 15)
        Me.LocalWagesTips_1.TabIndex = 35
        Me.LocalWagesTips_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'StateIncomeTax_1
        '
        Me.StateIncomeTax_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.StateIncomeTax_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.StateIncomeTax_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.StateIncomeTax_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StateIncomeTax_1.ForeColor = System.Drawing.Color.Blue
        Me.StateIncomeTax_1.Location = New System.Drawing.Point(339, 366)
        Me.StateIncomeTax_1.Name = "StateIncomeTax_1"
        Me.StateIncomeTax_1.Size = New System.Drawing.Size(100, 15)
        Me.StateIncomeTax_1.TabIndex = 34
        Me.StateIncomeTax_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'StateWagesTips_1
        '
        Me.StateWagesTips_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.StateWagesTips_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.StateWagesTips_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.StateWagesTips_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StateWagesTips_1.ForeColor = System.Drawing.Color.Blue
        Me.StateWagesTips_1.Location = New System.Drawing.Point(231, 366)
        Me.StateWagesTips_1.Name = "StateWagesTips_1"
        Me.StateWagesTips_1.Size = New System.Drawing.Size(104, 15)
        Me.StateWagesTips_1.TabIndex = 33
        Me.StateWagesTips_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'EmployersStateIDNumber_1
        '
        Me.EmployersStateIDNumber_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EmployersStateIDNumber_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.EmployersStateIDNumber_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.EmployersStateIDNumber_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EmployersStateIDNumber_1.ForeColor = System.Drawing.Color.Blue
        Me.EmployersStateIDNumber_1.Location = New System.Drawing.Point(65, 366)
        Me.EmployersStateIDNumber_1.Name = "EmployersStateIDNumber_1"
        Me.EmployersStateIDNumber_1.ReadOnly = True
        Me.EmployersStateIDNumber_1.Size = New System.Drawing.Size(158, 15)
        Me.EmployersStateIDNumber_1.TabIndex = 32
        '
        'RecipientFirstName_1
        '
        Me.RecipientFirstName_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RecipientFirstName_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RecipientFirstName_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RecipientFirstName_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecipientFirstName_1.ForeColor = System.Drawing.Color.Blue
        Me.RecipientFirstName_1.Location = New System.Drawing.Point(31, 226)
        Me.RecipientFirstName_1.Name = "RecipientFirstName_1"
        Me.RecipientFirstName_1.ReadOnly = True
        Me.RecipientFirstName_1.Size = New System.Drawing.Size(165, 15)
        Me.RecipientFirstName_1.TabIndex = 55
        '
        'FilerName_1
        '
        Me.FilerName_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FilerName_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.FilerName_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FilerName_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FilerName_1.ForeColor = System.Drawing.Color.Blue
        Me.FilerName_1.Location = New System.Drawing.Point(27, 108)
        Me.FilerName_1.Name = "FilerName_1"
        Me.FilerName_1.ReadOnly = True
        Me.FilerName_1.Size = New System.Drawing.Size(376, 15)
        Me.FilerName_1.TabIndex = 50
        '
        'RecipientStreetAddress12_1
        '
        Me.RecipientStreetAddress12_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RecipientStreetAddress12_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RecipientStreetAddress12_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RecipientStreetAddress12_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecipientStreetAddress12_1.ForeColor = System.Drawing.Color.Blue
        Me.RecipientStreetAddress12_1.Location = New System.Drawing.Point(26, 306)
        Me.RecipientStreetAddress12_1.Name = "RecipientStreetAddress12_1"
        Me.RecipientStreetAddress12_1.ReadOnly = True
        Me.RecipientStreetAddress12_1.Size = New System.Drawing.Size(375, 15)
        Me.RecipientStreetAddress12_1.TabIndex = 53
        '
        'RecipientCityStateZipcode_1
        '
        Me.RecipientCityStateZipcode_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RecipientCityStateZipcode_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RecipientCityStateZipcode_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RecipientCityStateZipcode_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecipientCityStateZipcode_1.ForeColor = System.Drawing.Color.Blue
        Me.RecipientCityStateZipcode_1.Location = New System.Drawing.Point(26, 290)
        Me.RecipientCityStateZipcode_1.Name = "RecipientCityStateZipcode_1"
        Me.RecipientCityStateZipcode_1.ReadOnly = True
        Me.RecipientCityStateZipcode_1.Size = New System.Drawing.Size(375, 15)
        Me.RecipientCityStateZipcode_1.TabIndex = 53
        '
        'RecipientStreetAddress1_1
        '
        Me.RecipientStreetAddress1_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RecipientStreetAddress1_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RecipientStreetAddress1_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RecipientStreetAddress1_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecipientStreetAddress1_1.ForeColor = System.Drawing.Color.Blue
        Me.RecipientStreetAddress1_1.Location = New System.Drawing.Point(26, 274)
        Me.RecipientStreetAddress1_1.Name = "RecipientStreetAddress1_1"
        Me.RecipientStreetAddress1_1.ReadOnly = True
        Me.RecipientStreetAddress1_1.Size = New System.Drawing.Size(375, 15)
        Me.RecipientStreetAddress1_1.TabIndex = 53
        '
        'RecipientStreetAddress_1
        '
        Me.RecipientStreetAddress_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RecipientStreetAddress_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RecipientStreetAddress_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RecipientStreetAddress_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecipientStreetAddress_1.ForeColor = System.Drawing.Color.Blue
        Me.RecipientStreetAddress_1.Location = New System.Drawing.Point(26, 258)
        Me.RecipientStreetAddress_1.Name = "RecipientStreetAddress_1"
        Me.RecipientStreetAddress_1.ReadOnly = True
        Me.RecipientStreetAddress_1.Size = New System.Drawing.Size(375, 15)
        Me.RecipientStreetAddress_1.TabIndex = 53
        '
        'FilerZipcode_1
        '
        Me.FilerZipcode_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FilerZipcode_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.FilerZipcode_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FilerZipcode_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FilerZipcode_1.ForeColor = System.Drawing.Color.Blue
        Me.FilerZipcode_1.Location = New System.Drawing.Point(27, 156)
        Me.FilerZipcode_1.Name = "FilerZipcode_1"
        Me.FilerZipcode_1.ReadOnly = True
        Me.FilerZipcode_1.Size = New System.Drawing.Size(375, 15)
        Me.FilerZipcode_1.TabIndex = 53
        '
        'FilerStreetAddress1_1
        '
        Me.FilerStreetAddress1_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FilerStreetAddress1_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.FilerStreetAddress1_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FilerStreetAddress1_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FilerStreetAddress1_1.ForeColor = System.Drawing.Color.Blue
        Me.FilerStreetAddress1_1.Location = New System.Drawing.Point(27, 140)
        Me.FilerStreetAddress1_1.Name = "FilerStreetAddress1_1"
        Me.FilerStreetAddress1_1.ReadOnly = True
        Me.FilerStreetAddress1_1.Size = New System.Drawing.Size(376, 15)
        Me.FilerStreetAddress1_1.TabIndex = 52
        '
        'FilerStreetAddress_1
        '
        Me.FilerStreetAddress_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FilerStreetAddress_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.FilerStreetAddress_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FilerStreetAddress_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FilerStreetAddress_1.ForeColor = System.Drawing.Color.Blue
        Me.FilerStreetAddress_1.Location = New System.Drawing.Point(27, 124)
        Me.FilerStreetAddress_1.Name = "FilerStreetAddress_1"
        Me.FilerStreetAddress_1.ReadOnly = True
        Me.FilerStreetAddress_1.Size = New System.Drawing.Size(376, 15)
        Me.FilerStreetAddress_1.TabIndex = 51
        '
        'EmployeeSSN_1
        '
        Me.EmployeeSSN_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EmployeeSSN_1.BackColor = System.Drawing.Color.Gainsboro
        Me.EmployeeSSN_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.EmployeeSSN_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EmployeeSSN_1.ForeColor = System.Drawing.Color.Blue
        Me.EmployeeSSN_1.Location = New System.Drawing.Point(176, 42)
        Me.EmployeeSSN_1.Name = "EmployeeSSN_1"
        Me.EmployeeSSN_1.Size = New System.Drawing.Size(157, 15)
        Me.EmployeeSSN_1.TabIndex = 48
        '
        'EmployerIdentificationNumber_1
        '
        Me.EmployerIdentificationNumber_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EmployerIdentificationNumber_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.EmployerIdentificationNumber_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.EmployerIdentificationNumber_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EmployerIdentificationNumber_1.ForeColor = System.Drawing.Color.Blue
        Me.EmployerIdentificationNumber_1.Location = New System.Drawing.Point(193, 73)
        Me.EmployerIdentificationNumber_1.Name = "EmployerIdentificationNumber_1"
        Me.EmployerIdentificationNumber_1.Size = New System.Drawing.Size(207, 15)
        Me.EmployerIdentificationNumber_1.TabIndex = 49
        '
        'Other8_1
        '
        Me.Other8_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Other8_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Other8_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Other8_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Other8_1.ForeColor = System.Drawing.Color.Blue
        Me.Other8_1.Location = New System.Drawing.Point(471, 334)
        Me.Other8_1.Name = "Other8_1"
        Me.Other8_1.Size = New System.Drawing.Size(87, 15)
        Me.Other8_1.TabIndex = 30
        '
        'Other4_1
        '
        Me.Other4_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Other4_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Other4_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Other4_1.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.Other4_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Other4_1.ForeColor = System.Drawing.Color.Blue
        Me.Other4_1.Location = New System.Drawing.Point(407, 334)
        Me.Other4_1.Name = "Other4_1"
        Me.Other4_1.Size = New System.Drawing.Size(58, 15)
        Me.Other4_1.TabIndex = 29
        '
        'Other7_1
        '
        Me.Other7_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Other7_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Other7_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Other7_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Other7_1.ForeColor = System.Drawing.Color.Blue
        Me.Other7_1.Location = New System.Drawing.Point(471, 318)
        Me.Other7_1.Name = "Other7_1"
        Me.Other7_1.Size = New System.Drawing.Size(87, 15)
        Me.Other7_1.TabIndex = 28
        '
        'Other3_1
        '
        Me.Other3_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Other3_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Other3_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Other3_1.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.Other3_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Other3_1.ForeColor = System.Drawing.Color.Blue
        Me.Other3_1.Location = New System.Drawing.Point(407, 318)
        Me.Other3_1.Name = "Other3_1"
        Me.Other3_1.Size = New System.Drawing.Size(58, 15)
        Me.Other3_1.TabIndex = 27
        '
        'Other6_1
        '
        Me.Other6_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Other6_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Other6_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Other6_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Other6_1.ForeColor = System.Drawing.Color.Blue
        Me.Other6_1.Location = New System.Drawing.Point(471, 302)
        Me.Other6_1.Name = "Other6_1"
        Me.Other6_1.Size = New System.Drawing.Size(86, 15)
        Me.Other6_1.TabIndex = 26
        '
        'Other5_1
        '
        Me.Other5_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Other5_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Other5_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Other5_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Other5_1.ForeColor = System.Drawing.Color.Blue
        Me.Other5_1.Location = New System.Drawing.Point(471, 286)
        Me.Other5_1.Name = "Other5_1"
        Me.Other5_1.Size = New System.Drawing.Size(86, 15)
        Me.Other5_1.TabIndex = 24
        '
        'Other2_1
        '
        Me.Other2_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Other2_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Other2_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Other2_1.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.Other2_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Other2_1.ForeColor = System.Drawing.Color.Blue
        Me.Other2_1.Location = New System.Drawing.Point(407, 302)
        Me.Other2_1.Name = "Other2_1"
        Me.Other2_1.Size = New System.Drawing.Size(58, 15)
        Me.Other2_1.TabIndex = 25
        '
        'Other1_1
        '
        Me.Other1_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Other1_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Other1_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Other1_1.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.Other1_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Other1_1.ForeColor = System.Drawing.Color.Blue
        Me.Other1_1.Location = New System.Drawing.Point(407, 286)
        Me.Other1_1.Name = "Other1_1"
        Me.Other1_1.Size = New System.Drawing.Size(58, 15)
        Me.Other1_1.TabIndex = 23
        '
        'C12d1_1
        '
        Me.C12d1_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.C12d1_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.C12d1_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.C12d1_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C12d1_1.ForeColor = System.Drawing.Color.Blue
        Me.C12d1_1.Location = New System.Drawing.Point(610, 320)
        Me.C12d1_1.Name = "C12d1_1"
        Me.C12d1_1.Size = New System.Drawing.Size(106, 15)
        Me.C12d1_1.TabIndex = 19
        '
        'C12c1_1
        '
        Me.C12c1_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.C12c1_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.C12c1_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.C12c1_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C12c1_1.ForeColor = System.Drawing.Color.Blue
        Me.C12c1_1.Location = New System.Drawing.Point(610, 289)
        Me.C12c1_1.Name = "C12c1_1"
        Me.C12c1_1.Size = New System.Drawing.Size(106, 15)
        Me.C12c1_1.TabIndex = 17
        '
        'C12b1_1
        '
        Me.C12b1_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.C12b1_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.C12b1_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.C12b1_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C12b1_1.ForeColor = System.Drawing.Color.Blue
        Me.C12b1_1.Location = New System.Drawing.Point(610, 259)
        Me.C12b1_1.Name = "C12b1_1"
        Me.C12b1_1.Size = New System.Drawing.Size(106, 15)
        Me.C12b1_1.TabIndex = 15
        '
        'NonqualifiedPlans_1
        '
        Me.NonqualifiedPlans_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NonqualifiedPlans_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.NonqualifiedPlans_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.NonqualifiedPlans_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NonqualifiedPlans_1.ForeColor = System.Drawing.Color.Blue
        Me.NonqualifiedPlans_1.Location = New System.Drawing.Point(407, 226)
        Me.NonqualifiedPlans_1.Name = "NonqualifiedPlans_1"
        Me.NonqualifiedPlans_1.Size = New System.Drawing.Size(151, 15)
        Me.NonqualifiedPlans_1.TabIndex = 11
        Me.NonqualifiedPlans_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'AdvanceEICPayment_1
        '
        Me.AdvanceEICPayment_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.AdvanceEICPayment_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.AdvanceEICPayment_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.AdvanceEICPayment_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AdvanceEICPayment_1.ForeColor = System.Drawing.Color.Blue
        Me.AdvanceEICPayment_1.Location = New System.Drawing.Point(406, 197)
        Me.AdvanceEICPayment_1.Name = "AdvanceEICPayment_1"
        Me.AdvanceEICPayment_1.Size = New System.Drawing.Size(152, 15)
        Me.AdvanceEICPayment_1.TabIndex = 9
        Me.AdvanceEICPayment_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'C12b_1
        '
        Me.C12b_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.C12b_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.C12b_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.C12b_1.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.C12b_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C12b_1.ForeColor = System.Drawing.Color.Blue
        Me.C12b_1.Location = New System.Drawing.Point(571, 259)
        Me.C12b_1.Name = "C12b_1"
        Me.C12b_1.Size = New System.Drawing.Size(33, 15)
        Me.C12b_1.TabIndex = 14
        '
        'C12d_1
        '
        Me.C12d_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.C12d_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.C12d_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.C12d_1.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.C12d_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C12d_1.ForeColor = System.Drawing.Color.Blue
        Me.C12d_1.Location = New System.Drawing.Point(572, 320)
        Me.C12d_1.Name = "C12d_1"
        Me.C12d_1.Size = New System.Drawing.Size(31, 15)
        Me.C12d_1.TabIndex = 18
        '
        'C12c_1
        '
        Me.C12c_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.C12c_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.C12c_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.C12c_1.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.C12c_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C12c_1.ForeColor = System.Drawing.Color.Blue
        Me.C12c_1.Location = New System.Drawing.Point(572, 288)
        Me.C12c_1.Name = "C12c_1"
        Me.C12c_1.Size = New System.Drawing.Size(31, 15)
        Me.C12c_1.TabIndex = 16
        '
        'C12a_1
        '
        Me.C12a_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.C12a_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.C12a_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.C12a_1.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.C12a_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C12a_1.ForeColor = System.Drawing.Color.Blue
        Me.C12a_1.Location = New System.Drawing.Point(571, 227)
        Me.C12a_1.Name = "C12a_1"
        Me.C12a_1.Size = New System.Drawing.Size(33, 15)
        Me.C12a_1.TabIndex = 12
        '
        'C12a1_1
        '
        Me.C12a1_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.C12a1_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.C12a1_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.C12a1_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C12a1_1.ForeColor = System.Drawing.Color.Blue
        Me.C12a1_1.Location = New System.Drawing.Point(610, 227)
        Me.C12a1_1.Name = "C12a1_1"
        Me.C12a1_1.Size = New System.Drawing.Size(106, 15)
        Me.C12a1_1.TabIndex = 13
        '
        'DependentCareBenefits_1
        '
        Me.DependentCareBenefits_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DependentCareBenefits_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.DependentCareBenefits_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DependentCareBenefits_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DependentCareBenefits_1.ForeColor = System.Drawing.Color.Blue
        Me.DependentCareBenefits_1.Location = New System.Drawing.Point(562, 197)
        Me.DependentCareBenefits_1.Name = "DependentCareBenefits_1"
        Me.DependentCareBenefits_1.Size = New System.Drawing.Size(154, 15)
        Me.DependentCareBenefits_1.TabIndex = 10
        Me.DependentCareBenefits_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'AllocatedTips_1
        '
        Me.AllocatedTips_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.AllocatedTips_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.AllocatedTips_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.AllocatedTips_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AllocatedTips_1.ForeColor = System.Drawing.Color.Blue
        Me.AllocatedTips_1.Location = New System.Drawing.Point(562, 166)
        Me.AllocatedTips_1.Name = "AllocatedTips_1"
        Me.AllocatedTips_1.Size = New System.Drawing.Size(154, 15)
        Me.AllocatedTips_1.TabIndex = 8
        Me.AllocatedTips_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'MedicareTaxWithheld_1
        '
        Me.MedicareTaxWithheld_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MedicareTaxWithheld_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.MedicareTaxWithheld_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.MedicareTaxWithheld_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MedicareTaxWithheld_1.ForeColor = System.Drawing.Color.Blue
        Me.MedicareTaxWithheld_1.Location = New System.Drawing.Point(561, 135)
        Me.MedicareTaxWithheld_1.Name = "MedicareTaxWithheld_1"
        Me.MedicareTaxWithheld_1.Size = New System.Drawing.Size(155, 15)
        Me.MedicareTaxWithheld_1.TabIndex = 6
        Me.MedicareTaxWithheld_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'SocialSecurityTaxWithheld_1
        '
        Me.SocialSecurityTaxWithheld_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SocialSecurityTaxWithheld_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.SocialSecurityTaxWithheld_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.SocialSecurityTaxWithheld_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SocialSecurityTaxWithheld_1.ForeColor = System.Drawing.Color.Blue
        Me.SocialSecurityTaxWithheld_1.Location = New System.Drawing.Point(563, 104)
        Me.SocialSecurityTaxWithheld_1.Name = "SocialSecurityTaxWithheld_1"
        Me.SocialSecurityTaxWithheld_1.Size = New System.Drawing.Size(153, 15)
        Me.SocialSecurityTaxWithheld_1.TabIndex = 4
        Me.SocialSecurityTaxWithheld_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'FederalIncomeTaxWithheld_1
        '
        Me.FederalIncomeTaxWithheld_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FederalIncomeTaxWithheld_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.FederalIncomeTaxWithheld_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FederalIncomeTaxWithheld_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FederalIncomeTaxWithheld_1.ForeColor = System.Drawing.Color.Blue
        Me.FederalIncomeTaxWithheld_1.Location = New System.Drawing.Point(562, 73)
        Me.FederalIncomeTaxWithheld_1.Name = "FederalIncomeTaxWithheld_1"
        Me.FederalIncomeTaxWithheld_1.Size = New System.Drawing.Size(154, 15)
        Me.FederalIncomeTaxWithheld_1.TabIndex = 2
        Me.FederalIncomeTaxWithheld_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'SocialSecurityTips_1
        '
        Me.SocialSecurityTips_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SocialSecurityTips_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.SocialSecurityTips_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.SocialSecurityTips_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SocialSecurityTips_1.ForeColor = System.Drawing.Color.Blue
        Me.SocialSecurityTips_1.Location = New System.Drawing.Point(405, 166)
        Me.SocialSecurityTips_1.Name = "SocialSecurityTips_1"
        Me.SocialSecurityTips_1.Size = New System.Drawing.Size(152, 15)
        Me.SocialSecurityTips_1.TabIndex = 7
        Me.SocialSecurityTips_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'MedicareWagesAndTips_1
        '
        Me.MedicareWagesAndTips_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MedicareWagesAndTips_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.MedicareWagesAndTips_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.MedicareWagesAndTips_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MedicareWagesAndTips_1.ForeColor = System.Drawing.Color.Blue
        Me.MedicareWagesAndTips_1.Location = New System.Drawing.Point(404, 135)
        Me.MedicareWagesAndTips_1.Name = "MedicareWagesAndTips_1"
        Me.MedicareWagesAndTips_1.Size = New System.Drawing.Size(154, 15)
        Me.MedicareWagesAndTips_1.TabIndex = 5
        Me.MedicareWagesAndTips_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'SocialSecurityWages_1
        '
        Me.SocialSecurityWages_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SocialSecurityWages_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.SocialSecurityWages_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.SocialSecurityWages_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SocialSecurityWages_1.ForeColor = System.Drawing.Color.Blue
        Me.SocialSecurityWages_1.Location = New System.Drawing.Point(405, 104)
        Me.SocialSecurityWages_1.Name = "SocialSecurityWages_1"
        Me.SocialSecurityWages_1.Size = New System.Drawing.Size(153, 15)
        Me.SocialSecurityWages_1.TabIndex = 3
        Me.SocialSecurityWages_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'WagesTipsOtherCompensation_1
        '
        Me.WagesTipsOtherCompensation_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.WagesTipsOtherCompensation_1.BackColor = System.Drawing.Color.Gainsboro
        Me.WagesTipsOtherCompensation_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.WagesTipsOtherCompensation_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WagesTipsOtherCompensation_1.ForeColor = System.Drawing.Color.Blue
        Me.WagesTipsOtherCompensation_1.Location = New System.Drawing.Point(406, 73)
        Me.WagesTipsOtherCompensation_1.Name = "WagesTipsOtherCompensation_1"
        Me.WagesTipsOtherCompensation_1.Size = New System.Drawing.Size(152, 15)
        Me.WagesTipsOtherCompensation_1.TabIndex = 1
        Me.WagesTipsOtherCompensation_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'IDRECIPIENT_1
        '
        Me.IDRECIPIENT_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IDRECIPIENT_1.ForeColor = System.Drawing.Color.Blue
        Me.IDRECIPIENT_1.Location = New System.Drawing.Point(648, 35)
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
        Me.IDFILER_1.Location = New System.Drawing.Point(678, 34)
        Me.IDFILER_1.Multiline = True
        Me.IDFILER_1.Name = "IDFILER_1"
        Me.IDFILER_1.ReadOnly = True
        Me.IDFILER_1.Size = New System.Drawing.Size(20, 18)
        Me.IDFILER_1.TabIndex = 0
        Me.IDFILER_1.Visible = False
        '
        'ThirdPartySickPay_1
        '
        Me.ThirdPartySickPay_1.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.ThirdPartySickPay_1.Font = New System.Drawing.Font("Courier New", 7.87!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ThirdPartySickPay_1.ForeColor = System.Drawing.Color.Blue
        Me.ThirdPartySickPay_1.Location = New System.Drawing.Point(513, 258)
        Me.ThirdPartySickPay_1.Multiline = True
        Me.ThirdPartySickPay_1.Name = "ThirdPartySickPay_1"
        Me.ThirdPartySickPay_1.Size = New System.Drawing.Size(17, 15)
        Me.ThirdPartySickPay_1.TabIndex = 22
        Me.ThirdPartySickPay_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RetirementPlan_1
        '
        Me.RetirementPlan_1.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.RetirementPlan_1.Font = New System.Drawing.Font("Courier New", 7.87!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RetirementPlan_1.ForeColor = System.Drawing.Color.Blue
        Me.RetirementPlan_1.Location = New System.Drawing.Point(468, 258)
        Me.RetirementPlan_1.Multiline = True
        Me.RetirementPlan_1.Name = "RetirementPlan_1"
        Me.RetirementPlan_1.Size = New System.Drawing.Size(17, 15)
        Me.RetirementPlan_1.TabIndex = 21
        Me.RetirementPlan_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Void_1
        '
        Me.Void_1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Void_1.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Void_1.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Void_1.ForeColor = System.Drawing.Color.Blue
        Me.Void_1.Location = New System.Drawing.Point(149, 35)
        Me.Void_1.Multiline = True
        Me.Void_1.Name = "Void_1"
        Me.Void_1.Size = New System.Drawing.Size(19, 18)
        Me.Void_1.TabIndex = 0
        Me.Void_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'StatutoryEmployee_1
        '
        Me.StatutoryEmployee_1.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.StatutoryEmployee_1.Font = New System.Drawing.Font("Courier New", 7.87!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StatutoryEmployee_1.ForeColor = System.Drawing.Color.Blue
        Me.StatutoryEmployee_1.Location = New System.Drawing.Point(420, 258)
        Me.StatutoryEmployee_1.Multiline = True
        Me.StatutoryEmployee_1.Name = "StatutoryEmployee_1"
        Me.StatutoryEmployee_1.Size = New System.Drawing.Size(17, 15)
        Me.StatutoryEmployee_1.TabIndex = 20
        Me.StatutoryEmployee_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Efile_1
        '
        Me.Efile_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Efile_1.ForeColor = System.Drawing.Color.Blue
        Me.Efile_1.Location = New System.Drawing.Point(597, 35)
        Me.Efile_1.Multiline = True
        Me.Efile_1.Name = "Efile_1"
        Me.Efile_1.Size = New System.Drawing.Size(19, 18)
        Me.Efile_1.TabIndex = 0
        Me.Efile_1.Visible = False
        '
        'sent_1
        '
        Me.sent_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sent_1.ForeColor = System.Drawing.Color.Blue
        Me.sent_1.Location = New System.Drawing.Point(581, 34)
        Me.sent_1.Multiline = True
        Me.sent_1.Name = "sent_1"
        Me.sent_1.Size = New System.Drawing.Size(10, 18)
        Me.sent_1.TabIndex = 0
        Me.sent_1.Visible = False
        '
        'IDFORM_1
        '
        Me.IDFORM_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IDFORM_1.ForeColor = System.Drawing.Color.Blue
        Me.IDFORM_1.Location = New System.Drawing.Point(622, 34)
        Me.IDFORM_1.Multiline = True
        Me.IDFORM_1.Name = "IDFORM_1"
        Me.IDFORM_1.ReadOnly = True
        Me.IDFORM_1.Size = New System.Drawing.Size(22, 18)
        Me.IDFORM_1.TabIndex = 0
        Me.IDFORM_1.Visible = False
        '
        'FrmW2
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ClientSize = New System.Drawing.Size(742, 525)
        Me.Controls.Add(Me.Frame1_1)
        Me.Controls.Add(Me.closeform)
        Me.Controls.Add(Me.Reset)
        Me.Controls.Add(Me.Save)
        Me.Controls.Add(Me.bt_close)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Frame1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "FrmW2"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Form W2, Wage and Tax Statement"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Frame1.ResumeLayout(False)
        Me.Frame1.PerformLayout()
        Me.Frame1_1.ResumeLayout(False)
        Me.Frame1_1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
End Class
