<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormListAccount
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormListAccount))
        Me.ListAccount = New System.Windows.Forms.ListView()
        Me.ColumnHeader4 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader3 = New System.Windows.Forms.ColumnHeader()
        Me.delete = New System.Windows.Forms.Button()
        Me.cancel = New System.Windows.Forms.Button()
        Me.ColumnHeader1 = New System.Windows.Forms.ColumnHeader()
        Me.SuspendLayout()
        '
        'ListAccount
        '
        Me.ListAccount.AutoArrange = False
        Me.ListAccount.BackColor = System.Drawing.Color.White
        Me.ListAccount.BackgroundImageTiled = True
        Me.ListAccount.CheckBoxes = True
        Me.ListAccount.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader4, Me.ColumnHeader3, Me.ColumnHeader1})
        Me.ListAccount.Dock = System.Windows.Forms.DockStyle.Left
        Me.ListAccount.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListAccount.ForeColor = System.Drawing.Color.Blue
        Me.ListAccount.FullRowSelect = True
        Me.ListAccount.GridLines = True
        Me.ListAccount.HideSelection = False
        Me.ListAccount.Location = New System.Drawing.Point(0, 0)
        Me.ListAccount.MultiSelect = False
        Me.ListAccount.Name = "ListAccount"
        Me.ListAccount.Scrollable = False
        Me.ListAccount.ShowItemToolTips = True
        Me.ListAccount.Size = New System.Drawing.Size(216, 262)
        Me.ListAccount.TabIndex = 8
        Me.ListAccount.UseCompatibleStateImageBehavior = False
        Me.ListAccount.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "User  Name"
        Me.ColumnHeader4.Width = 210
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "Password"
        Me.ColumnHeader3.Width = 0
        '
        'delete
        '
        Me.delete.BackColor = System.Drawing.Color.White
        Me.delete.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.delete.FlatAppearance.BorderSize = 0
        Me.delete.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.delete.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delete.ForeColor = System.Drawing.Color.Transparent
        Me.delete.Image = CType(resources.GetObject("delete.Image"), System.Drawing.Image)
        Me.delete.Location = New System.Drawing.Point(233, 71)
        Me.delete.Name = "delete"
        Me.delete.Size = New System.Drawing.Size(80, 32)
        Me.delete.TabIndex = 7
        Me.delete.UseVisualStyleBackColor = False
        '
        'cancel
        '
        Me.cancel.BackColor = System.Drawing.Color.White
        Me.cancel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.cancel.FlatAppearance.BorderSize = 0
        Me.cancel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cancel.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cancel.ForeColor = System.Drawing.Color.Transparent
        Me.cancel.Image = CType(resources.GetObject("cancel.Image"), System.Drawing.Image)
        Me.cancel.Location = New System.Drawing.Point(233, 123)
        Me.cancel.Name = "cancel"
        Me.cancel.Size = New System.Drawing.Size(80, 32)
        Me.cancel.TabIndex = 6
        Me.cancel.UseVisualStyleBackColor = False
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "SuperKey"
        Me.ColumnHeader1.Width = 0
        '
        'FormListAccount
        '
        Me.AcceptButton = Me.delete
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(325, 262)
        Me.Controls.Add(Me.ListAccount)
        Me.Controls.Add(Me.delete)
        Me.Controls.Add(Me.cancel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FormListAccount"
        Me.Text = "List Account"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ColumnHeader4 As System.Windows.Forms.ColumnHeader
    Friend WithEvents delete As System.Windows.Forms.Button
    Friend WithEvents cancel As System.Windows.Forms.Button
    Private WithEvents ListAccount As System.Windows.Forms.ListView
    Private WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
End Class
