<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmW2G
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmW2G))
        Me.bt_close = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.closeform = New System.Windows.Forms.Button()
        Me.Reset = New System.Windows.Forms.Button()
        Me.Save = New System.Windows.Forms.Button()
        Me.Frame1 = New System.Windows.Forms.GroupBox()
        Me.LabelCurrentYear = New System.Windows.Forms.Label()
        Me.IDRECIPIENT = New System.Windows.Forms.TextBox()
        Me.IDFILER = New System.Windows.Forms.TextBox()
        Me.EFILE = New System.Windows.Forms.TextBox()
        Me.IDFORM = New System.Windows.Forms.TextBox()
        Me.Cashier = New System.Windows.Forms.TextBox()
        Me.DateWon2 = New System.Windows.Forms.TextBox()
        Me.DateWon1 = New System.Windows.Forms.TextBox()
        Me.DateWon = New System.Windows.Forms.TextBox()
        Me.FederalIncomeTaxWithheld = New System.Windows.Forms.TextBox()
        Me.StatePayerOfStateIdentificationNo = New System.Windows.Forms.TextBox()
        Me.StateIncomeTaxWithheld = New System.Windows.Forms.TextBox()
        Me.SecondID = New System.Windows.Forms.TextBox()
        Me.FirstID = New System.Windows.Forms.TextBox()
        Me.WinningsFromIdentificalWagers = New System.Windows.Forms.TextBox()
        Me.TypeOfWager = New System.Windows.Forms.TextBox()
        Me.Race = New System.Windows.Forms.TextBox()
        Me.Window = New System.Windows.Forms.TextBox()
        Me.WinnerOfTaxpayerIdentificationNo = New System.Windows.Forms.TextBox()
        Me.Transaction = New System.Windows.Forms.TextBox()
        Me.GrossWinnings = New System.Windows.Forms.TextBox()
        Me.FilerIdentificationNumber = New System.Windows.Forms.TextBox()
        Me.RecipientStreetAddress = New System.Windows.Forms.TextBox()
        Me.RecipientName = New System.Windows.Forms.TextBox()
        Me.RecipientCityStateZipcode = New System.Windows.Forms.TextBox()
        Me.FilerName = New System.Windows.Forms.TextBox()
        Me.FilerTelephone = New System.Windows.Forms.TextBox()
        Me.FilerCityStateZipcode = New System.Windows.Forms.TextBox()
        Me.FilerStreetAddress = New System.Windows.Forms.TextBox()
        Me.Corrected = New System.Windows.Forms.TextBox()
        Me.Frame1_1 = New System.Windows.Forms.GroupBox()
        Me.IDRECIPIENT_1 = New System.Windows.Forms.TextBox()
        Me.IDFILER_1 = New System.Windows.Forms.TextBox()
        Me.EFILE_1 = New System.Windows.Forms.TextBox()
        Me.IDFORM_1 = New System.Windows.Forms.TextBox()
        Me.Cashier_1 = New System.Windows.Forms.TextBox()
        Me.DateWon2_1 = New System.Windows.Forms.TextBox()
        Me.DateWon1_1 = New System.Windows.Forms.TextBox()
        Me.DateWon_1 = New System.Windows.Forms.TextBox()
        Me.FederalIncomeTaxWithheld_1 = New System.Windows.Forms.TextBox()
        Me.StatePayerOfStateIdentificationNo_1 = New System.Windows.Forms.TextBox()
        Me.StateIncomeTaxWithheld_1 = New System.Windows.Forms.TextBox()
        Me.SecondID_1 = New System.Windows.Forms.TextBox()
        Me.FirstID_1 = New System.Windows.Forms.TextBox()
        Me.WinningsFromIdentificalWagers_1 = New System.Windows.Forms.TextBox()
        Me.TypeOfWager_1 = New System.Windows.Forms.TextBox()
        Me.Race_1 = New System.Windows.Forms.TextBox()
        Me.Window_1 = New System.Windows.Forms.TextBox()
        Me.WinnerOfTaxpayerIdentificationNo_1 = New System.Windows.Forms.TextBox()
        Me.Transaction_1 = New System.Windows.Forms.TextBox()
        Me.GrossWinnings_1 = New System.Windows.Forms.TextBox()
        Me.FilerIdentificationNumber_1 = New System.Windows.Forms.TextBox()
        Me.RecipientStreetAddress_1 = New System.Windows.Forms.TextBox()
        Me.RecipientName_1 = New System.Windows.Forms.TextBox()
        Me.RecipientCityStateZipcode_1 = New System.Windows.Forms.TextBox()
        Me.FilerName_1 = New System.Windows.Forms.TextBox()
        Me.FilerTelephone_1 = New System.Windows.Forms.TextBox()
        Me.FilerCityStateZipcode_1 = New System.Windows.Forms.TextBox()
        Me.FilerStreetAddress_1 = New System.Windows.Forms.TextBox()
        Me.Corrected_1 = New System.Windows.Forms.TextBox()
        Me.Frame1_2 = New System.Windows.Forms.GroupBox()
        Me.IDRECIPIENT_2 = New System.Windows.Forms.TextBox()
        Me.IDFILER_2 = New System.Windows.Forms.TextBox()
        Me.EFILE_2 = New System.Windows.Forms.TextBox()
        Me.IDFORM_2 = New System.Windows.Forms.TextBox()
        Me.Cashier_2 = New System.Windows.Forms.TextBox()
        Me.DateWon2_2 = New System.Windows.Forms.TextBox()
        Me.DateWon1_2 = New System.Windows.Forms.TextBox()
        Me.DateWon_2 = New System.Windows.Forms.TextBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.StatePayerOfStateIdentificationNo_2 = New System.Windows.Forms.TextBox()
        Me.StateIncomeTaxWithheld_2 = New System.Windows.Forms.TextBox()
        Me.SecondID_2 = New System.Windows.Forms.TextBox()
        Me.FirstID_2 = New System.Windows.Forms.TextBox()
        Me.WinningsFromIdentificalWagers_2 = New System.Windows.Forms.TextBox()
        Me.TypeOfWager_2 = New System.Windows.Forms.TextBox()
        Me.Race_2 = New System.Windows.Forms.TextBox()
        Me.Window_2 = New System.Windows.Forms.TextBox()
        Me.WinnerOfTaxpayerIdentificationNo_2 = New System.Windows.Forms.TextBox()
        Me.Transaction_2 = New System.Windows.Forms.TextBox()
        Me.GrossWinnings_2 = New System.Windows.Forms.TextBox()
        Me.FilerIdentificationNumber_2 = New System.Windows.Forms.TextBox()
        Me.RecipientStreetAddress_2 = New System.Windows.Forms.TextBox()
        Me.RecipientName_2 = New System.Windows.Forms.TextBox()
        Me.RecipientCityStateZipcode_2 = New System.Windows.Forms.TextBox()
        Me.FilerName_2 = New System.Windows.Forms.TextBox()
        Me.FilerTelephone_2 = New System.Windows.Forms.TextBox()
        Me.FilerCityStateZipcode_2 = New System.Windows.Forms.TextBox()
        Me.FilerStreetAddress_2 = New System.Windows.Forms.TextBox()
        Me.Corrected_2 = New System.Windows.Forms.TextBox()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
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
        Me.bt_close.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.bt_close.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.bt_close.ForeColor = System.Drawing.Color.Transparent
        Me.bt_close.Location = New System.Drawing.Point(714, -1)
        Me.bt_close.Name = "bt_close"
        Me.bt_close.Size = New System.Drawing.Size(29, 28)
        Me.bt_close.TabIndex = 3
        Me.bt_close.UseVisualStyleBackColor = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(1, -1)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(740, 28)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 62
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
        Me.closeform.Location = New System.Drawing.Point(469, 361)
        Me.closeform.Name = "closeform"
        Me.closeform.Size = New System.Drawing.Size(79, 32)
        Me.closeform.TabIndex = 2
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
        Me.Reset.Location = New System.Drawing.Point(324, 361)
        Me.Reset.Name = "Reset"
        Me.Reset.Size = New System.Drawing.Size(79, 32)
        Me.Reset.TabIndex = 1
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
        Me.Save.Location = New System.Drawing.Point(188, 361)
        Me.Save.Name = "Save"
        Me.Save.Size = New System.Drawing.Size(79, 32)
        Me.Save.TabIndex = 0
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
        Me.Frame1.Controls.Add(Me.Cashier)
        Me.Frame1.Controls.Add(Me.DateWon2)
        Me.Frame1.Controls.Add(Me.DateWon1)
        Me.Frame1.Controls.Add(Me.DateWon)
        Me.Frame1.Controls.Add(Me.FederalIncomeTaxWithheld)
        Me.Frame1.Controls.Add(Me.StatePayerOfStateIdentificationNo)
        Me.Frame1.Controls.Add(Me.StateIncomeTaxWithheld)
        Me.Frame1.Controls.Add(Me.SecondID)
        Me.Frame1.Controls.Add(Me.FirstID)
        Me.Frame1.Controls.Add(Me.WinningsFromIdentificalWagers)
        Me.Frame1.Controls.Add(Me.TypeOfWager)
        Me.Frame1.Controls.Add(Me.Race)
        Me.Frame1.Controls.Add(Me.Window)
        Me.Frame1.Controls.Add(Me.WinnerOfTaxpayerIdentificationNo)
        Me.Frame1.Controls.Add(Me.Transaction)
        Me.Frame1.Controls.Add(Me.GrossWinnings)
        Me.Frame1.Controls.Add(Me.FilerIdentificationNumber)
        Me.Frame1.Controls.Add(Me.RecipientStreetAddress)
        Me.Frame1.Controls.Add(Me.RecipientName)
        Me.Frame1.Controls.Add(Me.RecipientCityStateZipcode)
        Me.Frame1.Controls.Add(Me.FilerName)
        Me.Frame1.Controls.Add(Me.FilerTelephone)
        Me.Frame1.Controls.Add(Me.FilerCityStateZipcode)
        Me.Frame1.Controls.Add(Me.FilerStreetAddress)
        Me.Frame1.Controls.Add(Me.Corrected)
        Me.Frame1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame1.Location = New System.Drawing.Point(1, 19)
        Me.Frame1.Name = "Frame1"
        Me.Frame1.Size = New System.Drawing.Size(741, 330)
        Me.Frame1.TabIndex = 8
        Me.Frame1.TabStop = False
        '
        'LabelCurrentYear
        '
        Me.LabelCurrentYear.AutoSize = True
        Me.LabelCurrentYear.BackColor = System.Drawing.Color.Transparent
        Me.LabelCurrentYear.Font = New System.Drawing.Font("Times New Roman", 22.0!, System.Drawing.FontStyle.Bold)
        Me.LabelCurrentYear.ForeColor = System.Drawing.Color.Black
        Me.LabelCurrentYear.Location = New System.Drawing.Point(660, 37)
        Me.LabelCurrentYear.Name = "LabelCurrentYear"
        Me.LabelCurrentYear.Size = New System.Drawing.Size(75, 35)
        Me.LabelCurrentYear.TabIndex = 47
        Me.LabelCurrentYear.Text = "2010"
        '
        'IDRECIPIENT
        '
        Me.IDRECIPIENT.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IDRECIPIENT.ForeColor = System.Drawing.Color.Blue
        Me.IDRECIPIENT.Location = New System.Drawing.Point(599, 182)
        Me.IDRECIPIENT.Multiline = True
        Me.IDRECIPIENT.Name = "IDRECIPIENT"
        Me.IDRECIPIENT.ReadOnly = True
        Me.IDRECIPIENT.Size = New System.Drawing.Size(17, 18)
        Me.IDRECIPIENT.TabIndex = 45
        Me.IDRECIPIENT.Visible = False
        '
        'IDFILER
        '
        Me.IDFILER.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IDFILER.ForeColor = System.Drawing.Color.Blue
        Me.IDFILER.Location = New System.Drawing.Point(599, 179)
        Me.IDFILER.Multiline = True
        Me.IDFILER.Name = "IDFILER"
        Me.IDFILER.ReadOnly = True
        Me.IDFILER.Size = New System.Drawing.Size(24, 18)
        Me.IDFILER.TabIndex = 46
        Me.IDFILER.Visible = False
        '
        'EFILE
        '
        Me.EFILE.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EFILE.ForeColor = System.Drawing.Color.Blue
        Me.EFILE.Location = New System.Drawing.Point(604, 182)
        Me.EFILE.Multiline = True
        Me.EFILE.Name = "EFILE"
        Me.EFILE.Size = New System.Drawing.Size(19, 18)
        Me.EFILE.TabIndex = 43
        Me.EFILE.Visible = False
        '
        'IDFORM
        '
        Me.IDFORM.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IDFORM.ForeColor = System.Drawing.Color.Blue
        Me.IDFORM.Location = New System.Drawing.Point(604, 182)
        Me.IDFORM.Multiline = True
        Me.IDFORM.Name = "IDFORM"
        Me.IDFORM.ReadOnly = True
        Me.IDFORM.Size = New System.Drawing.Size(19, 18)
        Me.IDFORM.TabIndex = 44
        Me.IDFORM.Visible = False
        '
        'Cashier
        '
        Me.Cashier.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Cashier.BackColor = System.Drawing.Color.Gainsboro
        Me.Cashier.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Cashier.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cashier.ForeColor = System.Drawing.Color.Blue
        Me.Cashier.Location = New System.Drawing.Point(453, 139)
        Me.Cashier.Name = "Cashier"
        Me.Cashier.Size = New System.Drawing.Size(128, 15)
        Me.Cashier.TabIndex = 10
        '
        'DateWon2
        '
        Me.DateWon2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DateWon2.BackColor = System.Drawing.Color.Gainsboro
        Me.DateWon2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DateWon2.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateWon2.ForeColor = System.Drawing.Color.Blue
        Me.DateWon2.Location = New System.Drawing.Point(532, 75)
        Me.DateWon2.MaxLength = 4
        Me.DateWon2.Name = "DateWon2"
        Me.DateWon2.Size = New System.Drawing.Size(49, 15)
        Me.DateWon2.TabIndex = 6
        Me.ToolTip1.SetToolTip(Me.DateWon2, "Year: 0000")
        '
        'DateWon1
        '
        Me.DateWon1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DateWon1.BackColor = System.Drawing.Color.Gainsboro
        Me.DateWon1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DateWon1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateWon1.ForeColor = System.Drawing.Color.Blue
        Me.DateWon1.Location = New System.Drawing.Point(453, 75)
        Me.DateWon1.MaxLength = 2
        Me.DateWon1.Name = "DateWon1"
        Me.DateWon1.Size = New System.Drawing.Size(34, 15)
        Me.DateWon1.TabIndex = 4
        Me.ToolTip1.SetToolTip(Me.DateWon1, "Month: 00")
        '
        'DateWon
        '
        Me.DateWon.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DateWon.BackColor = System.Drawing.Color.Gainsboro
        Me.DateWon.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DateWon.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateWon.ForeColor = System.Drawing.Color.Blue
        Me.DateWon.Location = New System.Drawing.Point(493, 75)
        Me.DateWon.MaxLength = 2
        Me.DateWon.Name = "DateWon"
        Me.DateWon.Size = New System.Drawing.Size(34, 15)
        Me.DateWon.TabIndex = 5
        Me.ToolTip1.SetToolTip(Me.DateWon, "Day: 00")
        '
        'FederalIncomeTaxWithheld
        '
        Me.FederalIncomeTaxWithheld.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FederalIncomeTaxWithheld.BackColor = System.Drawing.Color.Gainsboro
        Me.FederalIncomeTaxWithheld.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FederalIncomeTaxWithheld.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FederalIncomeTaxWithheld.ForeColor = System.Drawing.Color.Blue
        Me.FederalIncomeTaxWithheld.Location = New System.Drawing.Point(453, 42)
        Me.FederalIncomeTaxWithheld.Name = "FederalIncomeTaxWithheld"
        Me.FederalIncomeTaxWithheld.Size = New System.Drawing.Size(128, 15)
        Me.FederalIncomeTaxWithheld.TabIndex = 2
        '
        'StatePayerOfStateIdentificationNo
        '
        Me.StatePayerOfStateIdentificationNo.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.StatePayerOfStateIdentificationNo.BackColor = System.Drawing.Color.Gainsboro
        Me.StatePayerOfStateIdentificationNo.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.StatePayerOfStateIdentificationNo.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StatePayerOfStateIdentificationNo.ForeColor = System.Drawing.Color.Blue
        Me.StatePayerOfStateIdentificationNo.Location = New System.Drawing.Point(320, 236)
        Me.StatePayerOfStateIdentificationNo.Name = "StatePayerOfStateIdentificationNo"
        Me.StatePayerOfStateIdentificationNo.Size = New System.Drawing.Size(122, 15)
        Me.StatePayerOfStateIdentificationNo.TabIndex = 15
        '
        'StateIncomeTaxWithheld
        '
        Me.StateIncomeTaxWithheld.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.StateIncomeTaxWithheld.BackColor = System.Drawing.Color.Gainsboro
        Me.StateIncomeTaxWithheld.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.StateIncomeTaxWithheld.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StateIncomeTaxWithheld.ForeColor = System.Drawing.Color.Blue
        Me.StateIncomeTaxWithheld.Location = New System.Drawing.Point(455, 236)
        Me.StateIncomeTaxWithheld.Name = "StateIncomeTaxWithheld"
        Me.StateIncomeTaxWithheld.Size = New System.Drawing.Size(126, 15)
        Me.StateIncomeTaxWithheld.TabIndex = 16
        '
        'SecondID
        '
        Me.SecondID.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SecondID.BackColor = System.Drawing.Color.Gainsboro
        Me.SecondID.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.SecondID.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SecondID.ForeColor = System.Drawing.Color.Blue
        Me.SecondID.Location = New System.Drawing.Point(453, 204)
        Me.SecondID.Name = "SecondID"
        Me.SecondID.Size = New System.Drawing.Size(128, 15)
        Me.SecondID.TabIndex = 14
        '
        'FirstID
        '
        Me.FirstID.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FirstID.BackColor = System.Drawing.Color.Gainsboro
        Me.FirstID.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FirstID.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FirstID.ForeColor = System.Drawing.Color.Blue
        Me.FirstID.Location = New System.Drawing.Point(319, 204)
        Me.FirstID.Name = "FirstID"
        Me.FirstID.Size = New System.Drawing.Size(123, 15)
        Me.FirstID.TabIndex = 13
        '
        'WinningsFromIdentificalWagers
        '
        Me.WinningsFromIdentificalWagers.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.WinningsFromIdentificalWagers.BackColor = System.Drawing.Color.Gainsboro
        Me.WinningsFromIdentificalWagers.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.WinningsFromIdentificalWagers.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WinningsFromIdentificalWagers.ForeColor = System.Drawing.Color.Blue
        Me.WinningsFromIdentificalWagers.Location = New System.Drawing.Point(319, 139)
        Me.WinningsFromIdentificalWagers.Name = "WinningsFromIdentificalWagers"
        Me.WinningsFromIdentificalWagers.Size = New System.Drawing.Size(123, 15)
        Me.WinningsFromIdentificalWagers.TabIndex = 9
        '
        'TypeOfWager
        '
        Me.TypeOfWager.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TypeOfWager.BackColor = System.Drawing.Color.Gainsboro
        Me.TypeOfWager.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TypeOfWager.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TypeOfWager.ForeColor = System.Drawing.Color.Blue
        Me.TypeOfWager.Location = New System.Drawing.Point(319, 75)
        Me.TypeOfWager.Name = "TypeOfWager"
        Me.TypeOfWager.Size = New System.Drawing.Size(123, 15)
        Me.TypeOfWager.TabIndex = 3
        '
        'Race
        '
        Me.Race.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Race.BackColor = System.Drawing.Color.Gainsboro
        Me.Race.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Race.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Race.ForeColor = System.Drawing.Color.Blue
        Me.Race.Location = New System.Drawing.Point(453, 107)
        Me.Race.Name = "Race"
        Me.Race.Size = New System.Drawing.Size(128, 15)
        Me.Race.TabIndex = 8
        '
        'Window
        '
        Me.Window.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Window.BackColor = System.Drawing.Color.Gainsboro
        Me.Window.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Window.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Window.ForeColor = System.Drawing.Color.Blue
        Me.Window.Location = New System.Drawing.Point(453, 172)
        Me.Window.Name = "Window"
        Me.Window.Size = New System.Drawing.Size(128, 15)
        Me.Window.TabIndex = 12
        '
        'WinnerOfTaxpayerIdentificationNo
        '
        Me.WinnerOfTaxpayerIdentificationNo.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.WinnerOfTaxpayerIdentificationNo.BackColor = System.Drawing.Color.Gainsboro
        Me.WinnerOfTaxpayerIdentificationNo.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.WinnerOfTaxpayerIdentificationNo.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WinnerOfTaxpayerIdentificationNo.ForeColor = System.Drawing.Color.Blue
        Me.WinnerOfTaxpayerIdentificationNo.Location = New System.Drawing.Point(319, 172)
        Me.WinnerOfTaxpayerIdentificationNo.Name = "WinnerOfTaxpayerIdentificationNo"
        Me.WinnerOfTaxpayerIdentificationNo.Size = New System.Drawing.Size(123, 15)
        Me.WinnerOfTaxpayerIdentificationNo.TabIndex = 11
        '
        'Transaction
        '
        Me.Transaction.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Transaction.BackColor = System.Drawing.Color.Gainsboro
        Me.Transaction.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Transaction.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Transaction.ForeColor = System.Drawing.Color.Blue
        Me.Transaction.Location = New System.Drawing.Point(319, 107)
        Me.Transaction.Name = "Transaction"
        Me.Transaction.Size = New System.Drawing.Size(123, 15)
        Me.Transaction.TabIndex = 7
        '
        'GrossWinnings
        '
        Me.GrossWinnings.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GrossWinnings.BackColor = System.Drawing.Color.Gainsboro
        Me.GrossWinnings.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.GrossWinnings.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GrossWinnings.ForeColor = System.Drawing.Color.Blue
        Me.GrossWinnings.Location = New System.Drawing.Point(319, 43)
        Me.GrossWinnings.Name = "GrossWinnings"
        Me.GrossWinnings.Size = New System.Drawing.Size(123, 15)
        Me.GrossWinnings.TabIndex = 1
        '
        'FilerIdentificationNumber
        '
        Me.FilerIdentificationNumber.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FilerIdentificationNumber.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.FilerIdentificationNumber.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FilerIdentificationNumber.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FilerIdentificationNumber.ForeColor = System.Drawing.Color.Blue
        Me.FilerIdentificationNumber.Location = New System.Drawing.Point(24, 137)
        Me.FilerIdentificationNumber.Name = "FilerIdentificationNumber"
        Me.FilerIdentificationNumber.ReadOnly = True
        Me.FilerIdentificationNumber.Size = New System.Drawing.Size(147, 15)
        Me.FilerIdentificationNumber.TabIndex = 35
        '
        'RecipientStreetAddress
        '
        Me.RecipientStreetAddress.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RecipientStreetAddress.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RecipientStreetAddress.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RecipientStreetAddress.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecipientStreetAddress.ForeColor = System.Drawing.Color.Blue
        Me.RecipientStreetAddress.Location = New System.Drawing.Point(22, 204)
        Me.RecipientStreetAddress.Name = "RecipientStreetAddress"
        Me.RecipientStreetAddress.ReadOnly = True
        Me.RecipientStreetAddress.Size = New System.Drawing.Size(282, 15)
        Me.RecipientStreetAddress.TabIndex = 39
        '
        'RecipientName
        '
        Me.RecipientName.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RecipientName.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RecipientName.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RecipientName.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecipientName.ForeColor = System.Drawing.Color.Blue
        Me.RecipientName.Location = New System.Drawing.Point(22, 170)
        Me.RecipientName.Name = "RecipientName"
        Me.RecipientName.ReadOnly = True
        Me.RecipientName.Size = New System.Drawing.Size(282, 15)
        Me.RecipientName.TabIndex = 37
        '
        'RecipientCityStateZipcode
        '
        Me.RecipientCityStateZipcode.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RecipientCityStateZipcode.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RecipientCityStateZipcode.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RecipientCityStateZipcode.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecipientCityStateZipcode.ForeColor = System.Drawing.Color.Blue
        Me.RecipientCityStateZipcode.Location = New System.Drawing.Point(23, 236)
        Me.RecipientCityStateZipcode.Name = "RecipientCityStateZipcode"
        Me.RecipientCityStateZipcode.ReadOnly = True
        Me.RecipientCityStateZipcode.Size = New System.Drawing.Size(281, 15)
        Me.RecipientCityStateZipcode.TabIndex = 40
        '
        'FilerName
        '
        Me.FilerName.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FilerName.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.FilerName.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FilerName.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FilerName.ForeColor = System.Drawing.Color.Blue
        Me.FilerName.Location = New System.Drawing.Point(20, 40)
        Me.FilerName.Name = "FilerName"
        Me.FilerName.ReadOnly = True
        Me.FilerName.Size = New System.Drawing.Size(282, 15)
        Me.FilerName.TabIndex = 30
        '
        'FilerTelephone
        '
        Me.FilerTelephone.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FilerTelephone.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.FilerTelephone.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FilerTelephone.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FilerTelephone.ForeColor = System.Drawing.Color.Blue
        Me.FilerTelephone.Location = New System.Drawing.Point(180, 137)
        Me.FilerTelephone.Name = "FilerTelephone"
        Me.FilerTelephone.ReadOnly = True
        Me.FilerTelephone.Size = New System.Drawing.Size(121, 15)
        Me.FilerTelephone.TabIndex = 34
        '
        'FilerCityStateZipcode
        '
        Me.FilerCityStateZipcode.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FilerCityStateZipcode.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.FilerCityStateZipcode.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FilerCityStateZipcode.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FilerCityStateZipcode.ForeColor = System.Drawing.Color.Blue
        Me.FilerCityStateZipcode.Location = New System.Drawing.Point(20, 106)
        Me.FilerCityStateZipcode.Name = "FilerCityStateZipcode"
        Me.FilerCityStateZipcode.ReadOnly = True
        Me.FilerCityStateZipcode.Size = New System.Drawing.Size(281, 15)
        Me.FilerCityStateZipcode.TabIndex = 33
        '
        'FilerStreetAddress
        '
        Me.FilerStreetAddress.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FilerStreetAddress.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.FilerStreetAddress.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FilerStreetAddress.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FilerStreetAddress.ForeColor = System.Drawing.Color.Blue
        Me.FilerStreetAddress.Location = New System.Drawing.Point(20, 74)
        Me.FilerStreetAddress.Name = "FilerStreetAddress"
        Me.FilerStreetAddress.ReadOnly = True
        Me.FilerStreetAddress.Size = New System.Drawing.Size(282, 15)
        Me.FilerStreetAddress.TabIndex = 31
        '
        'Corrected
        '
        Me.Corrected.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Corrected.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Corrected.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Corrected.ForeColor = System.Drawing.Color.Blue
        Me.Corrected.Location = New System.Drawing.Point(276, 7)
        Me.Corrected.MaxLength = 1
        Me.Corrected.Multiline = True
        Me.Corrected.Name = "Corrected"
        Me.Corrected.Size = New System.Drawing.Size(19, 18)
        Me.Corrected.TabIndex = 0
        Me.Corrected.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Frame1_1
        '
        Me.Frame1_1.BackgroundImage = CType(resources.GetObject("Frame1_1.BackgroundImage"), System.Drawing.Image)
        Me.Frame1_1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Frame1_1.Controls.Add(Me.IDRECIPIENT_1)
        Me.Frame1_1.Controls.Add(Me.IDFILER_1)
        Me.Frame1_1.Controls.Add(Me.EFILE_1)
        Me.Frame1_1.Controls.Add(Me.IDFORM_1)
        Me.Frame1_1.Controls.Add(Me.Cashier_1)
        Me.Frame1_1.Controls.Add(Me.DateWon2_1)
        Me.Frame1_1.Controls.Add(Me.DateWon1_1)
        Me.Frame1_1.Controls.Add(Me.DateWon_1)
        Me.Frame1_1.Controls.Add(Me.FederalIncomeTaxWithheld_1)
        Me.Frame1_1.Controls.Add(Me.StatePayerOfStateIdentificationNo_1)
        Me.Frame1_1.Controls.Add(Me.StateIncomeTaxWithheld_1)
        Me.Frame1_1.Controls.Add(Me.SecondID_1)
        Me.Frame1_1.Controls.Add(Me.FirstID_1)
        Me.Frame1_1.Controls.Add(Me.WinningsFromIdentificalWagers_1)
        Me.Frame1_1.Controls.Add(Me.TypeOfWager_1)
        Me.Frame1_1.Controls.Add(Me.Race_1)
        Me.Frame1_1.Controls.Add(Me.Window_1)
        Me.Frame1_1.Controls.Add(Me.WinnerOfTaxpayerIdentificationNo_1)
        Me.Frame1_1.Controls.Add(Me.Transaction_1)
        Me.Frame1_1.Controls.Add(Me.GrossWinnings_1)
        Me.Frame1_1.Controls.Add(Me.FilerIdentificationNumber_1)
        Me.Frame1_1.Controls.Add(Me.RecipientStreetAddress_1)
        Me.Frame1_1.Controls.Add(Me.RecipientName_1)
        Me.Frame1_1.Controls.Add(Me.RecipientCityStateZipcode_1)
        Me.Frame1_1.Controls.Add(Me.FilerName_1)
        Me.Frame1_1.Controls.Add(Me.FilerTelephone_1)
        Me.Frame1_1.Controls.Add(Me.FilerCityStateZipcode_1)
        Me.Frame1_1.Controls.Add(Me.FilerStreetAddress_1)
        Me.Frame1_1.Controls.Add(Me.Corrected_1)
        Me.Frame1_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame1_1.Location = New System.Drawing.Point(1, 376)
        Me.Frame1_1.Name = "Frame1_1"
        Me.Frame1_1.Size = New System.Drawing.Size(742, 330)
        Me.Frame1_1.TabIndex = 63
        Me.Frame1_1.TabStop = False
        Me.Frame1_1.Visible = False
        '
        'IDRECIPIENT_1
        '
        Me.IDRECIPIENT_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IDRECIPIENT_1.ForeColor = System.Drawing.Color.Blue
        Me.IDRECIPIENT_1.Location = New System.Drawing.Point(688, 39)
        Me.IDRECIPIENT_1.Multiline = True
        Me.IDRECIPIENT_1.Name = "IDRECIPIENT_1"
        Me.IDRECIPIENT_1.ReadOnly = True
        Me.IDRECIPIENT_1.Size = New System.Drawing.Size(17, 18)
        Me.IDRECIPIENT_1.TabIndex = 45
        Me.IDRECIPIENT_1.Visible = False
        '
        'IDFILER_1
        '
        Me.IDFILER_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IDFILER_1.ForeColor = System.Drawing.Color.Blue
        Me.IDFILER_1.Location = New System.Drawing.Point(658, 40)
        Me.IDFILER_1.Multiline = True
        Me.IDFILER_1.Name = "IDFILER_1"
        Me.IDFILER_1.ReadOnly = True
        Me.IDFILER_1.Size = New System.Drawing.Size(24, 18)
        Me.IDFILER_1.TabIndex = 46
        Me.IDFILER_1.Visible = False
        '
        'EFILE_1
        '
        Me.EFILE_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EFILE_1.ForeColor = System.Drawing.Color.Blue
        Me.EFILE_1.Location = New System.Drawing.Point(633, 40)
        Me.EFILE_1.Multiline = True
        Me.EFILE_1.Name = "EFILE_1"
        Me.EFILE_1.Size = New System.Drawing.Size(19, 18)
        Me.EFILE_1.TabIndex = 43
        Me.EFILE_1.Visible = False
        '
        'IDFORM_1
        '
        Me.IDFORM_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IDFORM_1.ForeColor = System.Drawing.Color.Blue
        Me.IDFORM_1.Location = New System.Drawing.Point(711, 40)
        Me.IDFORM_1.Multiline = True
        Me.IDFORM_1.Name = "IDFORM_1"
        Me.IDFORM_1.ReadOnly = True
        Me.IDFORM_1.Size = New System.Drawing.Size(19, 18)
        Me.IDFORM_1.TabIndex = 44
        Me.IDFORM_1.Visible = False
        '
        'Cashier_1
        '
        Me.Cashier_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Cashier_1.BackColor = System.Drawing.Color.Gainsboro
        Me.Cashier_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Cashier_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cashier_1.ForeColor = System.Drawing.Color.Blue
        Me.Cashier_1.Location = New System.Drawing.Point(453, 139)
        Me.Cashier_1.Name = "Cashier_1"
        Me.Cashier_1.Size = New System.Drawing.Size(129, 15)
        Me.Cashier_1.TabIndex = 10
        '
        'DateWon2_1
        '
        Me.DateWon2_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DateWon2_1.BackColor = System.Drawing.Color.Gainsboro
        Me.DateWon2_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DateWon2_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateWon2_1.ForeColor = System.Drawing.Color.Blue
        Me.DateWon2_1.Location = New System.Drawing.Point(534, 75)
        Me.DateWon2_1.MaxLength = 4
        Me.DateWon2_1.Name = "DateWon2_1"
        Me.DateWon2_1.Size = New System.Drawing.Size(48, 15)
        Me.DateWon2_1.TabIndex = 6
        '
        'DateWon1_1
        '
        Me.DateWon1_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DateWon1_1.BackColor = System.Drawing.Color.Gainsboro
        Me.DateWon1_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DateWon1_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateWon1_1.ForeColor = System.Drawing.Color.Blue
        Me.DateWon1_1.Location = New System.Drawing.Point(505, 75)
        Me.DateWon1_1.MaxLength = 2
        Me.DateWon1_1.Name = "DateWon1_1"
        Me.DateWon1_1.Size = New System.Drawing.Size(23, 15)
        Me.DateWon1_1.TabIndex = 5
        '
        'DateWon_1
        '
        Me.DateWon_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DateWon_1.BackColor = System.Drawing.Color.Gainsboro
        Me.DateWon_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DateWon_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateWon_1.ForeColor = System.Drawing.Color.Blue
        Me.DateWon_1.Location = New System.Drawing.Point(458, 75)
        Me.DateWon_1.MaxLength = 2
        Me.DateWon_1.Name = "DateWon_1"
        Me.DateWon_1.Size = New System.Drawing.Size(40, 15)
        Me.DateWon_1.TabIndex = 4
        '
        'FederalIncomeTaxWithheld_1
        '
        Me.FederalIncomeTaxWithheld_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FederalIncomeTaxWithheld_1.BackColor = System.Drawing.Color.Gainsboro
        Me.FederalIncomeTaxWithheld_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FederalIncomeTaxWithheld_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FederalIncomeTaxWithheld_1.ForeColor = System.Drawing.Color.Blue
        Me.FederalIncomeTaxWithheld_1.Location = New System.Drawing.Point(453, 42)
        Me.FederalIncomeTaxWithheld_1.Name = "FederalIncomeTaxWithheld_1"
        Me.FederalIncomeTaxWithheld_1.Size = New System.Drawing.Size(129, 15)
        Me.FederalIncomeTaxWithheld_1.TabIndex = 2
        '
        'StatePayerOfStateIdentificationNo_1
        '
        Me.StatePayerOfStateIdentificationNo_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.StatePayerOfStateIdentificationNo_1.BackColor = System.Drawing.Color.Gainsboro
        Me.StatePayerOfStateIdentificationNo_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.StatePayerOfStateIdentificationNo_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StatePayerOfStateIdentificationNo_1.ForeColor = System.Drawing.Color.Blue
        Me.StatePayerOfStateIdentificationNo_1.Location = New System.Drawing.Point(320, 236)
        Me.StatePayerOfStateIdentificationNo_1.Name = "StatePayerOfStateIdentificationNo_1"
        Me.StatePayerOfStateIdentificationNo_1.Size = New System.Drawing.Size(123, 15)
        Me.StatePayerOfStateIdentificationNo_1.TabIndex = 15
        '
        'StateIncomeTaxWithheld_1
        '
        Me.StateIncomeTaxWithheld_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.StateIncomeTaxWithheld_1.BackColor = System.Drawing.Color.Gainsboro
        Me.StateIncomeTaxWithheld_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.StateIncomeTaxWithheld_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StateIncomeTaxWithheld_1.ForeColor = System.Drawing.Color.Blue
        Me.StateIncomeTaxWithheld_1.Location = New System.Drawing.Point(455, 236)
        Me.StateIncomeTaxWithheld_1.Name = "StateIncomeTaxWithheld_1"
        Me.StateIncomeTaxWithheld_1.Size = New System.Drawing.Size(127, 15)
        Me.StateIncomeTaxWithheld_1.TabIndex = 16
        '
        'SecondID_1
        '
        Me.SecondID_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SecondID_1.BackColor = System.Drawing.Color.Gainsboro
        Me.SecondID_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.SecondID_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SecondID_1.ForeColor = System.Drawing.Color.Blue
        Me.SecondID_1.Location = New System.Drawing.Point(453, 204)
        Me.SecondID_1.Name = "SecondID_1"
        Me.SecondID_1.Size = New System.Drawing.Size(129, 15)
        Me.SecondID_1.TabIndex = 14
        '
        'FirstID_1
        '
        Me.FirstID_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FirstID_1.BackColor = System.Drawing.Color.Gainsboro
        Me.FirstID_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FirstID_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FirstID_1.ForeColor = System.Drawing.Color.Blue
        Me.FirstID_1.Location = New System.Drawing.Point(319, 204)
        Me.FirstID_1.Name = "FirstID_1"
        Me.FirstID_1.Size = New System.Drawing.Size(124, 15)
        Me.FirstID_1.TabIndex = 13
        '
        'WinningsFromIdentificalWagers_1
        '
        Me.WinningsFromIdentificalWagers_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.WinningsFromIdentificalWagers_1.BackColor = System.Drawing.Color.Gainsboro
        Me.WinningsFromIdentificalWagers_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.WinningsFromIdentificalWagers_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WinningsFromIdentificalWagers_1.ForeColor = System.Drawing.Color.Blue
        Me.WinningsFromIdentificalWagers_1.Location = New System.Drawing.Point(319, 139)
        Me.WinningsFromIdentificalWagers_1.Name = "WinningsFromIdentificalWagers_1"
        Me.WinningsFromIdentificalWagers_1.Size = New System.Drawing.Size(124, 15)
        Me.WinningsFromIdentificalWagers_1.TabIndex = 9
        '
        'TypeOfWager_1
        '
        Me.TypeOfWager_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TypeOfWager_1.BackColor = System.Drawing.Color.Gainsboro
        Me.TypeOfWager_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TypeOfWager_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TypeOfWager_1.ForeColor = System.Drawing.Color.Blue
        Me.TypeOfWager_1.Location = New System.Drawing.Point(319, 75)
        Me.TypeOfWager_1.Name = "TypeOfWager_1"
        Me.TypeOfWager_1.Size = New System.Drawing.Size(124, 15)
        Me.TypeOfWager_1.TabIndex = 3
        '
        'Race_1
        '
        Me.Race_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Race_1.BackColor = System.Drawing.Color.Gainsboro
        Me.Race_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Race_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Race_1.ForeColor = System.Drawing.Color.Blue
        Me.Race_1.Location = New System.Drawing.Point(453, 107)
        Me.Race_1.Name = "Race_1"
        Me.Race_1.Size = New System.Drawing.Size(129, 15)
        Me.Race_1.TabIndex = 8
        '
        'Window_1
        '
        Me.Window_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Window_1.BackColor = System.Drawing.Color.Gainsboro
        Me.Window_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Window_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Window_1.ForeColor = System.Drawing.Color.Blue
        Me.Window_1.Location = New System.Drawing.Point(453, 172)
        Me.Window_1.Name = "Window_1"
        Me.Window_1.Size = New System.Drawing.Size(129, 15)
        Me.Window_1.TabIndex = 12
        '
        'WinnerOfTaxpayerIdentificationNo_1
        '
        Me.WinnerOfTaxpayerIdentificationNo_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.WinnerOfTaxpayerIdentificationNo_1.BackColor = System.Drawing.Color.Gainsboro
        Me.WinnerOfTaxpayerIdentificationNo_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.WinnerOfTaxpayerIdentificationNo_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WinnerOfTaxpayerIdentificationNo_1.ForeColor = System.Drawing.Color.Blue
        Me.WinnerOfTaxpayerIdentificationNo_1.Location = New System.Drawing.Point(319, 172)
        Me.WinnerOfTaxpayerIdentificationNo_1.Name = "WinnerOfTaxpayerIdentificationNo_1"
        Me.WinnerOfTaxpayerIdentificationNo_1.Size = New System.Drawing.Size(124, 15)
        Me.WinnerOfTaxpayerIdentificationNo_1.TabIndex = 11
        '
        'Transaction_1
        '
        Me.Transaction_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Transaction_1.BackColor = System.Drawing.Color.Gainsboro
        Me.Transaction_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Transaction_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Transaction_1.ForeColor = System.Drawing.Color.Blue
        Me.Transaction_1.Location = New System.Drawing.Point(319, 107)
        Me.Transaction_1.Name = "Transaction_1"
        Me.Transaction_1.Size = New System.Drawing.Size(124, 15)
        Me.Transaction_1.TabIndex = 7
        '
        'GrossWinnings_1
        '
        Me.GrossWinnings_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GrossWinnings_1.BackColor = System.Drawing.Color.Gainsboro
        Me.GrossWinnings_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.GrossWinnings_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GrossWinnings_1.ForeColor = System.Drawing.Color.Blue
        Me.GrossWinnings_1.Location = New System.Drawing.Point(319, 43)
        Me.GrossWinnings_1.Name = "GrossWinnings_1"
        Me.GrossWinnings_1.Size = New System.Drawing.Size(124, 15)
        Me.GrossWinnings_1.TabIndex = 1
        '
        'FilerIdentificationNumber_1
        '
        Me.FilerIdentificationNumber_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FilerIdentificationNumber_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.FilerIdentificationNumber_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FilerIdentificationNumber_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FilerIdentificationNumber_1.ForeColor = System.Drawing.Color.Blue
        Me.FilerIdentificationNumber_1.Location = New System.Drawing.Point(24, 137)
        Me.FilerIdentificationNumber_1.Name = "FilerIdentificationNumber_1"
        Me.FilerIdentificationNumber_1.ReadOnly = True
        Me.FilerIdentificationNumber_1.Size = New System.Drawing.Size(148, 15)
        Me.FilerIdentificationNumber_1.TabIndex = 35
        '
        'RecipientStreetAddress_1
        '
        Me.RecipientStreetAddress_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RecipientStreetAddress_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RecipientStreetAddress_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RecipientStreetAddress_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecipientStreetAddress_1.ForeColor = System.Drawing.Color.Blue
        Me.RecipientStreetAddress_1.Location = New System.Drawing.Point(22, 204)
        Me.RecipientStreetAddress_1.Name = "RecipientStreetAddress_1"
        Me.RecipientStreetAddress_1.ReadOnly = True
        Me.RecipientStreetAddress_1.Size = New System.Drawing.Size(283, 15)
        Me.RecipientStreetAddress_1.TabIndex = 39
        '
        'RecipientName_1
        '
        Me.RecipientName_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RecipientName_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RecipientName_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RecipientName_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecipientName_1.ForeColor = System.Drawing.Color.Blue
        Me.RecipientName_1.Location = New System.Drawing.Point(22, 170)
        Me.RecipientName_1.Name = "RecipientName_1"
        Me.RecipientName_1.ReadOnly = True
        Me.RecipientName_1.Size = New System.Drawing.Size(283, 15)
        Me.RecipientName_1.TabIndex = 37
        '
        'RecipientCityStateZipcode_1
        '
        Me.RecipientCityStateZipcode_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RecipientCityStateZipcode_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RecipientCityStateZipcode_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RecipientCityStateZipcode_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecipientCityStateZipcode_1.ForeColor = System.Drawing.Color.Blue
        Me.RecipientCityStateZipcode_1.Location = New System.Drawing.Point(23, 236)
        Me.RecipientCityStateZipcode_1.Name = "RecipientCityStateZipcode_1"
        Me.RecipientCityStateZipcode_1.ReadOnly = True
        Me.RecipientCityStateZipcode_1.Size = New System.Drawing.Size(282, 15)
        Me.RecipientCityStateZipcode_1.TabIndex = 40
        '
        'FilerName_1
        '
        Me.FilerName_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FilerName_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.FilerName_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FilerName_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FilerName_1.ForeColor = System.Drawing.Color.Blue
        Me.FilerName_1.Location = New System.Drawing.Point(20, 40)
        Me.FilerName_1.Name = "FilerName_1"
        Me.FilerName_1.ReadOnly = True
        Me.FilerName_1.Size = New System.Drawing.Size(283, 15)
        Me.FilerName_1.TabIndex = 30
        '
        'FilerTelephone_1
        '
        Me.FilerTelephone_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FilerTelephone_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.FilerTelephone_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FilerTelephone_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FilerTelephone_1.ForeColor = System.Drawing.Color.Blue
        Me.FilerTelephone_1.Location = New System.Drawing.Point(180, 137)
        Me.FilerTelephone_1.Name = "FilerTelephone_1"
        Me.FilerTelephone_1.ReadOnly = True
        Me.FilerTelephone_1.Size = New System.Drawing.Size(122, 15)
        Me.FilerTelephone_1.TabIndex = 34
        '
        'FilerCityStateZipcode_1
        '
        Me.FilerCityStateZipcode_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FilerCityStateZipcode_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.FilerCityStateZipcode_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FilerCityStateZipcode_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FilerCityStateZipcode_1.ForeColor = System.Drawing.Color.Blue
        Me.FilerCityStateZipcode_1.Location = New System.Drawing.Point(20, 106)
        Me.FilerCityStateZipcode_1.Name = "FilerCityStateZipcode_1"
        Me.FilerCityStateZipcode_1.ReadOnly = True
        Me.FilerCityStateZipcode_1.Size = New System.Drawing.Size(282, 15)
        Me.FilerCityStateZipcode_1.TabIndex = 33
        '
        'FilerStreetAddress_1
        '
        Me.FilerStreetAddress_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FilerStreetAddress_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.FilerStreetAddress_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FilerStreetAddress_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FilerStreetAddress_1.ForeColor = System.Drawing.Color.Blue
        Me.FilerStreetAddress_1.Location = New System.Drawing.Point(20, 74)
        Me.FilerStreetAddress_1.Name = "FilerStreetAddress_1"
        Me.FilerStreetAddress_1.ReadOnly = True
        Me.FilerStreetAddress_1.Size = New System.Drawing.Size(283, 15)
        Me.FilerStreetAddress_1.TabIndex = 31
        '
        'Corrected_1
        '
        Me.Corrected_1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Corrected_1.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Corrected_1.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Corrected_1.ForeColor = System.Drawing.Color.Blue
        Me.Corrected_1.Location = New System.Drawing.Point(276, 7)
        Me.Corrected_1.MaxLength = 1
        Me.Corrected_1.Multiline = True
        Me.Corrected_1.Name = "Corrected_1"
        Me.Corrected_1.Size = New System.Drawing.Size(20, 18)
        Me.Corrected_1.TabIndex = 0
        Me.Corrected_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Frame1_2
        '
        Me.Frame1_2.BackgroundImage = CType(resources.GetObject("Frame1_2.BackgroundImage"), System.Drawing.Image)
        Me.Frame1_2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Frame1_2.Controls.Add(Me.IDRECIPIENT_2)
        Me.Frame1_2.Controls.Add(Me.IDFILER_2)
        Me.Frame1_2.Controls.Add(Me.EFILE_2)
        Me.Frame1_2.Controls.Add(Me.IDFORM_2)
        Me.Frame1_2.Controls.Add(Me.Cashier_2)
        Me.Frame1_2.Controls.Add(Me.DateWon2_2)
        Me.Frame1_2.Controls.Add(Me.DateWon1_2)
        Me.Frame1_2.Controls.Add(Me.DateWon_2)
        Me.Frame1_2.Controls.Add(Me.TextBox1)
        Me.Frame1_2.Controls.Add(Me.StatePayerOfStateIdentificationNo_2)
        Me.Frame1_2.Controls.Add(Me.StateIncomeTaxWithheld_2)
        Me.Frame1_2.Controls.Add(Me.SecondID_2)
        Me.Frame1_2.Controls.Add(Me.FirstID_2)
        Me.Frame1_2.Controls.Add(Me.WinningsFromIdentificalWagers_2)
        Me.Frame1_2.Controls.Add(Me.TypeOfWager_2)
        Me.Frame1_2.Controls.Add(Me.Race_2)
        Me.Frame1_2.Controls.Add(Me.Window_2)
        Me.Frame1_2.Controls.Add(Me.WinnerOfTaxpayerIdentificationNo_2)
        Me.Frame1_2.Controls.Add(Me.Transaction_2)
        Me.Frame1_2.Controls.Add(Me.GrossWinnings_2)
        Me.Frame1_2.Controls.Add(Me.FilerIdentificationNumber_2)
        Me.Frame1_2.Controls.Add(Me.RecipientStreetAddress_2)
        Me.Frame1_2.Controls.Add(Me.RecipientName_2)
        Me.Frame1_2.Controls.Add(Me.RecipientCityStateZipcode_2)
        Me.Frame1_2.Controls.Add(Me.FilerName_2)
        Me.Frame1_2.Controls.Add(Me.FilerTelephone_2)
        Me.Frame1_2.Controls.Add(Me.FilerCityStateZipcode_2)
        Me.Frame1_2.Controls.Add(Me.FilerStreetAddress_2)
        Me.Frame1_2.Controls.Add(Me.Corrected_2)
        Me.Frame1_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame1_2.Location = New System.Drawing.Point(1, 727)
        Me.Frame1_2.Name = "Frame1_2"
        Me.Frame1_2.Size = New System.Drawing.Size(742, 330)
        Me.Frame1_2.TabIndex = 64
        Me.Frame1_2.TabStop = False
        '
        'IDRECIPIENT_2
        '
        Me.IDRECIPIENT_2.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IDRECIPIENT_2.ForeColor = System.Drawing.Color.Blue
        Me.IDRECIPIENT_2.Location = New System.Drawing.Point(688, 39)
        Me.IDRECIPIENT_2.Multiline = True
        Me.IDRECIPIENT_2.Name = "IDRECIPIENT_2"
        Me.IDRECIPIENT_2.ReadOnly = True
        Me.IDRECIPIENT_2.Size = New System.Drawing.Size(17, 18)
        Me.IDRECIPIENT_2.TabIndex = 45
        Me.IDRECIPIENT_2.Visible = False
        '
        'IDFILER_2
        '
        Me.IDFILER_2.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IDFILER_2.ForeColor = System.Drawing.Color.Blue
        Me.IDFILER_2.Location = New System.Drawing.Point(658, 40)
        Me.IDFILER_2.Multiline = True
        Me.IDFILER_2.Name = "IDFILER_2"
        Me.IDFILER_2.ReadOnly = True
        Me.IDFILER_2.Size = New System.Drawing.Size(24, 18)
        Me.IDFILER_2.TabIndex = 46
        Me.IDFILER_2.Visible = False
        '
        'EFILE_2
        '
        Me.EFILE_2.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EFILE_2.ForeColor = System.Drawing.Color.Blue
        Me.EFILE_2.Location = New System.Drawing.Point(633, 40)
        Me.EFILE_2.Multiline = True
        Me.EFILE_2.Name = "EFILE_2"
        Me.EFILE_2.Size = New System.Drawing.Size(19, 18)
        Me.EFILE_2.TabIndex = 43
        Me.EFILE_2.Visible = False
        '
        'IDFORM_2
        '
        Me.IDFORM_2.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IDFORM_2.ForeColor = System.Drawing.Color.Blue
        Me.IDFORM_2.Location = New System.Drawing.Point(711, 40)
        Me.IDFORM_2.Multiline = True
        Me.IDFORM_2.Name = "IDFORM_2"
        Me.IDFORM_2.ReadOnly = True
        Me.IDFORM_2.Size = New System.Drawing.Size(19, 18)
        Me.IDFORM_2.TabIndex = 44
        Me.IDFORM_2.Visible = False
        '
        'Cashier_2
        '
        Me.Cashier_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Cashier_2.BackColor = System.Drawing.Color.Gainsboro
        Me.Cashier_2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Cashier_2.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cashier_2.ForeColor = System.Drawing.Color.Blue
        Me.Cashier_2.Location = New System.Drawing.Point(453, 139)
        Me.Cashier_2.Name = "Cashier_2"
        Me.Cashier_2.Size = New System.Drawing.Size(129, 15)
        Me.Cashier_2.TabIndex = 10
        '
        'DateWon2_2
        '
        Me.DateWon2_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DateWon2_2.BackColor = System.Drawing.Color.Gainsboro
        Me.DateWon2_2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DateWon2_2.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateWon2_2.ForeColor = System.Drawing.Color.Blue
        Me.DateWon2_2.Location = New System.Drawing.Point(534, 75)
        Me.DateWon2_2.MaxLength = 4
        Me.DateWon2_2.Name = "DateWon2_2"
        Me.DateWon2_2.Size = New System.Drawing.Size(48, 15)
        Me.DateWon2_2.TabIndex = 6
        '
        'DateWon1_2
        '
        Me.DateWon1_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DateWon1_2.BackColor = System.Drawing.Color.Gainsboro
        Me.DateWon1_2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DateWon1_2.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateWon1_2.ForeColor = System.Drawing.Color.Blue
        Me.DateWon1_2.Location = New System.Drawing.Point(505, 75)
        Me.DateWon1_2.MaxLength = 2
        Me.DateWon1_2.Name = "DateWon1_2"
        Me.DateWon1_2.Size = New System.Drawing.Size(23, 15)
        Me.DateWon1_2.TabIndex = 5
        '
        'DateWon_2
        '
        Me.DateWon_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DateWon_2.BackColor = System.Drawing.Color.Gainsboro
        Me.DateWon_2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DateWon_2.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateWon_2.ForeColor = System.Drawing.Color.Blue
        Me.DateWon_2.Location = New System.Drawing.Point(458, 75)
        Me.DateWon_2.MaxLength = 2
        Me.DateWon_2.Name = "DateWon_2"
        Me.DateWon_2.Size = New System.Drawing.Size(40, 15)
        Me.DateWon_2.TabIndex = 4
        '
        'TextBox1
        '
        Me.TextBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox1.BackColor = System.Drawing.Color.Gainsboro
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.ForeColor = System.Drawing.Color.Blue
        Me.TextBox1.Location = New System.Drawing.Point(453, 42)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(129, 15)
        Me.TextBox1.TabIndex = 2
        '
        'StatePayerOfStateIdentificationNo_2
        '
        Me.StatePayerOfStateIdentificationNo_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.StatePayerOfStateIdentificationNo_2.BackColor = System.Drawing.Color.Gainsboro
        Me.StatePayerOfStateIdentificationNo_2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.StatePayerOfStateIdentificationNo_2.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StatePayerOfStateIdentificationNo_2.ForeColor = System.Drawing.Color.Blue
        Me.StatePayerOfStateIdentificationNo_2.Location = New System.Drawing.Point(320, 236)
        Me.StatePayerOfStateIdentificationNo_2.Name = "StatePayerOfStateIdentificationNo_2"
        Me.StatePayerOfStateIdentificationNo_2.Size = New System.Drawing.Size(123, 15)
        Me.StatePayerOfStateIdentificationNo_2.TabIndex = 15
        '
        'StateIncomeTaxWithheld_2
        '
        Me.StateIncomeTaxWithheld_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.StateIncomeTaxWithheld_2.BackColor = System.Drawing.Color.Gainsboro
        Me.StateIncomeTaxWithheld_2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.StateIncomeTaxWithheld_2.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StateIncomeTaxWithheld_2.ForeColor = System.Drawing.Color.Blue
        Me.StateIncomeTaxWithheld_2.Location = New System.Drawing.Point(455, 236)
        Me.StateIncomeTaxWithheld_2.Name = "StateIncomeTaxWithheld_2"
        Me.StateIncomeTaxWithheld_2.Size = New System.Drawing.Size(127, 15)
        Me.StateIncomeTaxWithheld_2.TabIndex = 16
        '
        'SecondID_2
        '
        Me.SecondID_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SecondID_2.BackColor = System.Drawing.Color.Gainsboro
        Me.SecondID_2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.SecondID_2.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SecondID_2.ForeColor = System.Drawing.Color.Blue
        Me.SecondID_2.Location = New System.Drawing.Point(453, 204)
        Me.SecondID_2.Name = "SecondID_2"
        Me.SecondID_2.Size = New System.Drawing.Size(129, 15)
        Me.SecondID_2.TabIndex = 14
        '
        'FirstID_2
        '
        Me.FirstID_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FirstID_2.BackColor = System.Drawing.Color.Gainsboro
        Me.FirstID_2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FirstID_2.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FirstID_2.ForeColor = System.Drawing.Color.Blue
        Me.FirstID_2.Location = New System.Drawing.Point(319, 204)
        Me.FirstID_2.Name = "FirstID_2"
        Me.FirstID_2.Size = New System.Drawing.Size(124, 15)
        Me.FirstID_2.TabIndex = 13
        '
        'WinningsFromIdentificalWagers_2
        '
        Me.WinningsFromIdentificalWagers_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.WinningsFromIdentificalWagers_2.BackColor = System.Drawing.Color.Gainsboro
        Me.WinningsFromIdentificalWagers_2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.WinningsFromIdentificalWagers_2.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WinningsFromIdentificalWagers_2.ForeColor = System.Drawing.Color.Blue
        Me.WinningsFromIdentificalWagers_2.Location = New System.Drawing.Point(319, 139)
        Me.WinningsFromIdentificalWagers_2.Name = "WinningsFromIdentificalWagers_2"
        Me.WinningsFromIdentificalWagers_2.Size = New System.Drawing.Size(124, 15)
        Me.WinningsFromIdentificalWagers_2.TabIndex = 9
        '
        'TypeOfWager_2
        '
        Me.TypeOfWager_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TypeOfWager_2.BackColor = System.Drawing.Color.Gainsboro
        Me.TypeOfWager_2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TypeOfWager_2.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TypeOfWager_2.ForeColor = System.Drawing.Color.Blue
        Me.TypeOfWager_2.Location = New System.Drawing.Point(319, 75)
        Me.TypeOfWager_2.Name = "TypeOfWager_2"
        Me.TypeOfWager_2.Size = New System.Drawing.Size(124, 15)
        Me.TypeOfWager_2.TabIndex = 3
        '
        'Race_2
        '
        Me.Race_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Race_2.BackColor = System.Drawing.Color.Gainsboro
        Me.Race_2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Race_2.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Race_2.ForeColor = System.Drawing.Color.Blue
        Me.Race_2.Location = New System.Drawing.Point(453, 107)
        Me.Race_2.Name = "Race_2"
        Me.Race_2.Size = New System.Drawing.Size(129, 15)
        Me.Race_2.TabIndex = 8
        '
        'Window_2
        '
        Me.Window_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Window_2.BackColor = System.Drawing.Color.Gainsboro
        Me.Window_2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Window_2.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Window_2.ForeColor = System.Drawing.Color.Blue
        Me.Window_2.Location = New System.Drawing.Point(453, 172)
        Me.Window_2.Name = "Window_2"
        Me.Window_2.Size = New System.Drawing.Size(129, 15)
        Me.Window_2.TabIndex = 12
        '
        'WinnerOfTaxpayerIdentificationNo_2
        '
        Me.WinnerOfTaxpayerIdentificationNo_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.WinnerOfTaxpayerIdentificationNo_2.BackColor = System.Drawing.Color.Gainsboro
        Me.WinnerOfTaxpayerIdentificationNo_2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.WinnerOfTaxpayerIdentificationNo_2.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WinnerOfTaxpayerIdentificationNo_2.ForeColor = System.Drawing.Color.Blue
        Me.WinnerOfTaxpayerIdentificationNo_2.Location = New System.Drawing.Point(319, 172)
        Me.WinnerOfTaxpayerIdentificationNo_2.Name = "WinnerOfTaxpayerIdentificationNo_2"
        Me.WinnerOfTaxpayerIdentificationNo_2.Size = New System.Drawing.Size(124, 15)
        Me.WinnerOfTaxpayerIdentificationNo_2.TabIndex = 11
        '
        'Transaction_2
        '
        Me.Transaction_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Transaction_2.BackColor = System.Drawing.Color.Gainsboro
        Me.Transaction_2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Transaction_2.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Transaction_2.ForeColor = System.Drawing.Color.Blue
        Me.Transaction_2.Location = New System.Drawing.Point(319, 107)
        Me.Transaction_2.Name = "Transaction_2"
        Me.Transaction_2.Size = New System.Drawing.Size(124, 15)
        Me.Transaction_2.TabIndex = 7
        '
        'GrossWinnings_2
        '
        Me.GrossWinnings_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GrossWinnings_2.BackColor = System.Drawing.Color.Gainsboro
        Me.GrossWinnings_2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.GrossWinnings_2.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GrossWinnings_2.ForeColor = System.Drawing.Color.Blue
        Me.GrossWinnings_2.Location = New System.Drawing.Point(319, 43)
        Me.GrossWinnings_2.Name = "GrossWinnings_2"
        Me.GrossWinnings_2.Size = New System.Drawing.Size(124, 15)
        Me.GrossWinnings_2.TabIndex = 1
        '
        'FilerIdentificationNumber_2
        '
        Me.FilerIdentificationNumber_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FilerIdentificationNumber_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.FilerIdentificationNumber_2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FilerIdentificationNumber_2.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FilerIdentificationNumber_2.ForeColor = System.Drawing.Color.Blue
        Me.FilerIdentificationNumber_2.Location = New System.Drawing.Point(24, 137)
        Me.FilerIdentificationNumber_2.Name = "FilerIdentificationNumber_2"
        Me.FilerIdentificationNumber_2.ReadOnly = True
        Me.FilerIdentificationNumber_2.Size = New System.Drawing.Size(148, 15)
        Me.FilerIdentificationNumber_2.TabIndex = 35
        '
        'RecipientStreetAddress_2
        '
        Me.RecipientStreetAddress_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RecipientStreetAddress_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RecipientStreetAddress_2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RecipientStreetAddress_2.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecipientStreetAddress_2.ForeColor = System.Drawing.Color.Blue
        Me.RecipientStreetAddress_2.Location = New System.Drawing.Point(22, 204)
        Me.RecipientStreetAddress_2.Name = "RecipientStreetAddress_2"
        Me.RecipientStreetAddress_2.ReadOnly = True
        Me.RecipientStreetAddress_2.Size = New System.Drawing.Size(283, 15)
        Me.RecipientStreetAddress_2.TabIndex = 39
        '
        'RecipientName_2
        '
        Me.RecipientName_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RecipientName_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RecipientName_2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RecipientName_2.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecipientName_2.ForeColor = System.Drawing.Color.Blue
        Me.RecipientName_2.Location = New System.Drawing.Point(22, 170)
        Me.RecipientName_2.Name = "RecipientName_2"
        Me.RecipientName_2.ReadOnly = True
        Me.RecipientName_2.Size = New System.Drawing.Size(283, 15)
        Me.RecipientName_2.TabIndex = 37
        '
        'RecipientCityStateZipcode_2
        '
        Me.RecipientCityStateZipcode_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RecipientCityStateZipcode_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RecipientCityStateZipcode_2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RecipientCityStateZipcode_2.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecipientCityStateZipcode_2.ForeColor = System.Drawing.Color.Blue
        Me.RecipientCityStateZipcode_2.Location = New System.Drawing.Point(23, 236)
        Me.RecipientCityStateZipcode_2.Name = "RecipientCityStateZipcode_2"
        Me.RecipientCityStateZipcode_2.ReadOnly = True
        Me.RecipientCityStateZipcode_2.Size = New System.Drawing.Size(282, 15)
        Me.RecipientCityStateZipcode_2.TabIndex = 40
        '
        'FilerName_2
        '
        Me.FilerName_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FilerName_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.FilerName_2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FilerName_2.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FilerName_2.ForeColor = System.Drawing.Color.Blue
        Me.FilerName_2.Location = New System.Drawing.Point(20, 40)
        Me.FilerName_2.Name = "FilerName_2"
        Me.FilerName_2.ReadOnly = True
        Me.FilerName_2.Size = New System.Drawing.Size(283, 15)
        Me.FilerName_2.TabIndex = 30
        '
        'FilerTelephone_2
        '
        Me.FilerTelephone_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FilerTelephone_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.FilerTelephone_2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FilerTelephone_2.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FilerTelephone_2.ForeColor = System.Drawing.Color.Blue
        Me.FilerTelephone_2.Location = New System.Drawing.Point(180, 137)
        Me.FilerTelephone_2.Name = "FilerTelephone_2"
        Me.FilerTelephone_2.ReadOnly = True
        Me.FilerTelephone_2.Size = New System.Drawing.Size(122, 15)
        Me.FilerTelephone_2.TabIndex = 34
        '
        'FilerCityStateZipcode_2
        '
        Me.FilerCityStateZipcode_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FilerCityStateZipcode_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.FilerCityStateZipcode_2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FilerCityStateZipcode_2.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FilerCityStateZipcode_2.ForeColor = System.Drawing.Color.Blue
        Me.FilerCityStateZipcode_2.Location = New System.Drawing.Point(20, 106)
        Me.FilerCityStateZipcode_2.Name = "FilerCityStateZipcode_2"
        Me.FilerCityStateZipcode_2.ReadOnly = True
        Me.FilerCityStateZipcode_2.Size = New System.Drawing.Size(282, 15)
        Me.FilerCityStateZipcode_2.TabIndex = 33
        '
        'FilerStreetAddress_2
        '
        Me.FilerStreetAddress_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FilerStreetAddress_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.FilerStreetAddress_2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FilerStreetAddress_2.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FilerStreetAddress_2.ForeColor = System.Drawing.Color.Blue
        Me.FilerStreetAddress_2.Location = New System.Drawing.Point(20, 74)
        Me.FilerStreetAddress_2.Name = "FilerStreetAddress_2"
        Me.FilerStreetAddress_2.ReadOnly = True
        Me.FilerStreetAddress_2.Size = New System.Drawing.Size(283, 15)
        Me.FilerStreetAddress_2.TabIndex = 31
        '
        'Corrected_2
        '
        Me.Corrected_2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Corrected_2.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Corrected_2.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Corrected_2.ForeColor = System.Drawing.Color.Blue
        Me.Corrected_2.Location = New System.Drawing.Point(276, 7)
        Me.Corrected_2.MaxLength = 1
        Me.Corrected_2.Multiline = True
        Me.Corrected_2.Name = "Corrected_2"
        Me.Corrected_2.Size = New System.Drawing.Size(20, 18)
        Me.Corrected_2.TabIndex = 0
        Me.Corrected_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'FrmW2G
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ClientSize = New System.Drawing.Size(743, 402)
        Me.Controls.Add(Me.Frame1_2)
        Me.Controls.Add(Me.closeform)
        Me.Controls.Add(Me.Reset)
        Me.Controls.Add(Me.Save)
        Me.Controls.Add(Me.Frame1_1)
        Me.Controls.Add(Me.bt_close)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Frame1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "FrmW2G"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "FrmW2G"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Frame1.ResumeLayout(False)
        Me.Frame1.PerformLayout()
        Me.Frame1_1.ResumeLayout(False)
        Me.Frame1_1.PerformLayout()
        Me.Frame1_2.ResumeLayout(False)
        Me.Frame1_2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents closeform As System.Windows.Forms.Button
    Friend WithEvents Reset As System.Windows.Forms.Button
    Friend WithEvents Save As System.Windows.Forms.Button
    Friend WithEvents Frame1 As System.Windows.Forms.GroupBox
    Friend WithEvents bt_close As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents FilerIdentificationNumber As System.Windows.Forms.TextBox
    Friend WithEvents RecipientStreetAddress As System.Windows.Forms.TextBox
    Friend WithEvents RecipientName As System.Windows.Forms.TextBox
    Friend WithEvents RecipientCityStateZipcode As System.Windows.Forms.TextBox
    Friend WithEvents FilerName As System.Windows.Forms.TextBox
    Friend WithEvents FilerTelephone As System.Windows.Forms.TextBox
    Friend WithEvents FilerCityStateZipcode As System.Windows.Forms.TextBox
    Friend WithEvents FilerStreetAddress As System.Windows.Forms.TextBox
    Friend WithEvents Corrected As System.Windows.Forms.TextBox
    Friend WithEvents Cashier As System.Windows.Forms.TextBox
    Friend WithEvents DateWon2 As System.Windows.Forms.TextBox
    Friend WithEvents DateWon1 As System.Windows.Forms.TextBox
    Friend WithEvents DateWon As System.Windows.Forms.TextBox
    Friend WithEvents FederalIncomeTaxWithheld As System.Windows.Forms.TextBox
    Friend WithEvents StatePayerOfStateIdentificationNo As System.Windows.Forms.TextBox
    Friend WithEvents StateIncomeTaxWithheld As System.Windows.Forms.TextBox
    Friend WithEvents SecondID As System.Windows.Forms.TextBox
    Friend WithEvents FirstID As System.Windows.Forms.TextBox
    Friend WithEvents WinningsFromIdentificalWagers As System.Windows.Forms.TextBox
    Friend WithEvents TypeOfWager As System.Windows.Forms.TextBox
    Friend WithEvents Race As System.Windows.Forms.TextBox
    Friend WithEvents Window As System.Windows.Forms.TextBox
    Friend WithEvents WinnerOfTaxpayerIdentificationNo As System.Windows.Forms.TextBox
    Friend WithEvents Transaction As System.Windows.Forms.TextBox
    Friend WithEvents GrossWinnings As System.Windows.Forms.TextBox
    Friend WithEvents IDRECIPIENT As System.Windows.Forms.TextBox
    Friend WithEvents IDFILER As System.Windows.Forms.TextBox
    Friend WithEvents EFILE As System.Windows.Forms.TextBox
    Friend WithEvents IDFORM As System.Windows.Forms.TextBox
    Friend WithEvents Frame1_1 As System.Windows.Forms.GroupBox
    Friend WithEvents IDRECIPIENT_1 As System.Windows.Forms.TextBox
    Friend WithEvents IDFILER_1 As System.Windows.Forms.TextBox
    Friend WithEvents EFILE_1 As System.Windows.Forms.TextBox
    Friend WithEvents IDFORM_1 As System.Windows.Forms.TextBox
    Friend WithEvents Cashier_1 As System.Windows.Forms.TextBox
    Friend WithEvents DateWon2_1 As System.Windows.Forms.TextBox
    Friend WithEvents DateWon1_1 As System.Windows.Forms.TextBox
    Friend WithEvents DateWon_1 As System.Windows.Forms.TextBox
    Friend WithEvents FederalIncomeTaxWithheld_1 As System.Windows.Forms.TextBox
    Friend WithEvents StatePayerOfStateIdentificationNo_1 As System.Windows.Forms.TextBox
    Friend WithEvents StateIncomeTaxWithheld_1 As System.Windows.Forms.TextBox
    Friend WithEvents SecondID_1 As System.Windows.Forms.TextBox
    Friend WithEvents FirstID_1 As System.Windows.Forms.TextBox
    Friend WithEvents WinningsFromIdentificalWagers_1 As System.Windows.Forms.TextBox
    Friend WithEvents TypeOfWager_1 As System.Windows.Forms.TextBox
    Friend WithEvents Race_1 As System.Windows.Forms.TextBox
    Friend WithEvents Window_1 As System.Windows.Forms.TextBox
    Friend WithEvents WinnerOfTaxpayerIdentificationNo_1 As System.Windows.Forms.TextBox
    Friend WithEvents Transaction_1 As System.Windows.Forms.TextBox
    Friend WithEvents GrossWinnings_1 As System.Windows.Forms.TextBox
    Friend WithEvents FilerIdentificationNumber_1 As System.Windows.Forms.TextBox
    Friend WithEvents RecipientStreetAddress_1 As System.Windows.Forms.TextBox
    Friend WithEvents RecipientName_1 As System.Windows.Forms.TextBox
    Friend WithEvents RecipientCityStateZipcode_1 As System.Windows.Forms.TextBox
    Friend WithEvents FilerName_1 As System.Windows.Forms.TextBox
    Friend WithEvents FilerTelephone_1 As System.Windows.Forms.TextBox
    Friend WithEvents FilerCityStateZipcode_1 As System.Windows.Forms.TextBox
    Friend WithEvents FilerStreetAddress_1 As System.Windows.Forms.TextBox
    Friend WithEvents Corrected_1 As System.Windows.Forms.TextBox
    Friend WithEvents Frame1_2 As System.Windows.Forms.GroupBox
    Friend WithEvents IDRECIPIENT_2 As System.Windows.Forms.TextBox
    Friend WithEvents IDFILER_2 As System.Windows.Forms.TextBox
    Friend WithEvents EFILE_2 As System.Windows.Forms.TextBox
    Friend WithEvents IDFORM_2 As System.Windows.Forms.TextBox
    Friend WithEvents Cashier_2 As System.Windows.Forms.TextBox
    Friend WithEvents DateWon2_2 As System.Windows.Forms.TextBox
    Friend WithEvents DateWon1_2 As System.Windows.Forms.TextBox
    Friend WithEvents DateWon_2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents StatePayerOfStateIdentificationNo_2 As System.Windows.Forms.TextBox
    Friend WithEvents StateIncomeTaxWithheld_2 As System.Windows.Forms.TextBox
    Friend WithEvents SecondID_2 As System.Windows.Forms.TextBox
    Friend WithEvents FirstID_2 As System.Windows.Forms.TextBox
    Friend WithEvents WinningsFromIdentificalWagers_2 As System.Windows.Forms.TextBox
    Friend WithEvents TypeOfWager_2 As System.Windows.Forms.TextBox
    Friend WithEvents Race_2 As System.Windows.Forms.TextBox
    Friend WithEvents Window_2 As System.Windows.Forms.TextBox
    Friend WithEvents WinnerOfTaxpayerIdentificationNo_2 As System.Windows.Forms.TextBox
    Friend WithEvents Transaction_2 As System.Windows.Forms.TextBox
    Friend WithEvents GrossWinnings_2 As System.Windows.Forms.TextBox
    Friend WithEvents FilerIdentificationNumber_2 As System.Windows.Forms.TextBox
    Friend WithEvents RecipientStreetAddress_2 As System.Windows.Forms.TextBox
    Friend WithEvents RecipientName_2 As System.Windows.Forms.TextBox
    Friend WithEvents RecipientCityStateZipcode_2 As System.Windows.Forms.TextBox
    Friend WithEvents FilerName_2 As System.Windows.Forms.TextBox
    Friend WithEvents FilerTelephone_2 As System.Windows.Forms.TextBox
    Friend WithEvents FilerCityStateZipcode_2 As System.Windows.Forms.TextBox
    Friend WithEvents FilerStreetAddress_2 As System.Windows.Forms.TextBox
    Friend WithEvents Corrected_2 As System.Windows.Forms.TextBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents LabelCurrentYear As Label
End Class
