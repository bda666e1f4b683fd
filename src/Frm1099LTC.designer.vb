<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm1099LTC
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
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

    'Requise par le Concepteur Windows Form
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
    Friend WithEvents InsuredCity As System.Windows.Forms.TextBox
    Friend WithEvents InsuredOfStreetaddress As System.Windows.Forms.TextBox
    Friend WithEvents InsuredOfName As System.Windows.Forms.TextBox
    Friend WithEvents InsuredSocialSecurityNo As System.Windows.Forms.TextBox
    Friend WithEvents AcceleratedDeathBenefitsPaid As System.Windows.Forms.TextBox
    Friend WithEvents GrossLongTermCareBenefitsPaid As System.Windows.Forms.TextBox
    Friend WithEvents QualifiedContract As System.Windows.Forms.TextBox
    Friend WithEvents PerDiem As System.Windows.Forms.TextBox
    Friend WithEvents ReimbursedAmount As System.Windows.Forms.TextBox
    Friend WithEvents TerminallyIll As System.Windows.Forms.TextBox
    Friend WithEvents ChronicallyIll As System.Windows.Forms.TextBox
    Friend WithEvents InsuredZipcode As System.Windows.Forms.TextBox
    Friend WithEvents InsuredState As System.Windows.Forms.TextBox
    Friend WithEvents IDRECIPIENT As System.Windows.Forms.TextBox
    Friend WithEvents IDFILER As System.Windows.Forms.TextBox
    Friend WithEvents EFILE As System.Windows.Forms.TextBox
    Friend WithEvents IDFORM As System.Windows.Forms.TextBox
    Friend WithEvents YYYY As System.Windows.Forms.TextBox
    Friend WithEvents MM As System.Windows.Forms.TextBox
    Friend WithEvents DD As System.Windows.Forms.TextBox
    Friend WithEvents LabelCurrentYear As System.Windows.Forms.Label
    Friend WithEvents Frame1_1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents YYYY_1 As System.Windows.Forms.TextBox
    Friend WithEvents MM_1 As System.Windows.Forms.TextBox
    Friend WithEvents DD_1 As System.Windows.Forms.TextBox
    Friend WithEvents IDRECIPIENT_1 As System.Windows.Forms.TextBox
    Friend WithEvents IDFILER_1 As System.Windows.Forms.TextBox
    Friend WithEvents EFILE_1 As System.Windows.Forms.TextBox
    Friend WithEvents IDFORM_1 As System.Windows.Forms.TextBox
    Friend WithEvents InsuredZipcode_1 As System.Windows.Forms.TextBox
    Friend WithEvents InsuredState_1 As System.Windows.Forms.TextBox
    Friend WithEvents InsuredCity_1 As System.Windows.Forms.TextBox
    Friend WithEvents InsuredOfStreetaddress_1 As System.Windows.Forms.TextBox
    Friend WithEvents InsuredOfName_1 As System.Windows.Forms.TextBox
    Friend WithEvents InsuredSocialSecurityNo_1 As System.Windows.Forms.TextBox
    Friend WithEvents AcceleratedDeathBenefitsPaid_1 As System.Windows.Forms.TextBox
    Friend WithEvents GrossLongTermCareBenefitsPaid_1 As System.Windows.Forms.TextBox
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
    Friend WithEvents QualifiedContract_1 As System.Windows.Forms.TextBox
    Friend WithEvents PerDiem_1 As System.Windows.Forms.TextBox
    Friend WithEvents TerminallyIll_1 As System.Windows.Forms.TextBox
    Friend WithEvents ChronicallyIll_1 As System.Windows.Forms.TextBox
    Friend WithEvents ReimbursedAmount_1 As System.Windows.Forms.TextBox
    Friend WithEvents Corrected_1 As System.Windows.Forms.TextBox
    Friend WithEvents Void_1 As System.Windows.Forms.TextBox
    Friend WithEvents Frame1_2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents YYYY_2 As System.Windows.Forms.TextBox
    Friend WithEvents MM_2 As System.Windows.Forms.TextBox
    Friend WithEvents DD_2 As System.Windows.Forms.TextBox
    Friend WithEvents IDRECIPIENT_2 As System.Windows.Forms.TextBox
    Friend WithEvents IDFILER_2 As System.Windows.Forms.TextBox
    Friend WithEvents EFILE_2 As System.Windows.Forms.TextBox
    Friend WithEvents IDFORM_2 As System.Windows.Forms.TextBox
    Friend WithEvents InsuredZipcode_2 As System.Windows.Forms.TextBox
    Friend WithEvents InsuredState_2 As System.Windows.Forms.TextBox
    Friend WithEvents InsuredCity_2 As System.Windows.Forms.TextBox
    Friend WithEvents InsuredOfStreetaddress_2 As System.Windows.Forms.TextBox
    Friend WithEvents InsuredOfName_2 As System.Windows.Forms.TextBox
    Friend WithEvents InsuredSocialSecurityNo_2 As System.Windows.Forms.TextBox
    Friend WithEvents AcceleratedDeathBenefitsPaid_2 As System.Windows.Forms.TextBox
    Friend WithEvents GrossLongTermCareBenefitsPaid_2 As System.Windows.Forms.TextBox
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
    Friend WithEvents QualifiedContract_2 As System.Windows.Forms.TextBox
    Friend WithEvents PerDiem_2 As System.Windows.Forms.TextBox
    Friend WithEvents TerminallyIll_2 As System.Windows.Forms.TextBox
    Friend WithEvents ChronicallyIll_2 As System.Windows.Forms.TextBox
    Friend WithEvents ReimbursedAmount_2 As System.Windows.Forms.TextBox
    Friend WithEvents Corrected_2 As System.Windows.Forms.TextBox
    Friend WithEvents Void_2 As System.Windows.Forms.TextBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
End Class
