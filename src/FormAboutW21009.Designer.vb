<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormAboutW21009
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormAboutW21009))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.btclose = New System.Windows.Forms.Button()
        Me.SystenInfo = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label1.Location = New System.Drawing.Point(30, 323)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(62, 13)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "Warning :"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label2.Location = New System.Drawing.Point(40, 323)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(415, 52)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = resources.GetString("Label2.Text")
        '
        'btclose
        '
        Me.btclose.BackColor = System.Drawing.Color.White
        Me.btclose.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btclose.FlatAppearance.BorderColor = System.Drawing.Color.WhiteSmoke
        Me.btclose.FlatAppearance.BorderSize = 0
        Me.btclose.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btclose.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btclose.ForeColor = System.Drawing.Color.Transparent
        Me.btclose.Image = CType(resources.GetObject("btclose.Image"), System.Drawing.Image)
        Me.btclose.Location = New System.Drawing.Point(173, 393)
        Me.btclose.Name = "btclose"
        Me.btclose.Size = New System.Drawing.Size(79, 32)
        Me.btclose.TabIndex = 6
        Me.btclose.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btclose.UseVisualStyleBackColor = False
        '
        'SystenInfo
        '
        Me.SystenInfo.BackColor = System.Drawing.Color.White
        Me.SystenInfo.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.SystenInfo.FlatAppearance.BorderColor = System.Drawing.Color.WhiteSmoke
        Me.SystenInfo.FlatAppearance.BorderSize = 0
        Me.SystenInfo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SystenInfo.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SystenInfo.ForeColor = System.Drawing.Color.Transparent
        Me.SystenInfo.Image = CType(resources.GetObject("SystenInfo.Image"), System.Drawing.Image)
        Me.SystenInfo.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SystenInfo.Location = New System.Drawing.Point(293, 393)
        Me.SystenInfo.Name = "SystenInfo"
        Me.SystenInfo.Size = New System.Drawing.Size(118, 32)
        Me.SystenInfo.TabIndex = 6
        Me.SystenInfo.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.SystenInfo.UseVisualStyleBackColor = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label3.Location = New System.Drawing.Point(135, 242)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(252, 78)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "EasyW2/1099s Software For 2010.  Version is 1.0.4" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Copyright @ 2006-2010 by QUARIREL" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "All rights reserved " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Emai" & _
            "l: info@taxforms.example" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Home:  http://www.taxforms.example"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'FormAboutW21009
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(495, 447)
        Me.Controls.Add(Me.SystenInfo)
        Me.Controls.Add(Me.btclose)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FormAboutW21009"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "About EasyW2/1009s Software"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents btclose As System.Windows.Forms.Button
    Friend WithEvents SystenInfo As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
End Class
