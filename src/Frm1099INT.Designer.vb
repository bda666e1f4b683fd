<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Frm1099INT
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
    Friend WithEvents Frame1 As System.Windows.Forms.GroupBox
    Friend WithEvents bt_close As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents FilerIdentificationNumber As System.Windows.Forms.TextBox
    Friend WithEvents RecipientSocialSecurityNumber As System.Windows.Forms.TextBox
    Friend WithEvents RecipientStreetAddress As System.Windows.Forms.TextBox
    Friend WithEvents RecipientName1 As System.Windows.Forms.TextBox
    Friend WithEvents RecipientName As System.Windows.Forms.TextBox
    Friend WithEvents AccountNumber As System.Windows.Forms.TextBox
    Friend WithEvents RecipientCityStateZipcode As System.Windows.Forms.TextBox
    Friend WithEvents FilerName As System.Windows.Forms.TextBox
    Friend WithEvents FilerTelephone As System.Windows.Forms.TextBox
    Friend WithEvents FilerCityStateZipcode As System.Windows.Forms.TextBox
    Friend WithEvents FilerStreetAddress1 As System.Windows.Forms.TextBox
    Friend WithEvents FilerStreetAddress As System.Windows.Forms.TextBox
    Friend WithEvents Corrected As System.Windows.Forms.TextBox
    Friend WithEvents Void As System.Windows.Forms.TextBox
    Friend WithEvents PayerOfRTN As System.Windows.Forms.TextBox
    Friend WithEvents InterestOnUSSavingsBondsAndTreasObligations As System.Windows.Forms.TextBox
    Friend WithEvents SpecifiedPrivateActivityBond As System.Windows.Forms.TextBox
    Friend WithEvents ForeignCountryOrUS As System.Windows.Forms.TextBox
    Friend WithEvents ForeignTaxPaid As System.Windows.Forms.TextBox
    Friend WithEvents TaxExemptInterest As System.Windows.Forms.TextBox
    Friend WithEvents InverstmentExpenses As System.Windows.Forms.TextBox
    Friend WithEvents FederalIncomeTaxWithheld As System.Windows.Forms.TextBox
    Friend WithEvents EarlyWithdrawalPenalty As System.Windows.Forms.TextBox
    Friend WithEvents InterestIncomeNotIncludeInBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TinNot As System.Windows.Forms.TextBox
    Friend WithEvents IDRECIPIENT As System.Windows.Forms.TextBox
    Friend WithEvents IDFILER As System.Windows.Forms.TextBox
    Friend WithEvents EFILE As System.Windows.Forms.TextBox
    Friend WithEvents IDFORM As System.Windows.Forms.TextBox
    Friend WithEvents LabelCurrentYear As System.Windows.Forms.Label
    Friend WithEvents Frame1_1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents IDRECIPIENT_1 As System.Windows.Forms.TextBox
    Friend WithEvents IDFILER_1 As System.Windows.Forms.TextBox
    Friend WithEvents EFILE_1 As System.Windows.Forms.TextBox
    Friend WithEvents IDFORM_1 As System.Windows.Forms.TextBox
    Friend WithEvents PayerOfRTN_1 As System.Windows.Forms.TextBox
    Friend WithEvents InterestOnUSSavingsBondsAndTreasObligations_1 As System.Windows.Forms.TextBox
    Friend WithEvents SpecifiedPrivateActivityBond_1 As System.Windows.Forms.TextBox
    Friend WithEvents ForeignCountryOrUS_1 As System.Windows.Forms.TextBox
    Friend WithEvents ForeignTaxPaid_1 As System.Windows.Forms.TextBox
    Friend WithEvents TaxExemptInterest_1 As System.Windows.Forms.TextBox
    Friend WithEvents InverstmentExpenses_1 As System.Windows.Forms.TextBox
    Friend WithEvents FederalIncomeTaxWithheld_1 As System.Windows.Forms.TextBox
    Friend WithEvents EarlyWithdrawalPenalty_1 As System.Windows.Forms.TextBox
    Friend WithEvents InterestIncomeNotIncludeInBox3_1 As System.Windows.Forms.TextBox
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
    Friend WithEvents Corrected_1 As System.Windows.Forms.TextBox
    Friend WithEvents TinNot_1 As System.Windows.Forms.TextBox
    Friend WithEvents Void_1 As System.Windows.Forms.TextBox
    Friend WithEvents Frame1_2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents IDRECIPIENT_2 As System.Windows.Forms.TextBox
    Friend WithEvents IDFILER_2 As System.Windows.Forms.TextBox
    Friend WithEvents EFILE_2 As System.Windows.Forms.TextBox
    Friend WithEvents IDFORM_2 As System.Windows.Forms.TextBox
    Friend WithEvents PayerOfRTN_2 As System.Windows.Forms.TextBox
    Friend WithEvents InterestOnUSSavingsBondsAndTreasObligations_2 As System.Windows.Forms.TextBox
    Friend WithEvents SpecifiedPrivateActivityBond_2 As System.Windows.Forms.TextBox
    Friend WithEvents ForeignCountryOrUS_2 As System.Windows.Forms.TextBox
    Friend WithEvents ForeignTaxPaid_2 As System.Windows.Forms.TextBox
    Friend WithEvents TaxExemptInterest_2 As System.Windows.Forms.TextBox
    Friend WithEvents InverstmentExpenses_2 As System.Windows.Forms.TextBox
    Friend WithEvents FederalIncomeTaxWithheld_2 As System.Windows.Forms.TextBox
    Friend WithEvents EarlyWithdrawalPenalty_2 As System.Windows.Forms.TextBox
    Friend WithEvents InterestIncomeNotIncludeInBox3_2 As System.Windows.Forms.TextBox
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
    Friend WithEvents Corrected_2 As System.Windows.Forms.TextBox
    Friend WithEvents TinNot_2 As System.Windows.Forms.TextBox
    Friend WithEvents Void_2 As System.Windows.Forms.TextBox
    Friend WithEvents TaxExemptBondCuripNo As System.Windows.Forms.TextBox
End Class
