<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormPrintBankForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormPrintBankForm))
        Me.Label1 = New System.Windows.Forms.Label
        Me.PrintAll = New System.Windows.Forms.CheckBox
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer
        Me.LineShape1 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape2 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.FormW2G = New System.Windows.Forms.CheckBox
        Me.Form8935 = New System.Windows.Forms.CheckBox
        Me.Form3922 = New System.Windows.Forms.CheckBox
        Me.Form3921 = New System.Windows.Forms.CheckBox
        Me.FormW2 = New System.Windows.Forms.CheckBox
        Me.ShapeContainer2 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Form1098T = New System.Windows.Forms.CheckBox
        Me.Form1098E = New System.Windows.Forms.CheckBox
        Me.Form1098C = New System.Windows.Forms.CheckBox
        Me.Form1098 = New System.Windows.Forms.CheckBox
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.Form5498SA = New System.Windows.Forms.CheckBox
        Me.Form5498ESA = New System.Windows.Forms.CheckBox
        Me.Form5498 = New System.Windows.Forms.CheckBox
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.Form1099S = New System.Windows.Forms.CheckBox
        Me.Form1099OID = New System.Windows.Forms.CheckBox
        Me.Form1099INT = New System.Windows.Forms.CheckBox
        Me.Form1099CAP = New System.Windows.Forms.CheckBox
        Me.Form1099R = New System.Windows.Forms.CheckBox
        Me.Form1099SA = New System.Windows.Forms.CheckBox
        Me.Form1099H = New System.Windows.Forms.CheckBox
        Me.Form1099C = New System.Windows.Forms.CheckBox
        Me.Form1099Q = New System.Windows.Forms.CheckBox
        Me.Form1099MISC = New System.Windows.Forms.CheckBox
        Me.Form1099G = New System.Windows.Forms.CheckBox
        Me.Form1099B = New System.Windows.Forms.CheckBox
        Me.Form1099PATR = New System.Windows.Forms.CheckBox
        Me.Form1099LTC = New System.Windows.Forms.CheckBox
        Me.Form1099DIV = New System.Windows.Forms.CheckBox
        Me.Form1099A = New System.Windows.Forms.CheckBox
        Me.GroupBox8 = New System.Windows.Forms.GroupBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.ComboName = New System.Windows.Forms.ComboBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.cbbCopys = New System.Windows.Forms.ComboBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.ChekAllCopy = New System.Windows.Forms.CheckBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtMarginTop = New System.Windows.Forms.TextBox
        Me.txtMarginLeft = New System.Windows.Forms.TextBox
        Me.Exitform = New System.Windows.Forms.Button
        Me.PrintForms = New System.Windows.Forms.Button
        Me.Label6 = New System.Windows.Forms.Label
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Blue
        Me.Label1.Location = New System.Drawing.Point(87, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(317, 44)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Select the Form(s) you need to print"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PrintAll
        '
        Me.PrintAll.AutoSize = True
        Me.PrintAll.BackColor = System.Drawing.Color.Transparent
        Me.PrintAll.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrintAll.ForeColor = System.Drawing.Color.MediumBlue
        Me.PrintAll.Location = New System.Drawing.Point(12, 50)
        Me.PrintAll.Name = "PrintAll"
        Me.PrintAll.Size = New System.Drawing.Size(75, 21)
        Me.PrintAll.TabIndex = 1
        Me.PrintAll.Text = "Print All"
        Me.PrintAll.UseVisualStyleBackColor = False
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape1})
        Me.ShapeContainer1.Size = New System.Drawing.Size(558, 482)
        Me.ShapeContainer1.TabIndex = 2
        Me.ShapeContainer1.TabStop = False
        '
        'LineShape1
        '
        Me.LineShape1.BorderColor = System.Drawing.Color.Teal
        Me.LineShape1.Name = "LineShape1"
        Me.LineShape1.X1 = -2
        Me.LineShape1.X2 = 560
        Me.LineShape1.Y1 = 78
        Me.LineShape1.Y2 = 78
        '
        'LineShape2
        '
        Me.LineShape2.BorderColor = System.Drawing.Color.Teal
        Me.LineShape2.Name = "LineShape2"
        Me.LineShape2.X1 = -4
        Me.LineShape2.X2 = 207
        Me.LineShape2.Y1 = 39
        Me.LineShape2.Y2 = 39
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.FormW2G)
        Me.GroupBox1.Controls.Add(Me.Form8935)
        Me.GroupBox1.Controls.Add(Me.Form3922)
        Me.GroupBox1.Controls.Add(Me.Form3921)
        Me.GroupBox1.Controls.Add(Me.FormW2)
        Me.GroupBox1.Controls.Add(Me.ShapeContainer2)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(12, 91)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(211, 117)
        Me.GroupBox1.TabIndex = 3
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Forms"
        '
        'FormW2G
        '
        Me.FormW2G.AutoSize = True
        Me.FormW2G.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormW2G.ForeColor = System.Drawing.Color.MediumBlue
        Me.FormW2G.Location = New System.Drawing.Point(10, 93)
        Me.FormW2G.Name = "FormW2G"
        Me.FormW2G.Size = New System.Drawing.Size(100, 21)
        Me.FormW2G.TabIndex = 1
        Me.FormW2G.Text = "Form W2-G"
        Me.FormW2G.UseVisualStyleBackColor = True
        '
        'Form8935
        '
        Me.Form8935.AutoSize = True
        Me.Form8935.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Form8935.ForeColor = System.Drawing.Color.MediumBlue
        Me.Form8935.Location = New System.Drawing.Point(10, 70)
        Me.Form8935.Name = "Form8935"
        Me.Form8935.Size = New System.Drawing.Size(95, 21)
        Me.Form8935.TabIndex = 1
        Me.Form8935.Text = "Form 8935"
        Me.Form8935.UseVisualStyleBackColor = True
        '
        'Form3922
        '
        Me.Form3922.AutoSize = True
        Me.Form3922.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Form3922.ForeColor = System.Drawing.Color.MediumBlue
        Me.Form3922.Location = New System.Drawing.Point(111, 93)
        Me.Form3922.Name = "Form3922"
        Me.Form3922.Size = New System.Drawing.Size(95, 21)
        Me.Form3922.TabIndex = 1
        Me.Form3922.Text = "Form 3922"
        Me.Form3922.UseVisualStyleBackColor = True
        '
        'Form3921
        '
        Me.Form3921.AutoSize = True
        Me.Form3921.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Form3921.ForeColor = System.Drawing.Color.MediumBlue
        Me.Form3921.Location = New System.Drawing.Point(111, 70)
        Me.Form3921.Name = "Form3921"
        Me.Form3921.Size = New System.Drawing.Size(95, 21)
        Me.Form3921.TabIndex = 1
        Me.Form3921.Text = "Form 3921"
        Me.Form3921.UseVisualStyleBackColor = True
        '
        'FormW2
        '
        Me.FormW2.AutoSize = True
        Me.FormW2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormW2.ForeColor = System.Drawing.Color.MediumBlue
        Me.FormW2.Location = New System.Drawing.Point(20, 29)
        Me.FormW2.Name = "FormW2"
        Me.FormW2.Size = New System.Drawing.Size(84, 21)
        Me.FormW2.TabIndex = 1
        Me.FormW2.Text = "Form W2"
        Me.FormW2.UseVisualStyleBackColor = True
        '
        'ShapeContainer2
        '
        Me.ShapeContainer2.Location = New System.Drawing.Point(3, 19)
        Me.ShapeContainer2.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer2.Name = "ShapeContainer2"
        Me.ShapeContainer2.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape2})
        Me.ShapeContainer2.Size = New System.Drawing.Size(205, 95)
        Me.ShapeContainer2.TabIndex = 2
        Me.ShapeContainer2.TabStop = False
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox2.Controls.Add(Me.Form1098T)
        Me.GroupBox2.Controls.Add(Me.Form1098E)
        Me.GroupBox2.Controls.Add(Me.Form1098C)
        Me.GroupBox2.Controls.Add(Me.Form1098)
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(252, 91)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(130, 117)
        Me.GroupBox2.TabIndex = 4
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "1098s"
        '
        'Form1098T
        '
        Me.Form1098T.AutoSize = True
        Me.Form1098T.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Form1098T.ForeColor = System.Drawing.Color.MediumBlue
        Me.Form1098T.Location = New System.Drawing.Point(18, 88)
        Me.Form1098T.Name = "Form1098T"
        Me.Form1098T.Size = New System.Drawing.Size(109, 21)
        Me.Form1098T.TabIndex = 1
        Me.Form1098T.Text = "Form 1098-T"
        Me.Form1098T.UseVisualStyleBackColor = True
        '
        'Form1098E
        '
        Me.Form1098E.AutoSize = True
        Me.Form1098E.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Form1098E.ForeColor = System.Drawing.Color.MediumBlue
        Me.Form1098E.Location = New System.Drawing.Point(18, 65)
        Me.Form1098E.Name = "Form1098E"
        Me.Form1098E.Size = New System.Drawing.Size(109, 21)
        Me.Form1098E.TabIndex = 1
        Me.Form1098E.Text = "Form 1098-E"
        Me.Form1098E.UseVisualStyleBackColor = True
        '
        'Form1098C
        '
        Me.Form1098C.AutoSize = True
        Me.Form1098C.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Form1098C.ForeColor = System.Drawing.Color.MediumBlue
        Me.Form1098C.Location = New System.Drawing.Point(18, 42)
        Me.Form1098C.Name = "Form1098C"
        Me.Form1098C.Size = New System.Drawing.Size(109, 21)
        Me.Form1098C.TabIndex = 1
        Me.Form1098C.Text = "Form 1098-C"
        Me.Form1098C.UseVisualStyleBackColor = True
        '
        'Form1098
        '
        Me.Form1098.AutoSize = True
        Me.Form1098.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Form1098.ForeColor = System.Drawing.Color.MediumBlue
        Me.Form1098.Location = New System.Drawing.Point(18, 19)
        Me.Form1098.Name = "Form1098"
        Me.Form1098.Size = New System.Drawing.Size(95, 21)
        Me.Form1098.TabIndex = 1
        Me.Form1098.Text = "Form 1098"
        Me.Form1098.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox3.Controls.Add(Me.Form5498SA)
        Me.GroupBox3.Controls.Add(Me.Form5498ESA)
        Me.GroupBox3.Controls.Add(Me.Form5498)
        Me.GroupBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(405, 91)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(150, 117)
        Me.GroupBox3.TabIndex = 4
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "5498s"
        '
        'Form5498SA
        '
        Me.Form5498SA.AutoSize = True
        Me.Form5498SA.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Form5498SA.ForeColor = System.Drawing.Color.MediumBlue
        Me.Form5498SA.Location = New System.Drawing.Point(18, 65)
        Me.Form5498SA.Name = "Form5498SA"
        Me.Form5498SA.Size = New System.Drawing.Size(118, 21)
        Me.Form5498SA.TabIndex = 1
        Me.Form5498SA.Text = "Form 5498-SA"
        Me.Form5498SA.UseVisualStyleBackColor = True
        '
        'Form5498ESA
        '
        Me.Form5498ESA.AutoSize = True
        Me.Form5498ESA.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Form5498ESA.ForeColor = System.Drawing.Color.MediumBlue
        Me.Form5498ESA.Location = New System.Drawing.Point(18, 42)
        Me.Form5498ESA.Name = "Form5498ESA"
        Me.Form5498ESA.Size = New System.Drawing.Size(127, 21)
        Me.Form5498ESA.TabIndex = 1
        Me.Form5498ESA.Text = "Form 5498-ESA"
        Me.Form5498ESA.UseVisualStyleBackColor = True
        '
        'Form5498
        '
        Me.Form5498.AutoSize = True
        Me.Form5498.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Form5498.ForeColor = System.Drawing.Color.MediumBlue
        Me.Form5498.Location = New System.Drawing.Point(18, 19)
        Me.Form5498.Name = "Form5498"
        Me.Form5498.Size = New System.Drawing.Size(95, 21)
        Me.Form5498.TabIndex = 1
        Me.Form5498.Text = "Form 5498"
        Me.Form5498.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox4.Controls.Add(Me.Form1099S)
        Me.GroupBox4.Controls.Add(Me.Form1099OID)
        Me.GroupBox4.Controls.Add(Me.Form1099INT)
        Me.GroupBox4.Controls.Add(Me.Form1099CAP)
        Me.GroupBox4.Controls.Add(Me.Form1099R)
        Me.GroupBox4.Controls.Add(Me.Form1099SA)
        Me.GroupBox4.Controls.Add(Me.Form1099H)
        Me.GroupBox4.Controls.Add(Me.Form1099C)
        Me.GroupBox4.Controls.Add(Me.Form1099Q)
        Me.GroupBox4.Controls.Add(Me.Form1099MISC)
        Me.GroupBox4.Controls.Add(Me.Form1099G)
        Me.GroupBox4.Controls.Add(Me.Form1099B)
        Me.GroupBox4.Controls.Add(Me.Form1099PATR)
        Me.GroupBox4.Controls.Add(Me.Form1099LTC)
        Me.GroupBox4.Controls.Add(Me.Form1099DIV)
        Me.GroupBox4.Controls.Add(Me.Form1099A)
        Me.GroupBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox4.Location = New System.Drawing.Point(12, 213)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(538, 127)
        Me.GroupBox4.TabIndex = 3
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "1099s"
        '
        'Form1099S
        '
        Me.Form1099S.AutoSize = True
        Me.Form1099S.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Form1099S.ForeColor = System.Drawing.Color.MediumBlue
        Me.Form1099S.Location = New System.Drawing.Point(398, 98)
        Me.Form1099S.Name = "Form1099S"
        Me.Form1099S.Size = New System.Drawing.Size(109, 21)
        Me.Form1099S.TabIndex = 1
        Me.Form1099S.Text = "Form 1099-S"
        Me.Form1099S.UseVisualStyleBackColor = True
        '
        'Form1099OID
        '
        Me.Form1099OID.AutoSize = True
        Me.Form1099OID.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Form1099OID.ForeColor = System.Drawing.Color.MediumBlue
        Me.Form1099OID.Location = New System.Drawing.Point(265, 98)
        Me.Form1099OID.Name = "Form1099OID"
        Me.Form1099OID.Size = New System.Drawing.Size(124, 21)
        Me.Form1099OID.TabIndex = 1
        Me.Form1099OID.Text = "Form 1099-OID"
        Me.Form1099OID.UseVisualStyleBackColor = True
        '
        'Form1099INT
        '
        Me.Form1099INT.AutoSize = True
        Me.Form1099INT.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Form1099INT.ForeColor = System.Drawing.Color.MediumBlue
        Me.Form1099INT.Location = New System.Drawing.Point(138, 98)
        Me.Form1099INT.Name = "Form1099INT"
        Me.Form1099INT.Size = New System.Drawing.Size(122, 21)
        Me.Form1099INT.TabIndex = 1
        Me.Form1099INT.Text = "Form 1099-INT"
        Me.Form1099INT.UseVisualStyleBackColor = True
        '
        'Form1099CAP
        '
        Me.Form1099CAP.AutoSize = True
        Me.Form1099CAP.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Form1099CAP.ForeColor = System.Drawing.Color.MediumBlue
        Me.Form1099CAP.Location = New System.Drawing.Point(10, 98)
        Me.Form1099CAP.Name = "Form1099CAP"
        Me.Form1099CAP.Size = New System.Drawing.Size(127, 21)
        Me.Form1099CAP.TabIndex = 1
        Me.Form1099CAP.Text = "Form 1099-CAP"
        Me.Form1099CAP.UseVisualStyleBackColor = True
        '
        'Form1099R
        '
        Me.Form1099R.AutoSize = True
        Me.Form1099R.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Form1099R.ForeColor = System.Drawing.Color.MediumBlue
        Me.Form1099R.Location = New System.Drawing.Point(398, 74)
        Me.Form1099R.Name = "Form1099R"
        Me.Form1099R.Size = New System.Drawing.Size(110, 21)
        Me.Form1099R.TabIndex = 1
        Me.Form1099R.Text = "Form 1099-R"
        Me.Form1099R.UseVisualStyleBackColor = True
        '
        'Form1099SA
        '
        Me.Form1099SA.AutoSize = True
        Me.Form1099SA.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Form1099SA.ForeColor = System.Drawing.Color.MediumBlue
        Me.Form1099SA.Location = New System.Drawing.Point(265, 74)
        Me.Form1099SA.Name = "Form1099SA"
        Me.Form1099SA.Size = New System.Drawing.Size(118, 21)
        Me.Form1099SA.TabIndex = 1
        Me.Form1099SA.Text = "Form 1099-SA"
        Me.Form1099SA.UseVisualStyleBackColor = True
        '
        'Form1099H
        '
        Me.Form1099H.AutoSize = True
        Me.Form1099H.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Form1099H.ForeColor = System.Drawing.Color.MediumBlue
        Me.Form1099H.Location = New System.Drawing.Point(138, 74)
        Me.Form1099H.Name = "Form1099H"
        Me.Form1099H.Size = New System.Drawing.Size(110, 21)
        Me.Form1099H.TabIndex = 1
        Me.Form1099H.Text = "Form 1099-H"
        Me.Form1099H.UseVisualStyleBackColor = True
        '
        'Form1099C
        '
        Me.Form1099C.AutoSize = True
        Me.Form1099C.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Form1099C.ForeColor = System.Drawing.Color.MediumBlue
        Me.Form1099C.Location = New System.Drawing.Point(10, 74)
        Me.Form1099C.Name = "Form1099C"
        Me.Form1099C.Size = New System.Drawing.Size(109, 21)
        Me.Form1099C.TabIndex = 1
        Me.Form1099C.Text = "Form 1099-C"
        Me.Form1099C.UseVisualStyleBackColor = True
        '
        'Form1099Q
        '
        Me.Form1099Q.AutoSize = True
        Me.Form1099Q.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Form1099Q.ForeColor = System.Drawing.Color.MediumBlue
        Me.Form1099Q.Location = New System.Drawing.Point(398, 50)
        Me.Form1099Q.Name = "Form1099Q"
        Me.Form1099Q.Size = New System.Drawing.Size(111, 21)
        Me.Form1099Q.TabIndex = 1
        Me.Form1099Q.Text = "Form 1099-Q"
        Me.Form1099Q.UseVisualStyleBackColor = True
        '
        'Form1099MISC
        '
        Me.Form1099MISC.AutoSize = True
        Me.Form1099MISC.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Form1099MISC.ForeColor = System.Drawing.Color.MediumBlue
        Me.Form1099MISC.Location = New System.Drawing.Point(265, 50)
        Me.Form1099MISC.Name = "Form1099MISC"
        Me.Form1099MISC.Size = New System.Drawing.Size(132, 21)
        Me.Form1099MISC.TabIndex = 1
        Me.Form1099MISC.Text = "Form 1099-MISC"
        Me.Form1099MISC.UseVisualStyleBackColor = True
        '
        'Form1099G
        '
        Me.Form1099G.AutoSize = True
        Me.Form1099G.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Form1099G.ForeColor = System.Drawing.Color.MediumBlue
        Me.Form1099G.Location = New System.Drawing.Point(138, 50)
        Me.Form1099G.Name = "Form1099G"
        Me.Form1099G.Size = New System.Drawing.Size(111, 21)
        Me.Form1099G.TabIndex = 1
        Me.Form1099G.Text = "Form 1099-G"
        Me.Form1099G.UseVisualStyleBackColor = True
        '
        'Form1099B
        '
        Me.Form1099B.AutoSize = True
        Me.Form1099B.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Form1099B.ForeColor = System.Drawing.Color.MediumBlue
        Me.Form1099B.Location = New System.Drawing.Point(10, 50)
        Me.Form1099B.Name = "Form1099B"
        Me.Form1099B.Size = New System.Drawing.Size(109, 21)
        Me.Form1099B.TabIndex = 1
        Me.Form1099B.Text = "Form 1099-B"
        Me.Form1099B.UseVisualStyleBackColor = True
        '
        'Form1099PATR
        '
        Me.Form1099PATR.AutoSize = True
        Me.Form1099PATR.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Form1099PATR.ForeColor = System.Drawing.Color.MediumBlue
        Me.Form1099PATR.Location = New System.Drawing.Point(398, 26)
        Me.Form1099PATR.Name = "Form1099PATR"
        Me.Form1099PATR.Size = New System.Drawing.Size(137, 21)
        Me.Form1099PATR.TabIndex = 1
        Me.Form1099PATR.Text = "Form 1099-PATR"
        Me.Form1099PATR.UseVisualStyleBackColor = True
        '
        'Form1099LTC
        '
        Me.Form1099LTC.AutoSize = True
        Me.Form1099LTC.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Form1099LTC.ForeColor = System.Drawing.Color.MediumBlue
        Me.Form1099LTC.Location = New System.Drawing.Point(265, 26)
        Me.Form1099LTC.Name = "Form1099LTC"
        Me.Form1099LTC.Size = New System.Drawing.Size(126, 21)
        Me.Form1099LTC.TabIndex = 1
        Me.Form1099LTC.Text = "Form 1099-LTC"
        Me.Form1099LTC.UseVisualStyleBackColor = True
        '
        'Form1099DIV
        '
        Me.Form1099DIV.AutoSize = True
        Me.Form1099DIV.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Form1099DIV.ForeColor = System.Drawing.Color.MediumBlue
        Me.Form1099DIV.Location = New System.Drawing.Point(138, 26)
        Me.Form1099DIV.Name = "Form1099DIV"
        Me.Form1099DIV.Size = New System.Drawing.Size(122, 21)
        Me.Form1099DIV.TabIndex = 1
        Me.Form1099DIV.Text = "Form 1099-DIV"
        Me.Form1099DIV.UseVisualStyleBackColor = True
        '
        'Form1099A
        '
        Me.Form1099A.AutoSize = True
        Me.Form1099A.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Form1099A.ForeColor = System.Drawing.Color.MediumBlue
        Me.Form1099A.Location = New System.Drawing.Point(10, 26)
        Me.Form1099A.Name = "Form1099A"
        Me.Form1099A.Size = New System.Drawing.Size(109, 21)
        Me.Form1099A.TabIndex = 1
        Me.Form1099A.Text = "Form 1099-A"
        Me.Form1099A.UseVisualStyleBackColor = True
        '
        'GroupBox8
        '
        Me.GroupBox8.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox8.Controls.Add(Me.Label6)
        Me.GroupBox8.Controls.Add(Me.ChekAllCopy)
        Me.GroupBox8.Controls.Add(Me.Label5)
        Me.GroupBox8.Controls.Add(Me.ComboName)
        Me.GroupBox8.Controls.Add(Me.Label4)
        Me.GroupBox8.Controls.Add(Me.cbbCopys)
        Me.GroupBox8.Controls.Add(Me.Label3)
        Me.GroupBox8.Controls.Add(Me.Label2)
        Me.GroupBox8.Controls.Add(Me.txtMarginTop)
        Me.GroupBox8.Controls.Add(Me.txtMarginLeft)
        Me.GroupBox8.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox8.ForeColor = System.Drawing.Color.MediumBlue
        Me.GroupBox8.Location = New System.Drawing.Point(11, 345)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(532, 72)
        Me.GroupBox8.TabIndex = 59
        Me.GroupBox8.TabStop = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label5.Location = New System.Drawing.Point(506, 46)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(15, 13)
        Me.Label5.TabIndex = 61
        Me.Label5.Text = "in"
        '
        'ComboName
        '
        Me.ComboName.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboName.FormattingEnabled = True
        Me.ComboName.Location = New System.Drawing.Point(79, 43)
        Me.ComboName.Name = "ComboName"
        Me.ComboName.Size = New System.Drawing.Size(305, 24)
        Me.ComboName.TabIndex = 1
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label4.Location = New System.Drawing.Point(506, 17)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(15, 13)
        Me.Label4.TabIndex = 63
        Me.Label4.Text = "in"
        '
        'cbbCopys
        '
        Me.cbbCopys.FormattingEnabled = True
        Me.cbbCopys.Location = New System.Drawing.Point(266, 16)
        Me.cbbCopys.Name = "cbbCopys"
        Me.cbbCopys.Size = New System.Drawing.Size(118, 24)
        Me.cbbCopys.TabIndex = 1
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label3.Location = New System.Drawing.Point(398, 46)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(61, 13)
        Me.Label3.TabIndex = 64
        Me.Label3.Text = "Margin Top"
        '
        'ChekAllCopy
        '
        Me.ChekAllCopy.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChekAllCopy.Location = New System.Drawing.Point(65, 19)
        Me.ChekAllCopy.Name = "ChekAllCopy"
        Me.ChekAllCopy.Size = New System.Drawing.Size(203, 23)
        Me.ChekAllCopy.TabIndex = 5
        Me.ChekAllCopy.Text = "All Copies (Except Copy A)                     "
        Me.ChekAllCopy.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label2.Location = New System.Drawing.Point(398, 17)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(60, 13)
        Me.Label2.TabIndex = 62
        Me.Label2.Text = "Margin Left"
        '
        'txtMarginTop
        '
        Me.txtMarginTop.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMarginTop.ForeColor = System.Drawing.Color.MediumSlateBlue
        Me.txtMarginTop.Location = New System.Drawing.Point(467, 43)
        Me.txtMarginTop.Name = "txtMarginTop"
        Me.txtMarginTop.Size = New System.Drawing.Size(33, 23)
        Me.txtMarginTop.TabIndex = 60
        Me.txtMarginTop.Text = "0.00"
        '
        'txtMarginLeft
        '
        Me.txtMarginLeft.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMarginLeft.ForeColor = System.Drawing.Color.MediumSlateBlue
        Me.txtMarginLeft.Location = New System.Drawing.Point(467, 14)
        Me.txtMarginLeft.Name = "txtMarginLeft"
        Me.txtMarginLeft.Size = New System.Drawing.Size(33, 23)
        Me.txtMarginLeft.TabIndex = 59
        Me.txtMarginLeft.Text = "0.00"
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
        Me.Exitform.Location = New System.Drawing.Point(308, 433)
        Me.Exitform.Name = "Exitform"
        Me.Exitform.Size = New System.Drawing.Size(79, 32)
        Me.Exitform.TabIndex = 61
        Me.Exitform.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Exitform.UseVisualStyleBackColor = False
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
        Me.PrintForms.Location = New System.Drawing.Point(182, 433)
        Me.PrintForms.Name = "PrintForms"
        Me.PrintForms.Size = New System.Drawing.Size(79, 32)
        Me.PrintForms.TabIndex = 60
        Me.PrintForms.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.PrintForms.UseVisualStyleBackColor = False
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Blue
        Me.Label6.Location = New System.Drawing.Point(5, 46)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(68, 18)
        Me.Label6.TabIndex = 0
        Me.Label6.Text = "Printer"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'FormPrintBankForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(558, 482)
        Me.Controls.Add(Me.Exitform)
        Me.Controls.Add(Me.PrintForms)
        Me.Controls.Add(Me.GroupBox8)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.PrintAll)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FormPrintBankForm"
        Me.Text = "Print "
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PrintAll As System.Windows.Forms.CheckBox
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents LineShape1 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents LineShape2 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents FormW2G As System.Windows.Forms.CheckBox
    Friend WithEvents Form8935 As System.Windows.Forms.CheckBox
    Friend WithEvents FormW2 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Form1098T As System.Windows.Forms.CheckBox
    Friend WithEvents Form1098E As System.Windows.Forms.CheckBox
    Friend WithEvents Form1098C As System.Windows.Forms.CheckBox
    Friend WithEvents Form1098 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Form5498SA As System.Windows.Forms.CheckBox
    Friend WithEvents Form5498ESA As System.Windows.Forms.CheckBox
    Friend WithEvents Form5498 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Form1099C As System.Windows.Forms.CheckBox
    Friend WithEvents Form1099B As System.Windows.Forms.CheckBox
    Friend WithEvents Form1099A As System.Windows.Forms.CheckBox
    Friend WithEvents Form1099S As System.Windows.Forms.CheckBox
    Friend WithEvents Form1099OID As System.Windows.Forms.CheckBox
    Friend WithEvents Form1099INT As System.Windows.Forms.CheckBox
    Friend WithEvents Form1099CAP As System.Windows.Forms.CheckBox
    Friend WithEvents Form1099R As System.Windows.Forms.CheckBox
    Friend WithEvents Form1099SA As System.Windows.Forms.CheckBox
    Friend WithEvents Form1099H As System.Windows.Forms.CheckBox
    Friend WithEvents Form1099Q As System.Windows.Forms.CheckBox
    Friend WithEvents Form1099MISC As System.Windows.Forms.CheckBox
    Friend WithEvents Form1099G As System.Windows.Forms.CheckBox
    Friend WithEvents Form1099PATR As System.Windows.Forms.CheckBox
    Friend WithEvents Form1099LTC As System.Windows.Forms.CheckBox
    Friend WithEvents Form1099DIV As System.Windows.Forms.CheckBox
    Friend WithEvents Form3922 As System.Windows.Forms.CheckBox
    Friend WithEvents Form3921 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents ComboName As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents cbbCopys As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents ChekAllCopy As System.Windows.Forms.CheckBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtMarginTop As System.Windows.Forms.TextBox
    Friend WithEvents txtMarginLeft As System.Windows.Forms.TextBox
    Friend WithEvents Exitform As System.Windows.Forms.Button
    Friend WithEvents PrintForms As System.Windows.Forms.Button
    Friend WithEvents ShapeContainer2 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents Label6 As System.Windows.Forms.Label
End Class
