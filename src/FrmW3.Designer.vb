<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmW3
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmW3))
        Me.bt_close = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.closeform = New System.Windows.Forms.Button()
        Me.Reset = New System.Windows.Forms.Button()
        Me.Save = New System.Windows.Forms.Button()
        Me.Frame1 = New System.Windows.Forms.GroupBox()
        Me.NonqualifiedPlans = New System.Windows.Forms.TextBox()
        Me.AdvanceEICPayment = New System.Windows.Forms.TextBox()
        Me.LocalIncometax = New System.Windows.Forms.TextBox()
        Me.recalculate = New System.Windows.Forms.Button()
        Me.StateIncomeTax = New System.Windows.Forms.TextBox()
        Me.DeferredCompensation = New System.Windows.Forms.TextBox()
        Me.DependentCareBenefits = New System.Windows.Forms.TextBox()
        Me.AllocatedTips = New System.Windows.Forms.TextBox()
        Me.MedicareTaxWithheld = New System.Windows.Forms.TextBox()
        Me.SocialSecurityTaxWithheld = New System.Windows.Forms.TextBox()
        Me.FederalIncomeTaxWithheld = New System.Windows.Forms.TextBox()
        Me.SocialSecurityTips = New System.Windows.Forms.TextBox()
        Me.MedicareWagesAndTips = New System.Windows.Forms.TextBox()
        Me.SocialSecurityWages = New System.Windows.Forms.TextBox()
        Me.WagesTipsOtherCompensation = New System.Windows.Forms.TextBox()
        Me.IDFILER = New System.Windows.Forms.TextBox()
        Me.EFILE = New System.Windows.Forms.TextBox()
        Me.IDFORM = New System.Windows.Forms.TextBox()
        Me.IncomeTaxWithheldByPayerOfThirdPartySickPay = New System.Windows.Forms.TextBox()
        Me.HIREExemptWagesAndTips = New System.Windows.Forms.TextBox()
        Me.ForThirdPartySickPayUseOnly = New System.Windows.Forms.TextBox()
        Me.FilerFax = New System.Windows.Forms.TextBox()
        Me.FilerTelephone = New System.Windows.Forms.TextBox()
        Me.LocalWagesTips = New System.Windows.Forms.TextBox()
        Me.StateWagesTips = New System.Windows.Forms.TextBox()
        Me.ControlNumber = New System.Windows.Forms.TextBox()
        Me.TotalNumberOfFormsW2 = New System.Windows.Forms.TextBox()
        Me.EstablishmentNumber = New System.Windows.Forms.TextBox()
        Me.FilerIdentificationNumber = New System.Windows.Forms.TextBox()
        Me.OtherEINUsedThisYear = New System.Windows.Forms.TextBox()
        Me.FilerStateID = New System.Windows.Forms.TextBox()
        Me.FilerState = New System.Windows.Forms.TextBox()
        Me.ContactPerson = New System.Windows.Forms.TextBox()
        Me.Signature = New System.Windows.Forms.TextBox()
        Me.DateOfPrepare = New System.Windows.Forms.TextBox()
        Me.Title = New System.Windows.Forms.TextBox()
        Me.FilerEmail = New System.Windows.Forms.TextBox()
        Me.FilerName = New System.Windows.Forms.TextBox()
        Me.FilerCityStateZipcode = New System.Windows.Forms.TextBox()
        Me.FilerStreetAddress1 = New System.Windows.Forms.TextBox()
        Me.FilerStreetAddress = New System.Windows.Forms.TextBox()
        Me.KindOfPayerHshldemp = New System.Windows.Forms.TextBox()
        Me.KindOfPayerMedicareGovtEmp = New System.Windows.Forms.TextBox()
        Me.KindOfPayerThirdPartySickpay = New System.Windows.Forms.TextBox()
        Me.KindOfPayer944 = New System.Windows.Forms.TextBox()
        Me.KindOfPayer943 = New System.Windows.Forms.TextBox()
        Me.KindOfPayerMilitary = New System.Windows.Forms.TextBox()
        Me.KindOfPayerCT1 = New System.Windows.Forms.TextBox()
        Me.KindOfPayer941 = New System.Windows.Forms.TextBox()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Frame1.SuspendLayout()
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
        Me.bt_close.TabIndex = 48
        Me.bt_close.UseVisualStyleBackColor = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(2, 0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(711, 28)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 70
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
        Me.closeform.Location = New System.Drawing.Point(536, 494)
        Me.closeform.Name = "closeform"
        Me.closeform.Size = New System.Drawing.Size(79, 31)
        Me.closeform.TabIndex = 49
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
        Me.Reset.Location = New System.Drawing.Point(242, 494)
        Me.Reset.Name = "Reset"
        Me.Reset.Size = New System.Drawing.Size(79, 31)
        Me.Reset.TabIndex = 45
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
        Me.Save.Location = New System.Drawing.Point(109, 494)
        Me.Save.Name = "Save"
        Me.Save.Size = New System.Drawing.Size(79, 31)
        Me.Save.TabIndex = 44
        Me.Save.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Save.UseVisualStyleBackColor = False
        '
        'Frame1
        '
        Me.Frame1.BackgroundImage = CType(resources.GetObject("Frame1.BackgroundImage"), System.Drawing.Image)
        Me.Frame1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Frame1.Controls.Add(Me.NonqualifiedPlans)
        Me.Frame1.Controls.Add(Me.closeform)
        Me.Frame1.Controls.Add(Me.AdvanceEICPayment)
        Me.Frame1.Controls.Add(Me.LocalIncometax)
        Me.Frame1.Controls.Add(Me.recalculate)
        Me.Frame1.Controls.Add(Me.StateIncomeTax)
        Me.Frame1.Controls.Add(Me.Reset)
        Me.Frame1.Controls.Add(Me.DeferredCompensation)
        Me.Frame1.Controls.Add(Me.Save)
        Me.Frame1.Controls.Add(Me.DependentCareBenefits)
        Me.Frame1.Controls.Add(Me.AllocatedTips)
        Me.Frame1.Controls.Add(Me.MedicareTaxWithheld)
        Me.Frame1.Controls.Add(Me.SocialSecurityTaxWithheld)
        Me.Frame1.Controls.Add(Me.FederalIncomeTaxWithheld)
        Me.Frame1.Controls.Add(Me.SocialSecurityTips)
        Me.Frame1.Controls.Add(Me.MedicareWagesAndTips)
        Me.Frame1.Controls.Add(Me.SocialSecurityWages)
        Me.Frame1.Controls.Add(Me.WagesTipsOtherCompensation)
        Me.Frame1.Controls.Add(Me.IDFILER)
        Me.Frame1.Controls.Add(Me.EFILE)
        Me.Frame1.Controls.Add(Me.IDFORM)
        Me.Frame1.Controls.Add(Me.IncomeTaxWithheldByPayerOfThirdPartySickPay)
        Me.Frame1.Controls.Add(Me.HIREExemptWagesAndTips)
        Me.Frame1.Controls.Add(Me.ForThirdPartySickPayUseOnly)
        Me.Frame1.Controls.Add(Me.FilerFax)
        Me.Frame1.Controls.Add(Me.FilerTelephone)
        Me.Frame1.Controls.Add(Me.LocalWagesTips)
        Me.Frame1.Controls.Add(Me.StateWagesTips)
        Me.Frame1.Controls.Add(Me.ControlNumber)
        Me.Frame1.Controls.Add(Me.TotalNumberOfFormsW2)
        Me.Frame1.Controls.Add(Me.EstablishmentNumber)
        Me.Frame1.Controls.Add(Me.FilerIdentificationNumber)
        Me.Frame1.Controls.Add(Me.OtherEINUsedThisYear)
        Me.Frame1.Controls.Add(Me.FilerStateID)
        Me.Frame1.Controls.Add(Me.FilerState)
        Me.Frame1.Controls.Add(Me.ContactPerson)
        Me.Frame1.Controls.Add(Me.Signature)
        Me.Frame1.Controls.Add(Me.DateOfPrepare)
        Me.Frame1.Controls.Add(Me.Title)
        Me.Frame1.Controls.Add(Me.FilerEmail)
        Me.Frame1.Controls.Add(Me.FilerName)
        Me.Frame1.Controls.Add(Me.FilerCityStateZipcode)
        Me.Frame1.Controls.Add(Me.FilerStreetAddress1)
        Me.Frame1.Controls.Add(Me.FilerStreetAddress)
        Me.Frame1.Controls.Add(Me.KindOfPayerHshldemp)
        Me.Frame1.Controls.Add(Me.KindOfPayerMedicareGovtEmp)
        Me.Frame1.Controls.Add(Me.KindOfPayerThirdPartySickpay)
        Me.Frame1.Controls.Add(Me.KindOfPayer944)
        Me.Frame1.Controls.Add(Me.KindOfPayer943)
        Me.Frame1.Controls.Add(Me.KindOfPayerMilitary)
        Me.Frame1.Controls.Add(Me.KindOfPayerCT1)
        Me.Frame1.Controls.Add(Me.KindOfPayer941)
        Me.Frame1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame1.Location = New System.Drawing.Point(2, 21)
        Me.Frame1.Name = "Frame1"
        Me.Frame1.Size = New System.Drawing.Size(738, 534)
        Me.Frame1.TabIndex = 0
        Me.Frame1.TabStop = False
        '
        'NonqualifiedPlans
        '
        Me.NonqualifiedPlans.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NonqualifiedPlans.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.NonqualifiedPlans.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.NonqualifiedPlans.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NonqualifiedPlans.ForeColor = System.Drawing.Color.Blue
        Me.NonqualifiedPlans.Location = New System.Drawing.Point(343, 224)
        Me.NonqualifiedPlans.Name = "NonqualifiedPlans"
        Me.NonqualifiedPlans.Size = New System.Drawing.Size(169, 15)
        Me.NonqualifiedPlans.TabIndex = 21
        Me.NonqualifiedPlans.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'AdvanceEICPayment
        '
        Me.AdvanceEICPayment.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.AdvanceEICPayment.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.AdvanceEICPayment.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.AdvanceEICPayment.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AdvanceEICPayment.ForeColor = System.Drawing.Color.Blue
        Me.AdvanceEICPayment.Location = New System.Drawing.Point(345, 193)
        Me.AdvanceEICPayment.Name = "AdvanceEICPayment"
        Me.AdvanceEICPayment.Size = New System.Drawing.Size(167, 15)
        Me.AdvanceEICPayment.TabIndex = 19
        Me.AdvanceEICPayment.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LocalIncometax
        '
        Me.LocalIncometax.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LocalIncometax.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.LocalIncometax.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.LocalIncometax.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LocalIncometax.ForeColor = System.Drawing.Color.Blue
        Me.LocalIncometax.Location = New System.Drawing.Point(532, 379)
        Me.LocalIncometax.Name = "LocalIncometax"
        Me.LocalIncometax.Size = New System.Drawing.Size(179, 15)
        Me.LocalIncometax.TabIndex = 28
        Me.LocalIncometax.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'recalculate
        '
        Me.recalculate.BackColor = System.Drawing.Color.White
        Me.recalculate.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.recalculate.FlatAppearance.BorderColor = System.Drawing.Color.WhiteSmoke
        Me.recalculate.FlatAppearance.BorderSize = 0
        Me.recalculate.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.recalculate.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.recalculate.ForeColor = System.Drawing.Color.Transparent
        Me.recalculate.Image = CType(resources.GetObject("recalculate.Image"), System.Drawing.Image)
        Me.recalculate.Location = New System.Drawing.Point(369, 494)
        Me.recalculate.Name = "recalculate"
        Me.recalculate.Size = New System.Drawing.Size(115, 31)
        Me.recalculate.TabIndex = 46
        Me.recalculate.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.recalculate.UseVisualStyleBackColor = False
        '
        'StateIncomeTax
        '
        Me.StateIncomeTax.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.StateIncomeTax.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.StateIncomeTax.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.StateIncomeTax.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StateIncomeTax.ForeColor = System.Drawing.Color.Blue
        Me.StateIncomeTax.Location = New System.Drawing.Point(532, 348)
        Me.StateIncomeTax.Name = "StateIncomeTax"
        Me.StateIncomeTax.Size = New System.Drawing.Size(180, 15)
        Me.StateIncomeTax.TabIndex = 26
        Me.StateIncomeTax.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'DeferredCompensation
        '
        Me.DeferredCompensation.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DeferredCompensation.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.DeferredCompensation.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DeferredCompensation.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DeferredCompensation.ForeColor = System.Drawing.Color.Blue
        Me.DeferredCompensation.Location = New System.Drawing.Point(537, 224)
        Me.DeferredCompensation.Name = "DeferredCompensation"
        Me.DeferredCompensation.Size = New System.Drawing.Size(179, 15)
        Me.DeferredCompensation.TabIndex = 22
        Me.DeferredCompensation.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'DependentCareBenefits
        '
        Me.DependentCareBenefits.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DependentCareBenefits.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.DependentCareBenefits.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DependentCareBenefits.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DependentCareBenefits.ForeColor = System.Drawing.Color.Blue
        Me.DependentCareBenefits.Location = New System.Drawing.Point(536, 192)
        Me.DependentCareBenefits.Name = "DependentCareBenefits"
        Me.DependentCareBenefits.Size = New System.Drawing.Size(180, 15)
        Me.DependentCareBenefits.TabIndex = 20
        Me.DependentCareBenefits.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'AllocatedTips
        '
        Me.AllocatedTips.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.AllocatedTips.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.AllocatedTips.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.AllocatedTips.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AllocatedTips.ForeColor = System.Drawing.Color.Blue
        Me.AllocatedTips.Location = New System.Drawing.Point(536, 161)
        Me.AllocatedTips.Name = "AllocatedTips"
        Me.AllocatedTips.Size = New System.Drawing.Size(180, 15)
        Me.AllocatedTips.TabIndex = 18
        Me.AllocatedTips.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'MedicareTaxWithheld
        '
        Me.MedicareTaxWithheld.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MedicareTaxWithheld.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.MedicareTaxWithheld.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.MedicareTaxWithheld.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MedicareTaxWithheld.ForeColor = System.Drawing.Color.Blue
        Me.MedicareTaxWithheld.Location = New System.Drawing.Point(537, 130)
        Me.MedicareTaxWithheld.Name = "MedicareTaxWithheld"
        Me.MedicareTaxWithheld.Size = New System.Drawing.Size(179, 15)
        Me.MedicareTaxWithheld.TabIndex = 16
        Me.MedicareTaxWithheld.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'SocialSecurityTaxWithheld
        '
        Me.SocialSecurityTaxWithheld.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SocialSecurityTaxWithheld.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.SocialSecurityTaxWithheld.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.SocialSecurityTaxWithheld.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SocialSecurityTaxWithheld.ForeColor = System.Drawing.Color.Blue
        Me.SocialSecurityTaxWithheld.Location = New System.Drawing.Point(537, 99)
        Me.SocialSecurityTaxWithheld.Name = "SocialSecurityTaxWithheld"
        Me.SocialSecurityTaxWithheld.Size = New System.Drawing.Size(179, 15)
        Me.SocialSecurityTaxWithheld.TabIndex = 14
        Me.SocialSecurityTaxWithheld.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'FederalIncomeTaxWithheld
        '
        Me.FederalIncomeTaxWithheld.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FederalIncomeTaxWithheld.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.FederalIncomeTaxWithheld.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FederalIncomeTaxWithheld.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FederalIncomeTaxWithheld.ForeColor = System.Drawing.Color.Blue
        Me.FederalIncomeTaxWithheld.Location = New System.Drawing.Point(537, 68)
        Me.FederalIncomeTaxWithheld.Name = "FederalIncomeTaxWithheld"
        Me.FederalIncomeTaxWithheld.Size = New System.Drawing.Size(179, 15)
        Me.FederalIncomeTaxWithheld.TabIndex = 12
        Me.FederalIncomeTaxWithheld.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'SocialSecurityTips
        '
        Me.SocialSecurityTips.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SocialSecurityTips.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.SocialSecurityTips.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.SocialSecurityTips.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SocialSecurityTips.ForeColor = System.Drawing.Color.Blue
        Me.SocialSecurityTips.Location = New System.Drawing.Point(345, 162)
        Me.SocialSecurityTips.Name = "SocialSecurityTips"
        Me.SocialSecurityTips.Size = New System.Drawing.Size(167, 15)
        Me.SocialSecurityTips.TabIndex = 17
        Me.SocialSecurityTips.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'MedicareWagesAndTips
        '
        Me.MedicareWagesAndTips.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MedicareWagesAndTips.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.MedicareWagesAndTips.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.MedicareWagesAndTips.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MedicareWagesAndTips.ForeColor = System.Drawing.Color.Blue
        Me.MedicareWagesAndTips.Location = New System.Drawing.Point(343, 131)
        Me.MedicareWagesAndTips.Name = "MedicareWagesAndTips"
        Me.MedicareWagesAndTips.Size = New System.Drawing.Size(169, 15)
        Me.MedicareWagesAndTips.TabIndex = 15
        Me.MedicareWagesAndTips.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'SocialSecurityWages
        '
        Me.SocialSecurityWages.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SocialSecurityWages.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.SocialSecurityWages.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.SocialSecurityWages.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SocialSecurityWages.ForeColor = System.Drawing.Color.Blue
        Me.SocialSecurityWages.Location = New System.Drawing.Point(343, 99)
        Me.SocialSecurityWages.Name = "SocialSecurityWages"
        Me.SocialSecurityWages.Size = New System.Drawing.Size(169, 15)
        Me.SocialSecurityWages.TabIndex = 13
        Me.SocialSecurityWages.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'WagesTipsOtherCompensation
        '
        Me.WagesTipsOtherCompensation.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.WagesTipsOtherCompensation.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.WagesTipsOtherCompensation.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.WagesTipsOtherCompensation.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WagesTipsOtherCompensation.ForeColor = System.Drawing.Color.Blue
        Me.WagesTipsOtherCompensation.Location = New System.Drawing.Point(343, 68)
        Me.WagesTipsOtherCompensation.Name = "WagesTipsOtherCompensation"
        Me.WagesTipsOtherCompensation.Size = New System.Drawing.Size(169, 15)
        Me.WagesTipsOtherCompensation.TabIndex = 11
        Me.WagesTipsOtherCompensation.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'IDFILER
        '
        Me.IDFILER.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IDFILER.ForeColor = System.Drawing.Color.Blue
        Me.IDFILER.Location = New System.Drawing.Point(716, 13)
        Me.IDFILER.Multiline = True
        Me.IDFILER.Name = "IDFILER"
        Me.IDFILER.ReadOnly = True
        Me.IDFILER.Size = New System.Drawing.Size(24, 16)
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
        Me.EFILE.Size = New System.Drawing.Size(19, 16)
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
        Me.IDFORM.Size = New System.Drawing.Size(22, 16)
        Me.IDFORM.TabIndex = 45
        Me.IDFORM.Visible = False
        '
        'IncomeTaxWithheldByPayerOfThirdPartySickPay
        '
        Me.IncomeTaxWithheldByPayerOfThirdPartySickPay.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.IncomeTaxWithheldByPayerOfThirdPartySickPay.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.IncomeTaxWithheldByPayerOfThirdPartySickPay.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.IncomeTaxWithheldByPayerOfThirdPartySickPay.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IncomeTaxWithheldByPayerOfThirdPartySickPay.ForeColor = System.Drawing.Color.Blue
        Me.IncomeTaxWithheldByPayerOfThirdPartySickPay.Location = New System.Drawing.Point(347, 286)
        Me.IncomeTaxWithheldByPayerOfThirdPartySickPay.Name = "IncomeTaxWithheldByPayerOfThirdPartySickPay"
        Me.IncomeTaxWithheldByPayerOfThirdPartySickPay.Size = New System.Drawing.Size(370, 15)
        Me.IncomeTaxWithheldByPayerOfThirdPartySickPay.TabIndex = 24
        '
        'HIREExemptWagesAndTips
        '
        Me.HIREExemptWagesAndTips.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.HIREExemptWagesAndTips.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.HIREExemptWagesAndTips.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.HIREExemptWagesAndTips.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HIREExemptWagesAndTips.ForeColor = System.Drawing.Color.Blue
        Me.HIREExemptWagesAndTips.Location = New System.Drawing.Point(537, 255)
        Me.HIREExemptWagesAndTips.Name = "HIREExemptWagesAndTips"
        Me.HIREExemptWagesAndTips.Size = New System.Drawing.Size(180, 15)
        Me.HIREExemptWagesAndTips.TabIndex = 23
        '
        'ForThirdPartySickPayUseOnly
        '
        Me.ForThirdPartySickPayUseOnly.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ForThirdPartySickPayUseOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ForThirdPartySickPayUseOnly.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ForThirdPartySickPayUseOnly.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForThirdPartySickPayUseOnly.ForeColor = System.Drawing.Color.Blue
        Me.ForThirdPartySickPayUseOnly.Location = New System.Drawing.Point(343, 255)
        Me.ForThirdPartySickPayUseOnly.Name = "ForThirdPartySickPayUseOnly"
        Me.ForThirdPartySickPayUseOnly.Size = New System.Drawing.Size(169, 15)
        Me.ForThirdPartySickPayUseOnly.TabIndex = 23
        '
        'FilerFax
        '
        Me.FilerFax.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FilerFax.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.FilerFax.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FilerFax.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FilerFax.ForeColor = System.Drawing.Color.Blue
        Me.FilerFax.Location = New System.Drawing.Point(332, 442)
        Me.FilerFax.Name = "FilerFax"
        Me.FilerFax.ReadOnly = True
        Me.FilerFax.Size = New System.Drawing.Size(180, 15)
        Me.FilerFax.TabIndex = 43
        '
        'FilerTelephone
        '
        Me.FilerTelephone.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FilerTelephone.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.FilerTelephone.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FilerTelephone.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FilerTelephone.ForeColor = System.Drawing.Color.Blue
        Me.FilerTelephone.Location = New System.Drawing.Point(332, 411)
        Me.FilerTelephone.Name = "FilerTelephone"
        Me.FilerTelephone.ReadOnly = True
        Me.FilerTelephone.Size = New System.Drawing.Size(180, 15)
        Me.FilerTelephone.TabIndex = 42
        '
        'LocalWagesTips
        '
        Me.LocalWagesTips.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LocalWagesTips.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.LocalWagesTips.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.LocalWagesTips.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LocalWagesTips.ForeColor = System.Drawing.Color.Blue
        Me.LocalWagesTips.Location = New System.Drawing.Point(334, 379)
        Me.LocalWagesTips.Name = "LocalWagesTips"
        Me.LocalWagesTips.Size = New System.Drawing.Size(178, 15)
        Me.LocalWagesTips.TabIndex = 27
        Me.LocalWagesTips.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'StateWagesTips
        '
        Me.StateWagesTips.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.StateWagesTips.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.StateWagesTips.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.StateWagesTips.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StateWagesTips.ForeColor = System.Drawing.Color.Blue
        Me.StateWagesTips.Location = New System.Drawing.Point(334, 348)
        Me.StateWagesTips.Name = "StateWagesTips"
        Me.StateWagesTips.Size = New System.Drawing.Size(178, 15)
        Me.StateWagesTips.TabIndex = 25
        Me.StateWagesTips.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ControlNumber
        '
        Me.ControlNumber.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ControlNumber.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ControlNumber.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ControlNumber.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ControlNumber.ForeColor = System.Drawing.Color.Blue
        Me.ControlNumber.Location = New System.Drawing.Point(106, -8)
        Me.ControlNumber.Name = "ControlNumber"
        Me.ControlNumber.Size = New System.Drawing.Size(111, 15)
        Me.ControlNumber.TabIndex = 0
        '
        'TotalNumberOfFormsW2
        '
        Me.TotalNumberOfFormsW2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TotalNumberOfFormsW2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TotalNumberOfFormsW2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TotalNumberOfFormsW2.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalNumberOfFormsW2.ForeColor = System.Drawing.Color.Blue
        Me.TotalNumberOfFormsW2.Location = New System.Drawing.Point(31, 130)
        Me.TotalNumberOfFormsW2.Name = "TotalNumberOfFormsW2"
        Me.TotalNumberOfFormsW2.Size = New System.Drawing.Size(138, 15)
        Me.TotalNumberOfFormsW2.TabIndex = 9
        '
        'EstablishmentNumber
        '
        Me.EstablishmentNumber.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EstablishmentNumber.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.EstablishmentNumber.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.EstablishmentNumber.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EstablishmentNumber.ForeColor = System.Drawing.Color.Blue
        Me.EstablishmentNumber.Location = New System.Drawing.Point(175, 130)
        Me.EstablishmentNumber.Name = "EstablishmentNumber"
        Me.EstablishmentNumber.Size = New System.Drawing.Size(139, 15)
        Me.EstablishmentNumber.TabIndex = 10
        '
        'FilerIdentificationNumber
        '
        Me.FilerIdentificationNumber.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FilerIdentificationNumber.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.FilerIdentificationNumber.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FilerIdentificationNumber.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FilerIdentificationNumber.ForeColor = System.Drawing.Color.Blue
        Me.FilerIdentificationNumber.Location = New System.Drawing.Point(29, 161)
        Me.FilerIdentificationNumber.Name = "FilerIdentificationNumber"
        Me.FilerIdentificationNumber.ReadOnly = True
        Me.FilerIdentificationNumber.Size = New System.Drawing.Size(285, 15)
        Me.FilerIdentificationNumber.TabIndex = 32
        '
        'OtherEINUsedThisYear
        '
        Me.OtherEINUsedThisYear.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.OtherEINUsedThisYear.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.OtherEINUsedThisYear.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.OtherEINUsedThisYear.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OtherEINUsedThisYear.ForeColor = System.Drawing.Color.Blue
        Me.OtherEINUsedThisYear.Location = New System.Drawing.Point(24, 317)
        Me.OtherEINUsedThisYear.Name = "OtherEINUsedThisYear"
        Me.OtherEINUsedThisYear.ReadOnly = True
        Me.OtherEINUsedThisYear.Size = New System.Drawing.Size(295, 15)
        Me.OtherEINUsedThisYear.TabIndex = 37
        '
        'FilerStateID
        '
        Me.FilerStateID.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FilerStateID.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.FilerStateID.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FilerStateID.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FilerStateID.ForeColor = System.Drawing.Color.Blue
        Me.FilerStateID.Location = New System.Drawing.Point(83, 348)
        Me.FilerStateID.Name = "FilerStateID"
        Me.FilerStateID.ReadOnly = True
        Me.FilerStateID.Size = New System.Drawing.Size(231, 15)
        Me.FilerStateID.TabIndex = 39
        '
        'FilerState
        '
        Me.FilerState.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FilerState.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.FilerState.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FilerState.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FilerState.ForeColor = System.Drawing.Color.Blue
        Me.FilerState.Location = New System.Drawing.Point(32, 348)
        Me.FilerState.MaxLength = 2
        Me.FilerState.Name = "FilerState"
        Me.FilerState.ReadOnly = True
        Me.FilerState.Size = New System.Drawing.Size(38, 15)
        Me.FilerState.TabIndex = 38
        '
        'ContactPerson
        '
        Me.ContactPerson.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ContactPerson.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ContactPerson.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ContactPerson.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ContactPerson.ForeColor = System.Drawing.Color.Blue
        Me.ContactPerson.Location = New System.Drawing.Point(32, 411)
        Me.ContactPerson.Name = "ContactPerson"
        Me.ContactPerson.ReadOnly = True
        Me.ContactPerson.Size = New System.Drawing.Size(287, 15)
        Me.ContactPerson.TabIndex = 37
        '
        'Signature
        '
        Me.Signature.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Signature.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Signature.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Signature.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Signature.ForeColor = System.Drawing.Color.Blue
        Me.Signature.Location = New System.Drawing.Point(83, 463)
        Me.Signature.Name = "Signature"
        Me.Signature.Size = New System.Drawing.Size(236, 15)
        Me.Signature.TabIndex = 29
        '
        'DateOfPrepare
        '
        Me.DateOfPrepare.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DateOfPrepare.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.DateOfPrepare.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DateOfPrepare.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateOfPrepare.ForeColor = System.Drawing.Color.Blue
        Me.DateOfPrepare.Location = New System.Drawing.Point(625, 463)
        Me.DateOfPrepare.Name = "DateOfPrepare"
        Me.DateOfPrepare.Size = New System.Drawing.Size(91, 15)
        Me.DateOfPrepare.TabIndex = 31
        '
        'Title
        '
        Me.Title.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Title.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Title.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Title.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Title.ForeColor = System.Drawing.Color.Blue
        Me.Title.Location = New System.Drawing.Point(371, 463)
        Me.Title.Name = "Title"
        Me.Title.Size = New System.Drawing.Size(208, 15)
        Me.Title.TabIndex = 30
        '
        'FilerEmail
        '
        Me.FilerEmail.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FilerEmail.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.FilerEmail.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FilerEmail.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FilerEmail.ForeColor = System.Drawing.Color.Blue
        Me.FilerEmail.Location = New System.Drawing.Point(32, 442)
        Me.FilerEmail.Name = "FilerEmail"
        Me.FilerEmail.ReadOnly = True
        Me.FilerEmail.Size = New System.Drawing.Size(287, 15)
        Me.FilerEmail.TabIndex = 41
        '
        'FilerName
        '
        Me.FilerName.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FilerName.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.FilerName.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FilerName.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FilerName.ForeColor = System.Drawing.Color.Blue
        Me.FilerName.Location = New System.Drawing.Point(35, 192)
        Me.FilerName.Name = "FilerName"
        Me.FilerName.ReadOnly = True
        Me.FilerName.Size = New System.Drawing.Size(282, 15)
        Me.FilerName.TabIndex = 33
        '
        'FilerCityStateZipcode
        '
        Me.FilerCityStateZipcode.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FilerCityStateZipcode.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.FilerCityStateZipcode.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FilerCityStateZipcode.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FilerCityStateZipcode.ForeColor = System.Drawing.Color.Blue
        Me.FilerCityStateZipcode.Location = New System.Drawing.Point(27, 259)
        Me.FilerCityStateZipcode.Name = "FilerCityStateZipcode"
        Me.FilerCityStateZipcode.ReadOnly = True
        Me.FilerCityStateZipcode.Size = New System.Drawing.Size(290, 15)
        Me.FilerCityStateZipcode.TabIndex = 36
        '
        'FilerStreetAddress1
        '
        Me.FilerStreetAddress1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FilerStreetAddress1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.FilerStreetAddress1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FilerStreetAddress1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FilerStreetAddress1.ForeColor = System.Drawing.Color.Blue
        Me.FilerStreetAddress1.Location = New System.Drawing.Point(24, 244)
        Me.FilerStreetAddress1.Name = "FilerStreetAddress1"
        Me.FilerStreetAddress1.ReadOnly = True
        Me.FilerStreetAddress1.Size = New System.Drawing.Size(292, 15)
        Me.FilerStreetAddress1.TabIndex = 35
        '
        'FilerStreetAddress
        '
        Me.FilerStreetAddress.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FilerStreetAddress.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.FilerStreetAddress.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FilerStreetAddress.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FilerStreetAddress.ForeColor = System.Drawing.Color.Blue
        Me.FilerStreetAddress.Location = New System.Drawing.Point(28, 223)
        Me.FilerStreetAddress.Name = "FilerStreetAddress"
        Me.FilerStreetAddress.ReadOnly = True
        Me.FilerStreetAddress.Size = New System.Drawing.Size(290, 15)
        Me.FilerStreetAddress.TabIndex = 34
        '
        'KindOfPayerHshldemp
        '
        Me.KindOfPayerHshldemp.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.KindOfPayerHshldemp.BackColor = System.Drawing.Color.White
        Me.KindOfPayerHshldemp.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.KindOfPayerHshldemp.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.KindOfPayerHshldemp.Font = New System.Drawing.Font("Courier New", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(163, Byte))
        Me.KindOfPayerHshldemp.ForeColor = System.Drawing.Color.Blue
        Me.KindOfPayerHshldemp.Location = New System.Drawing.Point(170, 99)
        Me.KindOfPayerHshldemp.MaxLength = 1
        Me.KindOfPayerHshldemp.Multiline = True
        Me.KindOfPayerHshldemp.Name = "KindOfPayerHshldemp"
        Me.KindOfPayerHshldemp.Size = New System.Drawing.Size(17, 17)
        Me.KindOfPayerHshldemp.TabIndex = 6
        Me.KindOfPayerHshldemp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'KindOfPayerMedicareGovtEmp
        '
        Me.KindOfPayerMedicareGovtEmp.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.KindOfPayerMedicareGovtEmp.BackColor = System.Drawing.Color.White
        Me.KindOfPayerMedicareGovtEmp.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.KindOfPayerMedicareGovtEmp.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.KindOfPayerMedicareGovtEmp.Font = New System.Drawing.Font("Courier New", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(163, Byte))
        Me.KindOfPayerMedicareGovtEmp.ForeColor = System.Drawing.Color.Blue
        Me.KindOfPayerMedicareGovtEmp.Location = New System.Drawing.Point(215, 99)
        Me.KindOfPayerMedicareGovtEmp.MaxLength = 1
        Me.KindOfPayerMedicareGovtEmp.Multiline = True
        Me.KindOfPayerMedicareGovtEmp.Name = "KindOfPayerMedicareGovtEmp"
        Me.KindOfPayerMedicareGovtEmp.Size = New System.Drawing.Size(17, 17)
        Me.KindOfPayerMedicareGovtEmp.TabIndex = 7
        Me.KindOfPayerMedicareGovtEmp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'KindOfPayerThirdPartySickpay
        '
        Me.KindOfPayerThirdPartySickpay.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.KindOfPayerThirdPartySickpay.BackColor = System.Drawing.Color.White
        Me.KindOfPayerThirdPartySickpay.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.KindOfPayerThirdPartySickpay.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.KindOfPayerThirdPartySickpay.Font = New System.Drawing.Font("Courier New", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(163, Byte))
        Me.KindOfPayerThirdPartySickpay.ForeColor = System.Drawing.Color.Blue
        Me.KindOfPayerThirdPartySickpay.Location = New System.Drawing.Point(272, 98)
        Me.KindOfPayerThirdPartySickpay.MaxLength = 1
        Me.KindOfPayerThirdPartySickpay.Multiline = True
        Me.KindOfPayerThirdPartySickpay.Name = "KindOfPayerThirdPartySickpay"
        Me.KindOfPayerThirdPartySickpay.Size = New System.Drawing.Size(17, 17)
        Me.KindOfPayerThirdPartySickpay.TabIndex = 8
        Me.KindOfPayerThirdPartySickpay.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'KindOfPayer944
        '
        Me.KindOfPayer944.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.KindOfPayer944.BackColor = System.Drawing.Color.White
        Me.KindOfPayer944.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.KindOfPayer944.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.KindOfPayer944.Font = New System.Drawing.Font("Courier New", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(163, Byte))
        Me.KindOfPayer944.ForeColor = System.Drawing.Color.Blue
        Me.KindOfPayer944.Location = New System.Drawing.Point(272, 66)
        Me.KindOfPayer944.MaxLength = 1
        Me.KindOfPayer944.Multiline = True
        Me.KindOfPayer944.Name = "KindOfPayer944"
        Me.KindOfPayer944.Size = New System.Drawing.Size(17, 17)
        Me.KindOfPayer944.TabIndex = 4
        Me.KindOfPayer944.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'KindOfPayer943
        '
        Me.KindOfPayer943.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.KindOfPayer943.BackColor = System.Drawing.Color.White
        Me.KindOfPayer943.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.KindOfPayer943.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.KindOfPayer943.Font = New System.Drawing.Font("Courier New", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(163, Byte))
        Me.KindOfPayer943.ForeColor = System.Drawing.Color.Blue
        Me.KindOfPayer943.Location = New System.Drawing.Point(215, 66)
        Me.KindOfPayer943.MaxLength = 1
        Me.KindOfPayer943.Multiline = True
        Me.KindOfPayer943.Name = "KindOfPayer943"
        Me.KindOfPayer943.Size = New System.Drawing.Size(17, 17)
        Me.KindOfPayer943.TabIndex = 3
        Me.KindOfPayer943.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'KindOfPayerMilitary
        '
        Me.KindOfPayerMilitary.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.KindOfPayerMilitary.BackColor = System.Drawing.Color.White
        Me.KindOfPayerMilitary.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.KindOfPayerMilitary.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.KindOfPayerMilitary.Font = New System.Drawing.Font("Courier New", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(163, Byte))
        Me.KindOfPayerMilitary.ForeColor = System.Drawing.Color.Blue
        Me.KindOfPayerMilitary.Location = New System.Drawing.Point(170, 66)
        Me.KindOfPayerMilitary.MaxLength = 1
        Me.KindOfPayerMilitary.Multiline = True
        Me.KindOfPayerMilitary.Name = "KindOfPayerMilitary"
        Me.KindOfPayerMilitary.Size = New System.Drawing.Size(17, 17)
        Me.KindOfPayerMilitary.TabIndex = 2
        Me.KindOfPayerMilitary.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'KindOfPayerCT1
        '
        Me.KindOfPayerCT1.BackColor = System.Drawing.Color.White
        Me.KindOfPayerCT1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.KindOfPayerCT1.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.KindOfPayerCT1.Font = New System.Drawing.Font("Courier New", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(163, Byte))
        Me.KindOfPayerCT1.ForeColor = System.Drawing.Color.Blue
        Me.KindOfPayerCT1.Location = New System.Drawing.Point(122, 99)
        Me.KindOfPayerCT1.MaxLength = 1
        Me.KindOfPayerCT1.Multiline = True
        Me.KindOfPayerCT1.Name = "KindOfPayerCT1"
        Me.KindOfPayerCT1.Size = New System.Drawing.Size(17, 17)
        Me.KindOfPayerCT1.TabIndex = 5
        Me.KindOfPayerCT1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'KindOfPayer941
        '
        Me.KindOfPayer941.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.KindOfPayer941.BackColor = System.Drawing.Color.White
        Me.KindOfPayer941.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.KindOfPayer941.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.KindOfPayer941.Font = New System.Drawing.Font("Courier New", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(163, Byte))
        Me.KindOfPayer941.ForeColor = System.Drawing.Color.Blue
        Me.KindOfPayer941.Location = New System.Drawing.Point(122, 66)
        Me.KindOfPayer941.MaxLength = 1
        Me.KindOfPayer941.Multiline = True
        Me.KindOfPayer941.Name = "KindOfPayer941"
        Me.KindOfPayer941.Size = New System.Drawing.Size(17, 17)
        Me.KindOfPayer941.TabIndex = 1
        Me.KindOfPayer941.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'FrmW3
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ClientSize = New System.Drawing.Size(740, 554)
        Me.Controls.Add(Me.bt_close)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Frame1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "FrmW3"
        Me.Text = "FrmW3"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Frame1.ResumeLayout(False)
        Me.Frame1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents IDFILER As System.Windows.Forms.TextBox
    Friend WithEvents EFILE As System.Windows.Forms.TextBox
    Friend WithEvents IDFORM As System.Windows.Forms.TextBox
    Friend WithEvents IncomeTaxWithheldByPayerOfThirdPartySickPay As System.Windows.Forms.TextBox
    Friend WithEvents ForThirdPartySickPayUseOnly As System.Windows.Forms.TextBox
    Friend WithEvents StateWagesTips As System.Windows.Forms.TextBox
    Friend WithEvents FilerIdentificationNumber As System.Windows.Forms.TextBox
    Friend WithEvents OtherEINUsedThisYear As System.Windows.Forms.TextBox
    Friend WithEvents bt_close As System.Windows.Forms.Button
    Friend WithEvents FilerEmail As System.Windows.Forms.TextBox
    Friend WithEvents FilerName As System.Windows.Forms.TextBox
    Friend WithEvents FilerCityStateZipcode As System.Windows.Forms.TextBox
    Friend WithEvents FilerStreetAddress1 As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents FilerStreetAddress As System.Windows.Forms.TextBox
    Friend WithEvents KindOfPayer941 As System.Windows.Forms.TextBox
    Friend WithEvents closeform As System.Windows.Forms.Button
    Friend WithEvents Reset As System.Windows.Forms.Button
    Friend WithEvents KindOfPayerCT1 As System.Windows.Forms.TextBox
    Friend WithEvents Save As System.Windows.Forms.Button
    Friend WithEvents Frame1 As System.Windows.Forms.GroupBox
    Friend WithEvents FilerStateID As System.Windows.Forms.TextBox
    Friend WithEvents FilerState As System.Windows.Forms.TextBox
    Friend WithEvents ContactPerson As System.Windows.Forms.TextBox
    Friend WithEvents LocalWagesTips As System.Windows.Forms.TextBox
    Friend WithEvents FilerFax As System.Windows.Forms.TextBox
    Friend WithEvents FilerTelephone As System.Windows.Forms.TextBox
    Friend WithEvents NonqualifiedPlans As System.Windows.Forms.TextBox
    Friend WithEvents AdvanceEICPayment As System.Windows.Forms.TextBox
    Friend WithEvents LocalIncometax As System.Windows.Forms.TextBox
    Friend WithEvents StateIncomeTax As System.Windows.Forms.TextBox
    Friend WithEvents DependentCareBenefits As System.Windows.Forms.TextBox
    Friend WithEvents AllocatedTips As System.Windows.Forms.TextBox
    Friend WithEvents MedicareTaxWithheld As System.Windows.Forms.TextBox
    Friend WithEvents FederalIncomeTaxWithheld As System.Windows.Forms.TextBox
    Friend WithEvents SocialSecurityTips As System.Windows.Forms.TextBox
    Friend WithEvents MedicareWagesAndTips As System.Windows.Forms.TextBox
    Friend WithEvents SocialSecurityWages As System.Windows.Forms.TextBox
    Friend WithEvents WagesTipsOtherCompensation As System.Windows.Forms.TextBox
    Friend WithEvents KindOfPayerHshldemp As System.Windows.Forms.TextBox
    Friend WithEvents KindOfPayerMedicareGovtEmp As System.Windows.Forms.TextBox
    Friend WithEvents KindOfPayerThirdPartySickpay As System.Windows.Forms.TextBox
    Friend WithEvents KindOfPayer944 As System.Windows.Forms.TextBox
    Friend WithEvents KindOfPayer943 As System.Windows.Forms.TextBox
    Friend WithEvents KindOfPayerMilitary As System.Windows.Forms.TextBox
    Friend WithEvents ControlNumber As System.Windows.Forms.TextBox
    Friend WithEvents EstablishmentNumber As System.Windows.Forms.TextBox
    Friend WithEvents Signature As System.Windows.Forms.TextBox
    Friend WithEvents DateOfPrepare As System.Windows.Forms.TextBox
    Friend WithEvents Title As System.Windows.Forms.TextBox
    Friend WithEvents TotalNumberOfFormsW2 As System.Windows.Forms.TextBox
    Friend WithEvents SocialSecurityTaxWithheld As System.Windows.Forms.TextBox
    Friend WithEvents recalculate As System.Windows.Forms.Button
    Friend WithEvents DeferredCompensation As System.Windows.Forms.TextBox
    Friend WithEvents HIREExemptWagesAndTips As System.Windows.Forms.TextBox
End Class
