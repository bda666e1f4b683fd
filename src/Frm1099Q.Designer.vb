<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm1099Q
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
        Me.LabelVoid = New System.Windows.Forms.Label()
        Me.Void = New System.Windows.Forms.TextBox()
        Me.LabelGrossDistribution = New System.Windows.Forms.Label()
        Me.GrossDistribution = New System.Windows.Forms.TextBox()
        Me.LabelEarnings = New System.Windows.Forms.Label()
        Me.Earnings = New System.Windows.Forms.TextBox()
        Me.LabelBasis = New System.Windows.Forms.Label()
        Me.Basis = New System.Windows.Forms.TextBox()
        Me.LabelTrusteeToTrusteeRollover = New System.Windows.Forms.Label()
        Me.TrusteeToTrusteeRollover = New System.Windows.Forms.TextBox()
        Me.LabelCheckPrivateBox = New System.Windows.Forms.Label()
        Me.CheckPrivate = New System.Windows.Forms.TextBox()
        Me.LabelCheckPrivate = New System.Windows.Forms.Label()
        Me.State = New System.Windows.Forms.TextBox()
        Me.LabelState = New System.Windows.Forms.Label()
        Me.State1 = New System.Windows.Forms.TextBox()
        Me.LabelState1 = New System.Windows.Forms.Label()
        Me.LabelDesignatedBeneficiary = New System.Windows.Forms.Label()
        Me.DesignatedBeneficiary = New System.Windows.Forms.TextBox()
        Me.LabelFiler = New System.Windows.Forms.Label()
        Me.FilerName = New System.Windows.Forms.TextBox()
        Me.FilerStreetAddress = New System.Windows.Forms.TextBox()
        Me.FilerStreetAddress1 = New System.Windows.Forms.TextBox()
        Me.FilerCityStateZipcode = New System.Windows.Forms.TextBox()
        Me.FilerTelephone = New System.Windows.Forms.TextBox()
        Me.LabelFilerIdentificationNumber = New System.Windows.Forms.Label()
        Me.FilerIdentificationNumber = New System.Windows.Forms.TextBox()
        Me.LabelRecipientSocialSecurityNumber = New System.Windows.Forms.Label()
        Me.RecipientSocialSecurityNumber = New System.Windows.Forms.TextBox()
        Me.LabelRecipientName = New System.Windows.Forms.Label()
        Me.RecipientName = New System.Windows.Forms.TextBox()
        Me.RecipientName1 = New System.Windows.Forms.TextBox()
        Me.LabelRecipientStreetAddress = New System.Windows.Forms.Label()
        Me.RecipientStreetAddress = New System.Windows.Forms.TextBox()
        Me.LabelRecipientCityStateZipcode = New System.Windows.Forms.Label()
        Me.RecipientCityStateZipcode = New System.Windows.Forms.TextBox()
        Me.IDRECIPIENT = New System.Windows.Forms.TextBox()
        Me.IDFILER = New System.Windows.Forms.TextBox()
        Me.IDFORM = New System.Windows.Forms.TextBox()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Frame1.SuspendLayout()
        Me.SuspendLayout()
        '
        'bt_close
        '
        Me.bt_close.Location = New System.Drawing.Point(709, 0)
        Me.bt_close.Name = "bt_close"
        Me.bt_close.Size = New System.Drawing.Size(29, 28)
        Me.bt_close.TabIndex = 23
        Me.bt_close.Text = "X"
        Me.bt_close.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.SteelBlue
        Me.PictureBox1.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(738, 28)
        Me.PictureBox1.TabIndex = 24
        Me.PictureBox1.TabStop = False
        '
        'Save
        '
        Me.Save.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Save.Location = New System.Drawing.Point(200, 368)
        Me.Save.Name = "Save"
        Me.Save.Size = New System.Drawing.Size(79, 32)
        Me.Save.TabIndex = 20
        Me.Save.Text = "Save"
        Me.Save.UseVisualStyleBackColor = True
        '
        'Reset
        '
        Me.Reset.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Reset.Location = New System.Drawing.Point(336, 368)
        Me.Reset.Name = "Reset"
        Me.Reset.Size = New System.Drawing.Size(79, 32)
        Me.Reset.TabIndex = 21
        Me.Reset.Text = "Reset"
        Me.Reset.UseVisualStyleBackColor = True
        '
        'closeform
        '
        Me.closeform.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.closeform.Location = New System.Drawing.Point(481, 368)
        Me.closeform.Name = "closeform"
        Me.closeform.Size = New System.Drawing.Size(79, 32)
        Me.closeform.TabIndex = 22
        Me.closeform.Text = "Close"
        Me.closeform.UseVisualStyleBackColor = True
        '
        'Frame1
        '
        Me.Frame1.Controls.Add(Me.LabelVoid)
        Me.Frame1.Controls.Add(Me.Void)
        Me.Frame1.Controls.Add(Me.LabelGrossDistribution)
        Me.Frame1.Controls.Add(Me.GrossDistribution)
        Me.Frame1.Controls.Add(Me.LabelEarnings)
        Me.Frame1.Controls.Add(Me.Earnings)
        Me.Frame1.Controls.Add(Me.LabelBasis)
        Me.Frame1.Controls.Add(Me.Basis)
        Me.Frame1.Controls.Add(Me.LabelTrusteeToTrusteeRollover)
        Me.Frame1.Controls.Add(Me.TrusteeToTrusteeRollover)
        Me.Frame1.Controls.Add(Me.LabelCheckPrivateBox)
        Me.Frame1.Controls.Add(Me.CheckPrivate)
        Me.Frame1.Controls.Add(Me.LabelCheckPrivate)
        Me.Frame1.Controls.Add(Me.State)
        Me.Frame1.Controls.Add(Me.LabelState)
        Me.Frame1.Controls.Add(Me.State1)
        Me.Frame1.Controls.Add(Me.LabelState1)
        Me.Frame1.Controls.Add(Me.LabelDesignatedBeneficiary)
        Me.Frame1.Controls.Add(Me.DesignatedBeneficiary)
        Me.Frame1.Controls.Add(Me.LabelFiler)
        Me.Frame1.Controls.Add(Me.FilerName)
        Me.Frame1.Controls.Add(Me.FilerStreetAddress)
        Me.Frame1.Controls.Add(Me.FilerStreetAddress1)
        Me.Frame1.Controls.Add(Me.FilerCityStateZipcode)
        Me.Frame1.Controls.Add(Me.FilerTelephone)
        Me.Frame1.Controls.Add(Me.LabelFilerIdentificationNumber)
        Me.Frame1.Controls.Add(Me.FilerIdentificationNumber)
        Me.Frame1.Controls.Add(Me.LabelRecipientSocialSecurityNumber)
        Me.Frame1.Controls.Add(Me.RecipientSocialSecurityNumber)
        Me.Frame1.Controls.Add(Me.LabelRecipientName)
        Me.Frame1.Controls.Add(Me.RecipientName)
        Me.Frame1.Controls.Add(Me.RecipientName1)
        Me.Frame1.Controls.Add(Me.LabelRecipientStreetAddress)
        Me.Frame1.Controls.Add(Me.RecipientStreetAddress)
        Me.Frame1.Controls.Add(Me.LabelRecipientCityStateZipcode)
        Me.Frame1.Controls.Add(Me.RecipientCityStateZipcode)
        Me.Frame1.Controls.Add(Me.IDRECIPIENT)
        Me.Frame1.Controls.Add(Me.IDFILER)
        Me.Frame1.Controls.Add(Me.IDFORM)
        Me.Frame1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame1.Location = New System.Drawing.Point(0, 28)
        Me.Frame1.Name = "Frame1"
        Me.Frame1.Size = New System.Drawing.Size(738, 332)
        Me.Frame1.TabIndex = 0
        Me.Frame1.TabStop = False
        Me.Frame1.Text = "Form 1099-Q  Payments From Qualified Education Programs  (2010)"
        '
        'LabelVoid
        '
        Me.LabelVoid.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelVoid.Location = New System.Drawing.Point(350, 20)
        Me.LabelVoid.Name = "LabelVoid"
        Me.LabelVoid.Size = New System.Drawing.Size(34, 14)
        Me.LabelVoid.Text = "VOID"
        '
        'Void
        '
        Me.Void.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Void.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Void.ForeColor = System.Drawing.Color.Blue
        Me.Void.Location = New System.Drawing.Point(386, 18)
        Me.Void.MaxLength = 1
        Me.Void.Multiline = True
        Me.Void.Name = "Void"
        Me.Void.Size = New System.Drawing.Size(18, 17)
        Me.Void.TabIndex = 0
        Me.Void.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelGrossDistribution
        '
        Me.LabelGrossDistribution.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelGrossDistribution.Location = New System.Drawing.Point(350, 44)
        Me.LabelGrossDistribution.Name = "LabelGrossDistribution"
        Me.LabelGrossDistribution.Size = New System.Drawing.Size(190, 24)
        Me.LabelGrossDistribution.Text = "1 Gross distribution"
        '
        'GrossDistribution
        '
        Me.GrossDistribution.BackColor = System.Drawing.Color.Gainsboro
        Me.GrossDistribution.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.GrossDistribution.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GrossDistribution.ForeColor = System.Drawing.Color.Blue
        Me.GrossDistribution.Location = New System.Drawing.Point(350, 68)
        Me.GrossDistribution.Name = "GrossDistribution"
        Me.GrossDistribution.Size = New System.Drawing.Size(170, 17)
        Me.GrossDistribution.TabIndex = 1
        Me.GrossDistribution.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelEarnings
        '
        Me.LabelEarnings.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelEarnings.Location = New System.Drawing.Point(548, 44)
        Me.LabelEarnings.Name = "LabelEarnings"
        Me.LabelEarnings.Size = New System.Drawing.Size(185, 24)
        Me.LabelEarnings.Text = "2 Earnings"
        '
        'Earnings
        '
        Me.Earnings.BackColor = System.Drawing.Color.Gainsboro
        Me.Earnings.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Earnings.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Earnings.ForeColor = System.Drawing.Color.Blue
        Me.Earnings.Location = New System.Drawing.Point(548, 68)
        Me.Earnings.Name = "Earnings"
        Me.Earnings.Size = New System.Drawing.Size(170, 17)
        Me.Earnings.TabIndex = 2
        Me.Earnings.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelBasis
        '
        Me.LabelBasis.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelBasis.Location = New System.Drawing.Point(350, 90)
        Me.LabelBasis.Name = "LabelBasis"
        Me.LabelBasis.Size = New System.Drawing.Size(190, 24)
        Me.LabelBasis.Text = "3 Basis"
        '
        'Basis
        '
        Me.Basis.BackColor = System.Drawing.Color.Gainsboro
        Me.Basis.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Basis.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Basis.ForeColor = System.Drawing.Color.Blue
        Me.Basis.Location = New System.Drawing.Point(350, 114)
        Me.Basis.Name = "Basis"
        Me.Basis.Size = New System.Drawing.Size(170, 17)
        Me.Basis.TabIndex = 3
        Me.Basis.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelTrusteeToTrusteeRollover
        '
        Me.LabelTrusteeToTrusteeRollover.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTrusteeToTrusteeRollover.Location = New System.Drawing.Point(548, 90)
        Me.LabelTrusteeToTrusteeRollover.Name = "LabelTrusteeToTrusteeRollover"
        Me.LabelTrusteeToTrusteeRollover.Size = New System.Drawing.Size(185, 24)
        Me.LabelTrusteeToTrusteeRollover.Text = "4 Trustee-to-trustee transfer"
        '
        'TrusteeToTrusteeRollover
        '
        Me.TrusteeToTrusteeRollover.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.TrusteeToTrusteeRollover.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TrusteeToTrusteeRollover.ForeColor = System.Drawing.Color.Blue
        Me.TrusteeToTrusteeRollover.Location = New System.Drawing.Point(548, 114)
        Me.TrusteeToTrusteeRollover.MaxLength = 1
        Me.TrusteeToTrusteeRollover.Multiline = True
        Me.TrusteeToTrusteeRollover.Name = "TrusteeToTrusteeRollover"
        Me.TrusteeToTrusteeRollover.Size = New System.Drawing.Size(18, 17)
        Me.TrusteeToTrusteeRollover.TabIndex = 4
        Me.TrusteeToTrusteeRollover.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelCheckPrivateBox
        '
        Me.LabelCheckPrivateBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCheckPrivateBox.Location = New System.Drawing.Point(350, 136)
        Me.LabelCheckPrivateBox.Name = "LabelCheckPrivateBox"
        Me.LabelCheckPrivateBox.Size = New System.Drawing.Size(380, 24)
        Me.LabelCheckPrivateBox.Text = "5 Check one:"
        '
        'CheckPrivate
        '
        Me.CheckPrivate.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.CheckPrivate.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckPrivate.ForeColor = System.Drawing.Color.Blue
        Me.CheckPrivate.Location = New System.Drawing.Point(350, 160)
        Me.CheckPrivate.MaxLength = 1
        Me.CheckPrivate.Multiline = True
        Me.CheckPrivate.Name = "CheckPrivate"
        Me.CheckPrivate.Size = New System.Drawing.Size(18, 17)
        Me.CheckPrivate.TabIndex = 5
        Me.CheckPrivate.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelCheckPrivate
        '
        Me.LabelCheckPrivate.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCheckPrivate.Location = New System.Drawing.Point(371, 162)
        Me.LabelCheckPrivate.Name = "LabelCheckPrivate"
        Me.LabelCheckPrivate.Size = New System.Drawing.Size(72, 14)
        Me.LabelCheckPrivate.Text = "Private"
        '
        'State
        '
        Me.State.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.State.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.State.ForeColor = System.Drawing.Color.Blue
        Me.State.Location = New System.Drawing.Point(445, 160)
        Me.State.MaxLength = 1
        Me.State.Multiline = True
        Me.State.Name = "State"
        Me.State.Size = New System.Drawing.Size(18, 17)
        Me.State.TabIndex = 6
        Me.State.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelState
        '
        Me.LabelState.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelState.Location = New System.Drawing.Point(466, 162)
        Me.LabelState.Name = "LabelState"
        Me.LabelState.Size = New System.Drawing.Size(72, 14)
        Me.LabelState.Text = "State"
        '
        'State1
        '
        Me.State1.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.State1.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.State1.ForeColor = System.Drawing.Color.Blue
        Me.State1.Location = New System.Drawing.Point(540, 160)
        Me.State1.MaxLength = 1
        Me.State1.Multiline = True
        Me.State1.Name = "State1"
        Me.State1.Size = New System.Drawing.Size(18, 17)
        Me.State1.TabIndex = 7
        Me.State1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelState1
        '
        Me.LabelState1.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelState1.Location = New System.Drawing.Point(561, 162)
        Me.LabelState1.Name = "LabelState1"
        Me.LabelState1.Size = New System.Drawing.Size(72, 14)
        Me.LabelState1.Text = "Coverdell ESA"
        '
        'LabelDesignatedBeneficiary
        '
        Me.LabelDesignatedBeneficiary.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelDesignatedBeneficiary.Location = New System.Drawing.Point(350, 182)
        Me.LabelDesignatedBeneficiary.Name = "LabelDesignatedBeneficiary"
        Me.LabelDesignatedBeneficiary.Size = New System.Drawing.Size(190, 24)
        Me.LabelDesignatedBeneficiary.Text = "6 If this box is checked, the recipient is not the designated beneficiary"
        '
        'DesignatedBeneficiary
        '
        Me.DesignatedBeneficiary.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.DesignatedBeneficiary.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DesignatedBeneficiary.ForeColor = System.Drawing.Color.Blue
        Me.DesignatedBeneficiary.Location = New System.Drawing.Point(350, 206)
        Me.DesignatedBeneficiary.MaxLength = 1
        Me.DesignatedBeneficiary.Multiline = True
        Me.DesignatedBeneficiary.Name = "DesignatedBeneficiary"
        Me.DesignatedBeneficiary.Size = New System.Drawing.Size(18, 17)
        Me.DesignatedBeneficiary.TabIndex = 8
        Me.DesignatedBeneficiary.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelFiler
        '
        Me.LabelFiler.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelFiler.Location = New System.Drawing.Point(12, 44)
        Me.LabelFiler.Name = "LabelFiler"
        Me.LabelFiler.Size = New System.Drawing.Size(330, 14)
        Me.LabelFiler.Text = "PAYER'S name, street address, city, state, ZIP code, and telephone no."
        '
        'FilerName
        '
        Me.FilerName.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.FilerName.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FilerName.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FilerName.ForeColor = System.Drawing.Color.Blue
        Me.FilerName.Location = New System.Drawing.Point(12, 60)
        Me.FilerName.Name = "FilerName"
        Me.FilerName.ReadOnly = True
        Me.FilerName.Size = New System.Drawing.Size(325, 17)
        Me.FilerName.TabIndex = 9
        '
        'FilerStreetAddress
        '
        Me.FilerStreetAddress.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.FilerStreetAddress.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FilerStreetAddress.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FilerStreetAddress.ForeColor = System.Drawing.Color.Blue
        Me.FilerStreetAddress.Location = New System.Drawing.Point(12, 77)
        Me.FilerStreetAddress.Name = "FilerStreetAddress"
        Me.FilerStreetAddress.ReadOnly = True
        Me.FilerStreetAddress.Size = New System.Drawing.Size(325, 17)
        Me.FilerStreetAddress.TabIndex = 10
        '
        'FilerStreetAddress1
        '
        Me.FilerStreetAddress1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.FilerStreetAddress1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FilerStreetAddress1.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FilerStreetAddress1.ForeColor = System.Drawing.Color.Blue
        Me.FilerStreetAddress1.Location = New System.Drawing.Point(12, 94)
        Me.FilerStreetAddress1.Name = "FilerStreetAddress1"
        Me.FilerStreetAddress1.ReadOnly = True
        Me.FilerStreetAddress1.Size = New System.Drawing.Size(325, 17)
        Me.FilerStreetAddress1.TabIndex = 11
        '
        'FilerCityStateZipcode
        '
        Me.FilerCityStateZipcode.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.FilerCityStateZipcode.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FilerCityStateZipcode.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FilerCityStateZipcode.ForeColor = System.Drawing.Color.Blue
        Me.FilerCityStateZipcode.Location = New System.Drawing.Point(12, 111)
        Me.FilerCityStateZipcode.Name = "FilerCityStateZipcode"
        Me.FilerCityStateZipcode.ReadOnly = True
        Me.FilerCityStateZipcode.Size = New System.Drawing.Size(325, 17)
        Me.FilerCityStateZipcode.TabIndex = 12
        '
        'FilerTelephone
        '
        Me.FilerTelephone.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.FilerTelephone.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FilerTelephone.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FilerTelephone.ForeColor = System.Drawing.Color.Blue
        Me.FilerTelephone.Location = New System.Drawing.Point(12, 128)
        Me.FilerTelephone.Name = "FilerTelephone"
        Me.FilerTelephone.ReadOnly = True
        Me.FilerTelephone.Size = New System.Drawing.Size(325, 17)
        Me.FilerTelephone.TabIndex = 13
        '
        'LabelFilerIdentificationNumber
        '
        Me.LabelFilerIdentificationNumber.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelFilerIdentificationNumber.Location = New System.Drawing.Point(12, 148)
        Me.LabelFilerIdentificationNumber.Name = "LabelFilerIdentificationNumber"
        Me.LabelFilerIdentificationNumber.Size = New System.Drawing.Size(160, 24)
        Me.LabelFilerIdentificationNumber.Text = "PAYER'S federal identification number"
        '
        'FilerIdentificationNumber
        '
        Me.FilerIdentificationNumber.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.FilerIdentificationNumber.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FilerIdentificationNumber.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FilerIdentificationNumber.ForeColor = System.Drawing.Color.Blue
        Me.FilerIdentificationNumber.Location = New System.Drawing.Point(12, 172)
        Me.FilerIdentificationNumber.Name = "FilerIdentificationNumber"
        Me.FilerIdentificationNumber.ReadOnly = True
        Me.FilerIdentificationNumber.Size = New System.Drawing.Size(155, 17)
        Me.FilerIdentificationNumber.TabIndex = 14
        '
        'LabelRecipientSocialSecurityNumber
        '
        Me.LabelRecipientSocialSecurityNumber.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelRecipientSocialSecurityNumber.Location = New System.Drawing.Point(182, 148)
        Me.LabelRecipientSocialSecurityNumber.Name = "LabelRecipientSocialSecurityNumber"
        Me.LabelRecipientSocialSecurityNumber.Size = New System.Drawing.Size(155, 24)
        Me.LabelRecipientSocialSecurityNumber.Text = "RECIPIENT'S identification number"
        '
        'RecipientSocialSecurityNumber
        '
        Me.RecipientSocialSecurityNumber.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RecipientSocialSecurityNumber.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RecipientSocialSecurityNumber.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecipientSocialSecurityNumber.ForeColor = System.Drawing.Color.Blue
        Me.RecipientSocialSecurityNumber.Location = New System.Drawing.Point(182, 172)
        Me.RecipientSocialSecurityNumber.Name = "RecipientSocialSecurityNumber"
        Me.RecipientSocialSecurityNumber.ReadOnly = True
        Me.RecipientSocialSecurityNumber.Size = New System.Drawing.Size(155, 17)
        Me.RecipientSocialSecurityNumber.TabIndex = 15
        '
        'LabelRecipientName
        '
        Me.LabelRecipientName.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelRecipientName.Location = New System.Drawing.Point(12, 196)
        Me.LabelRecipientName.Name = "LabelRecipientName"
        Me.LabelRecipientName.Size = New System.Drawing.Size(325, 14)
        Me.LabelRecipientName.Text = "RECIPIENT'S name"
        '
        'RecipientName
        '
        Me.RecipientName.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RecipientName.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RecipientName.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecipientName.ForeColor = System.Drawing.Color.Blue
        Me.RecipientName.Location = New System.Drawing.Point(12, 212)
        Me.RecipientName.Name = "RecipientName"
        Me.RecipientName.ReadOnly = True
        Me.RecipientName.Size = New System.Drawing.Size(325, 17)
        Me.RecipientName.TabIndex = 16
        '
        'RecipientName1
        '
        Me.RecipientName1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RecipientName1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RecipientName1.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecipientName1.ForeColor = System.Drawing.Color.Blue
        Me.RecipientName1.Location = New System.Drawing.Point(12, 229)
        Me.RecipientName1.Name = "RecipientName1"
        Me.RecipientName1.ReadOnly = True
        Me.RecipientName1.Size = New System.Drawing.Size(325, 17)
        Me.RecipientName1.TabIndex = 17
        '
        'LabelRecipientStreetAddress
        '
        Me.LabelRecipientStreetAddress.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelRecipientStreetAddress.Location = New System.Drawing.Point(12, 252)
        Me.LabelRecipientStreetAddress.Name = "LabelRecipientStreetAddress"
        Me.LabelRecipientStreetAddress.Size = New System.Drawing.Size(325, 14)
        Me.LabelRecipientStreetAddress.Text = "Street address (including apt. no.)"
        '
        'RecipientStreetAddress
        '
        Me.RecipientStreetAddress.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RecipientStreetAddress.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RecipientStreetAddress.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecipientStreetAddress.ForeColor = System.Drawing.Color.Blue
        Me.RecipientStreetAddress.Location = New System.Drawing.Point(12, 268)
        Me.RecipientStreetAddress.Name = "RecipientStreetAddress"
        Me.RecipientStreetAddress.ReadOnly = True
        Me.RecipientStreetAddress.Size = New System.Drawing.Size(325, 17)
        Me.RecipientStreetAddress.TabIndex = 18
        '
        'LabelRecipientCityStateZipcode
        '
        Me.LabelRecipientCityStateZipcode.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelRecipientCityStateZipcode.Location = New System.Drawing.Point(12, 292)
        Me.LabelRecipientCityStateZipcode.Name = "LabelRecipientCityStateZipcode"
        Me.LabelRecipientCityStateZipcode.Size = New System.Drawing.Size(325, 14)
        Me.LabelRecipientCityStateZipcode.Text = "City, state, and ZIP code"
        '
        'RecipientCityStateZipcode
        '
        Me.RecipientCityStateZipcode.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RecipientCityStateZipcode.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RecipientCityStateZipcode.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecipientCityStateZipcode.ForeColor = System.Drawing.Color.Blue
        Me.RecipientCityStateZipcode.Location = New System.Drawing.Point(12, 308)
        Me.RecipientCityStateZipcode.Name = "RecipientCityStateZipcode"
        Me.RecipientCityStateZipcode.ReadOnly = True
        Me.RecipientCityStateZipcode.Size = New System.Drawing.Size(325, 17)
        Me.RecipientCityStateZipcode.TabIndex = 19
        '
        'IDRECIPIENT
        '
        Me.IDRECIPIENT.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IDRECIPIENT.ForeColor = System.Drawing.Color.Blue
        Me.IDRECIPIENT.Location = New System.Drawing.Point(706, 9)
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
        Me.IDFILER.Location = New System.Drawing.Point(706, 9)
        Me.IDFILER.Multiline = True
        Me.IDFILER.Name = "IDFILER"
        Me.IDFILER.ReadOnly = True
        Me.IDFILER.Size = New System.Drawing.Size(24, 18)
        Me.IDFILER.TabIndex = 0
        Me.IDFILER.Visible = False
        '
        'IDFORM
        '
        Me.IDFORM.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IDFORM.ForeColor = System.Drawing.Color.Blue
        Me.IDFORM.Location = New System.Drawing.Point(706, 9)
        Me.IDFORM.Multiline = True
        Me.IDFORM.Name = "IDFORM"
        Me.IDFORM.ReadOnly = True
        Me.IDFORM.Size = New System.Drawing.Size(24, 18)
        Me.IDFORM.TabIndex = 0
        Me.IDFORM.Visible = False
        '
        'Frm1099Q
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ClientSize = New System.Drawing.Size(738, 408)
        Me.Controls.Add(Me.bt_close)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.closeform)
        Me.Controls.Add(Me.Reset)
        Me.Controls.Add(Me.Save)
        Me.Controls.Add(Me.Frame1)
        Me.ForeColor = System.Drawing.SystemColors.ControlText
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "Frm1099Q"
        Me.Text = "Frm1099Q"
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
    Friend WithEvents LabelVoid As System.Windows.Forms.Label
    Friend WithEvents Void As System.Windows.Forms.TextBox
    Friend WithEvents LabelGrossDistribution As System.Windows.Forms.Label
    Friend WithEvents GrossDistribution As System.Windows.Forms.TextBox
    Friend WithEvents LabelEarnings As System.Windows.Forms.Label
    Friend WithEvents Earnings As System.Windows.Forms.TextBox
    Friend WithEvents LabelBasis As System.Windows.Forms.Label
    Friend WithEvents Basis As System.Windows.Forms.TextBox
    Friend WithEvents LabelTrusteeToTrusteeRollover As System.Windows.Forms.Label
    Friend WithEvents TrusteeToTrusteeRollover As System.Windows.Forms.TextBox
    Friend WithEvents LabelCheckPrivateBox As System.Windows.Forms.Label
    Friend WithEvents CheckPrivate As System.Windows.Forms.TextBox
    Friend WithEvents LabelCheckPrivate As System.Windows.Forms.Label
    Friend WithEvents State As System.Windows.Forms.TextBox
    Friend WithEvents LabelState As System.Windows.Forms.Label
    Friend WithEvents State1 As System.Windows.Forms.TextBox
    Friend WithEvents LabelState1 As System.Windows.Forms.Label
    Friend WithEvents LabelDesignatedBeneficiary As System.Windows.Forms.Label
    Friend WithEvents DesignatedBeneficiary As System.Windows.Forms.TextBox
    Friend WithEvents LabelFiler As System.Windows.Forms.Label
    Friend WithEvents FilerName As System.Windows.Forms.TextBox
    Friend WithEvents FilerStreetAddress As System.Windows.Forms.TextBox
    Friend WithEvents FilerStreetAddress1 As System.Windows.Forms.TextBox
    Friend WithEvents FilerCityStateZipcode As System.Windows.Forms.TextBox
    Friend WithEvents FilerTelephone As System.Windows.Forms.TextBox
    Friend WithEvents LabelFilerIdentificationNumber As System.Windows.Forms.Label
    Friend WithEvents FilerIdentificationNumber As System.Windows.Forms.TextBox
    Friend WithEvents LabelRecipientSocialSecurityNumber As System.Windows.Forms.Label
    Friend WithEvents RecipientSocialSecurityNumber As System.Windows.Forms.TextBox
    Friend WithEvents LabelRecipientName As System.Windows.Forms.Label
    Friend WithEvents RecipientName As System.Windows.Forms.TextBox
    Friend WithEvents RecipientName1 As System.Windows.Forms.TextBox
    Friend WithEvents LabelRecipientStreetAddress As System.Windows.Forms.Label
    Friend WithEvents RecipientStreetAddress As System.Windows.Forms.TextBox
    Friend WithEvents LabelRecipientCityStateZipcode As System.Windows.Forms.Label
    Friend WithEvents RecipientCityStateZipcode As System.Windows.Forms.TextBox
    Friend WithEvents IDRECIPIENT As System.Windows.Forms.TextBox
    Friend WithEvents IDFILER As System.Windows.Forms.TextBox
    Friend WithEvents IDFORM As System.Windows.Forms.TextBox
End Class
