<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormClearEfileStatus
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormClearEfileStatus))
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.ListPayer = New System.Windows.Forms.ListView
        Me.ColumnHeader3 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ListW2 = New System.Windows.Forms.ListView
        Me.ColumnHeader2 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.Cancel = New System.Windows.Forms.Button
        Me.btClearEfile = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.BackColor = System.Drawing.Color.Transparent
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label19.Location = New System.Drawing.Point(114, 35)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(383, 17)
        Me.Label19.TabIndex = 18
        Me.Label19.Text = "Click on Employer Box to view its Efile file for 1099s"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label1.Location = New System.Drawing.Point(83, 84)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(95, 17)
        Me.Label1.TabIndex = 18
        Me.Label1.Text = "Employer(s)"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label2.Location = New System.Drawing.Point(381, 83)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(87, 17)
        Me.Label2.TabIndex = 18
        Me.Label2.Text = "Efile file(s)"
        '
        'ListPayer
        '
        Me.ListPayer.BackColor = System.Drawing.SystemColors.Window
        Me.ListPayer.BackgroundImageTiled = True
        Me.ListPayer.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ListPayer.CheckBoxes = True
        Me.ListPayer.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader3, Me.ColumnHeader1})
        Me.ListPayer.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListPayer.ForeColor = System.Drawing.Color.Blue
        Me.ListPayer.FullRowSelect = True
        Me.ListPayer.GridLines = True
        Me.ListPayer.HideSelection = False
        Me.ListPayer.Location = New System.Drawing.Point(12, 111)
        Me.ListPayer.MultiSelect = False
        Me.ListPayer.Name = "ListPayer"
        Me.ListPayer.ShowItemToolTips = True
        Me.ListPayer.Size = New System.Drawing.Size(255, 247)
        Me.ListPayer.TabIndex = 19
        Me.ListPayer.UseCompatibleStateImageBehavior = False
        Me.ListPayer.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "Employer(s)"
        Me.ColumnHeader3.Width = 250
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "IDEMPLOYER"
        Me.ColumnHeader1.Width = 0
        '
        'ListW2
        '
        Me.ListW2.BackColor = System.Drawing.SystemColors.Window
        Me.ListW2.BackgroundImageTiled = True
        Me.ListW2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ListW2.CheckBoxes = True
        Me.ListW2.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader2})
        Me.ListW2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListW2.ForeColor = System.Drawing.Color.Blue
        Me.ListW2.FullRowSelect = True
        Me.ListW2.GridLines = True
        Me.ListW2.HideSelection = False
        Me.ListW2.Location = New System.Drawing.Point(305, 111)
        Me.ListW2.MultiSelect = False
        Me.ListW2.Name = "ListW2"
        Me.ListW2.ShowItemToolTips = True
        Me.ListW2.Size = New System.Drawing.Size(253, 247)
        Me.ListW2.TabIndex = 19
        Me.ListW2.UseCompatibleStateImageBehavior = False
        Me.ListW2.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "Efile(s)"
        Me.ColumnHeader2.Width = 250
        '
        'Cancel
        '
        Me.Cancel.BackColor = System.Drawing.Color.White
        Me.Cancel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Cancel.FlatAppearance.BorderSize = 0
        Me.Cancel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Cancel.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cancel.ForeColor = System.Drawing.Color.White
        Me.Cancel.Image = CType(resources.GetObject("Cancel.Image"), System.Drawing.Image)
        Me.Cancel.Location = New System.Drawing.Point(354, 376)
        Me.Cancel.Name = "Cancel"
        Me.Cancel.Size = New System.Drawing.Size(80, 32)
        Me.Cancel.TabIndex = 141
        Me.Cancel.UseVisualStyleBackColor = False
        '
        'btClearEfile
        '
        Me.btClearEfile.BackColor = System.Drawing.Color.White
        Me.btClearEfile.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btClearEfile.FlatAppearance.BorderSize = 0
        Me.btClearEfile.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btClearEfile.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btClearEfile.ForeColor = System.Drawing.Color.Transparent
        Me.btClearEfile.Image = CType(resources.GetObject("btClearEfile.Image"), System.Drawing.Image)
        Me.btClearEfile.Location = New System.Drawing.Point(117, 376)
        Me.btClearEfile.Name = "btClearEfile"
        Me.btClearEfile.Size = New System.Drawing.Size(156, 32)
        Me.btClearEfile.TabIndex = 140
        Me.btClearEfile.UseVisualStyleBackColor = False
        '
        'FormClearEfileStatus
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(571, 449)
        Me.Controls.Add(Me.Cancel)
        Me.Controls.Add(Me.btClearEfile)
        Me.Controls.Add(Me.ListW2)
        Me.Controls.Add(Me.ListPayer)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label19)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FormClearEfileStatus"
        Me.Text = "Clear Efile Status"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents ListPayer As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Public WithEvents ListW2 As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents Cancel As System.Windows.Forms.Button
    Friend WithEvents btClearEfile As System.Windows.Forms.Button
End Class
