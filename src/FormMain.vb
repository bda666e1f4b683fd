Imports SolleRex.ExcelObjectExtension
Imports System.Threading
Imports System.Net.Mail 'it for email
Imports DataAccessLayer
Imports SolleRex.SendEmailTransmittal
Imports Microsoft.Office.Interop
Imports Microsoft.Office.Core
Imports System.Data.OleDb
Imports System.Runtime.InteropServices

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FormMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' This connection is created without a connection string. ConnectionString must be set before
    ''' Open is called, or OleDb throws.
    ''' </summary>
    Private con As New OleDbConnection
    ''' <summary>
    ''' The database file sits beside the executable, so the folder the program runs from must be
    ''' writable for saves, backups and compaction. Field initializers run in declaration order, so
    ''' this line must stay above conn, which reads it while the form is being constructed.
    ''' </summary>
    Public stringpathdatabase As String = Application.StartupPath & "\W21099s.dat"
    ''' <summary>
    ''' conn is built once from the path as it stands at construction. Assigning stringpathdatabase
    ''' later does not rebuild conn by itself. To point at another database file, a new
    ''' ConnectDatabase must be assigned.
    ''' </summary>
    Public conn As New ConnectDatabase(stringpathdatabase)

    ' HH_DISPLAY_TOC = 1     ' for using TOC selection 
    Private Const HH_DISPLAY_TOC As Short = &H1S

    ''' <summary>
    ''' ExactSpelling with the explicit "HtmlHelpA" entry point binds the ANSI export directly, so
    ''' the runtime never probes for an A or W suffix. CharSet.Ansi together with VBByRefStr passes
    ''' the help file path as an ANSI buffer by reference. Keep these three settings in step if any
    ''' one of them changes. SetLastError lets Marshal.GetLastWin32Error read the failure code right
    ''' after the call.
    ''' </summary>
    <DllImport("hhctrl.ocx", ExactSpelling:=True, EntryPoint:="HtmlHelpA", _
     SetLastError:=True, CharSet:=CharSet.Ansi)> _
    Private Shared Function HTMLHelp_BaseCall(ByVal hWnd As Integer, _
         <MarshalAs(UnmanagedType.VBByRefStr)> ByRef lpHelpFile As String, _
           ByVal wCommand As Long, _
           ByVal dwData As Long) As Long
    End Function

    Dim f As Form
    Dim idForm As Long

    ''' <summary>
    ''' Every control field below is Nothing until InitializeComponent returns. Any setup code that
    ''' touches menus, the tree view or the status bar must come after this call.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    #Region " Windows Form Designer generated code "

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' The Finally block makes the base Form release its handle and controls even if
            ' disposing the components container throws. components is only disposed when
            ' disposing is True, that is from an explicit Dispose and not from the finalizer path.
            MyBase.Dispose(disposing)
        End Try
    End Sub

#End Region
#Region " Code to operate the form "
    Friend WithEvents Publication42007W2EfilingToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

#End Region


End Class
