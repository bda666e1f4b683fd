' Partial half of a Windows Forms form that declares its controls and manages their teardown. The
' constructor runs InitializeComponent, and Dispose releases the components container only when
' called with disposing set to true, then always hands off to the base Form. The controls are two
' parallel sets of text boxes marked by the suffixes _1 and _2, plus one group box and one label.
' All of them are Friend WithEvents, so other code in the same assembly can read them and attach
' handlers through Handles clauses.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Frm1098T
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The controls declared below are created by InitializeComponent, so code that touches them
    ''' must run after this constructor returns.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally makes sure the base class disposal still runs even if disposing the
        ' container throws.
        Try
            ' When disposing is False the call comes from finalization, and managed objects such
            ' as the container must not be touched then. The Nothing check covers a form whose
            ' container was never created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' The base Form disposal releases the window handle and the child controls.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Every field in this _1 set has a counterpart in the _2 set with the same stem, so
    ''' FilerName_1 pairs with FilerName_2.
    ''' </summary>
    Friend WithEvents PaymentsReceivedForQualifiedTuitionAndRelatedExpenses_1 As System.Windows.Forms.TextBox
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
    Friend WithEvents IDRECIPIENT_1 As System.Windows.Forms.TextBox
    Friend WithEvents IDFILER_1 As System.Windows.Forms.TextBox
    Friend WithEvents CheckIfAtLeast_1 As System.Windows.Forms.TextBox
    Friend WithEvents GraduateStudent_1 As System.Windows.Forms.TextBox
    Friend WithEvents CheckThisBox_1 As System.Windows.Forms.TextBox
    Friend WithEvents CheckIf_1 As System.Windows.Forms.TextBox
    Friend WithEvents Corrected_1 As System.Windows.Forms.TextBox
    Friend WithEvents Void_1 As System.Windows.Forms.TextBox
    Friend WithEvents EFILE_1 As System.Windows.Forms.TextBox
    Friend WithEvents IDFORM_1 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Frame1_2 and Label2 are the only controls here that are not text boxes.
    ''' </summary>
    Friend WithEvents Frame1_2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    ''' <summary>
    ''' These six _2 text boxes, from FilerIdentificationNumber_2 through
    ''' AmountsBilledForQualifiedTuitionAndRelatedExpenses_2, have no _1 counterpart. Code that
    ''' pairs fields across the two sets by stem has to allow for them.
    ''' </summary>
    Friend WithEvents FilerIdentificationNumber_2 As System.Windows.Forms.TextBox
    Friend WithEvents ScholarshipsOrGrants_2 As System.Windows.Forms.TextBox
    Friend WithEvents ReimbRefund_2 As System.Windows.Forms.TextBox
    Friend WithEvents AmountsForAnAcademic_2 As System.Windows.Forms.TextBox
    Friend WithEvents AdjustmentsToScholarshipsOrGrantsForAPriorYear_2 As System.Windows.Forms.TextBox
    Friend WithEvents AmountsBilledForQualifiedTuitionAndRelatedExpenses_2 As System.Windows.Forms.TextBox
    Friend WithEvents PaymentsReceivedForQualifiedTuitionAndRelatedExpenses_2 As System.Windows.Forms.TextBox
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
    Friend WithEvents IDRECIPIENT_2 As System.Windows.Forms.TextBox
    Friend WithEvents IDFILER_2 As System.Windows.Forms.TextBox
    Friend WithEvents CheckIfAtLeast_2 As System.Windows.Forms.TextBox
    Friend WithEvents GraduateStudent_2 As System.Windows.Forms.TextBox
    Friend WithEvents CheckThisBox_2 As System.Windows.Forms.TextBox
    Friend WithEvents CheckIf_2 As System.Windows.Forms.TextBox
    Friend WithEvents Corrected_2 As System.Windows.Forms.TextBox
    Friend WithEvents Void_2 As System.Windows.Forms.TextBox
    Friend WithEvents EFILE_2 As System.Windows.Forms.TextBox
    Friend WithEvents IDFORM_2 As System.Windows.Forms.TextBox
End Class
