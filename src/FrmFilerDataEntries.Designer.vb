<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmFilerDataEntries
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmFilerDataEntries))
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.FilerName = New System.Windows.Forms.TextBox()
        Me.FilerName1 = New System.Windows.Forms.TextBox()
        Me.FilerStreetAddress = New System.Windows.Forms.TextBox()
        Me.FilerStreetAddress1 = New System.Windows.Forms.TextBox()
        Me.FilerCity = New System.Windows.Forms.TextBox()
        Me.FilerTelephone = New System.Windows.Forms.TextBox()
        Me.FilerFax = New System.Windows.Forms.TextBox()
        Me.State = New System.Windows.Forms.TextBox()
        Me.FilerEmail = New System.Windows.Forms.TextBox()
        Me.FilerNameOfPersonToContact = New System.Windows.Forms.TextBox()
        Me.FilerNameControl = New System.Windows.Forms.TextBox()
        Me.FilerStateID = New System.Windows.Forms.TextBox()
        Me.FilerKindOfPayer = New System.Windows.Forms.TextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.FilerZipcode = New System.Windows.Forms.TextBox()
        Me.FilerFedStateFilerIndicator = New System.Windows.Forms.TextBox()
        Me.FilerForeignEntity = New System.Windows.Forms.TextBox()
        Me.FilerThirdPartySickPay = New System.Windows.Forms.TextBox()
        Me.FilerZeroTINorEIN = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Save_Filer = New System.Windows.Forms.Button()
        Me.Reset_Filer = New System.Windows.Forms.Button()
        Me.closeform = New System.Windows.Forms.Button()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.FilerZipcodeExt = New System.Windows.Forms.TextBox()
        Me.FilerState = New System.Windows.Forms.TextBox()
        Me.KindOfPayer = New System.Windows.Forms.ComboBox()
        Me.Istate1 = New System.Windows.Forms.ComboBox()
        Me.Istate = New System.Windows.Forms.ComboBox()
        Me.IDFILER = New System.Windows.Forms.TextBox()
        Me.showfiler = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.EIN_SSN1 = New System.Windows.Forms.MaskedTextBox()
        Me.EIN_SSN = New System.Windows.Forms.TextBox()
        Me.Frame = New System.Windows.Forms.GroupBox()
        Me.bt_close = New System.Windows.Forms.Button()
        Me.Frame.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label4.Location = New System.Drawing.Point(85, 34)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(62, 17)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "EIN/SSN"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label5.Location = New System.Drawing.Point(71, 57)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(76, 17)
        Me.Label5.TabIndex = 0
        Me.Label5.Text = "Filer Name"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label6.Location = New System.Drawing.Point(59, 83)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(88, 17)
        Me.Label6.TabIndex = 0
        Me.Label6.Text = "Name Line 2"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label7.Location = New System.Drawing.Point(45, 107)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(102, 17)
        Me.Label7.TabIndex = 0
        Me.Label7.Text = "Street Address"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label8.Location = New System.Drawing.Point(44, 133)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(103, 17)
        Me.Label8.TabIndex = 0
        Me.Label8.Text = "Address Line 2"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label9.Location = New System.Drawing.Point(116, 154)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(31, 17)
        Me.Label9.TabIndex = 0
        Me.Label9.Text = "City"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label10.Location = New System.Drawing.Point(71, 179)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(76, 17)
        Me.Label10.TabIndex = 0
        Me.Label10.Text = "Telephone"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label11.Location = New System.Drawing.Point(313, 158)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(42, 18)
        Me.Label11.TabIndex = 0
        Me.Label11.Text = "State"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label12.Location = New System.Drawing.Point(322, 183)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(30, 17)
        Me.Label12.TabIndex = 0
        Me.Label12.Text = "Fax"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label13.Location = New System.Drawing.Point(105, 207)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(42, 17)
        Me.Label13.TabIndex = 0
        Me.Label13.Text = "Email"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label14.Location = New System.Drawing.Point(50, 232)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(97, 17)
        Me.Label14.TabIndex = 0
        Me.Label14.Text = "Contact Name"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Font = New System.Drawing.Font("MS Reference Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label15.Location = New System.Drawing.Point(287, 255)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(139, 18)
        Me.Label15.TabIndex = 16
        Me.Label15.Text = "(Optional Fields)"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label16.Location = New System.Drawing.Point(22, 279)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(125, 17)
        Me.Label16.TabIndex = 0
        Me.Label16.Text = "Filer Name Control"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label17.Location = New System.Drawing.Point(54, 303)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(93, 17)
        Me.Label17.TabIndex = 0
        Me.Label17.Text = "Kind of Payer"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label18.Location = New System.Drawing.Point(89, 330)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(58, 17)
        Me.Label18.TabIndex = 0
        Me.Label18.Text = "State/ID"
        '
        'FilerName
        '
        Me.FilerName.BackColor = System.Drawing.Color.White
        Me.FilerName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FilerName.Font = New System.Drawing.Font("Courier New", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FilerName.ForeColor = System.Drawing.Color.MediumBlue
        Me.FilerName.Location = New System.Drawing.Point(154, 54)
        Me.FilerName.Name = "FilerName"
        Me.FilerName.Size = New System.Drawing.Size(486, 24)
        Me.FilerName.TabIndex = 3
        '
        'FilerName1
        '
        Me.FilerName1.BackColor = System.Drawing.Color.White
        Me.FilerName1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FilerName1.Font = New System.Drawing.Font("Courier New", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FilerName1.ForeColor = System.Drawing.Color.MediumBlue
        Me.FilerName1.Location = New System.Drawing.Point(154, 79)
        Me.FilerName1.Name = "FilerName1"
        Me.FilerName1.Size = New System.Drawing.Size(486, 24)
        Me.FilerName1.TabIndex = 4
        '
        'FilerStreetAddress
        '
        Me.FilerStreetAddress.BackColor = System.Drawing.Color.White
        Me.FilerStreetAddress.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FilerStreetAddress.Font = New System.Drawing.Font("Courier New", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FilerStreetAddress.ForeColor = System.Drawing.Color.MediumBlue
        Me.FilerStreetAddress.Location = New System.Drawing.Point(154, 104)
        Me.FilerStreetAddress.Name = "FilerStreetAddress"
        Me.FilerStreetAddress.Size = New System.Drawing.Size(486, 24)
        Me.FilerStreetAddress.TabIndex = 5
        '
        'FilerStreetAddress1
        '
        Me.FilerStreetAddress1.BackColor = System.Drawing.Color.White
        Me.FilerStreetAddress1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FilerStreetAddress1.Font = New System.Drawing.Font("Courier New", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FilerStreetAddress1.ForeColor = System.Drawing.Color.MediumBlue
        Me.FilerStreetAddress1.Location = New System.Drawing.Point(154, 129)
        Me.FilerStreetAddress1.Name = "FilerStreetAddress1"
        Me.FilerStreetAddress1.Size = New System.Drawing.Size(486, 24)
        Me.FilerStreetAddress1.TabIndex = 6
        '
        'FilerCity
        '
        Me.FilerCity.BackColor = System.Drawing.Color.White
        Me.FilerCity.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FilerCity.Font = New System.Drawing.Font("Courier New", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FilerCity.ForeColor = System.Drawing.Color.MediumBlue
        Me.FilerCity.Location = New System.Drawing.Point(154, 154)
        Me.FilerCity.Name = "FilerCity"
        Me.FilerCity.Size = New System.Drawing.Size(156, 24)
        Me.FilerCity.TabIndex = 7
        '
        'FilerTelephone
        '
        Me.FilerTelephone.BackColor = System.Drawing.Color.White
        Me.FilerTelephone.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FilerTelephone.Font = New System.Drawing.Font("Courier New", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FilerTelephone.ForeColor = System.Drawing.Color.MediumBlue
        Me.FilerTelephone.Location = New System.Drawing.Point(154, 179)
        Me.FilerTelephone.Name = "FilerTelephone"
        Me.FilerTelephone.Size = New System.Drawing.Size(156, 24)
        Me.FilerTelephone.TabIndex = 12
        '
        'FilerFax
        '
        Me.FilerFax.BackColor = System.Drawing.Color.White
        Me.FilerFax.Font = New System.Drawing.Font("Courier New", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FilerFax.ForeColor = System.Drawing.Color.MediumBlue
        Me.FilerFax.Location = New System.Drawing.Point(359, 179)
        Me.FilerFax.Name = "FilerFax"
        Me.FilerFax.Size = New System.Drawing.Size(167, 24)
        Me.FilerFax.TabIndex = 13
        '
        'State
        '
        Me.State.BackColor = System.Drawing.Color.White
        Me.State.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.State.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.State.Font = New System.Drawing.Font("Courier New", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.State.ForeColor = System.Drawing.Color.MediumBlue
        Me.State.Location = New System.Drawing.Point(359, 154)
        Me.State.MaxLength = 2
        Me.State.Name = "State"
        Me.State.Size = New System.Drawing.Size(71, 24)
        Me.State.TabIndex = 8
        '
        'FilerEmail
        '
        Me.FilerEmail.BackColor = System.Drawing.Color.White
        Me.FilerEmail.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FilerEmail.Font = New System.Drawing.Font("Courier New", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FilerEmail.ForeColor = System.Drawing.Color.MediumBlue
        Me.FilerEmail.Location = New System.Drawing.Point(154, 204)
        Me.FilerEmail.Name = "FilerEmail"
        Me.FilerEmail.Size = New System.Drawing.Size(316, 24)
        Me.FilerEmail.TabIndex = 14
        '
        'FilerNameOfPersonToContact
        '
        Me.FilerNameOfPersonToContact.BackColor = System.Drawing.Color.White
        Me.FilerNameOfPersonToContact.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FilerNameOfPersonToContact.Font = New System.Drawing.Font("Courier New", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FilerNameOfPersonToContact.ForeColor = System.Drawing.Color.MediumBlue
        Me.FilerNameOfPersonToContact.Location = New System.Drawing.Point(154, 229)
        Me.FilerNameOfPersonToContact.Name = "FilerNameOfPersonToContact"
        Me.FilerNameOfPersonToContact.Size = New System.Drawing.Size(202, 24)
        Me.FilerNameOfPersonToContact.TabIndex = 16
        '
        'FilerNameControl
        '
        Me.FilerNameControl.BackColor = System.Drawing.Color.White
        Me.FilerNameControl.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FilerNameControl.Font = New System.Drawing.Font("Courier New", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FilerNameControl.ForeColor = System.Drawing.Color.MediumBlue
        Me.FilerNameControl.Location = New System.Drawing.Point(154, 277)
        Me.FilerNameControl.MaxLength = 4
        Me.FilerNameControl.Name = "FilerNameControl"
        Me.FilerNameControl.Size = New System.Drawing.Size(236, 24)
        Me.FilerNameControl.TabIndex = 17
        '
        'FilerStateID
        '
        Me.FilerStateID.BackColor = System.Drawing.Color.White
        Me.FilerStateID.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FilerStateID.Font = New System.Drawing.Font("Courier New", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FilerStateID.ForeColor = System.Drawing.Color.MediumBlue
        Me.FilerStateID.Location = New System.Drawing.Point(210, 327)
        Me.FilerStateID.Name = "FilerStateID"
        Me.FilerStateID.Size = New System.Drawing.Size(180, 24)
        Me.FilerStateID.TabIndex = 22
        '
        'FilerKindOfPayer
        '
        Me.FilerKindOfPayer.BackColor = System.Drawing.Color.White
        Me.FilerKindOfPayer.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FilerKindOfPayer.Font = New System.Drawing.Font("Courier New", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FilerKindOfPayer.ForeColor = System.Drawing.Color.MediumBlue
        Me.FilerKindOfPayer.Location = New System.Drawing.Point(154, 302)
        Me.FilerKindOfPayer.Name = "FilerKindOfPayer"
        Me.FilerKindOfPayer.Size = New System.Drawing.Size(236, 24)
        Me.FilerKindOfPayer.TabIndex = 18
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.BackColor = System.Drawing.Color.Transparent
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label20.Location = New System.Drawing.Point(430, 159)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(65, 17)
        Me.Label20.TabIndex = 0
        Me.Label20.Text = "Zip Code"
        '
        'FilerZipcode
        '
        Me.FilerZipcode.BackColor = System.Drawing.Color.White
        Me.FilerZipcode.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FilerZipcode.Font = New System.Drawing.Font("Courier New", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FilerZipcode.ForeColor = System.Drawing.Color.MediumBlue
        Me.FilerZipcode.Location = New System.Drawing.Point(503, 154)
        Me.FilerZipcode.MaxLength = 5
        Me.FilerZipcode.Name = "FilerZipcode"
        Me.FilerZipcode.Size = New System.Drawing.Size(68, 24)
        Me.FilerZipcode.TabIndex = 10
        Me.FilerZipcode.Text = "00000"
        '
        'FilerFedStateFilerIndicator
        '
        Me.FilerFedStateFilerIndicator.BackColor = System.Drawing.Color.White
        Me.FilerFedStateFilerIndicator.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FilerFedStateFilerIndicator.Font = New System.Drawing.Font("Courier New", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FilerFedStateFilerIndicator.ForeColor = System.Drawing.Color.MediumBlue
        Me.FilerFedStateFilerIndicator.Location = New System.Drawing.Point(482, 204)
        Me.FilerFedStateFilerIndicator.MaxLength = 1
        Me.FilerFedStateFilerIndicator.Name = "FilerFedStateFilerIndicator"
        Me.FilerFedStateFilerIndicator.Size = New System.Drawing.Size(23, 24)
        Me.FilerFedStateFilerIndicator.TabIndex = 15
        Me.FilerFedStateFilerIndicator.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'FilerForeignEntity
        '
        Me.FilerForeignEntity.BackColor = System.Drawing.Color.White
        Me.FilerForeignEntity.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FilerForeignEntity.Font = New System.Drawing.Font("Courier New", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FilerForeignEntity.ForeColor = System.Drawing.Color.MediumBlue
        Me.FilerForeignEntity.Location = New System.Drawing.Point(460, 275)
        Me.FilerForeignEntity.MaxLength = 1
        Me.FilerForeignEntity.Name = "FilerForeignEntity"
        Me.FilerForeignEntity.Size = New System.Drawing.Size(23, 24)
        Me.FilerForeignEntity.TabIndex = 23
        Me.FilerForeignEntity.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'FilerThirdPartySickPay
        '
        Me.FilerThirdPartySickPay.BackColor = System.Drawing.Color.White
        Me.FilerThirdPartySickPay.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FilerThirdPartySickPay.Font = New System.Drawing.Font("Courier New", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FilerThirdPartySickPay.ForeColor = System.Drawing.Color.MediumBlue
        Me.FilerThirdPartySickPay.Location = New System.Drawing.Point(460, 302)
        Me.FilerThirdPartySickPay.MaxLength = 1
        Me.FilerThirdPartySickPay.Name = "FilerThirdPartySickPay"
        Me.FilerThirdPartySickPay.Size = New System.Drawing.Size(23, 24)
        Me.FilerThirdPartySickPay.TabIndex = 24
        Me.FilerThirdPartySickPay.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'FilerZeroTINorEIN
        '
        Me.FilerZeroTINorEIN.BackColor = System.Drawing.Color.White
        Me.FilerZeroTINorEIN.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FilerZeroTINorEIN.Font = New System.Drawing.Font("Courier New", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FilerZeroTINorEIN.ForeColor = System.Drawing.Color.MediumBlue
        Me.FilerZeroTINorEIN.Location = New System.Drawing.Point(460, 329)
        Me.FilerZeroTINorEIN.MaxLength = 1
        Me.FilerZeroTINorEIN.Name = "FilerZeroTINorEIN"
        Me.FilerZeroTINorEIN.Size = New System.Drawing.Size(23, 24)
        Me.FilerZeroTINorEIN.TabIndex = 25
        Me.FilerZeroTINorEIN.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.BackColor = System.Drawing.Color.Transparent
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label21.Location = New System.Drawing.Point(487, 278)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(95, 17)
        Me.Label21.TabIndex = 0
        Me.Label21.Text = "Foreign Entity"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.BackColor = System.Drawing.Color.Transparent
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label22.Location = New System.Drawing.Point(487, 306)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(136, 17)
        Me.Label22.TabIndex = 0
        Me.Label22.Text = "Third Party Sick Pay"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.BackColor = System.Drawing.Color.Transparent
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label23.Location = New System.Drawing.Point(487, 335)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(90, 17)
        Me.Label23.TabIndex = 0
        Me.Label23.Text = "Zero TIN/EIN"
        '
        'Save_Filer
        '
        Me.Save_Filer.BackColor = System.Drawing.Color.White
        Me.Save_Filer.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Save_Filer.FlatAppearance.BorderSize = 0
        Me.Save_Filer.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Save_Filer.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Save_Filer.ForeColor = System.Drawing.Color.LightGray
        Me.Save_Filer.Image = CType(resources.GetObject("Save_Filer.Image"), System.Drawing.Image)
        Me.Save_Filer.Location = New System.Drawing.Point(170, 382)
        Me.Save_Filer.Name = "Save_Filer"
        Me.Save_Filer.Size = New System.Drawing.Size(79, 32)
        Me.Save_Filer.TabIndex = 26
        Me.Save_Filer.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Save_Filer.UseVisualStyleBackColor = False
        '
        'Reset_Filer
        '
        Me.Reset_Filer.BackColor = System.Drawing.Color.White
        Me.Reset_Filer.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Reset_Filer.FlatAppearance.BorderSize = 0
        Me.Reset_Filer.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Reset_Filer.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Reset_Filer.ForeColor = System.Drawing.Color.LightGray
        Me.Reset_Filer.Image = CType(resources.GetObject("Reset_Filer.Image"), System.Drawing.Image)
        Me.Reset_Filer.Location = New System.Drawing.Point(306, 382)
        Me.Reset_Filer.Name = "Reset_Filer"
        Me.Reset_Filer.Size = New System.Drawing.Size(79, 32)
        Me.Reset_Filer.TabIndex = 27
        Me.Reset_Filer.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Reset_Filer.UseVisualStyleBackColor = False
        '
        'closeform
        '
        Me.closeform.BackColor = System.Drawing.Color.White
        Me.closeform.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.closeform.FlatAppearance.BorderSize = 0
        Me.closeform.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.closeform.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.closeform.ForeColor = System.Drawing.Color.LightGray
        Me.closeform.Image = CType(resources.GetObject("closeform.Image"), System.Drawing.Image)
        Me.closeform.Location = New System.Drawing.Point(451, 382)
        Me.closeform.Name = "closeform"
        Me.closeform.Size = New System.Drawing.Size(79, 32)
        Me.closeform.TabIndex = 28
        Me.closeform.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.closeform.UseVisualStyleBackColor = False
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.BackColor = System.Drawing.Color.Transparent
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label24.Location = New System.Drawing.Point(512, 207)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(100, 17)
        Me.Label24.TabIndex = 0
        Me.Label24.Text = "Fed/State Filer"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.BackColor = System.Drawing.Color.Transparent
        Me.Label25.Font = New System.Drawing.Font("MS Reference Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label25.Location = New System.Drawing.Point(571, 156)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(15, 15)
        Me.Label25.TabIndex = 0
        Me.Label25.Text = "_"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'FilerZipcodeExt
        '
        Me.FilerZipcodeExt.BackColor = System.Drawing.Color.White
        Me.FilerZipcodeExt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FilerZipcodeExt.Font = New System.Drawing.Font("Courier New", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FilerZipcodeExt.ForeColor = System.Drawing.Color.MediumBlue
        Me.FilerZipcodeExt.Location = New System.Drawing.Point(587, 154)
        Me.FilerZipcodeExt.MaxLength = 4
        Me.FilerZipcodeExt.Name = "FilerZipcodeExt"
        Me.FilerZipcodeExt.Size = New System.Drawing.Size(51, 24)
        Me.FilerZipcodeExt.TabIndex = 11
        Me.FilerZipcodeExt.Text = "0000"
        '
        'FilerState
        '
        Me.FilerState.BackColor = System.Drawing.Color.White
        Me.FilerState.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FilerState.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.FilerState.Font = New System.Drawing.Font("Courier New", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FilerState.ForeColor = System.Drawing.Color.MediumBlue
        Me.FilerState.Location = New System.Drawing.Point(154, 327)
        Me.FilerState.MaxLength = 2
        Me.FilerState.Name = "FilerState"
        Me.FilerState.Size = New System.Drawing.Size(54, 24)
        Me.FilerState.TabIndex = 20
        '
        'KindOfPayer
        '
        Me.KindOfPayer.AllowDrop = True
        Me.KindOfPayer.BackColor = System.Drawing.Color.White
        Me.KindOfPayer.Font = New System.Drawing.Font("Courier New", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KindOfPayer.ForeColor = System.Drawing.Color.MediumBlue
        Me.KindOfPayer.FormattingEnabled = True
        Me.KindOfPayer.Items.AddRange(New Object() {"941", "943", "CT-1", "Military", "HshldEmp", "Medicare gov. emp."})
        Me.KindOfPayer.Location = New System.Drawing.Point(154, 321)
        Me.KindOfPayer.Name = "KindOfPayer"
        Me.KindOfPayer.Size = New System.Drawing.Size(156, 25)
        Me.KindOfPayer.TabIndex = 19
        Me.KindOfPayer.Visible = False
        '
        'Istate1
        '
        Me.Istate1.AllowDrop = True
        Me.Istate1.BackColor = System.Drawing.Color.White
        Me.Istate1.Font = New System.Drawing.Font("Courier New", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Istate1.ForeColor = System.Drawing.Color.MediumBlue
        Me.Istate1.FormattingEnabled = True
        Me.Istate1.Location = New System.Drawing.Point(154, 352)
        Me.Istate1.Name = "Istate1"
        Me.Istate1.Size = New System.Drawing.Size(156, 25)
        Me.Istate1.TabIndex = 21
        Me.Istate1.Visible = False
        '
        'Istate
        '
        Me.Istate.AllowDrop = True
        Me.Istate.BackColor = System.Drawing.Color.White
        Me.Istate.Font = New System.Drawing.Font("Courier New", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Istate.ForeColor = System.Drawing.Color.MediumBlue
        Me.Istate.FormattingEnabled = True
        Me.Istate.ItemHeight = 17
        Me.Istate.Location = New System.Drawing.Point(359, 178)
        Me.Istate.Name = "Istate"
        Me.Istate.Size = New System.Drawing.Size(171, 25)
        Me.Istate.TabIndex = 9
        Me.Istate.Visible = False
        '
        'IDFILER
        '
        Me.IDFILER.BackColor = System.Drawing.Color.Gainsboro
        Me.IDFILER.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.IDFILER.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IDFILER.ForeColor = System.Drawing.Color.DimGray
        Me.IDFILER.Location = New System.Drawing.Point(6, 31)
        Me.IDFILER.Name = "IDFILER"
        Me.IDFILER.ReadOnly = True
        Me.IDFILER.Size = New System.Drawing.Size(23, 13)
        Me.IDFILER.TabIndex = 29
        Me.IDFILER.Visible = False
        '
        'showfiler
        '
        Me.showfiler.BackColor = System.Drawing.Color.WhiteSmoke
        Me.showfiler.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.showfiler.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.showfiler.ForeColor = System.Drawing.Color.Transparent
        Me.showfiler.Location = New System.Drawing.Point(124, 36)
        Me.showfiler.Name = "showfiler"
        Me.showfiler.Size = New System.Drawing.Size(23, 13)
        Me.showfiler.TabIndex = 30
        Me.showfiler.Visible = False
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.BackColor = System.Drawing.Color.Transparent
        Me.Label19.Font = New System.Drawing.Font("MS Reference Sans Serif", 8.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label19.Location = New System.Drawing.Point(344, 32)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(199, 15)
        Me.Label19.TabIndex = 0
        Me.Label19.Text = "Ex: SSN type XXX-; EIN type XX-"
        '
        'EIN_SSN1
        '
        Me.EIN_SSN1.BackColor = System.Drawing.Color.LightCyan
        Me.EIN_SSN1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EIN_SSN1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EIN_SSN1.ForeColor = System.Drawing.Color.MediumBlue
        Me.EIN_SSN1.Location = New System.Drawing.Point(154, 31)
        Me.EIN_SSN1.Name = "EIN_SSN1"
        Me.EIN_SSN1.PromptChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.EIN_SSN1.Size = New System.Drawing.Size(156, 22)
        Me.EIN_SSN1.TabIndex = 2
        '
        'EIN_SSN
        '
        Me.EIN_SSN.BackColor = System.Drawing.Color.LightCyan
        Me.EIN_SSN.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EIN_SSN.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EIN_SSN.ForeColor = System.Drawing.Color.MediumBlue
        Me.EIN_SSN.Location = New System.Drawing.Point(154, 31)
        Me.EIN_SSN.MaxLength = 11
        Me.EIN_SSN.Name = "EIN_SSN"
        Me.EIN_SSN.Size = New System.Drawing.Size(156, 22)
        Me.EIN_SSN.TabIndex = 1
        '
        'Frame
        '
        Me.Frame.BackColor = System.Drawing.Color.Transparent
        Me.Frame.Controls.Add(Me.Label4)
        Me.Frame.Controls.Add(Me.IDFILER)
        Me.Frame.Controls.Add(Me.showfiler)
        Me.Frame.Controls.Add(Me.EIN_SSN)
        Me.Frame.Controls.Add(Me.Label5)
        Me.Frame.Controls.Add(Me.EIN_SSN1)
        Me.Frame.Controls.Add(Me.Label19)
        Me.Frame.Controls.Add(Me.Istate)
        Me.Frame.Controls.Add(Me.Label6)
        Me.Frame.Controls.Add(Me.Istate1)
        Me.Frame.Controls.Add(Me.Label7)
        Me.Frame.Controls.Add(Me.KindOfPayer)
        Me.Frame.Controls.Add(Me.Label8)
        Me.Frame.Controls.Add(Me.closeform)
        Me.Frame.Controls.Add(Me.Label9)
        Me.Frame.Controls.Add(Me.Reset_Filer)
        Me.Frame.Controls.Add(Me.Label11)
        Me.Frame.Controls.Add(Me.Save_Filer)
        Me.Frame.Controls.Add(Me.Label12)
        Me.Frame.Controls.Add(Me.FilerStreetAddress1)
        Me.Frame.Controls.Add(Me.Label20)
        Me.Frame.Controls.Add(Me.FilerStreetAddress)
        Me.Frame.Controls.Add(Me.Label25)
        Me.Frame.Controls.Add(Me.FilerName1)
        Me.Frame.Controls.Add(Me.Label21)
        Me.Frame.Controls.Add(Me.FilerName)
        Me.Frame.Controls.Add(Me.Label24)
        Me.Frame.Controls.Add(Me.FilerZipcodeExt)
        Me.Frame.Controls.Add(Me.Label22)
        Me.Frame.Controls.Add(Me.FilerZipcode)
        Me.Frame.Controls.Add(Me.Label23)
        Me.Frame.Controls.Add(Me.FilerZeroTINorEIN)
        Me.Frame.Controls.Add(Me.Label10)
        Me.Frame.Controls.Add(Me.FilerThirdPartySickPay)
        Me.Frame.Controls.Add(Me.Label13)
        Me.Frame.Controls.Add(Me.FilerForeignEntity)
        Me.Frame.Controls.Add(Me.Label14)
        Me.Frame.Controls.Add(Me.Label16)
        Me.Frame.Controls.Add(Me.Label18)
        Me.Frame.Controls.Add(Me.FilerFedStateFilerIndicator)
        Me.Frame.Controls.Add(Me.Label17)
        Me.Frame.Controls.Add(Me.FilerState)
        Me.Frame.Controls.Add(Me.Label15)
        Me.Frame.Controls.Add(Me.State)
        Me.Frame.Controls.Add(Me.FilerCity)
        Me.Frame.Controls.Add(Me.FilerFax)
        Me.Frame.Controls.Add(Me.FilerTelephone)
        Me.Frame.Controls.Add(Me.FilerKindOfPayer)
        Me.Frame.Controls.Add(Me.FilerEmail)
        Me.Frame.Controls.Add(Me.FilerStateID)
        Me.Frame.Controls.Add(Me.FilerNameOfPersonToContact)
        Me.Frame.Controls.Add(Me.FilerNameControl)
        Me.Frame.Location = New System.Drawing.Point(-4, 56)
        Me.Frame.Name = "Frame"
        Me.Frame.Size = New System.Drawing.Size(696, 456)
        Me.Frame.TabIndex = 31
        Me.Frame.TabStop = False
        '
        'bt_close
        '
        Me.bt_close.BackColor = System.Drawing.Color.Transparent
        Me.bt_close.BackgroundImage = CType(resources.GetObject("bt_close.BackgroundImage"), System.Drawing.Image)
        Me.bt_close.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.bt_close.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.bt_close.ForeColor = System.Drawing.Color.Transparent
        Me.bt_close.Location = New System.Drawing.Point(668, 1)
        Me.bt_close.Name = "bt_close"
        Me.bt_close.Size = New System.Drawing.Size(22, 20)
        Me.bt_close.TabIndex = 144
        Me.bt_close.UseVisualStyleBackColor = False
        '
        'FrmFilerDataEntries
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ClientSize = New System.Drawing.Size(690, 513)
        Me.Controls.Add(Me.bt_close)
        Me.Controls.Add(Me.Frame)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.MediumBlue
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmFilerDataEntries"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "FILER/EMPLOYER DATA ENTRIES"
        Me.Frame.ResumeLayout(False)
        Me.Frame.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents FilerName As System.Windows.Forms.TextBox
    Friend WithEvents FilerName1 As System.Windows.Forms.TextBox
    Friend WithEvents FilerStreetAddress As System.Windows.Forms.TextBox
    Friend WithEvents FilerStreetAddress1 As System.Windows.Forms.TextBox
    Friend WithEvents FilerCity As System.Windows.Forms.TextBox
    Friend WithEvents FilerTelephone As System.Windows.Forms.TextBox
    Friend WithEvents FilerFax As System.Windows.Forms.TextBox
    Friend WithEvents State As System.Windows.Forms.TextBox
    Friend WithEvents FilerEmail As System.Windows.Forms.TextBox
    Friend WithEvents FilerNameOfPersonToContact As System.Windows.Forms.TextBox
    Friend WithEvents FilerNameControl As System.Windows.Forms.TextBox
    Friend WithEvents FilerStateID As System.Windows.Forms.TextBox
    Friend WithEvents FilerKindOfPayer As System.Windows.Forms.TextBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents FilerFedStateFilerIndicator As System.Windows.Forms.TextBox
    Friend WithEvents FilerForeignEntity As System.Windows.Forms.TextBox
    Friend WithEvents FilerThirdPartySickPay As System.Windows.Forms.TextBox
    Friend WithEvents FilerZeroTINorEIN As System.Windows.Forms.TextBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Save_Filer As System.Windows.Forms.Button
    Friend WithEvents Reset_Filer As System.Windows.Forms.Button
    Friend WithEvents closeform As System.Windows.Forms.Button
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents FilerState As System.Windows.Forms.TextBox
    Friend WithEvents KindOfPayer As System.Windows.Forms.ComboBox
    Friend WithEvents Istate1 As System.Windows.Forms.ComboBox
    Friend WithEvents Istate As System.Windows.Forms.ComboBox
    Friend WithEvents showfiler As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Public WithEvents IDFILER As System.Windows.Forms.TextBox
    Public WithEvents FilerZipcode As System.Windows.Forms.TextBox
    Public WithEvents FilerZipcodeExt As System.Windows.Forms.TextBox
    Friend WithEvents EIN_SSN1 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents EIN_SSN As System.Windows.Forms.TextBox
    Friend WithEvents Frame As System.Windows.Forms.GroupBox
    Friend WithEvents bt_close As System.Windows.Forms.Button
End Class
