Partial Class Frm1098T
    Inherits System.Windows.Forms.Form

    Friend WithEvents closeform As System.Windows.Forms.Button
    Friend WithEvents Reset As System.Windows.Forms.Button
    Friend WithEvents Save As System.Windows.Forms.Button
    Friend WithEvents bt_close As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Frame1 As System.Windows.Forms.GroupBox
    Friend WithEvents FilerIdentificationNumber As System.Windows.Forms.TextBox
    Friend WithEvents RecipientSocialSecurityNumber As System.Windows.Forms.TextBox
    Friend WithEvents RecipientStreetAddress As System.Windows.Forms.TextBox
    Friend WithEvents RecipientName As System.Windows.Forms.TextBox
    Friend WithEvents AccountNumber As System.Windows.Forms.TextBox
    Friend WithEvents RecipientCityStateZipcode As System.Windows.Forms.TextBox
    Friend WithEvents FilerName As System.Windows.Forms.TextBox
    Friend WithEvents FilerTelephone As System.Windows.Forms.TextBox
    Friend WithEvents FilerCityStateZipcode As System.Windows.Forms.TextBox
    Friend WithEvents FilerStreetAddress1 As System.Windows.Forms.TextBox
    Friend WithEvents FilerStreetAddress As System.Windows.Forms.TextBox
    Friend WithEvents IDRECIPIENT As System.Windows.Forms.TextBox
    Friend WithEvents IDFILER As System.Windows.Forms.TextBox
    Friend WithEvents Corrected As System.Windows.Forms.TextBox
    Friend WithEvents Void As System.Windows.Forms.TextBox
    Friend WithEvents EFILE As System.Windows.Forms.TextBox
    Friend WithEvents IDFORM As System.Windows.Forms.TextBox
    Friend WithEvents ScholarshipsOrGrants As System.Windows.Forms.TextBox
    Friend WithEvents ReimbRefund As System.Windows.Forms.TextBox
    Friend WithEvents AmountsForAnAcademic As System.Windows.Forms.TextBox
    Friend WithEvents AdjustmentsToScholarshipsOrGrantsForAPriorYear As System.Windows.Forms.TextBox
    Friend WithEvents AmountsBilledForQualifiedTuitionAndRelatedExpenses As System.Windows.Forms.TextBox
    Friend WithEvents PaymentsReceivedForQualifiedTuitionAndRelatedExpenses As System.Windows.Forms.TextBox
    Friend WithEvents CheckIfAtLeast As System.Windows.Forms.TextBox
    Friend WithEvents GraduateStudent As System.Windows.Forms.TextBox
    Friend WithEvents CheckThisBox As System.Windows.Forms.TextBox
    Friend WithEvents CheckIf As System.Windows.Forms.TextBox
    Friend WithEvents RecipientName1 As System.Windows.Forms.TextBox
    Friend WithEvents LabelCurrentYear As System.Windows.Forms.Label
    Friend WithEvents Frame1_1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents FilerIdentificationNumber_1 As System.Windows.Forms.TextBox
    Friend WithEvents ScholarshipsOrGrants_1 As System.Windows.Forms.TextBox
    Friend WithEvents ReimbRefund_1 As System.Windows.Forms.TextBox
    Friend WithEvents AmountsForAnAcademic_1 As System.Windows.Forms.TextBox
    Friend WithEvents AdjustmentsToScholarshipsOrGrantsForAPriorYear_1 As System.Windows.Forms.TextBox
    Friend WithEvents AmountsBilledForQualifiedTuitionAndRelatedExpenses_1 As System.Windows.Forms.TextBox
End Class
