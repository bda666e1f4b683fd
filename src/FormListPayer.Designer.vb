<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormListPayer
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormListPayer))
        Me.ListPayer = New System.Windows.Forms.ListView()
        Me.ColumnHeader4 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader3 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.bt_close = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'ListPayer
        '
        Me.ListPayer.Activation = System.Windows.Forms.ItemActivation.TwoClick
        Me.ListPayer.BackColor = System.Drawing.SystemColors.Window
        Me.ListPayer.BackgroundImageTiled = True
        Me.ListPayer.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ListPayer.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader4, Me.ColumnHeader3, Me.ColumnHeader1})
        Me.ListPayer.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListPayer.ForeColor = System.Drawing.Color.Blue
        Me.ListPayer.FullRowSelect = True
        Me.ListPayer.GridLines = True
        Me.ListPayer.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.None
        Me.ListPayer.HideSelection = False
        Me.ListPayer.Location = New System.Drawing.Point(6, 87)
        Me.ListPayer.Name = "ListPayer"
        Me.ListPayer.ShowItemToolTips = True
        Me.ListPayer.Size = New System.Drawing.Size(373, 430)
        Me.ListPayer.TabIndex = 5
        Me.ListPayer.UseCompatibleStateImageBehavior = False
        Me.ListPayer.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "EIN"
        Me.ColumnHeader4.Width = 120
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "Filer Name"
        Me.ColumnHeader3.Width = 250
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "IDFILER"
        Me.ColumnHeader1.Width = 0
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(163, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(167, 68)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(79, 14)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "Filer Name"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(163, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(46, 68)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(31, 14)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "EIN"
        '
        'bt_close
        '
        Me.bt_close.BackColor = System.Drawing.Color.Transparent
        Me.bt_close.BackgroundImage = CType(resources.GetObject("bt_close.BackgroundImage"), System.Drawing.Image)
        Me.bt_close.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.bt_close.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.bt_close.ForeColor = System.Drawing.Color.Transparent
        Me.bt_close.Location = New System.Drawing.Point(367, 2)
        Me.bt_close.Name = "bt_close"
        Me.bt_close.Size = New System.Drawing.Size(17, 18)
        Me.bt_close.TabIndex = 144
        Me.bt_close.UseVisualStyleBackColor = False
        '
        'FormListPayer
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(387, 523)
        Me.Controls.Add(Me.bt_close)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.ListPayer)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FormListPayer"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "List Payer(s)"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Public WithEvents ListPayer As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader4 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents bt_close As System.Windows.Forms.Button
End Class
