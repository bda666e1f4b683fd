<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormListEmployee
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormListEmployee))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ListRecipient = New System.Windows.Forms.ListView()
        Me.SSN = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ReName = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.id = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.btExit = New System.Windows.Forms.Button()
        Me.btnOK = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.lb_type = New System.Windows.Forms.Label()
        Me.tb_search = New System.Windows.Forms.TextBox()
        Me.rd_ssnein = New System.Windows.Forms.RadioButton()
        Me.rd_name = New System.Windows.Forms.RadioButton()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.DodgerBlue
        Me.Label1.Location = New System.Drawing.Point(86, 84)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(262, 17)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Select a Recipient to view or work on"
        '
        'ListRecipient
        '
        Me.ListRecipient.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.SSN, Me.ReName, Me.id})
        Me.ListRecipient.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListRecipient.ForeColor = System.Drawing.Color.MediumBlue
        Me.ListRecipient.FullRowSelect = True
        Me.ListRecipient.GridLines = True
        Me.ListRecipient.Location = New System.Drawing.Point(31, 115)
        Me.ListRecipient.Name = "ListRecipient"
        Me.ListRecipient.Size = New System.Drawing.Size(368, 363)
        Me.ListRecipient.TabIndex = 1
        Me.ListRecipient.UseCompatibleStateImageBehavior = False
        Me.ListRecipient.View = System.Windows.Forms.View.Details
        '
        'SSN
        '
        Me.SSN.Text = "SSN"
        Me.SSN.Width = 106
        '
        'ReName
        '
        Me.ReName.Text = "Name"
        Me.ReName.Width = 300
        '
        'id
        '
        Me.id.Text = "ID"
        Me.id.Width = 0
        '
        'btExit
        '
        Me.btExit.BackColor = System.Drawing.Color.White
        Me.btExit.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btExit.FlatAppearance.BorderSize = 0
        Me.btExit.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btExit.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btExit.ForeColor = System.Drawing.Color.Transparent
        Me.btExit.Image = CType(resources.GetObject("btExit.Image"), System.Drawing.Image)
        Me.btExit.Location = New System.Drawing.Point(221, 488)
        Me.btExit.Name = "btExit"
        Me.btExit.Size = New System.Drawing.Size(79, 32)
        Me.btExit.TabIndex = 3
        Me.btExit.UseVisualStyleBackColor = False
        '
        'btnOK
        '
        Me.btnOK.BackColor = System.Drawing.Color.White
        Me.btnOK.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnOK.FlatAppearance.BorderSize = 0
        Me.btnOK.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnOK.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnOK.ForeColor = System.Drawing.Color.Transparent
        Me.btnOK.Image = CType(resources.GetObject("btnOK.Image"), System.Drawing.Image)
        Me.btnOK.Location = New System.Drawing.Point(97, 488)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(79, 32)
        Me.btnOK.TabIndex = 2
        Me.btnOK.UseVisualStyleBackColor = False
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.lb_type)
        Me.GroupBox1.Controls.Add(Me.tb_search)
        Me.GroupBox1.Controls.Add(Me.rd_ssnein)
        Me.GroupBox1.Controls.Add(Me.rd_name)
        Me.GroupBox1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.DodgerBlue
        Me.GroupBox1.Location = New System.Drawing.Point(44, 8)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(304, 73)
        Me.GroupBox1.TabIndex = 7
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Search "
        '
        'lb_type
        '
        Me.lb_type.AutoSize = True
        Me.lb_type.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_type.ForeColor = System.Drawing.Color.MediumBlue
        Me.lb_type.Location = New System.Drawing.Point(28, 55)
        Me.lb_type.Name = "lb_type"
        Me.lb_type.Size = New System.Drawing.Size(97, 14)
        Me.lb_type.TabIndex = 3
        Me.lb_type.Text = "Type XXXXXXXXX"
        Me.lb_type.Visible = False
        '
        'tb_search
        '
        Me.tb_search.Location = New System.Drawing.Point(24, 31)
        Me.tb_search.Name = "tb_search"
        Me.tb_search.Size = New System.Drawing.Size(259, 21)
        Me.tb_search.TabIndex = 1
        '
        'rd_ssnein
        '
        Me.rd_ssnein.AutoSize = True
        Me.rd_ssnein.Checked = True
        Me.rd_ssnein.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rd_ssnein.ForeColor = System.Drawing.Color.MediumBlue
        Me.rd_ssnein.Location = New System.Drawing.Point(52, 10)
        Me.rd_ssnein.Name = "rd_ssnein"
        Me.rd_ssnein.Size = New System.Drawing.Size(73, 19)
        Me.rd_ssnein.TabIndex = 0
        Me.rd_ssnein.TabStop = True
        Me.rd_ssnein.Text = "SSN/EIN"
        Me.rd_ssnein.UseVisualStyleBackColor = True
        '
        'rd_name
        '
        Me.rd_name.AutoSize = True
        Me.rd_name.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rd_name.ForeColor = System.Drawing.Color.MediumBlue
        Me.rd_name.Location = New System.Drawing.Point(150, 10)
        Me.rd_name.Name = "rd_name"
        Me.rd_name.Size = New System.Drawing.Size(59, 19)
        Me.rd_name.TabIndex = 0
        Me.rd_name.Text = "Name"
        Me.rd_name.UseVisualStyleBackColor = True
        '
        'FormListEmployee
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(429, 532)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.btExit)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.ListRecipient)
        Me.Controls.Add(Me.Label1)
        Me.DoubleBuffered = True
        Me.ForeColor = System.Drawing.Color.AliceBlue
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FormListEmployee"
        Me.Text = "List Recipient(s)"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ListRecipient As System.Windows.Forms.ListView
    Friend WithEvents btExit As System.Windows.Forms.Button
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents SSN As System.Windows.Forms.ColumnHeader
    Friend WithEvents ReName As System.Windows.Forms.ColumnHeader
    Friend WithEvents id As System.Windows.Forms.ColumnHeader
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents lb_type As System.Windows.Forms.Label
    Friend WithEvents tb_search As System.Windows.Forms.TextBox
    Friend WithEvents rd_ssnein As System.Windows.Forms.RadioButton
    Friend WithEvents rd_name As System.Windows.Forms.RadioButton

End Class
