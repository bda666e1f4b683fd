' Declares a Windows Forms window whose fields hold its labels, text boxes for company, contact
' and address details, a tab page, employer selection radio buttons, a tree view, a progress bar,
' a save dialog and navigation buttons. The constructor runs InitializeComponent, and Dispose
' releases the components container before handing off to the base form. A few plain fields sit
' alongside the controls: a public ERS flag, three integers and a DataTable created with the form.
Imports SolleRex.DataAccessLayer
Imports Microsoft.Office.Interop
Imports SolleRex.TransmitterXMLStructure
Imports System.Data.OleDb
Imports se_unique_filename
Imports System.Math
Imports System.Windows.Forms
Imports SolleRex.efileCreator
Imports SolleRex.TransmitterXMLStructure_CA

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FormTransmitter2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Calls InitializeComponent first; every control field below starts as Nothing and only
    ''' becomes usable once assigned, so any setup added here belongs after this call.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes the base form's Dispose run even when disposing the components
        ' container throws.
        Try
            ' Components are released only on an explicit Dispose, where disposing is True, and
            ' only when the container exists; on the finalizer path disposing is False and this
            ' step is skipped.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Because these fields are WithEvents, assigning one attaches any handlers declared with
    ''' Handles clauses, and reassigning it moves those handlers to the new control.
    ''' </summary>
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents City As System.Windows.Forms.TextBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents DeliveryAddress As System.Windows.Forms.TextBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents LocationAddress As System.Windows.Forms.TextBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents CONTACTNAME As System.Windows.Forms.TextBox
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents State As System.Windows.Forms.TextBox
    Friend WithEvents ContactFax As System.Windows.Forms.TextBox
    Friend WithEvents Telephone1 As System.Windows.Forms.TextBox
    Friend WithEvents ZIPCODE1 As System.Windows.Forms.TextBox
    Friend WithEvents Zipcode As System.Windows.Forms.TextBox
    Friend WithEvents SubmitterName As System.Windows.Forms.TextBox
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioSelectEmployer As System.Windows.Forms.RadioButton
    Friend WithEvents RadioSelectAll As System.Windows.Forms.RadioButton
    Friend WithEvents btCreateEfile As System.Windows.Forms.Button
    Friend WithEvents TreeView As System.Windows.Forms.TreeView
    Friend WithEvents ColumnHeader4 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents TBD As System.Windows.Forms.TextBox
    Friend WithEvents btNext2 As System.Windows.Forms.Button
    Friend WithEvents btClose2 As System.Windows.Forms.Button
    Friend WithEvents btPrevious2 As System.Windows.Forms.Button
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents CompanyName1 As System.Windows.Forms.TextBox
    Friend WithEvents EmployerIdentificationNumber As System.Windows.Forms.TextBox
    Friend WithEvents dlgCommonDialog As System.Windows.Forms.SaveFileDialog
    Friend WithEvents IconsImageList As System.Windows.Forms.ImageList
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents lb_stt As System.Windows.Forms.Label
    Friend WithEvents WFID As System.Windows.Forms.TextBox
    Friend WithEvents Year As System.Windows.Forms.TextBox

    ''' <summary>
    ''' Public, so code outside the form can read or set it; it stays False until assigned.
    ''' </summary>
    Public ERS As Boolean

    Dim NUM As Integer

    ''' <summary>
    ''' Built by its initializer when the form is constructed, so it is an empty table rather than
    ''' Nothing from the start.
    ''' </summary>
    Dim dttr As New DataTable
    Dim I As Integer
    Dim countFilerEfile As Integer
End Class
