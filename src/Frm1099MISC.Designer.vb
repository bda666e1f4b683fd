<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm1099MISC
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

    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents bt_close As System.Windows.Forms.Button
    Friend WithEvents closeform As System.Windows.Forms.Button
    Friend WithEvents Reset As System.Windows.Forms.Button
    Friend WithEvents Save As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents IDFORM As System.Windows.Forms.TextBox
    Friend WithEvents EFILE As System.Windows.Forms.TextBox
    Friend WithEvents Void As System.Windows.Forms.TextBox
    Friend WithEvents PayerMadeDirectSalesOf As System.Windows.Forms.TextBox
    Friend WithEvents Corrected As System.Windows.Forms.TextBox
    Friend WithEvents IDFILER As System.Windows.Forms.TextBox
    Friend WithEvents IDRECIPIENT As System.Windows.Forms.TextBox
    Friend WithEvents Rents As System.Windows.Forms.TextBox
    Friend WithEvents Royalties As System.Windows.Forms.TextBox
    Friend WithEvents OtherIncome As System.Windows.Forms.TextBox
    Friend WithEvents FishingBoatProceeds As System.Windows.Forms.TextBox
    Friend WithEvents FilerIdentificationNumber As System.Windows.Forms.TextBox
    Friend WithEvents RecipientIdentificationNumber As System.Windows.Forms.TextBox
    Friend WithEvents NonemployeeCompensation As System.Windows.Forms.TextBox
    Friend WithEvents FederalIncomeTaxWithheld As System.Windows.Forms.TextBox
    Friend WithEvents MedicalAndHealthCarePayments As System.Windows.Forms.TextBox
    Friend WithEvents SubstitutePaymentsInLieuOfDividendsOrInterest As System.Windows.Forms.TextBox
    Friend WithEvents CropInsuranceProceeds As System.Windows.Forms.TextBox
    Friend WithEvents ExcessGoldenParachutePayments As System.Windows.Forms.TextBox
    Friend WithEvents Section409Aincome As System.Windows.Forms.TextBox
    Friend WithEvents Section409Adeferrals As System.Windows.Forms.TextBox
    Friend WithEvents AccountNumber As System.Windows.Forms.TextBox
    Friend WithEvents RecipientCityStateZipcode As System.Windows.Forms.TextBox
    Friend WithEvents RecipientStreetAddress As System.Windows.Forms.TextBox
    Friend WithEvents RecipientStreetAddress1 As System.Windows.Forms.TextBox
    Friend WithEvents RecipientName As System.Windows.Forms.TextBox
    Friend WithEvents RecipientName1 As System.Windows.Forms.TextBox
    Friend WithEvents FilerName As System.Windows.Forms.TextBox
    Friend WithEvents FilerStreetAddress As System.Windows.Forms.TextBox
    Friend WithEvents FilerStreetAddress1 As System.Windows.Forms.TextBox
    Friend WithEvents FilerCityStateZipcode As System.Windows.Forms.TextBox
    Friend WithEvents FilerTelephone As System.Windows.Forms.TextBox
    Friend WithEvents StateTaxWithheld As System.Windows.Forms.TextBox
    Friend WithEvents StateTaxWithheld1 As System.Windows.Forms.TextBox
    Friend WithEvents StateNo1 As System.Windows.Forms.TextBox
    Friend WithEvents GrossProceedsPaidToAnAttorney As System.Windows.Forms.TextBox
    Friend WithEvents StateIncome1 As System.Windows.Forms.TextBox
    Friend WithEvents StateNo As System.Windows.Forms.TextBox
    Friend WithEvents StateIncome As System.Windows.Forms.TextBox
    Friend WithEvents TinNot As System.Windows.Forms.TextBox
    Friend WithEvents LabelCurrentYear As System.Windows.Forms.Label
    Friend WithEvents Frame1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents IDFORM_1 As System.Windows.Forms.TextBox
    Friend WithEvents EFILE_1 As System.Windows.Forms.TextBox
    Friend WithEvents Void_1 As System.Windows.Forms.TextBox
    Friend WithEvents PayerMadeDirectSalesOf_1 As System.Windows.Forms.TextBox
    Friend WithEvents Corrected_1 As System.Windows.Forms.TextBox
    Friend WithEvents IDFILER_1 As System.Windows.Forms.TextBox
    Friend WithEvents IDRECIPIENT_1 As System.Windows.Forms.TextBox
    Friend WithEvents Rents_1 As System.Windows.Forms.TextBox
    Friend WithEvents Royalties_1 As System.Windows.Forms.TextBox
    Friend WithEvents OtherIncome_1 As System.Windows.Forms.TextBox
    Friend WithEvents FishingBoatProceeds_1 As System.Windows.Forms.TextBox
    Friend WithEvents FilerIdentificationNumber_1 As System.Windows.Forms.TextBox
    Friend WithEvents RecipientIdentificationNumber_1 As System.Windows.Forms.TextBox
    Friend WithEvents NonemployeeCompensation_1 As System.Windows.Forms.TextBox
    Friend WithEvents FederalIncomeTaxWithheld_1 As System.Windows.Forms.TextBox
    Friend WithEvents MedicalAndHealthCarePayments_1 As System.Windows.Forms.TextBox
    Friend WithEvents SubstitutePaymentsInLieuOfDividendsOrInterest_1 As System.Windows.Forms.TextBox
    Friend WithEvents CropInsuranceProceeds_1 As System.Windows.Forms.TextBox
    Friend WithEvents ExcessGoldenParachutePayments_1 As System.Windows.Forms.TextBox
    Friend WithEvents Section409Aincome_1 As System.Windows.Forms.TextBox
    Friend WithEvents Section409Adeferrals_1 As System.Windows.Forms.TextBox
    Friend WithEvents AccountNumber_1 As System.Windows.Forms.TextBox
    Friend WithEvents RecipientCityStateZipcode_1 As System.Windows.Forms.TextBox
    Friend WithEvents RecipientStreetAddress_1 As System.Windows.Forms.TextBox
    Friend WithEvents RecipientStreetAddress1_1 As System.Windows.Forms.TextBox
    Friend WithEvents RecipientName_1 As System.Windows.Forms.TextBox
    Friend WithEvents RecipientName1_1 As System.Windows.Forms.TextBox
    Friend WithEvents FilerName_1 As System.Windows.Forms.TextBox
    Friend WithEvents FilerStreetAddress_1 As System.Windows.Forms.TextBox
    Friend WithEvents FilerStreetAddress1_1 As System.Windows.Forms.TextBox
    Friend WithEvents FilerCityStateZipcode_1 As System.Windows.Forms.TextBox
    Friend WithEvents FilerTelephone_1 As System.Windows.Forms.TextBox
    Friend WithEvents StateTaxWithheld_1 As System.Windows.Forms.TextBox
    Friend WithEvents StateTaxWithheld1_1 As System.Windows.Forms.TextBox
    Friend WithEvents StateNo1_1 As System.Windows.Forms.TextBox
    Friend WithEvents GrossProceedsPaidToAnAttorney_1 As System.Windows.Forms.TextBox
    Friend WithEvents StateIncome1_1 As System.Windows.Forms.TextBox
    Friend WithEvents StateNo_1 As System.Windows.Forms.TextBox
    Friend WithEvents StateIncome_1 As System.Windows.Forms.TextBox
    Friend WithEvents TinNot_1 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Frame1_1 As System.Windows.Forms.GroupBox
End Class
