<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm1099SA
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub
	'Form overrides dispose to clean up the component list.
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		Try
			If Disposing AndAlso components IsNot Nothing Then
				components.Dispose()
			End If
		Finally
			MyBase.Dispose(Disposing)
		End Try
	End Sub
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	Friend WithEvents bt_close As System.Windows.Forms.Button
	Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
	Friend WithEvents closeform As System.Windows.Forms.Button
	Friend WithEvents FilerIdentificationNumber As System.Windows.Forms.TextBox
	Friend WithEvents Reset As System.Windows.Forms.Button
	Friend WithEvents Save As System.Windows.Forms.Button
	Friend WithEvents DistributionCode As System.Windows.Forms.TextBox
	Friend WithEvents GrossDistribution As System.Windows.Forms.TextBox
	Friend WithEvents RecipientStreetAddress As System.Windows.Forms.TextBox
	Friend WithEvents RecipientSocialSecurityNumber As System.Windows.Forms.TextBox
	Friend WithEvents Frame1 As System.Windows.Forms.GroupBox
	Friend WithEvents RecipientName1 As System.Windows.Forms.TextBox
	Friend WithEvents RecipientName As System.Windows.Forms.TextBox
	Friend WithEvents AccountNumber As System.Windows.Forms.TextBox
	Friend WithEvents RecipientCityStateZipcode As System.Windows.Forms.TextBox
	Friend WithEvents FilerName As System.Windows.Forms.TextBox
	Friend WithEvents FilerTelephone As System.Windows.Forms.TextBox
	Friend WithEvents FilerCityStateZipcode As System.Windows.Forms.TextBox
	Friend WithEvents FilerStreetAddress1 As System.Windows.Forms.TextBox
	Friend WithEvents FilerStreetAddress As System.Windows.Forms.TextBox
	Friend WithEvents IDRECIPIENT As System.Windows.Forms.TextBox
	Friend WithEvents IDFILER As System.Windows.Forms.TextBox
	Friend WithEvents Corrected As System.Windows.Forms.TextBox
	Friend WithEvents HSA As System.Windows.Forms.TextBox
	Friend WithEvents Void As System.Windows.Forms.TextBox
	Friend WithEvents EFILE As System.Windows.Forms.TextBox
	Friend WithEvents IDFORM As System.Windows.Forms.TextBox
	Friend WithEvents MAMSA As System.Windows.Forms.TextBox
	Friend WithEvents ArcherMSA As System.Windows.Forms.TextBox
	Friend WithEvents FmvOnDateOfDeath As System.Windows.Forms.TextBox
	Friend WithEvents EarningsOnExcessCont As System.Windows.Forms.TextBox
	Friend WithEvents LabelCurrentYear As System.Windows.Forms.Label
	Friend WithEvents Frame1_1 As System.Windows.Forms.GroupBox
	Friend WithEvents Label1 As System.Windows.Forms.Label
	Friend WithEvents FilerIdentificationNumber_1 As System.Windows.Forms.TextBox
	Friend WithEvents DistributionCode_1 As System.Windows.Forms.TextBox
	Friend WithEvents FmvOnDateOfDeath_1 As System.Windows.Forms.TextBox
	Friend WithEvents EarningsOnExcessCont_1 As System.Windows.Forms.TextBox
	Friend WithEvents GrossDistribution_1 As System.Windows.Forms.TextBox
	Friend WithEvents RecipientSocialSecurityNumber_1 As System.Windows.Forms.TextBox
	Friend WithEvents RecipientStreetAddress_1 As System.Windows.Forms.TextBox
	Friend WithEvents RecipientName1_1 As System.Windows.Forms.TextBox
	Friend WithEvents RecipientName_1 As System.Windows.Forms.TextBox
	Friend WithEvents AccountNumber_1 As System.Windows.Forms.TextBox
	Friend WithEvents RecipientCityStateZipcode_1 As System.Windows.Forms.TextBox
	Friend WithEvents FilerName_1 As System.Windows.Forms.TextBox
	Friend WithEvents FilerTelephone_1 As System.Windows.Forms.TextBox
	Friend WithEvents FilerCityStateZipcode_1 As System.Windows.Forms.TextBox
	Friend WithEvents FilerStreetAddress1_1 As System.Windows.Forms.TextBox
	Friend WithEvents FilerStreetAddress_1 As System.Windows.Forms.TextBox
	Friend WithEvents IDRECIPIENT_1 As System.Windows.Forms.TextBox
	Friend WithEvents IDFILER_1 As System.Windows.Forms.TextBox
	Friend WithEvents Corrected_1 As System.Windows.Forms.TextBox
	Friend WithEvents MAMSA_1 As System.Windows.Forms.TextBox
	Friend WithEvents ArcherMSA_1 As System.Windows.Forms.TextBox
	Friend WithEvents HSA_1 As System.Windows.Forms.TextBox
	Friend WithEvents Void_1 As System.Windows.Forms.TextBox
	Friend WithEvents EFILE_1 As System.Windows.Forms.TextBox
	Friend WithEvents IDFORM_1 As System.Windows.Forms.TextBox
	Friend WithEvents Frame1_2 As System.Windows.Forms.GroupBox
	Friend WithEvents Label2 As System.Windows.Forms.Label
	Friend WithEvents FilerIdentificationNumber_2 As System.Windows.Forms.TextBox
	Friend WithEvents DistributionCode_2 As System.Windows.Forms.TextBox
	Friend WithEvents FmvOnDateOfDeath_2 As System.Windows.Forms.TextBox
	Friend WithEvents EarningsOnExcessCont_2 As System.Windows.Forms.TextBox
	Friend WithEvents GrossDistribution_2 As System.Windows.Forms.TextBox
	Friend WithEvents RecipientSocialSecurityNumber_2 As System.Windows.Forms.TextBox
	Friend WithEvents RecipientStreetAddress_2 As System.Windows.Forms.TextBox
	Friend WithEvents RecipientName1_2 As System.Windows.Forms.TextBox
	Friend WithEvents RecipientName_2 As System.Windows.Forms.TextBox
	Friend WithEvents AccountNumber_2 As System.Windows.Forms.TextBox
	Friend WithEvents RecipientCityStateZipcode_2 As System.Windows.Forms.TextBox
	Friend WithEvents FilerName_2 As System.Windows.Forms.TextBox
	Friend WithEvents FilerTelephone_2 As System.Windows.Forms.TextBox
	Friend WithEvents FilerCityStateZipcode_2 As System.Windows.Forms.TextBox
	Friend WithEvents FilerStreetAddress1_2 As System.Windows.Forms.TextBox
	Friend WithEvents FilerStreetAddress_2 As System.Windows.Forms.TextBox
	Friend WithEvents IDRECIPIENT_2 As System.Windows.Forms.TextBox
	Friend WithEvents IDFILER_2 As System.Windows.Forms.TextBox
	Friend WithEvents Corrected_2 As System.Windows.Forms.TextBox
	Friend WithEvents MAMSA_2 As System.Windows.Forms.TextBox
	Friend WithEvents ArcherMSA_2 As System.Windows.Forms.TextBox
	Friend WithEvents HSA_2 As System.Windows.Forms.TextBox
	Friend WithEvents Void_2 As System.Windows.Forms.TextBox
	Friend WithEvents EFILE_2 As System.Windows.Forms.TextBox
	Friend WithEvents IDFORM_2 As System.Windows.Forms.TextBox
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Frm1099SA))
		Me.bt_close = New System.Windows.Forms.Button()
		Me.PictureBox1 = New System.Windows.Forms.PictureBox()
		Me.closeform = New System.Windows.Forms.Button()
		Me.Reset = New System.Windows.Forms.Button()
		Me.Save = New System.Windows.Forms.Button()
		Me.Frame1 = New System.Windows.Forms.GroupBox()
		Me.LabelCurrentYear = New System.Windows.Forms.Label()
		Me.FilerIdentificationNumber = New System.Windows.Forms.TextBox()
		Me.DistributionCode = New System.Windows.Forms.TextBox()
		Me.FmvOnDateOfDeath = New System.Windows.Forms.TextBox()
		Me.EarningsOnExcessCont = New System.Windows.Forms.TextBox()
		Me.GrossDistribution = New System.Windows.Forms.TextBox()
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
		Me.MAMSA = New System.Windows.Forms.TextBox()
		Me.ArcherMSA = New System.Windows.Forms.TextBox()
		Me.HSA = New System.Windows.Forms.TextBox()
		Me.Void = New System.Windows.Forms.TextBox()
		Me.EFILE = New System.Windows.Forms.TextBox()
		Me.IDFORM = New System.Windows.Forms.TextBox()
		Me.Frame1_1 = New System.Windows.Forms.GroupBox()
		Me.Label1 = New System.Windows.Forms.Label()
		Me.FilerIdentificationNumber_1 = New System.Windows.Forms.TextBox()
		Me.DistributionCode_1 = New System.Windows.Forms.TextBox()
		Me.FmvOnDateOfDeath_1 = New System.Windows.Forms.TextBox()
		Me.EarningsOnExcessCont_1 = New System.Windows.Forms.TextBox()
		Me.GrossDistribution_1 = New System.Windows.Forms.TextBox()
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
		Me.MAMSA_1 = New System.Windows.Forms.TextBox()
		Me.ArcherMSA_1 = New System.Windows.Forms.TextBox()
		Me.HSA_1 = New System.Windows.Forms.TextBox()
		Me.Void_1 = New System.Windows.Forms.TextBox()
		Me.EFILE_1 = New System.Windows.Forms.TextBox()
		Me.IDFORM_1 = New System.Windows.Forms.TextBox()
		Me.Frame1_2 = New System.Windows.Forms.GroupBox()
		Me.Label2 = New System.Windows.Forms.Label()
		Me.FilerIdentificationNumber_2 = New System.Windows.Forms.TextBox()
		Me.DistributionCode_2 = New System.Windows.Forms.TextBox()
		Me.FmvOnDateOfDeath_2 = New System.Windows.Forms.TextBox()
		Me.EarningsOnExcessCont_2 = New System.Windows.Forms.TextBox()
		Me.GrossDistribution_2 = New System.Windows.Forms.TextBox()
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
		Me.MAMSA_2 = New System.Windows.Forms.TextBox()
		Me.ArcherMSA_2 = New System.Windows.Forms.TextBox()
		Me.HSA_2 = New System.Windows.Forms.TextBox()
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
		Me.bt_close.Location = New System.Drawing.Point(710, 0)
		Me.bt_close.Name = "bt_close"
		Me.bt_close.Size = New System.Drawing.Size(29, 28)
		Me.bt_close.TabIndex = 29
		Me.bt_close.UseVisualStyleBackColor = False
		'
		'PictureBox1
		'
		Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
		Me.PictureBox1.Location = New System.Drawing.Point(-1, 0)
		Me.PictureBox1.Name = "PictureBox1"
		Me.PictureBox1.Size = New System.Drawing.Size(740, 28)
		Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
		Me.PictureBox1.TabIndex = 79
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
		Me.closeform.Location = New System.Drawing.Point(480, 364)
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
		Me.Reset.Location = New System.Drawing.Point(335, 364)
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
		Me.Save.Location = New System.Drawing.Point(199, 364)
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
		Me.Frame1.Controls.Add(Me.DistributionCode)
		Me.Frame1.Controls.Add(Me.FmvOnDateOfDeath)
		Me.Frame1.Controls.Add(Me.EarningsOnExcessCont)
		Me.Frame1.Controls.Add(Me.GrossDistribution)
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
		Me.Frame1.Controls.Add(Me.MAMSA)
		Me.Frame1.Controls.Add(Me.ArcherMSA)
		Me.Frame1.Controls.Add(Me.HSA)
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
		Me.LabelCurrentYear.Location = New System.Drawing.Point(495, 52)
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
		Me.FilerIdentificationNumber.Location = New System.Drawing.Point(15, 137)
		Me.FilerIdentificationNumber.Name = "FilerIdentificationNumber"
		Me.FilerIdentificationNumber.ReadOnly = True
		Me.FilerIdentificationNumber.Size = New System.Drawing.Size(163, 17)
		Me.FilerIdentificationNumber.TabIndex = 20
		'
		'DistributionCode
		'
		Me.DistributionCode.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.DistributionCode.BackColor = System.Drawing.Color.Gainsboro
		Me.DistributionCode.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.DistributionCode.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.DistributionCode.ForeColor = System.Drawing.Color.Blue
		Me.DistributionCode.Location = New System.Drawing.Point(448, 185)
		Me.DistributionCode.MaxLength = 1
		Me.DistributionCode.Name = "DistributionCode"
		Me.DistributionCode.Size = New System.Drawing.Size(32, 15)
		Me.DistributionCode.TabIndex = 4
		'
		'FmvOnDateOfDeath
		'
		Me.FmvOnDateOfDeath.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.FmvOnDateOfDeath.BackColor = System.Drawing.Color.Gainsboro
		Me.FmvOnDateOfDeath.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.FmvOnDateOfDeath.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.FmvOnDateOfDeath.ForeColor = System.Drawing.Color.Blue
		Me.FmvOnDateOfDeath.Location = New System.Drawing.Point(508, 186)
		Me.FmvOnDateOfDeath.Name = "FmvOnDateOfDeath"
		Me.FmvOnDateOfDeath.Size = New System.Drawing.Size(109, 17)
		Me.FmvOnDateOfDeath.TabIndex = 5
		Me.FmvOnDateOfDeath.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'EarningsOnExcessCont
		'
		Me.EarningsOnExcessCont.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.EarningsOnExcessCont.BackColor = System.Drawing.Color.Gainsboro
		Me.EarningsOnExcessCont.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.EarningsOnExcessCont.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.EarningsOnExcessCont.ForeColor = System.Drawing.Color.Blue
		Me.EarningsOnExcessCont.Location = New System.Drawing.Point(508, 138)
		Me.EarningsOnExcessCont.Name = "EarningsOnExcessCont"
		Me.EarningsOnExcessCont.Size = New System.Drawing.Size(109, 17)
		Me.EarningsOnExcessCont.TabIndex = 3
		Me.EarningsOnExcessCont.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'GrossDistribution
		'
		Me.GrossDistribution.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.GrossDistribution.BackColor = System.Drawing.Color.Gainsboro
		Me.GrossDistribution.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.GrossDistribution.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GrossDistribution.ForeColor = System.Drawing.Color.Blue
		Me.GrossDistribution.Location = New System.Drawing.Point(371, 138)
		Me.GrossDistribution.Name = "GrossDistribution"
		Me.GrossDistribution.Size = New System.Drawing.Size(109, 17)
		Me.GrossDistribution.TabIndex = 2
		Me.GrossDistribution.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'RecipientSocialSecurityNumber
		'
		Me.RecipientSocialSecurityNumber.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.RecipientSocialSecurityNumber.BackColor = System.Drawing.Color.Gainsboro
		Me.RecipientSocialSecurityNumber.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.RecipientSocialSecurityNumber.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.RecipientSocialSecurityNumber.ForeColor = System.Drawing.Color.Blue
		Me.RecipientSocialSecurityNumber.Location = New System.Drawing.Point(183, 137)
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
		Me.RecipientStreetAddress.Location = New System.Drawing.Point(17, 219)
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
		Me.RecipientName1.Location = New System.Drawing.Point(17, 186)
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
		Me.RecipientName.Location = New System.Drawing.Point(17, 170)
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
		Me.AccountNumber.Location = New System.Drawing.Point(17, 284)
		Me.AccountNumber.Name = "AccountNumber"
		Me.AccountNumber.Size = New System.Drawing.Size(325, 17)
		Me.AccountNumber.TabIndex = 9
		'
		'RecipientCityStateZipcode
		'
		Me.RecipientCityStateZipcode.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.RecipientCityStateZipcode.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.RecipientCityStateZipcode.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.RecipientCityStateZipcode.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.RecipientCityStateZipcode.ForeColor = System.Drawing.Color.Blue
		Me.RecipientCityStateZipcode.Location = New System.Drawing.Point(17, 251)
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
		Me.FilerName.Location = New System.Drawing.Point(18, 37)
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
		Me.FilerTelephone.Location = New System.Drawing.Point(19, 105)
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
		Me.FilerCityStateZipcode.Location = New System.Drawing.Point(19, 88)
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
		Me.FilerStreetAddress1.Location = New System.Drawing.Point(18, 71)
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
		Me.FilerStreetAddress.Location = New System.Drawing.Point(18, 54)
		Me.FilerStreetAddress.Name = "FilerStreetAddress"
		Me.FilerStreetAddress.ReadOnly = True
		Me.FilerStreetAddress.Size = New System.Drawing.Size(323, 17)
		Me.FilerStreetAddress.TabIndex = 16
		'
		'IDRECIPIENT
		'
		Me.IDRECIPIENT.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.IDRECIPIENT.ForeColor = System.Drawing.Color.Blue
		Me.IDRECIPIENT.Location = New System.Drawing.Point(709, 12)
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
		Me.IDFILER.Location = New System.Drawing.Point(709, 12)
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
		Me.Corrected.Font = New System.Drawing.Font("Courier New", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(163, Byte))
		Me.Corrected.ForeColor = System.Drawing.Color.Blue
		Me.Corrected.Location = New System.Drawing.Point(276, 4)
		Me.Corrected.MaxLength = 1
		Me.Corrected.Multiline = True
		Me.Corrected.Name = "Corrected"
		Me.Corrected.Size = New System.Drawing.Size(20, 20)
		Me.Corrected.TabIndex = 1
		Me.Corrected.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'MAMSA
		'
		Me.MAMSA.BackColor = System.Drawing.SystemColors.ControlLightLight
		Me.MAMSA.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
		Me.MAMSA.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.MAMSA.ForeColor = System.Drawing.Color.Blue
		Me.MAMSA.Location = New System.Drawing.Point(413, 248)
		Me.MAMSA.MaxLength = 1
		Me.MAMSA.Multiline = True
		Me.MAMSA.Name = "MAMSA"
		Me.MAMSA.Size = New System.Drawing.Size(20, 20)
		Me.MAMSA.TabIndex = 8
		Me.MAMSA.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'ArcherMSA
		'
		Me.ArcherMSA.BackColor = System.Drawing.SystemColors.ControlLightLight
		Me.ArcherMSA.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
		Me.ArcherMSA.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ArcherMSA.ForeColor = System.Drawing.Color.Blue
		Me.ArcherMSA.Location = New System.Drawing.Point(413, 226)
		Me.ArcherMSA.MaxLength = 1
		Me.ArcherMSA.Multiline = True
		Me.ArcherMSA.Name = "ArcherMSA"
		Me.ArcherMSA.Size = New System.Drawing.Size(20, 20)
		Me.ArcherMSA.TabIndex = 7
		Me.ArcherMSA.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'HSA
		'
		Me.HSA.BackColor = System.Drawing.SystemColors.ControlLightLight
		Me.HSA.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
		Me.HSA.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.HSA.ForeColor = System.Drawing.Color.Blue
		Me.HSA.Location = New System.Drawing.Point(413, 205)
		Me.HSA.MaxLength = 1
		Me.HSA.Multiline = True
		Me.HSA.Name = "HSA"
		Me.HSA.Size = New System.Drawing.Size(20, 20)
		Me.HSA.TabIndex = 6
		Me.HSA.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'Void
		'
		Me.Void.BackColor = System.Drawing.SystemColors.ControlLightLight
		Me.Void.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
		Me.Void.Font = New System.Drawing.Font("Courier New", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(163, Byte))
		Me.Void.ForeColor = System.Drawing.Color.Blue
		Me.Void.Location = New System.Drawing.Point(198, 4)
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
		Me.EFILE.Location = New System.Drawing.Point(709, 12)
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
		Me.IDFORM.Location = New System.Drawing.Point(710, 12)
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
		Me.Frame1_1.Controls.Add(Me.DistributionCode_1)
		Me.Frame1_1.Controls.Add(Me.FmvOnDateOfDeath_1)
		Me.Frame1_1.Controls.Add(Me.EarningsOnExcessCont_1)
		Me.Frame1_1.Controls.Add(Me.GrossDistribution_1)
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
		Me.Frame1_1.Controls.Add(Me.MAMSA_1)
		Me.Frame1_1.Controls.Add(Me.ArcherMSA_1)
		Me.Frame1_1.Controls.Add(Me.HSA_1)
		Me.Frame1_1.Controls.Add(Me.Void_1)
		Me.Frame1_1.Controls.Add(Me.EFILE_1)
		Me.Frame1_1.Controls.Add(Me.IDFORM_1)
		Me.Frame1_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Frame1_1.Location = New System.Drawing.Point(0, 379)
		Me.Frame1_1.Name = "Frame1_1"
		Me.Frame1_1.Size = New System.Drawing.Size(740, 332)
		Me.Frame1_1.TabIndex = 80
		Me.Frame1_1.TabStop = False
		Me.Frame1_1.Visible = False
		'
		'Label1
		'
		Me.Label1.AutoSize = True
		Me.Label1.BackColor = System.Drawing.Color.Transparent
		Me.Label1.Font = New System.Drawing.Font("Times New Roman", 22.0!, System.Drawing.FontStyle.Bold)
		Me.Label1.ForeColor = System.Drawing.Color.Crimson
		Me.Label1.Location = New System.Drawing.Point(495, 52)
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
		Me.FilerIdentificationNumber_1.Location = New System.Drawing.Point(15, 137)
		Me.FilerIdentificationNumber_1.Name = "FilerIdentificationNumber_1"
		Me.FilerIdentificationNumber_1.ReadOnly = True
		Me.FilerIdentificationNumber_1.Size = New System.Drawing.Size(163, 15)
		Me.FilerIdentificationNumber_1.TabIndex = 20
		'
		'DistributionCode_1
		'
		Me.DistributionCode_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.DistributionCode_1.BackColor = System.Drawing.Color.Gainsboro
		Me.DistributionCode_1.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.DistributionCode_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.DistributionCode_1.ForeColor = System.Drawing.Color.Blue
		Me.DistributionCode_1.Location = New System.Drawing.Point(352, 169)
		Me.DistributionCode_1.Multiline = True
		Me.DistributionCode_1.Name = "DistributionCode_1"
		Me.DistributionCode_1.Size = New System.Drawing.Size(128, 31)
		Me.DistributionCode_1.TabIndex = 4
		'
		'FmvOnDateOfDeath_1
		'
		Me.FmvOnDateOfDeath_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.FmvOnDateOfDeath_1.BackColor = System.Drawing.Color.Gainsboro
		Me.FmvOnDateOfDeath_1.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.FmvOnDateOfDeath_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.FmvOnDateOfDeath_1.ForeColor = System.Drawing.Color.Blue
		Me.FmvOnDateOfDeath_1.Location = New System.Drawing.Point(508, 188)
		Me.FmvOnDateOfDeath_1.Name = "FmvOnDateOfDeath_1"
		Me.FmvOnDateOfDeath_1.Size = New System.Drawing.Size(109, 15)
		Me.FmvOnDateOfDeath_1.TabIndex = 5
		Me.FmvOnDateOfDeath_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'EarningsOnExcessCont_1
		'
		Me.EarningsOnExcessCont_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.EarningsOnExcessCont_1.BackColor = System.Drawing.Color.Gainsboro
		Me.EarningsOnExcessCont_1.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.EarningsOnExcessCont_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.EarningsOnExcessCont_1.ForeColor = System.Drawing.Color.Blue
		Me.EarningsOnExcessCont_1.Location = New System.Drawing.Point(508, 139)
		Me.EarningsOnExcessCont_1.Name = "EarningsOnExcessCont_1"
		Me.EarningsOnExcessCont_1.Size = New System.Drawing.Size(109, 15)
		Me.EarningsOnExcessCont_1.TabIndex = 3
		Me.EarningsOnExcessCont_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'GrossDistribution_1
		'
		Me.GrossDistribution_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.GrossDistribution_1.BackColor = System.Drawing.Color.Gainsboro
		Me.GrossDistribution_1.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.GrossDistribution_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GrossDistribution_1.ForeColor = System.Drawing.Color.Blue
		Me.GrossDistribution_1.Location = New System.Drawing.Point(371, 139)
		Me.GrossDistribution_1.Name = "GrossDistribution_1"
		Me.GrossDistribution_1.Size = New System.Drawing.Size(109, 15)
		Me.GrossDistribution_1.TabIndex = 2
		Me.GrossDistribution_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'RecipientSocialSecurityNumber_1
		'
		Me.RecipientSocialSecurityNumber_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.RecipientSocialSecurityNumber_1.BackColor = System.Drawing.Color.Gainsboro
		Me.RecipientSocialSecurityNumber_1.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.RecipientSocialSecurityNumber_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.RecipientSocialSecurityNumber_1.ForeColor = System.Drawing.Color.Blue
		Me.RecipientSocialSecurityNumber_1.Location = New System.Drawing.Point(183, 137)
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
		Me.RecipientStreetAddress_1.Location = New System.Drawing.Point(17, 221)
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
		Me.RecipientName1_1.Location = New System.Drawing.Point(17, 186)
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
		Me.RecipientName_1.Location = New System.Drawing.Point(17, 170)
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
		Me.AccountNumber_1.Location = New System.Drawing.Point(17, 286)
		Me.AccountNumber_1.Name = "AccountNumber_1"
		Me.AccountNumber_1.Size = New System.Drawing.Size(325, 15)
		Me.AccountNumber_1.TabIndex = 9
		'
		'RecipientCityStateZipcode_1
		'
		Me.RecipientCityStateZipcode_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.RecipientCityStateZipcode_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.RecipientCityStateZipcode_1.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.RecipientCityStateZipcode_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.RecipientCityStateZipcode_1.ForeColor = System.Drawing.Color.Blue
		Me.RecipientCityStateZipcode_1.Location = New System.Drawing.Point(17, 253)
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
		Me.FilerName_1.Location = New System.Drawing.Point(18, 40)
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
		Me.FilerTelephone_1.Location = New System.Drawing.Point(18, 104)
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
		Me.FilerCityStateZipcode_1.Location = New System.Drawing.Point(18, 88)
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
		Me.FilerStreetAddress1_1.Location = New System.Drawing.Point(18, 72)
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
		Me.FilerStreetAddress_1.Location = New System.Drawing.Point(18, 56)
		Me.FilerStreetAddress_1.Name = "FilerStreetAddress_1"
		Me.FilerStreetAddress_1.ReadOnly = True
		Me.FilerStreetAddress_1.Size = New System.Drawing.Size(323, 15)
		Me.FilerStreetAddress_1.TabIndex = 16
		'
		'IDRECIPIENT_1
		'
		Me.IDRECIPIENT_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.IDRECIPIENT_1.ForeColor = System.Drawing.Color.Blue
		Me.IDRECIPIENT_1.Location = New System.Drawing.Point(680, 12)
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
		Me.IDFILER_1.Location = New System.Drawing.Point(650, 12)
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
		Me.Corrected_1.Location = New System.Drawing.Point(276, 7)
		Me.Corrected_1.MaxLength = 1
		Me.Corrected_1.Multiline = True
		Me.Corrected_1.Name = "Corrected_1"
		Me.Corrected_1.Size = New System.Drawing.Size(16, 17)
		Me.Corrected_1.TabIndex = 1
		Me.Corrected_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'MAMSA_1
		'
		Me.MAMSA_1.BackColor = System.Drawing.SystemColors.ControlLightLight
		Me.MAMSA_1.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.MAMSA_1.ForeColor = System.Drawing.Color.Blue
		Me.MAMSA_1.Location = New System.Drawing.Point(413, 246)
		Me.MAMSA_1.Multiline = True
		Me.MAMSA_1.Name = "MAMSA_1"
		Me.MAMSA_1.Size = New System.Drawing.Size(20, 18)
		Me.MAMSA_1.TabIndex = 8
		Me.MAMSA_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'ArcherMSA_1
		'
		Me.ArcherMSA_1.BackColor = System.Drawing.SystemColors.ControlLightLight
		Me.ArcherMSA_1.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ArcherMSA_1.ForeColor = System.Drawing.Color.Blue
		Me.ArcherMSA_1.Location = New System.Drawing.Point(413, 226)
		Me.ArcherMSA_1.MaxLength = 1
		Me.ArcherMSA_1.Multiline = True
		Me.ArcherMSA_1.Name = "ArcherMSA_1"
		Me.ArcherMSA_1.Size = New System.Drawing.Size(20, 18)
		Me.ArcherMSA_1.TabIndex = 7
		Me.ArcherMSA_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'HSA_1
		'
		Me.HSA_1.BackColor = System.Drawing.SystemColors.ControlLightLight
		Me.HSA_1.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.HSA_1.ForeColor = System.Drawing.Color.Blue
		Me.HSA_1.Location = New System.Drawing.Point(413, 206)
		Me.HSA_1.MaxLength = 1
		Me.HSA_1.Multiline = True
		Me.HSA_1.Name = "HSA_1"
		Me.HSA_1.Size = New System.Drawing.Size(20, 18)
		Me.HSA_1.TabIndex = 6
		Me.HSA_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'Void_1
		'
		Me.Void_1.BackColor = System.Drawing.SystemColors.ControlLightLight
		Me.Void_1.Font = New System.Drawing.Font("Courier New", 7.87!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Void_1.ForeColor = System.Drawing.Color.Blue
		Me.Void_1.Location = New System.Drawing.Point(198, 7)
		Me.Void_1.MaxLength = 1
		Me.Void_1.Multiline = True
		Me.Void_1.Name = "Void_1"
		Me.Void_1.Size = New System.Drawing.Size(16, 17)
		Me.Void_1.TabIndex = 0
		Me.Void_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'EFILE_1
		'
		Me.EFILE_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.EFILE_1.ForeColor = System.Drawing.Color.Blue
		Me.EFILE_1.Location = New System.Drawing.Point(625, 12)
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
		Me.IDFORM_1.Location = New System.Drawing.Point(710, 12)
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
		Me.Frame1_2.Controls.Add(Me.DistributionCode_2)
		Me.Frame1_2.Controls.Add(Me.FmvOnDateOfDeath_2)
		Me.Frame1_2.Controls.Add(Me.EarningsOnExcessCont_2)
		Me.Frame1_2.Controls.Add(Me.GrossDistribution_2)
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
		Me.Frame1_2.Controls.Add(Me.MAMSA_2)
		Me.Frame1_2.Controls.Add(Me.ArcherMSA_2)
		Me.Frame1_2.Controls.Add(Me.HSA_2)
		Me.Frame1_2.Controls.Add(Me.Void_2)
		Me.Frame1_2.Controls.Add(Me.EFILE_2)
		Me.Frame1_2.Controls.Add(Me.IDFORM_2)
		Me.Frame1_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Frame1_2.Location = New System.Drawing.Point(0, 735)
		Me.Frame1_2.Name = "Frame1_2"
		Me.Frame1_2.Size = New System.Drawing.Size(740, 332)
		Me.Frame1_2.TabIndex = 81
		Me.Frame1_2.TabStop = False
		'
		'Label2
		'
		Me.Label2.AutoSize = True
		Me.Label2.BackColor = System.Drawing.Color.Transparent
		Me.Label2.Font = New System.Drawing.Font("Times New Roman", 22.0!, System.Drawing.FontStyle.Bold)
		Me.Label2.ForeColor = System.Drawing.Color.Crimson
		Me.Label2.Location = New System.Drawing.Point(495, 52)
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
		Me.FilerIdentificationNumber_2.Location = New System.Drawing.Point(15, 137)
		Me.FilerIdentificationNumber_2.Name = "FilerIdentificationNumber_2"
		Me.FilerIdentificationNumber_2.ReadOnly = True
		Me.FilerIdentificationNumber_2.Size = New System.Drawing.Size(163, 15)
		Me.FilerIdentificationNumber_2.TabIndex = 20
		'
		'DistributionCode_2
		'
		Me.DistributionCode_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.DistributionCode_2.BackColor = System.Drawing.Color.Gainsboro
		Me.DistributionCode_2.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.DistributionCode_2.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.DistributionCode_2.ForeColor = System.Drawing.Color.Blue
		Me.DistributionCode_2.Location = New System.Drawing.Point(352, 169)
		Me.DistributionCode_2.Multiline = True
		Me.DistributionCode_2.Name = "DistributionCode_2"
		Me.DistributionCode_2.Size = New System.Drawing.Size(128, 31)
		Me.DistributionCode_2.TabIndex = 4
		'
		'FmvOnDateOfDeath_2
		'
		Me.FmvOnDateOfDeath_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.FmvOnDateOfDeath_2.BackColor = System.Drawing.Color.Gainsboro
		Me.FmvOnDateOfDeath_2.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.FmvOnDateOfDeath_2.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.FmvOnDateOfDeath_2.ForeColor = System.Drawing.Color.Blue
		Me.FmvOnDateOfDeath_2.Location = New System.Drawing.Point(508, 188)
		Me.FmvOnDateOfDeath_2.Name = "FmvOnDateOfDeath_2"
		Me.FmvOnDateOfDeath_2.Size = New System.Drawing.Size(109, 15)
		Me.FmvOnDateOfDeath_2.TabIndex = 5
		Me.FmvOnDateOfDeath_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'EarningsOnExcessCont_2
		'
		Me.EarningsOnExcessCont_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.EarningsOnExcessCont_2.BackColor = System.Drawing.Color.Gainsboro
		Me.EarningsOnExcessCont_2.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.EarningsOnExcessCont_2.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.EarningsOnExcessCont_2.ForeColor = System.Drawing.Color.Blue
		Me.EarningsOnExcessCont_2.Location = New System.Drawing.Point(508, 139)
		Me.EarningsOnExcessCont_2.Name = "EarningsOnExcessCont_2"
		Me.EarningsOnExcessCont_2.Size = New System.Drawing.Size(109, 15)
		Me.EarningsOnExcessCont_2.TabIndex = 3
		Me.EarningsOnExcessCont_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'GrossDistribution_2
		'
		Me.GrossDistribution_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.GrossDistribution_2.BackColor = System.Drawing.Color.Gainsboro
		Me.GrossDistribution_2.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.GrossDistribution_2.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GrossDistribution_2.ForeColor = System.Drawing.Color.Blue
		Me.GrossDistribution_2.Location = New System.Drawing.Point(371, 139)
		Me.GrossDistribution_2.Name = "GrossDistribution_2"
		Me.GrossDistribution_2.Size = New System.Drawing.Size(109, 15)
		Me.GrossDistribution_2.TabIndex = 2
		Me.GrossDistribution_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'RecipientSocialSecurityNumber_2
		'
		Me.RecipientSocialSecurityNumber_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.RecipientSocialSecurityNumber_2.BackColor = System.Drawing.Color.Gainsboro
		Me.RecipientSocialSecurityNumber_2.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.RecipientSocialSecurityNumber_2.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.RecipientSocialSecurityNumber_2.ForeColor = System.Drawing.Color.Blue
		Me.RecipientSocialSecurityNumber_2.Location = New System.Drawing.Point(183, 137)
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
		Me.RecipientStreetAddress_2.Location = New System.Drawing.Point(17, 221)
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
		Me.RecipientName1_2.Location = New System.Drawing.Point(17, 186)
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
		Me.RecipientName_2.Location = New System.Drawing.Point(17, 170)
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
		Me.AccountNumber_2.Location = New System.Drawing.Point(17, 286)
		Me.AccountNumber_2.Name = "AccountNumber_2"
		Me.AccountNumber_2.Size = New System.Drawing.Size(325, 15)
		Me.AccountNumber_2.TabIndex = 9
		'
		'RecipientCityStateZipcode_2
		'
		Me.RecipientCityStateZipcode_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.RecipientCityStateZipcode_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.RecipientCityStateZipcode_2.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.RecipientCityStateZipcode_2.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.RecipientCityStateZipcode_2.ForeColor = System.Drawing.Color.Blue
		Me.RecipientCityStateZipcode_2.Location = New System.Drawing.Point(17, 253)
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
		Me.FilerName_2.Location = New System.Drawing.Point(18, 40)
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
		Me.FilerTelephone_2.Location = New System.Drawing.Point(18, 104)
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
		Me.FilerCityStateZipcode_2.Location = New System.Drawing.Point(18, 88)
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
		Me.FilerStreetAddress1_2.Location = New System.Drawing.Point(18, 72)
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
		Me.FilerStreetAddress_2.Location = New System.Drawing.Point(18, 56)
		Me.FilerStreetAddress_2.Name = "FilerStreetAddress_2"
		Me.FilerStreetAddress_2.ReadOnly = True
		Me.FilerStreetAddress_2.Size = New System.Drawing.Size(323, 15)
		Me.FilerStreetAddress_2.TabIndex = 16
		'
		'IDRECIPIENT_2
		'
		Me.IDRECIPIENT_2.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.IDRECIPIENT_2.ForeColor = System.Drawing.Color.Blue
		Me.IDRECIPIENT_2.Location = New System.Drawing.Point(680, 12)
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
		Me.IDFILER_2.Location = New System.Drawing.Point(650, 12)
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
		Me.Corrected_2.Location = New System.Drawing.Point(276, 7)
		Me.Corrected_2.MaxLength = 1
		Me.Corrected_2.Multiline = True
		Me.Corrected_2.Name = "Corrected_2"
		Me.Corrected_2.Size = New System.Drawing.Size(16, 17)
		Me.Corrected_2.TabIndex = 1
		Me.Corrected_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'MAMSA_2
		'
		Me.MAMSA_2.BackColor = System.Drawing.SystemColors.ControlLightLight
		Me.MAMSA_2.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.MAMSA_2.ForeColor = System.Drawing.Color.Blue
		Me.MAMSA_2.Location = New System.Drawing.Point(413, 246)
		Me.MAMSA_2.Multiline = True
		Me.MAMSA_2.Name = "MAMSA_2"
		Me.MAMSA_2.Size = New System.Drawing.Size(20, 18)
		Me.MAMSA_2.TabIndex = 8
		Me.MAMSA_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'ArcherMSA_2
		'
		Me.ArcherMSA_2.BackColor = System.Drawing.SystemColors.ControlLightLight
		Me.ArcherMSA_2.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ArcherMSA_2.ForeColor = System.Drawing.Color.Blue
		Me.ArcherMSA_2.Location = New System.Drawing.Point(413, 226)
		Me.ArcherMSA_2.MaxLength = 1
		Me.ArcherMSA_2.Multiline = True
		Me.ArcherMSA_2.Name = "ArcherMSA_2"
		Me.ArcherMSA_2.Size = New System.Drawing.Size(20, 18)
		Me.ArcherMSA_2.TabIndex = 7
		Me.ArcherMSA_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'HSA_2
		'
		Me.HSA_2.BackColor = System.Drawing.SystemColors.ControlLightLight
		Me.HSA_2.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.HSA_2.ForeColor = System.Drawing.Color.Blue
		Me.HSA_2.Location = New System.Drawing.Point(413, 206)
		Me.HSA_2.MaxLength = 1
		Me.HSA_2.Multiline = True
		Me.HSA_2.Name = "HSA_2"
		Me.HSA_2.Size = New System.Drawing.Size(20, 18)
		Me.HSA_2.TabIndex = 6
		Me.HSA_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'Void_2
		'
		Me.Void_2.BackColor = System.Drawing.SystemColors.ControlLightLight
		Me.Void_2.Font = New System.Drawing.Font("Courier New", 7.87!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Void_2.ForeColor = System.Drawing.Color.Blue
		Me.Void_2.Location = New System.Drawing.Point(198, 7)
		Me.Void_2.MaxLength = 1
		Me.Void_2.Multiline = True
		Me.Void_2.Name = "Void_2"
		Me.Void_2.Size = New System.Drawing.Size(16, 17)
		Me.Void_2.TabIndex = 0
		Me.Void_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'EFILE_2
		'
		Me.EFILE_2.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.EFILE_2.ForeColor = System.Drawing.Color.Blue
		Me.EFILE_2.Location = New System.Drawing.Point(625, 12)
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
		Me.IDFORM_2.Location = New System.Drawing.Point(710, 12)
		Me.IDFORM_2.Multiline = True
		Me.IDFORM_2.Name = "IDFORM_2"
		Me.IDFORM_2.ReadOnly = True
		Me.IDFORM_2.Size = New System.Drawing.Size(22, 18)
		Me.IDFORM_2.TabIndex = 0
		Me.IDFORM_2.Visible = False
		'
		'Frm1099SA
		'
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.BackColor = System.Drawing.Color.WhiteSmoke
		Me.ClientSize = New System.Drawing.Size(740, 404)
		Me.Controls.Add(Me.Frame1_2)
		Me.Controls.Add(Me.closeform)
		Me.Controls.Add(Me.Reset)
		Me.Controls.Add(Me.Save)
		Me.Controls.Add(Me.Frame1_1)
		Me.Controls.Add(Me.bt_close)
		Me.Controls.Add(Me.PictureBox1)
		Me.Controls.Add(Me.Frame1)
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
		Me.Name = "Frm1099SA"
		Me.Text = "Frm1099SA"
		CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
		Me.Frame1.ResumeLayout(False)
		Me.Frame1.PerformLayout()
		Me.Frame1_1.ResumeLayout(False)
		Me.Frame1_1.PerformLayout()
		Me.Frame1_2.ResumeLayout(False)
		Me.Frame1_2.PerformLayout()
		Me.ResumeLayout(False)

	End Sub
#End Region 
End Class
