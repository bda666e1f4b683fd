' Declares the controls and shared state of a Windows Forms dialog. Its text boxes hold filer
' identity, contact details, signature data, a count for each type of information return and
' overall totals, and its buttons are for saving, resetting, recalculating and closing. The
' controls are WithEvents fields, so Handles clauses in the class can attach to their events. A
' class-level OLE DB connection, data adapter, data table and SQL string are shared by the form's
' methods for its lifetime. Disposal frees the designer's component container before the base
' form.
Imports System.Data.OleDb

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Frm1096
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents IDRECIPIENT As System.Windows.Forms.TextBox
    Friend WithEvents IDFILER As System.Windows.Forms.TextBox
    Friend WithEvents EFILE As System.Windows.Forms.TextBox
    Friend WithEvents IDFORM As System.Windows.Forms.TextBox
    Friend WithEvents FilerIdentificationNumber As System.Windows.Forms.TextBox
    Friend WithEvents FilerSocialSecurityNumber As System.Windows.Forms.TextBox
    Friend WithEvents FilerName As System.Windows.Forms.TextBox
    Friend WithEvents FilerStreetAddress As System.Windows.Forms.TextBox
    Friend WithEvents Frame1 As System.Windows.Forms.GroupBox
    Friend WithEvents FilerStreetAddress1 As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Reset As System.Windows.Forms.Button
    Friend WithEvents bt_close As System.Windows.Forms.Button
    Friend WithEvents closeform As System.Windows.Forms.Button
    Friend WithEvents Save As System.Windows.Forms.Button
    Friend WithEvents FilerNameOfPersonToContact As System.Windows.Forms.TextBox
    Friend WithEvents FilerTelephone As System.Windows.Forms.TextBox
    ''' <summary>
    ''' The text boxes named C plus a form code each hold a value for one return type. Each C_
    ''' string field below has a matching box by name, but C3921 and C3922 have no string field.
    ''' </summary>
    Friend WithEvents CW2G As System.Windows.Forms.TextBox
    Friend WithEvents C1098 As System.Windows.Forms.TextBox
    Friend WithEvents TotalNumberOfForms As System.Windows.Forms.TextBox
    Friend WithEvents TotalAmounReportedWithThisForm1096 As System.Windows.Forms.TextBox
    Friend WithEvents FederalIncomeTaxWithheld As System.Windows.Forms.TextBox
    Friend WithEvents C1099CAP As System.Windows.Forms.TextBox
    Friend WithEvents C1099C As System.Windows.Forms.TextBox
    Friend WithEvents C1099B As System.Windows.Forms.TextBox
    Friend WithEvents C1099A As System.Windows.Forms.TextBox
    Friend WithEvents C1098T As System.Windows.Forms.TextBox
    Friend WithEvents C1098E As System.Windows.Forms.TextBox
    Friend WithEvents C1098C As System.Windows.Forms.TextBox
    Friend WithEvents C1099MISC As System.Windows.Forms.TextBox
    Friend WithEvents C5498SA As System.Windows.Forms.TextBox
    Friend WithEvents C5498ESA As System.Windows.Forms.TextBox
    Friend WithEvents C5498 As System.Windows.Forms.TextBox
    Friend WithEvents C3922 As System.Windows.Forms.TextBox
    Friend WithEvents C3921 As System.Windows.Forms.TextBox
    Friend WithEvents C1099SA As System.Windows.Forms.TextBox
    Friend WithEvents C1099S As System.Windows.Forms.TextBox
    Friend WithEvents C1099R As System.Windows.Forms.TextBox
    Friend WithEvents C1099Q As System.Windows.Forms.TextBox
    Friend WithEvents C1099PATR As System.Windows.Forms.TextBox
    Friend WithEvents C1099OID As System.Windows.Forms.TextBox
    Friend WithEvents IsThisYourFinalReturn As System.Windows.Forms.TextBox
    Friend WithEvents C1099LTC As System.Windows.Forms.TextBox
    Friend WithEvents C1099INT As System.Windows.Forms.TextBox
    Friend WithEvents C1099H As System.Windows.Forms.TextBox
    Friend WithEvents C1099G As System.Windows.Forms.TextBox
    Friend WithEvents C1099DIV As System.Windows.Forms.TextBox
    Friend WithEvents FilerEmail As System.Windows.Forms.TextBox
    Friend WithEvents DateOfPrepare As System.Windows.Forms.TextBox
    Friend WithEvents FilerFax As System.Windows.Forms.TextBox
    Friend WithEvents recalculate As System.Windows.Forms.Button
    Friend WithEvents Signature As System.Windows.Forms.TextBox
    Friend WithEvents Title As System.Windows.Forms.TextBox
    Friend WithEvents LabelCurrentYear As System.Windows.Forms.Label
    Friend WithEvents FilerCityStateZipcode As System.Windows.Forms.TextBox

    ''' <summary>
    ''' Created without a connection string, so it must be configured before opening. Being a field,
    ''' each form instance owns one connection.
    ''' </summary>
    Dim con As New OleDbConnection
    ''' <summary>
    ''' These strings mirror the C-prefixed text boxes one for one, giving each return type a value
    ''' outside its control.
    ''' </summary>
    Dim C_1098 As String
    Dim C_1098C As String
    Dim C_1098E As String
    Dim C_1098T As String
    Dim C_1099A As String
    Dim C_1099B As String
    Dim C_1099C As String
    Dim C_1099CAP As String
    Dim C_1099DIV As String
    Dim C_1099G As String
    Dim C_1099H As String
    Dim C_1099INT As String
    Dim C_1099LTC As String
    Dim C_1099MISC As String
    Dim C_1099OID As String
    Dim C_1099PATR As String
    Dim C_1099Q As String
    Dim C_1099R As String
    Dim C_1099S As String
    Dim C_1099SA As String
    Dim C_W2G As String
    Dim C_5498 As String
    Dim C_5498ESA As String
    Dim C_5498SA As String
    ''' <summary>
    ''' The adapter and table live as long as the form. DbDataAdapter.Fill adds to or merges with
    ''' rows already in a table, so refilling this one keeps earlier rows unless it is cleared
    ''' first.
    ''' </summary>
    Dim daFrm As New OleDbDataAdapter
    Dim dtfrm As New DataTable
    ''' <summary>
    ''' One query string shared by the form's methods, so each use overwrites the last.
    ''' </summary>
    Dim sql As String

    ''' <summary>
    ''' InitializeComponent must run first: until it does, every control field is Nothing and
    ''' touching one throws.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Finally makes the base Dispose run even if freeing the components throws.
        Try
            ' Managed components are freed only when disposing is True, because the finalizer path
            ' must not touch other managed objects. The null check covers a form whose designer
            ' never created the container.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
