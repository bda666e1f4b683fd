<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmW2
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

    Friend WithEvents IDFORM As System.Windows.Forms.TextBox
    Friend WithEvents sent As System.Windows.Forms.TextBox
    Friend WithEvents Efile As System.Windows.Forms.TextBox
    Friend WithEvents StatutoryEmployee As System.Windows.Forms.TextBox
    Friend WithEvents IDFILER As System.Windows.Forms.TextBox
    Friend WithEvents IDRECIPIENT As System.Windows.Forms.TextBox
    Friend WithEvents WagesTipsOtherCompensation As System.Windows.Forms.TextBox
    Friend WithEvents EmployerIdentificationNumber As System.Windows.Forms.TextBox
    Friend WithEvents FilerStreetAddress As System.Windows.Forms.TextBox
    Friend WithEvents FilerStreetAddress1 As System.Windows.Forms.TextBox
    Friend WithEvents FilerName As System.Windows.Forms.TextBox
    Friend WithEvents Frame1 As System.Windows.Forms.GroupBox
    Friend WithEvents RetirementPlan As System.Windows.Forms.TextBox
    Friend WithEvents FilerCityStateZipcode As System.Windows.Forms.TextBox
    Friend WithEvents ThirdPartySickPay As System.Windows.Forms.TextBox
    Friend WithEvents State1 As System.Windows.Forms.TextBox
    Friend WithEvents FilerState As System.Windows.Forms.TextBox
    Friend WithEvents RecipientSuff As System.Windows.Forms.TextBox
    Friend WithEvents RecipientLastName As System.Windows.Forms.TextBox
    Friend WithEvents ControlNumber As System.Windows.Forms.TextBox
    Friend WithEvents LocalityName1 As System.Windows.Forms.TextBox
    Friend WithEvents LocalIncomeTax1 As System.Windows.Forms.TextBox
    Friend WithEvents LocalWagesTips1 As System.Windows.Forms.TextBox
    Friend WithEvents StateIncomeTax1 As System.Windows.Forms.TextBox
    Friend WithEvents StateWagesTips1 As System.Windows.Forms.TextBox
    Friend WithEvents EmployersStateIDNumber1 As System.Windows.Forms.TextBox
    Friend WithEvents LocalityName As System.Windows.Forms.TextBox
    Friend WithEvents LocalIncomeTax As System.Windows.Forms.TextBox
    Friend WithEvents LocalWagesTips As System.Windows.Forms.TextBox
    Friend WithEvents StateIncomeTax As System.Windows.Forms.TextBox
    Friend WithEvents StateWagesTips As System.Windows.Forms.TextBox
    Friend WithEvents FilerStateID As System.Windows.Forms.TextBox
    Friend WithEvents RecipientFirstNameAndInitial As System.Windows.Forms.TextBox
    Friend WithEvents C12d1 As System.Windows.Forms.TextBox
    Friend WithEvents C12c1 As System.Windows.Forms.TextBox
    Friend WithEvents C12b1 As System.Windows.Forms.TextBox
    Friend WithEvents C12a1 As System.Windows.Forms.TextBox
    Friend WithEvents DependentCareBenefits As System.Windows.Forms.TextBox
    Friend WithEvents AllocatedTips As System.Windows.Forms.TextBox
    Friend WithEvents MedicareTaxWithheld As System.Windows.Forms.TextBox
    Friend WithEvents SocialSecurityTaxWithheld As System.Windows.Forms.TextBox
    Friend WithEvents FederalIncomeTaxWithheld As System.Windows.Forms.TextBox
    Friend WithEvents SocialSecurityTips As System.Windows.Forms.TextBox
    Friend WithEvents MedicareWagesAndTips As System.Windows.Forms.TextBox
    Friend WithEvents SocialSecurityWages As System.Windows.Forms.TextBox
    Friend WithEvents Other1 As System.Windows.Forms.TextBox
    Friend WithEvents EmployeeSSN As System.Windows.Forms.TextBox
    Friend WithEvents LabelCurrentYear As System.Windows.Forms.Label
    Friend WithEvents AdvanceEICPayment As System.Windows.Forms.TextBox
    Friend WithEvents NonqualifiedPlans As System.Windows.Forms.TextBox
    Friend WithEvents C12b As System.Windows.Forms.TextBox
    Friend WithEvents C12d As System.Windows.Forms.TextBox
    Friend WithEvents C12c As System.Windows.Forms.TextBox
    Friend WithEvents C12a As System.Windows.Forms.TextBox
    Friend WithEvents Other4 As System.Windows.Forms.TextBox
    Friend WithEvents Other3 As System.Windows.Forms.TextBox
    Friend WithEvents Other2 As System.Windows.Forms.TextBox
    Friend WithEvents Other8 As System.Windows.Forms.TextBox
    Friend WithEvents Other7 As System.Windows.Forms.TextBox
    Friend WithEvents Other6 As System.Windows.Forms.TextBox
    Friend WithEvents Other5 As System.Windows.Forms.TextBox
    Friend WithEvents Void As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents bt_close As System.Windows.Forms.Button
    Friend WithEvents closeform As System.Windows.Forms.Button
    Friend WithEvents Reset As System.Windows.Forms.Button
    Friend WithEvents Save As System.Windows.Forms.Button
    Friend WithEvents RecipientCityStateZipcode As System.Windows.Forms.TextBox
    Friend WithEvents RecipientStreetAddress1 As System.Windows.Forms.TextBox
    Friend WithEvents RecipientStreetAddress As System.Windows.Forms.TextBox
    Friend WithEvents Frame1_1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents State1_1 As System.Windows.Forms.TextBox
    Friend WithEvents State_1 As System.Windows.Forms.TextBox
    Friend WithEvents RecipientSuff_1 As System.Windows.Forms.TextBox
    Friend WithEvents RecipientLastName_1 As System.Windows.Forms.TextBox
    Friend WithEvents ControlNumber_1 As System.Windows.Forms.TextBox
    Friend WithEvents LocalityName1_1 As System.Windows.Forms.TextBox
    Friend WithEvents LocalIncomeTax1_1 As System.Windows.Forms.TextBox
    Friend WithEvents LocalWagesTips1_1 As System.Windows.Forms.TextBox
    Friend WithEvents StateIncomeTax1_1 As System.Windows.Forms.TextBox
    Friend WithEvents StateWagesTips1_1 As System.Windows.Forms.TextBox
    Friend WithEvents EmployersStateIDNumber1_1 As System.Windows.Forms.TextBox
    Friend WithEvents LocalityName_1 As System.Windows.Forms.TextBox
    Friend WithEvents LocalIncomeTax_1 As System.Windows.Forms.TextBox
    Friend WithEvents LocalWagesTips_1 As System.Windows.Forms.TextBox
    Friend WithEvents StateIncomeTax_1 As System.Windows.Forms.TextBox
    Friend WithEvents StateWagesTips_1 As System.Windows.Forms.TextBox
    Friend WithEvents EmployersStateIDNumber_1 As System.Windows.Forms.TextBox
    Friend WithEvents RecipientFirstName_1 As System.Windows.Forms.TextBox
    Friend WithEvents FilerName_1 As System.Windows.Forms.TextBox
    Friend WithEvents RecipientStreetAddress12_1 As System.Windows.Forms.TextBox
    Friend WithEvents RecipientCityStateZipcode_1 As System.Windows.Forms.TextBox
    Friend WithEvents RecipientStreetAddress1_1 As System.Windows.Forms.TextBox
    Friend WithEvents RecipientStreetAddress_1 As System.Windows.Forms.TextBox
    Friend WithEvents FilerZipcode_1 As System.Windows.Forms.TextBox
    Friend WithEvents FilerStreetAddress1_1 As System.Windows.Forms.TextBox
    Friend WithEvents FilerStreetAddress_1 As System.Windows.Forms.TextBox
    Friend WithEvents EmployeeSSN_1 As System.Windows.Forms.TextBox
    Friend WithEvents EmployerIdentificationNumber_1 As System.Windows.Forms.TextBox
    Friend WithEvents Other8_1 As System.Windows.Forms.TextBox
    Friend WithEvents Other4_1 As System.Windows.Forms.TextBox
    Friend WithEvents Other7_1 As System.Windows.Forms.TextBox
    Friend WithEvents Other3_1 As System.Windows.Forms.TextBox
    Friend WithEvents Other6_1 As System.Windows.Forms.TextBox
    Friend WithEvents Other5_1 As System.Windows.Forms.TextBox
    Friend WithEvents Other2_1 As System.Windows.Forms.TextBox
    Friend WithEvents Other1_1 As System.Windows.Forms.TextBox
    Friend WithEvents C12d1_1 As System.Windows.Forms.TextBox
    Friend WithEvents C12c1_1 As System.Windows.Forms.TextBox
    Friend WithEvents C12b1_1 As System.Windows.Forms.TextBox
    Friend WithEvents NonqualifiedPlans_1 As System.Windows.Forms.TextBox
    Friend WithEvents AdvanceEICPayment_1 As System.Windows.Forms.TextBox
    Friend WithEvents C12b_1 As System.Windows.Forms.TextBox
    Friend WithEvents C12d_1 As System.Windows.Forms.TextBox
    Friend WithEvents C12c_1 As System.Windows.Forms.TextBox
    Friend WithEvents C12a_1 As System.Windows.Forms.TextBox
    Friend WithEvents C12a1_1 As System.Windows.Forms.TextBox
    Friend WithEvents DependentCareBenefits_1 As System.Windows.Forms.TextBox
    Friend WithEvents AllocatedTips_1 As System.Windows.Forms.TextBox
    Friend WithEvents MedicareTaxWithheld_1 As System.Windows.Forms.TextBox
    Friend WithEvents SocialSecurityTaxWithheld_1 As System.Windows.Forms.TextBox
    Friend WithEvents FederalIncomeTaxWithheld_1 As System.Windows.Forms.TextBox
    Friend WithEvents SocialSecurityTips_1 As System.Windows.Forms.TextBox
    Friend WithEvents MedicareWagesAndTips_1 As System.Windows.Forms.TextBox
    Friend WithEvents SocialSecurityWages_1 As System.Windows.Forms.TextBox
    Friend WithEvents WagesTipsOtherCompensation_1 As System.Windows.Forms.TextBox
    Friend WithEvents IDRECIPIENT_1 As System.Windows.Forms.TextBox
    Friend WithEvents IDFILER_1 As System.Windows.Forms.TextBox
    Friend WithEvents ThirdPartySickPay_1 As System.Windows.Forms.TextBox
    Friend WithEvents RetirementPlan_1 As System.Windows.Forms.TextBox
    Friend WithEvents Void_1 As System.Windows.Forms.TextBox
    Friend WithEvents StatutoryEmployee_1 As System.Windows.Forms.TextBox
    Friend WithEvents Efile_1 As System.Windows.Forms.TextBox
    Friend WithEvents sent_1 As System.Windows.Forms.TextBox
    Friend WithEvents IDFORM_1 As System.Windows.Forms.TextBox
End Class
