<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm1099H
    Inherits System.Windows.Forms.Form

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
    Friend WithEvents RepresentedCaseMatter As System.Windows.Forms.TextBox
    Friend WithEvents FilerName As System.Windows.Forms.TextBox
    Friend WithEvents FilerStreetAddress1 As System.Windows.Forms.TextBox
    Friend WithEvents FilerStreetAddress As System.Windows.Forms.TextBox
    Friend WithEvents RecipientSocialSecurityNumber As System.Windows.Forms.TextBox
    Friend WithEvents FilerIdentificationNumber As System.Windows.Forms.TextBox
    Friend WithEvents Dec As System.Windows.Forms.TextBox
    Friend WithEvents Apr As System.Windows.Forms.TextBox
    Friend WithEvents Mar As System.Windows.Forms.TextBox
    Friend WithEvents Nov As System.Windows.Forms.TextBox
    Friend WithEvents Oct As System.Windows.Forms.TextBox
    Friend WithEvents Sept As System.Windows.Forms.TextBox
    Friend WithEvents Aug As System.Windows.Forms.TextBox
    Friend WithEvents July As System.Windows.Forms.TextBox
    Friend WithEvents Feb As System.Windows.Forms.TextBox
    Friend WithEvents Jan As System.Windows.Forms.TextBox
    Friend WithEvents NoOfMonthsEligible As System.Windows.Forms.TextBox
    Friend WithEvents GrossAmountOfHealthInsuranceAdvancePayments As System.Windows.Forms.TextBox
    Friend WithEvents IDFILER As System.Windows.Forms.TextBox
    Friend WithEvents Void As System.Windows.Forms.TextBox
    Friend WithEvents EFILE As System.Windows.Forms.TextBox
    Friend WithEvents Tinnot As System.Windows.Forms.TextBox
    Friend WithEvents IDFORM As System.Windows.Forms.TextBox
    Friend WithEvents Corrected As System.Windows.Forms.TextBox
    Friend WithEvents RecipientName As System.Windows.Forms.TextBox
    Friend WithEvents RecipientStreetAddress As System.Windows.Forms.TextBox
    Friend WithEvents RecipientCityStateZipcode As System.Windows.Forms.TextBox
    Friend WithEvents June As System.Windows.Forms.TextBox
    Friend WithEvents May As System.Windows.Forms.TextBox
    Friend WithEvents FilerCityStateZipcode As System.Windows.Forms.TextBox
    Friend WithEvents FilerTelephone As System.Windows.Forms.TextBox
    Friend WithEvents IDRECIPIENT As System.Windows.Forms.TextBox
    Friend WithEvents LabelCurrentYear As System.Windows.Forms.Label
    Friend WithEvents Frame1_1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents RecipientStreetAddress_1 As System.Windows.Forms.TextBox
    Friend WithEvents RecipientCityStateZipcode_1 As System.Windows.Forms.TextBox
    Friend WithEvents RecipientName_1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents FilerName_1 As System.Windows.Forms.TextBox
    Friend WithEvents FilerStreetAddress1_1 As System.Windows.Forms.TextBox
    Friend WithEvents FilerCityStateZipcode_1 As System.Windows.Forms.TextBox
    Friend WithEvents FilerTelephone_1 As System.Windows.Forms.TextBox
    Friend WithEvents FilerStreetAddress_1 As System.Windows.Forms.TextBox
    Friend WithEvents RecipientSocialSecurityNumber_1 As System.Windows.Forms.TextBox
    Friend WithEvents FilerIdentificationNumber_1 As System.Windows.Forms.TextBox
    Friend WithEvents Dec_1 As System.Windows.Forms.TextBox
    Friend WithEvents June_1 As System.Windows.Forms.TextBox
    Friend WithEvents May_1 As System.Windows.Forms.TextBox
    Friend WithEvents Apr_1 As System.Windows.Forms.TextBox
    Friend WithEvents Mar_1 As System.Windows.Forms.TextBox
    Friend WithEvents Nov_1 As System.Windows.Forms.TextBox
    Friend WithEvents Oct_1 As System.Windows.Forms.TextBox
    Friend WithEvents Sept_1 As System.Windows.Forms.TextBox
    Friend WithEvents Aug_1 As System.Windows.Forms.TextBox
    Friend WithEvents July_1 As System.Windows.Forms.TextBox
    Friend WithEvents Feb_1 As System.Windows.Forms.TextBox
    Friend WithEvents Jan_1 As System.Windows.Forms.TextBox
    Friend WithEvents NoOfMonthsEligible_1 As System.Windows.Forms.TextBox
    Friend WithEvents GrossAmountOfHealthInsuranceAdvancePayments_1 As System.Windows.Forms.TextBox
    Friend WithEvents IDRECIPIENT_1 As System.Windows.Forms.TextBox
    Friend WithEvents IDFILER_1 As System.Windows.Forms.TextBox
    Friend WithEvents Corrected_1 As System.Windows.Forms.TextBox
    Friend WithEvents Void_1 As System.Windows.Forms.TextBox
    Friend WithEvents EFILE_1 As System.Windows.Forms.TextBox
    Friend WithEvents Tinnot_1 As System.Windows.Forms.TextBox
    Friend WithEvents IDFORM_1 As System.Windows.Forms.TextBox
    Friend WithEvents Frame1_2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents RecipientStreetAddress_2 As System.Windows.Forms.TextBox
    Friend WithEvents RecipientCityStateZipcode_2 As System.Windows.Forms.TextBox
    Friend WithEvents RecipientName_2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents FilerName_2 As System.Windows.Forms.TextBox
    Friend WithEvents FilerStreetAddress1_2 As System.Windows.Forms.TextBox
    Friend WithEvents FilerCityStateZipcode_2 As System.Windows.Forms.TextBox
    Friend WithEvents FilerTelephone_2 As System.Windows.Forms.TextBox
    Friend WithEvents FilerStreetAddress_2 As System.Windows.Forms.TextBox
    Friend WithEvents RecipientSocialSecurityNumber_2 As System.Windows.Forms.TextBox
    Friend WithEvents FilerIdentificationNumber_2 As System.Windows.Forms.TextBox
    Friend WithEvents Dec_2 As System.Windows.Forms.TextBox
    Friend WithEvents June_2 As System.Windows.Forms.TextBox
    Friend WithEvents May_2 As System.Windows.Forms.TextBox
    Friend WithEvents Apr_2 As System.Windows.Forms.TextBox
    Friend WithEvents Mar_2 As System.Windows.Forms.TextBox
    Friend WithEvents Nov_2 As System.Windows.Forms.TextBox
    Friend WithEvents Oct_2 As System.Windows.Forms.TextBox
    Friend WithEvents Sept_2 As System.Windows.Forms.TextBox
    Friend WithEvents Aug_2 As System.Windows.Forms.TextBox
    Friend WithEvents July_2 As System.Windows.Forms.TextBox
    Friend WithEvents Feb_2 As System.Windows.Forms.TextBox
    Friend WithEvents Jan_2 As System.Windows.Forms.TextBox
    Friend WithEvents NoOfMonthsEligible_2 As System.Windows.Forms.TextBox
    Friend WithEvents GrossAmountOfHealthInsuranceAdvancePayments_2 As System.Windows.Forms.TextBox
    Friend WithEvents IDRECIPIENT_2 As System.Windows.Forms.TextBox
    Friend WithEvents IDFILER_2 As System.Windows.Forms.TextBox
    Friend WithEvents Corrected_2 As System.Windows.Forms.TextBox
    Friend WithEvents Void_2 As System.Windows.Forms.TextBox
    Friend WithEvents EFILE_2 As System.Windows.Forms.TextBox
    Friend WithEvents Tinnot_2 As System.Windows.Forms.TextBox
    Friend WithEvents IDFORM_2 As System.Windows.Forms.TextBox

End Class
