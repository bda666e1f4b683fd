<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm1098C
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
        Me.LabelDate = New System.Windows.Forms.Label()
        Me.LabelDateS = New System.Windows.Forms.Label()
        Me.LabelMakeModelAndYearVehicle = New System.Windows.Forms.Label()
        Me.LabelVehicleOtherIdentificationNumber = New System.Windows.Forms.Label()
        Me.LabelDoneeCertifies = New System.Windows.Forms.Label()
        Me.LabelGrossProceeds = New System.Windows.Forms.Label()
        Me.LabelYesNo = New System.Windows.Forms.Label()
        Me.LabelYes = New System.Windows.Forms.Label()
        Me.LabelNo = New System.Windows.Forms.Label()
        Me.LabelValueGoodAndServicesProvided = New System.Windows.Forms.Label()
        Me.LabelDoneeCertifies3 = New System.Windows.Forms.Label()
        Me.LabelDoneeCertifies1 = New System.Windows.Forms.Label()
        Me.LabelDoneeCertifies2 = New System.Windows.Forms.Label()
        Me.LabelDescribeTheGoodAndServices = New System.Windows.Forms.Label()
        Me.LabelIfCheck = New System.Windows.Forms.Label()
        Me.LabelUnderTheLaw = New System.Windows.Forms.Label()
        Me.Void = New System.Windows.Forms.TextBox()
        Me.MM = New System.Windows.Forms.TextBox()
        Me.DD = New System.Windows.Forms.TextBox()
        Me.YYYY = New System.Windows.Forms.TextBox()
        Me.MMS = New System.Windows.Forms.TextBox()
        Me.DDS = New System.Windows.Forms.TextBox()
        Me.YYYYS = New System.Windows.Forms.TextBox()
        Me.MakeModelAndYearVehicle = New System.Windows.Forms.TextBox()
        Me.VehicleOtherIdentificationNumber = New System.Windows.Forms.TextBox()
        Me.DoneeCertifies = New System.Windows.Forms.TextBox()
        Me.GrossProceeds = New System.Windows.Forms.TextBox()
        Me.Yes = New System.Windows.Forms.TextBox()
        Me.No = New System.Windows.Forms.TextBox()
        Me.ValueGoodAndServicesProvided = New System.Windows.Forms.TextBox()
        Me.DoneeCertifies3 = New System.Windows.Forms.TextBox()
        Me.DoneeCertifies1 = New System.Windows.Forms.TextBox()
        Me.DoneeCertifies2 = New System.Windows.Forms.TextBox()
        Me.DescribeTheGoodAndServices = New System.Windows.Forms.TextBox()
        Me.IfCheck = New System.Windows.Forms.TextBox()
        Me.UnderTheLaw = New System.Windows.Forms.TextBox()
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
        Me.bt_close.TabIndex = 24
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
        Me.Save.Location = New System.Drawing.Point(200, 542)
        Me.Save.Name = "Save"
        Me.Save.Size = New System.Drawing.Size(79, 32)
        Me.Save.TabIndex = 21
        Me.Save.Text = "Save"
        Me.Save.UseVisualStyleBackColor = False
        '
        'Reset
        '
        Me.Reset.BackColor = System.Drawing.Color.White
        Me.Reset.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Reset.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Reset.Location = New System.Drawing.Point(336, 542)
        Me.Reset.Name = "Reset"
        Me.Reset.Size = New System.Drawing.Size(79, 32)
        Me.Reset.TabIndex = 22
        Me.Reset.Text = "Reset"
        Me.Reset.UseVisualStyleBackColor = False
        '
        'closeform
        '
        Me.closeform.BackColor = System.Drawing.Color.White
        Me.closeform.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.closeform.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.closeform.Location = New System.Drawing.Point(481, 542)
        Me.closeform.Name = "closeform"
        Me.closeform.Size = New System.Drawing.Size(79, 32)
        Me.closeform.TabIndex = 23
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
        Me.Frame1.Controls.Add(Me.LabelDate)
        Me.Frame1.Controls.Add(Me.LabelDateS)
        Me.Frame1.Controls.Add(Me.LabelMakeModelAndYearVehicle)
        Me.Frame1.Controls.Add(Me.LabelVehicleOtherIdentificationNumber)
        Me.Frame1.Controls.Add(Me.LabelDoneeCertifies)
        Me.Frame1.Controls.Add(Me.LabelGrossProceeds)
        Me.Frame1.Controls.Add(Me.LabelYesNo)
        Me.Frame1.Controls.Add(Me.LabelYes)
        Me.Frame1.Controls.Add(Me.LabelNo)
        Me.Frame1.Controls.Add(Me.LabelValueGoodAndServicesProvided)
        Me.Frame1.Controls.Add(Me.LabelDoneeCertifies3)
        Me.Frame1.Controls.Add(Me.LabelDoneeCertifies1)
        Me.Frame1.Controls.Add(Me.LabelDoneeCertifies2)
        Me.Frame1.Controls.Add(Me.LabelDescribeTheGoodAndServices)
        Me.Frame1.Controls.Add(Me.LabelIfCheck)
        Me.Frame1.Controls.Add(Me.LabelUnderTheLaw)
        Me.Frame1.Controls.Add(Me.Void)
        Me.Frame1.Controls.Add(Me.MM)
        Me.Frame1.Controls.Add(Me.DD)
        Me.Frame1.Controls.Add(Me.YYYY)
        Me.Frame1.Controls.Add(Me.MMS)
        Me.Frame1.Controls.Add(Me.DDS)
        Me.Frame1.Controls.Add(Me.YYYYS)
        Me.Frame1.Controls.Add(Me.MakeModelAndYearVehicle)
        Me.Frame1.Controls.Add(Me.VehicleOtherIdentificationNumber)
        Me.Frame1.Controls.Add(Me.DoneeCertifies)
        Me.Frame1.Controls.Add(Me.GrossProceeds)
        Me.Frame1.Controls.Add(Me.Yes)
        Me.Frame1.Controls.Add(Me.No)
        Me.Frame1.Controls.Add(Me.ValueGoodAndServicesProvided)
        Me.Frame1.Controls.Add(Me.DoneeCertifies3)
        Me.Frame1.Controls.Add(Me.DoneeCertifies1)
        Me.Frame1.Controls.Add(Me.DoneeCertifies2)
        Me.Frame1.Controls.Add(Me.DescribeTheGoodAndServices)
        Me.Frame1.Controls.Add(Me.IfCheck)
        Me.Frame1.Controls.Add(Me.UnderTheLaw)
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
        Me.Frame1.Size = New System.Drawing.Size(740, 507)
        Me.Frame1.TabIndex = 0
        Me.Frame1.TabStop = False
        '
        'LabelTitle
        '
        Me.LabelTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTitle.Location = New System.Drawing.Point(230, 7)
        Me.LabelTitle.Name = "LabelTitle"
        Me.LabelTitle.Size = New System.Drawing.Size(500, 17)
        Me.LabelTitle.Text = "Form 1098-C   Contributions of Motor Vehicles, Boats, and Airplanes   2010"
        Me.LabelTitle.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LabelFiler
        '
        Me.LabelFiler.Location = New System.Drawing.Point(15, 26)
        Me.LabelFiler.Name = "LabelFiler"
        Me.LabelFiler.Size = New System.Drawing.Size(330, 24)
        Me.LabelFiler.Text = "DONEE'S name, street address, city, state, ZIP code, and telephone no."
        '
        'LabelFilerIdentificationNumber
        '
        Me.LabelFilerIdentificationNumber.Location = New System.Drawing.Point(15, 136)
        Me.LabelFilerIdentificationNumber.Name = "LabelFilerIdentificationNumber"
        Me.LabelFilerIdentificationNumber.Size = New System.Drawing.Size(160, 24)
        Me.LabelFilerIdentificationNumber.Text = "DONEE'S federal identification number"
        '
        'LabelRecipientSocialSecurityNumber
        '
        Me.LabelRecipientSocialSecurityNumber.Location = New System.Drawing.Point(181, 136)
        Me.LabelRecipientSocialSecurityNumber.Name = "LabelRecipientSocialSecurityNumber"
        Me.LabelRecipientSocialSecurityNumber.Size = New System.Drawing.Size(160, 24)
        Me.LabelRecipientSocialSecurityNumber.Text = "DONOR'S identification number"
        '
        'LabelRecipientName
        '
        Me.LabelRecipientName.Location = New System.Drawing.Point(15, 184)
        Me.LabelRecipientName.Name = "LabelRecipientName"
        Me.LabelRecipientName.Size = New System.Drawing.Size(330, 13)
        Me.LabelRecipientName.Text = "DONOR'S name"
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
        'LabelDate
        '
        Me.LabelDate.Location = New System.Drawing.Point(360, 30)
        Me.LabelDate.Name = "LabelDate"
        Me.LabelDate.Size = New System.Drawing.Size(185, 13)
        Me.LabelDate.Text = "1  Date of contribution (MM DD YYYY)"
        '
        'LabelDateS
        '
        Me.LabelDateS.Location = New System.Drawing.Point(550, 30)
        Me.LabelDateS.Name = "LabelDateS"
        Me.LabelDateS.Size = New System.Drawing.Size(175, 13)
        Me.LabelDateS.Text = "4b  Date of sale (MM DD YYYY)"
        '
        'LabelMakeModelAndYearVehicle
        '
        Me.LabelMakeModelAndYearVehicle.Location = New System.Drawing.Point(360, 68)
        Me.LabelMakeModelAndYearVehicle.Name = "LabelMakeModelAndYearVehicle"
        Me.LabelMakeModelAndYearVehicle.Size = New System.Drawing.Size(365, 13)
        Me.LabelMakeModelAndYearVehicle.Text = "2  Make, model, and year of vehicle"
        '
        'LabelVehicleOtherIdentificationNumber
        '
        Me.LabelVehicleOtherIdentificationNumber.Location = New System.Drawing.Point(360, 106)
        Me.LabelVehicleOtherIdentificationNumber.Name = "LabelVehicleOtherIdentificationNumber"
        Me.LabelVehicleOtherIdentificationNumber.Size = New System.Drawing.Size(365, 13)
        Me.LabelVehicleOtherIdentificationNumber.Text = "3  Vehicle or other identification number"
        '
        'LabelDoneeCertifies
        '
        Me.LabelDoneeCertifies.Location = New System.Drawing.Point(384, 144)
        Me.LabelDoneeCertifies.Name = "LabelDoneeCertifies"
        Me.LabelDoneeCertifies.Size = New System.Drawing.Size(346, 24)
        Me.LabelDoneeCertifies.Text = "4a  Donee certifies that vehicle was sold in arm's length transaction to unrelated party"
        '
        'LabelGrossProceeds
        '
        Me.LabelGrossProceeds.Location = New System.Drawing.Point(360, 176)
        Me.LabelGrossProceeds.Name = "LabelGrossProceeds"
        Me.LabelGrossProceeds.Size = New System.Drawing.Size(365, 13)
        Me.LabelGrossProceeds.Text = "4c  Gross proceeds from sale"
        '
        'LabelYesNo
        '
        Me.LabelYesNo.Location = New System.Drawing.Point(360, 214)
        Me.LabelYesNo.Name = "LabelYesNo"
        Me.LabelYesNo.Size = New System.Drawing.Size(365, 13)
        Me.LabelYesNo.Text = "6a  Did you provide goods or services in exchange for the vehicle?"
        '
        'LabelYes
        '
        Me.LabelYes.Location = New System.Drawing.Point(382, 230)
        Me.LabelYes.Name = "LabelYes"
        Me.LabelYes.Size = New System.Drawing.Size(30, 13)
        Me.LabelYes.Text = "Yes"
        '
        'LabelNo
        '
        Me.LabelNo.Location = New System.Drawing.Point(442, 230)
        Me.LabelNo.Name = "LabelNo"
        Me.LabelNo.Size = New System.Drawing.Size(30, 13)
        Me.LabelNo.Text = "No"
        '
        'LabelValueGoodAndServicesProvided
        '
        Me.LabelValueGoodAndServicesProvided.Location = New System.Drawing.Point(360, 252)
        Me.LabelValueGoodAndServicesProvided.Name = "LabelValueGoodAndServicesProvided"
        Me.LabelValueGoodAndServicesProvided.Size = New System.Drawing.Size(365, 13)
        Me.LabelValueGoodAndServicesProvided.Text = "6b  Value of goods and services provided in exchange for the vehicle"
        '
        'LabelDoneeCertifies3
        '
        Me.LabelDoneeCertifies3.Location = New System.Drawing.Point(39, 312)
        Me.LabelDoneeCertifies3.Name = "LabelDoneeCertifies3"
        Me.LabelDoneeCertifies3.Size = New System.Drawing.Size(690, 24)
        Me.LabelDoneeCertifies3.Text = "5a  Donee certifies that vehicle will not be transferred for money, other property, or services before completion of material improvements or significant intervening use"
        '
        'LabelDoneeCertifies1
        '
        Me.LabelDoneeCertifies1.Location = New System.Drawing.Point(39, 342)
        Me.LabelDoneeCertifies1.Name = "LabelDoneeCertifies1"
        Me.LabelDoneeCertifies1.Size = New System.Drawing.Size(690, 24)
        Me.LabelDoneeCertifies1.Text = "5b  Donee certifies that vehicle is to be transferred to a needy individual for significantly below fair market value in furtherance of donee's charitable purpose"
        '
        'LabelDoneeCertifies2
        '
        Me.LabelDoneeCertifies2.Location = New System.Drawing.Point(15, 374)
        Me.LabelDoneeCertifies2.Name = "LabelDoneeCertifies2"
        Me.LabelDoneeCertifies2.Size = New System.Drawing.Size(710, 13)
        Me.LabelDoneeCertifies2.Text = "5c  Donee certifies the following detailed description of material improvements or significant intervening use and duration of use"
        '
        'LabelDescribeTheGoodAndServices
        '
        Me.LabelDescribeTheGoodAndServices.Location = New System.Drawing.Point(15, 412)
        Me.LabelDescribeTheGoodAndServices.Name = "LabelDescribeTheGoodAndServices"
        Me.LabelDescribeTheGoodAndServices.Size = New System.Drawing.Size(710, 13)
        Me.LabelDescribeTheGoodAndServices.Text = "6c  Describe the goods and services, if any, that were provided"
        '
        'LabelIfCheck
        '
        Me.LabelIfCheck.Location = New System.Drawing.Point(39, 454)
        Me.LabelIfCheck.Name = "LabelIfCheck"
        Me.LabelIfCheck.Size = New System.Drawing.Size(690, 13)
        Me.LabelIfCheck.Text = "If this box is checked, the goods and services consisted solely of intangible religious benefits"
        '
        'LabelUnderTheLaw
        '
        Me.LabelUnderTheLaw.Location = New System.Drawing.Point(39, 478)
        Me.LabelUnderTheLaw.Name = "LabelUnderTheLaw"
        Me.LabelUnderTheLaw.Size = New System.Drawing.Size(690, 13)
        Me.LabelUnderTheLaw.Text = "7  Under the law, the donor may not claim a deduction of more than $500 for this vehicle if this box is checked"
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
        'MM
        '
        Me.MM.BackColor = System.Drawing.Color.Gainsboro
        Me.MM.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.MM.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MM.ForeColor = System.Drawing.Color.Blue
        Me.MM.Location = New System.Drawing.Point(360, 44)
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
        Me.DD.Location = New System.Drawing.Point(396, 44)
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
        Me.YYYY.Location = New System.Drawing.Point(433, 44)
        Me.YYYY.MaxLength = 4
        Me.YYYY.Name = "YYYY"
        Me.YYYY.Size = New System.Drawing.Size(55, 17)
        Me.YYYY.TabIndex = 3
        '
        'MMS
        '
        Me.MMS.BackColor = System.Drawing.Color.Gainsboro
        Me.MMS.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.MMS.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MMS.ForeColor = System.Drawing.Color.Blue
        Me.MMS.Location = New System.Drawing.Point(550, 44)
        Me.MMS.MaxLength = 2
        Me.MMS.Name = "MMS"
        Me.MMS.Size = New System.Drawing.Size(31, 17)
        Me.MMS.TabIndex = 4
        '
        'DDS
        '
        Me.DDS.BackColor = System.Drawing.Color.Gainsboro
        Me.DDS.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DDS.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DDS.ForeColor = System.Drawing.Color.Blue
        Me.DDS.Location = New System.Drawing.Point(586, 44)
        Me.DDS.MaxLength = 2
        Me.DDS.Name = "DDS"
        Me.DDS.Size = New System.Drawing.Size(32, 17)
        Me.DDS.TabIndex = 5
        '
        'YYYYS
        '
        Me.YYYYS.BackColor = System.Drawing.Color.Gainsboro
        Me.YYYYS.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.YYYYS.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.YYYYS.ForeColor = System.Drawing.Color.Blue
        Me.YYYYS.Location = New System.Drawing.Point(623, 44)
        Me.YYYYS.MaxLength = 4
        Me.YYYYS.Name = "YYYYS"
        Me.YYYYS.Size = New System.Drawing.Size(55, 17)
        Me.YYYYS.TabIndex = 6
        '
        'MakeModelAndYearVehicle
        '
        Me.MakeModelAndYearVehicle.BackColor = System.Drawing.Color.Gainsboro
        Me.MakeModelAndYearVehicle.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.MakeModelAndYearVehicle.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MakeModelAndYearVehicle.ForeColor = System.Drawing.Color.Blue
        Me.MakeModelAndYearVehicle.Location = New System.Drawing.Point(360, 82)
        Me.MakeModelAndYearVehicle.Name = "MakeModelAndYearVehicle"
        Me.MakeModelAndYearVehicle.Size = New System.Drawing.Size(365, 17)
        Me.MakeModelAndYearVehicle.TabIndex = 7
        '
        'VehicleOtherIdentificationNumber
        '
        Me.VehicleOtherIdentificationNumber.BackColor = System.Drawing.Color.Gainsboro
        Me.VehicleOtherIdentificationNumber.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.VehicleOtherIdentificationNumber.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VehicleOtherIdentificationNumber.ForeColor = System.Drawing.Color.Blue
        Me.VehicleOtherIdentificationNumber.Location = New System.Drawing.Point(360, 120)
        Me.VehicleOtherIdentificationNumber.Name = "VehicleOtherIdentificationNumber"
        Me.VehicleOtherIdentificationNumber.Size = New System.Drawing.Size(365, 17)
        Me.VehicleOtherIdentificationNumber.TabIndex = 8
        '
        'DoneeCertifies
        '
        Me.DoneeCertifies.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.DoneeCertifies.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DoneeCertifies.ForeColor = System.Drawing.Color.Blue
        Me.DoneeCertifies.Location = New System.Drawing.Point(360, 146)
        Me.DoneeCertifies.MaxLength = 1
        Me.DoneeCertifies.Multiline = True
        Me.DoneeCertifies.Name = "DoneeCertifies"
        Me.DoneeCertifies.Size = New System.Drawing.Size(18, 17)
        Me.DoneeCertifies.TabIndex = 9
        Me.DoneeCertifies.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GrossProceeds
        '
        Me.GrossProceeds.BackColor = System.Drawing.Color.Gainsboro
        Me.GrossProceeds.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.GrossProceeds.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GrossProceeds.ForeColor = System.Drawing.Color.Blue
        Me.GrossProceeds.Location = New System.Drawing.Point(360, 190)
        Me.GrossProceeds.Name = "GrossProceeds"
        Me.GrossProceeds.Size = New System.Drawing.Size(120, 17)
        Me.GrossProceeds.TabIndex = 10
        Me.GrossProceeds.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Yes
        '
        Me.Yes.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Yes.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Yes.ForeColor = System.Drawing.Color.Blue
        Me.Yes.Location = New System.Drawing.Point(360, 228)
        Me.Yes.MaxLength = 1
        Me.Yes.Multiline = True
        Me.Yes.Name = "Yes"
        Me.Yes.Size = New System.Drawing.Size(18, 17)
        Me.Yes.TabIndex = 11
        Me.Yes.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'No
        '
        Me.No.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.No.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.No.ForeColor = System.Drawing.Color.Blue
        Me.No.Location = New System.Drawing.Point(420, 228)
        Me.No.MaxLength = 1
        Me.No.Multiline = True
        Me.No.Name = "No"
        Me.No.Size = New System.Drawing.Size(18, 17)
        Me.No.TabIndex = 12
        Me.No.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ValueGoodAndServicesProvided
        '
        Me.ValueGoodAndServicesProvided.BackColor = System.Drawing.Color.Gainsboro
        Me.ValueGoodAndServicesProvided.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ValueGoodAndServicesProvided.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValueGoodAndServicesProvided.ForeColor = System.Drawing.Color.Blue
        Me.ValueGoodAndServicesProvided.Location = New System.Drawing.Point(360, 266)
        Me.ValueGoodAndServicesProvided.Name = "ValueGoodAndServicesProvided"
        Me.ValueGoodAndServicesProvided.Size = New System.Drawing.Size(120, 17)
        Me.ValueGoodAndServicesProvided.TabIndex = 13
        Me.ValueGoodAndServicesProvided.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'DoneeCertifies3
        '
        Me.DoneeCertifies3.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.DoneeCertifies3.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DoneeCertifies3.ForeColor = System.Drawing.Color.Blue
        Me.DoneeCertifies3.Location = New System.Drawing.Point(15, 314)
        Me.DoneeCertifies3.MaxLength = 1
        Me.DoneeCertifies3.Multiline = True
        Me.DoneeCertifies3.Name = "DoneeCertifies3"
        Me.DoneeCertifies3.Size = New System.Drawing.Size(18, 17)
        Me.DoneeCertifies3.TabIndex = 14
        Me.DoneeCertifies3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DoneeCertifies1
        '
        Me.DoneeCertifies1.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.DoneeCertifies1.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DoneeCertifies1.ForeColor = System.Drawing.Color.Blue
        Me.DoneeCertifies1.Location = New System.Drawing.Point(15, 344)
        Me.DoneeCertifies1.MaxLength = 1
        Me.DoneeCertifies1.Multiline = True
        Me.DoneeCertifies1.Name = "DoneeCertifies1"
        Me.DoneeCertifies1.Size = New System.Drawing.Size(18, 17)
        Me.DoneeCertifies1.TabIndex = 15
        Me.DoneeCertifies1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DoneeCertifies2
        '
        Me.DoneeCertifies2.BackColor = System.Drawing.Color.Gainsboro
        Me.DoneeCertifies2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DoneeCertifies2.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DoneeCertifies2.ForeColor = System.Drawing.Color.Blue
        Me.DoneeCertifies2.Location = New System.Drawing.Point(15, 388)
        Me.DoneeCertifies2.Name = "DoneeCertifies2"
        Me.DoneeCertifies2.Size = New System.Drawing.Size(704, 17)
        Me.DoneeCertifies2.TabIndex = 16
        '
        'DescribeTheGoodAndServices
        '
        Me.DescribeTheGoodAndServices.BackColor = System.Drawing.Color.Gainsboro
        Me.DescribeTheGoodAndServices.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DescribeTheGoodAndServices.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DescribeTheGoodAndServices.ForeColor = System.Drawing.Color.Blue
        Me.DescribeTheGoodAndServices.Location = New System.Drawing.Point(15, 426)
        Me.DescribeTheGoodAndServices.Name = "DescribeTheGoodAndServices"
        Me.DescribeTheGoodAndServices.Size = New System.Drawing.Size(704, 17)
        Me.DescribeTheGoodAndServices.TabIndex = 17
        '
        'IfCheck
        '
        Me.IfCheck.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.IfCheck.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IfCheck.ForeColor = System.Drawing.Color.Blue
        Me.IfCheck.Location = New System.Drawing.Point(15, 452)
        Me.IfCheck.MaxLength = 1
        Me.IfCheck.Multiline = True
        Me.IfCheck.Name = "IfCheck"
        Me.IfCheck.Size = New System.Drawing.Size(18, 17)
        Me.IfCheck.TabIndex = 18
        Me.IfCheck.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'UnderTheLaw
        '
        Me.UnderTheLaw.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.UnderTheLaw.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnderTheLaw.ForeColor = System.Drawing.Color.Blue
        Me.UnderTheLaw.Location = New System.Drawing.Point(15, 476)
        Me.UnderTheLaw.MaxLength = 1
        Me.UnderTheLaw.Multiline = True
        Me.UnderTheLaw.Name = "UnderTheLaw"
        Me.UnderTheLaw.Size = New System.Drawing.Size(18, 17)
        Me.UnderTheLaw.TabIndex = 19
        Me.UnderTheLaw.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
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
        Me.FilerName.TabIndex = 30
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
        Me.FilerStreetAddress.TabIndex = 31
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
        Me.FilerStreetAddress1.TabIndex = 32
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
        Me.FilerCityStateZipcode.TabIndex = 33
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
        Me.FilerTelephone.TabIndex = 34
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
        Me.FilerIdentificationNumber.TabIndex = 35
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
        Me.RecipientSocialSecurityNumber.TabIndex = 36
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
        Me.RecipientName.TabIndex = 37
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
        Me.RecipientName1.TabIndex = 38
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
        Me.RecipientStreetAddress.TabIndex = 39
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
        Me.RecipientCityStateZipcode.TabIndex = 40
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
        'Frm1098C
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ClientSize = New System.Drawing.Size(738, 586)
        Me.Controls.Add(Me.bt_close)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.closeform)
        Me.Controls.Add(Me.Reset)
        Me.Controls.Add(Me.Save)
        Me.Controls.Add(Me.Frame1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "Frm1098C"
        Me.Text = "Frm1098C"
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
    Friend WithEvents LabelDate As System.Windows.Forms.Label
    Friend WithEvents LabelDateS As System.Windows.Forms.Label
    Friend WithEvents LabelMakeModelAndYearVehicle As System.Windows.Forms.Label
    Friend WithEvents LabelVehicleOtherIdentificationNumber As System.Windows.Forms.Label
    Friend WithEvents LabelDoneeCertifies As System.Windows.Forms.Label
    Friend WithEvents LabelGrossProceeds As System.Windows.Forms.Label
    Friend WithEvents LabelYesNo As System.Windows.Forms.Label
    Friend WithEvents LabelYes As System.Windows.Forms.Label
    Friend WithEvents LabelNo As System.Windows.Forms.Label
    Friend WithEvents LabelValueGoodAndServicesProvided As System.Windows.Forms.Label
    Friend WithEvents LabelDoneeCertifies3 As System.Windows.Forms.Label
    Friend WithEvents LabelDoneeCertifies1 As System.Windows.Forms.Label
    Friend WithEvents LabelDoneeCertifies2 As System.Windows.Forms.Label
    Friend WithEvents LabelDescribeTheGoodAndServices As System.Windows.Forms.Label
    Friend WithEvents LabelIfCheck As System.Windows.Forms.Label
    Friend WithEvents LabelUnderTheLaw As System.Windows.Forms.Label
    Friend WithEvents Void As System.Windows.Forms.TextBox
    Friend WithEvents MM As System.Windows.Forms.TextBox
    Friend WithEvents DD As System.Windows.Forms.TextBox
    Friend WithEvents YYYY As System.Windows.Forms.TextBox
    Friend WithEvents MMS As System.Windows.Forms.TextBox
    Friend WithEvents DDS As System.Windows.Forms.TextBox
    Friend WithEvents YYYYS As System.Windows.Forms.TextBox
    Friend WithEvents MakeModelAndYearVehicle As System.Windows.Forms.TextBox
    Friend WithEvents VehicleOtherIdentificationNumber As System.Windows.Forms.TextBox
    Friend WithEvents DoneeCertifies As System.Windows.Forms.TextBox
    Friend WithEvents GrossProceeds As System.Windows.Forms.TextBox
    Friend WithEvents Yes As System.Windows.Forms.TextBox
    Friend WithEvents No As System.Windows.Forms.TextBox
    Friend WithEvents ValueGoodAndServicesProvided As System.Windows.Forms.TextBox
    Friend WithEvents DoneeCertifies3 As System.Windows.Forms.TextBox
    Friend WithEvents DoneeCertifies1 As System.Windows.Forms.TextBox
    Friend WithEvents DoneeCertifies2 As System.Windows.Forms.TextBox
    Friend WithEvents DescribeTheGoodAndServices As System.Windows.Forms.TextBox
    Friend WithEvents IfCheck As System.Windows.Forms.TextBox
    Friend WithEvents UnderTheLaw As System.Windows.Forms.TextBox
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
