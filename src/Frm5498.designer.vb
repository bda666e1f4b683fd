<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm5498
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

    Friend WithEvents bt_close As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents YYYY As System.Windows.Forms.TextBox
    Friend WithEvents closeform As System.Windows.Forms.Button
    Friend WithEvents FilerIdentificationNumber As System.Windows.Forms.TextBox
    Friend WithEvents Reset As System.Windows.Forms.Button
    Friend WithEvents Save As System.Windows.Forms.Button
    Friend WithEvents Code14b As System.Windows.Forms.TextBox
    Friend WithEvents IraContributions As System.Windows.Forms.TextBox
    Friend WithEvents RecipientStreetAddress As System.Windows.Forms.TextBox
    Friend WithEvents RecipientSocialSecurityNumber As System.Windows.Forms.TextBox
    Friend WithEvents Frame1 As System.Windows.Forms.GroupBox
    Friend WithEvents RecipientName1 As System.Windows.Forms.TextBox
    Friend WithEvents RecipientName As System.Windows.Forms.TextBox
    Friend WithEvents FilerName As System.Windows.Forms.TextBox
    Friend WithEvents FilerCityStateZipcode As System.Windows.Forms.TextBox
    Friend WithEvents FilerStreetAddress1 As System.Windows.Forms.TextBox
    Friend WithEvents FilerStreetAddress As System.Windows.Forms.TextBox
    Friend WithEvents IDRECIPIENT As System.Windows.Forms.TextBox
    Friend WithEvents IDFILER As System.Windows.Forms.TextBox
    Friend WithEvents RMDForThisYear As System.Windows.Forms.TextBox
    Friend WithEvents EFILE As System.Windows.Forms.TextBox
    Friend WithEvents IDFORM As System.Windows.Forms.TextBox
    Friend WithEvents AccountNumber As System.Windows.Forms.TextBox
    Friend WithEvents RecipientCityStateZipcode As System.Windows.Forms.TextBox
    Friend WithEvents PostponedContribution As System.Windows.Forms.TextBox
    Friend WithEvents RothIraContributions As System.Windows.Forms.TextBox
    Friend WithEvents SepContributions As System.Windows.Forms.TextBox
    Friend WithEvents LifeInsuranceCost As System.Windows.Forms.TextBox
    Friend WithEvents FairMarketValueOfAccount As System.Windows.Forms.TextBox
    Friend WithEvents RothIraConversionAmount As System.Windows.Forms.TextBox
    Friend WithEvents RolloverContributions As System.Windows.Forms.TextBox
    Friend WithEvents RecipientStreetAddress1 As System.Windows.Forms.TextBox
    Friend WithEvents Repayment As System.Windows.Forms.TextBox
    Friend WithEvents SIMPLE As System.Windows.Forms.TextBox
    Friend WithEvents ROTHIRA As System.Windows.Forms.TextBox
    Friend WithEvents Code13c As System.Windows.Forms.TextBox
    Friend WithEvents DD As System.Windows.Forms.TextBox
    Friend WithEvents MM As System.Windows.Forms.TextBox
    Friend WithEvents RMDamount As System.Windows.Forms.TextBox
    Friend WithEvents RecharacterizedContributions As System.Windows.Forms.TextBox
    Friend WithEvents SimpleContributions As System.Windows.Forms.TextBox
    Friend WithEvents Year As System.Windows.Forms.TextBox
    Friend WithEvents IRA As System.Windows.Forms.TextBox
    Friend WithEvents SEP As System.Windows.Forms.TextBox
    Friend WithEvents LabelCurrentYear As System.Windows.Forms.Label
    Friend WithEvents Frame1_1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents IRA_1 As System.Windows.Forms.TextBox
    Friend WithEvents Void_1 As System.Windows.Forms.TextBox
    Friend WithEvents Corrected_1 As System.Windows.Forms.TextBox
    Friend WithEvents Code13c_1 As System.Windows.Forms.TextBox
    Friend WithEvents DD_1 As System.Windows.Forms.TextBox
    Friend WithEvents MM_1 As System.Windows.Forms.TextBox
    Friend WithEvents Year_1 As System.Windows.Forms.TextBox
    Friend WithEvents YYYY_1 As System.Windows.Forms.TextBox
    Friend WithEvents FilerIdentificationNumber_1 As System.Windows.Forms.TextBox
    Friend WithEvents Code15b_1 As System.Windows.Forms.TextBox
    Friend WithEvents Code14b_1 As System.Windows.Forms.TextBox
    Friend WithEvents Othercontribution15a_1 As System.Windows.Forms.TextBox
    Friend WithEvents Repayment_1 As System.Windows.Forms.TextBox
    Friend WithEvents PostponedContribution_1 As System.Windows.Forms.TextBox
    Friend WithEvents RMDamount_1 As System.Windows.Forms.TextBox
    Friend WithEvents RothIraContributions_1 As System.Windows.Forms.TextBox
    Friend WithEvents SimpleContributions_1 As System.Windows.Forms.TextBox
    Friend WithEvents SepContributions_1 As System.Windows.Forms.TextBox
    Friend WithEvents LifeInsuranceCost_1 As System.Windows.Forms.TextBox
    Friend WithEvents FairMarketValueOfAccount_1 As System.Windows.Forms.TextBox
    Friend WithEvents RecharacterizedContributions_1 As System.Windows.Forms.TextBox
    Friend WithEvents RothIraConversionAmount_1 As System.Windows.Forms.TextBox
    Friend WithEvents RolloverContributions_1 As System.Windows.Forms.TextBox
    Friend WithEvents IraContributions_1 As System.Windows.Forms.TextBox
    Friend WithEvents RecipientSocialSecurityNumber_1 As System.Windows.Forms.TextBox
    Friend WithEvents RecipientStreetAddress1_1 As System.Windows.Forms.TextBox
    Friend WithEvents RecipientStreetAddress_1 As System.Windows.Forms.TextBox
    Friend WithEvents RecipientName1_1 As System.Windows.Forms.TextBox
    Friend WithEvents RecipientName_1 As System.Windows.Forms.TextBox
    Friend WithEvents AccountNumber_1 As System.Windows.Forms.TextBox
    Friend WithEvents RecipientCityStateZipcode_1 As System.Windows.Forms.TextBox
    Friend WithEvents FilerName_1 As System.Windows.Forms.TextBox
    Friend WithEvents FilerCityStateZipcode_1 As System.Windows.Forms.TextBox
    Friend WithEvents FilerStreetAddress1_1 As System.Windows.Forms.TextBox
    Friend WithEvents FilerStreetAddress_1 As System.Windows.Forms.TextBox
    Friend WithEvents IDRECIPIENT_1 As System.Windows.Forms.TextBox
    Friend WithEvents IDFILER_1 As System.Windows.Forms.TextBox
    Friend WithEvents SEP_1 As System.Windows.Forms.TextBox
    Friend WithEvents SIMPLE_1 As System.Windows.Forms.TextBox
    Friend WithEvents ROTHIRA_1 As System.Windows.Forms.TextBox
    Friend WithEvents RMDForThisYear_1 As System.Windows.Forms.TextBox
    Friend WithEvents EFILE_1 As System.Windows.Forms.TextBox
    Friend WithEvents IDFORM_1 As System.Windows.Forms.TextBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip

    Friend WithEvents Void As System.Windows.Forms.TextBox
    Friend WithEvents Corrected As System.Windows.Forms.TextBox
End Class
