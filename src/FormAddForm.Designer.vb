<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormAddForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormAddForm))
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
        Me.Form3921 = New System.Windows.Forms.CheckBox
        Me.Form3922 = New System.Windows.Forms.CheckBox
        Me.Form1099CAP = New System.Windows.Forms.CheckBox
        Me.Form1099PATR = New System.Windows.Forms.CheckBox
        Me.Form1099R = New System.Windows.Forms.CheckBox
        Me.Form1099LTC = New System.Windows.Forms.CheckBox
        Me.Form1099SA = New System.Windows.Forms.CheckBox
        Me.Form1099DIV = New System.Windows.Forms.CheckBox
        Me.Form1099Q = New System.Windows.Forms.CheckBox
        Me.Form1099H = New System.Windows.Forms.CheckBox
        Me.Form1099MISC = New System.Windows.Forms.CheckBox
        Me.Form1099A = New System.Windows.Forms.CheckBox
        Me.Form1099G = New System.Windows.Forms.CheckBox
        Me.Form1099C = New System.Windows.Forms.CheckBox
        Me.Form1099B = New System.Windows.Forms.CheckBox
        Me.Form8935 = New System.Windows.Forms.CheckBox
        Me.FormW2 = New System.Windows.Forms.CheckBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.FormW2G = New System.Windows.Forms.CheckBox
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer
        Me.LineShape1 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.AddForm = New System.Windows.Forms.Button
        Me.Exitform = New System.Windows.Forms.Button
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.Form1097BTC = New System.Windows.Forms.CheckBox
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox2.Controls.Add(Me.Form1098T)
        Me.GroupBox2.Controls.Add(Me.Form1098E)
        Me.GroupBox2.Controls.Add(Me.Form1098C)
        Me.GroupBox2.Controls.Add(Me.Form1098)
        Me.GroupBox2.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.ForeColor = System.Drawing.Color.DodgerBlue
        Me.GroupBox2.Location = New System.Drawing.Point(214, 39)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(194, 136)
        Me.GroupBox2.TabIndex = 0
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "1098s"
        '
        'Form1098T
        '
        Me.Form1098T.AutoSize = True
        Me.Form1098T.Font = New System.Drawing.Font("Arial", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Form1098T.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Form1098T.Location = New System.Drawing.Point(31, 107)
        Me.Form1098T.Name = "Form1098T"
        Me.Form1098T.Size = New System.Drawing.Size(114, 22)
        Me.Form1098T.TabIndex = 7
        Me.Form1098T.Text = "Form 1098-T"
        Me.Form1098T.UseVisualStyleBackColor = True
        '
        'Form1098E
        '
        Me.Form1098E.AutoSize = True
        Me.Form1098E.Font = New System.Drawing.Font("Arial", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Form1098E.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Form1098E.Location = New System.Drawing.Point(31, 79)
        Me.Form1098E.Name = "Form1098E"
        Me.Form1098E.Size = New System.Drawing.Size(114, 22)
        Me.Form1098E.TabIndex = 6
        Me.Form1098E.Text = "Form 1098-E"
        Me.Form1098E.UseVisualStyleBackColor = True
        '
        'Form1098C
        '
        Me.Form1098C.AutoSize = True
        Me.Form1098C.Font = New System.Drawing.Font("Arial", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Form1098C.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Form1098C.Location = New System.Drawing.Point(31, 50)
        Me.Form1098C.Name = "Form1098C"
        Me.Form1098C.Size = New System.Drawing.Size(115, 22)
        Me.Form1098C.TabIndex = 5
        Me.Form1098C.Text = "Form 1098-C"
        Me.Form1098C.UseVisualStyleBackColor = True
        '
        'Form1098
        '
        Me.Form1098.AutoSize = True
        Me.Form1098.Font = New System.Drawing.Font("Arial", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Form1098.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Form1098.Location = New System.Drawing.Point(31, 22)
        Me.Form1098.Name = "Form1098"
        Me.Form1098.Size = New System.Drawing.Size(99, 22)
        Me.Form1098.TabIndex = 4
        Me.Form1098.Text = "Form 1098"
        Me.Form1098.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox3.Controls.Add(Me.Form5498SA)
        Me.GroupBox3.Controls.Add(Me.Form5498ESA)
        Me.GroupBox3.Controls.Add(Me.Form5498)
        Me.GroupBox3.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.ForeColor = System.Drawing.Color.DodgerBlue
        Me.GroupBox3.Location = New System.Drawing.Point(428, 40)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(188, 136)
        Me.GroupBox3.TabIndex = 0
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "5498s"
        '
        'Form5498SA
        '
        Me.Form5498SA.AutoSize = True
        Me.Form5498SA.Font = New System.Drawing.Font("Arial", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Form5498SA.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Form5498SA.Location = New System.Drawing.Point(28, 81)
        Me.Form5498SA.Name = "Form5498SA"
        Me.Form5498SA.Size = New System.Drawing.Size(123, 22)
        Me.Form5498SA.TabIndex = 10
        Me.Form5498SA.Text = "Form 5498-SA"
        Me.Form5498SA.UseVisualStyleBackColor = True
        '
        'Form5498ESA
        '
        Me.Form5498ESA.AutoSize = True
        Me.Form5498ESA.Font = New System.Drawing.Font("Arial", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Form5498ESA.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Form5498ESA.Location = New System.Drawing.Point(28, 53)
        Me.Form5498ESA.Name = "Form5498ESA"
        Me.Form5498ESA.Size = New System.Drawing.Size(133, 22)
        Me.Form5498ESA.TabIndex = 9
        Me.Form5498ESA.Text = "Form 5498-ESA"
        Me.Form5498ESA.UseVisualStyleBackColor = True
        '
        'Form5498
        '
        Me.Form5498.AutoSize = True
        Me.Form5498.Font = New System.Drawing.Font("Arial", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Form5498.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Form5498.Location = New System.Drawing.Point(28, 25)
        Me.Form5498.Name = "Form5498"
        Me.Form5498.Size = New System.Drawing.Size(99, 22)
        Me.Form5498.TabIndex = 8
        Me.Form5498.Text = "Form 5498"
        Me.Form5498.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox4.Controls.Add(Me.Form1099S)
        Me.GroupBox4.Controls.Add(Me.Form1099OID)
        Me.GroupBox4.Controls.Add(Me.Form1099INT)
        Me.GroupBox4.Controls.Add(Me.Form3921)
        Me.GroupBox4.Controls.Add(Me.Form3922)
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
        Me.GroupBox4.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox4.ForeColor = System.Drawing.Color.DodgerBlue
        Me.GroupBox4.Location = New System.Drawing.Point(8, 191)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(611, 162)
        Me.GroupBox4.TabIndex = 0
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "1099s"
        '
        'Form1099S
        '
        Me.Form1099S.AutoSize = True
        Me.Form1099S.Font = New System.Drawing.Font("Arial", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Form1099S.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Form1099S.Location = New System.Drawing.Point(459, 108)
        Me.Form1099S.Name = "Form1099S"
        Me.Form1099S.Size = New System.Drawing.Size(114, 22)
        Me.Form1099S.TabIndex = 28
        Me.Form1099S.Text = "Form 1099-S"
        Me.Form1099S.UseVisualStyleBackColor = True
        '
        'Form1099OID
        '
        Me.Form1099OID.AutoSize = True
        Me.Form1099OID.Font = New System.Drawing.Font("Arial", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Form1099OID.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Form1099OID.Location = New System.Drawing.Point(309, 108)
        Me.Form1099OID.Name = "Form1099OID"
        Me.Form1099OID.Size = New System.Drawing.Size(131, 22)
        Me.Form1099OID.TabIndex = 24
        Me.Form1099OID.Text = "Form 1099-OID"
        Me.Form1099OID.UseVisualStyleBackColor = True
        '
        'Form1099INT
        '
        Me.Form1099INT.AutoSize = True
        Me.Form1099INT.Font = New System.Drawing.Font("Arial", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Form1099INT.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Form1099INT.Location = New System.Drawing.Point(160, 108)
        Me.Form1099INT.Name = "Form1099INT"
        Me.Form1099INT.Size = New System.Drawing.Size(129, 22)
        Me.Form1099INT.TabIndex = 19
        Me.Form1099INT.Text = "Form 1099-INT"
        Me.Form1099INT.UseVisualStyleBackColor = True
        '
        'Form3921
        '
        Me.Form3921.AutoSize = True
        Me.Form3921.Font = New System.Drawing.Font("Arial", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Form3921.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Form3921.Location = New System.Drawing.Point(16, 136)
        Me.Form3921.Name = "Form3921"
        Me.Form3921.Size = New System.Drawing.Size(99, 22)
        Me.Form3921.TabIndex = 15
        Me.Form3921.Text = "Form 3921"
        Me.Form3921.UseVisualStyleBackColor = True
        '
        'Form3922
        '
        Me.Form3922.AutoSize = True
        Me.Form3922.Font = New System.Drawing.Font("Arial", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Form3922.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Form3922.Location = New System.Drawing.Point(160, 136)
        Me.Form3922.Name = "Form3922"
        Me.Form3922.Size = New System.Drawing.Size(99, 22)
        Me.Form3922.TabIndex = 20
        Me.Form3922.Text = "Form 3922"
        Me.Form3922.UseVisualStyleBackColor = True
        '
        'Form1099CAP
        '
        Me.Form1099CAP.AutoSize = True
        Me.Form1099CAP.Font = New System.Drawing.Font("Arial", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Form1099CAP.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Form1099CAP.Location = New System.Drawing.Point(16, 108)
        Me.Form1099CAP.Name = "Form1099CAP"
        Me.Form1099CAP.Size = New System.Drawing.Size(134, 22)
        Me.Form1099CAP.TabIndex = 14
        Me.Form1099CAP.Text = "Form 1099-CAP"
        Me.Form1099CAP.UseVisualStyleBackColor = True
        '
        'Form1099PATR
        '
        Me.Form1099PATR.AutoSize = True
        Me.Form1099PATR.Font = New System.Drawing.Font("Arial", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Form1099PATR.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Form1099PATR.Location = New System.Drawing.Point(459, 23)
        Me.Form1099PATR.Name = "Form1099PATR"
        Me.Form1099PATR.Size = New System.Drawing.Size(142, 22)
        Me.Form1099PATR.TabIndex = 25
        Me.Form1099PATR.Text = "Form 1099-PATR"
        Me.Form1099PATR.UseVisualStyleBackColor = True
        '
        'Form1099R
        '
        Me.Form1099R.AutoSize = True
        Me.Form1099R.Font = New System.Drawing.Font("Arial", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Form1099R.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Form1099R.Location = New System.Drawing.Point(459, 80)
        Me.Form1099R.Name = "Form1099R"
        Me.Form1099R.Size = New System.Drawing.Size(115, 22)
        Me.Form1099R.TabIndex = 27
        Me.Form1099R.Text = "Form 1099-R"
        Me.Form1099R.UseVisualStyleBackColor = True
        '
        'Form1099LTC
        '
        Me.Form1099LTC.AutoSize = True
        Me.Form1099LTC.Font = New System.Drawing.Font("Arial", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Form1099LTC.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Form1099LTC.Location = New System.Drawing.Point(309, 23)
        Me.Form1099LTC.Name = "Form1099LTC"
        Me.Form1099LTC.Size = New System.Drawing.Size(133, 22)
        Me.Form1099LTC.TabIndex = 21
        Me.Form1099LTC.Text = "Form 1099-LTC"
        Me.Form1099LTC.UseVisualStyleBackColor = True
        '
        'Form1099SA
        '
        Me.Form1099SA.AutoSize = True
        Me.Form1099SA.Font = New System.Drawing.Font("Arial", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Form1099SA.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Form1099SA.Location = New System.Drawing.Point(309, 80)
        Me.Form1099SA.Name = "Form1099SA"
        Me.Form1099SA.Size = New System.Drawing.Size(123, 22)
        Me.Form1099SA.TabIndex = 23
        Me.Form1099SA.Text = "Form 1099-SA"
        Me.Form1099SA.UseVisualStyleBackColor = True
        '
        'Form1099DIV
        '
        Me.Form1099DIV.AutoSize = True
        Me.Form1099DIV.Font = New System.Drawing.Font("Arial", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Form1099DIV.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Form1099DIV.Location = New System.Drawing.Point(160, 23)
        Me.Form1099DIV.Name = "Form1099DIV"
        Me.Form1099DIV.Size = New System.Drawing.Size(128, 22)
        Me.Form1099DIV.TabIndex = 16
        Me.Form1099DIV.Text = "Form 1099-DIV"
        Me.Form1099DIV.UseVisualStyleBackColor = True
        '
        'Form1099Q
        '
        Me.Form1099Q.AutoSize = True
        Me.Form1099Q.Font = New System.Drawing.Font("Arial", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Form1099Q.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Form1099Q.Location = New System.Drawing.Point(459, 50)
        Me.Form1099Q.Name = "Form1099Q"
        Me.Form1099Q.Size = New System.Drawing.Size(116, 22)
        Me.Form1099Q.TabIndex = 26
        Me.Form1099Q.Text = "Form 1099-Q"
        Me.Form1099Q.UseVisualStyleBackColor = True
        '
        'Form1099H
        '
        Me.Form1099H.AutoSize = True
        Me.Form1099H.Font = New System.Drawing.Font("Arial", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Form1099H.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Form1099H.Location = New System.Drawing.Point(160, 80)
        Me.Form1099H.Name = "Form1099H"
        Me.Form1099H.Size = New System.Drawing.Size(115, 22)
        Me.Form1099H.TabIndex = 18
        Me.Form1099H.Text = "Form 1099-H"
        Me.Form1099H.UseVisualStyleBackColor = True
        '
        'Form1099MISC
        '
        Me.Form1099MISC.AutoSize = True
        Me.Form1099MISC.Font = New System.Drawing.Font("Arial", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Form1099MISC.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Form1099MISC.Location = New System.Drawing.Point(309, 50)
        Me.Form1099MISC.Name = "Form1099MISC"
        Me.Form1099MISC.Size = New System.Drawing.Size(142, 22)
        Me.Form1099MISC.TabIndex = 22
        Me.Form1099MISC.Text = "Form 1099-MISC"
        Me.Form1099MISC.UseVisualStyleBackColor = True
        '
        'Form1099A
        '
        Me.Form1099A.AutoSize = True
        Me.Form1099A.Font = New System.Drawing.Font("Arial", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Form1099A.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Form1099A.Location = New System.Drawing.Point(16, 23)
        Me.Form1099A.Name = "Form1099A"
        Me.Form1099A.Size = New System.Drawing.Size(113, 22)
        Me.Form1099A.TabIndex = 11
        Me.Form1099A.Text = "Form 1099-A"
        Me.Form1099A.UseVisualStyleBackColor = True
        '
        'Form1099G
        '
        Me.Form1099G.AutoSize = True
        Me.Form1099G.Font = New System.Drawing.Font("Arial", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Form1099G.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Form1099G.Location = New System.Drawing.Point(160, 50)
        Me.Form1099G.Name = "Form1099G"
        Me.Form1099G.Size = New System.Drawing.Size(116, 22)
        Me.Form1099G.TabIndex = 17
        Me.Form1099G.Text = "Form 1099-G"
        Me.Form1099G.UseVisualStyleBackColor = True
        '
        'Form1099C
        '
        Me.Form1099C.AutoSize = True
        Me.Form1099C.Font = New System.Drawing.Font("Arial", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Form1099C.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Form1099C.Location = New System.Drawing.Point(16, 80)
        Me.Form1099C.Name = "Form1099C"
        Me.Form1099C.Size = New System.Drawing.Size(115, 22)
        Me.Form1099C.TabIndex = 13
        Me.Form1099C.Text = "Form 1099-C"
        Me.Form1099C.UseVisualStyleBackColor = True
        '
        'Form1099B
        '
        Me.Form1099B.AutoSize = True
        Me.Form1099B.Font = New System.Drawing.Font("Arial", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Form1099B.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Form1099B.Location = New System.Drawing.Point(16, 50)
        Me.Form1099B.Name = "Form1099B"
        Me.Form1099B.Size = New System.Drawing.Size(115, 22)
        Me.Form1099B.TabIndex = 12
        Me.Form1099B.Text = "Form 1099-B"
        Me.Form1099B.UseVisualStyleBackColor = True
        '
        'Form8935
        '
        Me.Form8935.AutoSize = True
        Me.Form8935.Font = New System.Drawing.Font("Arial", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Form8935.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Form8935.Location = New System.Drawing.Point(20, 62)
        Me.Form8935.Name = "Form8935"
        Me.Form8935.Size = New System.Drawing.Size(99, 22)
        Me.Form8935.TabIndex = 2
        Me.Form8935.Text = "Form 8935"
        Me.Form8935.UseVisualStyleBackColor = True
        '
        'FormW2
        '
        Me.FormW2.AutoSize = True
        Me.FormW2.Font = New System.Drawing.Font("Arial", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormW2.ForeColor = System.Drawing.Color.RoyalBlue
        Me.FormW2.Location = New System.Drawing.Point(24, 27)
        Me.FormW2.Name = "FormW2"
        Me.FormW2.Size = New System.Drawing.Size(88, 22)
        Me.FormW2.TabIndex = 1
        Me.FormW2.Text = "Form W2"
        Me.FormW2.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.Form1097BTC)
        Me.GroupBox1.Controls.Add(Me.Form8935)
        Me.GroupBox1.Controls.Add(Me.FormW2G)
        Me.GroupBox1.Controls.Add(Me.FormW2)
        Me.GroupBox1.Controls.Add(Me.ShapeContainer1)
        Me.GroupBox1.Font = New System.Drawing.Font("Verdana", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.DodgerBlue
        Me.GroupBox1.Location = New System.Drawing.Point(12, 39)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(184, 137)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Other Forms"
        '
        'FormW2G
        '
        Me.FormW2G.AutoSize = True
        Me.FormW2G.Font = New System.Drawing.Font("Arial", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormW2G.ForeColor = System.Drawing.Color.RoyalBlue
        Me.FormW2G.Location = New System.Drawing.Point(20, 112)
        Me.FormW2G.Name = "FormW2G"
        Me.FormW2G.Size = New System.Drawing.Size(105, 22)
        Me.FormW2G.TabIndex = 3
        Me.FormW2G.Text = "Form W-2G"
        Me.FormW2G.UseVisualStyleBackColor = True
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(3, 21)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape1})
        Me.ShapeContainer1.Size = New System.Drawing.Size(178, 113)
        Me.ShapeContainer1.TabIndex = 1
        Me.ShapeContainer1.TabStop = False
        '
        'LineShape1
        '
        Me.LineShape1.BorderColor = System.Drawing.SystemColors.ButtonShadow
        Me.LineShape1.Name = "LineShape1"
        Me.LineShape1.X1 = -4
        Me.LineShape1.X2 = 175
        Me.LineShape1.Y1 = 34
        Me.LineShape1.Y2 = 34
        '
        'AddForm
        '
        Me.AddForm.BackColor = System.Drawing.Color.Gainsboro
        Me.AddForm.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.AddForm.FlatAppearance.BorderSize = 0
        Me.AddForm.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AddForm.Font = New System.Drawing.Font("Arial", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AddForm.ForeColor = System.Drawing.Color.Transparent
        Me.AddForm.Image = CType(resources.GetObject("AddForm.Image"), System.Drawing.Image)
        Me.AddForm.Location = New System.Drawing.Point(193, 399)
        Me.AddForm.Name = "AddForm"
        Me.AddForm.Size = New System.Drawing.Size(79, 32)
        Me.AddForm.TabIndex = 29
        Me.AddForm.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.AddForm.UseVisualStyleBackColor = False
        '
        'Exitform
        '
        Me.Exitform.BackColor = System.Drawing.Color.Gainsboro
        Me.Exitform.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Exitform.FlatAppearance.BorderSize = 0
        Me.Exitform.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Exitform.Font = New System.Drawing.Font("Arial", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Exitform.ForeColor = System.Drawing.Color.Transparent
        Me.Exitform.Image = CType(resources.GetObject("Exitform.Image"), System.Drawing.Image)
        Me.Exitform.Location = New System.Drawing.Point(319, 399)
        Me.Exitform.Name = "Exitform"
        Me.Exitform.Size = New System.Drawing.Size(79, 32)
        Me.Exitform.TabIndex = 30
        Me.Exitform.Text = "   "
        Me.Exitform.UseVisualStyleBackColor = False
        '
        'GroupBox5
        '
        Me.GroupBox5.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox5.Controls.Add(Me.GroupBox3)
        Me.GroupBox5.Controls.Add(Me.GroupBox2)
        Me.GroupBox5.Controls.Add(Me.GroupBox4)
        Me.GroupBox5.Controls.Add(Me.GroupBox1)
        Me.GroupBox5.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox5.ForeColor = System.Drawing.Color.DodgerBlue
        Me.GroupBox5.Location = New System.Drawing.Point(-1, 18)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(630, 365)
        Me.GroupBox5.TabIndex = 0
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "                         Select the Form(s) you want to add"
        '
        'Form1097BTC
        '
        Me.Form1097BTC.AutoSize = True
        Me.Form1097BTC.Font = New System.Drawing.Font("Arial", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Form1097BTC.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Form1097BTC.Location = New System.Drawing.Point(20, 88)
        Me.Form1097BTC.Name = "Form1097BTC"
        Me.Form1097BTC.Size = New System.Drawing.Size(136, 22)
        Me.Form1097BTC.TabIndex = 2
        Me.Form1097BTC.Text = "Form 1097-BTC"
        Me.Form1097BTC.UseVisualStyleBackColor = True
        '
        'FormAddForm
        '
        Me.AcceptButton = Me.AddForm
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(631, 449)
        Me.Controls.Add(Me.Exitform)
        Me.Controls.Add(Me.AddForm)
        Me.Controls.Add(Me.GroupBox5)
        Me.ForeColor = System.Drawing.Color.MediumBlue
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FormAddForm"
        Me.Text = "Add Form"
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents FormW2 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents LineShape1 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents Form1098T As System.Windows.Forms.CheckBox
    Friend WithEvents Form1098E As System.Windows.Forms.CheckBox
    Friend WithEvents Form1098C As System.Windows.Forms.CheckBox
    Friend WithEvents Form1098 As System.Windows.Forms.CheckBox
    Friend WithEvents FormW2G As System.Windows.Forms.CheckBox
    Friend WithEvents Form5498SA As System.Windows.Forms.CheckBox
    Friend WithEvents Form5498ESA As System.Windows.Forms.CheckBox
    Friend WithEvents Form5498 As System.Windows.Forms.CheckBox
    Friend WithEvents Form1099S As System.Windows.Forms.CheckBox
    Friend WithEvents Form1099OID As System.Windows.Forms.CheckBox
    Friend WithEvents Form1099INT As System.Windows.Forms.CheckBox
    Friend WithEvents Form1099CAP As System.Windows.Forms.CheckBox
    Friend WithEvents Form1099PATR As System.Windows.Forms.CheckBox
    Friend WithEvents Form1099R As System.Windows.Forms.CheckBox
    Friend WithEvents Form1099LTC As System.Windows.Forms.CheckBox
    Friend WithEvents Form1099SA As System.Windows.Forms.CheckBox
    Friend WithEvents Form1099DIV As System.Windows.Forms.CheckBox
    Friend WithEvents Form1099Q As System.Windows.Forms.CheckBox
    Friend WithEvents Form1099H As System.Windows.Forms.CheckBox
    Friend WithEvents Form1099MISC As System.Windows.Forms.CheckBox
    Friend WithEvents Form1099A As System.Windows.Forms.CheckBox
    Friend WithEvents Form1099G As System.Windows.Forms.CheckBox
    Friend WithEvents Form1099C As System.Windows.Forms.CheckBox
    Friend WithEvents Form1099B As System.Windows.Forms.CheckBox
    Friend WithEvents AddForm As System.Windows.Forms.Button
    Friend WithEvents Exitform As System.Windows.Forms.Button
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents Form3921 As System.Windows.Forms.CheckBox
    Friend WithEvents Form3922 As System.Windows.Forms.CheckBox
    Friend WithEvents Form8935 As System.Windows.Forms.CheckBox
    Friend WithEvents Form1097BTC As System.Windows.Forms.CheckBox
End Class
