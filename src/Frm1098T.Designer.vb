Partial Class Frm1098T
    Inherits System.Windows.Forms.Form

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Frm1098T))
        Me.closeform = New System.Windows.Forms.Button
        Me.Reset = New System.Windows.Forms.Button
        Me.Save = New System.Windows.Forms.Button
        Me.bt_close = New System.Windows.Forms.Button
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.Frame1 = New System.Windows.Forms.GroupBox
        Me.LabelCurrentYear = New System.Windows.Forms.Label
        Me.FilerIdentificationNumber = New System.Windows.Forms.TextBox
        Me.ScholarshipsOrGrants = New System.Windows.Forms.TextBox
        Me.ReimbRefund = New System.Windows.Forms.TextBox
        Me.AmountsForAnAcademic = New System.Windows.Forms.TextBox
        Me.AdjustmentsToScholarshipsOrGrantsForAPriorYear = New System.Windows.Forms.TextBox
        Me.AmountsBilledForQualifiedTuitionAndRelatedExpenses = New System.Windows.Forms.TextBox
        Me.PaymentsReceivedForQualifiedTuitionAndRelatedExpenses = New System.Windows.Forms.TextBox
        Me.RecipientSocialSecurityNumber = New System.Windows.Forms.TextBox
        Me.RecipientStreetAddress = New System.Windows.Forms.TextBox
        Me.RecipientName1 = New System.Windows.Forms.TextBox
        Me.RecipientName = New System.Windows.Forms.TextBox
        Me.AccountNumber = New System.Windows.Forms.TextBox
        Me.RecipientCityStateZipcode = New System.Windows.Forms.TextBox
        Me.FilerName = New System.Windows.Forms.TextBox
        Me.FilerTelephone = New System.Windows.Forms.TextBox
        Me.FilerCityStateZipcode = New System.Windows.Forms.TextBox
        Me.FilerStreetAddress1 = New System.Windows.Forms.TextBox
        Me.FilerStreetAddress = New System.Windows.Forms.TextBox
        Me.IDRECIPIENT = New System.Windows.Forms.TextBox
        Me.IDFILER = New System.Windows.Forms.TextBox
        Me.CheckIfAtLeast = New System.Windows.Forms.TextBox
        Me.GraduateStudent = New System.Windows.Forms.TextBox
        Me.CheckThisBox = New System.Windows.Forms.TextBox
        Me.CheckIf = New System.Windows.Forms.TextBox
        Me.Corrected = New System.Windows.Forms.TextBox
        Me.Void = New System.Windows.Forms.TextBox
        Me.EFILE = New System.Windows.Forms.TextBox
        Me.IDFORM = New System.Windows.Forms.TextBox
        Me.Frame1_1 = New System.Windows.Forms.GroupBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.FilerIdentificationNumber_1 = New System.Windows.Forms.TextBox
        Me.ScholarshipsOrGrants_1 = New System.Windows.Forms.TextBox
        Me.ReimbRefund_1 = New System.Windows.Forms.TextBox
        Me.AmountsForAnAcademic_1 = New System.Windows.Forms.TextBox
        Me.AdjustmentsToScholarshipsOrGrantsForAPriorYear_1 = New System.Windows.Forms.TextBox
        Me.AmountsBilledForQualifiedTuitionAndRelatedExpenses_1 = New System.Windows.Forms.TextBox
        Me.PaymentsReceivedForQualifiedTuitionAndRelatedExpenses_1 = New System.Windows.Forms.TextBox
        Me.RecipientSocialSecurityNumber_1 = New System.Windows.Forms.TextBox
        Me.RecipientStreetAddress_1 = New System.Windows.Forms.TextBox
        Me.RecipientName1_1 = New System.Windows.Forms.TextBox
        Me.RecipientName_1 = New System.Windows.Forms.TextBox
        Me.AccountNumber_1 = New System.Windows.Forms.TextBox
        Me.RecipientCityStateZipcode_1 = New System.Windows.Forms.TextBox
        Me.FilerName_1 = New System.Windows.Forms.TextBox
        Me.FilerTelephone_1 = New System.Windows.Forms.TextBox
        Me.FilerCityStateZipcode_1 = New System.Windows.Forms.TextBox
        Me.FilerStreetAddress1_1 = New System.Windows.Forms.TextBox
        Me.FilerStreetAddress_1 = New System.Windows.Forms.TextBox
        Me.IDRECIPIENT_1 = New System.Windows.Forms.TextBox
        Me.IDFILER_1 = New System.Windows.Forms.TextBox
        Me.CheckIfAtLeast_1 = New System.Windows.Forms.TextBox
        Me.GraduateStudent_1 = New System.Windows.Forms.TextBox
        Me.CheckThisBox_1 = New System.Windows.Forms.TextBox
        Me.CheckIf_1 = New System.Windows.Forms.TextBox
        Me.Corrected_1 = New System.Windows.Forms.TextBox
        Me.Void_1 = New System.Windows.Forms.TextBox
        Me.EFILE_1 = New System.Windows.Forms.TextBox
        Me.IDFORM_1 = New System.Windows.Forms.TextBox
        Me.Frame1_2 = New System.Windows.Forms.GroupBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.FilerIdentificationNumber_2 = New System.Windows.Forms.TextBox
        Me.ScholarshipsOrGrants_2 = New System.Windows.Forms.TextBox
        Me.ReimbRefund_2 = New System.Windows.Forms.TextBox
        Me.AmountsForAnAcademic_2 = New System.Windows.Forms.TextBox
        Me.AdjustmentsToScholarshipsOrGrantsForAPriorYear_2 = New System.Windows.Forms.TextBox
        Me.AmountsBilledForQualifiedTuitionAndRelatedExpenses_2 = New System.Windows.Forms.TextBox
        Me.PaymentsReceivedForQualifiedTuitionAndRelatedExpenses_2 = New System.Windows.Forms.TextBox
        Me.RecipientSocialSecurityNumber_2 = New System.Windows.Forms.TextBox
        Me.RecipientStreetAddress_2 = New System.Windows.Forms.TextBox
        Me.RecipientName1_2 = New System.Windows.Forms.TextBox
        Me.RecipientName_2 = New System.Windows.Forms.TextBox
        Me.AccountNumber_2 = New System.Windows.Forms.TextBox
        Me.RecipientCityStateZipcode_2 = New System.Windows.Forms.TextBox
        Me.FilerName_2 = New System.Windows.Forms.TextBox
        Me.FilerTelephone_2 = New System.Windows.Forms.TextBox
        Me.FilerCityStateZipcode_2 = New System.Windows.Forms.TextBox
        Me.FilerStreetAddress1_2 = New System.Windows.Forms.TextBox
        Me.FilerStreetAddress_2 = New System.Windows.Forms.TextBox
        Me.IDRECIPIENT_2 = New System.Windows.Forms.TextBox
        Me.IDFILER_2 = New System.Windows.Forms.TextBox
        Me.CheckIfAtLeast_2 = New System.Windows.Forms.TextBox
        Me.GraduateStudent_2 = New System.Windows.Forms.TextBox
        Me.CheckThisBox_2 = New System.Windows.Forms.TextBox
        Me.CheckIf_2 = New System.Windows.Forms.TextBox
        Me.Corrected_2 = New System.Windows.Forms.TextBox
        Me.Void_2 = New System.Windows.Forms.TextBox
        Me.EFILE_2 = New System.Windows.Forms.TextBox
        Me.IDFORM_2 = New System.Windows.Forms.TextBox
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Frame1.SuspendLayout()
        Me.Frame1_1.SuspendLayout()
        Me.Frame1_2.SuspendLayout()
        Me.SuspendLayout()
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
        Me.closeform.Location = New System.Drawing.Point(477, 364)
        Me.closeform.Name = "closeform"
        Me.closeform.Size = New System.Drawing.Size(80, 32)
        Me.closeform.TabIndex = 3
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
        Me.Reset.Location = New System.Drawing.Point(332, 364)
        Me.Reset.Name = "Reset"
        Me.Reset.Size = New System.Drawing.Size(79, 32)
        Me.Reset.TabIndex = 2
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
        Me.Save.Location = New System.Drawing.Point(195, 364)
        Me.Save.Name = "Save"
        Me.Save.Size = New System.Drawing.Size(80, 32)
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
        Me.bt_close.Location = New System.Drawing.Point(712, 0)
        Me.bt_close.Name = "bt_close"
        Me.bt_close.Size = New System.Drawing.Size(29, 28)
        Me.bt_close.TabIndex = 3
        Me.bt_close.UseVisualStyleBackColor = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(740, 28)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 55
        Me.PictureBox1.TabStop = False
        '
        'Frame1
        '
        Me.Frame1.BackgroundImage = CType(resources.GetObject("Frame1.BackgroundImage"), System.Drawing.Image)
        Me.Frame1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Frame1.Controls.Add(Me.LabelCurrentYear)
        Me.Frame1.Controls.Add(Me.FilerIdentificationNumber)
        Me.Frame1.Controls.Add(Me.ScholarshipsOrGrants)
        Me.Frame1.Controls.Add(Me.ReimbRefund)
        Me.Frame1.Controls.Add(Me.AmountsForAnAcademic)
        Me.Frame1.Controls.Add(Me.AdjustmentsToScholarshipsOrGrantsForAPriorYear)
        Me.Frame1.Controls.Add(Me.AmountsBilledForQualifiedTuitionAndRelatedExpenses)
        Me.Frame1.Controls.Add(Me.PaymentsReceivedForQualifiedTuitionAndRelatedExpenses)
        Me.Frame1.Controls.Add(Me.RecipientSocialSecurityNumber)
        Me.Frame1.Controls.Add(Me.RecipientStreetAddress)
        Me.Frame1.Controls.Add(Me.RecipientName1)
        Me.Frame1.Controls.Add(Me.RecipientName)
        Me.Frame1.Controls.Add(Me.AccountNumber)
        Me.Frame1.Controls.Add(Me.RecipientCityStateZipcode)
        Me.Frame1.Controls.Add(Me.FilerName)
        Me.Frame1.Controls.Add(Me.FilerTelephone)
        Me.Frame1.Controls.Add(Me.FilerCityStateZipcode)
        Me.Frame1.Controls.Add(Me.FilerStreetAddress1)
        Me.Frame1.Controls.Add(Me.FilerStreetAddress)
        Me.Frame1.Controls.Add(Me.IDRECIPIENT)
        Me.Frame1.Controls.Add(Me.IDFILER)
        Me.Frame1.Controls.Add(Me.CheckIfAtLeast)
        Me.Frame1.Controls.Add(Me.GraduateStudent)
        Me.Frame1.Controls.Add(Me.CheckThisBox)
        Me.Frame1.Controls.Add(Me.CheckIf)
        Me.Frame1.Controls.Add(Me.Corrected)
        Me.Frame1.Controls.Add(Me.Void)
        Me.Frame1.Controls.Add(Me.EFILE)
        Me.Frame1.Controls.Add(Me.IDFORM)
        Me.Frame1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame1.Location = New System.Drawing.Point(0, 19)
        Me.Frame1.Name = "Frame1"
        Me.Frame1.Size = New System.Drawing.Size(740, 335)
        Me.Frame1.TabIndex = 0
        Me.Frame1.TabStop = False
        '
        'LabelCurrentYear
        '
        Me.LabelCurrentYear.AutoSize = True
        Me.LabelCurrentYear.BackColor = System.Drawing.Color.Transparent
        Me.LabelCurrentYear.Font = New System.Drawing.Font("Times New Roman", 25.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCurrentYear.ForeColor = System.Drawing.Color.Crimson
        Me.LabelCurrentYear.Location = New System.Drawing.Point(492, 64)
        Me.LabelCurrentYear.Name = "LabelCurrentYear"
        Me.LabelCurrentYear.Size = New System.Drawing.Size(85, 38)
        Me.LabelCurrentYear.TabIndex = 39
        Me.LabelCurrentYear.Text = "2010"
        '
        'FilerIdentificationNumber
        '
        Me.FilerIdentificationNumber.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FilerIdentificationNumber.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.FilerIdentificationNumber.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FilerIdentificationNumber.Font = New System.Drawing.Font("Courier New", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FilerIdentificationNumber.ForeColor = System.Drawing.Color.Blue
        Me.FilerIdentificationNumber.Location = New System.Drawing.Point(16, 147)
        Me.FilerIdentificationNumber.Name = "FilerIdentificationNumber"
        Me.FilerIdentificationNumber.ReadOnly = True
        Me.FilerIdentificationNumber.Size = New System.Drawing.Size(163, 17)
        Me.FilerIdentificationNumber.TabIndex = 20
        '
        'ScholarshipsOrGrants
        '
        Me.ScholarshipsOrGrants.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ScholarshipsOrGrants.BackColor = System.Drawing.Color.Gainsboro
        Me.ScholarshipsOrGrants.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ScholarshipsOrGrants.Font = New System.Drawing.Font("Courier New", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ScholarshipsOrGrants.ForeColor = System.Drawing.Color.Blue
        Me.ScholarshipsOrGrants.Location = New System.Drawing.Point(499, 196)
        Me.ScholarshipsOrGrants.Name = "ScholarshipsOrGrants"
        Me.ScholarshipsOrGrants.Size = New System.Drawing.Size(117, 17)
        Me.ScholarshipsOrGrants.TabIndex = 6
        Me.ScholarshipsOrGrants.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ReimbRefund
        '
        Me.ReimbRefund.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ReimbRefund.BackColor = System.Drawing.Color.Gainsboro
        Me.ReimbRefund.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ReimbRefund.Font = New System.Drawing.Font("Courier New", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ReimbRefund.ForeColor = System.Drawing.Color.Blue
        Me.ReimbRefund.Location = New System.Drawing.Point(499, 293)
        Me.ReimbRefund.Name = "ReimbRefund"
        Me.ReimbRefund.Size = New System.Drawing.Size(117, 17)
        Me.ReimbRefund.TabIndex = 11
        Me.ReimbRefund.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'AmountsForAnAcademic
        '
        Me.AmountsForAnAcademic.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.AmountsForAnAcademic.BackColor = System.Drawing.Color.Gainsboro
        Me.AmountsForAnAcademic.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.AmountsForAnAcademic.Font = New System.Drawing.Font("Courier New", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AmountsForAnAcademic.ForeColor = System.Drawing.Color.Blue
        Me.AmountsForAnAcademic.Location = New System.Drawing.Point(361, 260)
        Me.AmountsForAnAcademic.Name = "AmountsForAnAcademic"
        Me.AmountsForAnAcademic.Size = New System.Drawing.Size(117, 17)
        Me.AmountsForAnAcademic.TabIndex = 7
        Me.AmountsForAnAcademic.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'AdjustmentsToScholarshipsOrGrantsForAPriorYear
        '
        Me.AdjustmentsToScholarshipsOrGrantsForAPriorYear.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.AdjustmentsToScholarshipsOrGrantsForAPriorYear.BackColor = System.Drawing.Color.Gainsboro
        Me.AdjustmentsToScholarshipsOrGrantsForAPriorYear.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.AdjustmentsToScholarshipsOrGrantsForAPriorYear.Font = New System.Drawing.Font("Courier New", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AdjustmentsToScholarshipsOrGrantsForAPriorYear.ForeColor = System.Drawing.Color.Blue
        Me.AdjustmentsToScholarshipsOrGrantsForAPriorYear.Location = New System.Drawing.Point(361, 196)
        Me.AdjustmentsToScholarshipsOrGrantsForAPriorYear.Name = "AdjustmentsToScholarshipsOrGrantsForAPriorYear"
        Me.AdjustmentsToScholarshipsOrGrantsForAPriorYear.Size = New System.Drawing.Size(117, 17)
        Me.AdjustmentsToScholarshipsOrGrantsForAPriorYear.TabIndex = 5
        Me.AdjustmentsToScholarshipsOrGrantsForAPriorYear.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'AmountsBilledForQualifiedTuitionAndRelatedExpenses
        '
        Me.AmountsBilledForQualifiedTuitionAndRelatedExpenses.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.AmountsBilledForQualifiedTuitionAndRelatedExpenses.BackColor = System.Drawing.Color.Gainsboro
        Me.AmountsBilledForQualifiedTuitionAndRelatedExpenses.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.AmountsBilledForQualifiedTuitionAndRelatedExpenses.Font = New System.Drawing.Font("Courier New", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AmountsBilledForQualifiedTuitionAndRelatedExpenses.ForeColor = System.Drawing.Color.Blue
        Me.AmountsBilledForQualifiedTuitionAndRelatedExpenses.Location = New System.Drawing.Point(361, 116)
        Me.AmountsBilledForQualifiedTuitionAndRelatedExpenses.Name = "AmountsBilledForQualifiedTuitionAndRelatedExpenses"
        Me.AmountsBilledForQualifiedTuitionAndRelatedExpenses.Size = New System.Drawing.Size(117, 17)
        Me.AmountsBilledForQualifiedTuitionAndRelatedExpenses.TabIndex = 3
        Me.AmountsBilledForQualifiedTuitionAndRelatedExpenses.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'PaymentsReceivedForQualifiedTuitionAndRelatedExpenses
        '
        Me.PaymentsReceivedForQualifiedTuitionAndRelatedExpenses.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PaymentsReceivedForQualifiedTuitionAndRelatedExpenses.BackColor = System.Drawing.Color.Gainsboro
        Me.PaymentsReceivedForQualifiedTuitionAndRelatedExpenses.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.PaymentsReceivedForQualifiedTuitionAndRelatedExpenses.Font = New System.Drawing.Font("Courier New", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PaymentsReceivedForQualifiedTuitionAndRelatedExpenses.ForeColor = System.Drawing.Color.Blue
        Me.PaymentsReceivedForQualifiedTuitionAndRelatedExpenses.Location = New System.Drawing.Point(361, 66)
        Me.PaymentsReceivedForQualifiedTuitionAndRelatedExpenses.Name = "PaymentsReceivedForQualifiedTuitionAndRelatedExpenses"
        Me.PaymentsReceivedForQualifiedTuitionAndRelatedExpenses.Size = New System.Drawing.Size(117, 17)
        Me.PaymentsReceivedForQualifiedTuitionAndRelatedExpenses.TabIndex = 2
        Me.PaymentsReceivedForQualifiedTuitionAndRelatedExpenses.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'RecipientSocialSecurityNumber
        '
        Me.RecipientSocialSecurityNumber.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RecipientSocialSecurityNumber.BackColor = System.Drawing.Color.Gainsboro
        Me.RecipientSocialSecurityNumber.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RecipientSocialSecurityNumber.Font = New System.Drawing.Font("Courier New", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecipientSocialSecurityNumber.ForeColor = System.Drawing.Color.Blue
        Me.RecipientSocialSecurityNumber.Location = New System.Drawing.Point(184, 147)
        Me.RecipientSocialSecurityNumber.Name = "RecipientSocialSecurityNumber"
        Me.RecipientSocialSecurityNumber.ReadOnly = True
        Me.RecipientSocialSecurityNumber.Size = New System.Drawing.Size(157, 17)
        Me.RecipientSocialSecurityNumber.TabIndex = 21
        '
        'RecipientStreetAddress
        '
        Me.RecipientStreetAddress.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RecipientStreetAddress.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RecipientStreetAddress.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RecipientStreetAddress.Font = New System.Drawing.Font("Courier New", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecipientStreetAddress.ForeColor = System.Drawing.Color.Blue
        Me.RecipientStreetAddress.Location = New System.Drawing.Point(16, 229)
        Me.RecipientStreetAddress.Name = "RecipientStreetAddress"
        Me.RecipientStreetAddress.ReadOnly = True
        Me.RecipientStreetAddress.Size = New System.Drawing.Size(329, 17)
        Me.RecipientStreetAddress.TabIndex = 24
        '
        'RecipientName1
        '
        Me.RecipientName1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RecipientName1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RecipientName1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RecipientName1.Font = New System.Drawing.Font("Courier New", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecipientName1.ForeColor = System.Drawing.Color.Blue
        Me.RecipientName1.Location = New System.Drawing.Point(16, 196)
        Me.RecipientName1.Name = "RecipientName1"
        Me.RecipientName1.ReadOnly = True
        Me.RecipientName1.Size = New System.Drawing.Size(328, 17)
        Me.RecipientName1.TabIndex = 23
        '
        'RecipientName
        '
        Me.RecipientName.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RecipientName.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RecipientName.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RecipientName.Font = New System.Drawing.Font("Courier New", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecipientName.ForeColor = System.Drawing.Color.Blue
        Me.RecipientName.Location = New System.Drawing.Point(16, 179)
        Me.RecipientName.Name = "RecipientName"
        Me.RecipientName.ReadOnly = True
        Me.RecipientName.Size = New System.Drawing.Size(328, 17)
        Me.RecipientName.TabIndex = 22
        '
        'AccountNumber
        '
        Me.AccountNumber.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.AccountNumber.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.AccountNumber.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.AccountNumber.Font = New System.Drawing.Font("Courier New", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AccountNumber.ForeColor = System.Drawing.Color.Blue
        Me.AccountNumber.Location = New System.Drawing.Point(18, 294)
        Me.AccountNumber.Name = "AccountNumber"
        Me.AccountNumber.Size = New System.Drawing.Size(199, 17)
        Me.AccountNumber.TabIndex = 12
        '
        'RecipientCityStateZipcode
        '
        Me.RecipientCityStateZipcode.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RecipientCityStateZipcode.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RecipientCityStateZipcode.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RecipientCityStateZipcode.Font = New System.Drawing.Font("Courier New", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecipientCityStateZipcode.ForeColor = System.Drawing.Color.Blue
        Me.RecipientCityStateZipcode.Location = New System.Drawing.Point(15, 261)
        Me.RecipientCityStateZipcode.Name = "RecipientCityStateZipcode"
        Me.RecipientCityStateZipcode.ReadOnly = True
        Me.RecipientCityStateZipcode.Size = New System.Drawing.Size(329, 17)
        Me.RecipientCityStateZipcode.TabIndex = 22
        '
        'FilerName
        '
        Me.FilerName.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FilerName.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.FilerName.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FilerName.Font = New System.Drawing.Font("Courier New", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FilerName.ForeColor = System.Drawing.Color.Blue
        Me.FilerName.Location = New System.Drawing.Point(18, 47)
        Me.FilerName.Name = "FilerName"
        Me.FilerName.ReadOnly = True
        Me.FilerName.Size = New System.Drawing.Size(323, 17)
        Me.FilerName.TabIndex = 16
        '
        'FilerTelephone
        '
        Me.FilerTelephone.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FilerTelephone.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.FilerTelephone.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FilerTelephone.Font = New System.Drawing.Font("Courier New", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FilerTelephone.ForeColor = System.Drawing.Color.Blue
        Me.FilerTelephone.Location = New System.Drawing.Point(18, 115)
        Me.FilerTelephone.Name = "FilerTelephone"
        Me.FilerTelephone.ReadOnly = True
        Me.FilerTelephone.Size = New System.Drawing.Size(323, 17)
        Me.FilerTelephone.TabIndex = 19
        '
        'FilerCityStateZipcode
        '
        Me.FilerCityStateZipcode.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FilerCityStateZipcode.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.FilerCityStateZipcode.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FilerCityStateZipcode.Font = New System.Drawing.Font("Courier New", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FilerCityStateZipcode.ForeColor = System.Drawing.Color.Blue
        Me.FilerCityStateZipcode.Location = New System.Drawing.Point(18, 98)
        Me.FilerCityStateZipcode.Name = "FilerCityStateZipcode"
        Me.FilerCityStateZipcode.ReadOnly = True
        Me.FilerCityStateZipcode.Size = New System.Drawing.Size(323, 17)
        Me.FilerCityStateZipcode.TabIndex = 19
        '
        'FilerStreetAddress1
        '
        Me.FilerStreetAddress1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FilerStreetAddress1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.FilerStreetAddress1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FilerStreetAddress1.Font = New System.Drawing.Font("Courier New", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FilerStreetAddress1.ForeColor = System.Drawing.Color.Blue
        Me.FilerStreetAddress1.Location = New System.Drawing.Point(18, 81)
        Me.FilerStreetAddress1.Name = "FilerStreetAddress1"
        Me.FilerStreetAddress1.ReadOnly = True
        Me.FilerStreetAddress1.Size = New System.Drawing.Size(323, 17)
        Me.FilerStreetAddress1.TabIndex = 18
        '
        'FilerStreetAddress
        '
        Me.FilerStreetAddress.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FilerStreetAddress.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.FilerStreetAddress.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FilerStreetAddress.Font = New System.Drawing.Font("Courier New", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FilerStreetAddress.ForeColor = System.Drawing.Color.Blue
        Me.FilerStreetAddress.Location = New System.Drawing.Point(18, 64)
        Me.FilerStreetAddress.Name = "FilerStreetAddress"
        Me.FilerStreetAddress.ReadOnly = True
        Me.FilerStreetAddress.Size = New System.Drawing.Size(323, 17)
        Me.FilerStreetAddress.TabIndex = 17
        '
        'IDRECIPIENT
        '
        Me.IDRECIPIENT.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IDRECIPIENT.ForeColor = System.Drawing.Color.Blue
        Me.IDRECIPIENT.Location = New System.Drawing.Point(706, 14)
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
        Me.IDFILER.Location = New System.Drawing.Point(706, 14)
        Me.IDFILER.Multiline = True
        Me.IDFILER.Name = "IDFILER"
        Me.IDFILER.ReadOnly = True
        Me.IDFILER.Size = New System.Drawing.Size(24, 18)
        Me.IDFILER.TabIndex = 0
        Me.IDFILER.Visible = False
        '
        'CheckIfAtLeast
        '
        Me.CheckIfAtLeast.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.CheckIfAtLeast.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckIfAtLeast.ForeColor = System.Drawing.Color.Blue
        Me.CheckIfAtLeast.Location = New System.Drawing.Point(324, 290)
        Me.CheckIfAtLeast.MaxLength = 1
        Me.CheckIfAtLeast.Multiline = True
        Me.CheckIfAtLeast.Name = "CheckIfAtLeast"
        Me.CheckIfAtLeast.Size = New System.Drawing.Size(18, 18)
        Me.CheckIfAtLeast.TabIndex = 9
        Me.CheckIfAtLeast.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GraduateStudent
        '
        Me.GraduateStudent.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.GraduateStudent.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GraduateStudent.ForeColor = System.Drawing.Color.Blue
        Me.GraduateStudent.Location = New System.Drawing.Point(459, 292)
        Me.GraduateStudent.MaxLength = 1
        Me.GraduateStudent.Multiline = True
        Me.GraduateStudent.Name = "GraduateStudent"
        Me.GraduateStudent.Size = New System.Drawing.Size(18, 18)
        Me.GraduateStudent.TabIndex = 10
        Me.GraduateStudent.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CheckThisBox
        '
        Me.CheckThisBox.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.CheckThisBox.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckThisBox.ForeColor = System.Drawing.Color.Blue
        Me.CheckThisBox.Location = New System.Drawing.Point(596, 258)
        Me.CheckThisBox.MaxLength = 1
        Me.CheckThisBox.Multiline = True
        Me.CheckThisBox.Name = "CheckThisBox"
        Me.CheckThisBox.Size = New System.Drawing.Size(18, 18)
        Me.CheckThisBox.TabIndex = 8
        Me.CheckThisBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CheckIf
        '
        Me.CheckIf.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.CheckIf.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckIf.ForeColor = System.Drawing.Color.Blue
        Me.CheckIf.Location = New System.Drawing.Point(597, 146)
        Me.CheckIf.MaxLength = 1
        Me.CheckIf.Multiline = True
        Me.CheckIf.Name = "CheckIf"
        Me.CheckIf.Size = New System.Drawing.Size(18, 18)
        Me.CheckIf.TabIndex = 4
        Me.CheckIf.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Corrected
        '
        Me.Corrected.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Corrected.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Corrected.ForeColor = System.Drawing.Color.Blue
        Me.Corrected.Location = New System.Drawing.Point(274, 12)
        Me.Corrected.MaxLength = 1
        Me.Corrected.Multiline = True
        Me.Corrected.Name = "Corrected"
        Me.Corrected.Size = New System.Drawing.Size(20, 21)
        Me.Corrected.TabIndex = 1
        Me.Corrected.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Void
        '
        Me.Void.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Void.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Void.ForeColor = System.Drawing.Color.Blue
        Me.Void.Location = New System.Drawing.Point(195, 12)
        Me.Void.MaxLength = 1
        Me.Void.Multiline = True
        Me.Void.Name = "Void"
        Me.Void.Size = New System.Drawing.Size(20, 21)
        Me.Void.TabIndex = 0
        Me.Void.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'EFILE
        '
        Me.EFILE.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EFILE.ForeColor = System.Drawing.Color.Blue
        Me.EFILE.Location = New System.Drawing.Point(709, 14)
        Me.EFILE.Multiline = True
        Me.EFILE.Name = "EFILE"
        Me.EFILE.Size = New System.Drawing.Size(19, 18)
        Me.EFILE.TabIndex = 0
        Me.EFILE.Visible = False
        '
        'IDFORM
        '
        Me.IDFORM.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IDFORM.ForeColor = System.Drawing.Color.Blue
        Me.IDFORM.Location = New System.Drawing.Point(706, 14)
        Me.IDFORM.Multiline = True
        Me.IDFORM.Name = "IDFORM"
        Me.IDFORM.ReadOnly = True
        Me.IDFORM.Size = New System.Drawing.Size(22, 18)
        Me.IDFORM.TabIndex = 0
        Me.IDFORM.Visible = False
        '
        'Frame1_1
        '
        Me.Frame1_1.BackgroundImage = CType(resources.GetObject("Frame1_1.BackgroundImage"), System.Drawing.Image)
        Me.Frame1_1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Frame1_1.Controls.Add(Me.Label1)
        Me.Frame1_1.Controls.Add(Me.FilerIdentificationNumber_1)
        Me.Frame1_1.Controls.Add(Me.ScholarshipsOrGrants_1)
        Me.Frame1_1.Controls.Add(Me.ReimbRefund_1)
        Me.Frame1_1.Controls.Add(Me.AmountsForAnAcademic_1)
        Me.Frame1_1.Controls.Add(Me.AdjustmentsToScholarshipsOrGrantsForAPriorYear_1)
        Me.Frame1_1.Controls.Add(Me.AmountsBilledForQualifiedTuitionAndRelatedExpenses_1)
        Me.Frame1_1.Controls.Add(Me.PaymentsReceivedForQualifiedTuitionAndRelatedExpenses_1)
        Me.Frame1_1.Controls.Add(Me.RecipientSocialSecurityNumber_1)
        Me.Frame1_1.Controls.Add(Me.RecipientStreetAddress_1)
        Me.Frame1_1.Controls.Add(Me.RecipientName1_1)
        Me.Frame1_1.Controls.Add(Me.RecipientName_1)
        Me.Frame1_1.Controls.Add(Me.AccountNumber_1)
        Me.Frame1_1.Controls.Add(Me.RecipientCityStateZipcode_1)
        Me.Frame1_1.Controls.Add(Me.FilerName_1)
        Me.Frame1_1.Controls.Add(Me.FilerTelephone_1)
        Me.Frame1_1.Controls.Add(Me.FilerCityStateZipcode_1)
        Me.Frame1_1.Controls.Add(Me.FilerStreetAddress1_1)
        Me.Frame1_1.Controls.Add(Me.FilerStreetAddress_1)
        Me.Frame1_1.Controls.Add(Me.IDRECIPIENT_1)
        Me.Frame1_1.Controls.Add(Me.IDFILER_1)
        Me.Frame1_1.Controls.Add(Me.CheckIfAtLeast_1)
        Me.Frame1_1.Controls.Add(Me.GraduateStudent_1)
        Me.Frame1_1.Controls.Add(Me.CheckThisBox_1)
        Me.Frame1_1.Controls.Add(Me.CheckIf_1)
        Me.Frame1_1.Controls.Add(Me.Corrected_1)
        Me.Frame1_1.Controls.Add(Me.Void_1)
        Me.Frame1_1.Controls.Add(Me.EFILE_1)
        Me.Frame1_1.Controls.Add(Me.IDFORM_1)
        Me.Frame1_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame1_1.Location = New System.Drawing.Point(0, 376)
        Me.Frame1_1.Name = "Frame1_1"
        Me.Frame1_1.Size = New System.Drawing.Size(740, 335)
        Me.Frame1_1.TabIndex = 56
        Me.Frame1_1.TabStop = False
        Me.Frame1_1.Visible = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Times New Roman", 25.0!, System.Drawing.FontStyle.Bold)
        Me.Label1.ForeColor = System.Drawing.Color.Crimson
        Me.Label1.Location = New System.Drawing.Point(493, 64)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(85, 38)
        Me.Label1.TabIndex = 39
        Me.Label1.Text = "2010"
        '
        'FilerIdentificationNumber_1
        '
        Me.FilerIdentificationNumber_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FilerIdentificationNumber_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.FilerIdentificationNumber_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FilerIdentificationNumber_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FilerIdentificationNumber_1.ForeColor = System.Drawing.Color.Blue
        Me.FilerIdentificationNumber_1.Location = New System.Drawing.Point(16, 149)
        Me.FilerIdentificationNumber_1.Name = "FilerIdentificationNumber_1"
        Me.FilerIdentificationNumber_1.ReadOnly = True
        Me.FilerIdentificationNumber_1.Size = New System.Drawing.Size(163, 15)
        Me.FilerIdentificationNumber_1.TabIndex = 20
        '
        'ScholarshipsOrGrants_1
        '
        Me.ScholarshipsOrGrants_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ScholarshipsOrGrants_1.BackColor = System.Drawing.Color.Gainsboro
        Me.ScholarshipsOrGrants_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ScholarshipsOrGrants_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ScholarshipsOrGrants_1.ForeColor = System.Drawing.Color.Blue
        Me.ScholarshipsOrGrants_1.Location = New System.Drawing.Point(499, 198)
        Me.ScholarshipsOrGrants_1.Name = "ScholarshipsOrGrants_1"
        Me.ScholarshipsOrGrants_1.Size = New System.Drawing.Size(117, 15)
        Me.ScholarshipsOrGrants_1.TabIndex = 6
        Me.ScholarshipsOrGrants_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ReimbRefund_1
        '
        Me.ReimbRefund_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ReimbRefund_1.BackColor = System.Drawing.Color.Gainsboro
        Me.ReimbRefund_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ReimbRefund_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ReimbRefund_1.ForeColor = System.Drawing.Color.Blue
        Me.ReimbRefund_1.Location = New System.Drawing.Point(499, 295)
        Me.ReimbRefund_1.Name = "ReimbRefund_1"
        Me.ReimbRefund_1.Size = New System.Drawing.Size(117, 15)
        Me.ReimbRefund_1.TabIndex = 12
        Me.ReimbRefund_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'AmountsForAnAcademic_1
        '
        Me.AmountsForAnAcademic_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.AmountsForAnAcademic_1.BackColor = System.Drawing.Color.Gainsboro
        Me.AmountsForAnAcademic_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.AmountsForAnAcademic_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AmountsForAnAcademic_1.ForeColor = System.Drawing.Color.Blue
        Me.AmountsForAnAcademic_1.Location = New System.Drawing.Point(361, 262)
        Me.AmountsForAnAcademic_1.Name = "AmountsForAnAcademic_1"
        Me.AmountsForAnAcademic_1.Size = New System.Drawing.Size(117, 15)
        Me.AmountsForAnAcademic_1.TabIndex = 7
        Me.AmountsForAnAcademic_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'AdjustmentsToScholarshipsOrGrantsForAPriorYear_1
        '
        Me.AdjustmentsToScholarshipsOrGrantsForAPriorYear_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.AdjustmentsToScholarshipsOrGrantsForAPriorYear_1.BackColor = System.Drawing.Color.Gainsboro
        Me.AdjustmentsToScholarshipsOrGrantsForAPriorYear_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.AdjustmentsToScholarshipsOrGrantsForAPriorYear_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AdjustmentsToScholarshipsOrGrantsForAPriorYear_1.ForeColor = System.Drawing.Color.Blue
        Me.AdjustmentsToScholarshipsOrGrantsForAPriorYear_1.Location = New System.Drawing.Point(361, 198)
        Me.AdjustmentsToScholarshipsOrGrantsForAPriorYear_1.Name = "AdjustmentsToScholarshipsOrGrantsForAPriorYear_1"
        Me.AdjustmentsToScholarshipsOrGrantsForAPriorYear_1.Size = New System.Drawing.Size(117, 15)
        Me.AdjustmentsToScholarshipsOrGrantsForAPriorYear_1.TabIndex = 5
        Me.AdjustmentsToScholarshipsOrGrantsForAPriorYear_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'AmountsBilledForQualifiedTuitionAndRelatedExpenses_1
        '
        Me.AmountsBilledForQualifiedTuitionAndRelatedExpenses_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.AmountsBilledForQualifiedTuitionAndRelatedExpenses_1.BackColor = System.Drawing.Color.Gainsboro
        Me.AmountsBilledForQualifiedTuitionAndRelatedExpenses_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.AmountsBilledForQualifiedTuitionAndRelatedExpenses_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AmountsBilledForQualifiedTuitionAndRelatedExpenses_1.ForeColor = System.Drawing.Color.Blue
        Me.AmountsBilledForQualifiedTuitionAndRelatedExpenses_1.Location = New System.Drawing.Point(361, 117)
        Me.AmountsBilledForQualifiedTuitionAndRelatedExpenses_1.Name = "AmountsBilledForQualifiedTuitionAndRelatedExpenses_1"
        Me.AmountsBilledForQualifiedTuitionAndRelatedExpenses_1.Size = New System.Drawing.Size(117, 15)
        Me.AmountsBilledForQualifiedTuitionAndRelatedExpenses_1.TabIndex = 3
        Me.AmountsBilledForQualifiedTuitionAndRelatedExpenses_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'PaymentsReceivedForQualifiedTuitionAndRelatedExpenses_1
        '
        Me.PaymentsReceivedForQualifiedTuitionAndRelatedExpenses_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PaymentsReceivedForQualifiedTuitionAndRelatedExpenses_1.BackColor = System.Drawing.Color.Gainsboro
        Me.PaymentsReceivedForQualifiedTuitionAndRelatedExpenses_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.PaymentsReceivedForQualifiedTuitionAndRelatedExpenses_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PaymentsReceivedForQualifiedTuitionAndRelatedExpenses_1.ForeColor = System.Drawing.Color.Blue
        Me.PaymentsReceivedForQualifiedTuitionAndRelatedExpenses_1.Location = New System.Drawing.Point(361, 68)
        Me.PaymentsReceivedForQualifiedTuitionAndRelatedExpenses_1.Name = "PaymentsReceivedForQualifiedTuitionAndRelatedExpenses_1"
        Me.PaymentsReceivedForQualifiedTuitionAndRelatedExpenses_1.Size = New System.Drawing.Size(117, 15)
        Me.PaymentsReceivedForQualifiedTuitionAndRelatedExpenses_1.TabIndex = 2
        Me.PaymentsReceivedForQualifiedTuitionAndRelatedExpenses_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'RecipientSocialSecurityNumber_1
        '
        Me.RecipientSocialSecurityNumber_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RecipientSocialSecurityNumber_1.BackColor = System.Drawing.Color.Gainsboro
        Me.RecipientSocialSecurityNumber_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RecipientSocialSecurityNumber_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecipientSocialSecurityNumber_1.ForeColor = System.Drawing.Color.Blue
        Me.RecipientSocialSecurityNumber_1.Location = New System.Drawing.Point(184, 149)
        Me.RecipientSocialSecurityNumber_1.Name = "RecipientSocialSecurityNumber_1"
        Me.RecipientSocialSecurityNumber_1.ReadOnly = True
        Me.RecipientSocialSecurityNumber_1.Size = New System.Drawing.Size(157, 15)
        Me.RecipientSocialSecurityNumber_1.TabIndex = 21
        '
        'RecipientStreetAddress_1
        '
        Me.RecipientStreetAddress_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RecipientStreetAddress_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RecipientStreetAddress_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RecipientStreetAddress_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecipientStreetAddress_1.ForeColor = System.Drawing.Color.Blue
        Me.RecipientStreetAddress_1.Location = New System.Drawing.Point(16, 231)
        Me.RecipientStreetAddress_1.Name = "RecipientStreetAddress_1"
        Me.RecipientStreetAddress_1.ReadOnly = True
        Me.RecipientStreetAddress_1.Size = New System.Drawing.Size(329, 15)
        Me.RecipientStreetAddress_1.TabIndex = 24
        '
        'RecipientName1_1
        '
        Me.RecipientName1_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RecipientName1_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RecipientName1_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RecipientName1_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecipientName1_1.ForeColor = System.Drawing.Color.Blue
        Me.RecipientName1_1.Location = New System.Drawing.Point(16, 198)
        Me.RecipientName1_1.Name = "RecipientName1_1"
        Me.RecipientName1_1.ReadOnly = True
        Me.RecipientName1_1.Size = New System.Drawing.Size(328, 15)
        Me.RecipientName1_1.TabIndex = 23
        '
        'RecipientName_1
        '
        Me.RecipientName_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RecipientName_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RecipientName_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RecipientName_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecipientName_1.ForeColor = System.Drawing.Color.Blue
        Me.RecipientName_1.Location = New System.Drawing.Point(16, 181)
        Me.RecipientName_1.Name = "RecipientName_1"
        Me.RecipientName_1.ReadOnly = True
        Me.RecipientName_1.Size = New System.Drawing.Size(328, 15)
        Me.RecipientName_1.TabIndex = 22
        '
        'AccountNumber_1
        '
        Me.AccountNumber_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.AccountNumber_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.AccountNumber_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.AccountNumber_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AccountNumber_1.ForeColor = System.Drawing.Color.Blue
        Me.AccountNumber_1.Location = New System.Drawing.Point(18, 296)
        Me.AccountNumber_1.Name = "AccountNumber_1"
        Me.AccountNumber_1.Size = New System.Drawing.Size(199, 15)
        Me.AccountNumber_1.TabIndex = 9
        '
        'RecipientCityStateZipcode_1
        '
        Me.RecipientCityStateZipcode_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RecipientCityStateZipcode_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RecipientCityStateZipcode_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RecipientCityStateZipcode_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecipientCityStateZipcode_1.ForeColor = System.Drawing.Color.Blue
        Me.RecipientCityStateZipcode_1.Location = New System.Drawing.Point(15, 263)
        Me.RecipientCityStateZipcode_1.Name = "RecipientCityStateZipcode_1"
        Me.RecipientCityStateZipcode_1.ReadOnly = True
        Me.RecipientCityStateZipcode_1.Size = New System.Drawing.Size(329, 15)
        Me.RecipientCityStateZipcode_1.TabIndex = 22
        '
        'FilerName_1
        '
        Me.FilerName_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FilerName_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.FilerName_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FilerName_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FilerName_1.ForeColor = System.Drawing.Color.Blue
        Me.FilerName_1.Location = New System.Drawing.Point(18, 53)
        Me.FilerName_1.Name = "FilerName_1"
        Me.FilerName_1.ReadOnly = True
        Me.FilerName_1.Size = New System.Drawing.Size(323, 15)
        Me.FilerName_1.TabIndex = 16
        '
        'FilerTelephone_1
        '
        Me.FilerTelephone_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FilerTelephone_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.FilerTelephone_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FilerTelephone_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FilerTelephone_1.ForeColor = System.Drawing.Color.Blue
        Me.FilerTelephone_1.Location = New System.Drawing.Point(18, 117)
        Me.FilerTelephone_1.Name = "FilerTelephone_1"
        Me.FilerTelephone_1.ReadOnly = True
        Me.FilerTelephone_1.Size = New System.Drawing.Size(322, 15)
        Me.FilerTelephone_1.TabIndex = 19
        '
        'FilerCityStateZipcode_1
        '
        Me.FilerCityStateZipcode_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FilerCityStateZipcode_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.FilerCityStateZipcode_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FilerCityStateZipcode_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FilerCityStateZipcode_1.ForeColor = System.Drawing.Color.Blue
        Me.FilerCityStateZipcode_1.Location = New System.Drawing.Point(18, 101)
        Me.FilerCityStateZipcode_1.Name = "FilerCityStateZipcode_1"
        Me.FilerCityStateZipcode_1.ReadOnly = True
        Me.FilerCityStateZipcode_1.Size = New System.Drawing.Size(322, 15)
        Me.FilerCityStateZipcode_1.TabIndex = 19
        '
        'FilerStreetAddress1_1
        '
        Me.FilerStreetAddress1_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FilerStreetAddress1_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.FilerStreetAddress1_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FilerStreetAddress1_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FilerStreetAddress1_1.ForeColor = System.Drawing.Color.Blue
        Me.FilerStreetAddress1_1.Location = New System.Drawing.Point(18, 85)
        Me.FilerStreetAddress1_1.Name = "FilerStreetAddress1_1"
        Me.FilerStreetAddress1_1.ReadOnly = True
        Me.FilerStreetAddress1_1.Size = New System.Drawing.Size(323, 15)
        Me.FilerStreetAddress1_1.TabIndex = 18
        '
        'FilerStreetAddress_1
        '
        Me.FilerStreetAddress_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FilerStreetAddress_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.FilerStreetAddress_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FilerStreetAddress_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FilerStreetAddress_1.ForeColor = System.Drawing.Color.Blue
        Me.FilerStreetAddress_1.Location = New System.Drawing.Point(18, 69)
        Me.FilerStreetAddress_1.Name = "FilerStreetAddress_1"
        Me.FilerStreetAddress_1.ReadOnly = True
        Me.FilerStreetAddress_1.Size = New System.Drawing.Size(323, 15)
        Me.FilerStreetAddress_1.TabIndex = 17
        '
        'IDRECIPIENT_1
        '
        Me.IDRECIPIENT_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IDRECIPIENT_1.ForeColor = System.Drawing.Color.Blue
        Me.IDRECIPIENT_1.Location = New System.Drawing.Point(704, 14)
        Me.IDRECIPIENT_1.Multiline = True
        Me.IDRECIPIENT_1.Name = "IDRECIPIENT_1"
        Me.IDRECIPIENT_1.ReadOnly = True
        Me.IDRECIPIENT_1.Size = New System.Drawing.Size(24, 18)
        Me.IDRECIPIENT_1.TabIndex = 0
        Me.IDRECIPIENT_1.Visible = False
        '
        'IDFILER_1
        '
        Me.IDFILER_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IDFILER_1.ForeColor = System.Drawing.Color.Blue
        Me.IDFILER_1.Location = New System.Drawing.Point(704, 15)
        Me.IDFILER_1.Multiline = True
        Me.IDFILER_1.Name = "IDFILER_1"
        Me.IDFILER_1.ReadOnly = True
        Me.IDFILER_1.Size = New System.Drawing.Size(24, 18)
        Me.IDFILER_1.TabIndex = 0
        Me.IDFILER_1.Visible = False
        '
        'CheckIfAtLeast_1
        '
        Me.CheckIfAtLeast_1.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.CheckIfAtLeast_1.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckIfAtLeast_1.ForeColor = System.Drawing.Color.Blue
        Me.CheckIfAtLeast_1.Location = New System.Drawing.Point(321, 287)
        Me.CheckIfAtLeast_1.MaxLength = 1
        Me.CheckIfAtLeast_1.Multiline = True
        Me.CheckIfAtLeast_1.Name = "CheckIfAtLeast_1"
        Me.CheckIfAtLeast_1.Size = New System.Drawing.Size(20, 21)
        Me.CheckIfAtLeast_1.TabIndex = 10
        Me.CheckIfAtLeast_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GraduateStudent_1
        '
        Me.GraduateStudent_1.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.GraduateStudent_1.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GraduateStudent_1.ForeColor = System.Drawing.Color.Blue
        Me.GraduateStudent_1.Location = New System.Drawing.Point(456, 287)
        Me.GraduateStudent_1.MaxLength = 1
        Me.GraduateStudent_1.Multiline = True
        Me.GraduateStudent_1.Name = "GraduateStudent_1"
        Me.GraduateStudent_1.Size = New System.Drawing.Size(20, 21)
        Me.GraduateStudent_1.TabIndex = 11
        Me.GraduateStudent_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CheckThisBox_1
        '
        Me.CheckThisBox_1.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.CheckThisBox_1.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckThisBox_1.ForeColor = System.Drawing.Color.Blue
        Me.CheckThisBox_1.Location = New System.Drawing.Point(595, 259)
        Me.CheckThisBox_1.MaxLength = 1
        Me.CheckThisBox_1.Multiline = True
        Me.CheckThisBox_1.Name = "CheckThisBox_1"
        Me.CheckThisBox_1.Size = New System.Drawing.Size(18, 18)
        Me.CheckThisBox_1.TabIndex = 8
        Me.CheckThisBox_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CheckIf_1
        '
        Me.CheckIf_1.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.CheckIf_1.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckIf_1.ForeColor = System.Drawing.Color.Blue
        Me.CheckIf_1.Location = New System.Drawing.Point(593, 142)
        Me.CheckIf_1.MaxLength = 1
        Me.CheckIf_1.Multiline = True
        Me.CheckIf_1.Name = "CheckIf_1"
        Me.CheckIf_1.Size = New System.Drawing.Size(20, 21)
        Me.CheckIf_1.TabIndex = 4
        Me.CheckIf_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Corrected_1
        '
        Me.Corrected_1.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Corrected_1.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Corrected_1.ForeColor = System.Drawing.Color.Blue
        Me.Corrected_1.Location = New System.Drawing.Point(274, 12)
        Me.Corrected_1.MaxLength = 1
        Me.Corrected_1.Multiline = True
        Me.Corrected_1.Name = "Corrected_1"
        Me.Corrected_1.Size = New System.Drawing.Size(20, 21)
        Me.Corrected_1.TabIndex = 1
        Me.Corrected_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Void_1
        '
        Me.Void_1.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Void_1.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Void_1.ForeColor = System.Drawing.Color.Blue
        Me.Void_1.Location = New System.Drawing.Point(195, 12)
        Me.Void_1.MaxLength = 1
        Me.Void_1.Multiline = True
        Me.Void_1.Name = "Void_1"
        Me.Void_1.Size = New System.Drawing.Size(20, 21)
        Me.Void_1.TabIndex = 0
        Me.Void_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'EFILE_1
        '
        Me.EFILE_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EFILE_1.ForeColor = System.Drawing.Color.Blue
        Me.EFILE_1.Location = New System.Drawing.Point(709, 14)
        Me.EFILE_1.Multiline = True
        Me.EFILE_1.Name = "EFILE_1"
        Me.EFILE_1.Size = New System.Drawing.Size(19, 18)
        Me.EFILE_1.TabIndex = 0
        Me.EFILE_1.Visible = False
        '
        'IDFORM_1
        '
        Me.IDFORM_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IDFORM_1.ForeColor = System.Drawing.Color.Blue
        Me.IDFORM_1.Location = New System.Drawing.Point(706, 14)
        Me.IDFORM_1.Multiline = True
        Me.IDFORM_1.Name = "IDFORM_1"
        Me.IDFORM_1.ReadOnly = True
        Me.IDFORM_1.Size = New System.Drawing.Size(22, 18)
        Me.IDFORM_1.TabIndex = 0
        Me.IDFORM_1.Visible = False
        '
        'Frame1_2
        '
        Me.Frame1_2.BackgroundImage = CType(resources.GetObject("Frame1_2.BackgroundImage"), System.Drawing.Image)
        Me.Frame1_2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Frame1_2.Controls.Add(Me.Label2)
        Me.Frame1_2.Controls.Add(Me.FilerIdentificationNumber_2)
        Me.Frame1_2.Controls.Add(Me.ScholarshipsOrGrants_2)
        Me.Frame1_2.Controls.Add(Me.ReimbRefund_2)
        Me.Frame1_2.Controls.Add(Me.AmountsForAnAcademic_2)
        Me.Frame1_2.Controls.Add(Me.AdjustmentsToScholarshipsOrGrantsForAPriorYear_2)
        Me.Frame1_2.Controls.Add(Me.AmountsBilledForQualifiedTuitionAndRelatedExpenses_2)
        Me.Frame1_2.Controls.Add(Me.PaymentsReceivedForQualifiedTuitionAndRelatedExpenses_2)
        Me.Frame1_2.Controls.Add(Me.RecipientSocialSecurityNumber_2)
        Me.Frame1_2.Controls.Add(Me.RecipientStreetAddress_2)
        Me.Frame1_2.Controls.Add(Me.RecipientName1_2)
        Me.Frame1_2.Controls.Add(Me.RecipientName_2)
        Me.Frame1_2.Controls.Add(Me.AccountNumber_2)
        Me.Frame1_2.Controls.Add(Me.RecipientCityStateZipcode_2)
        Me.Frame1_2.Controls.Add(Me.FilerName_2)
        Me.Frame1_2.Controls.Add(Me.FilerTelephone_2)
        Me.Frame1_2.Controls.Add(Me.FilerCityStateZipcode_2)
        Me.Frame1_2.Controls.Add(Me.FilerStreetAddress1_2)
        Me.Frame1_2.Controls.Add(Me.FilerStreetAddress_2)
        Me.Frame1_2.Controls.Add(Me.IDRECIPIENT_2)
        Me.Frame1_2.Controls.Add(Me.IDFILER_2)
        Me.Frame1_2.Controls.Add(Me.CheckIfAtLeast_2)
        Me.Frame1_2.Controls.Add(Me.GraduateStudent_2)
        Me.Frame1_2.Controls.Add(Me.CheckThisBox_2)
        Me.Frame1_2.Controls.Add(Me.CheckIf_2)
        Me.Frame1_2.Controls.Add(Me.Corrected_2)
        Me.Frame1_2.Controls.Add(Me.Void_2)
        Me.Frame1_2.Controls.Add(Me.EFILE_2)
        Me.Frame1_2.Controls.Add(Me.IDFORM_2)
        Me.Frame1_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame1_2.Location = New System.Drawing.Point(0, 733)
        Me.Frame1_2.Name = "Frame1_2"
        Me.Frame1_2.Size = New System.Drawing.Size(740, 335)
        Me.Frame1_2.TabIndex = 57
        Me.Frame1_2.TabStop = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Helvetica Neue", 22.0!, System.Drawing.FontStyle.Bold)
        Me.Label2.ForeColor = System.Drawing.Color.Crimson
        Me.Label2.Location = New System.Drawing.Point(493, 64)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(71, 36)
        Me.Label2.TabIndex = 39
        Me.Label2.Text = "2010"
        '
        'FilerIdentificationNumber_2
        '
        Me.FilerIdentificationNumber_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FilerIdentificationNumber_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.FilerIdentificationNumber_2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FilerIdentificationNumber_2.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FilerIdentificationNumber_2.ForeColor = System.Drawing.Color.Blue
        Me.FilerIdentificationNumber_2.Location = New System.Drawing.Point(16, 149)
        Me.FilerIdentificationNumber_2.Name = "FilerIdentificationNumber_2"
        Me.FilerIdentificationNumber_2.ReadOnly = True
        Me.FilerIdentificationNumber_2.Size = New System.Drawing.Size(163, 15)
        Me.FilerIdentificationNumber_2.TabIndex = 20
        '
        'ScholarshipsOrGrants_2
        '
        Me.ScholarshipsOrGrants_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ScholarshipsOrGrants_2.BackColor = System.Drawing.Color.Gainsboro
        Me.ScholarshipsOrGrants_2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ScholarshipsOrGrants_2.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ScholarshipsOrGrants_2.ForeColor = System.Drawing.Color.Blue
        Me.ScholarshipsOrGrants_2.Location = New System.Drawing.Point(499, 198)
        Me.ScholarshipsOrGrants_2.Name = "ScholarshipsOrGrants_2"
        Me.ScholarshipsOrGrants_2.Size = New System.Drawing.Size(117, 15)
        Me.ScholarshipsOrGrants_2.TabIndex = 6
        Me.ScholarshipsOrGrants_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ReimbRefund_2
        '
        Me.ReimbRefund_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ReimbRefund_2.BackColor = System.Drawing.Color.Gainsboro
        Me.ReimbRefund_2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ReimbRefund_2.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ReimbRefund_2.ForeColor = System.Drawing.Color.Blue
        Me.ReimbRefund_2.Location = New System.Drawing.Point(499, 295)
        Me.ReimbRefund_2.Name = "ReimbRefund_2"
        Me.ReimbRefund_2.Size = New System.Drawing.Size(117, 15)
        Me.ReimbRefund_2.TabIndex = 12
        Me.ReimbRefund_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'AmountsForAnAcademic_2
        '
        Me.AmountsForAnAcademic_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.AmountsForAnAcademic_2.BackColor = System.Drawing.Color.Gainsboro
        Me.AmountsForAnAcademic_2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.AmountsForAnAcademic_2.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AmountsForAnAcademic_2.ForeColor = System.Drawing.Color.Blue
        Me.AmountsForAnAcademic_2.Location = New System.Drawing.Point(361, 262)
        Me.AmountsForAnAcademic_2.Name = "AmountsForAnAcademic_2"
        Me.AmountsForAnAcademic_2.Size = New System.Drawing.Size(117, 15)
        Me.AmountsForAnAcademic_2.TabIndex = 7
        Me.AmountsForAnAcademic_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'AdjustmentsToScholarshipsOrGrantsForAPriorYear_2
        '
        Me.AdjustmentsToScholarshipsOrGrantsForAPriorYear_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.AdjustmentsToScholarshipsOrGrantsForAPriorYear_2.BackColor = System.Drawing.Color.Gainsboro
        Me.AdjustmentsToScholarshipsOrGrantsForAPriorYear_2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.AdjustmentsToScholarshipsOrGrantsForAPriorYear_2.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AdjustmentsToScholarshipsOrGrantsForAPriorYear_2.ForeColor = System.Drawing.Color.Blue
        Me.AdjustmentsToScholarshipsOrGrantsForAPriorYear_2.Location = New System.Drawing.Point(361, 198)
        Me.AdjustmentsToScholarshipsOrGrantsForAPriorYear_2.Name = "AdjustmentsToScholarshipsOrGrantsForAPriorYear_2"
        Me.AdjustmentsToScholarshipsOrGrantsForAPriorYear_2.Size = New System.Drawing.Size(117, 15)
        Me.AdjustmentsToScholarshipsOrGrantsForAPriorYear_2.TabIndex = 5
        Me.AdjustmentsToScholarshipsOrGrantsForAPriorYear_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'AmountsBilledForQualifiedTuitionAndRelatedExpenses_2
        '
        Me.AmountsBilledForQualifiedTuitionAndRelatedExpenses_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.AmountsBilledForQualifiedTuitionAndRelatedExpenses_2.BackColor = System.Drawing.Color.Gainsboro
        Me.AmountsBilledForQualifiedTuitionAndRelatedExpenses_2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.AmountsBilledForQualifiedTuitionAndRelatedExpenses_2.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AmountsBilledForQualifiedTuitionAndRelatedExpenses_2.ForeColor = System.Drawing.Color.Blue
        Me.AmountsBilledForQualifiedTuitionAndRelatedExpenses_2.Location = New System.Drawing.Point(361, 117)
        Me.AmountsBilledForQualifiedTuitionAndRelatedExpenses_2.Name = "AmountsBilledForQualifiedTuitionAndRelatedExpenses_2"
        Me.AmountsBilledForQualifiedTuitionAndRelatedExpenses_2.Size = New System.Drawing.Size(117, 15)
        Me.AmountsBilledForQualifiedTuitionAndRelatedExpenses_2.TabIndex = 3
        Me.AmountsBilledForQualifiedTuitionAndRelatedExpenses_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'PaymentsReceivedForQualifiedTuitionAndRelatedExpenses_2
        '
        Me.PaymentsReceivedForQualifiedTuitionAndRelatedExpenses_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PaymentsReceivedForQualifiedTuitionAndRelatedExpenses_2.BackColor = System.Drawing.Color.Gainsboro
        Me.PaymentsReceivedForQualifiedTuitionAndRelatedExpenses_2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.PaymentsReceivedForQualifiedTuitionAndRelatedExpenses_2.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PaymentsReceivedForQualifiedTuitionAndRelatedExpenses_2.ForeColor = System.Drawing.Color.Blue
        Me.PaymentsReceivedForQualifiedTuitionAndRelatedExpenses_2.Location = New System.Drawing.Point(361, 68)
        Me.PaymentsReceivedForQualifiedTuitionAndRelatedExpenses_2.Name = "PaymentsReceivedForQualifiedTuitionAndRelatedExpenses_2"
        Me.PaymentsReceivedForQualifiedTuitionAndRelatedExpenses_2.Size = New System.Drawing.Size(117, 15)
        Me.PaymentsReceivedForQualifiedTuitionAndRelatedExpenses_2.TabIndex = 2
        Me.PaymentsReceivedForQualifiedTuitionAndRelatedExpenses_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'RecipientSocialSecurityNumber_2
        '
        Me.RecipientSocialSecurityNumber_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RecipientSocialSecurityNumber_2.BackColor = System.Drawing.Color.Gainsboro
        Me.RecipientSocialSecurityNumber_2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RecipientSocialSecurityNumber_2.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecipientSocialSecurityNumber_2.ForeColor = System.Drawing.Color.Blue
        Me.RecipientSocialSecurityNumber_2.Location = New System.Drawing.Point(184, 149)
        Me.RecipientSocialSecurityNumber_2.Name = "RecipientSocialSecurityNumber_2"
        Me.RecipientSocialSecurityNumber_2.ReadOnly = True
        Me.RecipientSocialSecurityNumber_2.Size = New System.Drawing.Size(157, 15)
        Me.RecipientSocialSecurityNumber_2.TabIndex = 21
        '
        'RecipientStreetAddress_2
        '
        Me.RecipientStreetAddress_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RecipientStreetAddress_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RecipientStreetAddress_2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RecipientStreetAddress_2.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecipientStreetAddress_2.ForeColor = System.Drawing.Color.Blue
        Me.RecipientStreetAddress_2.Location = New System.Drawing.Point(16, 231)
        Me.RecipientStreetAddress_2.Name = "RecipientStreetAddress_2"
        Me.RecipientStreetAddress_2.ReadOnly = True
        Me.RecipientStreetAddress_2.Size = New System.Drawing.Size(329, 15)
        Me.RecipientStreetAddress_2.TabIndex = 24
        '
        'RecipientName1_2
        '
        Me.RecipientName1_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RecipientName1_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RecipientName1_2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RecipientName1_2.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecipientName1_2.ForeColor = System.Drawing.Color.Blue
        Me.RecipientName1_2.Location = New System.Drawing.Point(16, 198)
        Me.RecipientName1_2.Name = "RecipientName1_2"
        Me.RecipientName1_2.ReadOnly = True
        Me.RecipientName1_2.Size = New System.Drawing.Size(328, 15)
        Me.RecipientName1_2.TabIndex = 23
        '
        'RecipientName_2
        '
        Me.RecipientName_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RecipientName_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RecipientName_2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RecipientName_2.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecipientName_2.ForeColor = System.Drawing.Color.Blue
        Me.RecipientName_2.Location = New System.Drawing.Point(16, 181)
        Me.RecipientName_2.Name = "RecipientName_2"
        Me.RecipientName_2.ReadOnly = True
        Me.RecipientName_2.Size = New System.Drawing.Size(328, 15)
        Me.RecipientName_2.TabIndex = 22
        '
        'AccountNumber_2
        '
        Me.AccountNumber_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.AccountNumber_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.AccountNumber_2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.AccountNumber_2.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AccountNumber_2.ForeColor = System.Drawing.Color.Blue
        Me.AccountNumber_2.Location = New System.Drawing.Point(18, 296)
        Me.AccountNumber_2.Name = "AccountNumber_2"
        Me.AccountNumber_2.Size = New System.Drawing.Size(199, 15)
        Me.AccountNumber_2.TabIndex = 9
        '
        'RecipientCityStateZipcode_2
        '
        Me.RecipientCityStateZipcode_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RecipientCityStateZipcode_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RecipientCityStateZipcode_2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RecipientCityStateZipcode_2.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecipientCityStateZipcode_2.ForeColor = System.Drawing.Color.Blue
        Me.RecipientCityStateZipcode_2.Location = New System.Drawing.Point(15, 263)
        Me.RecipientCityStateZipcode_2.Name = "RecipientCityStateZipcode_2"
        Me.RecipientCityStateZipcode_2.ReadOnly = True
        Me.RecipientCityStateZipcode_2.Size = New System.Drawing.Size(329, 15)
        Me.RecipientCityStateZipcode_2.TabIndex = 22
        '
        'FilerName_2
        '
        Me.FilerName_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FilerName_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.FilerName_2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FilerName_2.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FilerName_2.ForeColor = System.Drawing.Color.Blue
        Me.FilerName_2.Location = New System.Drawing.Point(18, 53)
        Me.FilerName_2.Name = "FilerName_2"
        Me.FilerName_2.ReadOnly = True
        Me.FilerName_2.Size = New System.Drawing.Size(323, 15)
        Me.FilerName_2.TabIndex = 16
        '
        'FilerTelephone_2
        '
        Me.FilerTelephone_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FilerTelephone_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.FilerTelephone_2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FilerTelephone_2.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FilerTelephone_2.ForeColor = System.Drawing.Color.Blue
        Me.FilerTelephone_2.Location = New System.Drawing.Point(18, 117)
        Me.FilerTelephone_2.Name = "FilerTelephone_2"
        Me.FilerTelephone_2.ReadOnly = True
        Me.FilerTelephone_2.Size = New System.Drawing.Size(322, 15)
        Me.FilerTelephone_2.TabIndex = 19
        '
        'FilerCityStateZipcode_2
        '
        Me.FilerCityStateZipcode_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FilerCityStateZipcode_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.FilerCityStateZipcode_2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FilerCityStateZipcode_2.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FilerCityStateZipcode_2.ForeColor = System.Drawing.Color.Blue
        Me.FilerCityStateZipcode_2.Location = New System.Drawing.Point(18, 101)
        Me.FilerCityStateZipcode_2.Name = "FilerCityStateZipcode_2"
        Me.FilerCityStateZipcode_2.ReadOnly = True
        Me.FilerCityStateZipcode_2.Size = New System.Drawing.Size(322, 15)
        Me.FilerCityStateZipcode_2.TabIndex = 19
        '
        'FilerStreetAddress1_2
        '
        Me.FilerStreetAddress1_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FilerStreetAddress1_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.FilerStreetAddress1_2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FilerStreetAddress1_2.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FilerStreetAddress1_2.ForeColor = System.Drawing.Color.Blue
        Me.FilerStreetAddress1_2.Location = New System.Drawing.Point(18, 85)
        Me.FilerStreetAddress1_2.Name = "FilerStreetAddress1_2"
        Me.FilerStreetAddress1_2.ReadOnly = True
        Me.FilerStreetAddress1_2.Size = New System.Drawing.Size(323, 15)
        Me.FilerStreetAddress1_2.TabIndex = 18
        '
        'FilerStreetAddress_2
        '
        Me.FilerStreetAddress_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FilerStreetAddress_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.FilerStreetAddress_2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FilerStreetAddress_2.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FilerStreetAddress_2.ForeColor = System.Drawing.Color.Blue
        Me.FilerStreetAddress_2.Location = New System.Drawing.Point(18, 69)
        Me.FilerStreetAddress_2.Name = "FilerStreetAddress_2"
        Me.FilerStreetAddress_2.ReadOnly = True
        Me.FilerStreetAddress_2.Size = New System.Drawing.Size(323, 15)
        Me.FilerStreetAddress_2.TabIndex = 17
        '
        'IDRECIPIENT_2
        '
        Me.IDRECIPIENT_2.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IDRECIPIENT_2.ForeColor = System.Drawing.Color.Blue
        Me.IDRECIPIENT_2.Location = New System.Drawing.Point(676, 14)
        Me.IDRECIPIENT_2.Multiline = True
        Me.IDRECIPIENT_2.Name = "IDRECIPIENT_2"
        Me.IDRECIPIENT_2.ReadOnly = True
        Me.IDRECIPIENT_2.Size = New System.Drawing.Size(24, 18)
        Me.IDRECIPIENT_2.TabIndex = 0
        Me.IDRECIPIENT_2.Visible = False
        '
        'IDFILER_2
        '
        Me.IDFILER_2.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IDFILER_2.ForeColor = System.Drawing.Color.Blue
        Me.IDFILER_2.Location = New System.Drawing.Point(646, 15)
        Me.IDFILER_2.Multiline = True
        Me.IDFILER_2.Name = "IDFILER_2"
        Me.IDFILER_2.ReadOnly = True
        Me.IDFILER_2.Size = New System.Drawing.Size(24, 18)
        Me.IDFILER_2.TabIndex = 0
        Me.IDFILER_2.Visible = False
        '
        'CheckIfAtLeast_2
        '
        Me.CheckIfAtLeast_2.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.CheckIfAtLeast_2.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckIfAtLeast_2.ForeColor = System.Drawing.Color.Blue
        Me.CheckIfAtLeast_2.Location = New System.Drawing.Point(324, 286)
        Me.CheckIfAtLeast_2.MaxLength = 1
        Me.CheckIfAtLeast_2.Multiline = True
        Me.CheckIfAtLeast_2.Name = "CheckIfAtLeast_2"
        Me.CheckIfAtLeast_2.Size = New System.Drawing.Size(18, 18)
        Me.CheckIfAtLeast_2.TabIndex = 10
        Me.CheckIfAtLeast_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GraduateStudent_2
        '
        Me.GraduateStudent_2.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.GraduateStudent_2.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GraduateStudent_2.ForeColor = System.Drawing.Color.Blue
        Me.GraduateStudent_2.Location = New System.Drawing.Point(458, 288)
        Me.GraduateStudent_2.MaxLength = 1
        Me.GraduateStudent_2.Multiline = True
        Me.GraduateStudent_2.Name = "GraduateStudent_2"
        Me.GraduateStudent_2.Size = New System.Drawing.Size(18, 18)
        Me.GraduateStudent_2.TabIndex = 11
        Me.GraduateStudent_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CheckThisBox_2
        '
        Me.CheckThisBox_2.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.CheckThisBox_2.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckThisBox_2.ForeColor = System.Drawing.Color.Blue
        Me.CheckThisBox_2.Location = New System.Drawing.Point(595, 260)
        Me.CheckThisBox_2.MaxLength = 1
        Me.CheckThisBox_2.Multiline = True
        Me.CheckThisBox_2.Name = "CheckThisBox_2"
        Me.CheckThisBox_2.Size = New System.Drawing.Size(18, 18)
        Me.CheckThisBox_2.TabIndex = 8
        Me.CheckThisBox_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CheckIf_2
        '
        Me.CheckIf_2.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.CheckIf_2.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckIf_2.ForeColor = System.Drawing.Color.Blue
        Me.CheckIf_2.Location = New System.Drawing.Point(597, 146)
        Me.CheckIf_2.MaxLength = 1
        Me.CheckIf_2.Multiline = True
        Me.CheckIf_2.Name = "CheckIf_2"
        Me.CheckIf_2.Size = New System.Drawing.Size(18, 18)
        Me.CheckIf_2.TabIndex = 4
        Me.CheckIf_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Corrected_2
        '
        Me.Corrected_2.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Corrected_2.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Corrected_2.ForeColor = System.Drawing.Color.Blue
        Me.Corrected_2.Location = New System.Drawing.Point(274, 12)
        Me.Corrected_2.MaxLength = 1
        Me.Corrected_2.Multiline = True
        Me.Corrected_2.Name = "Corrected_2"
        Me.Corrected_2.Size = New System.Drawing.Size(20, 21)
        Me.Corrected_2.TabIndex = 1
        Me.Corrected_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Void_2
        '
        Me.Void_2.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Void_2.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Void_2.ForeColor = System.Drawing.Color.Blue
        Me.Void_2.Location = New System.Drawing.Point(195, 12)
        Me.Void_2.MaxLength = 1
        Me.Void_2.Multiline = True
        Me.Void_2.Name = "Void_2"
        Me.Void_2.Size = New System.Drawing.Size(20, 21)
        Me.Void_2.TabIndex = 0
        Me.Void_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'EFILE_2
        '
        Me.EFILE_2.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EFILE_2.ForeColor = System.Drawing.Color.Blue
        Me.EFILE_2.Location = New System.Drawing.Point(621, 15)
        Me.EFILE_2.Multiline = True
        Me.EFILE_2.Name = "EFILE_2"
        Me.EFILE_2.Size = New System.Drawing.Size(19, 18)
        Me.EFILE_2.TabIndex = 0
        Me.EFILE_2.Visible = False
        '
        'IDFORM_2
        '
        Me.IDFORM_2.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IDFORM_2.ForeColor = System.Drawing.Color.Blue
        Me.IDFORM_2.Location = New System.Drawing.Point(706, 14)
        Me.IDFORM_2.Multiline = True
        Me.IDFORM_2.Name = "IDFORM_2"
        Me.IDFORM_2.ReadOnly = True
        Me.IDFORM_2.Size = New System.Drawing.Size(22, 18)
        Me.IDFORM_2.TabIndex = 0
        Me.IDFORM_2.Visible = False
        '
        'Frm1098T
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ClientSize = New System.Drawing.Size(740, 406)
        Me.Controls.Add(Me.Frame1_2)
        Me.Controls.Add(Me.closeform)
        Me.Controls.Add(Me.Reset)
        Me.Controls.Add(Me.Save)
        Me.Controls.Add(Me.Frame1_1)
        Me.Controls.Add(Me.bt_close)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Frame1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "Frm1098T"
        Me.Text = "Frm1098T"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Frame1.ResumeLayout(False)
        Me.Frame1.PerformLayout()
        Me.Frame1_1.ResumeLayout(False)
        Me.Frame1_1.PerformLayout()
        Me.Frame1_2.ResumeLayout(False)
        Me.Frame1_2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
End Class
