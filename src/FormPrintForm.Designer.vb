<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormPrintForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormPrintForm))
        Me.Exitform = New System.Windows.Forms.Button()
        Me.Form1099S = New System.Windows.Forms.CheckBox()
        Me.Form1099OID = New System.Windows.Forms.CheckBox()
        Me.Form1099INT = New System.Windows.Forms.CheckBox()
        Me.Form1099PATR = New System.Windows.Forms.CheckBox()
        Me.Form1099R = New System.Windows.Forms.CheckBox()
        Me.Form1099LTC = New System.Windows.Forms.CheckBox()
        Me.Form3922 = New System.Windows.Forms.CheckBox()
        Me.Form3921 = New System.Windows.Forms.CheckBox()
        Me.FormW2G = New System.Windows.Forms.CheckBox()
        Me.Form8935 = New System.Windows.Forms.CheckBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Form1098T = New System.Windows.Forms.CheckBox()
        Me.Form1098E = New System.Windows.Forms.CheckBox()
        Me.Form1098C = New System.Windows.Forms.CheckBox()
        Me.Form1098 = New System.Windows.Forms.CheckBox()
        Me.PrintForms = New System.Windows.Forms.Button()
        Me.Form1099CAP = New System.Windows.Forms.CheckBox()
        Me.Form1099SA = New System.Windows.Forms.CheckBox()
        Me.Form1099DIV = New System.Windows.Forms.CheckBox()
        Me.Form1099Q = New System.Windows.Forms.CheckBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Form5498SA = New System.Windows.Forms.CheckBox()
        Me.Form1097BTC = New System.Windows.Forms.CheckBox()
        Me.Form5498ESA = New System.Windows.Forms.CheckBox()
        Me.Form5498 = New System.Windows.Forms.CheckBox()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.CheckPrintAll = New System.Windows.Forms.CheckBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Form1099H = New System.Windows.Forms.CheckBox()
        Me.Form1099MISC = New System.Windows.Forms.CheckBox()
        Me.Form1099A = New System.Windows.Forms.CheckBox()
        Me.Form1099G = New System.Windows.Forms.CheckBox()
        Me.Form1099C = New System.Windows.Forms.CheckBox()
        Me.Form1099B = New System.Windows.Forms.CheckBox()
        Me.ShapeContainer2 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.LineShape2 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.Frm1099s = New System.Windows.Forms.RadioButton()
        Me.FormW2 = New System.Windows.Forms.RadioButton()
        Me.cbbCopys = New System.Windows.Forms.ComboBox()
        Me.ChekAllCopy = New System.Windows.Forms.CheckBox()
        Me.RadioBlank = New System.Windows.Forms.RadioButton()
        Me.RadioPreFormatted = New System.Windows.Forms.RadioButton()
        Me.RadioFilledIn = New System.Windows.Forms.RadioButton()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.ComboName = New System.Windows.Forms.ComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtMarginTop = New System.Windows.Forms.TextBox()
        Me.txtMarginLeft = New System.Windows.Forms.TextBox()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Exitform
        '
        Me.Exitform.BackColor = System.Drawing.Color.White
        Me.Exitform.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Exitform.FlatAppearance.BorderSize = 0
        Me.Exitform.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Exitform.Font = New System.Drawing.Font("Arial", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Exitform.ForeColor = System.Drawing.Color.Transparent
        Me.Exitform.Image = CType(resources.GetObject("Exitform.Image"), System.Drawing.Image)
        Me.Exitform.Location = New System.Drawing.Point(358, 491)
        Me.Exitform.Name = "Exitform"
        Me.Exitform.Size = New System.Drawing.Size(79, 32)
        Me.Exitform.TabIndex = 56
        Me.Exitform.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Exitform.UseVisualStyleBackColor = False
        '
        'Form1099S
        '
        Me.Form1099S.AutoSize = True
        Me.Form1099S.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Form1099S.ForeColor = System.Drawing.Color.MediumBlue
        Me.Form1099S.Location = New System.Drawing.Point(472, 109)
        Me.Form1099S.Name = "Form1099S"
        Me.Form1099S.Size = New System.Drawing.Size(73, 20)
        Me.Form1099S.TabIndex = 0
        Me.Form1099S.Text = "1099-S"
        Me.Form1099S.UseVisualStyleBackColor = True
        '
        'Form1099OID
        '
        Me.Form1099OID.AutoSize = True
        Me.Form1099OID.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Form1099OID.ForeColor = System.Drawing.Color.MediumBlue
        Me.Form1099OID.Location = New System.Drawing.Point(315, 109)
        Me.Form1099OID.Name = "Form1099OID"
        Me.Form1099OID.Size = New System.Drawing.Size(88, 20)
        Me.Form1099OID.TabIndex = 0
        Me.Form1099OID.Text = "1099-OID"
        Me.Form1099OID.UseVisualStyleBackColor = True
        '
        'Form1099INT
        '
        Me.Form1099INT.AutoSize = True
        Me.Form1099INT.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Form1099INT.ForeColor = System.Drawing.Color.MediumBlue
        Me.Form1099INT.Location = New System.Drawing.Point(165, 109)
        Me.Form1099INT.Name = "Form1099INT"
        Me.Form1099INT.Size = New System.Drawing.Size(85, 20)
        Me.Form1099INT.TabIndex = 0
        Me.Form1099INT.Text = "1099-INT"
        Me.Form1099INT.UseVisualStyleBackColor = True
        '
        'Form1099PATR
        '
        Me.Form1099PATR.AutoSize = True
        Me.Form1099PATR.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Form1099PATR.ForeColor = System.Drawing.Color.MediumBlue
        Me.Form1099PATR.Location = New System.Drawing.Point(472, 24)
        Me.Form1099PATR.Name = "Form1099PATR"
        Me.Form1099PATR.Size = New System.Drawing.Size(101, 20)
        Me.Form1099PATR.TabIndex = 0
        Me.Form1099PATR.Text = "1099-PATR"
        Me.Form1099PATR.UseVisualStyleBackColor = True
        '
        'Form1099R
        '
        Me.Form1099R.AutoSize = True
        Me.Form1099R.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Form1099R.ForeColor = System.Drawing.Color.MediumBlue
        Me.Form1099R.Location = New System.Drawing.Point(472, 81)
        Me.Form1099R.Name = "Form1099R"
        Me.Form1099R.Size = New System.Drawing.Size(74, 20)
        Me.Form1099R.TabIndex = 0
        Me.Form1099R.Text = "1099-R"
        Me.Form1099R.UseVisualStyleBackColor = True
        '
        'Form1099LTC
        '
        Me.Form1099LTC.AutoSize = True
        Me.Form1099LTC.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Form1099LTC.ForeColor = System.Drawing.Color.MediumBlue
        Me.Form1099LTC.Location = New System.Drawing.Point(315, 24)
        Me.Form1099LTC.Name = "Form1099LTC"
        Me.Form1099LTC.Size = New System.Drawing.Size(91, 20)
        Me.Form1099LTC.TabIndex = 0
        Me.Form1099LTC.Text = "1099-LTC"
        Me.Form1099LTC.UseVisualStyleBackColor = True
        '
        'Form3922
        '
        Me.Form3922.AutoSize = True
        Me.Form3922.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Form3922.ForeColor = System.Drawing.Color.MediumBlue
        Me.Form3922.Location = New System.Drawing.Point(143, 38)
        Me.Form3922.Name = "Form3922"
        Me.Form3922.Size = New System.Drawing.Size(59, 20)
        Me.Form3922.TabIndex = 0
        Me.Form3922.Text = "3922"
        Me.Form3922.UseVisualStyleBackColor = True
        '
        'Form3921
        '
        Me.Form3921.AutoSize = True
        Me.Form3921.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Form3921.ForeColor = System.Drawing.Color.MediumBlue
        Me.Form3921.Location = New System.Drawing.Point(143, 14)
        Me.Form3921.Name = "Form3921"
        Me.Form3921.Size = New System.Drawing.Size(59, 20)
        Me.Form3921.TabIndex = 0
        Me.Form3921.Text = "3921"
        Me.Form3921.UseVisualStyleBackColor = True
        '
        'FormW2G
        '
        Me.FormW2G.AutoSize = True
        Me.FormW2G.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormW2G.ForeColor = System.Drawing.Color.MediumBlue
        Me.FormW2G.Location = New System.Drawing.Point(15, 87)
        Me.FormW2G.Name = "FormW2G"
        Me.FormW2G.Size = New System.Drawing.Size(64, 20)
        Me.FormW2G.TabIndex = 0
        Me.FormW2G.Text = "W-2G"
        Me.FormW2G.UseVisualStyleBackColor = True
        '
        'Form8935
        '
        Me.Form8935.AutoSize = True
        Me.Form8935.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Form8935.ForeColor = System.Drawing.Color.MediumBlue
        Me.Form8935.Location = New System.Drawing.Point(143, 63)
        Me.Form8935.Name = "Form8935"
        Me.Form8935.Size = New System.Drawing.Size(59, 20)
        Me.Form8935.TabIndex = 0
        Me.Form8935.Text = "8935"
        Me.Form8935.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox2.Controls.Add(Me.Form1098T)
        Me.GroupBox2.Controls.Add(Me.Form1098E)
        Me.GroupBox2.Controls.Add(Me.Form1098C)
        Me.GroupBox2.Controls.Add(Me.Form1098)
        Me.GroupBox2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.ForeColor = System.Drawing.Color.RoyalBlue
        Me.GroupBox2.Location = New System.Drawing.Point(161, 63)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(131, 114)
        Me.GroupBox2.TabIndex = 0
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "1098s"
        '
        'Form1098T
        '
        Me.Form1098T.AutoSize = True
        Me.Form1098T.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Form1098T.ForeColor = System.Drawing.Color.MediumBlue
        Me.Form1098T.Location = New System.Drawing.Point(14, 91)
        Me.Form1098T.Name = "Form1098T"
        Me.Form1098T.Size = New System.Drawing.Size(73, 20)
        Me.Form1098T.TabIndex = 0
        Me.Form1098T.Text = "1098-T"
        Me.Form1098T.UseVisualStyleBackColor = True
        '
        'Form1098E
        '
        Me.Form1098E.AutoSize = True
        Me.Form1098E.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Form1098E.ForeColor = System.Drawing.Color.MediumBlue
        Me.Form1098E.Location = New System.Drawing.Point(14, 68)
        Me.Form1098E.Name = "Form1098E"
        Me.Form1098E.Size = New System.Drawing.Size(73, 20)
        Me.Form1098E.TabIndex = 0
        Me.Form1098E.Text = "1098-E"
        Me.Form1098E.UseVisualStyleBackColor = True
        '
        'Form1098C
        '
        Me.Form1098C.AutoSize = True
        Me.Form1098C.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Form1098C.ForeColor = System.Drawing.Color.MediumBlue
        Me.Form1098C.Location = New System.Drawing.Point(14, 43)
        Me.Form1098C.Name = "Form1098C"
        Me.Form1098C.Size = New System.Drawing.Size(74, 20)
        Me.Form1098C.TabIndex = 0
        Me.Form1098C.Text = "1098-C"
        Me.Form1098C.UseVisualStyleBackColor = True
        '
        'Form1098
        '
        Me.Form1098.AutoSize = True
        Me.Form1098.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Form1098.ForeColor = System.Drawing.Color.MediumBlue
        Me.Form1098.Location = New System.Drawing.Point(14, 19)
        Me.Form1098.Name = "Form1098"
        Me.Form1098.Size = New System.Drawing.Size(59, 20)
        Me.Form1098.TabIndex = 0
        Me.Form1098.Text = "1098"
        Me.Form1098.UseVisualStyleBackColor = True
        '
        'PrintForms
        '
        Me.PrintForms.BackColor = System.Drawing.Color.White
        Me.PrintForms.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PrintForms.FlatAppearance.BorderSize = 0
        Me.PrintForms.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PrintForms.Font = New System.Drawing.Font("Arial", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrintForms.ForeColor = System.Drawing.Color.Transparent
        Me.PrintForms.Image = CType(resources.GetObject("PrintForms.Image"), System.Drawing.Image)
        Me.PrintForms.Location = New System.Drawing.Point(230, 491)
        Me.PrintForms.Name = "PrintForms"
        Me.PrintForms.Size = New System.Drawing.Size(79, 32)
        Me.PrintForms.TabIndex = 55
        Me.PrintForms.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.PrintForms.UseVisualStyleBackColor = False
        '
        'Form1099CAP
        '
        Me.Form1099CAP.AutoSize = True
        Me.Form1099CAP.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Form1099CAP.ForeColor = System.Drawing.Color.MediumBlue
        Me.Form1099CAP.Location = New System.Drawing.Point(16, 109)
        Me.Form1099CAP.Name = "Form1099CAP"
        Me.Form1099CAP.Size = New System.Drawing.Size(92, 20)
        Me.Form1099CAP.TabIndex = 0
        Me.Form1099CAP.Text = "1099-CAP"
        Me.Form1099CAP.UseVisualStyleBackColor = True
        '
        'Form1099SA
        '
        Me.Form1099SA.AutoSize = True
        Me.Form1099SA.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Form1099SA.ForeColor = System.Drawing.Color.MediumBlue
        Me.Form1099SA.Location = New System.Drawing.Point(315, 81)
        Me.Form1099SA.Name = "Form1099SA"
        Me.Form1099SA.Size = New System.Drawing.Size(82, 20)
        Me.Form1099SA.TabIndex = 0
        Me.Form1099SA.Text = "1099-SA"
        Me.Form1099SA.UseVisualStyleBackColor = True
        '
        'Form1099DIV
        '
        Me.Form1099DIV.AutoSize = True
        Me.Form1099DIV.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Form1099DIV.ForeColor = System.Drawing.Color.MediumBlue
        Me.Form1099DIV.Location = New System.Drawing.Point(165, 24)
        Me.Form1099DIV.Name = "Form1099DIV"
        Me.Form1099DIV.Size = New System.Drawing.Size(86, 20)
        Me.Form1099DIV.TabIndex = 0
        Me.Form1099DIV.Text = "1099-DIV"
        Me.Form1099DIV.UseVisualStyleBackColor = True
        '
        'Form1099Q
        '
        Me.Form1099Q.AutoSize = True
        Me.Form1099Q.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Form1099Q.ForeColor = System.Drawing.Color.MediumBlue
        Me.Form1099Q.Location = New System.Drawing.Point(472, 51)
        Me.Form1099Q.Name = "Form1099Q"
        Me.Form1099Q.Size = New System.Drawing.Size(75, 20)
        Me.Form1099Q.TabIndex = 0
        Me.Form1099Q.Text = "1099-Q"
        Me.Form1099Q.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox3.Controls.Add(Me.FormW2G)
        Me.GroupBox3.Controls.Add(Me.Form5498SA)
        Me.GroupBox3.Controls.Add(Me.Form1097BTC)
        Me.GroupBox3.Controls.Add(Me.Form8935)
        Me.GroupBox3.Controls.Add(Me.Form3922)
        Me.GroupBox3.Controls.Add(Me.Form5498ESA)
        Me.GroupBox3.Controls.Add(Me.Form5498)
        Me.GroupBox3.Controls.Add(Me.Form3921)
        Me.GroupBox3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.ForeColor = System.Drawing.Color.RoyalBlue
        Me.GroupBox3.Location = New System.Drawing.Point(310, 63)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(233, 111)
        Me.GroupBox3.TabIndex = 0
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Other Forms"
        '
        'Form5498SA
        '
        Me.Form5498SA.AutoSize = True
        Me.Form5498SA.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Form5498SA.ForeColor = System.Drawing.Color.MediumBlue
        Me.Form5498SA.Location = New System.Drawing.Point(14, 64)
        Me.Form5498SA.Name = "Form5498SA"
        Me.Form5498SA.Size = New System.Drawing.Size(82, 20)
        Me.Form5498SA.TabIndex = 0
        Me.Form5498SA.Text = "5498-SA"
        Me.Form5498SA.UseVisualStyleBackColor = True
        '
        'Form1097BTC
        '
        Me.Form1097BTC.AutoSize = True
        Me.Form1097BTC.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Form1097BTC.ForeColor = System.Drawing.Color.MediumBlue
        Me.Form1097BTC.Location = New System.Drawing.Point(143, 87)
        Me.Form1097BTC.Name = "Form1097BTC"
        Me.Form1097BTC.Size = New System.Drawing.Size(92, 20)
        Me.Form1097BTC.TabIndex = 0
        Me.Form1097BTC.Text = "1097-BTC"
        Me.Form1097BTC.UseVisualStyleBackColor = True
        '
        'Form5498ESA
        '
        Me.Form5498ESA.AutoSize = True
        Me.Form5498ESA.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Form5498ESA.ForeColor = System.Drawing.Color.MediumBlue
        Me.Form5498ESA.Location = New System.Drawing.Point(14, 42)
        Me.Form5498ESA.Name = "Form5498ESA"
        Me.Form5498ESA.Size = New System.Drawing.Size(91, 20)
        Me.Form5498ESA.TabIndex = 0
        Me.Form5498ESA.Text = "5498-ESA"
        Me.Form5498ESA.UseVisualStyleBackColor = True
        '
        'Form5498
        '
        Me.Form5498.AutoSize = True
        Me.Form5498.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Form5498.ForeColor = System.Drawing.Color.MediumBlue
        Me.Form5498.Location = New System.Drawing.Point(14, 18)
        Me.Form5498.Name = "Form5498"
        Me.Form5498.Size = New System.Drawing.Size(59, 20)
        Me.Form5498.TabIndex = 0
        Me.Form5498.Text = "5498"
        Me.Form5498.UseVisualStyleBackColor = True
        '
        'GroupBox5
        '
        Me.GroupBox5.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox5.Controls.Add(Me.GroupBox1)
        Me.GroupBox5.Controls.Add(Me.CheckPrintAll)
        Me.GroupBox5.Controls.Add(Me.GroupBox3)
        Me.GroupBox5.Controls.Add(Me.GroupBox2)
        Me.GroupBox5.Controls.Add(Me.GroupBox4)
        Me.GroupBox5.Controls.Add(Me.ShapeContainer2)
        Me.GroupBox5.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox5.ForeColor = System.Drawing.Color.DodgerBlue
        Me.GroupBox5.Location = New System.Drawing.Point(3, 68)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(644, 314)
        Me.GroupBox5.TabIndex = 57
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Print Form(s)"
        '
        'CheckPrintAll
        '
        Me.CheckPrintAll.AutoSize = True
        Me.CheckPrintAll.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckPrintAll.ForeColor = System.Drawing.Color.Crimson
        Me.CheckPrintAll.Location = New System.Drawing.Point(45, 29)
        Me.CheckPrintAll.Name = "CheckPrintAll"
        Me.CheckPrintAll.Size = New System.Drawing.Size(81, 22)
        Me.CheckPrintAll.TabIndex = 0
        Me.CheckPrintAll.Text = "Print All"
        Me.CheckPrintAll.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox4.Controls.Add(Me.Form1099S)
        Me.GroupBox4.Controls.Add(Me.Form1099OID)
        Me.GroupBox4.Controls.Add(Me.Form1099INT)
        Me.GroupBox4.Controls.Add(Me.Form1099CAP)
        Me.GroupBox4.Controls.Add(Me.Form1099PATR)
        Me.GroupBox4.Controls.Add(Me.Form1099R)
        Me.GroupBox4.Controls.Add(Me.Form1099LTC)
        Me.GroupBox4.Controls.Add(Me.Form1099SA)
        Me.GroupBox4.Controls.Add(Me.Form1099DIV)
        Me.GroupBox4.Controls.Add(Me.Form1099Q)
        Me.GroupBox4.Controls.Add(Me.Form1099H)
        Me.GroupBox4.Controls.Add(Me.Form1099MISC)
        Me.GroupBox4.Controls.Add(Me.Form1099A)
        Me.GroupBox4.Controls.Add(Me.Form1099G)
        Me.GroupBox4.Controls.Add(Me.Form1099C)
        Me.GroupBox4.Controls.Add(Me.Form1099B)
        Me.GroupBox4.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox4.ForeColor = System.Drawing.Color.RoyalBlue
        Me.GroupBox4.Location = New System.Drawing.Point(31, 171)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(584, 138)
        Me.GroupBox4.TabIndex = 0
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "1099s"
        '
        'Form1099H
        '
        Me.Form1099H.AutoSize = True
        Me.Form1099H.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Form1099H.ForeColor = System.Drawing.Color.MediumBlue
        Me.Form1099H.Location = New System.Drawing.Point(165, 81)
        Me.Form1099H.Name = "Form1099H"
        Me.Form1099H.Size = New System.Drawing.Size(73, 20)
        Me.Form1099H.TabIndex = 0
        Me.Form1099H.Text = "1099-H"
        Me.Form1099H.UseVisualStyleBackColor = True
        '
        'Form1099MISC
        '
        Me.Form1099MISC.AutoSize = True
        Me.Form1099MISC.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Form1099MISC.ForeColor = System.Drawing.Color.MediumBlue
        Me.Form1099MISC.Location = New System.Drawing.Point(315, 51)
        Me.Form1099MISC.Name = "Form1099MISC"
        Me.Form1099MISC.Size = New System.Drawing.Size(97, 20)
        Me.Form1099MISC.TabIndex = 0
        Me.Form1099MISC.Text = "1099-MISC"
        Me.Form1099MISC.UseVisualStyleBackColor = True
        '
        'Form1099A
        '
        Me.Form1099A.AutoSize = True
        Me.Form1099A.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Form1099A.ForeColor = System.Drawing.Color.MediumBlue
        Me.Form1099A.Location = New System.Drawing.Point(16, 24)
        Me.Form1099A.Name = "Form1099A"
        Me.Form1099A.Size = New System.Drawing.Size(73, 20)
        Me.Form1099A.TabIndex = 0
        Me.Form1099A.Text = "1099-A"
        Me.Form1099A.UseVisualStyleBackColor = True
        '
        'Form1099G
        '
        Me.Form1099G.AutoSize = True
        Me.Form1099G.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Form1099G.ForeColor = System.Drawing.Color.MediumBlue
        Me.Form1099G.Location = New System.Drawing.Point(165, 51)
        Me.Form1099G.Name = "Form1099G"
        Me.Form1099G.Size = New System.Drawing.Size(75, 20)
        Me.Form1099G.TabIndex = 0
        Me.Form1099G.Text = "1099-G"
        Me.Form1099G.UseVisualStyleBackColor = True
        '
        'Form1099C
        '
        Me.Form1099C.AutoSize = True
        Me.Form1099C.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Form1099C.ForeColor = System.Drawing.Color.MediumBlue
        Me.Form1099C.Location = New System.Drawing.Point(16, 81)
        Me.Form1099C.Name = "Form1099C"
        Me.Form1099C.Size = New System.Drawing.Size(74, 20)
        Me.Form1099C.TabIndex = 0
        Me.Form1099C.Text = "1099-C"
        Me.Form1099C.UseVisualStyleBackColor = True
        '
        'Form1099B
        '
        Me.Form1099B.AutoSize = True
        Me.Form1099B.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Form1099B.ForeColor = System.Drawing.Color.MediumBlue
        Me.Form1099B.Location = New System.Drawing.Point(16, 51)
        Me.Form1099B.Name = "Form1099B"
        Me.Form1099B.Size = New System.Drawing.Size(73, 20)
        Me.Form1099B.TabIndex = 0
        Me.Form1099B.Text = "1099-B"
        Me.Form1099B.UseVisualStyleBackColor = True
        '
        'ShapeContainer2
        '
        Me.ShapeContainer2.Location = New System.Drawing.Point(3, 19)
        Me.ShapeContainer2.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer2.Name = "ShapeContainer2"
        Me.ShapeContainer2.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape2})
        Me.ShapeContainer2.Size = New System.Drawing.Size(638, 292)
        Me.ShapeContainer2.TabIndex = 1
        Me.ShapeContainer2.TabStop = False
        '
        'LineShape2
        '
        Me.LineShape2.BorderColor = System.Drawing.SystemColors.ButtonShadow
        Me.LineShape2.Name = "LineShape2"
        Me.LineShape2.X1 = 4
        Me.LineShape2.X2 = 120
        Me.LineShape2.Y1 = -27
        Me.LineShape2.Y2 = -26
        '
        'Frm1099s
        '
        Me.Frm1099s.AutoSize = True
        Me.Frm1099s.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frm1099s.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Frm1099s.Location = New System.Drawing.Point(150, 22)
        Me.Frm1099s.Name = "Frm1099s"
        Me.Frm1099s.Size = New System.Drawing.Size(76, 22)
        Me.Frm1099s.TabIndex = 3
        Me.Frm1099s.TabStop = True
        Me.Frm1099s.Text = "1099(s)"
        Me.Frm1099s.UseVisualStyleBackColor = True
        '
        'FormW2
        '
        Me.FormW2.AutoSize = True
        Me.FormW2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormW2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.FormW2.Location = New System.Drawing.Point(63, 22)
        Me.FormW2.Name = "FormW2"
        Me.FormW2.Size = New System.Drawing.Size(67, 22)
        Me.FormW2.TabIndex = 2
        Me.FormW2.TabStop = True
        Me.FormW2.Text = "W2(s)"
        Me.FormW2.UseVisualStyleBackColor = True
        '
        'cbbCopys
        '
        Me.cbbCopys.ForeColor = System.Drawing.Color.MediumBlue
        Me.cbbCopys.FormattingEnabled = True
        Me.cbbCopys.Location = New System.Drawing.Point(209, 45)
        Me.cbbCopys.Name = "cbbCopys"
        Me.cbbCopys.Size = New System.Drawing.Size(72, 24)
        Me.cbbCopys.TabIndex = 1
        '
        'ChekAllCopy
        '
        Me.ChekAllCopy.AutoSize = True
        Me.ChekAllCopy.ForeColor = System.Drawing.Color.MediumBlue
        Me.ChekAllCopy.Location = New System.Drawing.Point(12, 47)
        Me.ChekAllCopy.Name = "ChekAllCopy"
        Me.ChekAllCopy.Size = New System.Drawing.Size(196, 20)
        Me.ChekAllCopy.TabIndex = 5
        Me.ChekAllCopy.Text = "All Copies (Except Copy A)"
        Me.ChekAllCopy.UseVisualStyleBackColor = True
        '
        'RadioBlank
        '
        Me.RadioBlank.AutoSize = True
        Me.RadioBlank.ForeColor = System.Drawing.Color.MediumBlue
        Me.RadioBlank.Location = New System.Drawing.Point(230, 17)
        Me.RadioBlank.Name = "RadioBlank"
        Me.RadioBlank.Size = New System.Drawing.Size(61, 20)
        Me.RadioBlank.TabIndex = 3
        Me.RadioBlank.TabStop = True
        Me.RadioBlank.Tag = "3"
        Me.RadioBlank.Text = "Blank"
        Me.RadioBlank.UseVisualStyleBackColor = True
        '
        'RadioPreFormatted
        '
        Me.RadioPreFormatted.AutoSize = True
        Me.RadioPreFormatted.ForeColor = System.Drawing.Color.MediumBlue
        Me.RadioPreFormatted.Location = New System.Drawing.Point(94, 17)
        Me.RadioPreFormatted.Name = "RadioPreFormatted"
        Me.RadioPreFormatted.Size = New System.Drawing.Size(118, 20)
        Me.RadioPreFormatted.TabIndex = 3
        Me.RadioPreFormatted.TabStop = True
        Me.RadioPreFormatted.Tag = "3"
        Me.RadioPreFormatted.Text = "Pre-Formatted"
        Me.RadioPreFormatted.UseVisualStyleBackColor = True
        '
        'RadioFilledIn
        '
        Me.RadioFilledIn.AutoSize = True
        Me.RadioFilledIn.ForeColor = System.Drawing.Color.MediumBlue
        Me.RadioFilledIn.Location = New System.Drawing.Point(7, 17)
        Me.RadioFilledIn.Name = "RadioFilledIn"
        Me.RadioFilledIn.Size = New System.Drawing.Size(75, 20)
        Me.RadioFilledIn.TabIndex = 3
        Me.RadioFilledIn.TabStop = True
        Me.RadioFilledIn.Tag = "3"
        Me.RadioFilledIn.Text = "Filled In"
        Me.RadioFilledIn.UseVisualStyleBackColor = True
        '
        'GroupBox8
        '
        Me.GroupBox8.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox8.Controls.Add(Me.Label6)
        Me.GroupBox8.Controls.Add(Me.Label5)
        Me.GroupBox8.Controls.Add(Me.ComboName)
        Me.GroupBox8.Controls.Add(Me.Label4)
        Me.GroupBox8.Controls.Add(Me.cbbCopys)
        Me.GroupBox8.Controls.Add(Me.Label3)
        Me.GroupBox8.Controls.Add(Me.ChekAllCopy)
        Me.GroupBox8.Controls.Add(Me.Label2)
        Me.GroupBox8.Controls.Add(Me.RadioBlank)
        Me.GroupBox8.Controls.Add(Me.txtMarginTop)
        Me.GroupBox8.Controls.Add(Me.txtMarginLeft)
        Me.GroupBox8.Controls.Add(Me.RadioFilledIn)
        Me.GroupBox8.Controls.Add(Me.RadioPreFormatted)
        Me.GroupBox8.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox8.ForeColor = System.Drawing.Color.MidnightBlue
        Me.GroupBox8.Location = New System.Drawing.Point(3, 384)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(644, 101)
        Me.GroupBox8.TabIndex = 58
        Me.GroupBox8.TabStop = False
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label6.Location = New System.Drawing.Point(24, 74)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(58, 18)
        Me.Label6.TabIndex = 65
        Me.Label6.Text = "Printer"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label5.Location = New System.Drawing.Point(622, 48)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(18, 16)
        Me.Label5.TabIndex = 61
        Me.Label5.Text = "in"
        '
        'ComboName
        '
        Me.ComboName.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboName.ForeColor = System.Drawing.Color.MediumBlue
        Me.ComboName.FormattingEnabled = True
        Me.ComboName.Location = New System.Drawing.Point(86, 73)
        Me.ComboName.Name = "ComboName"
        Me.ComboName.Size = New System.Drawing.Size(370, 24)
        Me.ComboName.TabIndex = 1
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label4.Location = New System.Drawing.Point(622, 19)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(18, 16)
        Me.Label4.TabIndex = 63
        Me.Label4.Text = "in"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label3.Location = New System.Drawing.Point(504, 48)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(73, 16)
        Me.Label3.TabIndex = 64
        Me.Label3.Text = "Margin Top"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label2.Location = New System.Drawing.Point(504, 19)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(72, 16)
        Me.Label2.TabIndex = 62
        Me.Label2.Text = "Margin Left"
        '
        'txtMarginTop
        '
        Me.txtMarginTop.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMarginTop.ForeColor = System.Drawing.Color.MediumSlateBlue
        Me.txtMarginTop.Location = New System.Drawing.Point(583, 45)
        Me.txtMarginTop.Name = "txtMarginTop"
        Me.txtMarginTop.Size = New System.Drawing.Size(33, 23)
        Me.txtMarginTop.TabIndex = 60
        Me.txtMarginTop.Text = "0.00"
        '
        'txtMarginLeft
        '
        Me.txtMarginLeft.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMarginLeft.ForeColor = System.Drawing.Color.MediumSlateBlue
        Me.txtMarginLeft.Location = New System.Drawing.Point(583, 16)
        Me.txtMarginLeft.Name = "txtMarginLeft"
        Me.txtMarginLeft.Size = New System.Drawing.Size(33, 23)
        Me.txtMarginLeft.TabIndex = 59
        Me.txtMarginLeft.Text = "0.00"
        '
        'GroupBox6
        '
        Me.GroupBox6.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox6.Controls.Add(Me.Frm1099s)
        Me.GroupBox6.Controls.Add(Me.FormW2)
        Me.GroupBox6.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox6.ForeColor = System.Drawing.Color.DodgerBlue
        Me.GroupBox6.Location = New System.Drawing.Point(178, 11)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(292, 50)
        Me.GroupBox6.TabIndex = 4
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Select the Form(s) you want to print"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Font = New System.Drawing.Font("Tahoma", 1.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(166, 122)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(313, 70)
        Me.GroupBox1.TabIndex = 65
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Visible = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Crimson
        Me.Label1.Location = New System.Drawing.Point(19, 11)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(188, 18)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Printing is in processing"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Crimson
        Me.Label7.Location = New System.Drawing.Point(73, 40)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(99, 15)
        Me.Label7.TabIndex = 0
        Me.Label7.Text = "PLEASE WAIT ...."
        '
        'FormPrintForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.GhostWhite
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(658, 535)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.Exitform)
        Me.Controls.Add(Me.PrintForms)
        Me.Controls.Add(Me.GroupBox8)
        Me.Controls.Add(Me.GroupBox5)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FormPrintForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Print Form(s)"
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Exitform As System.Windows.Forms.Button
    Friend WithEvents Form1099S As System.Windows.Forms.CheckBox
    Friend WithEvents Form1099OID As System.Windows.Forms.CheckBox
    Friend WithEvents Form1099INT As System.Windows.Forms.CheckBox
    Friend WithEvents Form1099PATR As System.Windows.Forms.CheckBox
    Friend WithEvents Form1099R As System.Windows.Forms.CheckBox
    Friend WithEvents Form1099LTC As System.Windows.Forms.CheckBox
    Friend WithEvents FormW2G As System.Windows.Forms.CheckBox
    Friend WithEvents Form8935 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Form1098T As System.Windows.Forms.CheckBox
    Friend WithEvents Form1098E As System.Windows.Forms.CheckBox
    Friend WithEvents Form1098C As System.Windows.Forms.CheckBox
    Friend WithEvents Form1098 As System.Windows.Forms.CheckBox
    Friend WithEvents PrintForms As System.Windows.Forms.Button
    Friend WithEvents Form1099CAP As System.Windows.Forms.CheckBox
    Friend WithEvents Form1099SA As System.Windows.Forms.CheckBox
    Friend WithEvents Form1099DIV As System.Windows.Forms.CheckBox
    Friend WithEvents Form1099Q As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Form5498SA As System.Windows.Forms.CheckBox
    Friend WithEvents Form5498ESA As System.Windows.Forms.CheckBox
    Friend WithEvents Form5498 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Form1099H As System.Windows.Forms.CheckBox
    Friend WithEvents Form1099MISC As System.Windows.Forms.CheckBox
    Friend WithEvents Form1099A As System.Windows.Forms.CheckBox
    Friend WithEvents Form1099G As System.Windows.Forms.CheckBox
    Friend WithEvents Form1099C As System.Windows.Forms.CheckBox
    Friend WithEvents Form1099B As System.Windows.Forms.CheckBox
    Friend WithEvents ShapeContainer2 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents LineShape2 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents cbbCopys As System.Windows.Forms.ComboBox
    Friend WithEvents ChekAllCopy As System.Windows.Forms.CheckBox
    Friend WithEvents RadioBlank As System.Windows.Forms.RadioButton
    Friend WithEvents RadioPreFormatted As System.Windows.Forms.RadioButton
    Friend WithEvents RadioFilledIn As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents ComboName As System.Windows.Forms.ComboBox
    Friend WithEvents CheckPrintAll As System.Windows.Forms.CheckBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtMarginTop As System.Windows.Forms.TextBox
    Friend WithEvents txtMarginLeft As System.Windows.Forms.TextBox
    Friend WithEvents Form3922 As System.Windows.Forms.CheckBox
    Friend WithEvents Form3921 As System.Windows.Forms.CheckBox
    Friend WithEvents Frm1099s As System.Windows.Forms.RadioButton
    Friend WithEvents FormW2 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Form1097BTC As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
End Class
