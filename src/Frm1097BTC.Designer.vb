<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm1097BTC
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
        Me.bt_close = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.closeform = New System.Windows.Forms.Button()
        Me.Reset = New System.Windows.Forms.Button()
        Me.Save = New System.Windows.Forms.Button()
        Me.Frame1 = New System.Windows.Forms.GroupBox()
        Me.LabelTitle = New System.Windows.Forms.Label()
        Me.LabelFiler = New System.Windows.Forms.Label()
        Me.LabelFilerIdentificationNumber = New System.Windows.Forms.Label()
        Me.LabelRecipientSocialSecurityNumber = New System.Windows.Forms.Label()
        Me.LabelRecipientName = New System.Windows.Forms.Label()
        Me.LabelRecipientStreetAddress = New System.Windows.Forms.Label()
        Me.LabelRecipientCityStateZipcode = New System.Windows.Forms.Label()
        Me.LabelVoid = New System.Windows.Forms.Label()
        Me.LabelIssuerOfBondOrItsAgent = New System.Windows.Forms.Label()
        Me.LabelAnEntity = New System.Windows.Forms.Label()
        Me.LabelBondIssue = New System.Windows.Forms.Label()
        Me.LabelMaturity = New System.Windows.Forms.Label()
        Me.LabelCUSIPNo = New System.Windows.Forms.Label()
        Me.LabelCode = New System.Windows.Forms.Label()
        Me.LabelBondIssuerEIN = New System.Windows.Forms.Label()
        Me.LabelBondIssuerName = New System.Windows.Forms.Label()
        Me.LabelStatedPrincipal = New System.Windows.Forms.Label()
        Me.LabelAllowanceDateCredit4a = New System.Windows.Forms.Label()
        Me.LabelAllowanceDateCredit4b = New System.Windows.Forms.Label()
        Me.LabelAllowanceDateCredit4c = New System.Windows.Forms.Label()
        Me.LabelAllowanceDateCredit4d = New System.Windows.Forms.Label()
        Me.Void = New System.Windows.Forms.TextBox()
        Me.IssuerOfBondOrItsAgent = New System.Windows.Forms.TextBox()
        Me.AnEntity = New System.Windows.Forms.TextBox()
        Me.BondIssueMM = New System.Windows.Forms.TextBox()
        Me.BondIssueDD = New System.Windows.Forms.TextBox()
        Me.BondIssueYYYY = New System.Windows.Forms.TextBox()
        Me.MaturityMM = New System.Windows.Forms.TextBox()
        Me.MaturityDD = New System.Windows.Forms.TextBox()
        Me.MaturityYYYY = New System.Windows.Forms.TextBox()
        Me.CUSIPNo = New System.Windows.Forms.TextBox()
        Me.Code = New System.Windows.Forms.TextBox()
        Me.BondIssuerEIN = New System.Windows.Forms.TextBox()
        Me.BondIssuerName = New System.Windows.Forms.TextBox()
        Me.StatedPrincipal = New System.Windows.Forms.TextBox()
        Me.AllowanceDateCredit4a = New System.Windows.Forms.TextBox()
        Me.AllowanceDateCredit4b = New System.Windows.Forms.TextBox()
        Me.AllowanceDateCredit4c = New System.Windows.Forms.TextBox()
        Me.AllowanceDateCredit4d = New System.Windows.Forms.TextBox()
        Me.FilerName = New System.Windows.Forms.TextBox()
        Me.FilerStreetAddress = New System.Windows.Forms.TextBox()
        Me.FilerStreetAddress1 = New System.Windows.Forms.TextBox()
        Me.FilerCityStateZipcode = New System.Windows.Forms.TextBox()
        Me.FilerTelephone = New System.Windows.Forms.TextBox()
        Me.FilerIdentificationNumber = New System.Windows.Forms.TextBox()
        Me.RecipientSocialSecurityNumber = New System.Windows.Forms.TextBox()
        Me.RecipientName = New System.Windows.Forms.TextBox()
        Me.RecipientName1 = New System.Windows.Forms.TextBox()
        Me.RecipientStreetAddress = New System.Windows.Forms.TextBox()
        Me.RecipientCityStateZipcode = New System.Windows.Forms.TextBox()
        Me.IDFORM = New System.Windows.Forms.TextBox()
        Me.IDFILER = New System.Windows.Forms.TextBox()
        Me.IDRECIPIENT = New System.Windows.Forms.TextBox()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Frame1.SuspendLayout()
        Me.SuspendLayout()
        '
        'bt_close
        '
        Me.bt_close.BackColor = System.Drawing.Color.White
        Me.bt_close.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.bt_close.Location = New System.Drawing.Point(711, 0)
        Me.bt_close.Name = "bt_close"
        Me.bt_close.Size = New System.Drawing.Size(29, 28)
        Me.bt_close.TabIndex = 22
        Me.bt_close.Text = "X"
        Me.bt_close.UseVisualStyleBackColor = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New System.Drawing.Point(0, -1)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(740, 28)
        Me.PictureBox1.TabIndex = 79
        Me.PictureBox1.TabStop = False
        '
        'Save
        '
        Me.Save.BackColor = System.Drawing.Color.White
        Me.Save.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Save.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Save.Location = New System.Drawing.Point(200, 366)
        Me.Save.Name = "Save"
        Me.Save.Size = New System.Drawing.Size(79, 32)
        Me.Save.TabIndex = 19
        Me.Save.Text = "Save"
        Me.Save.UseVisualStyleBackColor = False
        '
        'Reset
        '
        Me.Reset.BackColor = System.Drawing.Color.White
        Me.Reset.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Reset.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Reset.Location = New System.Drawing.Point(336, 366)
        Me.Reset.Name = "Reset"
        Me.Reset.Size = New System.Drawing.Size(79, 32)
        Me.Reset.TabIndex = 20
        Me.Reset.Text = "Reset"
        Me.Reset.UseVisualStyleBackColor = False
        '
        'closeform
        '
        Me.closeform.BackColor = System.Drawing.Color.White
        Me.closeform.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.closeform.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.closeform.Location = New System.Drawing.Point(481, 366)
        Me.closeform.Name = "closeform"
        Me.closeform.Size = New System.Drawing.Size(79, 32)
        Me.closeform.TabIndex = 21
        Me.closeform.Text = "Close"
        Me.closeform.UseVisualStyleBackColor = False
        '
        'Frame1
        '
        Me.Frame1.Controls.Add(Me.LabelTitle)
        Me.Frame1.Controls.Add(Me.LabelFiler)
        Me.Frame1.Controls.Add(Me.LabelFilerIdentificationNumber)
        Me.Frame1.Controls.Add(Me.LabelRecipientSocialSecurityNumber)
        Me.Frame1.Controls.Add(Me.LabelRecipientName)
        Me.Frame1.Controls.Add(Me.LabelRecipientStreetAddress)
        Me.Frame1.Controls.Add(Me.LabelRecipientCityStateZipcode)
        Me.Frame1.Controls.Add(Me.LabelVoid)
        Me.Frame1.Controls.Add(Me.LabelIssuerOfBondOrItsAgent)
        Me.Frame1.Controls.Add(Me.LabelAnEntity)
        Me.Frame1.Controls.Add(Me.LabelBondIssue)
        Me.Frame1.Controls.Add(Me.LabelMaturity)
        Me.Frame1.Controls.Add(Me.LabelCUSIPNo)
        Me.Frame1.Controls.Add(Me.LabelCode)
        Me.Frame1.Controls.Add(Me.LabelBondIssuerEIN)
        Me.Frame1.Controls.Add(Me.LabelBondIssuerName)
        Me.Frame1.Controls.Add(Me.LabelStatedPrincipal)
        Me.Frame1.Controls.Add(Me.LabelAllowanceDateCredit4a)
        Me.Frame1.Controls.Add(Me.LabelAllowanceDateCredit4b)
        Me.Frame1.Controls.Add(Me.LabelAllowanceDateCredit4c)
        Me.Frame1.Controls.Add(Me.LabelAllowanceDateCredit4d)
        Me.Frame1.Controls.Add(Me.Void)
        Me.Frame1.Controls.Add(Me.IssuerOfBondOrItsAgent)
        Me.Frame1.Controls.Add(Me.AnEntity)
        Me.Frame1.Controls.Add(Me.BondIssueMM)
        Me.Frame1.Controls.Add(Me.BondIssueDD)
        Me.Frame1.Controls.Add(Me.BondIssueYYYY)
        Me.Frame1.Controls.Add(Me.MaturityMM)
        Me.Frame1.Controls.Add(Me.MaturityDD)
        Me.Frame1.Controls.Add(Me.MaturityYYYY)
        Me.Frame1.Controls.Add(Me.CUSIPNo)
        Me.Frame1.Controls.Add(Me.Code)
        Me.Frame1.Controls.Add(Me.BondIssuerEIN)
        Me.Frame1.Controls.Add(Me.BondIssuerName)
        Me.Frame1.Controls.Add(Me.StatedPrincipal)
        Me.Frame1.Controls.Add(Me.AllowanceDateCredit4a)
        Me.Frame1.Controls.Add(Me.AllowanceDateCredit4b)
        Me.Frame1.Controls.Add(Me.AllowanceDateCredit4c)
        Me.Frame1.Controls.Add(Me.AllowanceDateCredit4d)
        Me.Frame1.Controls.Add(Me.FilerName)
        Me.Frame1.Controls.Add(Me.FilerStreetAddress)
        Me.Frame1.Controls.Add(Me.FilerStreetAddress1)
        Me.Frame1.Controls.Add(Me.FilerCityStateZipcode)
        Me.Frame1.Controls.Add(Me.FilerTelephone)
        Me.Frame1.Controls.Add(Me.FilerIdentificationNumber)
        Me.Frame1.Controls.Add(Me.RecipientSocialSecurityNumber)
        Me.Frame1.Controls.Add(Me.RecipientName)
        Me.Frame1.Controls.Add(Me.RecipientName1)
        Me.Frame1.Controls.Add(Me.RecipientStreetAddress)
        Me.Frame1.Controls.Add(Me.RecipientCityStateZipcode)
        Me.Frame1.Controls.Add(Me.IDFORM)
        Me.Frame1.Controls.Add(Me.IDFILER)
        Me.Frame1.Controls.Add(Me.IDRECIPIENT)
        Me.Frame1.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame1.Location = New System.Drawing.Point(0, 27)
        Me.Frame1.Name = "Frame1"
        Me.Frame1.Size = New System.Drawing.Size(740, 331)
        Me.Frame1.TabIndex = 0
        Me.Frame1.TabStop = False
        '
        'LabelTitle
        '
        Me.LabelTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTitle.Location = New System.Drawing.Point(230, 7)
        Me.LabelTitle.Name = "LabelTitle"
        Me.LabelTitle.Size = New System.Drawing.Size(500, 17)
        Me.LabelTitle.Text = "Form 1097-BTC   Bond Tax Credit   2010"
        Me.LabelTitle.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LabelFiler
        '
        Me.LabelFiler.Location = New System.Drawing.Point(15, 26)
        Me.LabelFiler.Name = "LabelFiler"
        Me.LabelFiler.Size = New System.Drawing.Size(330, 24)
        Me.LabelFiler.Text = "FILER'S name, street address, city, state, ZIP code, and telephone no."
        '
        'LabelFilerIdentificationNumber
        '
        Me.LabelFilerIdentificationNumber.Location = New System.Drawing.Point(15, 136)
        Me.LabelFilerIdentificationNumber.Name = "LabelFilerIdentificationNumber"
        Me.LabelFilerIdentificationNumber.Size = New System.Drawing.Size(160, 24)
        Me.LabelFilerIdentificationNumber.Text = "FILER'S federal identification number"
        '
        'LabelRecipientSocialSecurityNumber
        '
        Me.LabelRecipientSocialSecurityNumber.Location = New System.Drawing.Point(181, 136)
        Me.LabelRecipientSocialSecurityNumber.Name = "LabelRecipientSocialSecurityNumber"
        Me.LabelRecipientSocialSecurityNumber.Size = New System.Drawing.Size(160, 24)
        Me.LabelRecipientSocialSecurityNumber.Text = "RECIPIENT'S identification number"
        '
        'LabelRecipientName
        '
        Me.LabelRecipientName.Location = New System.Drawing.Point(15, 184)
        Me.LabelRecipientName.Name = "LabelRecipientName"
        Me.LabelRecipientName.Size = New System.Drawing.Size(330, 13)
        Me.LabelRecipientName.Text = "RECIPIENT'S name"
        '
        'LabelRecipientStreetAddress
        '
        Me.LabelRecipientStreetAddress.Location = New System.Drawing.Point(15, 238)
        Me.LabelRecipientStreetAddress.Name = "LabelRecipientStreetAddress"
        Me.LabelRecipientStreetAddress.Size = New System.Drawing.Size(330, 13)
        Me.LabelRecipientStreetAddress.Text = "Street address (including apt. no.)"
        '
        'LabelRecipientCityStateZipcode
        '
        Me.LabelRecipientCityStateZipcode.Location = New System.Drawing.Point(15, 274)
        Me.LabelRecipientCityStateZipcode.Name = "LabelRecipientCityStateZipcode"
        Me.LabelRecipientCityStateZipcode.Size = New System.Drawing.Size(330, 13)
        Me.LabelRecipientCityStateZipcode.Text = "City, state, and ZIP code"
        '
        'LabelVoid
        '
        Me.LabelVoid.Location = New System.Drawing.Point(150, 9)
        Me.LabelVoid.Name = "LabelVoid"
        Me.LabelVoid.Size = New System.Drawing.Size(44, 13)
        Me.LabelVoid.Text = "VOID"
        '
        'LabelIssuerOfBondOrItsAgent
        '
        Me.LabelIssuerOfBondOrItsAgent.Location = New System.Drawing.Point(384, 34)
        Me.LabelIssuerOfBondOrItsAgent.Name = "LabelIssuerOfBondOrItsAgent"
        Me.LabelIssuerOfBondOrItsAgent.Size = New System.Drawing.Size(346, 24)
        Me.LabelIssuerOfBondOrItsAgent.Text = "Check if: issuer of bond or its agent filing for the credit being reported"
        '
        'LabelAnEntity
        '
        Me.LabelAnEntity.Location = New System.Drawing.Point(384, 64)
        Me.LabelAnEntity.Name = "LabelAnEntity"
        Me.LabelAnEntity.Size = New System.Drawing.Size(346, 24)
        Me.LabelAnEntity.Text = "Check if: an entity or a person that received or should have received a tax credit and is distributing it to others"
        '
        'LabelBondIssue
        '
        Me.LabelBondIssue.Location = New System.Drawing.Point(360, 96)
        Me.LabelBondIssue.Name = "LabelBondIssue"
        Me.LabelBondIssue.Size = New System.Drawing.Size(175, 13)
        Me.LabelBondIssue.Text = "Bond issue date (MM DD YYYY)"
        '
        'LabelMaturity
        '
        Me.LabelMaturity.Location = New System.Drawing.Point(550, 96)
        Me.LabelMaturity.Name = "LabelMaturity"
        Me.LabelMaturity.Size = New System.Drawing.Size(175, 13)
        Me.LabelMaturity.Text = "Maturity date (MM DD YYYY)"
        '
        'LabelCUSIPNo
        '
        Me.LabelCUSIPNo.Location = New System.Drawing.Point(360, 134)
        Me.LabelCUSIPNo.Name = "LabelCUSIPNo"
        Me.LabelCUSIPNo.Size = New System.Drawing.Size(175, 13)
        Me.LabelCUSIPNo.Text = "CUSIP no."
        '
        'LabelCode
        '
        Me.LabelCode.Location = New System.Drawing.Point(550, 134)
        Me.LabelCode.Name = "LabelCode"
        Me.LabelCode.Size = New System.Drawing.Size(175, 13)
        Me.LabelCode.Text = "Code"
        '
        'LabelBondIssuerEIN
        '
        Me.LabelBondIssuerEIN.Location = New System.Drawing.Point(360, 172)
        Me.LabelBondIssuerEIN.Name = "LabelBondIssuerEIN"
        Me.LabelBondIssuerEIN.Size = New System.Drawing.Size(175, 13)
        Me.LabelBondIssuerEIN.Text = "Bond issuer's EIN"
        '
        'LabelBondIssuerName
        '
        Me.LabelBondIssuerName.Location = New System.Drawing.Point(550, 172)
        Me.LabelBondIssuerName.Name = "LabelBondIssuerName"
        Me.LabelBondIssuerName.Size = New System.Drawing.Size(175, 13)
        Me.LabelBondIssuerName.Text = "Bond issuer's name"
        '
        'LabelStatedPrincipal
        '
        Me.LabelStatedPrincipal.Location = New System.Drawing.Point(360, 210)
        Me.LabelStatedPrincipal.Name = "LabelStatedPrincipal"
        Me.LabelStatedPrincipal.Size = New System.Drawing.Size(175, 13)
        Me.LabelStatedPrincipal.Text = "3  Stated principal"
        '
        'LabelAllowanceDateCredit4a
        '
        Me.LabelAllowanceDateCredit4a.Location = New System.Drawing.Point(360, 248)
        Me.LabelAllowanceDateCredit4a.Name = "LabelAllowanceDateCredit4a"
        Me.LabelAllowanceDateCredit4a.Size = New System.Drawing.Size(175, 13)
        Me.LabelAllowanceDateCredit4a.Text = "4a  Allowance date credit"
        '
        'LabelAllowanceDateCredit4b
        '
        Me.LabelAllowanceDateCredit4b.Location = New System.Drawing.Point(550, 248)
        Me.LabelAllowanceDateCredit4b.Name = "LabelAllowanceDateCredit4b"
        Me.LabelAllowanceDateCredit4b.Size = New System.Drawing.Size(175, 13)
        Me.LabelAllowanceDateCredit4b.Text = "4b  Allowance date credit"
        '
        'LabelAllowanceDateCredit4c
        '
        Me.LabelAllowanceDateCredit4c.Location = New System.Drawing.Point(360, 286)
        Me.LabelAllowanceDateCredit4c.Name = "LabelAllowanceDateCredit4c"
        Me.LabelAllowanceDateCredit4c.Size = New System.Drawing.Size(175, 13)
        Me.LabelAllowanceDateCredit4c.Text = "4c  Allowance date credit"
        '
        'LabelAllowanceDateCredit4d
        '
        Me.LabelAllowanceDateCredit4d.Location = New System.Drawing.Point(550, 286)
        Me.LabelAllowanceDateCredit4d.Name = "LabelAllowanceDateCredit4d"
        Me.LabelAllowanceDateCredit4d.Size = New System.Drawing.Size(175, 13)
        Me.LabelAllowanceDateCredit4d.Text = "4d  Allowance date credit"
        '
        'Void
        '
        Me.Void.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Void.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Void.ForeColor = System.Drawing.Color.Blue
        Me.Void.Location = New System.Drawing.Point(196, 7)
        Me.Void.MaxLength = 1
        Me.Void.Multiline = True
        Me.Void.Name = "Void"
        Me.Void.Size = New System.Drawing.Size(18, 17)
        Me.Void.TabIndex = 0
        Me.Void.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'IssuerOfBondOrItsAgent
        '
        Me.IssuerOfBondOrItsAgent.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.IssuerOfBondOrItsAgent.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IssuerOfBondOrItsAgent.ForeColor = System.Drawing.Color.Blue
        Me.IssuerOfBondOrItsAgent.Location = New System.Drawing.Point(360, 36)
        Me.IssuerOfBondOrItsAgent.MaxLength = 1
        Me.IssuerOfBondOrItsAgent.Multiline = True
        Me.IssuerOfBondOrItsAgent.Name = "IssuerOfBondOrItsAgent"
        Me.IssuerOfBondOrItsAgent.Size = New System.Drawing.Size(18, 17)
        Me.IssuerOfBondOrItsAgent.TabIndex = 1
        Me.IssuerOfBondOrItsAgent.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'AnEntity
        '
        Me.AnEntity.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.AnEntity.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AnEntity.ForeColor = System.Drawing.Color.Blue
        Me.AnEntity.Location = New System.Drawing.Point(360, 66)
        Me.AnEntity.MaxLength = 1
        Me.AnEntity.Multiline = True
        Me.AnEntity.Name = "AnEntity"
        Me.AnEntity.Size = New System.Drawing.Size(18, 17)
        Me.AnEntity.TabIndex = 2
        Me.AnEntity.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BondIssueMM
        '
        Me.BondIssueMM.BackColor = System.Drawing.Color.Gainsboro
        Me.BondIssueMM.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.BondIssueMM.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BondIssueMM.ForeColor = System.Drawing.Color.Blue
        Me.BondIssueMM.Location = New System.Drawing.Point(360, 110)
        Me.BondIssueMM.MaxLength = 2
        Me.BondIssueMM.Name = "BondIssueMM"
        Me.BondIssueMM.Size = New System.Drawing.Size(31, 17)
        Me.BondIssueMM.TabIndex = 3
        '
        'BondIssueDD
        '
        Me.BondIssueDD.BackColor = System.Drawing.Color.Gainsboro
        Me.BondIssueDD.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.BondIssueDD.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BondIssueDD.ForeColor = System.Drawing.Color.Blue
        Me.BondIssueDD.Location = New System.Drawing.Point(396, 110)
        Me.BondIssueDD.MaxLength = 2
        Me.BondIssueDD.Name = "BondIssueDD"
        Me.BondIssueDD.Size = New System.Drawing.Size(32, 17)
        Me.BondIssueDD.TabIndex = 4
        '
        'BondIssueYYYY
        '
        Me.BondIssueYYYY.BackColor = System.Drawing.Color.Gainsboro
        Me.BondIssueYYYY.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.BondIssueYYYY.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BondIssueYYYY.ForeColor = System.Drawing.Color.Blue
        Me.BondIssueYYYY.Location = New System.Drawing.Point(433, 110)
        Me.BondIssueYYYY.MaxLength = 4
        Me.BondIssueYYYY.Name = "BondIssueYYYY"
        Me.BondIssueYYYY.Size = New System.Drawing.Size(55, 17)
        Me.BondIssueYYYY.TabIndex = 5
        '
        'MaturityMM
        '
        Me.MaturityMM.BackColor = System.Drawing.Color.Gainsboro
        Me.MaturityMM.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.MaturityMM.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaturityMM.ForeColor = System.Drawing.Color.Blue
        Me.MaturityMM.Location = New System.Drawing.Point(550, 110)
        Me.MaturityMM.MaxLength = 2
        Me.MaturityMM.Name = "MaturityMM"
        Me.MaturityMM.Size = New System.Drawing.Size(31, 17)
        Me.MaturityMM.TabIndex = 6
        '
        'MaturityDD
        '
        Me.MaturityDD.BackColor = System.Drawing.Color.Gainsboro
        Me.MaturityDD.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.MaturityDD.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaturityDD.ForeColor = System.Drawing.Color.Blue
        Me.MaturityDD.Location = New System.Drawing.Point(586, 110)
        Me.MaturityDD.MaxLength = 2
        Me.MaturityDD.Name = "MaturityDD"
        Me.MaturityDD.Size = New System.Drawing.Size(32, 17)
        Me.MaturityDD.TabIndex = 7
        '
        'MaturityYYYY
        '
        Me.MaturityYYYY.BackColor = System.Drawing.Color.Gainsboro
        Me.MaturityYYYY.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.MaturityYYYY.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaturityYYYY.ForeColor = System.Drawing.Color.Blue
        Me.MaturityYYYY.Location = New System.Drawing.Point(623, 110)
        Me.MaturityYYYY.MaxLength = 4
        Me.MaturityYYYY.Name = "MaturityYYYY"
        Me.MaturityYYYY.Size = New System.Drawing.Size(55, 17)
        Me.MaturityYYYY.TabIndex = 8
        '
        'CUSIPNo
        '
        Me.CUSIPNo.BackColor = System.Drawing.Color.Gainsboro
        Me.CUSIPNo.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.CUSIPNo.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CUSIPNo.ForeColor = System.Drawing.Color.Blue
        Me.CUSIPNo.Location = New System.Drawing.Point(360, 148)
        Me.CUSIPNo.Name = "CUSIPNo"
        Me.CUSIPNo.Size = New System.Drawing.Size(175, 17)
        Me.CUSIPNo.TabIndex = 9
        '
        'Code
        '
        Me.Code.BackColor = System.Drawing.Color.Gainsboro
        Me.Code.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Code.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Code.ForeColor = System.Drawing.Color.Blue
        Me.Code.Location = New System.Drawing.Point(550, 148)
        Me.Code.Name = "Code"
        Me.Code.Size = New System.Drawing.Size(60, 17)
        Me.Code.TabIndex = 10
        '
        'BondIssuerEIN
        '
        Me.BondIssuerEIN.BackColor = System.Drawing.Color.Gainsboro
        Me.BondIssuerEIN.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.BondIssuerEIN.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BondIssuerEIN.ForeColor = System.Drawing.Color.Blue
        Me.BondIssuerEIN.Location = New System.Drawing.Point(360, 186)
        Me.BondIssuerEIN.Name = "BondIssuerEIN"
        Me.BondIssuerEIN.Size = New System.Drawing.Size(120, 17)
        Me.BondIssuerEIN.TabIndex = 11
        '
        'BondIssuerName
        '
        Me.BondIssuerName.BackColor = System.Drawing.Color.Gainsboro
        Me.BondIssuerName.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.BondIssuerName.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BondIssuerName.ForeColor = System.Drawing.Color.Blue
        Me.BondIssuerName.Location = New System.Drawing.Point(550, 186)
        Me.BondIssuerName.Name = "BondIssuerName"
        Me.BondIssuerName.Size = New System.Drawing.Size(175, 17)
        Me.BondIssuerName.TabIndex = 12
        '
        'StatedPrincipal
        '
        Me.StatedPrincipal.BackColor = System.Drawing.Color.Gainsboro
        Me.StatedPrincipal.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.StatedPrincipal.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StatedPrincipal.ForeColor = System.Drawing.Color.Blue
        Me.StatedPrincipal.Location = New System.Drawing.Point(360, 224)
        Me.StatedPrincipal.Name = "StatedPrincipal"
        Me.StatedPrincipal.Size = New System.Drawing.Size(120, 17)
        Me.StatedPrincipal.TabIndex = 13
        Me.StatedPrincipal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'AllowanceDateCredit4a
        '
        Me.AllowanceDateCredit4a.BackColor = System.Drawing.Color.Gainsboro
        Me.AllowanceDateCredit4a.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.AllowanceDateCredit4a.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AllowanceDateCredit4a.ForeColor = System.Drawing.Color.Blue
        Me.AllowanceDateCredit4a.Location = New System.Drawing.Point(360, 262)
        Me.AllowanceDateCredit4a.Name = "AllowanceDateCredit4a"
        Me.AllowanceDateCredit4a.Size = New System.Drawing.Size(120, 17)
        Me.AllowanceDateCredit4a.TabIndex = 14
        Me.AllowanceDateCredit4a.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'AllowanceDateCredit4b
        '
        Me.AllowanceDateCredit4b.BackColor = System.Drawing.Color.Gainsboro
        Me.AllowanceDateCredit4b.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.AllowanceDateCredit4b.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AllowanceDateCredit4b.ForeColor = System.Drawing.Color.Blue
        Me.AllowanceDateCredit4b.Location = New System.Drawing.Point(550, 262)
        Me.AllowanceDateCredit4b.Name = "AllowanceDateCredit4b"
        Me.AllowanceDateCredit4b.Size = New System.Drawing.Size(120, 17)
        Me.AllowanceDateCredit4b.TabIndex = 15
        Me.AllowanceDateCredit4b.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'AllowanceDateCredit4c
        '
        Me.AllowanceDateCredit4c.BackColor = System.Drawing.Color.Gainsboro
        Me.AllowanceDateCredit4c.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.AllowanceDateCredit4c.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AllowanceDateCredit4c.ForeColor = System.Drawing.Color.Blue
        Me.AllowanceDateCredit4c.Location = New System.Drawing.Point(360, 300)
        Me.AllowanceDateCredit4c.Name = "AllowanceDateCredit4c"
        Me.AllowanceDateCredit4c.Size = New System.Drawing.Size(120, 17)
        Me.AllowanceDateCredit4c.TabIndex = 16
        Me.AllowanceDateCredit4c.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'AllowanceDateCredit4d
        '
        Me.AllowanceDateCredit4d.BackColor = System.Drawing.Color.Gainsboro
        Me.AllowanceDateCredit4d.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.AllowanceDateCredit4d.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AllowanceDateCredit4d.ForeColor = System.Drawing.Color.Blue
        Me.AllowanceDateCredit4d.Location = New System.Drawing.Point(550, 300)
        Me.AllowanceDateCredit4d.Name = "AllowanceDateCredit4d"
        Me.AllowanceDateCredit4d.Size = New System.Drawing.Size(120, 17)
        Me.AllowanceDateCredit4d.TabIndex = 17
        Me.AllowanceDateCredit4d.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'FilerName
        '
        Me.FilerName.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.FilerName.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FilerName.Font = New System.Drawing.Font("Courier New", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FilerName.ForeColor = System.Drawing.Color.Blue
        Me.FilerName.Location = New System.Drawing.Point(21, 50)
        Me.FilerName.Name = "FilerName"
        Me.FilerName.ReadOnly = True
        Me.FilerName.Size = New System.Drawing.Size(320, 16)
        Me.FilerName.TabIndex = 28
        '
        'FilerStreetAddress
        '
        Me.FilerStreetAddress.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.FilerStreetAddress.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FilerStreetAddress.Font = New System.Drawing.Font("Courier New", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FilerStreetAddress.ForeColor = System.Drawing.Color.Blue
        Me.FilerStreetAddress.Location = New System.Drawing.Point(21, 66)
        Me.FilerStreetAddress.Name = "FilerStreetAddress"
        Me.FilerStreetAddress.ReadOnly = True
        Me.FilerStreetAddress.Size = New System.Drawing.Size(320, 16)
        Me.FilerStreetAddress.TabIndex = 29
        '
        'FilerStreetAddress1
        '
        Me.FilerStreetAddress1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.FilerStreetAddress1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FilerStreetAddress1.Font = New System.Drawing.Font("Courier New", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FilerStreetAddress1.ForeColor = System.Drawing.Color.Blue
        Me.FilerStreetAddress1.Location = New System.Drawing.Point(21, 82)
        Me.FilerStreetAddress1.Name = "FilerStreetAddress1"
        Me.FilerStreetAddress1.ReadOnly = True
        Me.FilerStreetAddress1.Size = New System.Drawing.Size(320, 16)
        Me.FilerStreetAddress1.TabIndex = 30
        '
        'FilerCityStateZipcode
        '
        Me.FilerCityStateZipcode.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.FilerCityStateZipcode.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FilerCityStateZipcode.Font = New System.Drawing.Font("Courier New", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FilerCityStateZipcode.ForeColor = System.Drawing.Color.Blue
        Me.FilerCityStateZipcode.Location = New System.Drawing.Point(21, 98)
        Me.FilerCityStateZipcode.Name = "FilerCityStateZipcode"
        Me.FilerCityStateZipcode.ReadOnly = True
        Me.FilerCityStateZipcode.Size = New System.Drawing.Size(320, 16)
        Me.FilerCityStateZipcode.TabIndex = 31
        '
        'FilerTelephone
        '
        Me.FilerTelephone.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.FilerTelephone.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FilerTelephone.Font = New System.Drawing.Font("Courier New", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FilerTelephone.ForeColor = System.Drawing.Color.Blue
        Me.FilerTelephone.Location = New System.Drawing.Point(21, 114)
        Me.FilerTelephone.Name = "FilerTelephone"
        Me.FilerTelephone.ReadOnly = True
        Me.FilerTelephone.Size = New System.Drawing.Size(320, 16)
        Me.FilerTelephone.TabIndex = 32
        '
        'FilerIdentificationNumber
        '
        Me.FilerIdentificationNumber.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.FilerIdentificationNumber.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FilerIdentificationNumber.Font = New System.Drawing.Font("Courier New", 11!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FilerIdentificationNumber.ForeColor = System.Drawing.Color.Blue
        Me.FilerIdentificationNumber.Location = New System.Drawing.Point(15, 160)
        Me.FilerIdentificationNumber.Name = "FilerIdentificationNumber"
        Me.FilerIdentificationNumber.ReadOnly = True
        Me.FilerIdentificationNumber.Size = New System.Drawing.Size(160, 17)
        Me.FilerIdentificationNumber.TabIndex = 33
        '
        'RecipientSocialSecurityNumber
        '
        Me.RecipientSocialSecurityNumber.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RecipientSocialSecurityNumber.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RecipientSocialSecurityNumber.Font = New System.Drawing.Font("Courier New", 11!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecipientSocialSecurityNumber.ForeColor = System.Drawing.Color.Blue
        Me.RecipientSocialSecurityNumber.Location = New System.Drawing.Point(181, 160)
        Me.RecipientSocialSecurityNumber.Name = "RecipientSocialSecurityNumber"
        Me.RecipientSocialSecurityNumber.ReadOnly = True
        Me.RecipientSocialSecurityNumber.Size = New System.Drawing.Size(157, 17)
        Me.RecipientSocialSecurityNumber.TabIndex = 34
        '
        'RecipientName
        '
        Me.RecipientName.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RecipientName.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RecipientName.Font = New System.Drawing.Font("Courier New", 11!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecipientName.ForeColor = System.Drawing.Color.Blue
        Me.RecipientName.Location = New System.Drawing.Point(21, 198)
        Me.RecipientName.Name = "RecipientName"
        Me.RecipientName.ReadOnly = True
        Me.RecipientName.Size = New System.Drawing.Size(320, 17)
        Me.RecipientName.TabIndex = 35
        '
        'RecipientName1
        '
        Me.RecipientName1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RecipientName1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RecipientName1.Font = New System.Drawing.Font("Courier New", 11!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecipientName1.ForeColor = System.Drawing.Color.Blue
        Me.RecipientName1.Location = New System.Drawing.Point(21, 216)
        Me.RecipientName1.Name = "RecipientName1"
        Me.RecipientName1.ReadOnly = True
        Me.RecipientName1.Size = New System.Drawing.Size(320, 17)
        Me.RecipientName1.TabIndex = 36
        '
        'RecipientStreetAddress
        '
        Me.RecipientStreetAddress.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RecipientStreetAddress.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RecipientStreetAddress.Font = New System.Drawing.Font("Courier New", 11!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecipientStreetAddress.ForeColor = System.Drawing.Color.Blue
        Me.RecipientStreetAddress.Location = New System.Drawing.Point(21, 252)
        Me.RecipientStreetAddress.Name = "RecipientStreetAddress"
        Me.RecipientStreetAddress.ReadOnly = True
        Me.RecipientStreetAddress.Size = New System.Drawing.Size(320, 17)
        Me.RecipientStreetAddress.TabIndex = 37
        '
        'RecipientCityStateZipcode
        '
        Me.RecipientCityStateZipcode.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RecipientCityStateZipcode.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RecipientCityStateZipcode.Font = New System.Drawing.Font("Courier New", 11!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecipientCityStateZipcode.ForeColor = System.Drawing.Color.Blue
        Me.RecipientCityStateZipcode.Location = New System.Drawing.Point(21, 288)
        Me.RecipientCityStateZipcode.Name = "RecipientCityStateZipcode"
        Me.RecipientCityStateZipcode.ReadOnly = True
        Me.RecipientCityStateZipcode.Size = New System.Drawing.Size(320, 17)
        Me.RecipientCityStateZipcode.TabIndex = 38
        '
        'IDFORM
        '
        Me.IDFORM.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IDFORM.ForeColor = System.Drawing.Color.Blue
        Me.IDFORM.Location = New System.Drawing.Point(705, 9)
        Me.IDFORM.Multiline = True
        Me.IDFORM.Name = "IDFORM"
        Me.IDFORM.ReadOnly = True
        Me.IDFORM.Size = New System.Drawing.Size(24, 18)
        Me.IDFORM.TabIndex = 0
        Me.IDFORM.Visible = False
        '
        'IDFILER
        '
        Me.IDFILER.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IDFILER.ForeColor = System.Drawing.Color.Blue
        Me.IDFILER.Location = New System.Drawing.Point(705, 9)
        Me.IDFILER.Multiline = True
        Me.IDFILER.Name = "IDFILER"
        Me.IDFILER.ReadOnly = True
        Me.IDFILER.Size = New System.Drawing.Size(24, 18)
        Me.IDFILER.TabIndex = 0
        Me.IDFILER.Visible = False
        '
        'IDRECIPIENT
        '
        Me.IDRECIPIENT.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IDRECIPIENT.ForeColor = System.Drawing.Color.Blue
        Me.IDRECIPIENT.Location = New System.Drawing.Point(705, 9)
        Me.IDRECIPIENT.Multiline = True
        Me.IDRECIPIENT.Name = "IDRECIPIENT"
        Me.IDRECIPIENT.ReadOnly = True
        Me.IDRECIPIENT.Size = New System.Drawing.Size(24, 18)
        Me.IDRECIPIENT.TabIndex = 0
        Me.IDRECIPIENT.Visible = False
        '
        'Frm1097BTC
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ClientSize = New System.Drawing.Size(738, 410)
        Me.Controls.Add(Me.bt_close)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.closeform)
        Me.Controls.Add(Me.Reset)
        Me.Controls.Add(Me.Save)
        Me.Controls.Add(Me.Frame1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "Frm1097BTC"
        Me.Text = "Frm1097BTC"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Frame1.ResumeLayout(False)
        Me.Frame1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents bt_close As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents closeform As System.Windows.Forms.Button
    Friend WithEvents Reset As System.Windows.Forms.Button
    Friend WithEvents Save As System.Windows.Forms.Button
    Friend WithEvents Frame1 As System.Windows.Forms.GroupBox
    Friend WithEvents LabelTitle As System.Windows.Forms.Label
    Friend WithEvents LabelFiler As System.Windows.Forms.Label
    Friend WithEvents LabelFilerIdentificationNumber As System.Windows.Forms.Label
    Friend WithEvents LabelRecipientSocialSecurityNumber As System.Windows.Forms.Label
    Friend WithEvents LabelRecipientName As System.Windows.Forms.Label
    Friend WithEvents LabelRecipientStreetAddress As System.Windows.Forms.Label
    Friend WithEvents LabelRecipientCityStateZipcode As System.Windows.Forms.Label
    Friend WithEvents LabelVoid As System.Windows.Forms.Label
    Friend WithEvents LabelIssuerOfBondOrItsAgent As System.Windows.Forms.Label
    Friend WithEvents LabelAnEntity As System.Windows.Forms.Label
    Friend WithEvents LabelBondIssue As System.Windows.Forms.Label
    Friend WithEvents LabelMaturity As System.Windows.Forms.Label
    Friend WithEvents LabelCUSIPNo As System.Windows.Forms.Label
    Friend WithEvents LabelCode As System.Windows.Forms.Label
    Friend WithEvents LabelBondIssuerEIN As System.Windows.Forms.Label
    Friend WithEvents LabelBondIssuerName As System.Windows.Forms.Label
    Friend WithEvents LabelStatedPrincipal As System.Windows.Forms.Label
    Friend WithEvents LabelAllowanceDateCredit4a As System.Windows.Forms.Label
    Friend WithEvents LabelAllowanceDateCredit4b As System.Windows.Forms.Label
    Friend WithEvents LabelAllowanceDateCredit4c As System.Windows.Forms.Label
    Friend WithEvents LabelAllowanceDateCredit4d As System.Windows.Forms.Label
    Friend WithEvents Void As System.Windows.Forms.TextBox
    Friend WithEvents IssuerOfBondOrItsAgent As System.Windows.Forms.TextBox
    Friend WithEvents AnEntity As System.Windows.Forms.TextBox
    Friend WithEvents BondIssueMM As System.Windows.Forms.TextBox
    Friend WithEvents BondIssueDD As System.Windows.Forms.TextBox
    Friend WithEvents BondIssueYYYY As System.Windows.Forms.TextBox
    Friend WithEvents MaturityMM As System.Windows.Forms.TextBox
    Friend WithEvents MaturityDD As System.Windows.Forms.TextBox
    Friend WithEvents MaturityYYYY As System.Windows.Forms.TextBox
    Friend WithEvents CUSIPNo As System.Windows.Forms.TextBox
    Friend WithEvents Code As System.Windows.Forms.TextBox
    Friend WithEvents BondIssuerEIN As System.Windows.Forms.TextBox
    Friend WithEvents BondIssuerName As System.Windows.Forms.TextBox
    Friend WithEvents StatedPrincipal As System.Windows.Forms.TextBox
    Friend WithEvents AllowanceDateCredit4a As System.Windows.Forms.TextBox
    Friend WithEvents AllowanceDateCredit4b As System.Windows.Forms.TextBox
    Friend WithEvents AllowanceDateCredit4c As System.Windows.Forms.TextBox
    Friend WithEvents AllowanceDateCredit4d As System.Windows.Forms.TextBox
    Friend WithEvents FilerName As System.Windows.Forms.TextBox
    Friend WithEvents FilerStreetAddress As System.Windows.Forms.TextBox
    Friend WithEvents FilerStreetAddress1 As System.Windows.Forms.TextBox
    Friend WithEvents FilerCityStateZipcode As System.Windows.Forms.TextBox
    Friend WithEvents FilerTelephone As System.Windows.Forms.TextBox
    Friend WithEvents FilerIdentificationNumber As System.Windows.Forms.TextBox
    Friend WithEvents RecipientSocialSecurityNumber As System.Windows.Forms.TextBox
    Friend WithEvents RecipientName As System.Windows.Forms.TextBox
    Friend WithEvents RecipientName1 As System.Windows.Forms.TextBox
    Friend WithEvents RecipientStreetAddress As System.Windows.Forms.TextBox
    Friend WithEvents RecipientCityStateZipcode As System.Windows.Forms.TextBox
    Friend WithEvents IDFORM As System.Windows.Forms.TextBox
    Friend WithEvents IDFILER As System.Windows.Forms.TextBox
    Friend WithEvents IDRECIPIENT As System.Windows.Forms.TextBox
End Class
