<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm1099G
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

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

    Friend WithEvents closeform As System.Windows.Forms.Button
    Friend WithEvents Reset As System.Windows.Forms.Button
    Friend WithEvents Save As System.Windows.Forms.Button
    Friend WithEvents bt_close As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Frame1 As System.Windows.Forms.GroupBox
    Friend WithEvents RecipientName As System.Windows.Forms.TextBox
    Friend WithEvents RecipientCityStateZipcode As System.Windows.Forms.TextBox
    Friend WithEvents FilerName As System.Windows.Forms.TextBox
    Friend WithEvents FilerCityStateZipcode As System.Windows.Forms.TextBox
    Friend WithEvents FilerStreetAddress1 As System.Windows.Forms.TextBox
    Friend WithEvents FilerStreetAddress As System.Windows.Forms.TextBox
    Friend WithEvents RecipientSocialSecurityNumber As System.Windows.Forms.TextBox
    Friend WithEvents FilerIdentificationNumber As System.Windows.Forms.TextBox
    Friend WithEvents TaxableGrants As System.Windows.Forms.TextBox
    Friend WithEvents FederalIncomeTaxWithheld As System.Windows.Forms.TextBox
    Friend WithEvents UnemploymentCompensation As System.Windows.Forms.TextBox
    Friend WithEvents IDFILER As System.Windows.Forms.TextBox
    Friend WithEvents TradeOrBusinessIncome As System.Windows.Forms.TextBox
    Friend WithEvents Void As System.Windows.Forms.TextBox
    Friend WithEvents EFILE As System.Windows.Forms.TextBox
    Friend WithEvents Tinnot As System.Windows.Forms.TextBox
    Friend WithEvents IDFORM As System.Windows.Forms.TextBox
    Friend WithEvents Corrected As System.Windows.Forms.TextBox
    Friend WithEvents RecipientStreetAddress As System.Windows.Forms.TextBox
    Friend WithEvents MarketGain As System.Windows.Forms.TextBox
    Friend WithEvents AgriculturePayments As System.Windows.Forms.TextBox
    Friend WithEvents ATAAPayments As System.Windows.Forms.TextBox
    Friend WithEvents BonusAmountIsForTaxYear As System.Windows.Forms.TextBox
    Friend WithEvents StateOrLocalIncomeTaxRefundsCreditsOrOffsets As System.Windows.Forms.TextBox
    Friend WithEvents FilerTelephone As System.Windows.Forms.TextBox
    Friend WithEvents IDRECIPIENT As System.Windows.Forms.TextBox
    Friend WithEvents AccountNumber As System.Windows.Forms.TextBox
    Friend WithEvents RecipientName1 As System.Windows.Forms.TextBox
    Friend WithEvents LabelCurrentYear As System.Windows.Forms.Label
    Friend WithEvents Frame1_1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents FilerIdentificationNumber_1 As System.Windows.Forms.TextBox
    Friend WithEvents RecipientSocialSecurityNumber_1 As System.Windows.Forms.TextBox
    Friend WithEvents RecipientStreetAddress_1 As System.Windows.Forms.TextBox
    Friend WithEvents RecipientName1_1 As System.Windows.Forms.TextBox
    Friend WithEvents RecipientName_1 As System.Windows.Forms.TextBox
    Friend WithEvents AccountNumber_1 As System.Windows.Forms.TextBox
    Friend WithEvents RecipientCityStateZipcode_1 As System.Windows.Forms.TextBox
    Friend WithEvents FilerName_1 As System.Windows.Forms.TextBox
    Friend WithEvents FilerTelephone_1 As System.Windows.Forms.TextBox
    Friend WithEvents FilerCityStateZipcode_1 As System.Windows.Forms.TextBox
    Friend WithEvents FilerStreetAddress1_1 As System.Windows.Forms.TextBox
    Friend WithEvents FilerStreetAddress_1 As System.Windows.Forms.TextBox
    Friend WithEvents TaxableGrants_1 As System.Windows.Forms.TextBox
    Friend WithEvents FederalIncomeTaxWithheld_1 As System.Windows.Forms.TextBox
    Friend WithEvents MarketGain_1 As System.Windows.Forms.TextBox
    Friend WithEvents AgriculturePayments_1 As System.Windows.Forms.TextBox
    Friend WithEvents ATAAPayments_1 As System.Windows.Forms.TextBox
    Friend WithEvents BonusAmountIsForTaxYear_1 As System.Windows.Forms.TextBox
    Friend WithEvents StateOrLocalIncomeTaxRefundsCreditsOrOffsets_1 As System.Windows.Forms.TextBox
    Friend WithEvents UnemploymentCompensation_1 As System.Windows.Forms.TextBox
    Friend WithEvents IDRECIPIENT_1 As System.Windows.Forms.TextBox
    Friend WithEvents IDFILER_1 As System.Windows.Forms.TextBox
    Friend WithEvents TradeOrBusinessIncome_1 As System.Windows.Forms.TextBox
    Friend WithEvents Corrected_1 As System.Windows.Forms.TextBox
    Friend WithEvents Void_1 As System.Windows.Forms.TextBox
    Friend WithEvents EFILE_1 As System.Windows.Forms.TextBox
    Friend WithEvents Tinnot_1 As System.Windows.Forms.TextBox
    Friend WithEvents IDFORM_1 As System.Windows.Forms.TextBox
    Friend WithEvents Frame1_2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents FilerIdentificationNumber_2 As System.Windows.Forms.TextBox
    Friend WithEvents RecipientSocialSecurityNumber_2 As System.Windows.Forms.TextBox
    Friend WithEvents RecipientStreetAddress_2 As System.Windows.Forms.TextBox
    Friend WithEvents RecipientName1_2 As System.Windows.Forms.TextBox
    Friend WithEvents RecipientName_2 As System.Windows.Forms.TextBox
    Friend WithEvents AccountNumber_2 As System.Windows.Forms.TextBox
    Friend WithEvents RecipientCityStateZipcode_2 As System.Windows.Forms.TextBox
    Friend WithEvents FilerName_2 As System.Windows.Forms.TextBox
    Friend WithEvents FilerTelephone_2 As System.Windows.Forms.TextBox
    Friend WithEvents FilerCityStateZipcode_2 As System.Windows.Forms.TextBox
    Friend WithEvents FilerStreetAddress1_2 As System.Windows.Forms.TextBox
    Friend WithEvents FilerStreetAddress_2 As System.Windows.Forms.TextBox
    Friend WithEvents TaxableGrants_2 As System.Windows.Forms.TextBox
    Friend WithEvents FederalIncomeTaxWithheld_2 As System.Windows.Forms.TextBox
    Friend WithEvents MarketGain_2 As System.Windows.Forms.TextBox
    Friend WithEvents AgriculturePayments_2 As System.Windows.Forms.TextBox
    Friend WithEvents ATAAPayments_2 As System.Windows.Forms.TextBox
    Friend WithEvents BonusAmountIsForTaxYear_2 As System.Windows.Forms.TextBox
    Friend WithEvents StateOrLocalIncomeTaxRefundsCreditsOrOffsets_2 As System.Windows.Forms.TextBox
    Friend WithEvents UnemploymentCompensation_2 As System.Windows.Forms.TextBox
    Friend WithEvents IDRECIPIENT_2 As System.Windows.Forms.TextBox
    Friend WithEvents IDFILER_2 As System.Windows.Forms.TextBox
    Friend WithEvents TradeOrBusinessIncome_2 As System.Windows.Forms.TextBox
    Friend WithEvents Corrected_2 As System.Windows.Forms.TextBox
    Friend WithEvents Void_2 As System.Windows.Forms.TextBox
    Friend WithEvents EFILE_2 As System.Windows.Forms.TextBox
    Friend WithEvents Tinnot_2 As System.Windows.Forms.TextBox
    Friend WithEvents IDFORM_2 As System.Windows.Forms.TextBox
    Friend WithEvents State As System.Windows.Forms.TextBox
    Friend WithEvents StateIncomeTaxWithheld As System.Windows.Forms.TextBox
    Friend WithEvents StateIdentificationNo As System.Windows.Forms.TextBox
    Friend WithEvents State_1 As System.Windows.Forms.TextBox
    Friend WithEvents StateIncomeTaxWithheld_1 As System.Windows.Forms.TextBox
    Friend WithEvents StateIdentificationNo_1 As System.Windows.Forms.TextBox
    Friend WithEvents State_2 As System.Windows.Forms.TextBox
    Friend WithEvents StateIncomeTaxWithheld_2 As System.Windows.Forms.TextBox
    Friend WithEvents StateIdentificationNo_2 As System.Windows.Forms.TextBox
End Class
