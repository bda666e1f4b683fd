<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm1098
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Frm1098))
        Me.closeform = New System.Windows.Forms.Button
        Me.Reset = New System.Windows.Forms.Button
        Me.Save = New System.Windows.Forms.Button
        Me.bt_close = New System.Windows.Forms.Button
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.Frame1 = New System.Windows.Forms.GroupBox
        Me.LabelCurrentYear = New System.Windows.Forms.Label
        Me.RecipientCityStateZipcode = New System.Windows.Forms.TextBox
        Me.RecipientTelephone = New System.Windows.Forms.TextBox
        Me.FilerCityStateZipcode = New System.Windows.Forms.TextBox
        Me.FilerFullStreetAddress = New System.Windows.Forms.TextBox
        Me.FilerName = New System.Windows.Forms.TextBox
        Me.RecipientName = New System.Windows.Forms.TextBox
        Me.RecipientStreetAddress1 = New System.Windows.Forms.TextBox
        Me.RecipientStreetAddress = New System.Windows.Forms.TextBox
        Me.Other = New System.Windows.Forms.TextBox
        Me.MortageIsurancePremium = New System.Windows.Forms.TextBox
        Me.RefundOfOverpaidInterest = New System.Windows.Forms.TextBox
        Me.MortageInterestReceivedFromPayerOfBorrower = New System.Windows.Forms.TextBox
        Me.PointsPaidOnPurchaseOfPrincipalResidence = New System.Windows.Forms.TextBox
        Me.RecipientIdentificationNumber = New System.Windows.Forms.TextBox
        Me.FilerIdentificationNumber = New System.Windows.Forms.TextBox
        Me.AccountNumber = New System.Windows.Forms.TextBox
        Me.IDRECIPIENT = New System.Windows.Forms.TextBox
        Me.IDFILER = New System.Windows.Forms.TextBox
        Me.Corrected = New System.Windows.Forms.TextBox
        Me.Void = New System.Windows.Forms.TextBox
        Me.EFILE = New System.Windows.Forms.TextBox
        Me.IDFORM = New System.Windows.Forms.TextBox
        Me.Frame1_1 = New System.Windows.Forms.GroupBox
        Me.IDFORM_1 = New System.Windows.Forms.TextBox
        Me.IDRECIPIENT_1 = New System.Windows.Forms.TextBox
        Me.IDFILER_1 = New System.Windows.Forms.TextBox
        Me.EFILE_1 = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.RecipientCityStateZipcode_1 = New System.Windows.Forms.TextBox
        Me.RecipientTelephone_1 = New System.Windows.Forms.TextBox
        Me.FilerCityStateZipcode_1 = New System.Windows.Forms.TextBox
        Me.FilerFullStreetAddress_1 = New System.Windows.Forms.TextBox
        Me.FilerName_1 = New System.Windows.Forms.TextBox
        Me.RecipientName_1 = New System.Windows.Forms.TextBox
        Me.RecipientStreetAddress1_1 = New System.Windows.Forms.TextBox
        Me.RecipientStreetAddress_1 = New System.Windows.Forms.TextBox
        Me.Other_1 = New System.Windows.Forms.TextBox
        Me.MortageIsurancePremium_1 = New System.Windows.Forms.TextBox
        Me.RefundOfOverpaidInterest_1 = New System.Windows.Forms.TextBox
        Me.MortageInterestReceivedFromPayerOfBorrower_1 = New System.Windows.Forms.TextBox
        Me.PointsPaidOnPurchaseOfPrincipalResidence_1 = New System.Windows.Forms.TextBox
        Me.RecipientIdentificationNumber_1 = New System.Windows.Forms.TextBox
        Me.FilerIdentificationNumber_1 = New System.Windows.Forms.TextBox
        Me.AccountNumber_1 = New System.Windows.Forms.TextBox
        Me.Corrected_1 = New System.Windows.Forms.TextBox
        Me.Void_1 = New System.Windows.Forms.TextBox
        Me.Frame1_2 = New System.Windows.Forms.GroupBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.IDFORM_2 = New System.Windows.Forms.TextBox
        Me.RecipientCityStateZipcode_2 = New System.Windows.Forms.TextBox
        Me.RecipientTelephone_2 = New System.Windows.Forms.TextBox
        Me.FilerCityStateZipcode_2 = New System.Windows.Forms.TextBox
        Me.FilerFullStreetAddress_2 = New System.Windows.Forms.TextBox
        Me.FilerName_2 = New System.Windows.Forms.TextBox
        Me.RecipientName_2 = New System.Windows.Forms.TextBox
        Me.RecipientStreetAddress1_2 = New System.Windows.Forms.TextBox
        Me.RecipientStreetAddress_2 = New System.Windows.Forms.TextBox
        Me.Other_2 = New System.Windows.Forms.TextBox
        Me.MortageIsurancePremium_2 = New System.Windows.Forms.TextBox
        Me.RefundOfOverpaidInterest_2 = New System.Windows.Forms.TextBox
        Me.MortageInterestReceivedFromPayerOfBorrower_2 = New System.Windows.Forms.TextBox
        Me.PointsPaidOnPurchaseOfPrincipalResidence_2 = New System.Windows.Forms.TextBox
        Me.RecipientIdentificationNumber_2 = New System.Windows.Forms.TextBox
        Me.FilerIdentificationNumber_2 = New System.Windows.Forms.TextBox
        Me.AccountNumber_2 = New System.Windows.Forms.TextBox
        Me.IDRECIPIENT_2 = New System.Windows.Forms.TextBox
        Me.IDFILER_2 = New System.Windows.Forms.TextBox
        Me.Corrected_2 = New System.Windows.Forms.TextBox
        Me.Void_2 = New System.Windows.Forms.TextBox
        Me.EFILE_2 = New System.Windows.Forms.TextBox
        Me.TextBox1 = New System.Windows.Forms.TextBox
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Frame1.SuspendLayout()
        Me.Frame1_1.SuspendLayout()
        Me.Frame1_2.SuspendLayout()
        Me.SuspendLayout()
        '
        'closeform
        '
        Me.closeform.BackColor = System.Drawing.Color.WhiteSmoke
        Me.closeform.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.closeform.FlatAppearance.BorderSize = 0
        Me.closeform.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.closeform.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.closeform.ForeColor = System.Drawing.Color.White
        Me.closeform.Image = CType(resources.GetObject("closeform.Image"), System.Drawing.Image)
        Me.closeform.Location = New System.Drawing.Point(486, 360)
        Me.closeform.Name = "closeform"
        Me.closeform.Size = New System.Drawing.Size(80, 33)
        Me.closeform.TabIndex = 3
        Me.closeform.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.closeform.UseVisualStyleBackColor = False
        '
        'Reset
        '
        Me.Reset.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Reset.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Reset.FlatAppearance.BorderSize = 0
        Me.Reset.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Reset.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Reset.ForeColor = System.Drawing.Color.White
        Me.Reset.Image = CType(resources.GetObject("Reset.Image"), System.Drawing.Image)
        Me.Reset.Location = New System.Drawing.Point(341, 361)
        Me.Reset.Name = "Reset"
        Me.Reset.Size = New System.Drawing.Size(80, 32)
        Me.Reset.TabIndex = 2
        Me.Reset.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Reset.UseVisualStyleBackColor = False
        '
        'Save
        '
        Me.Save.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Save.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Save.FlatAppearance.BorderSize = 0
        Me.Save.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Save.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Save.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Save.ForeColor = System.Drawing.Color.White
        Me.Save.Image = CType(resources.GetObject("Save.Image"), System.Drawing.Image)
        Me.Save.Location = New System.Drawing.Point(198, 361)
        Me.Save.Name = "Save"
        Me.Save.Size = New System.Drawing.Size(80, 33)
        Me.Save.TabIndex = 1
        Me.Save.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Save.UseVisualStyleBackColor = False
        '
        'bt_close
        '
        Me.bt_close.BackColor = System.Drawing.Color.Transparent
        Me.bt_close.BackgroundImage = CType(resources.GetObject("bt_close.BackgroundImage"), System.Drawing.Image)
        Me.bt_close.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.bt_close.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.bt_close.ForeColor = System.Drawing.Color.Transparent
        Me.bt_close.Location = New System.Drawing.Point(718, 0)
        Me.bt_close.Name = "bt_close"
        Me.bt_close.Size = New System.Drawing.Size(27, 28)
        Me.bt_close.TabIndex = 7
        Me.bt_close.UseVisualStyleBackColor = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(1, -1)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(743, 28)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 6
        Me.PictureBox1.TabStop = False
        '
        'Frame1
        '
        Me.Frame1.BackColor = System.Drawing.Color.Transparent
        Me.Frame1.BackgroundImage = CType(resources.GetObject("Frame1.BackgroundImage"), System.Drawing.Image)
        Me.Frame1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Frame1.Controls.Add(Me.LabelCurrentYear)
        Me.Frame1.Controls.Add(Me.RecipientCityStateZipcode)
        Me.Frame1.Controls.Add(Me.RecipientTelephone)
        Me.Frame1.Controls.Add(Me.FilerCityStateZipcode)
        Me.Frame1.Controls.Add(Me.FilerFullStreetAddress)
        Me.Frame1.Controls.Add(Me.FilerName)
        Me.Frame1.Controls.Add(Me.RecipientName)
        Me.Frame1.Controls.Add(Me.RecipientStreetAddress1)
        Me.Frame1.Controls.Add(Me.RecipientStreetAddress)
        Me.Frame1.Controls.Add(Me.Other)
        Me.Frame1.Controls.Add(Me.MortageIsurancePremium)
        Me.Frame1.Controls.Add(Me.RefundOfOverpaidInterest)
        Me.Frame1.Controls.Add(Me.MortageInterestReceivedFromPayerOfBorrower)
        Me.Frame1.Controls.Add(Me.PointsPaidOnPurchaseOfPrincipalResidence)
        Me.Frame1.Controls.Add(Me.RecipientIdentificationNumber)
        Me.Frame1.Controls.Add(Me.FilerIdentificationNumber)
        Me.Frame1.Controls.Add(Me.AccountNumber)
        Me.Frame1.Controls.Add(Me.IDRECIPIENT)
        Me.Frame1.Controls.Add(Me.IDFILER)
        Me.Frame1.Controls.Add(Me.Corrected)
        Me.Frame1.Controls.Add(Me.Void)
        Me.Frame1.Controls.Add(Me.EFILE)
        Me.Frame1.Controls.Add(Me.IDFORM)
        Me.Frame1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame1.Location = New System.Drawing.Point(2, 20)
        Me.Frame1.Name = "Frame1"
        Me.Frame1.Size = New System.Drawing.Size(743, 332)
        Me.Frame1.TabIndex = 0
        Me.Frame1.TabStop = False
        '
        'LabelCurrentYear
        '
        Me.LabelCurrentYear.AutoSize = True
        Me.LabelCurrentYear.BackColor = System.Drawing.Color.Transparent
        Me.LabelCurrentYear.Font = New System.Drawing.Font("Times New Roman", 25.0!, System.Drawing.FontStyle.Bold)
        Me.LabelCurrentYear.ForeColor = System.Drawing.Color.Crimson
        Me.LabelCurrentYear.Location = New System.Drawing.Point(491, 64)
        Me.LabelCurrentYear.Name = "LabelCurrentYear"
        Me.LabelCurrentYear.Size = New System.Drawing.Size(85, 38)
        Me.LabelCurrentYear.TabIndex = 18
        Me.LabelCurrentYear.Text = "2010"
        '
        'RecipientCityStateZipcode
        '
        Me.RecipientCityStateZipcode.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RecipientCityStateZipcode.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RecipientCityStateZipcode.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RecipientCityStateZipcode.Font = New System.Drawing.Font("Courier New", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecipientCityStateZipcode.ForeColor = System.Drawing.Color.Blue
        Me.RecipientCityStateZipcode.Location = New System.Drawing.Point(26, 96)
        Me.RecipientCityStateZipcode.Name = "RecipientCityStateZipcode"
        Me.RecipientCityStateZipcode.ReadOnly = True
        Me.RecipientCityStateZipcode.Size = New System.Drawing.Size(318, 17)
        Me.RecipientCityStateZipcode.TabIndex = 11
        '
        'RecipientTelephone
        '
        Me.RecipientTelephone.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RecipientTelephone.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RecipientTelephone.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RecipientTelephone.Font = New System.Drawing.Font("Courier New", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecipientTelephone.ForeColor = System.Drawing.Color.Blue
        Me.RecipientTelephone.Location = New System.Drawing.Point(26, 113)
        Me.RecipientTelephone.Name = "RecipientTelephone"
        Me.RecipientTelephone.ReadOnly = True
        Me.RecipientTelephone.Size = New System.Drawing.Size(318, 17)
        Me.RecipientTelephone.TabIndex = 12
        '
        'FilerCityStateZipcode
        '
        Me.FilerCityStateZipcode.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FilerCityStateZipcode.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.FilerCityStateZipcode.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FilerCityStateZipcode.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FilerCityStateZipcode.ForeColor = System.Drawing.Color.Blue
        Me.FilerCityStateZipcode.Location = New System.Drawing.Point(26, 257)
        Me.FilerCityStateZipcode.Name = "FilerCityStateZipcode"
        Me.FilerCityStateZipcode.ReadOnly = True
        Me.FilerCityStateZipcode.Size = New System.Drawing.Size(321, 17)
        Me.FilerCityStateZipcode.TabIndex = 17
        '
        'FilerFullStreetAddress
        '
        Me.FilerFullStreetAddress.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FilerFullStreetAddress.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.FilerFullStreetAddress.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FilerFullStreetAddress.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FilerFullStreetAddress.ForeColor = System.Drawing.Color.Blue
        Me.FilerFullStreetAddress.Location = New System.Drawing.Point(25, 226)
        Me.FilerFullStreetAddress.Name = "FilerFullStreetAddress"
        Me.FilerFullStreetAddress.ReadOnly = True
        Me.FilerFullStreetAddress.Size = New System.Drawing.Size(322, 17)
        Me.FilerFullStreetAddress.TabIndex = 16
        '
        'FilerName
        '
        Me.FilerName.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FilerName.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.FilerName.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FilerName.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FilerName.ForeColor = System.Drawing.Color.Blue
        Me.FilerName.Location = New System.Drawing.Point(21, 176)
        Me.FilerName.Name = "FilerName"
        Me.FilerName.ReadOnly = True
        Me.FilerName.Size = New System.Drawing.Size(325, 17)
        Me.FilerName.TabIndex = 15
        '
        'RecipientName
        '
        Me.RecipientName.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RecipientName.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RecipientName.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RecipientName.Font = New System.Drawing.Font("Courier New", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecipientName.ForeColor = System.Drawing.Color.Blue
        Me.RecipientName.Location = New System.Drawing.Point(26, 45)
        Me.RecipientName.Name = "RecipientName"
        Me.RecipientName.ReadOnly = True
        Me.RecipientName.Size = New System.Drawing.Size(318, 17)
        Me.RecipientName.TabIndex = 8
        '
        'RecipientStreetAddress1
        '
        Me.RecipientStreetAddress1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RecipientStreetAddress1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RecipientStreetAddress1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RecipientStreetAddress1.Font = New System.Drawing.Font("Courier New", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecipientStreetAddress1.ForeColor = System.Drawing.Color.Blue
        Me.RecipientStreetAddress1.Location = New System.Drawing.Point(26, 79)
        Me.RecipientStreetAddress1.Name = "RecipientStreetAddress1"
        Me.RecipientStreetAddress1.ReadOnly = True
        Me.RecipientStreetAddress1.Size = New System.Drawing.Size(318, 17)
        Me.RecipientStreetAddress1.TabIndex = 10
        '
        'RecipientStreetAddress
        '
        Me.RecipientStreetAddress.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RecipientStreetAddress.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RecipientStreetAddress.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RecipientStreetAddress.Font = New System.Drawing.Font("Courier New", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecipientStreetAddress.ForeColor = System.Drawing.Color.Blue
        Me.RecipientStreetAddress.Location = New System.Drawing.Point(26, 62)
        Me.RecipientStreetAddress.Name = "RecipientStreetAddress"
        Me.RecipientStreetAddress.ReadOnly = True
        Me.RecipientStreetAddress.Size = New System.Drawing.Size(318, 17)
        Me.RecipientStreetAddress.TabIndex = 9
        '
        'Other
        '
        Me.Other.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Other.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Other.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Other.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Other.ForeColor = System.Drawing.Color.Blue
        Me.Other.Location = New System.Drawing.Point(366, 290)
        Me.Other.Name = "Other"
        Me.Other.Size = New System.Drawing.Size(250, 17)
        Me.Other.TabIndex = 6
        '
        'MortageIsurancePremium
        '
        Me.MortageIsurancePremium.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MortageIsurancePremium.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.MortageIsurancePremium.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.MortageIsurancePremium.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MortageIsurancePremium.ForeColor = System.Drawing.Color.Blue
        Me.MortageIsurancePremium.Location = New System.Drawing.Point(367, 257)
        Me.MortageIsurancePremium.Name = "MortageIsurancePremium"
        Me.MortageIsurancePremium.Size = New System.Drawing.Size(250, 17)
        Me.MortageIsurancePremium.TabIndex = 5
        '
        'RefundOfOverpaidInterest
        '
        Me.RefundOfOverpaidInterest.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RefundOfOverpaidInterest.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RefundOfOverpaidInterest.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RefundOfOverpaidInterest.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RefundOfOverpaidInterest.ForeColor = System.Drawing.Color.Blue
        Me.RefundOfOverpaidInterest.Location = New System.Drawing.Point(367, 226)
        Me.RefundOfOverpaidInterest.Name = "RefundOfOverpaidInterest"
        Me.RefundOfOverpaidInterest.Size = New System.Drawing.Size(250, 17)
        Me.RefundOfOverpaidInterest.TabIndex = 4
        '
        'MortageInterestReceivedFromPayerOfBorrower
        '
        Me.MortageInterestReceivedFromPayerOfBorrower.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MortageInterestReceivedFromPayerOfBorrower.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.MortageInterestReceivedFromPayerOfBorrower.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.MortageInterestReceivedFromPayerOfBorrower.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MortageInterestReceivedFromPayerOfBorrower.ForeColor = System.Drawing.Color.Blue
        Me.MortageInterestReceivedFromPayerOfBorrower.Location = New System.Drawing.Point(367, 144)
        Me.MortageInterestReceivedFromPayerOfBorrower.Name = "MortageInterestReceivedFromPayerOfBorrower"
        Me.MortageInterestReceivedFromPayerOfBorrower.Size = New System.Drawing.Size(250, 17)
        Me.MortageInterestReceivedFromPayerOfBorrower.TabIndex = 2
        '
        'PointsPaidOnPurchaseOfPrincipalResidence
        '
        Me.PointsPaidOnPurchaseOfPrincipalResidence.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PointsPaidOnPurchaseOfPrincipalResidence.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.PointsPaidOnPurchaseOfPrincipalResidence.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.PointsPaidOnPurchaseOfPrincipalResidence.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PointsPaidOnPurchaseOfPrincipalResidence.ForeColor = System.Drawing.Color.Blue
        Me.PointsPaidOnPurchaseOfPrincipalResidence.Location = New System.Drawing.Point(366, 192)
        Me.PointsPaidOnPurchaseOfPrincipalResidence.Name = "PointsPaidOnPurchaseOfPrincipalResidence"
        Me.PointsPaidOnPurchaseOfPrincipalResidence.Size = New System.Drawing.Size(251, 17)
        Me.PointsPaidOnPurchaseOfPrincipalResidence.TabIndex = 3
        '
        'RecipientIdentificationNumber
        '
        Me.RecipientIdentificationNumber.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RecipientIdentificationNumber.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RecipientIdentificationNumber.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RecipientIdentificationNumber.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecipientIdentificationNumber.ForeColor = System.Drawing.Color.Blue
        Me.RecipientIdentificationNumber.Location = New System.Drawing.Point(25, 144)
        Me.RecipientIdentificationNumber.Name = "RecipientIdentificationNumber"
        Me.RecipientIdentificationNumber.ReadOnly = True
        Me.RecipientIdentificationNumber.Size = New System.Drawing.Size(149, 17)
        Me.RecipientIdentificationNumber.TabIndex = 13
        '
        'FilerIdentificationNumber
        '
        Me.FilerIdentificationNumber.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FilerIdentificationNumber.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.FilerIdentificationNumber.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FilerIdentificationNumber.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FilerIdentificationNumber.ForeColor = System.Drawing.Color.Blue
        Me.FilerIdentificationNumber.Location = New System.Drawing.Point(192, 144)
        Me.FilerIdentificationNumber.Name = "FilerIdentificationNumber"
        Me.FilerIdentificationNumber.ReadOnly = True
        Me.FilerIdentificationNumber.Size = New System.Drawing.Size(151, 17)
        Me.FilerIdentificationNumber.TabIndex = 14
        '
        'AccountNumber
        '
        Me.AccountNumber.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.AccountNumber.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.AccountNumber.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.AccountNumber.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AccountNumber.ForeColor = System.Drawing.Color.Blue
        Me.AccountNumber.Location = New System.Drawing.Point(25, 290)
        Me.AccountNumber.Name = "AccountNumber"
        Me.AccountNumber.Size = New System.Drawing.Size(322, 17)
        Me.AccountNumber.TabIndex = 7
        '
        'IDRECIPIENT
        '
        Me.IDRECIPIENT.BackColor = System.Drawing.Color.White
        Me.IDRECIPIENT.Location = New System.Drawing.Point(696, 13)
        Me.IDRECIPIENT.Multiline = True
        Me.IDRECIPIENT.Name = "IDRECIPIENT"
        Me.IDRECIPIENT.ReadOnly = True
        Me.IDRECIPIENT.Size = New System.Drawing.Size(25, 21)
        Me.IDRECIPIENT.TabIndex = 4
        Me.IDRECIPIENT.Visible = False
        '
        'IDFILER
        '
        Me.IDFILER.Location = New System.Drawing.Point(696, 13)
        Me.IDFILER.Multiline = True
        Me.IDFILER.Name = "IDFILER"
        Me.IDFILER.ReadOnly = True
        Me.IDFILER.Size = New System.Drawing.Size(25, 21)
        Me.IDFILER.TabIndex = 0
        Me.IDFILER.Visible = False
        '
        'Corrected
        '
        Me.Corrected.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Corrected.ForeColor = System.Drawing.Color.Blue
        Me.Corrected.Location = New System.Drawing.Point(276, 11)
        Me.Corrected.MaxLength = 1
        Me.Corrected.Multiline = True
        Me.Corrected.Name = "Corrected"
        Me.Corrected.Size = New System.Drawing.Size(20, 20)
        Me.Corrected.TabIndex = 1
        Me.Corrected.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Void
        '
        Me.Void.BackColor = System.Drawing.Color.White
        Me.Void.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Void.ForeColor = System.Drawing.Color.MediumBlue
        Me.Void.Location = New System.Drawing.Point(199, 12)
        Me.Void.MaxLength = 1
        Me.Void.Multiline = True
        Me.Void.Name = "Void"
        Me.Void.Size = New System.Drawing.Size(20, 20)
        Me.Void.TabIndex = 0
        Me.Void.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'EFILE
        '
        Me.EFILE.Location = New System.Drawing.Point(696, 12)
        Me.EFILE.Multiline = True
        Me.EFILE.Name = "EFILE"
        Me.EFILE.Size = New System.Drawing.Size(25, 21)
        Me.EFILE.TabIndex = 0
        Me.EFILE.Visible = False
        '
        'IDFORM
        '
        Me.IDFORM.Location = New System.Drawing.Point(696, 12)
        Me.IDFORM.Multiline = True
        Me.IDFORM.Name = "IDFORM"
        Me.IDFORM.ReadOnly = True
        Me.IDFORM.Size = New System.Drawing.Size(25, 21)
        Me.IDFORM.TabIndex = 0
        Me.IDFORM.Visible = False
        '
        'Frame1_1
        '
        Me.Frame1_1.BackColor = System.Drawing.Color.Transparent
        Me.Frame1_1.BackgroundImage = CType(resources.GetObject("Frame1_1.BackgroundImage"), System.Drawing.Image)
        Me.Frame1_1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Frame1_1.Controls.Add(Me.IDFORM_1)
        Me.Frame1_1.Controls.Add(Me.IDRECIPIENT_1)
        Me.Frame1_1.Controls.Add(Me.IDFILER_1)
        Me.Frame1_1.Controls.Add(Me.EFILE_1)
        Me.Frame1_1.Controls.Add(Me.Label1)
        Me.Frame1_1.Controls.Add(Me.RecipientCityStateZipcode_1)
        Me.Frame1_1.Controls.Add(Me.RecipientTelephone_1)
        Me.Frame1_1.Controls.Add(Me.FilerCityStateZipcode_1)
        Me.Frame1_1.Controls.Add(Me.FilerFullStreetAddress_1)
        Me.Frame1_1.Controls.Add(Me.FilerName_1)
        Me.Frame1_1.Controls.Add(Me.RecipientName_1)
        Me.Frame1_1.Controls.Add(Me.RecipientStreetAddress1_1)
        Me.Frame1_1.Controls.Add(Me.RecipientStreetAddress_1)
        Me.Frame1_1.Controls.Add(Me.Other_1)
        Me.Frame1_1.Controls.Add(Me.MortageIsurancePremium_1)
        Me.Frame1_1.Controls.Add(Me.RefundOfOverpaidInterest_1)
        Me.Frame1_1.Controls.Add(Me.MortageInterestReceivedFromPayerOfBorrower_1)
        Me.Frame1_1.Controls.Add(Me.PointsPaidOnPurchaseOfPrincipalResidence_1)
        Me.Frame1_1.Controls.Add(Me.RecipientIdentificationNumber_1)
        Me.Frame1_1.Controls.Add(Me.FilerIdentificationNumber_1)
        Me.Frame1_1.Controls.Add(Me.AccountNumber_1)
        Me.Frame1_1.Controls.Add(Me.Corrected_1)
        Me.Frame1_1.Controls.Add(Me.Void_1)
        Me.Frame1_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame1_1.Location = New System.Drawing.Point(2, 380)
        Me.Frame1_1.Name = "Frame1_1"
        Me.Frame1_1.Size = New System.Drawing.Size(743, 334)
        Me.Frame1_1.TabIndex = 8
        Me.Frame1_1.TabStop = False
        Me.Frame1_1.Visible = False
        '
        'IDFORM_1
        '
        Me.IDFORM_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IDFORM_1.ForeColor = System.Drawing.Color.Blue
        Me.IDFORM_1.Location = New System.Drawing.Point(615, 22)
        Me.IDFORM_1.Multiline = True
        Me.IDFORM_1.Name = "IDFORM_1"
        Me.IDFORM_1.ReadOnly = True
        Me.IDFORM_1.Size = New System.Drawing.Size(22, 18)
        Me.IDFORM_1.TabIndex = 40
        Me.IDFORM_1.Visible = False
        '
        'IDRECIPIENT_1
        '
        Me.IDRECIPIENT_1.BackColor = System.Drawing.Color.White
        Me.IDRECIPIENT_1.Location = New System.Drawing.Point(643, 19)
        Me.IDRECIPIENT_1.Multiline = True
        Me.IDRECIPIENT_1.Name = "IDRECIPIENT_1"
        Me.IDRECIPIENT_1.ReadOnly = True
        Me.IDRECIPIENT_1.Size = New System.Drawing.Size(25, 21)
        Me.IDRECIPIENT_1.TabIndex = 42
        Me.IDRECIPIENT_1.Visible = False
        '
        'IDFILER_1
        '
        Me.IDFILER_1.Location = New System.Drawing.Point(671, 13)
        Me.IDFILER_1.Multiline = True
        Me.IDFILER_1.Name = "IDFILER_1"
        Me.IDFILER_1.ReadOnly = True
        Me.IDFILER_1.Size = New System.Drawing.Size(25, 21)
        Me.IDFILER_1.TabIndex = 41
        Me.IDFILER_1.Visible = False
        '
        'EFILE_1
        '
        Me.EFILE_1.Location = New System.Drawing.Point(702, 12)
        Me.EFILE_1.Multiline = True
        Me.EFILE_1.Name = "EFILE_1"
        Me.EFILE_1.Size = New System.Drawing.Size(25, 21)
        Me.EFILE_1.TabIndex = 39
        Me.EFILE_1.Visible = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Times New Roman", 25.0!, System.Drawing.FontStyle.Bold)
        Me.Label1.ForeColor = System.Drawing.Color.Crimson
        Me.Label1.Location = New System.Drawing.Point(491, 65)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(85, 38)
        Me.Label1.TabIndex = 38
        Me.Label1.Text = "2010"
        '
        'RecipientCityStateZipcode_1
        '
        Me.RecipientCityStateZipcode_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RecipientCityStateZipcode_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RecipientCityStateZipcode_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RecipientCityStateZipcode_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecipientCityStateZipcode_1.ForeColor = System.Drawing.Color.Blue
        Me.RecipientCityStateZipcode_1.Location = New System.Drawing.Point(27, 96)
        Me.RecipientCityStateZipcode_1.Name = "RecipientCityStateZipcode_1"
        Me.RecipientCityStateZipcode_1.ReadOnly = True
        Me.RecipientCityStateZipcode_1.Size = New System.Drawing.Size(317, 15)
        Me.RecipientCityStateZipcode_1.TabIndex = 5
        '
        'RecipientTelephone_1
        '
        Me.RecipientTelephone_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RecipientTelephone_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RecipientTelephone_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RecipientTelephone_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecipientTelephone_1.ForeColor = System.Drawing.Color.Blue
        Me.RecipientTelephone_1.Location = New System.Drawing.Point(27, 112)
        Me.RecipientTelephone_1.Name = "RecipientTelephone_1"
        Me.RecipientTelephone_1.ReadOnly = True
        Me.RecipientTelephone_1.Size = New System.Drawing.Size(317, 15)
        Me.RecipientTelephone_1.TabIndex = 6
        '
        'FilerCityStateZipcode_1
        '
        Me.FilerCityStateZipcode_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FilerCityStateZipcode_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.FilerCityStateZipcode_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FilerCityStateZipcode_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FilerCityStateZipcode_1.ForeColor = System.Drawing.Color.Blue
        Me.FilerCityStateZipcode_1.Location = New System.Drawing.Point(27, 260)
        Me.FilerCityStateZipcode_1.Name = "FilerCityStateZipcode_1"
        Me.FilerCityStateZipcode_1.ReadOnly = True
        Me.FilerCityStateZipcode_1.Size = New System.Drawing.Size(320, 15)
        Me.FilerCityStateZipcode_1.TabIndex = 11
        '
        'FilerFullStreetAddress_1
        '
        Me.FilerFullStreetAddress_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FilerFullStreetAddress_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.FilerFullStreetAddress_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FilerFullStreetAddress_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FilerFullStreetAddress_1.ForeColor = System.Drawing.Color.Blue
        Me.FilerFullStreetAddress_1.Location = New System.Drawing.Point(26, 228)
        Me.FilerFullStreetAddress_1.Name = "FilerFullStreetAddress_1"
        Me.FilerFullStreetAddress_1.ReadOnly = True
        Me.FilerFullStreetAddress_1.Size = New System.Drawing.Size(321, 15)
        Me.FilerFullStreetAddress_1.TabIndex = 10
        '
        'FilerName_1
        '
        Me.FilerName_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FilerName_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.FilerName_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FilerName_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FilerName_1.ForeColor = System.Drawing.Color.Blue
        Me.FilerName_1.Location = New System.Drawing.Point(24, 178)
        Me.FilerName_1.Name = "FilerName_1"
        Me.FilerName_1.ReadOnly = True
        Me.FilerName_1.Size = New System.Drawing.Size(320, 15)
        Me.FilerName_1.TabIndex = 9
        '
        'RecipientName_1
        '
        Me.RecipientName_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RecipientName_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RecipientName_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RecipientName_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecipientName_1.ForeColor = System.Drawing.Color.Blue
        Me.RecipientName_1.Location = New System.Drawing.Point(27, 48)
        Me.RecipientName_1.Name = "RecipientName_1"
        Me.RecipientName_1.ReadOnly = True
        Me.RecipientName_1.Size = New System.Drawing.Size(317, 15)
        Me.RecipientName_1.TabIndex = 2
        '
        'RecipientStreetAddress1_1
        '
        Me.RecipientStreetAddress1_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RecipientStreetAddress1_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RecipientStreetAddress1_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RecipientStreetAddress1_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecipientStreetAddress1_1.ForeColor = System.Drawing.Color.Blue
        Me.RecipientStreetAddress1_1.Location = New System.Drawing.Point(27, 80)
        Me.RecipientStreetAddress1_1.Name = "RecipientStreetAddress1_1"
        Me.RecipientStreetAddress1_1.ReadOnly = True
        Me.RecipientStreetAddress1_1.Size = New System.Drawing.Size(317, 15)
        Me.RecipientStreetAddress1_1.TabIndex = 4
        '
        'RecipientStreetAddress_1
        '
        Me.RecipientStreetAddress_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RecipientStreetAddress_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RecipientStreetAddress_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RecipientStreetAddress_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecipientStreetAddress_1.ForeColor = System.Drawing.Color.Blue
        Me.RecipientStreetAddress_1.Location = New System.Drawing.Point(27, 64)
        Me.RecipientStreetAddress_1.Name = "RecipientStreetAddress_1"
        Me.RecipientStreetAddress_1.ReadOnly = True
        Me.RecipientStreetAddress_1.Size = New System.Drawing.Size(317, 15)
        Me.RecipientStreetAddress_1.TabIndex = 3
        '
        'Other_1
        '
        Me.Other_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Other_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Other_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Other_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Other_1.ForeColor = System.Drawing.Color.Blue
        Me.Other_1.Location = New System.Drawing.Point(372, 293)
        Me.Other_1.Name = "Other_1"
        Me.Other_1.Size = New System.Drawing.Size(244, 15)
        Me.Other_1.TabIndex = 6
        '
        'MortageIsurancePremium_1
        '
        Me.MortageIsurancePremium_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MortageIsurancePremium_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.MortageIsurancePremium_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.MortageIsurancePremium_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MortageIsurancePremium_1.ForeColor = System.Drawing.Color.Blue
        Me.MortageIsurancePremium_1.Location = New System.Drawing.Point(373, 260)
        Me.MortageIsurancePremium_1.Name = "MortageIsurancePremium_1"
        Me.MortageIsurancePremium_1.Size = New System.Drawing.Size(244, 15)
        Me.MortageIsurancePremium_1.TabIndex = 5
        '
        'RefundOfOverpaidInterest_1
        '
        Me.RefundOfOverpaidInterest_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RefundOfOverpaidInterest_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RefundOfOverpaidInterest_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RefundOfOverpaidInterest_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RefundOfOverpaidInterest_1.ForeColor = System.Drawing.Color.Blue
        Me.RefundOfOverpaidInterest_1.Location = New System.Drawing.Point(373, 228)
        Me.RefundOfOverpaidInterest_1.Name = "RefundOfOverpaidInterest_1"
        Me.RefundOfOverpaidInterest_1.Size = New System.Drawing.Size(244, 15)
        Me.RefundOfOverpaidInterest_1.TabIndex = 4
        '
        'MortageInterestReceivedFromPayerOfBorrower_1
        '
        Me.MortageInterestReceivedFromPayerOfBorrower_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MortageInterestReceivedFromPayerOfBorrower_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.MortageInterestReceivedFromPayerOfBorrower_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.MortageInterestReceivedFromPayerOfBorrower_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MortageInterestReceivedFromPayerOfBorrower_1.ForeColor = System.Drawing.Color.Blue
        Me.MortageInterestReceivedFromPayerOfBorrower_1.Location = New System.Drawing.Point(372, 146)
        Me.MortageInterestReceivedFromPayerOfBorrower_1.Name = "MortageInterestReceivedFromPayerOfBorrower_1"
        Me.MortageInterestReceivedFromPayerOfBorrower_1.Size = New System.Drawing.Size(244, 15)
        Me.MortageInterestReceivedFromPayerOfBorrower_1.TabIndex = 2
        '
        'PointsPaidOnPurchaseOfPrincipalResidence_1
        '
        Me.PointsPaidOnPurchaseOfPrincipalResidence_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PointsPaidOnPurchaseOfPrincipalResidence_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.PointsPaidOnPurchaseOfPrincipalResidence_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.PointsPaidOnPurchaseOfPrincipalResidence_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PointsPaidOnPurchaseOfPrincipalResidence_1.ForeColor = System.Drawing.Color.Blue
        Me.PointsPaidOnPurchaseOfPrincipalResidence_1.Location = New System.Drawing.Point(372, 195)
        Me.PointsPaidOnPurchaseOfPrincipalResidence_1.Name = "PointsPaidOnPurchaseOfPrincipalResidence_1"
        Me.PointsPaidOnPurchaseOfPrincipalResidence_1.Size = New System.Drawing.Size(245, 15)
        Me.PointsPaidOnPurchaseOfPrincipalResidence_1.TabIndex = 3
        '
        'RecipientIdentificationNumber_1
        '
        Me.RecipientIdentificationNumber_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RecipientIdentificationNumber_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RecipientIdentificationNumber_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RecipientIdentificationNumber_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecipientIdentificationNumber_1.ForeColor = System.Drawing.Color.Blue
        Me.RecipientIdentificationNumber_1.Location = New System.Drawing.Point(26, 146)
        Me.RecipientIdentificationNumber_1.Name = "RecipientIdentificationNumber_1"
        Me.RecipientIdentificationNumber_1.ReadOnly = True
        Me.RecipientIdentificationNumber_1.Size = New System.Drawing.Size(148, 15)
        Me.RecipientIdentificationNumber_1.TabIndex = 7
        '
        'FilerIdentificationNumber_1
        '
        Me.FilerIdentificationNumber_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FilerIdentificationNumber_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.FilerIdentificationNumber_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FilerIdentificationNumber_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FilerIdentificationNumber_1.ForeColor = System.Drawing.Color.Blue
        Me.FilerIdentificationNumber_1.Location = New System.Drawing.Point(193, 146)
        Me.FilerIdentificationNumber_1.Name = "FilerIdentificationNumber_1"
        Me.FilerIdentificationNumber_1.ReadOnly = True
        Me.FilerIdentificationNumber_1.Size = New System.Drawing.Size(150, 15)
        Me.FilerIdentificationNumber_1.TabIndex = 8
        '
        'AccountNumber_1
        '
        Me.AccountNumber_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.AccountNumber_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.AccountNumber_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.AccountNumber_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AccountNumber_1.ForeColor = System.Drawing.Color.Blue
        Me.AccountNumber_1.Location = New System.Drawing.Point(26, 293)
        Me.AccountNumber_1.Name = "AccountNumber_1"
        Me.AccountNumber_1.Size = New System.Drawing.Size(321, 15)
        Me.AccountNumber_1.TabIndex = 7
        '
        'Corrected_1
        '
        Me.Corrected_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Corrected_1.ForeColor = System.Drawing.Color.Blue
        Me.Corrected_1.Location = New System.Drawing.Point(279, 14)
        Me.Corrected_1.Multiline = True
        Me.Corrected_1.Name = "Corrected_1"
        Me.Corrected_1.Size = New System.Drawing.Size(17, 17)
        Me.Corrected_1.TabIndex = 1
        Me.Corrected_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Void_1
        '
        Me.Void_1.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.Void_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Void_1.ForeColor = System.Drawing.Color.MediumBlue
        Me.Void_1.Location = New System.Drawing.Point(201, 12)
        Me.Void_1.Multiline = True
        Me.Void_1.Name = "Void_1"
        Me.Void_1.Size = New System.Drawing.Size(19, 18)
        Me.Void_1.TabIndex = 0
        Me.Void_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Frame1_2
        '
        Me.Frame1_2.BackColor = System.Drawing.Color.Transparent
        Me.Frame1_2.BackgroundImage = CType(resources.GetObject("Frame1_2.BackgroundImage"), System.Drawing.Image)
        Me.Frame1_2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Frame1_2.Controls.Add(Me.Label2)
        Me.Frame1_2.Controls.Add(Me.IDFORM_2)
        Me.Frame1_2.Controls.Add(Me.RecipientCityStateZipcode_2)
        Me.Frame1_2.Controls.Add(Me.RecipientTelephone_2)
        Me.Frame1_2.Controls.Add(Me.FilerCityStateZipcode_2)
        Me.Frame1_2.Controls.Add(Me.FilerFullStreetAddress_2)
        Me.Frame1_2.Controls.Add(Me.FilerName_2)
        Me.Frame1_2.Controls.Add(Me.RecipientName_2)
        Me.Frame1_2.Controls.Add(Me.RecipientStreetAddress1_2)
        Me.Frame1_2.Controls.Add(Me.RecipientStreetAddress_2)
        Me.Frame1_2.Controls.Add(Me.Other_2)
        Me.Frame1_2.Controls.Add(Me.MortageIsurancePremium_2)
        Me.Frame1_2.Controls.Add(Me.RefundOfOverpaidInterest_2)
        Me.Frame1_2.Controls.Add(Me.MortageInterestReceivedFromPayerOfBorrower_2)
        Me.Frame1_2.Controls.Add(Me.PointsPaidOnPurchaseOfPrincipalResidence_2)
        Me.Frame1_2.Controls.Add(Me.RecipientIdentificationNumber_2)
        Me.Frame1_2.Controls.Add(Me.FilerIdentificationNumber_2)
        Me.Frame1_2.Controls.Add(Me.AccountNumber_2)
        Me.Frame1_2.Controls.Add(Me.IDRECIPIENT_2)
        Me.Frame1_2.Controls.Add(Me.IDFILER_2)
        Me.Frame1_2.Controls.Add(Me.Corrected_2)
        Me.Frame1_2.Controls.Add(Me.Void_2)
        Me.Frame1_2.Controls.Add(Me.EFILE_2)
        Me.Frame1_2.Controls.Add(Me.TextBox1)
        Me.Frame1_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame1_2.Location = New System.Drawing.Point(2, 735)
        Me.Frame1_2.Name = "Frame1_2"
        Me.Frame1_2.Size = New System.Drawing.Size(744, 337)
        Me.Frame1_2.TabIndex = 9
        Me.Frame1_2.TabStop = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Helvetica Neue", 22.0!, System.Drawing.FontStyle.Bold)
        Me.Label2.ForeColor = System.Drawing.Color.Crimson
        Me.Label2.Location = New System.Drawing.Point(497, 65)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(71, 36)
        Me.Label2.TabIndex = 38
        Me.Label2.Text = "2010"
        '
        'IDFORM_2
        '
        Me.IDFORM_2.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IDFORM_2.ForeColor = System.Drawing.Color.Blue
        Me.IDFORM_2.Location = New System.Drawing.Point(609, 22)
        Me.IDFORM_2.Multiline = True
        Me.IDFORM_2.Name = "IDFORM_2"
        Me.IDFORM_2.ReadOnly = True
        Me.IDFORM_2.Size = New System.Drawing.Size(22, 18)
        Me.IDFORM_2.TabIndex = 39
        Me.IDFORM_2.Visible = False
        '
        'RecipientCityStateZipcode_2
        '
        Me.RecipientCityStateZipcode_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RecipientCityStateZipcode_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RecipientCityStateZipcode_2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RecipientCityStateZipcode_2.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecipientCityStateZipcode_2.ForeColor = System.Drawing.Color.Blue
        Me.RecipientCityStateZipcode_2.Location = New System.Drawing.Point(28, 97)
        Me.RecipientCityStateZipcode_2.Name = "RecipientCityStateZipcode_2"
        Me.RecipientCityStateZipcode_2.ReadOnly = True
        Me.RecipientCityStateZipcode_2.Size = New System.Drawing.Size(317, 15)
        Me.RecipientCityStateZipcode_2.TabIndex = 5
        '
        'RecipientTelephone_2
        '
        Me.RecipientTelephone_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RecipientTelephone_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RecipientTelephone_2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RecipientTelephone_2.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecipientTelephone_2.ForeColor = System.Drawing.Color.Blue
        Me.RecipientTelephone_2.Location = New System.Drawing.Point(28, 113)
        Me.RecipientTelephone_2.Name = "RecipientTelephone_2"
        Me.RecipientTelephone_2.ReadOnly = True
        Me.RecipientTelephone_2.Size = New System.Drawing.Size(317, 15)
        Me.RecipientTelephone_2.TabIndex = 6
        '
        'FilerCityStateZipcode_2
        '
        Me.FilerCityStateZipcode_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FilerCityStateZipcode_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.FilerCityStateZipcode_2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FilerCityStateZipcode_2.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FilerCityStateZipcode_2.ForeColor = System.Drawing.Color.Blue
        Me.FilerCityStateZipcode_2.Location = New System.Drawing.Point(29, 261)
        Me.FilerCityStateZipcode_2.Name = "FilerCityStateZipcode_2"
        Me.FilerCityStateZipcode_2.ReadOnly = True
        Me.FilerCityStateZipcode_2.Size = New System.Drawing.Size(315, 15)
        Me.FilerCityStateZipcode_2.TabIndex = 11
        '
        'FilerFullStreetAddress_2
        '
        Me.FilerFullStreetAddress_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FilerFullStreetAddress_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.FilerFullStreetAddress_2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FilerFullStreetAddress_2.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FilerFullStreetAddress_2.ForeColor = System.Drawing.Color.Blue
        Me.FilerFullStreetAddress_2.Location = New System.Drawing.Point(30, 228)
        Me.FilerFullStreetAddress_2.Name = "FilerFullStreetAddress_2"
        Me.FilerFullStreetAddress_2.ReadOnly = True
        Me.FilerFullStreetAddress_2.Size = New System.Drawing.Size(314, 15)
        Me.FilerFullStreetAddress_2.TabIndex = 10
        '
        'FilerName_2
        '
        Me.FilerName_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FilerName_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.FilerName_2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FilerName_2.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FilerName_2.ForeColor = System.Drawing.Color.Blue
        Me.FilerName_2.Location = New System.Drawing.Point(29, 178)
        Me.FilerName_2.Name = "FilerName_2"
        Me.FilerName_2.ReadOnly = True
        Me.FilerName_2.Size = New System.Drawing.Size(315, 15)
        Me.FilerName_2.TabIndex = 9
        '
        'RecipientName_2
        '
        Me.RecipientName_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RecipientName_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RecipientName_2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RecipientName_2.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecipientName_2.ForeColor = System.Drawing.Color.Blue
        Me.RecipientName_2.Location = New System.Drawing.Point(28, 49)
        Me.RecipientName_2.Name = "RecipientName_2"
        Me.RecipientName_2.ReadOnly = True
        Me.RecipientName_2.Size = New System.Drawing.Size(317, 15)
        Me.RecipientName_2.TabIndex = 2
        '
        'RecipientStreetAddress1_2
        '
        Me.RecipientStreetAddress1_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RecipientStreetAddress1_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RecipientStreetAddress1_2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RecipientStreetAddress1_2.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecipientStreetAddress1_2.ForeColor = System.Drawing.Color.Blue
        Me.RecipientStreetAddress1_2.Location = New System.Drawing.Point(28, 81)
        Me.RecipientStreetAddress1_2.Name = "RecipientStreetAddress1_2"
        Me.RecipientStreetAddress1_2.ReadOnly = True
        Me.RecipientStreetAddress1_2.Size = New System.Drawing.Size(317, 15)
        Me.RecipientStreetAddress1_2.TabIndex = 4
        '
        'RecipientStreetAddress_2
        '
        Me.RecipientStreetAddress_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RecipientStreetAddress_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RecipientStreetAddress_2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RecipientStreetAddress_2.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecipientStreetAddress_2.ForeColor = System.Drawing.Color.Blue
        Me.RecipientStreetAddress_2.Location = New System.Drawing.Point(28, 65)
        Me.RecipientStreetAddress_2.Name = "RecipientStreetAddress_2"
        Me.RecipientStreetAddress_2.ReadOnly = True
        Me.RecipientStreetAddress_2.Size = New System.Drawing.Size(317, 15)
        Me.RecipientStreetAddress_2.TabIndex = 3
        '
        'Other_2
        '
        Me.Other_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Other_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Other_2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Other_2.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Other_2.ForeColor = System.Drawing.Color.Blue
        Me.Other_2.Location = New System.Drawing.Point(367, 292)
        Me.Other_2.Name = "Other_2"
        Me.Other_2.Size = New System.Drawing.Size(250, 15)
        Me.Other_2.TabIndex = 6
        '
        'MortageIsurancePremium_2
        '
        Me.MortageIsurancePremium_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MortageIsurancePremium_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.MortageIsurancePremium_2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.MortageIsurancePremium_2.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MortageIsurancePremium_2.ForeColor = System.Drawing.Color.Blue
        Me.MortageIsurancePremium_2.Location = New System.Drawing.Point(367, 260)
        Me.MortageIsurancePremium_2.Name = "MortageIsurancePremium_2"
        Me.MortageIsurancePremium_2.Size = New System.Drawing.Size(249, 15)
        Me.MortageIsurancePremium_2.TabIndex = 5
        '
        'RefundOfOverpaidInterest_2
        '
        Me.RefundOfOverpaidInterest_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RefundOfOverpaidInterest_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RefundOfOverpaidInterest_2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RefundOfOverpaidInterest_2.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RefundOfOverpaidInterest_2.ForeColor = System.Drawing.Color.Blue
        Me.RefundOfOverpaidInterest_2.Location = New System.Drawing.Point(369, 228)
        Me.RefundOfOverpaidInterest_2.Name = "RefundOfOverpaidInterest_2"
        Me.RefundOfOverpaidInterest_2.Size = New System.Drawing.Size(247, 15)
        Me.RefundOfOverpaidInterest_2.TabIndex = 4
        '
        'MortageInterestReceivedFromPayerOfBorrower_2
        '
        Me.MortageInterestReceivedFromPayerOfBorrower_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MortageInterestReceivedFromPayerOfBorrower_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.MortageInterestReceivedFromPayerOfBorrower_2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.MortageInterestReceivedFromPayerOfBorrower_2.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MortageInterestReceivedFromPayerOfBorrower_2.ForeColor = System.Drawing.Color.Blue
        Me.MortageInterestReceivedFromPayerOfBorrower_2.Location = New System.Drawing.Point(367, 146)
        Me.MortageInterestReceivedFromPayerOfBorrower_2.Name = "MortageInterestReceivedFromPayerOfBorrower_2"
        Me.MortageInterestReceivedFromPayerOfBorrower_2.Size = New System.Drawing.Size(250, 15)
        Me.MortageInterestReceivedFromPayerOfBorrower_2.TabIndex = 2
        '
        'PointsPaidOnPurchaseOfPrincipalResidence_2
        '
        Me.PointsPaidOnPurchaseOfPrincipalResidence_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PointsPaidOnPurchaseOfPrincipalResidence_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.PointsPaidOnPurchaseOfPrincipalResidence_2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.PointsPaidOnPurchaseOfPrincipalResidence_2.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PointsPaidOnPurchaseOfPrincipalResidence_2.ForeColor = System.Drawing.Color.Blue
        Me.PointsPaidOnPurchaseOfPrincipalResidence_2.Location = New System.Drawing.Point(368, 195)
        Me.PointsPaidOnPurchaseOfPrincipalResidence_2.Name = "PointsPaidOnPurchaseOfPrincipalResidence_2"
        Me.PointsPaidOnPurchaseOfPrincipalResidence_2.Size = New System.Drawing.Size(248, 15)
        Me.PointsPaidOnPurchaseOfPrincipalResidence_2.TabIndex = 3
        '
        'RecipientIdentificationNumber_2
        '
        Me.RecipientIdentificationNumber_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RecipientIdentificationNumber_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RecipientIdentificationNumber_2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RecipientIdentificationNumber_2.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecipientIdentificationNumber_2.ForeColor = System.Drawing.Color.Blue
        Me.RecipientIdentificationNumber_2.Location = New System.Drawing.Point(29, 146)
        Me.RecipientIdentificationNumber_2.Name = "RecipientIdentificationNumber_2"
        Me.RecipientIdentificationNumber_2.ReadOnly = True
        Me.RecipientIdentificationNumber_2.Size = New System.Drawing.Size(146, 15)
        Me.RecipientIdentificationNumber_2.TabIndex = 7
        '
        'FilerIdentificationNumber_2
        '
        Me.FilerIdentificationNumber_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FilerIdentificationNumber_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.FilerIdentificationNumber_2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FilerIdentificationNumber_2.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FilerIdentificationNumber_2.ForeColor = System.Drawing.Color.Blue
        Me.FilerIdentificationNumber_2.Location = New System.Drawing.Point(193, 146)
        Me.FilerIdentificationNumber_2.Name = "FilerIdentificationNumber_2"
        Me.FilerIdentificationNumber_2.ReadOnly = True
        Me.FilerIdentificationNumber_2.Size = New System.Drawing.Size(151, 15)
        Me.FilerIdentificationNumber_2.TabIndex = 8
        '
        'AccountNumber_2
        '
        Me.AccountNumber_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.AccountNumber_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.AccountNumber_2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.AccountNumber_2.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AccountNumber_2.ForeColor = System.Drawing.Color.Blue
        Me.AccountNumber_2.Location = New System.Drawing.Point(28, 293)
        Me.AccountNumber_2.Name = "AccountNumber_2"
        Me.AccountNumber_2.Size = New System.Drawing.Size(314, 15)
        Me.AccountNumber_2.TabIndex = 7
        '
        'IDRECIPIENT_2
        '
        Me.IDRECIPIENT_2.BackColor = System.Drawing.Color.White
        Me.IDRECIPIENT_2.Location = New System.Drawing.Point(637, 19)
        Me.IDRECIPIENT_2.Multiline = True
        Me.IDRECIPIENT_2.Name = "IDRECIPIENT_2"
        Me.IDRECIPIENT_2.ReadOnly = True
        Me.IDRECIPIENT_2.Size = New System.Drawing.Size(25, 21)
        Me.IDRECIPIENT_2.TabIndex = 4
        Me.IDRECIPIENT_2.Visible = False
        '
        'IDFILER_2
        '
        Me.IDFILER_2.Location = New System.Drawing.Point(665, 13)
        Me.IDFILER_2.Multiline = True
        Me.IDFILER_2.Name = "IDFILER_2"
        Me.IDFILER_2.ReadOnly = True
        Me.IDFILER_2.Size = New System.Drawing.Size(25, 21)
        Me.IDFILER_2.TabIndex = 0
        Me.IDFILER_2.Visible = False
        '
        'Corrected_2
        '
        Me.Corrected_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Corrected_2.ForeColor = System.Drawing.Color.Blue
        Me.Corrected_2.Location = New System.Drawing.Point(277, 14)
        Me.Corrected_2.Multiline = True
        Me.Corrected_2.Name = "Corrected_2"
        Me.Corrected_2.Size = New System.Drawing.Size(17, 17)
        Me.Corrected_2.TabIndex = 1
        Me.Corrected_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Void_2
        '
        Me.Void_2.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.Void_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Void_2.ForeColor = System.Drawing.Color.MediumBlue
        Me.Void_2.Location = New System.Drawing.Point(198, 13)
        Me.Void_2.Multiline = True
        Me.Void_2.Name = "Void_2"
        Me.Void_2.Size = New System.Drawing.Size(19, 18)
        Me.Void_2.TabIndex = 0
        Me.Void_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'EFILE_2
        '
        Me.EFILE_2.Location = New System.Drawing.Point(696, 12)
        Me.EFILE_2.Multiline = True
        Me.EFILE_2.Name = "EFILE_2"
        Me.EFILE_2.Size = New System.Drawing.Size(25, 21)
        Me.EFILE_2.TabIndex = 0
        Me.EFILE_2.Visible = False
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(696, 12)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.Size = New System.Drawing.Size(25, 21)
        Me.TextBox1.TabIndex = 0
        Me.TextBox1.Visible = False
        '
        'Frm1098
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ClientSize = New System.Drawing.Size(747, 401)
        Me.Controls.Add(Me.Frame1_2)
        Me.Controls.Add(Me.closeform)
        Me.Controls.Add(Me.Reset)
        Me.Controls.Add(Me.Save)
        Me.Controls.Add(Me.Frame1_1)
        Me.Controls.Add(Me.bt_close)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Frame1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "Frm1098"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Form1"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Frame1.ResumeLayout(False)
        Me.Frame1.PerformLayout()
        Me.Frame1_1.ResumeLayout(False)
        Me.Frame1_1.PerformLayout()
        Me.Frame1_2.ResumeLayout(False)
        Me.Frame1_2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Frame1 As System.Windows.Forms.GroupBox
    Friend WithEvents RecipientTelephone As System.Windows.Forms.TextBox
    Friend WithEvents FilerCityStateZipcode As System.Windows.Forms.TextBox
    Friend WithEvents FilerFullStreetAddress As System.Windows.Forms.TextBox
    Friend WithEvents FilerName As System.Windows.Forms.TextBox
    Friend WithEvents RecipientName As System.Windows.Forms.TextBox
    Friend WithEvents RecipientStreetAddress1 As System.Windows.Forms.TextBox
    Friend WithEvents RecipientStreetAddress As System.Windows.Forms.TextBox
    Friend WithEvents MortageIsurancePremium As System.Windows.Forms.TextBox
    Friend WithEvents RefundOfOverpaidInterest As System.Windows.Forms.TextBox
    Friend WithEvents MortageInterestReceivedFromPayerOfBorrower As System.Windows.Forms.TextBox
    Friend WithEvents PointsPaidOnPurchaseOfPrincipalResidence As System.Windows.Forms.TextBox
    Friend WithEvents RecipientIdentificationNumber As System.Windows.Forms.TextBox
    Friend WithEvents FilerIdentificationNumber As System.Windows.Forms.TextBox
    Friend WithEvents AccountNumber As System.Windows.Forms.TextBox
    Friend WithEvents IDRECIPIENT As System.Windows.Forms.TextBox
    Friend WithEvents IDFILER As System.Windows.Forms.TextBox
    Friend WithEvents Corrected As System.Windows.Forms.TextBox
    Friend WithEvents Void As System.Windows.Forms.TextBox
    Friend WithEvents EFILE As System.Windows.Forms.TextBox
    Friend WithEvents IDFORM As System.Windows.Forms.TextBox
    Friend WithEvents Other As System.Windows.Forms.TextBox
    Friend WithEvents LabelCurrentYear As System.Windows.Forms.Label
    Friend WithEvents bt_close As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents closeform As System.Windows.Forms.Button
    Friend WithEvents Reset As System.Windows.Forms.Button
    Friend WithEvents Save As System.Windows.Forms.Button
    Friend WithEvents RecipientCityStateZipcode As System.Windows.Forms.TextBox
    Friend WithEvents Frame1_1 As System.Windows.Forms.GroupBox
    Friend WithEvents IDRECIPIENT_1 As System.Windows.Forms.TextBox
    Friend WithEvents IDFILER_1 As System.Windows.Forms.TextBox
    Friend WithEvents EFILE_1 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents RecipientCityStateZipcode_1 As System.Windows.Forms.TextBox
    Friend WithEvents RecipientTelephone_1 As System.Windows.Forms.TextBox
    Friend WithEvents FilerCityStateZipcode_1 As System.Windows.Forms.TextBox
    Friend WithEvents FilerFullStreetAddress_1 As System.Windows.Forms.TextBox
    Friend WithEvents FilerName_1 As System.Windows.Forms.TextBox
    Friend WithEvents RecipientName_1 As System.Windows.Forms.TextBox
    Friend WithEvents RecipientStreetAddress1_1 As System.Windows.Forms.TextBox
    Friend WithEvents RecipientStreetAddress_1 As System.Windows.Forms.TextBox
    Friend WithEvents Other_1 As System.Windows.Forms.TextBox
    Friend WithEvents MortageIsurancePremium_1 As System.Windows.Forms.TextBox
    Friend WithEvents RefundOfOverpaidInterest_1 As System.Windows.Forms.TextBox
    Friend WithEvents MortageInterestReceivedFromPayerOfBorrower_1 As System.Windows.Forms.TextBox
    Friend WithEvents PointsPaidOnPurchaseOfPrincipalResidence_1 As System.Windows.Forms.TextBox
    Friend WithEvents RecipientIdentificationNumber_1 As System.Windows.Forms.TextBox
    Friend WithEvents FilerIdentificationNumber_1 As System.Windows.Forms.TextBox
    Friend WithEvents AccountNumber_1 As System.Windows.Forms.TextBox
    Friend WithEvents Corrected_1 As System.Windows.Forms.TextBox
    Friend WithEvents Void_1 As System.Windows.Forms.TextBox
    Friend WithEvents Frame1_2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents RecipientCityStateZipcode_2 As System.Windows.Forms.TextBox
    Friend WithEvents RecipientTelephone_2 As System.Windows.Forms.TextBox
    Friend WithEvents FilerCityStateZipcode_2 As System.Windows.Forms.TextBox
    Friend WithEvents FilerFullStreetAddress_2 As System.Windows.Forms.TextBox
    Friend WithEvents FilerName_2 As System.Windows.Forms.TextBox
    Friend WithEvents RecipientName_2 As System.Windows.Forms.TextBox
    Friend WithEvents RecipientStreetAddress1_2 As System.Windows.Forms.TextBox
    Friend WithEvents RecipientStreetAddress_2 As System.Windows.Forms.TextBox
    Friend WithEvents Other_2 As System.Windows.Forms.TextBox
    Friend WithEvents MortageIsurancePremium_2 As System.Windows.Forms.TextBox
    Friend WithEvents RefundOfOverpaidInterest_2 As System.Windows.Forms.TextBox
    Friend WithEvents MortageInterestReceivedFromPayerOfBorrower_2 As System.Windows.Forms.TextBox
    Friend WithEvents PointsPaidOnPurchaseOfPrincipalResidence_2 As System.Windows.Forms.TextBox
    Friend WithEvents RecipientIdentificationNumber_2 As System.Windows.Forms.TextBox
    Friend WithEvents FilerIdentificationNumber_2 As System.Windows.Forms.TextBox
    Friend WithEvents AccountNumber_2 As System.Windows.Forms.TextBox
    Friend WithEvents IDRECIPIENT_2 As System.Windows.Forms.TextBox
    Friend WithEvents IDFILER_2 As System.Windows.Forms.TextBox
    Friend WithEvents Corrected_2 As System.Windows.Forms.TextBox
    Friend WithEvents Void_2 As System.Windows.Forms.TextBox
    Friend WithEvents EFILE_2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents IDFORM_1 As System.Windows.Forms.TextBox
    Friend WithEvents IDFORM_2 As System.Windows.Forms.TextBox
End Class
