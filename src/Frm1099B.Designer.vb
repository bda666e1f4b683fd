<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm1099B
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
        Me.bt_close = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.closeform = New System.Windows.Forms.Button()
        Me.Reset = New System.Windows.Forms.Button()
        Me.Save = New System.Windows.Forms.Button()
        Me.Frame1 = New System.Windows.Forms.GroupBox()
        Me.LabelVoid = New System.Windows.Forms.Label()
        Me.Void = New System.Windows.Forms.TextBox()
        Me.LabelTinNot = New System.Windows.Forms.Label()
        Me.TinNot = New System.Windows.Forms.TextBox()
        Me.LabelMM = New System.Windows.Forms.Label()
        Me.MM = New System.Windows.Forms.TextBox()
        Me.DD = New System.Windows.Forms.TextBox()
        Me.YYYY = New System.Windows.Forms.TextBox()
        Me.LabelCusipNo = New System.Windows.Forms.Label()
        Me.CusipNo = New System.Windows.Forms.TextBox()
        Me.LabelStockBonds = New System.Windows.Forms.Label()
        Me.StockBonds = New System.Windows.Forms.TextBox()
        Me.LabelGrossProceedsBox = New System.Windows.Forms.Label()
        Me.GrossProceeds = New System.Windows.Forms.TextBox()
        Me.LabelGrossProceeds = New System.Windows.Forms.Label()
        Me.GrossProceedsLess = New System.Windows.Forms.TextBox()
        Me.LabelGrossProceedsLess = New System.Windows.Forms.Label()
        Me.LabelBartering = New System.Windows.Forms.Label()
        Me.Bartering = New System.Windows.Forms.TextBox()
        Me.LabelFederalIncomeTaxWithheld = New System.Windows.Forms.Label()
        Me.FederalIncomeTaxWithheld = New System.Windows.Forms.TextBox()
        Me.LabelNoOfSharesExchanged = New System.Windows.Forms.Label()
        Me.NoOfSharesExchanged = New System.Windows.Forms.TextBox()
        Me.LabelClassesOfStockExchanged = New System.Windows.Forms.Label()
        Me.ClassesOfStockExchanged = New System.Windows.Forms.TextBox()
        Me.LabelProfit = New System.Windows.Forms.Label()
        Me.Profit = New System.Windows.Forms.TextBox()
        Me.LabelUnrealizedProfitOpenContractsLastYear = New System.Windows.Forms.Label()
        Me.UnrealizedProfitOpenContractsLastYear = New System.Windows.Forms.TextBox()
        Me.LabelUnrealizedProfitOpenContractsNowYear = New System.Windows.Forms.Label()
        Me.UnrealizedProfitOpenContractsNowYear = New System.Windows.Forms.TextBox()
        Me.LabelAggregateProfit = New System.Windows.Forms.Label()
        Me.AggregateProfit = New System.Windows.Forms.TextBox()
        Me.LabelFiler = New System.Windows.Forms.Label()
        Me.FilerName = New System.Windows.Forms.TextBox()
        Me.FilerStreetAddress = New System.Windows.Forms.TextBox()
        Me.FilerStreetAddress1 = New System.Windows.Forms.TextBox()
        Me.FilerCityStateZipcode = New System.Windows.Forms.TextBox()
        Me.FilerTelephone = New System.Windows.Forms.TextBox()
        Me.LabelFilerIdentificationNumber = New System.Windows.Forms.Label()
        Me.FilerIdentificationNumber = New System.Windows.Forms.TextBox()
        Me.LabelRecipientSocialSecurityNumber = New System.Windows.Forms.Label()
        Me.RecipientSocialSecurityNumber = New System.Windows.Forms.TextBox()
        Me.LabelRecipientName = New System.Windows.Forms.Label()
        Me.RecipientName = New System.Windows.Forms.TextBox()
        Me.RecipientName1 = New System.Windows.Forms.TextBox()
        Me.LabelRecipientStreetAddress = New System.Windows.Forms.Label()
        Me.RecipientStreetAddress = New System.Windows.Forms.TextBox()
        Me.LabelRecipientCityStateZipcode = New System.Windows.Forms.Label()
        Me.RecipientCityStateZipcode = New System.Windows.Forms.TextBox()
        Me.IDRECIPIENT = New System.Windows.Forms.TextBox()
        Me.IDFILER = New System.Windows.Forms.TextBox()
        Me.IDFORM = New System.Windows.Forms.TextBox()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Frame1.SuspendLayout()
        Me.SuspendLayout()
        '
        'bt_close
        '
        Me.bt_close.Location = New System.Drawing.Point(709, 0)
        Me.bt_close.Name = "bt_close"
        Me.bt_close.Size = New System.Drawing.Size(29, 28)
        Me.bt_close.TabIndex = 31
        Me.bt_close.Text = "X"
        Me.bt_close.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.SteelBlue
        Me.PictureBox1.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(738, 28)
        Me.PictureBox1.TabIndex = 32
        Me.PictureBox1.TabStop = False
        '
        'Save
        '
        Me.Save.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Save.Location = New System.Drawing.Point(200, 368)
        Me.Save.Name = "Save"
        Me.Save.Size = New System.Drawing.Size(79, 32)
        Me.Save.TabIndex = 28
        Me.Save.Text = "Save"
        Me.Save.UseVisualStyleBackColor = True
        '
        'Reset
        '
        Me.Reset.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Reset.Location = New System.Drawing.Point(336, 368)
        Me.Reset.Name = "Reset"
        Me.Reset.Size = New System.Drawing.Size(79, 32)
        Me.Reset.TabIndex = 29
        Me.Reset.Text = "Reset"
        Me.Reset.UseVisualStyleBackColor = True
        '
        'closeform
        '
        Me.closeform.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.closeform.Location = New System.Drawing.Point(481, 368)
        Me.closeform.Name = "closeform"
        Me.closeform.Size = New System.Drawing.Size(79, 32)
        Me.closeform.TabIndex = 30
        Me.closeform.Text = "Close"
        Me.closeform.UseVisualStyleBackColor = True
        '
        'Frame1
        '
        Me.Frame1.Controls.Add(Me.LabelVoid)
        Me.Frame1.Controls.Add(Me.Void)
        Me.Frame1.Controls.Add(Me.LabelTinNot)
        Me.Frame1.Controls.Add(Me.TinNot)
        Me.Frame1.Controls.Add(Me.LabelMM)
        Me.Frame1.Controls.Add(Me.MM)
        Me.Frame1.Controls.Add(Me.DD)
        Me.Frame1.Controls.Add(Me.YYYY)
        Me.Frame1.Controls.Add(Me.LabelCusipNo)
        Me.Frame1.Controls.Add(Me.CusipNo)
        Me.Frame1.Controls.Add(Me.LabelStockBonds)
        Me.Frame1.Controls.Add(Me.StockBonds)
        Me.Frame1.Controls.Add(Me.LabelGrossProceedsBox)
        Me.Frame1.Controls.Add(Me.GrossProceeds)
        Me.Frame1.Controls.Add(Me.LabelGrossProceeds)
        Me.Frame1.Controls.Add(Me.GrossProceedsLess)
        Me.Frame1.Controls.Add(Me.LabelGrossProceedsLess)
        Me.Frame1.Controls.Add(Me.LabelBartering)
        Me.Frame1.Controls.Add(Me.Bartering)
        Me.Frame1.Controls.Add(Me.LabelFederalIncomeTaxWithheld)
        Me.Frame1.Controls.Add(Me.FederalIncomeTaxWithheld)
        Me.Frame1.Controls.Add(Me.LabelNoOfSharesExchanged)
        Me.Frame1.Controls.Add(Me.NoOfSharesExchanged)
        Me.Frame1.Controls.Add(Me.LabelClassesOfStockExchanged)
        Me.Frame1.Controls.Add(Me.ClassesOfStockExchanged)
        Me.Frame1.Controls.Add(Me.LabelProfit)
        Me.Frame1.Controls.Add(Me.Profit)
        Me.Frame1.Controls.Add(Me.LabelUnrealizedProfitOpenContractsLastYear)
        Me.Frame1.Controls.Add(Me.UnrealizedProfitOpenContractsLastYear)
        Me.Frame1.Controls.Add(Me.LabelUnrealizedProfitOpenContractsNowYear)
        Me.Frame1.Controls.Add(Me.UnrealizedProfitOpenContractsNowYear)
        Me.Frame1.Controls.Add(Me.LabelAggregateProfit)
        Me.Frame1.Controls.Add(Me.AggregateProfit)
        Me.Frame1.Controls.Add(Me.LabelFiler)
        Me.Frame1.Controls.Add(Me.FilerName)
        Me.Frame1.Controls.Add(Me.FilerStreetAddress)
        Me.Frame1.Controls.Add(Me.FilerStreetAddress1)
        Me.Frame1.Controls.Add(Me.FilerCityStateZipcode)
        Me.Frame1.Controls.Add(Me.FilerTelephone)
        Me.Frame1.Controls.Add(Me.LabelFilerIdentificationNumber)
        Me.Frame1.Controls.Add(Me.FilerIdentificationNumber)
        Me.Frame1.Controls.Add(Me.LabelRecipientSocialSecurityNumber)
        Me.Frame1.Controls.Add(Me.RecipientSocialSecurityNumber)
        Me.Frame1.Controls.Add(Me.LabelRecipientName)
        Me.Frame1.Controls.Add(Me.RecipientName)
        Me.Frame1.Controls.Add(Me.RecipientName1)
        Me.Frame1.Controls.Add(Me.LabelRecipientStreetAddress)
        Me.Frame1.Controls.Add(Me.RecipientStreetAddress)
        Me.Frame1.Controls.Add(Me.LabelRecipientCityStateZipcode)
        Me.Frame1.Controls.Add(Me.RecipientCityStateZipcode)
        Me.Frame1.Controls.Add(Me.IDRECIPIENT)
        Me.Frame1.Controls.Add(Me.IDFILER)
        Me.Frame1.Controls.Add(Me.IDFORM)
        Me.Frame1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame1.Location = New System.Drawing.Point(0, 28)
        Me.Frame1.Name = "Frame1"
        Me.Frame1.Size = New System.Drawing.Size(738, 332)
        Me.Frame1.TabIndex = 0
        Me.Frame1.TabStop = False
        Me.Frame1.Text = "Form 1099-B  Proceeds From Broker and Barter Exchange Transactions  (2010)"
        '
        'LabelVoid
        '
        Me.LabelVoid.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelVoid.Location = New System.Drawing.Point(350, 20)
        Me.LabelVoid.Name = "LabelVoid"
        Me.LabelVoid.Size = New System.Drawing.Size(34, 14)
        Me.LabelVoid.Text = "VOID"
        '
        'Void
        '
        Me.Void.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Void.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Void.ForeColor = System.Drawing.Color.Blue
        Me.Void.Location = New System.Drawing.Point(386, 18)
        Me.Void.MaxLength = 1
        Me.Void.Multiline = True
        Me.Void.Name = "Void"
        Me.Void.Size = New System.Drawing.Size(18, 17)
        Me.Void.TabIndex = 0
        Me.Void.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelTinNot
        '
        Me.LabelTinNot.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTinNot.Location = New System.Drawing.Point(426, 20)
        Me.LabelTinNot.Name = "LabelTinNot"
        Me.LabelTinNot.Size = New System.Drawing.Size(70, 14)
        Me.LabelTinNot.Text = "2nd TIN not."
        '
        'TinNot
        '
        Me.TinNot.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.TinNot.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TinNot.ForeColor = System.Drawing.Color.Blue
        Me.TinNot.Location = New System.Drawing.Point(498, 18)
        Me.TinNot.MaxLength = 1
        Me.TinNot.Multiline = True
        Me.TinNot.Name = "TinNot"
        Me.TinNot.Size = New System.Drawing.Size(18, 17)
        Me.TinNot.TabIndex = 1
        Me.TinNot.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelMM
        '
        Me.LabelMM.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelMM.Location = New System.Drawing.Point(350, 44)
        Me.LabelMM.Name = "LabelMM"
        Me.LabelMM.Size = New System.Drawing.Size(190, 24)
        Me.LabelMM.Text = "1a Date of sale or exchange (MM DD YYYY)"
        '
        'MM
        '
        Me.MM.BackColor = System.Drawing.Color.Gainsboro
        Me.MM.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.MM.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MM.ForeColor = System.Drawing.Color.Blue
        Me.MM.Location = New System.Drawing.Point(350, 68)
        Me.MM.MaxLength = 2
        Me.MM.Name = "MM"
        Me.MM.Size = New System.Drawing.Size(31, 17)
        Me.MM.TabIndex = 2
        '
        'DD
        '
        Me.DD.BackColor = System.Drawing.Color.Gainsboro
        Me.DD.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DD.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DD.ForeColor = System.Drawing.Color.Blue
        Me.DD.Location = New System.Drawing.Point(386, 68)
        Me.DD.MaxLength = 2
        Me.DD.Name = "DD"
        Me.DD.Size = New System.Drawing.Size(32, 17)
        Me.DD.TabIndex = 3
        '
        'YYYY
        '
        Me.YYYY.BackColor = System.Drawing.Color.Gainsboro
        Me.YYYY.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.YYYY.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.YYYY.ForeColor = System.Drawing.Color.Blue
        Me.YYYY.Location = New System.Drawing.Point(423, 68)
        Me.YYYY.MaxLength = 4
        Me.YYYY.Name = "YYYY"
        Me.YYYY.Size = New System.Drawing.Size(55, 17)
        Me.YYYY.TabIndex = 4
        '
        'LabelCusipNo
        '
        Me.LabelCusipNo.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCusipNo.Location = New System.Drawing.Point(548, 44)
        Me.LabelCusipNo.Name = "LabelCusipNo"
        Me.LabelCusipNo.Size = New System.Drawing.Size(185, 24)
        Me.LabelCusipNo.Text = "1b CUSIP no."
        '
        'CusipNo
        '
        Me.CusipNo.BackColor = System.Drawing.Color.Gainsboro
        Me.CusipNo.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.CusipNo.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CusipNo.ForeColor = System.Drawing.Color.Blue
        Me.CusipNo.Location = New System.Drawing.Point(548, 68)
        Me.CusipNo.Name = "CusipNo"
        Me.CusipNo.Size = New System.Drawing.Size(170, 17)
        Me.CusipNo.TabIndex = 5
        '
        'LabelStockBonds
        '
        Me.LabelStockBonds.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelStockBonds.Location = New System.Drawing.Point(350, 90)
        Me.LabelStockBonds.Name = "LabelStockBonds"
        Me.LabelStockBonds.Size = New System.Drawing.Size(190, 24)
        Me.LabelStockBonds.Text = "2 Stocks, bonds, etc."
        '
        'StockBonds
        '
        Me.StockBonds.BackColor = System.Drawing.Color.Gainsboro
        Me.StockBonds.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.StockBonds.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StockBonds.ForeColor = System.Drawing.Color.Blue
        Me.StockBonds.Location = New System.Drawing.Point(350, 114)
        Me.StockBonds.Name = "StockBonds"
        Me.StockBonds.Size = New System.Drawing.Size(170, 17)
        Me.StockBonds.TabIndex = 6
        Me.StockBonds.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelGrossProceedsBox
        '
        Me.LabelGrossProceedsBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelGrossProceedsBox.Location = New System.Drawing.Point(548, 90)
        Me.LabelGrossProceedsBox.Name = "LabelGrossProceedsBox"
        Me.LabelGrossProceedsBox.Size = New System.Drawing.Size(185, 24)
        Me.LabelGrossProceedsBox.Text = "Reported to IRS:"
        '
        'GrossProceeds
        '
        Me.GrossProceeds.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.GrossProceeds.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GrossProceeds.ForeColor = System.Drawing.Color.Blue
        Me.GrossProceeds.Location = New System.Drawing.Point(548, 114)
        Me.GrossProceeds.MaxLength = 1
        Me.GrossProceeds.Multiline = True
        Me.GrossProceeds.Name = "GrossProceeds"
        Me.GrossProceeds.Size = New System.Drawing.Size(18, 17)
        Me.GrossProceeds.TabIndex = 7
        Me.GrossProceeds.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelGrossProceeds
        '
        Me.LabelGrossProceeds.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelGrossProceeds.Location = New System.Drawing.Point(569, 116)
        Me.LabelGrossProceeds.Name = "LabelGrossProceeds"
        Me.LabelGrossProceeds.Size = New System.Drawing.Size(65, 14)
        Me.LabelGrossProceeds.Text = "Gross proceeds"
        '
        'GrossProceedsLess
        '
        Me.GrossProceedsLess.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.GrossProceedsLess.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GrossProceedsLess.ForeColor = System.Drawing.Color.Blue
        Me.GrossProceedsLess.Location = New System.Drawing.Point(636, 114)
        Me.GrossProceedsLess.MaxLength = 1
        Me.GrossProceedsLess.Multiline = True
        Me.GrossProceedsLess.Name = "GrossProceedsLess"
        Me.GrossProceedsLess.Size = New System.Drawing.Size(18, 17)
        Me.GrossProceedsLess.TabIndex = 8
        Me.GrossProceedsLess.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelGrossProceedsLess
        '
        Me.LabelGrossProceedsLess.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelGrossProceedsLess.Location = New System.Drawing.Point(657, 116)
        Me.LabelGrossProceedsLess.Name = "LabelGrossProceedsLess"
        Me.LabelGrossProceedsLess.Size = New System.Drawing.Size(76, 14)
        Me.LabelGrossProceedsLess.Text = "Less commissions"
        '
        'LabelBartering
        '
        Me.LabelBartering.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelBartering.Location = New System.Drawing.Point(350, 136)
        Me.LabelBartering.Name = "LabelBartering"
        Me.LabelBartering.Size = New System.Drawing.Size(190, 24)
        Me.LabelBartering.Text = "3 Bartering"
        '
        'Bartering
        '
        Me.Bartering.BackColor = System.Drawing.Color.Gainsboro
        Me.Bartering.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Bartering.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bartering.ForeColor = System.Drawing.Color.Blue
        Me.Bartering.Location = New System.Drawing.Point(350, 160)
        Me.Bartering.Name = "Bartering"
        Me.Bartering.Size = New System.Drawing.Size(170, 17)
        Me.Bartering.TabIndex = 9
        Me.Bartering.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelFederalIncomeTaxWithheld
        '
        Me.LabelFederalIncomeTaxWithheld.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelFederalIncomeTaxWithheld.Location = New System.Drawing.Point(548, 136)
        Me.LabelFederalIncomeTaxWithheld.Name = "LabelFederalIncomeTaxWithheld"
        Me.LabelFederalIncomeTaxWithheld.Size = New System.Drawing.Size(185, 24)
        Me.LabelFederalIncomeTaxWithheld.Text = "4 Federal income tax withheld"
        '
        'FederalIncomeTaxWithheld
        '
        Me.FederalIncomeTaxWithheld.BackColor = System.Drawing.Color.Gainsboro
        Me.FederalIncomeTaxWithheld.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FederalIncomeTaxWithheld.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FederalIncomeTaxWithheld.ForeColor = System.Drawing.Color.Blue
        Me.FederalIncomeTaxWithheld.Location = New System.Drawing.Point(548, 160)
        Me.FederalIncomeTaxWithheld.Name = "FederalIncomeTaxWithheld"
        Me.FederalIncomeTaxWithheld.Size = New System.Drawing.Size(170, 17)
        Me.FederalIncomeTaxWithheld.TabIndex = 10
        Me.FederalIncomeTaxWithheld.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelNoOfSharesExchanged
        '
        Me.LabelNoOfSharesExchanged.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelNoOfSharesExchanged.Location = New System.Drawing.Point(350, 182)
        Me.LabelNoOfSharesExchanged.Name = "LabelNoOfSharesExchanged"
        Me.LabelNoOfSharesExchanged.Size = New System.Drawing.Size(190, 24)
        Me.LabelNoOfSharesExchanged.Text = "5 No. of shares exchanged"
        '
        'NoOfSharesExchanged
        '
        Me.NoOfSharesExchanged.BackColor = System.Drawing.Color.Gainsboro
        Me.NoOfSharesExchanged.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.NoOfSharesExchanged.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NoOfSharesExchanged.ForeColor = System.Drawing.Color.Blue
        Me.NoOfSharesExchanged.Location = New System.Drawing.Point(350, 206)
        Me.NoOfSharesExchanged.Name = "NoOfSharesExchanged"
        Me.NoOfSharesExchanged.Size = New System.Drawing.Size(120, 17)
        Me.NoOfSharesExchanged.TabIndex = 11
        '
        'LabelClassesOfStockExchanged
        '
        Me.LabelClassesOfStockExchanged.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelClassesOfStockExchanged.Location = New System.Drawing.Point(548, 182)
        Me.LabelClassesOfStockExchanged.Name = "LabelClassesOfStockExchanged"
        Me.LabelClassesOfStockExchanged.Size = New System.Drawing.Size(185, 24)
        Me.LabelClassesOfStockExchanged.Text = "6 Classes of stock exchanged"
        '
        'ClassesOfStockExchanged
        '
        Me.ClassesOfStockExchanged.BackColor = System.Drawing.Color.Gainsboro
        Me.ClassesOfStockExchanged.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ClassesOfStockExchanged.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClassesOfStockExchanged.ForeColor = System.Drawing.Color.Blue
        Me.ClassesOfStockExchanged.Location = New System.Drawing.Point(548, 206)
        Me.ClassesOfStockExchanged.Name = "ClassesOfStockExchanged"
        Me.ClassesOfStockExchanged.Size = New System.Drawing.Size(170, 17)
        Me.ClassesOfStockExchanged.TabIndex = 12
        '
        'LabelProfit
        '
        Me.LabelProfit.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelProfit.Location = New System.Drawing.Point(350, 228)
        Me.LabelProfit.Name = "LabelProfit"
        Me.LabelProfit.Size = New System.Drawing.Size(190, 24)
        Me.LabelProfit.Text = "8 Profit or (loss) realized in 2010"
        '
        'Profit
        '
        Me.Profit.BackColor = System.Drawing.Color.Gainsboro
        Me.Profit.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Profit.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Profit.ForeColor = System.Drawing.Color.Blue
        Me.Profit.Location = New System.Drawing.Point(350, 252)
        Me.Profit.Name = "Profit"
        Me.Profit.Size = New System.Drawing.Size(170, 17)
        Me.Profit.TabIndex = 13
        Me.Profit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelUnrealizedProfitOpenContractsLastYear
        '
        Me.LabelUnrealizedProfitOpenContractsLastYear.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelUnrealizedProfitOpenContractsLastYear.Location = New System.Drawing.Point(548, 228)
        Me.LabelUnrealizedProfitOpenContractsLastYear.Name = "LabelUnrealizedProfitOpenContractsLastYear"
        Me.LabelUnrealizedProfitOpenContractsLastYear.Size = New System.Drawing.Size(185, 24)
        Me.LabelUnrealizedProfitOpenContractsLastYear.Text = "9 Unrealized profit or (loss) on open contracts-12/31/2009"
        '
        'UnrealizedProfitOpenContractsLastYear
        '
        Me.UnrealizedProfitOpenContractsLastYear.BackColor = System.Drawing.Color.Gainsboro
        Me.UnrealizedProfitOpenContractsLastYear.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.UnrealizedProfitOpenContractsLastYear.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnrealizedProfitOpenContractsLastYear.ForeColor = System.Drawing.Color.Blue
        Me.UnrealizedProfitOpenContractsLastYear.Location = New System.Drawing.Point(548, 252)
        Me.UnrealizedProfitOpenContractsLastYear.Name = "UnrealizedProfitOpenContractsLastYear"
        Me.UnrealizedProfitOpenContractsLastYear.Size = New System.Drawing.Size(170, 17)
        Me.UnrealizedProfitOpenContractsLastYear.TabIndex = 14
        Me.UnrealizedProfitOpenContractsLastYear.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelUnrealizedProfitOpenContractsNowYear
        '
        Me.LabelUnrealizedProfitOpenContractsNowYear.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelUnrealizedProfitOpenContractsNowYear.Location = New System.Drawing.Point(350, 274)
        Me.LabelUnrealizedProfitOpenContractsNowYear.Name = "LabelUnrealizedProfitOpenContractsNowYear"
        Me.LabelUnrealizedProfitOpenContractsNowYear.Size = New System.Drawing.Size(190, 24)
        Me.LabelUnrealizedProfitOpenContractsNowYear.Text = "10 Unrealized profit or (loss) on open contracts-12/31/2010"
        '
        'UnrealizedProfitOpenContractsNowYear
        '
        Me.UnrealizedProfitOpenContractsNowYear.BackColor = System.Drawing.Color.Gainsboro
        Me.UnrealizedProfitOpenContractsNowYear.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.UnrealizedProfitOpenContractsNowYear.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnrealizedProfitOpenContractsNowYear.ForeColor = System.Drawing.Color.Blue
        Me.UnrealizedProfitOpenContractsNowYear.Location = New System.Drawing.Point(350, 298)
        Me.UnrealizedProfitOpenContractsNowYear.Name = "UnrealizedProfitOpenContractsNowYear"
        Me.UnrealizedProfitOpenContractsNowYear.Size = New System.Drawing.Size(170, 17)
        Me.UnrealizedProfitOpenContractsNowYear.TabIndex = 15
        Me.UnrealizedProfitOpenContractsNowYear.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelAggregateProfit
        '
        Me.LabelAggregateProfit.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelAggregateProfit.Location = New System.Drawing.Point(548, 274)
        Me.LabelAggregateProfit.Name = "LabelAggregateProfit"
        Me.LabelAggregateProfit.Size = New System.Drawing.Size(185, 24)
        Me.LabelAggregateProfit.Text = "11 Aggregate profit or (loss)"
        '
        'AggregateProfit
        '
        Me.AggregateProfit.BackColor = System.Drawing.Color.Gainsboro
        Me.AggregateProfit.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.AggregateProfit.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AggregateProfit.ForeColor = System.Drawing.Color.Blue
        Me.AggregateProfit.Location = New System.Drawing.Point(548, 298)
        Me.AggregateProfit.Name = "AggregateProfit"
        Me.AggregateProfit.Size = New System.Drawing.Size(170, 17)
        Me.AggregateProfit.TabIndex = 16
        Me.AggregateProfit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelFiler
        '
        Me.LabelFiler.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelFiler.Location = New System.Drawing.Point(12, 44)
        Me.LabelFiler.Name = "LabelFiler"
        Me.LabelFiler.Size = New System.Drawing.Size(330, 14)
        Me.LabelFiler.Text = "PAYER'S name, street address, city, state, ZIP code, and telephone no."
        '
        'FilerName
        '
        Me.FilerName.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.FilerName.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FilerName.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FilerName.ForeColor = System.Drawing.Color.Blue
        Me.FilerName.Location = New System.Drawing.Point(12, 60)
        Me.FilerName.Name = "FilerName"
        Me.FilerName.ReadOnly = True
        Me.FilerName.Size = New System.Drawing.Size(325, 17)
        Me.FilerName.TabIndex = 17
        '
        'FilerStreetAddress
        '
        Me.FilerStreetAddress.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.FilerStreetAddress.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FilerStreetAddress.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FilerStreetAddress.ForeColor = System.Drawing.Color.Blue
        Me.FilerStreetAddress.Location = New System.Drawing.Point(12, 77)
        Me.FilerStreetAddress.Name = "FilerStreetAddress"
        Me.FilerStreetAddress.ReadOnly = True
        Me.FilerStreetAddress.Size = New System.Drawing.Size(325, 17)
        Me.FilerStreetAddress.TabIndex = 18
        '
        'FilerStreetAddress1
        '
        Me.FilerStreetAddress1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.FilerStreetAddress1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FilerStreetAddress1.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FilerStreetAddress1.ForeColor = System.Drawing.Color.Blue
        Me.FilerStreetAddress1.Location = New System.Drawing.Point(12, 94)
        Me.FilerStreetAddress1.Name = "FilerStreetAddress1"
        Me.FilerStreetAddress1.ReadOnly = True
        Me.FilerStreetAddress1.Size = New System.Drawing.Size(325, 17)
        Me.FilerStreetAddress1.TabIndex = 19
        '
        'FilerCityStateZipcode
        '
        Me.FilerCityStateZipcode.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.FilerCityStateZipcode.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FilerCityStateZipcode.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FilerCityStateZipcode.ForeColor = System.Drawing.Color.Blue
        Me.FilerCityStateZipcode.Location = New System.Drawing.Point(12, 111)
        Me.FilerCityStateZipcode.Name = "FilerCityStateZipcode"
        Me.FilerCityStateZipcode.ReadOnly = True
        Me.FilerCityStateZipcode.Size = New System.Drawing.Size(325, 17)
        Me.FilerCityStateZipcode.TabIndex = 20
        '
        'FilerTelephone
        '
        Me.FilerTelephone.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.FilerTelephone.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FilerTelephone.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FilerTelephone.ForeColor = System.Drawing.Color.Blue
        Me.FilerTelephone.Location = New System.Drawing.Point(12, 128)
        Me.FilerTelephone.Name = "FilerTelephone"
        Me.FilerTelephone.ReadOnly = True
        Me.FilerTelephone.Size = New System.Drawing.Size(325, 17)
        Me.FilerTelephone.TabIndex = 21
        '
        'LabelFilerIdentificationNumber
        '
        Me.LabelFilerIdentificationNumber.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelFilerIdentificationNumber.Location = New System.Drawing.Point(12, 148)
        Me.LabelFilerIdentificationNumber.Name = "LabelFilerIdentificationNumber"
        Me.LabelFilerIdentificationNumber.Size = New System.Drawing.Size(160, 24)
        Me.LabelFilerIdentificationNumber.Text = "PAYER'S federal identification number"
        '
        'FilerIdentificationNumber
        '
        Me.FilerIdentificationNumber.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.FilerIdentificationNumber.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FilerIdentificationNumber.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FilerIdentificationNumber.ForeColor = System.Drawing.Color.Blue
        Me.FilerIdentificationNumber.Location = New System.Drawing.Point(12, 172)
        Me.FilerIdentificationNumber.Name = "FilerIdentificationNumber"
        Me.FilerIdentificationNumber.ReadOnly = True
        Me.FilerIdentificationNumber.Size = New System.Drawing.Size(155, 17)
        Me.FilerIdentificationNumber.TabIndex = 22
        '
        'LabelRecipientSocialSecurityNumber
        '
        Me.LabelRecipientSocialSecurityNumber.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelRecipientSocialSecurityNumber.Location = New System.Drawing.Point(182, 148)
        Me.LabelRecipientSocialSecurityNumber.Name = "LabelRecipientSocialSecurityNumber"
        Me.LabelRecipientSocialSecurityNumber.Size = New System.Drawing.Size(155, 24)
        Me.LabelRecipientSocialSecurityNumber.Text = "RECIPIENT'S identification number"
        '
        'RecipientSocialSecurityNumber
        '
        Me.RecipientSocialSecurityNumber.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RecipientSocialSecurityNumber.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RecipientSocialSecurityNumber.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecipientSocialSecurityNumber.ForeColor = System.Drawing.Color.Blue
        Me.RecipientSocialSecurityNumber.Location = New System.Drawing.Point(182, 172)
        Me.RecipientSocialSecurityNumber.Name = "RecipientSocialSecurityNumber"
        Me.RecipientSocialSecurityNumber.ReadOnly = True
        Me.RecipientSocialSecurityNumber.Size = New System.Drawing.Size(155, 17)
        Me.RecipientSocialSecurityNumber.TabIndex = 23
        '
        'LabelRecipientName
        '
        Me.LabelRecipientName.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelRecipientName.Location = New System.Drawing.Point(12, 196)
        Me.LabelRecipientName.Name = "LabelRecipientName"
        Me.LabelRecipientName.Size = New System.Drawing.Size(325, 14)
        Me.LabelRecipientName.Text = "RECIPIENT'S name"
        '
        'RecipientName
        '
        Me.RecipientName.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RecipientName.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RecipientName.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecipientName.ForeColor = System.Drawing.Color.Blue
        Me.RecipientName.Location = New System.Drawing.Point(12, 212)
        Me.RecipientName.Name = "RecipientName"
        Me.RecipientName.ReadOnly = True
        Me.RecipientName.Size = New System.Drawing.Size(325, 17)
        Me.RecipientName.TabIndex = 24
        '
        'RecipientName1
        '
        Me.RecipientName1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RecipientName1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RecipientName1.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecipientName1.ForeColor = System.Drawing.Color.Blue
        Me.RecipientName1.Location = New System.Drawing.Point(12, 229)
        Me.RecipientName1.Name = "RecipientName1"
        Me.RecipientName1.ReadOnly = True
        Me.RecipientName1.Size = New System.Drawing.Size(325, 17)
        Me.RecipientName1.TabIndex = 25
        '
        'LabelRecipientStreetAddress
        '
        Me.LabelRecipientStreetAddress.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelRecipientStreetAddress.Location = New System.Drawing.Point(12, 252)
        Me.LabelRecipientStreetAddress.Name = "LabelRecipientStreetAddress"
        Me.LabelRecipientStreetAddress.Size = New System.Drawing.Size(325, 14)
        Me.LabelRecipientStreetAddress.Text = "Street address (including apt. no.)"
        '
        'RecipientStreetAddress
        '
        Me.RecipientStreetAddress.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RecipientStreetAddress.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RecipientStreetAddress.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecipientStreetAddress.ForeColor = System.Drawing.Color.Blue
        Me.RecipientStreetAddress.Location = New System.Drawing.Point(12, 268)
        Me.RecipientStreetAddress.Name = "RecipientStreetAddress"
        Me.RecipientStreetAddress.ReadOnly = True
        Me.RecipientStreetAddress.Size = New System.Drawing.Size(325, 17)
        Me.RecipientStreetAddress.TabIndex = 26
        '
        'LabelRecipientCityStateZipcode
        '
        Me.LabelRecipientCityStateZipcode.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelRecipientCityStateZipcode.Location = New System.Drawing.Point(12, 292)
        Me.LabelRecipientCityStateZipcode.Name = "LabelRecipientCityStateZipcode"
        Me.LabelRecipientCityStateZipcode.Size = New System.Drawing.Size(325, 14)
        Me.LabelRecipientCityStateZipcode.Text = "City, state, and ZIP code"
        '
        'RecipientCityStateZipcode
        '
        Me.RecipientCityStateZipcode.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RecipientCityStateZipcode.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RecipientCityStateZipcode.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecipientCityStateZipcode.ForeColor = System.Drawing.Color.Blue
        Me.RecipientCityStateZipcode.Location = New System.Drawing.Point(12, 308)
        Me.RecipientCityStateZipcode.Name = "RecipientCityStateZipcode"
        Me.RecipientCityStateZipcode.ReadOnly = True
        Me.RecipientCityStateZipcode.Size = New System.Drawing.Size(325, 17)
        Me.RecipientCityStateZipcode.TabIndex = 27
        '
        'IDRECIPIENT
        '
        Me.IDRECIPIENT.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IDRECIPIENT.ForeColor = System.Drawing.Color.Blue
        Me.IDRECIPIENT.Location = New System.Drawing.Point(706, 9)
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
        Me.IDFILER.Location = New System.Drawing.Point(706, 9)
        Me.IDFILER.Multiline = True
        Me.IDFILER.Name = "IDFILER"
        Me.IDFILER.ReadOnly = True
        Me.IDFILER.Size = New System.Drawing.Size(24, 18)
        Me.IDFILER.TabIndex = 0
        Me.IDFILER.Visible = False
        '
        'IDFORM
        '
        Me.IDFORM.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IDFORM.ForeColor = System.Drawing.Color.Blue
        Me.IDFORM.Location = New System.Drawing.Point(706, 9)
        Me.IDFORM.Multiline = True
        Me.IDFORM.Name = "IDFORM"
        Me.IDFORM.ReadOnly = True
        Me.IDFORM.Size = New System.Drawing.Size(24, 18)
        Me.IDFORM.TabIndex = 0
        Me.IDFORM.Visible = False
        '
        'Frm1099B
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ClientSize = New System.Drawing.Size(738, 408)
        Me.Controls.Add(Me.bt_close)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.closeform)
        Me.Controls.Add(Me.Reset)
        Me.Controls.Add(Me.Save)
        Me.Controls.Add(Me.Frame1)
        Me.ForeColor = System.Drawing.SystemColors.ControlText
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "Frm1099B"
        Me.Text = "Frm1099B"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Frame1.ResumeLayout(False)
        Me.Frame1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents bt_close As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents closeform As System.Windows.Forms.Button
    Friend WithEvents Reset As System.Windows.Forms.Button
    Friend WithEvents Save As System.Windows.Forms.Button
    Friend WithEvents Frame1 As System.Windows.Forms.GroupBox
    Friend WithEvents LabelVoid As System.Windows.Forms.Label
    Friend WithEvents Void As System.Windows.Forms.TextBox
    Friend WithEvents LabelTinNot As System.Windows.Forms.Label
    Friend WithEvents TinNot As System.Windows.Forms.TextBox
    Friend WithEvents LabelMM As System.Windows.Forms.Label
    Friend WithEvents MM As System.Windows.Forms.TextBox
    Friend WithEvents DD As System.Windows.Forms.TextBox
    Friend WithEvents YYYY As System.Windows.Forms.TextBox
    Friend WithEvents LabelCusipNo As System.Windows.Forms.Label
    Friend WithEvents CusipNo As System.Windows.Forms.TextBox
    Friend WithEvents LabelStockBonds As System.Windows.Forms.Label
    Friend WithEvents StockBonds As System.Windows.Forms.TextBox
    Friend WithEvents LabelGrossProceedsBox As System.Windows.Forms.Label
    Friend WithEvents GrossProceeds As System.Windows.Forms.TextBox
    Friend WithEvents LabelGrossProceeds As System.Windows.Forms.Label
    Friend WithEvents GrossProceedsLess As System.Windows.Forms.TextBox
    Friend WithEvents LabelGrossProceedsLess As System.Windows.Forms.Label
    Friend WithEvents LabelBartering As System.Windows.Forms.Label
    Friend WithEvents Bartering As System.Windows.Forms.TextBox
    Friend WithEvents LabelFederalIncomeTaxWithheld As System.Windows.Forms.Label
    Friend WithEvents FederalIncomeTaxWithheld As System.Windows.Forms.TextBox
    Friend WithEvents LabelNoOfSharesExchanged As System.Windows.Forms.Label
    Friend WithEvents NoOfSharesExchanged As System.Windows.Forms.TextBox
    Friend WithEvents LabelClassesOfStockExchanged As System.Windows.Forms.Label
    Friend WithEvents ClassesOfStockExchanged As System.Windows.Forms.TextBox
    Friend WithEvents LabelProfit As System.Windows.Forms.Label
    Friend WithEvents Profit As System.Windows.Forms.TextBox
    Friend WithEvents LabelUnrealizedProfitOpenContractsLastYear As System.Windows.Forms.Label
    Friend WithEvents UnrealizedProfitOpenContractsLastYear As System.Windows.Forms.TextBox
    Friend WithEvents LabelUnrealizedProfitOpenContractsNowYear As System.Windows.Forms.Label
    Friend WithEvents UnrealizedProfitOpenContractsNowYear As System.Windows.Forms.TextBox
    Friend WithEvents LabelAggregateProfit As System.Windows.Forms.Label
    Friend WithEvents AggregateProfit As System.Windows.Forms.TextBox
    Friend WithEvents LabelFiler As System.Windows.Forms.Label
    Friend WithEvents FilerName As System.Windows.Forms.TextBox
    Friend WithEvents FilerStreetAddress As System.Windows.Forms.TextBox
    Friend WithEvents FilerStreetAddress1 As System.Windows.Forms.TextBox
    Friend WithEvents FilerCityStateZipcode As System.Windows.Forms.TextBox
    Friend WithEvents FilerTelephone As System.Windows.Forms.TextBox
    Friend WithEvents LabelFilerIdentificationNumber As System.Windows.Forms.Label
    Friend WithEvents FilerIdentificationNumber As System.Windows.Forms.TextBox
    Friend WithEvents LabelRecipientSocialSecurityNumber As System.Windows.Forms.Label
    Friend WithEvents RecipientSocialSecurityNumber As System.Windows.Forms.TextBox
    Friend WithEvents LabelRecipientName As System.Windows.Forms.Label
    Friend WithEvents RecipientName As System.Windows.Forms.TextBox
    Friend WithEvents RecipientName1 As System.Windows.Forms.TextBox
    Friend WithEvents LabelRecipientStreetAddress As System.Windows.Forms.Label
    Friend WithEvents RecipientStreetAddress As System.Windows.Forms.TextBox
    Friend WithEvents LabelRecipientCityStateZipcode As System.Windows.Forms.Label
    Friend WithEvents RecipientCityStateZipcode As System.Windows.Forms.TextBox
    Friend WithEvents IDRECIPIENT As System.Windows.Forms.TextBox
    Friend WithEvents IDFILER As System.Windows.Forms.TextBox
    Friend WithEvents IDFORM As System.Windows.Forms.TextBox
End Class
