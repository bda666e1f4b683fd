<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm1099DIV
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Frm1099DIV))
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
        Me.NoncashLiquidationDistr = New System.Windows.Forms.TextBox
        Me.ForeignCountryOrUSPossession = New System.Windows.Forms.TextBox
        Me.InvestmentExpenses = New System.Windows.Forms.TextBox
        Me.FederalIncomeTaxWithheld = New System.Windows.Forms.TextBox
        Me.CollectiblesGain = New System.Windows.Forms.TextBox
        Me.CashLiquidationDistr = New System.Windows.Forms.TextBox
        Me.ForeignTaxPaid = New System.Windows.Forms.TextBox
        Me.NondividendsDistributions = New System.Windows.Forms.TextBox
        Me.Section1202Gain = New System.Windows.Forms.TextBox
        Me.UnrecapSec1250Gain = New System.Windows.Forms.TextBox
        Me.TotalCapitalGain = New System.Windows.Forms.TextBox
        Me.QualifiedDividends = New System.Windows.Forms.TextBox
        Me.TotalOrdinaryDividends = New System.Windows.Forms.TextBox
        Me.FilerIdentificationNumber = New System.Windows.Forms.TextBox
        Me.RecipientSocialSecurityNumber = New System.Windows.Forms.TextBox
        Me.RecipientStreetAddress1 = New System.Windows.Forms.TextBox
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
        Me.TinNot = New System.Windows.Forms.TextBox
        Me.Corrected = New System.Windows.Forms.TextBox
        Me.Void = New System.Windows.Forms.TextBox
        Me.Frame1_1 = New System.Windows.Forms.GroupBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.IDRECIPIENT_1 = New System.Windows.Forms.TextBox
        Me.IDFILER_1 = New System.Windows.Forms.TextBox
        Me.EFILE_1 = New System.Windows.Forms.TextBox
        Me.IDFORM_1 = New System.Windows.Forms.TextBox
        Me.NoncashLiquidationDistr_1 = New System.Windows.Forms.TextBox
        Me.ForeignCountryOrUSPossession_1 = New System.Windows.Forms.TextBox
        Me.InvestmentExpenses_1 = New System.Windows.Forms.TextBox
        Me.FederalIncomeTaxWithheld_1 = New System.Windows.Forms.TextBox
        Me.CollectiblesGain_1 = New System.Windows.Forms.TextBox
        Me.CashLiquidationDistr_1 = New System.Windows.Forms.TextBox
        Me.ForeignTaxPaid_1 = New System.Windows.Forms.TextBox
        Me.NondividendsDistributions_1 = New System.Windows.Forms.TextBox
        Me.Section1202Gain_1 = New System.Windows.Forms.TextBox
        Me.UnrecapSec1250Gain_1 = New System.Windows.Forms.TextBox
        Me.TotalCapitalGain_1 = New System.Windows.Forms.TextBox
        Me.QualifiedDividends_1 = New System.Windows.Forms.TextBox
        Me.TotalOrdinaryDividends_1 = New System.Windows.Forms.TextBox
        Me.FilerIdentificationNumber_1 = New System.Windows.Forms.TextBox
        Me.RecipientSocialSecurityNumber_1 = New System.Windows.Forms.TextBox
        Me.RecipientStreetAddress1_1 = New System.Windows.Forms.TextBox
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
        Me.TinNot_1 = New System.Windows.Forms.TextBox
        Me.Corrected_1 = New System.Windows.Forms.TextBox
        Me.Void_1 = New System.Windows.Forms.TextBox
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Frame1.SuspendLayout()
        Me.Frame1_1.SuspendLayout()
        Me.SuspendLayout()
        '
        'bt_close
        '
        Me.bt_close.BackColor = System.Drawing.Color.Transparent
        Me.bt_close.BackgroundImage = CType(resources.GetObject("bt_close.BackgroundImage"), System.Drawing.Image)
        Me.bt_close.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.bt_close.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.bt_close.ForeColor = System.Drawing.Color.Transparent
        Me.bt_close.Location = New System.Drawing.Point(711, 1)
        Me.bt_close.Name = "bt_close"
        Me.bt_close.Size = New System.Drawing.Size(29, 28)
        Me.bt_close.TabIndex = 3
        Me.bt_close.UseVisualStyleBackColor = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(1, -2)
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
        Me.closeform.Location = New System.Drawing.Point(480, 507)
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
        Me.Reset.Location = New System.Drawing.Point(335, 507)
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
        Me.Save.Location = New System.Drawing.Point(199, 507)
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
        Me.Frame1.Controls.Add(Me.IDRECIPIENT)
        Me.Frame1.Controls.Add(Me.IDFILER)
        Me.Frame1.Controls.Add(Me.EFILE)
        Me.Frame1.Controls.Add(Me.IDFORM)
        Me.Frame1.Controls.Add(Me.NoncashLiquidationDistr)
        Me.Frame1.Controls.Add(Me.ForeignCountryOrUSPossession)
        Me.Frame1.Controls.Add(Me.InvestmentExpenses)
        Me.Frame1.Controls.Add(Me.FederalIncomeTaxWithheld)
        Me.Frame1.Controls.Add(Me.CollectiblesGain)
        Me.Frame1.Controls.Add(Me.CashLiquidationDistr)
        Me.Frame1.Controls.Add(Me.ForeignTaxPaid)
        Me.Frame1.Controls.Add(Me.NondividendsDistributions)
        Me.Frame1.Controls.Add(Me.Section1202Gain)
        Me.Frame1.Controls.Add(Me.UnrecapSec1250Gain)
        Me.Frame1.Controls.Add(Me.TotalCapitalGain)
        Me.Frame1.Controls.Add(Me.QualifiedDividends)
        Me.Frame1.Controls.Add(Me.TotalOrdinaryDividends)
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
        Me.Frame1.Controls.Add(Me.TinNot)
        Me.Frame1.Controls.Add(Me.Corrected)
        Me.Frame1.Controls.Add(Me.Void)
        Me.Frame1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame1.Location = New System.Drawing.Point(1, 19)
        Me.Frame1.Name = "Frame1"
        Me.Frame1.Size = New System.Drawing.Size(740, 479)
        Me.Frame1.TabIndex = 0
        Me.Frame1.TabStop = False
        '
        'LabelCurrentYear
        '
        Me.LabelCurrentYear.AutoSize = True
        Me.LabelCurrentYear.BackColor = System.Drawing.Color.Transparent
        Me.LabelCurrentYear.Font = New System.Drawing.Font("Times New Roman", 22.0!, System.Drawing.FontStyle.Bold)
        Me.LabelCurrentYear.ForeColor = System.Drawing.Color.Crimson
        Me.LabelCurrentYear.Location = New System.Drawing.Point(494, 56)
        Me.LabelCurrentYear.Name = "LabelCurrentYear"
        Me.LabelCurrentYear.Size = New System.Drawing.Size(75, 35)
        Me.LabelCurrentYear.TabIndex = 46
        Me.LabelCurrentYear.Text = "2010"
        '
        'IDRECIPIENT
        '
        Me.IDRECIPIENT.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IDRECIPIENT.ForeColor = System.Drawing.Color.Blue
        Me.IDRECIPIENT.Location = New System.Drawing.Point(704, 14)
        Me.IDRECIPIENT.Multiline = True
        Me.IDRECIPIENT.Name = "IDRECIPIENT"
        Me.IDRECIPIENT.ReadOnly = True
        Me.IDRECIPIENT.Size = New System.Drawing.Size(24, 18)
        Me.IDRECIPIENT.TabIndex = 44
        Me.IDRECIPIENT.Visible = False
        '
        'IDFILER
        '
        Me.IDFILER.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IDFILER.ForeColor = System.Drawing.Color.Blue
        Me.IDFILER.Location = New System.Drawing.Point(704, 11)
        Me.IDFILER.Multiline = True
        Me.IDFILER.Name = "IDFILER"
        Me.IDFILER.ReadOnly = True
        Me.IDFILER.Size = New System.Drawing.Size(24, 18)
        Me.IDFILER.TabIndex = 45
        Me.IDFILER.Visible = False
        '
        'EFILE
        '
        Me.EFILE.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EFILE.ForeColor = System.Drawing.Color.Blue
        Me.EFILE.Location = New System.Drawing.Point(709, 14)
        Me.EFILE.Multiline = True
        Me.EFILE.Name = "EFILE"
        Me.EFILE.Size = New System.Drawing.Size(19, 18)
        Me.EFILE.TabIndex = 42
        Me.EFILE.Visible = False
        '
        'IDFORM
        '
        Me.IDFORM.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IDFORM.ForeColor = System.Drawing.Color.Blue
        Me.IDFORM.Location = New System.Drawing.Point(709, 14)
        Me.IDFORM.Multiline = True
        Me.IDFORM.Name = "IDFORM"
        Me.IDFORM.ReadOnly = True
        Me.IDFORM.Size = New System.Drawing.Size(22, 18)
        Me.IDFORM.TabIndex = 43
        Me.IDFORM.Visible = False
        '
        'NoncashLiquidationDistr
        '
        Me.NoncashLiquidationDistr.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NoncashLiquidationDistr.BackColor = System.Drawing.Color.Gainsboro
        Me.NoncashLiquidationDistr.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.NoncashLiquidationDistr.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NoncashLiquidationDistr.ForeColor = System.Drawing.Color.Blue
        Me.NoncashLiquidationDistr.Location = New System.Drawing.Point(503, 393)
        Me.NoncashLiquidationDistr.Name = "NoncashLiquidationDistr"
        Me.NoncashLiquidationDistr.Size = New System.Drawing.Size(115, 17)
        Me.NoncashLiquidationDistr.TabIndex = 14
        Me.NoncashLiquidationDistr.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ForeignCountryOrUSPossession
        '
        Me.ForeignCountryOrUSPossession.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ForeignCountryOrUSPossession.BackColor = System.Drawing.Color.Gainsboro
        Me.ForeignCountryOrUSPossession.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ForeignCountryOrUSPossession.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeignCountryOrUSPossession.ForeColor = System.Drawing.Color.Blue
        Me.ForeignCountryOrUSPossession.Location = New System.Drawing.Point(503, 345)
        Me.ForeignCountryOrUSPossession.Name = "ForeignCountryOrUSPossession"
        Me.ForeignCountryOrUSPossession.Size = New System.Drawing.Size(115, 17)
        Me.ForeignCountryOrUSPossession.TabIndex = 12
        Me.ForeignCountryOrUSPossession.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'InvestmentExpenses
        '
        Me.InvestmentExpenses.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.InvestmentExpenses.BackColor = System.Drawing.Color.Gainsboro
        Me.InvestmentExpenses.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.InvestmentExpenses.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InvestmentExpenses.ForeColor = System.Drawing.Color.Blue
        Me.InvestmentExpenses.Location = New System.Drawing.Point(503, 313)
        Me.InvestmentExpenses.Name = "InvestmentExpenses"
        Me.InvestmentExpenses.Size = New System.Drawing.Size(115, 17)
        Me.InvestmentExpenses.TabIndex = 10
        Me.InvestmentExpenses.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'FederalIncomeTaxWithheld
        '
        Me.FederalIncomeTaxWithheld.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FederalIncomeTaxWithheld.BackColor = System.Drawing.Color.Gainsboro
        Me.FederalIncomeTaxWithheld.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FederalIncomeTaxWithheld.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FederalIncomeTaxWithheld.ForeColor = System.Drawing.Color.Blue
        Me.FederalIncomeTaxWithheld.Location = New System.Drawing.Point(503, 265)
        Me.FederalIncomeTaxWithheld.Name = "FederalIncomeTaxWithheld"
        Me.FederalIncomeTaxWithheld.Size = New System.Drawing.Size(115, 17)
        Me.FederalIncomeTaxWithheld.TabIndex = 9
        Me.FederalIncomeTaxWithheld.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'CollectiblesGain
        '
        Me.CollectiblesGain.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CollectiblesGain.BackColor = System.Drawing.Color.Gainsboro
        Me.CollectiblesGain.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.CollectiblesGain.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CollectiblesGain.ForeColor = System.Drawing.Color.Blue
        Me.CollectiblesGain.Location = New System.Drawing.Point(503, 233)
        Me.CollectiblesGain.Name = "CollectiblesGain"
        Me.CollectiblesGain.Size = New System.Drawing.Size(115, 17)
        Me.CollectiblesGain.TabIndex = 7
        Me.CollectiblesGain.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'CashLiquidationDistr
        '
        Me.CashLiquidationDistr.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CashLiquidationDistr.BackColor = System.Drawing.Color.Gainsboro
        Me.CashLiquidationDistr.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.CashLiquidationDistr.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CashLiquidationDistr.ForeColor = System.Drawing.Color.Blue
        Me.CashLiquidationDistr.Location = New System.Drawing.Point(368, 393)
        Me.CashLiquidationDistr.Name = "CashLiquidationDistr"
        Me.CashLiquidationDistr.Size = New System.Drawing.Size(115, 17)
        Me.CashLiquidationDistr.TabIndex = 13
        Me.CashLiquidationDistr.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ForeignTaxPaid
        '
        Me.ForeignTaxPaid.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ForeignTaxPaid.BackColor = System.Drawing.Color.Gainsboro
        Me.ForeignTaxPaid.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ForeignTaxPaid.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeignTaxPaid.ForeColor = System.Drawing.Color.Blue
        Me.ForeignTaxPaid.Location = New System.Drawing.Point(368, 345)
        Me.ForeignTaxPaid.Name = "ForeignTaxPaid"
        Me.ForeignTaxPaid.Size = New System.Drawing.Size(115, 17)
        Me.ForeignTaxPaid.TabIndex = 11
        Me.ForeignTaxPaid.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NondividendsDistributions
        '
        Me.NondividendsDistributions.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NondividendsDistributions.BackColor = System.Drawing.Color.Gainsboro
        Me.NondividendsDistributions.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.NondividendsDistributions.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NondividendsDistributions.ForeColor = System.Drawing.Color.Blue
        Me.NondividendsDistributions.Location = New System.Drawing.Point(368, 265)
        Me.NondividendsDistributions.Name = "NondividendsDistributions"
        Me.NondividendsDistributions.Size = New System.Drawing.Size(115, 17)
        Me.NondividendsDistributions.TabIndex = 8
        Me.NondividendsDistributions.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Section1202Gain
        '
        Me.Section1202Gain.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Section1202Gain.BackColor = System.Drawing.Color.Gainsboro
        Me.Section1202Gain.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Section1202Gain.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Section1202Gain.ForeColor = System.Drawing.Color.Blue
        Me.Section1202Gain.Location = New System.Drawing.Point(368, 233)
        Me.Section1202Gain.Name = "Section1202Gain"
        Me.Section1202Gain.Size = New System.Drawing.Size(115, 17)
        Me.Section1202Gain.TabIndex = 6
        Me.Section1202Gain.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'UnrecapSec1250Gain
        '
        Me.UnrecapSec1250Gain.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.UnrecapSec1250Gain.BackColor = System.Drawing.Color.Gainsboro
        Me.UnrecapSec1250Gain.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.UnrecapSec1250Gain.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnrecapSec1250Gain.ForeColor = System.Drawing.Color.Blue
        Me.UnrecapSec1250Gain.Location = New System.Drawing.Point(503, 145)
        Me.UnrecapSec1250Gain.Name = "UnrecapSec1250Gain"
        Me.UnrecapSec1250Gain.Size = New System.Drawing.Size(115, 17)
        Me.UnrecapSec1250Gain.TabIndex = 5
        Me.UnrecapSec1250Gain.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TotalCapitalGain
        '
        Me.TotalCapitalGain.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TotalCapitalGain.BackColor = System.Drawing.Color.Gainsboro
        Me.TotalCapitalGain.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TotalCapitalGain.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalCapitalGain.ForeColor = System.Drawing.Color.Blue
        Me.TotalCapitalGain.Location = New System.Drawing.Point(368, 145)
        Me.TotalCapitalGain.Name = "TotalCapitalGain"
        Me.TotalCapitalGain.Size = New System.Drawing.Size(115, 17)
        Me.TotalCapitalGain.TabIndex = 4
        Me.TotalCapitalGain.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'QualifiedDividends
        '
        Me.QualifiedDividends.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.QualifiedDividends.BackColor = System.Drawing.Color.Gainsboro
        Me.QualifiedDividends.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.QualifiedDividends.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QualifiedDividends.ForeColor = System.Drawing.Color.Blue
        Me.QualifiedDividends.Location = New System.Drawing.Point(368, 105)
        Me.QualifiedDividends.Name = "QualifiedDividends"
        Me.QualifiedDividends.Size = New System.Drawing.Size(115, 17)
        Me.QualifiedDividends.TabIndex = 3
        Me.QualifiedDividends.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TotalOrdinaryDividends
        '
        Me.TotalOrdinaryDividends.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TotalOrdinaryDividends.BackColor = System.Drawing.Color.Gainsboro
        Me.TotalOrdinaryDividends.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TotalOrdinaryDividends.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalOrdinaryDividends.ForeColor = System.Drawing.Color.Blue
        Me.TotalOrdinaryDividends.Location = New System.Drawing.Point(368, 56)
        Me.TotalOrdinaryDividends.Name = "TotalOrdinaryDividends"
        Me.TotalOrdinaryDividends.Size = New System.Drawing.Size(115, 17)
        Me.TotalOrdinaryDividends.TabIndex = 2
        Me.TotalOrdinaryDividends.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'FilerIdentificationNumber
        '
        Me.FilerIdentificationNumber.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FilerIdentificationNumber.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.FilerIdentificationNumber.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FilerIdentificationNumber.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FilerIdentificationNumber.ForeColor = System.Drawing.Color.Blue
        Me.FilerIdentificationNumber.Location = New System.Drawing.Point(28, 197)
        Me.FilerIdentificationNumber.Name = "FilerIdentificationNumber"
        Me.FilerIdentificationNumber.ReadOnly = True
        Me.FilerIdentificationNumber.Size = New System.Drawing.Size(155, 17)
        Me.FilerIdentificationNumber.TabIndex = 35
        '
        'RecipientSocialSecurityNumber
        '
        Me.RecipientSocialSecurityNumber.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RecipientSocialSecurityNumber.BackColor = System.Drawing.Color.Gainsboro
        Me.RecipientSocialSecurityNumber.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RecipientSocialSecurityNumber.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecipientSocialSecurityNumber.ForeColor = System.Drawing.Color.Blue
        Me.RecipientSocialSecurityNumber.Location = New System.Drawing.Point(189, 197)
        Me.RecipientSocialSecurityNumber.Name = "RecipientSocialSecurityNumber"
        Me.RecipientSocialSecurityNumber.ReadOnly = True
        Me.RecipientSocialSecurityNumber.Size = New System.Drawing.Size(158, 17)
        Me.RecipientSocialSecurityNumber.TabIndex = 36
        '
        'RecipientStreetAddress1
        '
        Me.RecipientStreetAddress1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RecipientStreetAddress1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RecipientStreetAddress1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RecipientStreetAddress1.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecipientStreetAddress1.ForeColor = System.Drawing.Color.Blue
        Me.RecipientStreetAddress1.Location = New System.Drawing.Point(24, 312)
        Me.RecipientStreetAddress1.Name = "RecipientStreetAddress1"
        Me.RecipientStreetAddress1.ReadOnly = True
        Me.RecipientStreetAddress1.Size = New System.Drawing.Size(325, 17)
        Me.RecipientStreetAddress1.TabIndex = 39
        '
        'RecipientStreetAddress
        '
        Me.RecipientStreetAddress.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RecipientStreetAddress.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RecipientStreetAddress.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RecipientStreetAddress.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecipientStreetAddress.ForeColor = System.Drawing.Color.Blue
        Me.RecipientStreetAddress.Location = New System.Drawing.Point(24, 296)
        Me.RecipientStreetAddress.Name = "RecipientStreetAddress"
        Me.RecipientStreetAddress.ReadOnly = True
        Me.RecipientStreetAddress.Size = New System.Drawing.Size(325, 17)
        Me.RecipientStreetAddress.TabIndex = 39
        '
        'RecipientName1
        '
        Me.RecipientName1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RecipientName1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RecipientName1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RecipientName1.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecipientName1.ForeColor = System.Drawing.Color.Blue
        Me.RecipientName1.Location = New System.Drawing.Point(28, 248)
        Me.RecipientName1.Name = "RecipientName1"
        Me.RecipientName1.ReadOnly = True
        Me.RecipientName1.Size = New System.Drawing.Size(321, 17)
        Me.RecipientName1.TabIndex = 38
        '
        'RecipientName
        '
        Me.RecipientName.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RecipientName.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RecipientName.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RecipientName.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecipientName.ForeColor = System.Drawing.Color.Blue
        Me.RecipientName.Location = New System.Drawing.Point(28, 232)
        Me.RecipientName.Name = "RecipientName"
        Me.RecipientName.ReadOnly = True
        Me.RecipientName.Size = New System.Drawing.Size(321, 17)
        Me.RecipientName.TabIndex = 37
        '
        'AccountNumber
        '
        Me.AccountNumber.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.AccountNumber.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.AccountNumber.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.AccountNumber.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AccountNumber.ForeColor = System.Drawing.Color.Blue
        Me.AccountNumber.Location = New System.Drawing.Point(24, 393)
        Me.AccountNumber.Name = "AccountNumber"
        Me.AccountNumber.Size = New System.Drawing.Size(265, 17)
        Me.AccountNumber.TabIndex = 15
        '
        'RecipientCityStateZipcode
        '
        Me.RecipientCityStateZipcode.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RecipientCityStateZipcode.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RecipientCityStateZipcode.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RecipientCityStateZipcode.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecipientCityStateZipcode.ForeColor = System.Drawing.Color.Blue
        Me.RecipientCityStateZipcode.Location = New System.Drawing.Point(23, 344)
        Me.RecipientCityStateZipcode.Name = "RecipientCityStateZipcode"
        Me.RecipientCityStateZipcode.ReadOnly = True
        Me.RecipientCityStateZipcode.Size = New System.Drawing.Size(326, 17)
        Me.RecipientCityStateZipcode.TabIndex = 40
        '
        'FilerName
        '
        Me.FilerName.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FilerName.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.FilerName.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FilerName.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FilerName.ForeColor = System.Drawing.Color.Blue
        Me.FilerName.Location = New System.Drawing.Point(28, 42)
        Me.FilerName.Name = "FilerName"
        Me.FilerName.ReadOnly = True
        Me.FilerName.Size = New System.Drawing.Size(319, 17)
        Me.FilerName.TabIndex = 30
        '
        'FilerTelephone
        '
        Me.FilerTelephone.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FilerTelephone.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.FilerTelephone.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FilerTelephone.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FilerTelephone.ForeColor = System.Drawing.Color.Blue
        Me.FilerTelephone.Location = New System.Drawing.Point(28, 110)
        Me.FilerTelephone.Name = "FilerTelephone"
        Me.FilerTelephone.ReadOnly = True
        Me.FilerTelephone.Size = New System.Drawing.Size(319, 17)
        Me.FilerTelephone.TabIndex = 34
        '
        'FilerCityStateZipcode
        '
        Me.FilerCityStateZipcode.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FilerCityStateZipcode.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.FilerCityStateZipcode.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FilerCityStateZipcode.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FilerCityStateZipcode.ForeColor = System.Drawing.Color.Blue
        Me.FilerCityStateZipcode.Location = New System.Drawing.Point(28, 93)
        Me.FilerCityStateZipcode.Name = "FilerCityStateZipcode"
        Me.FilerCityStateZipcode.ReadOnly = True
        Me.FilerCityStateZipcode.Size = New System.Drawing.Size(319, 17)
        Me.FilerCityStateZipcode.TabIndex = 33
        '
        'FilerStreetAddress1
        '
        Me.FilerStreetAddress1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FilerStreetAddress1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.FilerStreetAddress1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FilerStreetAddress1.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FilerStreetAddress1.ForeColor = System.Drawing.Color.Blue
        Me.FilerStreetAddress1.Location = New System.Drawing.Point(28, 76)
        Me.FilerStreetAddress1.Name = "FilerStreetAddress1"
        Me.FilerStreetAddress1.ReadOnly = True
        Me.FilerStreetAddress1.Size = New System.Drawing.Size(319, 17)
        Me.FilerStreetAddress1.TabIndex = 32
        '
        'FilerStreetAddress
        '
        Me.FilerStreetAddress.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FilerStreetAddress.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.FilerStreetAddress.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FilerStreetAddress.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FilerStreetAddress.ForeColor = System.Drawing.Color.Blue
        Me.FilerStreetAddress.Location = New System.Drawing.Point(28, 59)
        Me.FilerStreetAddress.Name = "FilerStreetAddress"
        Me.FilerStreetAddress.ReadOnly = True
        Me.FilerStreetAddress.Size = New System.Drawing.Size(319, 17)
        Me.FilerStreetAddress.TabIndex = 31
        '
        'TinNot
        '
        Me.TinNot.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TinNot.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.TinNot.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TinNot.ForeColor = System.Drawing.Color.Blue
        Me.TinNot.Location = New System.Drawing.Point(311, 389)
        Me.TinNot.MaxLength = 1
        Me.TinNot.Multiline = True
        Me.TinNot.Name = "TinNot"
        Me.TinNot.Size = New System.Drawing.Size(20, 20)
        Me.TinNot.TabIndex = 16
        Me.TinNot.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Corrected
        '
        Me.Corrected.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Corrected.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Corrected.ForeColor = System.Drawing.Color.Blue
        Me.Corrected.Location = New System.Drawing.Point(280, 5)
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
        Me.Void.Location = New System.Drawing.Point(200, 5)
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
        Me.Frame1_1.Controls.Add(Me.NoncashLiquidationDistr_1)
        Me.Frame1_1.Controls.Add(Me.ForeignCountryOrUSPossession_1)
        Me.Frame1_1.Controls.Add(Me.InvestmentExpenses_1)
        Me.Frame1_1.Controls.Add(Me.FederalIncomeTaxWithheld_1)
        Me.Frame1_1.Controls.Add(Me.CollectiblesGain_1)
        Me.Frame1_1.Controls.Add(Me.CashLiquidationDistr_1)
        Me.Frame1_1.Controls.Add(Me.ForeignTaxPaid_1)
        Me.Frame1_1.Controls.Add(Me.NondividendsDistributions_1)
        Me.Frame1_1.Controls.Add(Me.Section1202Gain_1)
        Me.Frame1_1.Controls.Add(Me.UnrecapSec1250Gain_1)
        Me.Frame1_1.Controls.Add(Me.TotalCapitalGain_1)
        Me.Frame1_1.Controls.Add(Me.QualifiedDividends_1)
        Me.Frame1_1.Controls.Add(Me.TotalOrdinaryDividends_1)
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
        Me.Frame1_1.Controls.Add(Me.TinNot_1)
        Me.Frame1_1.Controls.Add(Me.Corrected_1)
        Me.Frame1_1.Controls.Add(Me.Void_1)
        Me.Frame1_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame1_1.Location = New System.Drawing.Point(1, 550)
        Me.Frame1_1.Name = "Frame1_1"
        Me.Frame1_1.Size = New System.Drawing.Size(740, 479)
        Me.Frame1_1.TabIndex = 65
        Me.Frame1_1.TabStop = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Times New Roman", 22.0!, System.Drawing.FontStyle.Bold)
        Me.Label1.ForeColor = System.Drawing.Color.Crimson
        Me.Label1.Location = New System.Drawing.Point(494, 56)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(75, 35)
        Me.Label1.TabIndex = 46
        Me.Label1.Text = "2010"
        '
        'IDRECIPIENT_1
        '
        Me.IDRECIPIENT_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IDRECIPIENT_1.ForeColor = System.Drawing.Color.Blue
        Me.IDRECIPIENT_1.Location = New System.Drawing.Point(679, 14)
        Me.IDRECIPIENT_1.Multiline = True
        Me.IDRECIPIENT_1.Name = "IDRECIPIENT_1"
        Me.IDRECIPIENT_1.ReadOnly = True
        Me.IDRECIPIENT_1.Size = New System.Drawing.Size(24, 18)
        Me.IDRECIPIENT_1.TabIndex = 44
        Me.IDRECIPIENT_1.Visible = False
        '
        'IDFILER_1
        '
        Me.IDFILER_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IDFILER_1.ForeColor = System.Drawing.Color.Blue
        Me.IDFILER_1.Location = New System.Drawing.Point(649, 14)
        Me.IDFILER_1.Multiline = True
        Me.IDFILER_1.Name = "IDFILER_1"
        Me.IDFILER_1.ReadOnly = True
        Me.IDFILER_1.Size = New System.Drawing.Size(24, 18)
        Me.IDFILER_1.TabIndex = 45
        Me.IDFILER_1.Visible = False
        '
        'EFILE_1
        '
        Me.EFILE_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EFILE_1.ForeColor = System.Drawing.Color.Blue
        Me.EFILE_1.Location = New System.Drawing.Point(624, 14)
        Me.EFILE_1.Multiline = True
        Me.EFILE_1.Name = "EFILE_1"
        Me.EFILE_1.Size = New System.Drawing.Size(19, 18)
        Me.EFILE_1.TabIndex = 42
        Me.EFILE_1.Visible = False
        '
        'IDFORM_1
        '
        Me.IDFORM_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IDFORM_1.ForeColor = System.Drawing.Color.Blue
        Me.IDFORM_1.Location = New System.Drawing.Point(709, 14)
        Me.IDFORM_1.Multiline = True
        Me.IDFORM_1.Name = "IDFORM_1"
        Me.IDFORM_1.ReadOnly = True
        Me.IDFORM_1.Size = New System.Drawing.Size(22, 18)
        Me.IDFORM_1.TabIndex = 43
        Me.IDFORM_1.Visible = False
        '
        'NoncashLiquidationDistr_1
        '
        Me.NoncashLiquidationDistr_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NoncashLiquidationDistr_1.BackColor = System.Drawing.Color.Gainsboro
        Me.NoncashLiquidationDistr_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.NoncashLiquidationDistr_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NoncashLiquidationDistr_1.ForeColor = System.Drawing.Color.Blue
        Me.NoncashLiquidationDistr_1.Location = New System.Drawing.Point(503, 395)
        Me.NoncashLiquidationDistr_1.Name = "NoncashLiquidationDistr_1"
        Me.NoncashLiquidationDistr_1.Size = New System.Drawing.Size(115, 15)
        Me.NoncashLiquidationDistr_1.TabIndex = 14
        Me.NoncashLiquidationDistr_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ForeignCountryOrUSPossession_1
        '
        Me.ForeignCountryOrUSPossession_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ForeignCountryOrUSPossession_1.BackColor = System.Drawing.Color.Gainsboro
        Me.ForeignCountryOrUSPossession_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ForeignCountryOrUSPossession_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeignCountryOrUSPossession_1.ForeColor = System.Drawing.Color.Blue
        Me.ForeignCountryOrUSPossession_1.Location = New System.Drawing.Point(503, 347)
        Me.ForeignCountryOrUSPossession_1.Name = "ForeignCountryOrUSPossession_1"
        Me.ForeignCountryOrUSPossession_1.Size = New System.Drawing.Size(115, 15)
        Me.ForeignCountryOrUSPossession_1.TabIndex = 12
        Me.ForeignCountryOrUSPossession_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'InvestmentExpenses_1
        '
        Me.InvestmentExpenses_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.InvestmentExpenses_1.BackColor = System.Drawing.Color.Gainsboro
        Me.InvestmentExpenses_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.InvestmentExpenses_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InvestmentExpenses_1.ForeColor = System.Drawing.Color.Blue
        Me.InvestmentExpenses_1.Location = New System.Drawing.Point(503, 315)
        Me.InvestmentExpenses_1.Name = "InvestmentExpenses_1"
        Me.InvestmentExpenses_1.Size = New System.Drawing.Size(115, 15)
        Me.InvestmentExpenses_1.TabIndex = 10
        Me.InvestmentExpenses_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'FederalIncomeTaxWithheld_1
        '
        Me.FederalIncomeTaxWithheld_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FederalIncomeTaxWithheld_1.BackColor = System.Drawing.Color.Gainsboro
        Me.FederalIncomeTaxWithheld_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FederalIncomeTaxWithheld_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FederalIncomeTaxWithheld_1.ForeColor = System.Drawing.Color.Blue
        Me.FederalIncomeTaxWithheld_1.Location = New System.Drawing.Point(503, 267)
        Me.FederalIncomeTaxWithheld_1.Name = "FederalIncomeTaxWithheld_1"
        Me.FederalIncomeTaxWithheld_1.Size = New System.Drawing.Size(115, 15)
        Me.FederalIncomeTaxWithheld_1.TabIndex = 9
        Me.FederalIncomeTaxWithheld_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'CollectiblesGain_1
        '
        Me.CollectiblesGain_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CollectiblesGain_1.BackColor = System.Drawing.Color.Gainsboro
        Me.CollectiblesGain_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.CollectiblesGain_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CollectiblesGain_1.ForeColor = System.Drawing.Color.Blue
        Me.CollectiblesGain_1.Location = New System.Drawing.Point(503, 235)
        Me.CollectiblesGain_1.Name = "CollectiblesGain_1"
        Me.CollectiblesGain_1.Size = New System.Drawing.Size(115, 15)
        Me.CollectiblesGain_1.TabIndex = 7
        Me.CollectiblesGain_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'CashLiquidationDistr_1
        '
        Me.CashLiquidationDistr_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CashLiquidationDistr_1.BackColor = System.Drawing.Color.Gainsboro
        Me.CashLiquidationDistr_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.CashLiquidationDistr_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CashLiquidationDistr_1.ForeColor = System.Drawing.Color.Blue
        Me.CashLiquidationDistr_1.Location = New System.Drawing.Point(368, 395)
        Me.CashLiquidationDistr_1.Name = "CashLiquidationDistr_1"
        Me.CashLiquidationDistr_1.Size = New System.Drawing.Size(115, 15)
        Me.CashLiquidationDistr_1.TabIndex = 13
        Me.CashLiquidationDistr_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ForeignTaxPaid_1
        '
        Me.ForeignTaxPaid_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ForeignTaxPaid_1.BackColor = System.Drawing.Color.Gainsboro
        Me.ForeignTaxPaid_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ForeignTaxPaid_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeignTaxPaid_1.ForeColor = System.Drawing.Color.Blue
        Me.ForeignTaxPaid_1.Location = New System.Drawing.Point(368, 347)
        Me.ForeignTaxPaid_1.Name = "ForeignTaxPaid_1"
        Me.ForeignTaxPaid_1.Size = New System.Drawing.Size(115, 15)
        Me.ForeignTaxPaid_1.TabIndex = 11
        Me.ForeignTaxPaid_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NondividendsDistributions_1
        '
        Me.NondividendsDistributions_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NondividendsDistributions_1.BackColor = System.Drawing.Color.Gainsboro
        Me.NondividendsDistributions_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.NondividendsDistributions_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NondividendsDistributions_1.ForeColor = System.Drawing.Color.Blue
        Me.NondividendsDistributions_1.Location = New System.Drawing.Point(368, 267)
        Me.NondividendsDistributions_1.Name = "NondividendsDistributions_1"
        Me.NondividendsDistributions_1.Size = New System.Drawing.Size(115, 15)
        Me.NondividendsDistributions_1.TabIndex = 8
        Me.NondividendsDistributions_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Section1202Gain_1
        '
        Me.Section1202Gain_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Section1202Gain_1.BackColor = System.Drawing.Color.Gainsboro
        Me.Section1202Gain_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Section1202Gain_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Section1202Gain_1.ForeColor = System.Drawing.Color.Blue
        Me.Section1202Gain_1.Location = New System.Drawing.Point(368, 235)
        Me.Section1202Gain_1.Name = "Section1202Gain_1"
        Me.Section1202Gain_1.Size = New System.Drawing.Size(115, 15)
        Me.Section1202Gain_1.TabIndex = 6
        Me.Section1202Gain_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'UnrecapSec1250Gain_1
        '
        Me.UnrecapSec1250Gain_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.UnrecapSec1250Gain_1.BackColor = System.Drawing.Color.Gainsboro
        Me.UnrecapSec1250Gain_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.UnrecapSec1250Gain_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnrecapSec1250Gain_1.ForeColor = System.Drawing.Color.Blue
        Me.UnrecapSec1250Gain_1.Location = New System.Drawing.Point(503, 147)
        Me.UnrecapSec1250Gain_1.Name = "UnrecapSec1250Gain_1"
        Me.UnrecapSec1250Gain_1.Size = New System.Drawing.Size(115, 15)
        Me.UnrecapSec1250Gain_1.TabIndex = 5
        Me.UnrecapSec1250Gain_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TotalCapitalGain_1
        '
        Me.TotalCapitalGain_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TotalCapitalGain_1.BackColor = System.Drawing.Color.Gainsboro
        Me.TotalCapitalGain_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TotalCapitalGain_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalCapitalGain_1.ForeColor = System.Drawing.Color.Blue
        Me.TotalCapitalGain_1.Location = New System.Drawing.Point(368, 147)
        Me.TotalCapitalGain_1.Name = "TotalCapitalGain_1"
        Me.TotalCapitalGain_1.Size = New System.Drawing.Size(115, 15)
        Me.TotalCapitalGain_1.TabIndex = 4
        Me.TotalCapitalGain_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'QualifiedDividends_1
        '
        Me.QualifiedDividends_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.QualifiedDividends_1.BackColor = System.Drawing.Color.Gainsboro
        Me.QualifiedDividends_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.QualifiedDividends_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QualifiedDividends_1.ForeColor = System.Drawing.Color.Blue
        Me.QualifiedDividends_1.Location = New System.Drawing.Point(368, 107)
        Me.QualifiedDividends_1.Name = "QualifiedDividends_1"
        Me.QualifiedDividends_1.Size = New System.Drawing.Size(115, 15)
        Me.QualifiedDividends_1.TabIndex = 3
        Me.QualifiedDividends_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TotalOrdinaryDividends_1
        '
        Me.TotalOrdinaryDividends_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TotalOrdinaryDividends_1.BackColor = System.Drawing.Color.Gainsboro
        Me.TotalOrdinaryDividends_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TotalOrdinaryDividends_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalOrdinaryDividends_1.ForeColor = System.Drawing.Color.Blue
        Me.TotalOrdinaryDividends_1.Location = New System.Drawing.Point(368, 58)
        Me.TotalOrdinaryDividends_1.Name = "TotalOrdinaryDividends_1"
        Me.TotalOrdinaryDividends_1.Size = New System.Drawing.Size(115, 15)
        Me.TotalOrdinaryDividends_1.TabIndex = 2
        Me.TotalOrdinaryDividends_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'FilerIdentificationNumber_1
        '
        Me.FilerIdentificationNumber_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FilerIdentificationNumber_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.FilerIdentificationNumber_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FilerIdentificationNumber_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FilerIdentificationNumber_1.ForeColor = System.Drawing.Color.Blue
        Me.FilerIdentificationNumber_1.Location = New System.Drawing.Point(28, 200)
        Me.FilerIdentificationNumber_1.Name = "FilerIdentificationNumber_1"
        Me.FilerIdentificationNumber_1.ReadOnly = True
        Me.FilerIdentificationNumber_1.Size = New System.Drawing.Size(155, 15)
        Me.FilerIdentificationNumber_1.TabIndex = 35
        '
        'RecipientSocialSecurityNumber_1
        '
        Me.RecipientSocialSecurityNumber_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RecipientSocialSecurityNumber_1.BackColor = System.Drawing.Color.Gainsboro
        Me.RecipientSocialSecurityNumber_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RecipientSocialSecurityNumber_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecipientSocialSecurityNumber_1.ForeColor = System.Drawing.Color.Blue
        Me.RecipientSocialSecurityNumber_1.Location = New System.Drawing.Point(189, 200)
        Me.RecipientSocialSecurityNumber_1.Name = "RecipientSocialSecurityNumber_1"
        Me.RecipientSocialSecurityNumber_1.ReadOnly = True
        Me.RecipientSocialSecurityNumber_1.Size = New System.Drawing.Size(158, 15)
        Me.RecipientSocialSecurityNumber_1.TabIndex = 36
        '
        'RecipientStreetAddress1_1
        '
        Me.RecipientStreetAddress1_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RecipientStreetAddress1_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RecipientStreetAddress1_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RecipientStreetAddress1_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecipientStreetAddress1_1.ForeColor = System.Drawing.Color.Blue
        Me.RecipientStreetAddress1_1.Location = New System.Drawing.Point(24, 315)
        Me.RecipientStreetAddress1_1.Name = "RecipientStreetAddress1_1"
        Me.RecipientStreetAddress1_1.ReadOnly = True
        Me.RecipientStreetAddress1_1.Size = New System.Drawing.Size(325, 15)
        Me.RecipientStreetAddress1_1.TabIndex = 39
        '
        'RecipientStreetAddress_1
        '
        Me.RecipientStreetAddress_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RecipientStreetAddress_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RecipientStreetAddress_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RecipientStreetAddress_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecipientStreetAddress_1.ForeColor = System.Drawing.Color.Blue
        Me.RecipientStreetAddress_1.Location = New System.Drawing.Point(24, 299)
        Me.RecipientStreetAddress_1.Name = "RecipientStreetAddress_1"
        Me.RecipientStreetAddress_1.ReadOnly = True
        Me.RecipientStreetAddress_1.Size = New System.Drawing.Size(325, 15)
        Me.RecipientStreetAddress_1.TabIndex = 39
        '
        'RecipientName1_1
        '
        Me.RecipientName1_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RecipientName1_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RecipientName1_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RecipientName1_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecipientName1_1.ForeColor = System.Drawing.Color.Blue
        Me.RecipientName1_1.Location = New System.Drawing.Point(28, 251)
        Me.RecipientName1_1.Name = "RecipientName1_1"
        Me.RecipientName1_1.ReadOnly = True
        Me.RecipientName1_1.Size = New System.Drawing.Size(321, 15)
        Me.RecipientName1_1.TabIndex = 38
        '
        'RecipientName_1
        '
        Me.RecipientName_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RecipientName_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RecipientName_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RecipientName_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecipientName_1.ForeColor = System.Drawing.Color.Blue
        Me.RecipientName_1.Location = New System.Drawing.Point(28, 235)
        Me.RecipientName_1.Name = "RecipientName_1"
        Me.RecipientName_1.ReadOnly = True
        Me.RecipientName_1.Size = New System.Drawing.Size(321, 15)
        Me.RecipientName_1.TabIndex = 37
        '
        'AccountNumber_1
        '
        Me.AccountNumber_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.AccountNumber_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.AccountNumber_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.AccountNumber_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AccountNumber_1.ForeColor = System.Drawing.Color.Blue
        Me.AccountNumber_1.Location = New System.Drawing.Point(24, 396)
        Me.AccountNumber_1.Name = "AccountNumber_1"
        Me.AccountNumber_1.Size = New System.Drawing.Size(265, 15)
        Me.AccountNumber_1.TabIndex = 15
        '
        'RecipientCityStateZipcode_1
        '
        Me.RecipientCityStateZipcode_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RecipientCityStateZipcode_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RecipientCityStateZipcode_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RecipientCityStateZipcode_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecipientCityStateZipcode_1.ForeColor = System.Drawing.Color.Blue
        Me.RecipientCityStateZipcode_1.Location = New System.Drawing.Point(23, 347)
        Me.RecipientCityStateZipcode_1.Name = "RecipientCityStateZipcode_1"
        Me.RecipientCityStateZipcode_1.ReadOnly = True
        Me.RecipientCityStateZipcode_1.Size = New System.Drawing.Size(326, 15)
        Me.RecipientCityStateZipcode_1.TabIndex = 40
        '
        'FilerName_1
        '
        Me.FilerName_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FilerName_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.FilerName_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FilerName_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FilerName_1.ForeColor = System.Drawing.Color.Blue
        Me.FilerName_1.Location = New System.Drawing.Point(28, 45)
        Me.FilerName_1.Name = "FilerName_1"
        Me.FilerName_1.ReadOnly = True
        Me.FilerName_1.Size = New System.Drawing.Size(319, 15)
        Me.FilerName_1.TabIndex = 30
        '
        'FilerTelephone_1
        '
        Me.FilerTelephone_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FilerTelephone_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.FilerTelephone_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FilerTelephone_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FilerTelephone_1.ForeColor = System.Drawing.Color.Blue
        Me.FilerTelephone_1.Location = New System.Drawing.Point(28, 109)
        Me.FilerTelephone_1.Name = "FilerTelephone_1"
        Me.FilerTelephone_1.ReadOnly = True
        Me.FilerTelephone_1.Size = New System.Drawing.Size(318, 15)
        Me.FilerTelephone_1.TabIndex = 34
        '
        'FilerCityStateZipcode_1
        '
        Me.FilerCityStateZipcode_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FilerCityStateZipcode_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.FilerCityStateZipcode_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FilerCityStateZipcode_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FilerCityStateZipcode_1.ForeColor = System.Drawing.Color.Blue
        Me.FilerCityStateZipcode_1.Location = New System.Drawing.Point(28, 93)
        Me.FilerCityStateZipcode_1.Name = "FilerCityStateZipcode_1"
        Me.FilerCityStateZipcode_1.ReadOnly = True
        Me.FilerCityStateZipcode_1.Size = New System.Drawing.Size(318, 15)
        Me.FilerCityStateZipcode_1.TabIndex = 33
        '
        'FilerStreetAddress1_1
        '
        Me.FilerStreetAddress1_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FilerStreetAddress1_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.FilerStreetAddress1_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FilerStreetAddress1_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FilerStreetAddress1_1.ForeColor = System.Drawing.Color.Blue
        Me.FilerStreetAddress1_1.Location = New System.Drawing.Point(28, 77)
        Me.FilerStreetAddress1_1.Name = "FilerStreetAddress1_1"
        Me.FilerStreetAddress1_1.ReadOnly = True
        Me.FilerStreetAddress1_1.Size = New System.Drawing.Size(319, 15)
        Me.FilerStreetAddress1_1.TabIndex = 32
        '
        'FilerStreetAddress_1
        '
        Me.FilerStreetAddress_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FilerStreetAddress_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.FilerStreetAddress_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FilerStreetAddress_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FilerStreetAddress_1.ForeColor = System.Drawing.Color.Blue
        Me.FilerStreetAddress_1.Location = New System.Drawing.Point(28, 61)
        Me.FilerStreetAddress_1.Name = "FilerStreetAddress_1"
        Me.FilerStreetAddress_1.ReadOnly = True
        Me.FilerStreetAddress_1.Size = New System.Drawing.Size(319, 15)
        Me.FilerStreetAddress_1.TabIndex = 31
        '
        'TinNot_1
        '
        Me.TinNot_1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TinNot_1.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.TinNot_1.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TinNot_1.ForeColor = System.Drawing.Color.Blue
        Me.TinNot_1.Location = New System.Drawing.Point(311, 392)
        Me.TinNot_1.MaxLength = 1
        Me.TinNot_1.Multiline = True
        Me.TinNot_1.Name = "TinNot_1"
        Me.TinNot_1.Size = New System.Drawing.Size(20, 18)
        Me.TinNot_1.TabIndex = 16
        Me.TinNot_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Corrected_1
        '
        Me.Corrected_1.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Corrected_1.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Corrected_1.ForeColor = System.Drawing.Color.Blue
        Me.Corrected_1.Location = New System.Drawing.Point(280, 7)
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
        Me.Void_1.Location = New System.Drawing.Point(200, 7)
        Me.Void_1.MaxLength = 1
        Me.Void_1.Multiline = True
        Me.Void_1.Name = "Void_1"
        Me.Void_1.Size = New System.Drawing.Size(20, 18)
        Me.Void_1.TabIndex = 0
        Me.Void_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Frm1099DIV
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ClientSize = New System.Drawing.Size(741, 550)
        Me.Controls.Add(Me.closeform)
        Me.Controls.Add(Me.Reset)
        Me.Controls.Add(Me.Save)
        Me.Controls.Add(Me.Frame1_1)
        Me.Controls.Add(Me.bt_close)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Frame1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "Frm1099DIV"
        Me.Text = "Frm1099DIV"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Frame1.ResumeLayout(False)
        Me.Frame1.PerformLayout()
        Me.Frame1_1.ResumeLayout(False)
        Me.Frame1_1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents closeform As System.Windows.Forms.Button
    Friend WithEvents Reset As System.Windows.Forms.Button
    Friend WithEvents Save As System.Windows.Forms.Button
    Friend WithEvents Frame1 As System.Windows.Forms.GroupBox
    Friend WithEvents bt_close As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents FilerIdentificationNumber As System.Windows.Forms.TextBox
    Friend WithEvents RecipientSocialSecurityNumber As System.Windows.Forms.TextBox
    Friend WithEvents RecipientStreetAddress As System.Windows.Forms.TextBox
    Friend WithEvents RecipientName1 As System.Windows.Forms.TextBox
    Friend WithEvents RecipientName As System.Windows.Forms.TextBox
    Friend WithEvents AccountNumber As System.Windows.Forms.TextBox
    Friend WithEvents RecipientCityStateZipcode As System.Windows.Forms.TextBox
    Friend WithEvents FilerName As System.Windows.Forms.TextBox
    Friend WithEvents FilerTelephone As System.Windows.Forms.TextBox
    Friend WithEvents FilerCityStateZipcode As System.Windows.Forms.TextBox
    Friend WithEvents FilerStreetAddress1 As System.Windows.Forms.TextBox
    Friend WithEvents FilerStreetAddress As System.Windows.Forms.TextBox
    Friend WithEvents Corrected As System.Windows.Forms.TextBox
    Friend WithEvents Void As System.Windows.Forms.TextBox
    Friend WithEvents RecipientStreetAddress1 As System.Windows.Forms.TextBox
    Friend WithEvents QualifiedDividends As System.Windows.Forms.TextBox
    Friend WithEvents TotalOrdinaryDividends As System.Windows.Forms.TextBox
    Friend WithEvents NoncashLiquidationDistr As System.Windows.Forms.TextBox
    Friend WithEvents ForeignCountryOrUSPossession As System.Windows.Forms.TextBox
    Friend WithEvents InvestmentExpenses As System.Windows.Forms.TextBox
    Friend WithEvents FederalIncomeTaxWithheld As System.Windows.Forms.TextBox
    Friend WithEvents CollectiblesGain As System.Windows.Forms.TextBox
    Friend WithEvents CashLiquidationDistr As System.Windows.Forms.TextBox
    Friend WithEvents ForeignTaxPaid As System.Windows.Forms.TextBox
    Friend WithEvents NondividendsDistributions As System.Windows.Forms.TextBox
    Friend WithEvents Section1202Gain As System.Windows.Forms.TextBox
    Friend WithEvents UnrecapSec1250Gain As System.Windows.Forms.TextBox
    Friend WithEvents TotalCapitalGain As System.Windows.Forms.TextBox
    Friend WithEvents TinNot As System.Windows.Forms.TextBox
    Friend WithEvents IDRECIPIENT As System.Windows.Forms.TextBox
    Friend WithEvents IDFILER As System.Windows.Forms.TextBox
    Friend WithEvents EFILE As System.Windows.Forms.TextBox
    Friend WithEvents IDFORM As System.Windows.Forms.TextBox
    Friend WithEvents LabelCurrentYear As System.Windows.Forms.Label
    Friend WithEvents Frame1_1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents IDRECIPIENT_1 As System.Windows.Forms.TextBox
    Friend WithEvents IDFILER_1 As System.Windows.Forms.TextBox
    Friend WithEvents EFILE_1 As System.Windows.Forms.TextBox
    Friend WithEvents IDFORM_1 As System.Windows.Forms.TextBox
    Friend WithEvents NoncashLiquidationDistr_1 As System.Windows.Forms.TextBox
    Friend WithEvents ForeignCountryOrUSPossession_1 As System.Windows.Forms.TextBox
    Friend WithEvents InvestmentExpenses_1 As System.Windows.Forms.TextBox
    Friend WithEvents FederalIncomeTaxWithheld_1 As System.Windows.Forms.TextBox
    Friend WithEvents CollectiblesGain_1 As System.Windows.Forms.TextBox
    Friend WithEvents CashLiquidationDistr_1 As System.Windows.Forms.TextBox
    Friend WithEvents ForeignTaxPaid_1 As System.Windows.Forms.TextBox
    Friend WithEvents NondividendsDistributions_1 As System.Windows.Forms.TextBox
    Friend WithEvents Section1202Gain_1 As System.Windows.Forms.TextBox
    Friend WithEvents UnrecapSec1250Gain_1 As System.Windows.Forms.TextBox
    Friend WithEvents TotalCapitalGain_1 As System.Windows.Forms.TextBox
    Friend WithEvents QualifiedDividends_1 As System.Windows.Forms.TextBox
    Friend WithEvents TotalOrdinaryDividends_1 As System.Windows.Forms.TextBox
    Friend WithEvents FilerIdentificationNumber_1 As System.Windows.Forms.TextBox
    Friend WithEvents RecipientSocialSecurityNumber_1 As System.Windows.Forms.TextBox
    Friend WithEvents RecipientStreetAddress1_1 As System.Windows.Forms.TextBox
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
    Friend WithEvents TinNot_1 As System.Windows.Forms.TextBox
    Friend WithEvents Corrected_1 As System.Windows.Forms.TextBox
    Friend WithEvents Void_1 As System.Windows.Forms.TextBox
End Class
