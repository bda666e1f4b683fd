Partial Class Frm1096
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Frm1096))
        Me.bt_close = New System.Windows.Forms.Button
        Me.Frame1 = New System.Windows.Forms.GroupBox
        Me.LabelCurrentYear = New System.Windows.Forms.Label
        Me.C1099MISC = New System.Windows.Forms.TextBox
        Me.recalculate = New System.Windows.Forms.Button
        Me.closeform = New System.Windows.Forms.Button
        Me.C5498SA = New System.Windows.Forms.TextBox
        Me.C5498ESA = New System.Windows.Forms.TextBox
        Me.Reset = New System.Windows.Forms.Button
        Me.C5498 = New System.Windows.Forms.TextBox
        Me.Save = New System.Windows.Forms.Button
        Me.Signature = New System.Windows.Forms.TextBox
        Me.C3922 = New System.Windows.Forms.TextBox
        Me.C3921 = New System.Windows.Forms.TextBox
        Me.C1099SA = New System.Windows.Forms.TextBox
        Me.C1099S = New System.Windows.Forms.TextBox
        Me.C1099R = New System.Windows.Forms.TextBox
        Me.C1099Q = New System.Windows.Forms.TextBox
        Me.C1099PATR = New System.Windows.Forms.TextBox
        Me.C1099OID = New System.Windows.Forms.TextBox
        Me.IsThisYourFinalReturn = New System.Windows.Forms.TextBox
        Me.C1099LTC = New System.Windows.Forms.TextBox
        Me.C1099INT = New System.Windows.Forms.TextBox
        Me.C1099H = New System.Windows.Forms.TextBox
        Me.C1099G = New System.Windows.Forms.TextBox
        Me.C1099DIV = New System.Windows.Forms.TextBox
        Me.C1099CAP = New System.Windows.Forms.TextBox
        Me.C1099C = New System.Windows.Forms.TextBox
        Me.C1099B = New System.Windows.Forms.TextBox
        Me.C1099A = New System.Windows.Forms.TextBox
        Me.C1098T = New System.Windows.Forms.TextBox
        Me.C1098E = New System.Windows.Forms.TextBox
        Me.C1098C = New System.Windows.Forms.TextBox
        Me.C1098 = New System.Windows.Forms.TextBox
        Me.CW2G = New System.Windows.Forms.TextBox
        Me.IDRECIPIENT = New System.Windows.Forms.TextBox
        Me.IDFILER = New System.Windows.Forms.TextBox
        Me.EFILE = New System.Windows.Forms.TextBox
        Me.IDFORM = New System.Windows.Forms.TextBox
        Me.DateOfPrepare = New System.Windows.Forms.TextBox
        Me.Title = New System.Windows.Forms.TextBox
        Me.FilerIdentificationNumber = New System.Windows.Forms.TextBox
        Me.FilerSocialSecurityNumber = New System.Windows.Forms.TextBox
        Me.FilerName = New System.Windows.Forms.TextBox
        Me.FilerEmail = New System.Windows.Forms.TextBox
        Me.FilerNameOfPersonToContact = New System.Windows.Forms.TextBox
        Me.TotalNumberOfForms = New System.Windows.Forms.TextBox
        Me.TotalAmounReportedWithThisForm1096 = New System.Windows.Forms.TextBox
        Me.FederalIncomeTaxWithheld = New System.Windows.Forms.TextBox
        Me.FilerStreetAddress1 = New System.Windows.Forms.TextBox
        Me.FilerStreetAddress = New System.Windows.Forms.TextBox
        Me.FilerFax = New System.Windows.Forms.TextBox
        Me.FilerTelephone = New System.Windows.Forms.TextBox
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.FilerCityStateZipcode = New System.Windows.Forms.TextBox
        Me.Frame1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'bt_close
        '
        Me.bt_close.BackColor = System.Drawing.Color.Transparent
        Me.bt_close.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.bt_close.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.bt_close.ForeColor = System.Drawing.Color.Transparent
        Me.bt_close.Image = CType(resources.GetObject("bt_close.Image"), System.Drawing.Image)
        Me.bt_close.Location = New System.Drawing.Point(719, 0)
        Me.bt_close.Name = "bt_close"
        Me.bt_close.Size = New System.Drawing.Size(29, 27)
        Me.bt_close.TabIndex = 68
        Me.bt_close.UseVisualStyleBackColor = False
        '
        'Frame1
        '
        Me.Frame1.BackgroundImage = CType(resources.GetObject("Frame1.BackgroundImage"), System.Drawing.Image)
        Me.Frame1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Frame1.Controls.Add(Me.LabelCurrentYear)
        Me.Frame1.Controls.Add(Me.C1099MISC)
        Me.Frame1.Controls.Add(Me.recalculate)
        Me.Frame1.Controls.Add(Me.closeform)
        Me.Frame1.Controls.Add(Me.C5498SA)
        Me.Frame1.Controls.Add(Me.C5498ESA)
        Me.Frame1.Controls.Add(Me.Reset)
        Me.Frame1.Controls.Add(Me.C5498)
        Me.Frame1.Controls.Add(Me.Save)
        Me.Frame1.Controls.Add(Me.Signature)
        Me.Frame1.Controls.Add(Me.C3922)
        Me.Frame1.Controls.Add(Me.C3921)
        Me.Frame1.Controls.Add(Me.C1099SA)
        Me.Frame1.Controls.Add(Me.C1099S)
        Me.Frame1.Controls.Add(Me.C1099R)
        Me.Frame1.Controls.Add(Me.C1099Q)
        Me.Frame1.Controls.Add(Me.C1099PATR)
        Me.Frame1.Controls.Add(Me.C1099OID)
        Me.Frame1.Controls.Add(Me.IsThisYourFinalReturn)
        Me.Frame1.Controls.Add(Me.C1099LTC)
        Me.Frame1.Controls.Add(Me.C1099INT)
        Me.Frame1.Controls.Add(Me.C1099H)
        Me.Frame1.Controls.Add(Me.C1099G)
        Me.Frame1.Controls.Add(Me.C1099DIV)
        Me.Frame1.Controls.Add(Me.C1099CAP)
        Me.Frame1.Controls.Add(Me.C1099C)
        Me.Frame1.Controls.Add(Me.C1099B)
        Me.Frame1.Controls.Add(Me.C1099A)
        Me.Frame1.Controls.Add(Me.C1098T)
        Me.Frame1.Controls.Add(Me.C1098E)
        Me.Frame1.Controls.Add(Me.C1098C)
        Me.Frame1.Controls.Add(Me.C1098)
        Me.Frame1.Controls.Add(Me.CW2G)
        Me.Frame1.Controls.Add(Me.IDRECIPIENT)
        Me.Frame1.Controls.Add(Me.IDFILER)
        Me.Frame1.Controls.Add(Me.EFILE)
        Me.Frame1.Controls.Add(Me.IDFORM)
        Me.Frame1.Controls.Add(Me.DateOfPrepare)
        Me.Frame1.Controls.Add(Me.Title)
        Me.Frame1.Controls.Add(Me.FilerIdentificationNumber)
        Me.Frame1.Controls.Add(Me.FilerSocialSecurityNumber)
        Me.Frame1.Controls.Add(Me.FilerName)
        Me.Frame1.Controls.Add(Me.FilerEmail)
        Me.Frame1.Controls.Add(Me.FilerNameOfPersonToContact)
        Me.Frame1.Controls.Add(Me.TotalNumberOfForms)
        Me.Frame1.Controls.Add(Me.TotalAmounReportedWithThisForm1096)
        Me.Frame1.Controls.Add(Me.FederalIncomeTaxWithheld)
        Me.Frame1.Controls.Add(Me.FilerCityStateZipcode)
        Me.Frame1.Controls.Add(Me.FilerStreetAddress1)
        Me.Frame1.Controls.Add(Me.FilerStreetAddress)
        Me.Frame1.Controls.Add(Me.FilerFax)
        Me.Frame1.Controls.Add(Me.FilerTelephone)
        Me.Frame1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame1.Location = New System.Drawing.Point(0, 17)
        Me.Frame1.Name = "Frame1"
        Me.Frame1.Size = New System.Drawing.Size(749, 553)
        Me.Frame1.TabIndex = 0
        Me.Frame1.TabStop = False
        '
        'LabelCurrentYear
        '
        Me.LabelCurrentYear.AutoSize = True
        Me.LabelCurrentYear.BackColor = System.Drawing.Color.Transparent
        Me.LabelCurrentYear.Font = New System.Drawing.Font("Times New Roman", 25.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCurrentYear.ForeColor = System.Drawing.Color.Crimson
        Me.LabelCurrentYear.Location = New System.Drawing.Point(649, 42)
        Me.LabelCurrentYear.Name = "LabelCurrentYear"
        Me.LabelCurrentYear.Size = New System.Drawing.Size(85, 38)
        Me.LabelCurrentYear.TabIndex = 48
        Me.LabelCurrentYear.Text = "2010"
        '
        'C1099MISC
        '
        Me.C1099MISC.BackColor = System.Drawing.Color.White
        Me.C1099MISC.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.C1099MISC.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C1099MISC.ForeColor = System.Drawing.Color.Blue
        Me.C1099MISC.Location = New System.Drawing.Point(30, 439)
        Me.C1099MISC.MaxLength = 1
        Me.C1099MISC.Name = "C1099MISC"
        Me.C1099MISC.Size = New System.Drawing.Size(18, 20)
        Me.C1099MISC.TabIndex = 29
        Me.C1099MISC.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'recalculate
        '
        Me.recalculate.BackColor = System.Drawing.Color.White
        Me.recalculate.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.recalculate.FlatAppearance.BorderColor = System.Drawing.Color.WhiteSmoke
        Me.recalculate.FlatAppearance.BorderSize = 0
        Me.recalculate.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.recalculate.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.recalculate.ForeColor = System.Drawing.Color.Transparent
        Me.recalculate.Image = CType(resources.GetObject("recalculate.Image"), System.Drawing.Image)
        Me.recalculate.Location = New System.Drawing.Point(413, 508)
        Me.recalculate.Name = "recalculate"
        Me.recalculate.Size = New System.Drawing.Size(115, 32)
        Me.recalculate.TabIndex = 3
        Me.recalculate.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.recalculate.UseVisualStyleBackColor = False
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
        Me.closeform.Location = New System.Drawing.Point(558, 508)
        Me.closeform.Name = "closeform"
        Me.closeform.Size = New System.Drawing.Size(79, 32)
        Me.closeform.TabIndex = 4
        Me.closeform.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.closeform.UseVisualStyleBackColor = False
        '
        'C5498SA
        '
        Me.C5498SA.BackColor = System.Drawing.Color.White
        Me.C5498SA.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.C5498SA.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C5498SA.ForeColor = System.Drawing.Color.Blue
        Me.C5498SA.Location = New System.Drawing.Point(600, 439)
        Me.C5498SA.MaxLength = 1
        Me.C5498SA.Name = "C5498SA"
        Me.C5498SA.Size = New System.Drawing.Size(18, 20)
        Me.C5498SA.TabIndex = 40
        Me.C5498SA.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'C5498ESA
        '
        Me.C5498ESA.BackColor = System.Drawing.Color.White
        Me.C5498ESA.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.C5498ESA.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C5498ESA.ForeColor = System.Drawing.Color.Blue
        Me.C5498ESA.Location = New System.Drawing.Point(547, 439)
        Me.C5498ESA.MaxLength = 1
        Me.C5498ESA.Name = "C5498ESA"
        Me.C5498ESA.Size = New System.Drawing.Size(18, 20)
        Me.C5498ESA.TabIndex = 39
        Me.C5498ESA.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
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
        Me.Reset.Location = New System.Drawing.Point(274, 508)
        Me.Reset.Name = "Reset"
        Me.Reset.Size = New System.Drawing.Size(79, 32)
        Me.Reset.TabIndex = 2
        Me.Reset.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Reset.UseVisualStyleBackColor = False
        '
        'C5498
        '
        Me.C5498.BackColor = System.Drawing.Color.White
        Me.C5498.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.C5498.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C5498.ForeColor = System.Drawing.Color.Blue
        Me.C5498.Location = New System.Drawing.Point(497, 439)
        Me.C5498.MaxLength = 1
        Me.C5498.Name = "C5498"
        Me.C5498.Size = New System.Drawing.Size(18, 20)
        Me.C5498.TabIndex = 38
        Me.C5498.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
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
        Me.Save.Location = New System.Drawing.Point(137, 508)
        Me.Save.Name = "Save"
        Me.Save.Size = New System.Drawing.Size(79, 32)
        Me.Save.TabIndex = 1
        Me.Save.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Save.UseVisualStyleBackColor = False
        '
        'Signature
        '
        Me.Signature.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Signature.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Signature.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Signature.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Signature.ForeColor = System.Drawing.Color.Blue
        Me.Signature.Location = New System.Drawing.Point(110, 480)
        Me.Signature.Name = "Signature"
        Me.Signature.Size = New System.Drawing.Size(215, 15)
        Me.Signature.TabIndex = 41
        '
        'C3922
        '
        Me.C3922.BackColor = System.Drawing.Color.White
        Me.C3922.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.C3922.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C3922.ForeColor = System.Drawing.Color.Blue
        Me.C3922.Location = New System.Drawing.Point(443, 439)
        Me.C3922.MaxLength = 1
        Me.C3922.Name = "C3922"
        Me.C3922.Size = New System.Drawing.Size(18, 20)
        Me.C3922.TabIndex = 37
        Me.C3922.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'C3921
        '
        Me.C3921.BackColor = System.Drawing.Color.White
        Me.C3921.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.C3921.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C3921.ForeColor = System.Drawing.Color.Blue
        Me.C3921.Location = New System.Drawing.Point(392, 439)
        Me.C3921.MaxLength = 1
        Me.C3921.Name = "C3921"
        Me.C3921.Size = New System.Drawing.Size(18, 20)
        Me.C3921.TabIndex = 36
        Me.C3921.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'C1099SA
        '
        Me.C1099SA.BackColor = System.Drawing.Color.White
        Me.C1099SA.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.C1099SA.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C1099SA.ForeColor = System.Drawing.Color.Blue
        Me.C1099SA.Location = New System.Drawing.Point(341, 439)
        Me.C1099SA.MaxLength = 1
        Me.C1099SA.Name = "C1099SA"
        Me.C1099SA.Size = New System.Drawing.Size(18, 20)
        Me.C1099SA.TabIndex = 35
        Me.C1099SA.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'C1099S
        '
        Me.C1099S.BackColor = System.Drawing.Color.White
        Me.C1099S.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.C1099S.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C1099S.ForeColor = System.Drawing.Color.Blue
        Me.C1099S.Location = New System.Drawing.Point(290, 439)
        Me.C1099S.MaxLength = 1
        Me.C1099S.Name = "C1099S"
        Me.C1099S.Size = New System.Drawing.Size(18, 20)
        Me.C1099S.TabIndex = 34
        Me.C1099S.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'C1099R
        '
        Me.C1099R.BackColor = System.Drawing.Color.White
        Me.C1099R.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.C1099R.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C1099R.ForeColor = System.Drawing.Color.Blue
        Me.C1099R.Location = New System.Drawing.Point(237, 439)
        Me.C1099R.MaxLength = 1
        Me.C1099R.Name = "C1099R"
        Me.C1099R.Size = New System.Drawing.Size(18, 20)
        Me.C1099R.TabIndex = 33
        Me.C1099R.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'C1099Q
        '
        Me.C1099Q.BackColor = System.Drawing.Color.White
        Me.C1099Q.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.C1099Q.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C1099Q.ForeColor = System.Drawing.Color.Blue
        Me.C1099Q.Location = New System.Drawing.Point(186, 439)
        Me.C1099Q.MaxLength = 1
        Me.C1099Q.Name = "C1099Q"
        Me.C1099Q.Size = New System.Drawing.Size(18, 20)
        Me.C1099Q.TabIndex = 32
        Me.C1099Q.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'C1099PATR
        '
        Me.C1099PATR.BackColor = System.Drawing.Color.White
        Me.C1099PATR.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.C1099PATR.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C1099PATR.ForeColor = System.Drawing.Color.Blue
        Me.C1099PATR.Location = New System.Drawing.Point(133, 439)
        Me.C1099PATR.MaxLength = 1
        Me.C1099PATR.Name = "C1099PATR"
        Me.C1099PATR.Size = New System.Drawing.Size(18, 20)
        Me.C1099PATR.TabIndex = 31
        Me.C1099PATR.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'C1099OID
        '
        Me.C1099OID.BackColor = System.Drawing.Color.White
        Me.C1099OID.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.C1099OID.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C1099OID.ForeColor = System.Drawing.Color.Blue
        Me.C1099OID.Location = New System.Drawing.Point(81, 439)
        Me.C1099OID.MaxLength = 1
        Me.C1099OID.Name = "C1099OID"
        Me.C1099OID.Size = New System.Drawing.Size(18, 20)
        Me.C1099OID.TabIndex = 30
        Me.C1099OID.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'IsThisYourFinalReturn
        '
        Me.IsThisYourFinalReturn.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.IsThisYourFinalReturn.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.IsThisYourFinalReturn.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IsThisYourFinalReturn.ForeColor = System.Drawing.Color.Blue
        Me.IsThisYourFinalReturn.Location = New System.Drawing.Point(693, 324)
        Me.IsThisYourFinalReturn.MaxLength = 1
        Me.IsThisYourFinalReturn.Name = "IsThisYourFinalReturn"
        Me.IsThisYourFinalReturn.Size = New System.Drawing.Size(21, 13)
        Me.IsThisYourFinalReturn.TabIndex = 14
        Me.IsThisYourFinalReturn.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'C1099LTC
        '
        Me.C1099LTC.BackColor = System.Drawing.Color.White
        Me.C1099LTC.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.C1099LTC.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C1099LTC.ForeColor = System.Drawing.Color.Blue
        Me.C1099LTC.Location = New System.Drawing.Point(703, 371)
        Me.C1099LTC.MaxLength = 1
        Me.C1099LTC.Name = "C1099LTC"
        Me.C1099LTC.Size = New System.Drawing.Size(18, 20)
        Me.C1099LTC.TabIndex = 28
        Me.C1099LTC.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'C1099INT
        '
        Me.C1099INT.BackColor = System.Drawing.Color.White
        Me.C1099INT.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.C1099INT.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C1099INT.ForeColor = System.Drawing.Color.Blue
        Me.C1099INT.Location = New System.Drawing.Point(649, 371)
        Me.C1099INT.MaxLength = 1
        Me.C1099INT.Name = "C1099INT"
        Me.C1099INT.Size = New System.Drawing.Size(18, 20)
        Me.C1099INT.TabIndex = 27
        Me.C1099INT.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'C1099H
        '
        Me.C1099H.BackColor = System.Drawing.Color.White
        Me.C1099H.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.C1099H.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C1099H.ForeColor = System.Drawing.Color.Blue
        Me.C1099H.Location = New System.Drawing.Point(600, 371)
        Me.C1099H.MaxLength = 1
        Me.C1099H.Name = "C1099H"
        Me.C1099H.Size = New System.Drawing.Size(18, 20)
        Me.C1099H.TabIndex = 26
        Me.C1099H.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'C1099G
        '
        Me.C1099G.BackColor = System.Drawing.Color.White
        Me.C1099G.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.C1099G.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C1099G.ForeColor = System.Drawing.Color.Blue
        Me.C1099G.Location = New System.Drawing.Point(547, 371)
        Me.C1099G.MaxLength = 1
        Me.C1099G.Name = "C1099G"
        Me.C1099G.Size = New System.Drawing.Size(18, 20)
        Me.C1099G.TabIndex = 25
        Me.C1099G.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'C1099DIV
        '
        Me.C1099DIV.BackColor = System.Drawing.Color.White
        Me.C1099DIV.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.C1099DIV.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C1099DIV.ForeColor = System.Drawing.Color.Blue
        Me.C1099DIV.Location = New System.Drawing.Point(497, 370)
        Me.C1099DIV.MaxLength = 1
        Me.C1099DIV.Name = "C1099DIV"
        Me.C1099DIV.Size = New System.Drawing.Size(18, 20)
        Me.C1099DIV.TabIndex = 24
        Me.C1099DIV.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'C1099CAP
        '
        Me.C1099CAP.BackColor = System.Drawing.Color.White
        Me.C1099CAP.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.C1099CAP.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C1099CAP.ForeColor = System.Drawing.Color.Blue
        Me.C1099CAP.Location = New System.Drawing.Point(446, 371)
        Me.C1099CAP.MaxLength = 1
        Me.C1099CAP.Name = "C1099CAP"
        Me.C1099CAP.Size = New System.Drawing.Size(18, 20)
        Me.C1099CAP.TabIndex = 23
        Me.C1099CAP.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'C1099C
        '
        Me.C1099C.BackColor = System.Drawing.Color.White
        Me.C1099C.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.C1099C.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C1099C.ForeColor = System.Drawing.Color.Blue
        Me.C1099C.Location = New System.Drawing.Point(392, 371)
        Me.C1099C.MaxLength = 1
        Me.C1099C.Name = "C1099C"
        Me.C1099C.Size = New System.Drawing.Size(18, 20)
        Me.C1099C.TabIndex = 22
        Me.C1099C.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'C1099B
        '
        Me.C1099B.BackColor = System.Drawing.Color.White
        Me.C1099B.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.C1099B.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C1099B.ForeColor = System.Drawing.Color.Blue
        Me.C1099B.Location = New System.Drawing.Point(341, 371)
        Me.C1099B.MaxLength = 1
        Me.C1099B.Name = "C1099B"
        Me.C1099B.Size = New System.Drawing.Size(18, 20)
        Me.C1099B.TabIndex = 21
        Me.C1099B.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'C1099A
        '
        Me.C1099A.BackColor = System.Drawing.Color.White
        Me.C1099A.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.C1099A.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C1099A.ForeColor = System.Drawing.Color.Blue
        Me.C1099A.Location = New System.Drawing.Point(290, 371)
        Me.C1099A.MaxLength = 1
        Me.C1099A.Name = "C1099A"
        Me.C1099A.Size = New System.Drawing.Size(18, 20)
        Me.C1099A.TabIndex = 20
        Me.C1099A.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'C1098T
        '
        Me.C1098T.BackColor = System.Drawing.Color.White
        Me.C1098T.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.C1098T.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C1098T.ForeColor = System.Drawing.Color.Blue
        Me.C1098T.Location = New System.Drawing.Point(237, 371)
        Me.C1098T.MaxLength = 1
        Me.C1098T.Name = "C1098T"
        Me.C1098T.Size = New System.Drawing.Size(18, 20)
        Me.C1098T.TabIndex = 19
        Me.C1098T.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'C1098E
        '
        Me.C1098E.BackColor = System.Drawing.Color.White
        Me.C1098E.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.C1098E.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C1098E.ForeColor = System.Drawing.Color.Blue
        Me.C1098E.Location = New System.Drawing.Point(186, 371)
        Me.C1098E.MaxLength = 1
        Me.C1098E.Name = "C1098E"
        Me.C1098E.Size = New System.Drawing.Size(18, 20)
        Me.C1098E.TabIndex = 18
        Me.C1098E.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'C1098C
        '
        Me.C1098C.BackColor = System.Drawing.Color.White
        Me.C1098C.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.C1098C.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C1098C.ForeColor = System.Drawing.Color.Blue
        Me.C1098C.Location = New System.Drawing.Point(133, 371)
        Me.C1098C.MaxLength = 1
        Me.C1098C.Name = "C1098C"
        Me.C1098C.Size = New System.Drawing.Size(18, 20)
        Me.C1098C.TabIndex = 17
        Me.C1098C.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'C1098
        '
        Me.C1098.BackColor = System.Drawing.Color.White
        Me.C1098.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.C1098.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C1098.ForeColor = System.Drawing.Color.Blue
        Me.C1098.Location = New System.Drawing.Point(80, 371)
        Me.C1098.MaxLength = 1
        Me.C1098.Name = "C1098"
        Me.C1098.Size = New System.Drawing.Size(18, 20)
        Me.C1098.TabIndex = 16
        Me.C1098.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CW2G
        '
        Me.CW2G.BackColor = System.Drawing.Color.White
        Me.CW2G.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CW2G.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CW2G.ForeColor = System.Drawing.Color.Blue
        Me.CW2G.Location = New System.Drawing.Point(29, 370)
        Me.CW2G.MaxLength = 1
        Me.CW2G.Name = "CW2G"
        Me.CW2G.Size = New System.Drawing.Size(18, 21)
        Me.CW2G.TabIndex = 15
        Me.CW2G.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'IDRECIPIENT
        '
        Me.IDRECIPIENT.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IDRECIPIENT.ForeColor = System.Drawing.Color.Blue
        Me.IDRECIPIENT.Location = New System.Drawing.Point(715, 129)
        Me.IDRECIPIENT.Multiline = True
        Me.IDRECIPIENT.Name = "IDRECIPIENT"
        Me.IDRECIPIENT.ReadOnly = True
        Me.IDRECIPIENT.Size = New System.Drawing.Size(16, 15)
        Me.IDRECIPIENT.TabIndex = 46
        Me.IDRECIPIENT.Visible = False
        '
        'IDFILER
        '
        Me.IDFILER.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IDFILER.ForeColor = System.Drawing.Color.Blue
        Me.IDFILER.Location = New System.Drawing.Point(715, 150)
        Me.IDFILER.Multiline = True
        Me.IDFILER.Name = "IDFILER"
        Me.IDFILER.ReadOnly = True
        Me.IDFILER.Size = New System.Drawing.Size(19, 12)
        Me.IDFILER.TabIndex = 47
        Me.IDFILER.Visible = False
        '
        'EFILE
        '
        Me.EFILE.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EFILE.ForeColor = System.Drawing.Color.Blue
        Me.EFILE.Location = New System.Drawing.Point(715, 168)
        Me.EFILE.Multiline = True
        Me.EFILE.Name = "EFILE"
        Me.EFILE.ReadOnly = True
        Me.EFILE.Size = New System.Drawing.Size(19, 18)
        Me.EFILE.TabIndex = 44
        Me.EFILE.Visible = False
        '
        'IDFORM
        '
        Me.IDFORM.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IDFORM.ForeColor = System.Drawing.Color.Blue
        Me.IDFORM.Location = New System.Drawing.Point(714, 109)
        Me.IDFORM.Multiline = True
        Me.IDFORM.Name = "IDFORM"
        Me.IDFORM.ReadOnly = True
        Me.IDFORM.Size = New System.Drawing.Size(23, 14)
        Me.IDFORM.TabIndex = 45
        Me.IDFORM.Visible = False
        '
        'DateOfPrepare
        '
        Me.DateOfPrepare.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DateOfPrepare.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.DateOfPrepare.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DateOfPrepare.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateOfPrepare.ForeColor = System.Drawing.Color.Blue
        Me.DateOfPrepare.Location = New System.Drawing.Point(631, 480)
        Me.DateOfPrepare.Name = "DateOfPrepare"
        Me.DateOfPrepare.Size = New System.Drawing.Size(100, 15)
        Me.DateOfPrepare.TabIndex = 43
        '
        'Title
        '
        Me.Title.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Title.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Title.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Title.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Title.ForeColor = System.Drawing.Color.Blue
        Me.Title.Location = New System.Drawing.Point(372, 480)
        Me.Title.Name = "Title"
        Me.Title.Size = New System.Drawing.Size(208, 15)
        Me.Title.TabIndex = 42
        '
        'FilerIdentificationNumber
        '
        Me.FilerIdentificationNumber.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FilerIdentificationNumber.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.FilerIdentificationNumber.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FilerIdentificationNumber.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FilerIdentificationNumber.ForeColor = System.Drawing.Color.Blue
        Me.FilerIdentificationNumber.Location = New System.Drawing.Point(22, 304)
        Me.FilerIdentificationNumber.Name = "FilerIdentificationNumber"
        Me.FilerIdentificationNumber.ReadOnly = True
        Me.FilerIdentificationNumber.Size = New System.Drawing.Size(124, 15)
        Me.FilerIdentificationNumber.TabIndex = 9
        '
        'FilerSocialSecurityNumber
        '
        Me.FilerSocialSecurityNumber.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FilerSocialSecurityNumber.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.FilerSocialSecurityNumber.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FilerSocialSecurityNumber.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FilerSocialSecurityNumber.ForeColor = System.Drawing.Color.Blue
        Me.FilerSocialSecurityNumber.Location = New System.Drawing.Point(161, 303)
        Me.FilerSocialSecurityNumber.Name = "FilerSocialSecurityNumber"
        Me.FilerSocialSecurityNumber.ReadOnly = True
        Me.FilerSocialSecurityNumber.Size = New System.Drawing.Size(126, 15)
        Me.FilerSocialSecurityNumber.TabIndex = 10
        '
        'FilerName
        '
        Me.FilerName.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FilerName.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.FilerName.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FilerName.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FilerName.ForeColor = System.Drawing.Color.Blue
        Me.FilerName.Location = New System.Drawing.Point(42, 112)
        Me.FilerName.Name = "FilerName"
        Me.FilerName.ReadOnly = True
        Me.FilerName.Size = New System.Drawing.Size(376, 15)
        Me.FilerName.TabIndex = 0
        '
        'FilerEmail
        '
        Me.FilerEmail.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FilerEmail.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.FilerEmail.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FilerEmail.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FilerEmail.ForeColor = System.Drawing.Color.Blue
        Me.FilerEmail.Location = New System.Drawing.Point(22, 272)
        Me.FilerEmail.Name = "FilerEmail"
        Me.FilerEmail.ReadOnly = True
        Me.FilerEmail.Size = New System.Drawing.Size(265, 15)
        Me.FilerEmail.TabIndex = 7
        '
        'FilerNameOfPersonToContact
        '
        Me.FilerNameOfPersonToContact.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FilerNameOfPersonToContact.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.FilerNameOfPersonToContact.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FilerNameOfPersonToContact.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FilerNameOfPersonToContact.ForeColor = System.Drawing.Color.Blue
        Me.FilerNameOfPersonToContact.Location = New System.Drawing.Point(22, 238)
        Me.FilerNameOfPersonToContact.Name = "FilerNameOfPersonToContact"
        Me.FilerNameOfPersonToContact.ReadOnly = True
        Me.FilerNameOfPersonToContact.Size = New System.Drawing.Size(265, 15)
        Me.FilerNameOfPersonToContact.TabIndex = 5
        '
        'TotalNumberOfForms
        '
        Me.TotalNumberOfForms.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TotalNumberOfForms.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TotalNumberOfForms.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TotalNumberOfForms.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalNumberOfForms.ForeColor = System.Drawing.Color.Blue
        Me.TotalNumberOfForms.Location = New System.Drawing.Point(341, 303)
        Me.TotalNumberOfForms.Name = "TotalNumberOfForms"
        Me.TotalNumberOfForms.Size = New System.Drawing.Size(62, 15)
        Me.TotalNumberOfForms.TabIndex = 11
        '
        'TotalAmounReportedWithThisForm1096
        '
        Me.TotalAmounReportedWithThisForm1096.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TotalAmounReportedWithThisForm1096.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TotalAmounReportedWithThisForm1096.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TotalAmounReportedWithThisForm1096.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalAmounReportedWithThisForm1096.ForeColor = System.Drawing.Color.Blue
        Me.TotalAmounReportedWithThisForm1096.Location = New System.Drawing.Point(572, 304)
        Me.TotalAmounReportedWithThisForm1096.Name = "TotalAmounReportedWithThisForm1096"
        Me.TotalAmounReportedWithThisForm1096.Size = New System.Drawing.Size(162, 15)
        Me.TotalAmounReportedWithThisForm1096.TabIndex = 13
        '
        'FederalIncomeTaxWithheld
        '
        Me.FederalIncomeTaxWithheld.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FederalIncomeTaxWithheld.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.FederalIncomeTaxWithheld.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FederalIncomeTaxWithheld.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FederalIncomeTaxWithheld.ForeColor = System.Drawing.Color.Blue
        Me.FederalIncomeTaxWithheld.Location = New System.Drawing.Point(432, 304)
        Me.FederalIncomeTaxWithheld.Name = "FederalIncomeTaxWithheld"
        Me.FederalIncomeTaxWithheld.Size = New System.Drawing.Size(115, 15)
        Me.FederalIncomeTaxWithheld.TabIndex = 12
        '
        'FilerStreetAddress1
        '
        Me.FilerStreetAddress1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FilerStreetAddress1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.FilerStreetAddress1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FilerStreetAddress1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FilerStreetAddress1.ForeColor = System.Drawing.Color.Blue
        Me.FilerStreetAddress1.Location = New System.Drawing.Point(43, 175)
        Me.FilerStreetAddress1.Name = "FilerStreetAddress1"
        Me.FilerStreetAddress1.ReadOnly = True
        Me.FilerStreetAddress1.Size = New System.Drawing.Size(373, 15)
        Me.FilerStreetAddress1.TabIndex = 2
        '
        'FilerStreetAddress
        '
        Me.FilerStreetAddress.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FilerStreetAddress.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.FilerStreetAddress.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FilerStreetAddress.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FilerStreetAddress.ForeColor = System.Drawing.Color.Blue
        Me.FilerStreetAddress.Location = New System.Drawing.Point(43, 159)
        Me.FilerStreetAddress.Name = "FilerStreetAddress"
        Me.FilerStreetAddress.ReadOnly = True
        Me.FilerStreetAddress.Size = New System.Drawing.Size(373, 15)
        Me.FilerStreetAddress.TabIndex = 1
        '
        'FilerFax
        '
        Me.FilerFax.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FilerFax.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.FilerFax.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FilerFax.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FilerFax.ForeColor = System.Drawing.Color.Blue
        Me.FilerFax.Location = New System.Drawing.Point(293, 271)
        Me.FilerFax.Name = "FilerFax"
        Me.FilerFax.ReadOnly = True
        Me.FilerFax.Size = New System.Drawing.Size(211, 16)
        Me.FilerFax.TabIndex = 8
        '
        'FilerTelephone
        '
        Me.FilerTelephone.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FilerTelephone.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.FilerTelephone.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FilerTelephone.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FilerTelephone.ForeColor = System.Drawing.Color.Blue
        Me.FilerTelephone.Location = New System.Drawing.Point(294, 239)
        Me.FilerTelephone.Name = "FilerTelephone"
        Me.FilerTelephone.ReadOnly = True
        Me.FilerTelephone.Size = New System.Drawing.Size(209, 16)
        Me.FilerTelephone.TabIndex = 6
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(-1, 0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(722, 28)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 70
        Me.PictureBox1.TabStop = False
        '
        'FilerCityStateZipcode
        '
        Me.FilerCityStateZipcode.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FilerCityStateZipcode.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.FilerCityStateZipcode.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FilerCityStateZipcode.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FilerCityStateZipcode.ForeColor = System.Drawing.Color.Blue
        Me.FilerCityStateZipcode.Location = New System.Drawing.Point(54, 207)
        Me.FilerCityStateZipcode.Name = "FilerCityStateZipcode"
        Me.FilerCityStateZipcode.ReadOnly = True
        Me.FilerCityStateZipcode.Size = New System.Drawing.Size(364, 15)
        Me.FilerCityStateZipcode.TabIndex = 2
        '
        'Frm1096
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ClientSize = New System.Drawing.Size(748, 566)
        Me.Controls.Add(Me.bt_close)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Frame1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "Frm1096"
        Me.Text = "Frm1096"
        Me.Frame1.ResumeLayout(False)
        Me.Frame1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
