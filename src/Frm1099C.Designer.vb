<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm1099C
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
        Me.LabelMM = New System.Windows.Forms.Label()
        Me.MM = New System.Windows.Forms.TextBox()
        Me.DD = New System.Windows.Forms.TextBox()
        Me.YYYY = New System.Windows.Forms.TextBox()
        Me.LabelAmountOfDebtCanceled = New System.Windows.Forms.Label()
        Me.AmountOfDebtCanceled = New System.Windows.Forms.TextBox()
        Me.LabelInterestIfIncludedInBox2 = New System.Windows.Forms.Label()
        Me.InterestIfIncludedInBox2 = New System.Windows.Forms.TextBox()
        Me.LabelDebtDescription = New System.Windows.Forms.Label()
        Me.DebtDescription = New System.Windows.Forms.TextBox()
        Me.LabelYesBox = New System.Windows.Forms.Label()
        Me.Yes = New System.Windows.Forms.TextBox()
        Me.LabelYes = New System.Windows.Forms.Label()
        Me.No = New System.Windows.Forms.TextBox()
        Me.LabelNo = New System.Windows.Forms.Label()
        Me.LabelCheckForBankruptcy = New System.Windows.Forms.Label()
        Me.CheckForBankruptcy = New System.Windows.Forms.TextBox()
        Me.LabelFairMarketValueOfProperty = New System.Windows.Forms.Label()
        Me.FairMarketValueOfProperty = New System.Windows.Forms.TextBox()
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
        Me.bt_close.TabIndex = 25
        Me.bt_close.Text = "X"
        Me.bt_close.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.SteelBlue
        Me.PictureBox1.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(738, 28)
        Me.PictureBox1.TabIndex = 26
        Me.PictureBox1.TabStop = False
        '
        'Save
        '
        Me.Save.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Save.Location = New System.Drawing.Point(200, 368)
        Me.Save.Name = "Save"
        Me.Save.Size = New System.Drawing.Size(79, 32)
        Me.Save.TabIndex = 22
        Me.Save.Text = "Save"
        Me.Save.UseVisualStyleBackColor = True
        '
        'Reset
        '
        Me.Reset.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Reset.Location = New System.Drawing.Point(336, 368)
        Me.Reset.Name = "Reset"
        Me.Reset.Size = New System.Drawing.Size(79, 32)
        Me.Reset.TabIndex = 23
        Me.Reset.Text = "Reset"
        Me.Reset.UseVisualStyleBackColor = True
        '
        'closeform
        '
        Me.closeform.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.closeform.Location = New System.Drawing.Point(481, 368)
        Me.closeform.Name = "closeform"
        Me.closeform.Size = New System.Drawing.Size(79, 32)
        Me.closeform.TabIndex = 24
        Me.closeform.Text = "Close"
        Me.closeform.UseVisualStyleBackColor = True
        '
        'Frame1
        '
        Me.Frame1.Controls.Add(Me.LabelVoid)
        Me.Frame1.Controls.Add(Me.Void)
        Me.Frame1.Controls.Add(Me.LabelMM)
        Me.Frame1.Controls.Add(Me.MM)
        Me.Frame1.Controls.Add(Me.DD)
        Me.Frame1.Controls.Add(Me.YYYY)
        Me.Frame1.Controls.Add(Me.LabelAmountOfDebtCanceled)
        Me.Frame1.Controls.Add(Me.AmountOfDebtCanceled)
        Me.Frame1.Controls.Add(Me.LabelInterestIfIncludedInBox2)
        Me.Frame1.Controls.Add(Me.InterestIfIncludedInBox2)
        Me.Frame1.Controls.Add(Me.LabelDebtDescription)
        Me.Frame1.Controls.Add(Me.DebtDescription)
        Me.Frame1.Controls.Add(Me.LabelYesBox)
        Me.Frame1.Controls.Add(Me.Yes)
        Me.Frame1.Controls.Add(Me.LabelYes)
        Me.Frame1.Controls.Add(Me.No)
        Me.Frame1.Controls.Add(Me.LabelNo)
        Me.Frame1.Controls.Add(Me.LabelCheckForBankruptcy)
        Me.Frame1.Controls.Add(Me.CheckForBankruptcy)
        Me.Frame1.Controls.Add(Me.LabelFairMarketValueOfProperty)
        Me.Frame1.Controls.Add(Me.FairMarketValueOfProperty)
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
        Me.Frame1.Text = "Form 1099-C  Cancellation of Debt  (2010)"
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
        'LabelMM
        '
        Me.LabelMM.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelMM.Location = New System.Drawing.Point(350, 44)
        Me.LabelMM.Name = "LabelMM"
        Me.LabelMM.Size = New System.Drawing.Size(190, 24)
        Me.LabelMM.Text = "1 Date canceled (MM DD YYYY)"
        '
        'MM
        '
        Me.MM.BackColor = System.Drawing.Color.Gainsboro
        Me.MM.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.MM.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MM.ForeColor = System.Drawing.Color.Blue
        Me.MM.Location = New System.Drawing.Point(350, 68)
        Me.MM.MaxLength = 2
        Me.MM.Name = "MM"
        Me.MM.Size = New System.Drawing.Size(31, 17)
        Me.MM.TabIndex = 1
        '
        'DD
        '
        Me.DD.BackColor = System.Drawing.Color.Gainsboro
        Me.DD.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DD.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DD.ForeColor = System.Drawing.Color.Blue
        Me.DD.Location = New System.Drawing.Point(386, 68)
        Me.DD.MaxLength = 2
        Me.DD.Name = "DD"
        Me.DD.Size = New System.Drawing.Size(32, 17)
        Me.DD.TabIndex = 2
        '
        'YYYY
        '
        Me.YYYY.BackColor = System.Drawing.Color.Gainsboro
        Me.YYYY.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.YYYY.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.YYYY.ForeColor = System.Drawing.Color.Blue
        Me.YYYY.Location = New System.Drawing.Point(423, 68)
        Me.YYYY.MaxLength = 4
        Me.YYYY.Name = "YYYY"
        Me.YYYY.Size = New System.Drawing.Size(55, 17)
        Me.YYYY.TabIndex = 3
        '
        'LabelAmountOfDebtCanceled
        '
        Me.LabelAmountOfDebtCanceled.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelAmountOfDebtCanceled.Location = New System.Drawing.Point(548, 44)
        Me.LabelAmountOfDebtCanceled.Name = "LabelAmountOfDebtCanceled"
        Me.LabelAmountOfDebtCanceled.Size = New System.Drawing.Size(185, 24)
        Me.LabelAmountOfDebtCanceled.Text = "2 Amount of debt canceled"
        '
        'AmountOfDebtCanceled
        '
        Me.AmountOfDebtCanceled.BackColor = System.Drawing.Color.Gainsboro
        Me.AmountOfDebtCanceled.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.AmountOfDebtCanceled.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AmountOfDebtCanceled.ForeColor = System.Drawing.Color.Blue
        Me.AmountOfDebtCanceled.Location = New System.Drawing.Point(548, 68)
        Me.AmountOfDebtCanceled.Name = "AmountOfDebtCanceled"
        Me.AmountOfDebtCanceled.Size = New System.Drawing.Size(170, 17)
        Me.AmountOfDebtCanceled.TabIndex = 4
        Me.AmountOfDebtCanceled.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelInterestIfIncludedInBox2
        '
        Me.LabelInterestIfIncludedInBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelInterestIfIncludedInBox2.Location = New System.Drawing.Point(350, 90)
        Me.LabelInterestIfIncludedInBox2.Name = "LabelInterestIfIncludedInBox2"
        Me.LabelInterestIfIncludedInBox2.Size = New System.Drawing.Size(190, 24)
        Me.LabelInterestIfIncludedInBox2.Text = "3 Interest if included in box 2"
        '
        'InterestIfIncludedInBox2
        '
        Me.InterestIfIncludedInBox2.BackColor = System.Drawing.Color.Gainsboro
        Me.InterestIfIncludedInBox2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.InterestIfIncludedInBox2.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InterestIfIncludedInBox2.ForeColor = System.Drawing.Color.Blue
        Me.InterestIfIncludedInBox2.Location = New System.Drawing.Point(350, 114)
        Me.InterestIfIncludedInBox2.Name = "InterestIfIncludedInBox2"
        Me.InterestIfIncludedInBox2.Size = New System.Drawing.Size(170, 17)
        Me.InterestIfIncludedInBox2.TabIndex = 5
        Me.InterestIfIncludedInBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelDebtDescription
        '
        Me.LabelDebtDescription.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelDebtDescription.Location = New System.Drawing.Point(548, 90)
        Me.LabelDebtDescription.Name = "LabelDebtDescription"
        Me.LabelDebtDescription.Size = New System.Drawing.Size(185, 24)
        Me.LabelDebtDescription.Text = "4 Debt description"
        '
        'DebtDescription
        '
        Me.DebtDescription.BackColor = System.Drawing.Color.Gainsboro
        Me.DebtDescription.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DebtDescription.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DebtDescription.ForeColor = System.Drawing.Color.Blue
        Me.DebtDescription.Location = New System.Drawing.Point(548, 114)
        Me.DebtDescription.Multiline = True
        Me.DebtDescription.Name = "DebtDescription"
        Me.DebtDescription.Size = New System.Drawing.Size(180, 63)
        Me.DebtDescription.TabIndex = 6
        '
        'LabelYesBox
        '
        Me.LabelYesBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelYesBox.Location = New System.Drawing.Point(350, 136)
        Me.LabelYesBox.Name = "LabelYesBox"
        Me.LabelYesBox.Size = New System.Drawing.Size(190, 24)
        Me.LabelYesBox.Text = "5 Was borrower personally liable for repayment of the debt?"
        '
        'Yes
        '
        Me.Yes.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Yes.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Yes.ForeColor = System.Drawing.Color.Blue
        Me.Yes.Location = New System.Drawing.Point(350, 160)
        Me.Yes.MaxLength = 1
        Me.Yes.Multiline = True
        Me.Yes.Name = "Yes"
        Me.Yes.Size = New System.Drawing.Size(18, 17)
        Me.Yes.TabIndex = 7
        Me.Yes.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelYes
        '
        Me.LabelYes.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelYes.Location = New System.Drawing.Point(371, 162)
        Me.LabelYes.Name = "LabelYes"
        Me.LabelYes.Size = New System.Drawing.Size(72, 14)
        Me.LabelYes.Text = "Yes"
        '
        'No
        '
        Me.No.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.No.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.No.ForeColor = System.Drawing.Color.Blue
        Me.No.Location = New System.Drawing.Point(445, 160)
        Me.No.MaxLength = 1
        Me.No.Multiline = True
        Me.No.Name = "No"
        Me.No.Size = New System.Drawing.Size(18, 17)
        Me.No.TabIndex = 8
        Me.No.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelNo
        '
        Me.LabelNo.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelNo.Location = New System.Drawing.Point(466, 162)
        Me.LabelNo.Name = "LabelNo"
        Me.LabelNo.Size = New System.Drawing.Size(72, 14)
        Me.LabelNo.Text = "No"
        '
        'LabelCheckForBankruptcy
        '
        Me.LabelCheckForBankruptcy.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCheckForBankruptcy.Location = New System.Drawing.Point(350, 182)
        Me.LabelCheckForBankruptcy.Name = "LabelCheckForBankruptcy"
        Me.LabelCheckForBankruptcy.Size = New System.Drawing.Size(190, 24)
        Me.LabelCheckForBankruptcy.Text = "6 Bankruptcy"
        '
        'CheckForBankruptcy
        '
        Me.CheckForBankruptcy.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.CheckForBankruptcy.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckForBankruptcy.ForeColor = System.Drawing.Color.Blue
        Me.CheckForBankruptcy.Location = New System.Drawing.Point(350, 206)
        Me.CheckForBankruptcy.MaxLength = 1
        Me.CheckForBankruptcy.Multiline = True
        Me.CheckForBankruptcy.Name = "CheckForBankruptcy"
        Me.CheckForBankruptcy.Size = New System.Drawing.Size(18, 17)
        Me.CheckForBankruptcy.TabIndex = 9
        Me.CheckForBankruptcy.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelFairMarketValueOfProperty
        '
        Me.LabelFairMarketValueOfProperty.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelFairMarketValueOfProperty.Location = New System.Drawing.Point(548, 182)
        Me.LabelFairMarketValueOfProperty.Name = "LabelFairMarketValueOfProperty"
        Me.LabelFairMarketValueOfProperty.Size = New System.Drawing.Size(185, 24)
        Me.LabelFairMarketValueOfProperty.Text = "7 Fair market value of property"
        '
        'FairMarketValueOfProperty
        '
        Me.FairMarketValueOfProperty.BackColor = System.Drawing.Color.Gainsboro
        Me.FairMarketValueOfProperty.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FairMarketValueOfProperty.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FairMarketValueOfProperty.ForeColor = System.Drawing.Color.Blue
        Me.FairMarketValueOfProperty.Location = New System.Drawing.Point(548, 206)
        Me.FairMarketValueOfProperty.Name = "FairMarketValueOfProperty"
        Me.FairMarketValueOfProperty.Size = New System.Drawing.Size(170, 17)
        Me.FairMarketValueOfProperty.TabIndex = 10
        Me.FairMarketValueOfProperty.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelFiler
        '
        Me.LabelFiler.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelFiler.Location = New System.Drawing.Point(12, 44)
        Me.LabelFiler.Name = "LabelFiler"
        Me.LabelFiler.Size = New System.Drawing.Size(330, 14)
        Me.LabelFiler.Text = "CREDITOR'S name, street address, city, state, ZIP code, and telephone no."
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
        Me.FilerName.TabIndex = 11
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
        Me.FilerStreetAddress.TabIndex = 12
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
        Me.FilerStreetAddress1.TabIndex = 13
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
        Me.FilerCityStateZipcode.TabIndex = 14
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
        Me.FilerTelephone.TabIndex = 15
        '
        'LabelFilerIdentificationNumber
        '
        Me.LabelFilerIdentificationNumber.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelFilerIdentificationNumber.Location = New System.Drawing.Point(12, 148)
        Me.LabelFilerIdentificationNumber.Name = "LabelFilerIdentificationNumber"
        Me.LabelFilerIdentificationNumber.Size = New System.Drawing.Size(160, 24)
        Me.LabelFilerIdentificationNumber.Text = "CREDITOR'S federal identification number"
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
        Me.FilerIdentificationNumber.TabIndex = 16
        '
        'LabelRecipientSocialSecurityNumber
        '
        Me.LabelRecipientSocialSecurityNumber.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelRecipientSocialSecurityNumber.Location = New System.Drawing.Point(182, 148)
        Me.LabelRecipientSocialSecurityNumber.Name = "LabelRecipientSocialSecurityNumber"
        Me.LabelRecipientSocialSecurityNumber.Size = New System.Drawing.Size(155, 24)
        Me.LabelRecipientSocialSecurityNumber.Text = "DEBTOR'S identification number"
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
        Me.RecipientSocialSecurityNumber.TabIndex = 17
        '
        'LabelRecipientName
        '
        Me.LabelRecipientName.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelRecipientName.Location = New System.Drawing.Point(12, 196)
        Me.LabelRecipientName.Name = "LabelRecipientName"
        Me.LabelRecipientName.Size = New System.Drawing.Size(325, 14)
        Me.LabelRecipientName.Text = "DEBTOR'S name"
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
        Me.RecipientName.TabIndex = 18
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
        Me.RecipientName1.TabIndex = 19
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
        Me.RecipientStreetAddress.TabIndex = 20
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
        Me.RecipientCityStateZipcode.TabIndex = 21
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
        'Frm1099C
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
        Me.Name = "Frm1099C"
        Me.Text = "Frm1099C"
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
    Friend WithEvents LabelMM As System.Windows.Forms.Label
    Friend WithEvents MM As System.Windows.Forms.TextBox
    Friend WithEvents DD As System.Windows.Forms.TextBox
    Friend WithEvents YYYY As System.Windows.Forms.TextBox
    Friend WithEvents LabelAmountOfDebtCanceled As System.Windows.Forms.Label
    Friend WithEvents AmountOfDebtCanceled As System.Windows.Forms.TextBox
    Friend WithEvents LabelInterestIfIncludedInBox2 As System.Windows.Forms.Label
    Friend WithEvents InterestIfIncludedInBox2 As System.Windows.Forms.TextBox
    Friend WithEvents LabelDebtDescription As System.Windows.Forms.Label
    Friend WithEvents DebtDescription As System.Windows.Forms.TextBox
    Friend WithEvents LabelYesBox As System.Windows.Forms.Label
    Friend WithEvents Yes As System.Windows.Forms.TextBox
    Friend WithEvents LabelYes As System.Windows.Forms.Label
    Friend WithEvents No As System.Windows.Forms.TextBox
    Friend WithEvents LabelNo As System.Windows.Forms.Label
    Friend WithEvents LabelCheckForBankruptcy As System.Windows.Forms.Label
    Friend WithEvents CheckForBankruptcy As System.Windows.Forms.TextBox
    Friend WithEvents LabelFairMarketValueOfProperty As System.Windows.Forms.Label
    Friend WithEvents FairMarketValueOfProperty As System.Windows.Forms.TextBox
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
