<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm1098E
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
        Me.LabelStudentLoanInterestReceivedByLender = New System.Windows.Forms.Label()
        Me.LabelOriginationFeesAndOrCapitalizedInterest = New System.Windows.Forms.Label()
        Me.Void = New System.Windows.Forms.TextBox()
        Me.StudentLoanInterestReceivedByLender = New System.Windows.Forms.TextBox()
        Me.OriginationFeesAndOrCapitalizedInterest = New System.Windows.Forms.TextBox()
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
        Me.bt_close.TabIndex = 7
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
        Me.Save.Location = New System.Drawing.Point(200, 354)
        Me.Save.Name = "Save"
        Me.Save.Size = New System.Drawing.Size(79, 32)
        Me.Save.TabIndex = 4
        Me.Save.Text = "Save"
        Me.Save.UseVisualStyleBackColor = False
        '
        'Reset
        '
        Me.Reset.BackColor = System.Drawing.Color.White
        Me.Reset.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Reset.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Reset.Location = New System.Drawing.Point(336, 354)
        Me.Reset.Name = "Reset"
        Me.Reset.Size = New System.Drawing.Size(79, 32)
        Me.Reset.TabIndex = 5
        Me.Reset.Text = "Reset"
        Me.Reset.UseVisualStyleBackColor = False
        '
        'closeform
        '
        Me.closeform.BackColor = System.Drawing.Color.White
        Me.closeform.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.closeform.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.closeform.Location = New System.Drawing.Point(481, 354)
        Me.closeform.Name = "closeform"
        Me.closeform.Size = New System.Drawing.Size(79, 32)
        Me.closeform.TabIndex = 6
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
        Me.Frame1.Controls.Add(Me.LabelStudentLoanInterestReceivedByLender)
        Me.Frame1.Controls.Add(Me.LabelOriginationFeesAndOrCapitalizedInterest)
        Me.Frame1.Controls.Add(Me.Void)
        Me.Frame1.Controls.Add(Me.StudentLoanInterestReceivedByLender)
        Me.Frame1.Controls.Add(Me.OriginationFeesAndOrCapitalizedInterest)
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
        Me.Frame1.Size = New System.Drawing.Size(740, 319)
        Me.Frame1.TabIndex = 0
        Me.Frame1.TabStop = False
        '
        'LabelTitle
        '
        Me.LabelTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTitle.Location = New System.Drawing.Point(230, 7)
        Me.LabelTitle.Name = "LabelTitle"
        Me.LabelTitle.Size = New System.Drawing.Size(500, 17)
        Me.LabelTitle.Text = "Form 1098-E   Student Loan Interest Statement   2010"
        Me.LabelTitle.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LabelFiler
        '
        Me.LabelFiler.Location = New System.Drawing.Point(15, 26)
        Me.LabelFiler.Name = "LabelFiler"
        Me.LabelFiler.Size = New System.Drawing.Size(330, 24)
        Me.LabelFiler.Text = "RECIPIENT'S/LENDER'S name, street address, city, state, ZIP code, and telephone number"
        '
        'LabelFilerIdentificationNumber
        '
        Me.LabelFilerIdentificationNumber.Location = New System.Drawing.Point(15, 136)
        Me.LabelFilerIdentificationNumber.Name = "LabelFilerIdentificationNumber"
        Me.LabelFilerIdentificationNumber.Size = New System.Drawing.Size(160, 24)
        Me.LabelFilerIdentificationNumber.Text = "RECIPIENT'S federal identification no."
        '
        'LabelRecipientSocialSecurityNumber
        '
        Me.LabelRecipientSocialSecurityNumber.Location = New System.Drawing.Point(181, 136)
        Me.LabelRecipientSocialSecurityNumber.Name = "LabelRecipientSocialSecurityNumber"
        Me.LabelRecipientSocialSecurityNumber.Size = New System.Drawing.Size(160, 24)
        Me.LabelRecipientSocialSecurityNumber.Text = "BORROWER'S social security number"
        '
        'LabelRecipientName
        '
        Me.LabelRecipientName.Location = New System.Drawing.Point(15, 184)
        Me.LabelRecipientName.Name = "LabelRecipientName"
        Me.LabelRecipientName.Size = New System.Drawing.Size(330, 13)
        Me.LabelRecipientName.Text = "BORROWER'S name"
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
        'LabelStudentLoanInterestReceivedByLender
        '
        Me.LabelStudentLoanInterestReceivedByLender.Location = New System.Drawing.Point(360, 50)
        Me.LabelStudentLoanInterestReceivedByLender.Name = "LabelStudentLoanInterestReceivedByLender"
        Me.LabelStudentLoanInterestReceivedByLender.Size = New System.Drawing.Size(360, 13)
        Me.LabelStudentLoanInterestReceivedByLender.Text = "1  Student loan interest received by lender"
        '
        'LabelOriginationFeesAndOrCapitalizedInterest
        '
        Me.LabelOriginationFeesAndOrCapitalizedInterest.Location = New System.Drawing.Point(384, 94)
        Me.LabelOriginationFeesAndOrCapitalizedInterest.Name = "LabelOriginationFeesAndOrCapitalizedInterest"
        Me.LabelOriginationFeesAndOrCapitalizedInterest.Size = New System.Drawing.Size(346, 24)
        Me.LabelOriginationFeesAndOrCapitalizedInterest.Text = "2  If checked, box 1 does not include loan origination fees and/or capitalized interest for loans made before September 1, 2004"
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
        'StudentLoanInterestReceivedByLender
        '
        Me.StudentLoanInterestReceivedByLender.BackColor = System.Drawing.Color.Gainsboro
        Me.StudentLoanInterestReceivedByLender.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.StudentLoanInterestReceivedByLender.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StudentLoanInterestReceivedByLender.ForeColor = System.Drawing.Color.Blue
        Me.StudentLoanInterestReceivedByLender.Location = New System.Drawing.Point(360, 64)
        Me.StudentLoanInterestReceivedByLender.Name = "StudentLoanInterestReceivedByLender"
        Me.StudentLoanInterestReceivedByLender.Size = New System.Drawing.Size(120, 17)
        Me.StudentLoanInterestReceivedByLender.TabIndex = 1
        Me.StudentLoanInterestReceivedByLender.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'OriginationFeesAndOrCapitalizedInterest
        '
        Me.OriginationFeesAndOrCapitalizedInterest.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.OriginationFeesAndOrCapitalizedInterest.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OriginationFeesAndOrCapitalizedInterest.ForeColor = System.Drawing.Color.Blue
        Me.OriginationFeesAndOrCapitalizedInterest.Location = New System.Drawing.Point(360, 96)
        Me.OriginationFeesAndOrCapitalizedInterest.MaxLength = 1
        Me.OriginationFeesAndOrCapitalizedInterest.Multiline = True
        Me.OriginationFeesAndOrCapitalizedInterest.Name = "OriginationFeesAndOrCapitalizedInterest"
        Me.OriginationFeesAndOrCapitalizedInterest.Size = New System.Drawing.Size(18, 17)
        Me.OriginationFeesAndOrCapitalizedInterest.TabIndex = 2
        Me.OriginationFeesAndOrCapitalizedInterest.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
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
        Me.FilerName.TabIndex = 13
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
        Me.FilerStreetAddress.TabIndex = 14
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
        Me.FilerStreetAddress1.TabIndex = 15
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
        Me.FilerCityStateZipcode.TabIndex = 16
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
        Me.FilerTelephone.TabIndex = 17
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
        Me.FilerIdentificationNumber.TabIndex = 18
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
        Me.RecipientSocialSecurityNumber.TabIndex = 19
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
        Me.RecipientName.TabIndex = 20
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
        Me.RecipientName1.TabIndex = 21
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
        Me.RecipientStreetAddress.TabIndex = 22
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
        Me.RecipientCityStateZipcode.TabIndex = 23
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
        'Frm1098E
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ClientSize = New System.Drawing.Size(738, 398)
        Me.Controls.Add(Me.bt_close)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.closeform)
        Me.Controls.Add(Me.Reset)
        Me.Controls.Add(Me.Save)
        Me.Controls.Add(Me.Frame1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "Frm1098E"
        Me.Text = "Frm1098E"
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
    Friend WithEvents LabelStudentLoanInterestReceivedByLender As System.Windows.Forms.Label
    Friend WithEvents LabelOriginationFeesAndOrCapitalizedInterest As System.Windows.Forms.Label
    Friend WithEvents Void As System.Windows.Forms.TextBox
    Friend WithEvents StudentLoanInterestReceivedByLender As System.Windows.Forms.TextBox
    Friend WithEvents OriginationFeesAndOrCapitalizedInterest As System.Windows.Forms.TextBox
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
