<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmRecipientDataEntries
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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmRecipientDataEntries))
        Me.RecipientStreetAddress1 = New System.Windows.Forms.TextBox
        Me.RecipientStreetAddress = New System.Windows.Forms.TextBox
        Me.RecipientName1 = New System.Windows.Forms.TextBox
        Me.RecipientFirstName = New System.Windows.Forms.TextBox
        Me.RecipientZipcodeExt = New System.Windows.Forms.TextBox
        Me.RecipientZipcode = New System.Windows.Forms.TextBox
        Me.RecipientForeignEntityIndicator = New System.Windows.Forms.TextBox
        Me.RecipientState = New System.Windows.Forms.TextBox
        Me.RecipientFax = New System.Windows.Forms.TextBox
        Me.RecipientNameControl = New System.Windows.Forms.TextBox
        Me.RecipientOfficeControl = New System.Windows.Forms.TextBox
        Me.RecipientAccountNumber = New System.Windows.Forms.TextBox
        Me.RecipientAddress2 = New System.Windows.Forms.TextBox
        Me.RecipientEmail = New System.Windows.Forms.TextBox
        Me.RecipientTelephone = New System.Windows.Forms.TextBox
        Me.RecipientCity = New System.Windows.Forms.TextBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.closeform = New System.Windows.Forms.Button
        Me.Reset = New System.Windows.Forms.Button
        Me.Save = New System.Windows.Forms.Button
        Me.IDRECIPIENT = New System.Windows.Forms.TextBox
        Me.IDFILER = New System.Windows.Forms.TextBox
        Me.RecipientMiddleName = New System.Windows.Forms.TextBox
        Me.RecipientLastName = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.RecipientSuff = New System.Windows.Forms.TextBox
        Me.RecipientName = New System.Windows.Forms.TextBox
        Me.Istate = New System.Windows.Forms.ComboBox
        Me.ErrorProvider = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.EIN_SSN1 = New System.Windows.Forms.MaskedTextBox
        Me.EIN_SSN = New System.Windows.Forms.TextBox
        Me.bt_close = New System.Windows.Forms.Button
        Me.Label22 = New System.Windows.Forms.Label
        CType(Me.ErrorProvider, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'RecipientStreetAddress1
        '
        Me.RecipientStreetAddress1.BackColor = System.Drawing.Color.White
        Me.RecipientStreetAddress1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RecipientStreetAddress1.Font = New System.Drawing.Font("Courier New", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecipientStreetAddress1.ForeColor = System.Drawing.Color.MediumBlue
        Me.RecipientStreetAddress1.Location = New System.Drawing.Point(149, 210)
        Me.RecipientStreetAddress1.Name = "RecipientStreetAddress1"
        Me.RecipientStreetAddress1.Size = New System.Drawing.Size(501, 24)
        Me.RecipientStreetAddress1.TabIndex = 10
        '
        'RecipientStreetAddress
        '
        Me.RecipientStreetAddress.BackColor = System.Drawing.Color.White
        Me.RecipientStreetAddress.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RecipientStreetAddress.Font = New System.Drawing.Font("Courier New", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecipientStreetAddress.ForeColor = System.Drawing.Color.MediumBlue
        Me.RecipientStreetAddress.Location = New System.Drawing.Point(149, 184)
        Me.RecipientStreetAddress.Name = "RecipientStreetAddress"
        Me.RecipientStreetAddress.Size = New System.Drawing.Size(501, 24)
        Me.RecipientStreetAddress.TabIndex = 9
        '
        'RecipientName1
        '
        Me.RecipientName1.BackColor = System.Drawing.Color.White
        Me.RecipientName1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RecipientName1.Font = New System.Drawing.Font("Courier New", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecipientName1.ForeColor = System.Drawing.Color.MediumBlue
        Me.RecipientName1.Location = New System.Drawing.Point(149, 158)
        Me.RecipientName1.Name = "RecipientName1"
        Me.RecipientName1.Size = New System.Drawing.Size(501, 24)
        Me.RecipientName1.TabIndex = 8
        '
        'RecipientFirstName
        '
        Me.RecipientFirstName.BackColor = System.Drawing.Color.White
        Me.RecipientFirstName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RecipientFirstName.Font = New System.Drawing.Font("Courier New", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecipientFirstName.ForeColor = System.Drawing.Color.MediumBlue
        Me.RecipientFirstName.Location = New System.Drawing.Point(149, 111)
        Me.RecipientFirstName.Name = "RecipientFirstName"
        Me.RecipientFirstName.Size = New System.Drawing.Size(140, 24)
        Me.RecipientFirstName.TabIndex = 4
        '
        'RecipientZipcodeExt
        '
        Me.RecipientZipcodeExt.BackColor = System.Drawing.Color.White
        Me.RecipientZipcodeExt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RecipientZipcodeExt.Font = New System.Drawing.Font("Courier New", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecipientZipcodeExt.ForeColor = System.Drawing.Color.MediumBlue
        Me.RecipientZipcodeExt.Location = New System.Drawing.Point(600, 236)
        Me.RecipientZipcodeExt.MaxLength = 4
        Me.RecipientZipcodeExt.Name = "RecipientZipcodeExt"
        Me.RecipientZipcodeExt.Size = New System.Drawing.Size(50, 24)
        Me.RecipientZipcodeExt.TabIndex = 15
        Me.RecipientZipcodeExt.Text = "0000"
        '
        'RecipientZipcode
        '
        Me.RecipientZipcode.BackColor = System.Drawing.Color.White
        Me.RecipientZipcode.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RecipientZipcode.Font = New System.Drawing.Font("Courier New", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecipientZipcode.ForeColor = System.Drawing.Color.MediumBlue
        Me.RecipientZipcode.Location = New System.Drawing.Point(514, 236)
        Me.RecipientZipcode.MaxLength = 5
        Me.RecipientZipcode.Name = "RecipientZipcode"
        Me.RecipientZipcode.Size = New System.Drawing.Size(63, 24)
        Me.RecipientZipcode.TabIndex = 14
        Me.RecipientZipcode.Text = "00000"
        '
        'RecipientForeignEntityIndicator
        '
        Me.RecipientForeignEntityIndicator.BackColor = System.Drawing.Color.White
        Me.RecipientForeignEntityIndicator.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RecipientForeignEntityIndicator.Font = New System.Drawing.Font("Courier New", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecipientForeignEntityIndicator.ForeColor = System.Drawing.Color.MediumBlue
        Me.RecipientForeignEntityIndicator.Location = New System.Drawing.Point(491, 84)
        Me.RecipientForeignEntityIndicator.MaxLength = 1
        Me.RecipientForeignEntityIndicator.Name = "RecipientForeignEntityIndicator"
        Me.RecipientForeignEntityIndicator.Size = New System.Drawing.Size(23, 24)
        Me.RecipientForeignEntityIndicator.TabIndex = 3
        Me.RecipientForeignEntityIndicator.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RecipientState
        '
        Me.RecipientState.BackColor = System.Drawing.Color.White
        Me.RecipientState.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RecipientState.Font = New System.Drawing.Font("Courier New", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecipientState.ForeColor = System.Drawing.Color.MediumBlue
        Me.RecipientState.Location = New System.Drawing.Point(367, 237)
        Me.RecipientState.MaxLength = 2
        Me.RecipientState.Name = "RecipientState"
        Me.RecipientState.Size = New System.Drawing.Size(71, 24)
        Me.RecipientState.TabIndex = 12
        '
        'RecipientFax
        '
        Me.RecipientFax.BackColor = System.Drawing.Color.White
        Me.RecipientFax.Font = New System.Drawing.Font("Courier New", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecipientFax.ForeColor = System.Drawing.Color.MediumBlue
        Me.RecipientFax.Location = New System.Drawing.Point(367, 264)
        Me.RecipientFax.Name = "RecipientFax"
        Me.RecipientFax.Size = New System.Drawing.Size(170, 24)
        Me.RecipientFax.TabIndex = 17
        '
        'RecipientNameControl
        '
        Me.RecipientNameControl.BackColor = System.Drawing.Color.White
        Me.RecipientNameControl.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RecipientNameControl.Font = New System.Drawing.Font("Courier New", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecipientNameControl.ForeColor = System.Drawing.Color.MediumBlue
        Me.RecipientNameControl.Location = New System.Drawing.Point(149, 414)
        Me.RecipientNameControl.MaxLength = 4
        Me.RecipientNameControl.Name = "RecipientNameControl"
        Me.RecipientNameControl.Size = New System.Drawing.Size(156, 24)
        Me.RecipientNameControl.TabIndex = 21
        '
        'RecipientOfficeControl
        '
        Me.RecipientOfficeControl.BackColor = System.Drawing.Color.White
        Me.RecipientOfficeControl.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RecipientOfficeControl.Font = New System.Drawing.Font("Courier New", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecipientOfficeControl.ForeColor = System.Drawing.Color.MediumBlue
        Me.RecipientOfficeControl.Location = New System.Drawing.Point(429, 414)
        Me.RecipientOfficeControl.Name = "RecipientOfficeControl"
        Me.RecipientOfficeControl.Size = New System.Drawing.Size(225, 24)
        Me.RecipientOfficeControl.TabIndex = 22
        '
        'RecipientAccountNumber
        '
        Me.RecipientAccountNumber.BackColor = System.Drawing.Color.White
        Me.RecipientAccountNumber.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RecipientAccountNumber.Font = New System.Drawing.Font("Courier New", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecipientAccountNumber.ForeColor = System.Drawing.Color.MediumBlue
        Me.RecipientAccountNumber.Location = New System.Drawing.Point(149, 387)
        Me.RecipientAccountNumber.Name = "RecipientAccountNumber"
        Me.RecipientAccountNumber.Size = New System.Drawing.Size(505, 24)
        Me.RecipientAccountNumber.TabIndex = 20
        '
        'RecipientAddress2
        '
        Me.RecipientAddress2.BackColor = System.Drawing.Color.White
        Me.RecipientAddress2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RecipientAddress2.Font = New System.Drawing.Font("Courier New", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecipientAddress2.ForeColor = System.Drawing.Color.MediumBlue
        Me.RecipientAddress2.Location = New System.Drawing.Point(149, 317)
        Me.RecipientAddress2.Name = "RecipientAddress2"
        Me.RecipientAddress2.Size = New System.Drawing.Size(505, 24)
        Me.RecipientAddress2.TabIndex = 19
        '
        'RecipientEmail
        '
        Me.RecipientEmail.BackColor = System.Drawing.Color.White
        Me.RecipientEmail.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RecipientEmail.Font = New System.Drawing.Font("Courier New", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecipientEmail.ForeColor = System.Drawing.Color.MediumBlue
        Me.RecipientEmail.Location = New System.Drawing.Point(149, 291)
        Me.RecipientEmail.Name = "RecipientEmail"
        Me.RecipientEmail.Size = New System.Drawing.Size(316, 24)
        Me.RecipientEmail.TabIndex = 18
        '
        'RecipientTelephone
        '
        Me.RecipientTelephone.BackColor = System.Drawing.Color.White
        Me.RecipientTelephone.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RecipientTelephone.Font = New System.Drawing.Font("Courier New", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecipientTelephone.ForeColor = System.Drawing.Color.MediumBlue
        Me.RecipientTelephone.Location = New System.Drawing.Point(149, 265)
        Me.RecipientTelephone.Name = "RecipientTelephone"
        Me.RecipientTelephone.Size = New System.Drawing.Size(156, 24)
        Me.RecipientTelephone.TabIndex = 16
        '
        'RecipientCity
        '
        Me.RecipientCity.BackColor = System.Drawing.Color.White
        Me.RecipientCity.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RecipientCity.Font = New System.Drawing.Font("Courier New", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecipientCity.ForeColor = System.Drawing.Color.MediumBlue
        Me.RecipientCity.Location = New System.Drawing.Point(149, 237)
        Me.RecipientCity.Name = "RecipientCity"
        Me.RecipientCity.Size = New System.Drawing.Size(156, 24)
        Me.RecipientCity.TabIndex = 11
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Font = New System.Drawing.Font("MS Reference Sans Serif", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.OliveDrab
        Me.Label15.Location = New System.Drawing.Point(274, 354)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(147, 19)
        Me.Label15.TabIndex = 11
        Me.Label15.Text = "(Optional Fields)"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label17.Location = New System.Drawing.Point(40, 418)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(94, 17)
        Me.Label17.TabIndex = 10
        Me.Label17.Text = "Name Control"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label18.Location = New System.Drawing.Point(332, 419)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(82, 17)
        Me.Label18.TabIndex = 12
        Me.Label18.Text = "Office Code"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label16.Location = New System.Drawing.Point(21, 390)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(113, 17)
        Me.Label16.TabIndex = 14
        Me.Label16.Text = "Account Number"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label14.Location = New System.Drawing.Point(22, 321)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(112, 17)
        Me.Label14.TabIndex = 13
        Me.Label14.Text = "Foreign Address"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label13.Location = New System.Drawing.Point(92, 295)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(42, 17)
        Me.Label13.TabIndex = 9
        Me.Label13.Text = "Email"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label10.Location = New System.Drawing.Point(58, 269)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(76, 17)
        Me.Label10.TabIndex = 5
        Me.Label10.Text = "Telephone"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.BackColor = System.Drawing.Color.Transparent
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label21.Location = New System.Drawing.Point(518, 87)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(95, 17)
        Me.Label21.TabIndex = 7
        Me.Label21.Text = "Foreign Entity"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.BackColor = System.Drawing.Color.Transparent
        Me.Label25.Font = New System.Drawing.Font("MS Reference Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label25.Location = New System.Drawing.Point(580, 235)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(18, 18)
        Me.Label25.TabIndex = 15
        Me.Label25.Text = "_"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.BackColor = System.Drawing.Color.Transparent
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label20.Location = New System.Drawing.Point(442, 240)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(65, 17)
        Me.Label20.TabIndex = 23
        Me.Label20.Text = "Zip Code"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label12.Location = New System.Drawing.Point(326, 267)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(30, 17)
        Me.Label12.TabIndex = 22
        Me.Label12.Text = "Fax"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label11.Location = New System.Drawing.Point(312, 241)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(41, 17)
        Me.Label11.TabIndex = 24
        Me.Label11.Text = "State"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label9.Location = New System.Drawing.Point(103, 241)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(31, 17)
        Me.Label9.TabIndex = 26
        Me.Label9.Text = "City"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label8.Location = New System.Drawing.Point(31, 213)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(103, 17)
        Me.Label8.TabIndex = 25
        Me.Label8.Text = "Address Line 2"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label7.Location = New System.Drawing.Point(32, 188)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(102, 17)
        Me.Label7.TabIndex = 21
        Me.Label7.Text = "Street Address"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label6.Location = New System.Drawing.Point(46, 161)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(88, 17)
        Me.Label6.TabIndex = 17
        Me.Label6.Text = "Name Line 2"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.BackColor = System.Drawing.Color.Transparent
        Me.Label19.Font = New System.Drawing.Font("MS Reference Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label19.Location = New System.Drawing.Point(292, 90)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(199, 15)
        Me.Label19.TabIndex = 16
        Me.Label19.Text = "Ex: SSN type XXX-; EIN type XX-"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label5.Location = New System.Drawing.Point(26, 115)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(108, 17)
        Me.Label5.TabIndex = 18
        Me.Label5.Text = "Recipient Name"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label4.Location = New System.Drawing.Point(69, 89)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(62, 17)
        Me.Label4.TabIndex = 20
        Me.Label4.Text = "EIN/SSN"
        '
        'closeform
        '
        Me.closeform.BackColor = System.Drawing.Color.White
        Me.closeform.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.closeform.FlatAppearance.BorderSize = 0
        Me.closeform.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.closeform.Font = New System.Drawing.Font("Arial", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.closeform.ForeColor = System.Drawing.Color.LightGray
        Me.closeform.Image = CType(resources.GetObject("closeform.Image"), System.Drawing.Image)
        Me.closeform.Location = New System.Drawing.Point(457, 467)
        Me.closeform.Name = "closeform"
        Me.closeform.Size = New System.Drawing.Size(79, 32)
        Me.closeform.TabIndex = 25
        Me.closeform.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.closeform.UseVisualStyleBackColor = False
        '
        'Reset
        '
        Me.Reset.BackColor = System.Drawing.Color.White
        Me.Reset.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Reset.FlatAppearance.BorderSize = 0
        Me.Reset.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Reset.Font = New System.Drawing.Font("Arial", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Reset.ForeColor = System.Drawing.Color.LightGray
        Me.Reset.Image = CType(resources.GetObject("Reset.Image"), System.Drawing.Image)
        Me.Reset.Location = New System.Drawing.Point(332, 467)
        Me.Reset.Name = "Reset"
        Me.Reset.Size = New System.Drawing.Size(79, 32)
        Me.Reset.TabIndex = 24
        Me.Reset.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Reset.UseVisualStyleBackColor = False
        '
        'Save
        '
        Me.Save.BackColor = System.Drawing.Color.White
        Me.Save.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Save.FlatAppearance.BorderSize = 0
        Me.Save.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Save.Font = New System.Drawing.Font("Arial", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Save.ForeColor = System.Drawing.Color.LightGray
        Me.Save.Image = CType(resources.GetObject("Save.Image"), System.Drawing.Image)
        Me.Save.Location = New System.Drawing.Point(201, 466)
        Me.Save.Name = "Save"
        Me.Save.Size = New System.Drawing.Size(79, 32)
        Me.Save.TabIndex = 23
        Me.Save.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Save.UseVisualStyleBackColor = False
        '
        'IDRECIPIENT
        '
        Me.IDRECIPIENT.BackColor = System.Drawing.Color.Gainsboro
        Me.IDRECIPIENT.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.IDRECIPIENT.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IDRECIPIENT.ForeColor = System.Drawing.SystemColors.WindowText
        Me.IDRECIPIENT.Location = New System.Drawing.Point(12, 3)
        Me.IDRECIPIENT.Name = "IDRECIPIENT"
        Me.IDRECIPIENT.ReadOnly = True
        Me.IDRECIPIENT.Size = New System.Drawing.Size(121, 15)
        Me.IDRECIPIENT.TabIndex = 28
        Me.IDRECIPIENT.Visible = False
        '
        'IDFILER
        '
        Me.IDFILER.BackColor = System.Drawing.Color.Gainsboro
        Me.IDFILER.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.IDFILER.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IDFILER.ForeColor = System.Drawing.SystemColors.WindowText
        Me.IDFILER.Location = New System.Drawing.Point(23, 455)
        Me.IDFILER.Name = "IDFILER"
        Me.IDFILER.ReadOnly = True
        Me.IDFILER.Size = New System.Drawing.Size(120, 15)
        Me.IDFILER.TabIndex = 145
        Me.IDFILER.Visible = False
        '
        'RecipientMiddleName
        '
        Me.RecipientMiddleName.BackColor = System.Drawing.Color.White
        Me.RecipientMiddleName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RecipientMiddleName.Font = New System.Drawing.Font("Courier New", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecipientMiddleName.ForeColor = System.Drawing.Color.MediumBlue
        Me.RecipientMiddleName.Location = New System.Drawing.Point(291, 111)
        Me.RecipientMiddleName.Name = "RecipientMiddleName"
        Me.RecipientMiddleName.Size = New System.Drawing.Size(156, 24)
        Me.RecipientMiddleName.TabIndex = 5
        '
        'RecipientLastName
        '
        Me.RecipientLastName.BackColor = System.Drawing.Color.White
        Me.RecipientLastName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RecipientLastName.Font = New System.Drawing.Font("Courier New", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecipientLastName.ForeColor = System.Drawing.Color.MediumBlue
        Me.RecipientLastName.Location = New System.Drawing.Point(450, 111)
        Me.RecipientLastName.Name = "RecipientLastName"
        Me.RecipientLastName.Size = New System.Drawing.Size(136, 24)
        Me.RecipientLastName.TabIndex = 6
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("MS Reference Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label1.Location = New System.Drawing.Point(199, 135)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(45, 16)
        Me.Label1.TabIndex = 18
        Me.Label1.Text = "(First)"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("MS Reference Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label2.Location = New System.Drawing.Point(332, 138)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(58, 16)
        Me.Label2.TabIndex = 18
        Me.Label2.Text = "(Middle)"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("MS Reference Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label3.Location = New System.Drawing.Point(492, 135)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(45, 16)
        Me.Label3.TabIndex = 18
        Me.Label3.Text = "(Last)"
        '
        'RecipientSuff
        '
        Me.RecipientSuff.BackColor = System.Drawing.Color.White
        Me.RecipientSuff.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RecipientSuff.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecipientSuff.ForeColor = System.Drawing.Color.MediumBlue
        Me.RecipientSuff.Location = New System.Drawing.Point(592, 111)
        Me.RecipientSuff.Name = "RecipientSuff"
        Me.RecipientSuff.Size = New System.Drawing.Size(58, 24)
        Me.RecipientSuff.TabIndex = 7
        '
        'RecipientName
        '
        Me.RecipientName.BackColor = System.Drawing.Color.Gainsboro
        Me.RecipientName.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RecipientName.Font = New System.Drawing.Font("Courier New", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecipientName.ForeColor = System.Drawing.SystemColors.WindowText
        Me.RecipientName.Location = New System.Drawing.Point(563, 465)
        Me.RecipientName.Name = "RecipientName"
        Me.RecipientName.Size = New System.Drawing.Size(111, 11)
        Me.RecipientName.TabIndex = 27
        Me.RecipientName.Visible = False
        '
        'Istate
        '
        Me.Istate.BackColor = System.Drawing.Color.White
        Me.Istate.Font = New System.Drawing.Font("Courier New", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Istate.ForeColor = System.Drawing.Color.MediumBlue
        Me.Istate.FormattingEnabled = True
        Me.Istate.Items.AddRange(New Object() {"XX_Select State...", "AK_Alaska", "AL_Alamaba"})
        Me.Istate.Location = New System.Drawing.Point(367, 263)
        Me.Istate.Name = "Istate"
        Me.Istate.Size = New System.Drawing.Size(170, 25)
        Me.Istate.TabIndex = 13
        Me.Istate.Visible = False
        '
        'ErrorProvider
        '
        Me.ErrorProvider.ContainerControl = Me
        '
        'EIN_SSN1
        '
        Me.EIN_SSN1.BackColor = System.Drawing.Color.LightCyan
        Me.EIN_SSN1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EIN_SSN1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EIN_SSN1.ForeColor = System.Drawing.Color.Green
        Me.EIN_SSN1.Location = New System.Drawing.Point(149, 86)
        Me.EIN_SSN1.Name = "EIN_SSN1"
        Me.EIN_SSN1.PromptChar = CType("*", Char)
        Me.EIN_SSN1.Size = New System.Drawing.Size(140, 22)
        Me.EIN_SSN1.TabIndex = 2
        '
        'EIN_SSN
        '
        Me.EIN_SSN.BackColor = System.Drawing.Color.LightCyan
        Me.EIN_SSN.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EIN_SSN.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EIN_SSN.ForeColor = System.Drawing.Color.MediumBlue
        Me.EIN_SSN.Location = New System.Drawing.Point(149, 86)
        Me.EIN_SSN.MaxLength = 11
        Me.EIN_SSN.Name = "EIN_SSN"
        Me.EIN_SSN.Size = New System.Drawing.Size(140, 22)
        Me.EIN_SSN.TabIndex = 1
        '
        'bt_close
        '
        Me.bt_close.BackColor = System.Drawing.Color.Transparent
        Me.bt_close.BackgroundImage = CType(resources.GetObject("bt_close.BackgroundImage"), System.Drawing.Image)
        Me.bt_close.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.bt_close.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.bt_close.ForeColor = System.Drawing.Color.Transparent
        Me.bt_close.Location = New System.Drawing.Point(654, 1)
        Me.bt_close.Name = "bt_close"
        Me.bt_close.Size = New System.Drawing.Size(23, 24)
        Me.bt_close.TabIndex = 144
        Me.bt_close.UseVisualStyleBackColor = False
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.BackColor = System.Drawing.Color.Transparent
        Me.Label22.Font = New System.Drawing.Font("MS Reference Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label22.Location = New System.Drawing.Point(597, 135)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(36, 16)
        Me.Label22.TabIndex = 18
        Me.Label22.Text = "Suff."
        '
        'FrmRecipientDataEntries
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(677, 529)
        Me.Controls.Add(Me.bt_close)
        Me.Controls.Add(Me.EIN_SSN)
        Me.Controls.Add(Me.EIN_SSN1)
        Me.Controls.Add(Me.Istate)
        Me.Controls.Add(Me.RecipientName)
        Me.Controls.Add(Me.RecipientSuff)
        Me.Controls.Add(Me.IDRECIPIENT)
        Me.Controls.Add(Me.IDFILER)
        Me.Controls.Add(Me.closeform)
        Me.Controls.Add(Me.Reset)
        Me.Controls.Add(Me.Save)
        Me.Controls.Add(Me.RecipientStreetAddress1)
        Me.Controls.Add(Me.RecipientStreetAddress)
        Me.Controls.Add(Me.RecipientName1)
        Me.Controls.Add(Me.RecipientLastName)
        Me.Controls.Add(Me.RecipientMiddleName)
        Me.Controls.Add(Me.RecipientFirstName)
        Me.Controls.Add(Me.RecipientZipcodeExt)
        Me.Controls.Add(Me.RecipientZipcode)
        Me.Controls.Add(Me.RecipientForeignEntityIndicator)
        Me.Controls.Add(Me.RecipientState)
        Me.Controls.Add(Me.RecipientFax)
        Me.Controls.Add(Me.RecipientNameControl)
        Me.Controls.Add(Me.RecipientOfficeControl)
        Me.Controls.Add(Me.RecipientAccountNumber)
        Me.Controls.Add(Me.RecipientAddress2)
        Me.Controls.Add(Me.RecipientEmail)
        Me.Controls.Add(Me.RecipientTelephone)
        Me.Controls.Add(Me.RecipientCity)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.ForeColor = System.Drawing.Color.Red
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmRecipientDataEntries"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = " RECIPIENT DATA ENTRIES"
        CType(Me.ErrorProvider, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents closeform As System.Windows.Forms.Button
    Friend WithEvents Reset As System.Windows.Forms.Button
    Friend WithEvents Save As System.Windows.Forms.Button
    Friend WithEvents RecipientStreetAddress1 As System.Windows.Forms.TextBox
    Friend WithEvents RecipientStreetAddress As System.Windows.Forms.TextBox
    Friend WithEvents RecipientName1 As System.Windows.Forms.TextBox
    Friend WithEvents RecipientFirstName As System.Windows.Forms.TextBox
    Friend WithEvents RecipientZipcodeExt As System.Windows.Forms.TextBox
    Friend WithEvents RecipientZipcode As System.Windows.Forms.TextBox
    Friend WithEvents RecipientForeignEntityIndicator As System.Windows.Forms.TextBox
    Friend WithEvents RecipientState As System.Windows.Forms.TextBox
    Friend WithEvents RecipientFax As System.Windows.Forms.TextBox
    Friend WithEvents RecipientNameControl As System.Windows.Forms.TextBox
    Friend WithEvents RecipientOfficeControl As System.Windows.Forms.TextBox
    Friend WithEvents RecipientAccountNumber As System.Windows.Forms.TextBox
    Friend WithEvents RecipientAddress2 As System.Windows.Forms.TextBox
    Friend WithEvents RecipientEmail As System.Windows.Forms.TextBox
    Friend WithEvents RecipientTelephone As System.Windows.Forms.TextBox
    Friend WithEvents RecipientCity As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents RecipientMiddleName As System.Windows.Forms.TextBox
    Friend WithEvents RecipientLastName As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents RecipientSuff As System.Windows.Forms.TextBox
    Friend WithEvents RecipientName As System.Windows.Forms.TextBox
    Friend WithEvents Istate As System.Windows.Forms.ComboBox
    Friend WithEvents ErrorProvider As System.Windows.Forms.ErrorProvider
    Public WithEvents IDRECIPIENT As System.Windows.Forms.TextBox
    Public WithEvents IDFILER As System.Windows.Forms.TextBox
    Friend WithEvents EIN_SSN As System.Windows.Forms.TextBox
    Friend WithEvents EIN_SSN1 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents bt_close As System.Windows.Forms.Button
    Friend WithEvents Label22 As System.Windows.Forms.Label
End Class
