' Shared state and helpers for a multi-form Windows Forms program: one OleDb connection, data
' tables, tree-node style templates and Win32 declarations, all held in module-wide fields.
' Database helpers run SQL through the shared connection: openconnect replaces and opens con
' before executesql runs its command, and checkexitEMPLOYERORec writes the global sql and reads
' the global dt. checkontree keeps the checkmarks and styles of a three-level tree (root, clients,
' forms) consistent, driven by the global treenode and the scratch flags checkEfile and
' checkEfileForm. Further helpers validate date-part text boxes, switch a masked text box between
' EIN and SSN layouts, pick a print copy, count tree nodes and add nodes to the tree. Many methods
' read fields such as sql, dt, IDFile, Filereinssn and treenode rather than parameters, so callers
' must set those fields first.
Imports System.Data.OleDb
Imports System.Data.OleDb.OleDbDataAdapter
Imports System.Data.DataTable
Imports System.Drawing.Printing
Imports System.Runtime.InteropServices
Imports Microsoft.Office.Interop
Partial Module ObjFrm

    ''' <summary>
    ''' Win32 hit-test code for the caption bar and the message for a left-button press outside the
    ''' client area; sent together through SendMessage after ReleaseCapture, they make Windows treat
    ''' a click as a press on the caption.
    ''' </summary>
    Public Const HTCAPTION = &H2
    Public Const WM_NCLBUTTONDOWN = &HA1
    Public Const current_year As String = "10"
    Public Const Social_Security_Wages As Double = 102000
    Public Const Advance_EICPayment As Double = 1826
    Private Const WM_VSCROLL As Integer = &H115
    ''' <summary>
    ''' IDFile is put straight into the Recipient query of checkExitEMPLOYERORec, so it must hold
    ''' the current filer's id before that call.
    ''' </summary>
    Public idfrm, IDFile, IDRecip, idf As Long
    Public II As Long
    Public frmRe As FrmRegisterSoft = New FrmRegisterSoft
    Public con As New OleDbConnection
    Public key As String = ""
    Public frmFiler As New FrmFilerDataEntries
    Public frmRecip As FrmRecipientDataEntries = New FrmRecipientDataEntries
    Public formW2 As Boolean
    ''' <summary>
    ''' Read from FormMain only once, when the module is first used; conn is built from this value
    ''' at the same moment, so later changes to FormMain.stringpathdatabase do not reach conn.
    ''' </summary>
    Public stringpath As String = FormMain.stringpathdatabase
    Public conn As DataAccessLayer.ConnectDatabase = New DataAccessLayer.ConnectDatabase(stringpath)
    Public str As String
    Dim Ran As Random = New Random
    ''' <summary>
    ''' Shared query text: checkexitEMPLOYERORec overwrites it, while executesql takes its own
    ''' parameter of the same name.
    ''' </summary>
    Public sql As String
    Public s, a, b As String
    ''' <summary>
    ''' Filereinssn supplies both parameter values in update_showemployer; Nothing is sent as an
    ''' empty string.
    ''' </summary>
    Public SUser, Filereinssn, ssn_ein, showCancel, nameF As String
    Public node1 As TreeNode = New TreeNode
    Public node2 As TreeNode = New TreeNode
    Public node3 As TreeNode = New TreeNode
    ''' <summary>
    ''' The node checkontree reacts to; its ImageIndex (1, 2 or 3, matching the image indexes given
    ''' by add_Employeenode and add_Formnode) chooses the branch, and its Index and Parent.Index
    ''' locate it under Tree.Nodes(0).
    ''' </summary>
    Public treenode As TreeNode = New TreeNode
    ''' <summary>
    ''' Style templates: Normal copies foreground, font and background from these three nodes, and
    ''' BoldRed takes its background from nodeback, so they must be styled before either is called.
    ''' </summary>
    Public nodefore As TreeNode = New TreeNode
    Public nodefont As TreeNode = New TreeNode
    Public nodeback As TreeNode = New TreeNode
    Public selectindexchange As Boolean
    ''' <summary>
    ''' Scratch flags for checkontree, set and cleared inside it while it decides how far an uncheck
    ''' spreads.
    ''' </summary>
    Public checkEfile As Boolean
    Public checkEfileForm As Boolean
    ''' <summary>
    ''' Shared result table; checkexitEMPLOYERORec fills it and only then tests its row count.
    ''' </summary>
    Public dt As DataTable = New DataTable
    Public dt1 As DataTable = New DataTable
    Public dtW2 As DataTable = New DataTable
    Public dtW3 As DataTable = New DataTable
    Public dttr As DataTable = New DataTable
    Public dtEmployer As DataTable = New DataTable
    Public dtEMPLOYEE As DataTable = New DataTable
    Public dtexport As DataTable = New DataTable
    Public dtReFi As DataTable = New DataTable
    Public dtsubmit As DataTable = New DataTable
    Public dsFrm As DataSet = New DataSet
    Public ds As DataSet = New DataSet
    Public da As OleDb.OleDbDataAdapter = New OleDbDataAdapter
    Public frFi As Form = New Form
    Public frRe As Form = New Form
    Public frFr As Form = New Form
    Public watermarkText As String = "D    E   M    O"
    Public W3_1096 As String = ""

    Public LoginSucceeded, MainUnLoad As Boolean
    Public ImFromFile, ExFromFile As String
    Public WithEvents List As System.Windows.Forms.BindingManagerBase
    Public namePDFcopy, nameprinter As String
    Public copyprinted As String
    Public namefrm, mes As String
    Public URL As String
    Public codeform, ct, cl As Object
    Public t, flag, soluongformW2 As Integer
    Public Tname As String
    Dim WBook As Excel.Workbook
    Dim WSheet As Excel.Worksheet
    ''' <summary>
    ''' The SCROLLINFO is passed by reference, so Windows reads the structure's fields in their
    ''' declared order.
    ''' </summary>
    Public Declare Auto Function SetScrollInfo Lib "user32" _
        (ByVal hWnd As IntPtr, _
         ByVal fnBar As Integer, _
         ByRef lpsi As SCROLLINFO, _
         ByVal fRedraw As Boolean) As Integer
    ''' <summary>
    ''' This SendMessage takes HandleRef and IntPtr arguments, and the Declare below takes Integers;
    ''' VB picks between the two overloads by the argument types at each call.
    ''' </summary>
    <DllImport("user32.dll", EntryPoint:="SendMessage", CharSet:=CharSet.Auto)> _
    Public Function SendMessage(ByVal hWnd As HandleRef, ByVal Msg As UInteger, ByVal wParam As IntPtr, ByVal lParam As IntPtr) As IntPtr
    End Function
    Public indexcheck, xx, yy As Integer
    Dim col As Integer
    Dim row, statement As Long
    ''' <summary>
    ''' Each New Excel.Application starts an Excel instance through COM when the module is first
    ''' used.
    ''' </summary>
    Dim excel_app As Excel.Application = New Excel.Application
    Dim excel_sheet As Excel.Application = New Excel.Application
    ''' <summary>
    ''' Primary screen size, captured once at module initialization; later resolution changes are
    ''' not seen.
    ''' </summary>
    Public w As Integer = Windows.Forms.Screen.PrimaryScreen.Bounds.Width
    Public h As Integer = Windows.Forms.Screen.PrimaryScreen.Bounds.Height
    Public Declare Function SendMessage Lib "user32" Alias "SendMessageA" ( _
    ByVal hwnd As Integer, ByVal wMsg As Integer, _
    ByVal wParam As Integer, ByRef lParam As Integer) As Integer
    Public Declare Function ReleaseCapture Lib "user32" () As Integer
    ''' <summary>
    ''' Mirrors the Win32 SCROLLINFO layout, seven 32-bit integers in this order; the order and
    ''' types must stay as they are.
    ''' </summary>
    Public Structure SCROLLINFO
        Dim cbSize As Integer
        Dim fMask As Integer
        Dim nMin As Integer
        Dim nMax As Integer
        Dim nPage As Integer
        Dim nPos As Integer
        Dim nTrackPos As Integer
    End Structure
    Public dt8935T As DataTable = New DataTable

    Private daFrm1096 As OleDbDataAdapter = New OleDbDataAdapter
    Public dtFrm1096 As DataTable = New DataTable
    Public colorchoose As Color
    Public dtre As DataTable = New DataTable
    Public dtrf As DataTable = New DataTable

    Private daFrmRe As OleDbDataAdapter = New OleDbDataAdapter
    Private dttemp As DataTable = New DataTable

    Public keychar As Integer
    Public startup_EIN_SSN As String
    Private daFrmW3 As OleDbDataAdapter = New OleDbDataAdapter
    ''' <summary>
    ''' Walks every running process and kills each one whose main module file name equals pro.
    ''' Reading MainModule throws for some processes, such as protected ones; the empty Catch skips
    ''' those and the loop goes on.
    ''' </summary>
    Sub KillProcess(ByVal pro As String)
        Dim p As Process
        Dim prs() As Process
        prs = Process.GetProcesses()
        Dim i As Integer
        For i = 0 To prs.Length - 1
            p = prs(i)
            Try
                If p.MainModule.ModuleName = pro Then
                    p.Kill()
                End If
            Catch ex As Exception
            End Try
        Next i
    End Sub

    Sub Start()
        Dim t As System.Threading.Thread
        t = New System.Threading.Thread(AddressOf Start)
        t.Start()
    End Sub

    Public Sub newThread()
        Dim I As System.Threading.Thread
        I = New System.Threading.Thread(AddressOf Start)
        I.Start()
    End Sub
    ''' <summary>
    ''' Appends one line to ErrorNote.txt in the startup folder; any failure to write is swallowed,
    ''' so logging never throws back to its callers.
    ''' </summary>
    Public Sub Write_Error(ByVal s As String)
        Try
            IO.File.AppendAllText(Application.StartupPath + "\ErrorNote.txt", s + vbCrLf)
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Each call replaces con with whatever conn.Connect returns and tries to open it; a failed
    ''' open is ignored here and shows up when the caller's command runs, as in executesql's Catch.
    ''' </summary>
    Public Sub openconnect()
        con = conn.Connect
        Try
            con.Open()
        Catch ex As Exception
        End Try
    End Sub
    '---------------------------------------------------------------------------------------------
    'Neu thoa dieu kien thi tra ve True Neu' khong thoa dieu kien thi tra ve False
    '---------------------------------------------------------------------------------------------
    Public Function checkexitEMPLOYERORec(ByVal Fil_Rec As String, ByVal test As String) As Boolean
        If Fil_Rec = "Filer" Then
            sql = "select * from Filer where FilerIdentificationNumber = '" & Replace(test, "'", "''") & "'or FilerSocialSecurityNumber = '" & Replace(test, "'", "''") & "'"
        ElseIf Fil_Rec = "Recipient" Then
            sql = "select * from Recipient where (RecipientIdentificationNumber = '" & Replace(test, "'", "''") & "'or RecipientSocialSecurityNumber = '" & Replace(test, "'", "''") & "') and idFiler = " & IDFile
        End If
        ' The answer is read only from dt's row count after FillDataDT gets the shared table and
        ' query.
        FillDataDT(dt, sql)
        If dt.Rows.Count > 0 Then
            Return True
        Else
            Return False
        End If
    End Function
    '-----------------------------------------------------------------------
    'Ham thuc hien cau lenh sql khong tra ve ket qua
    '-----------------------------------------------------------------------
    Public Function executesql(ByVal sql As String) As Boolean
        Try
            openconnect()
            Dim cm As OleDb.OleDbCommand
            cm = con.CreateCommand
            cm.CommandText = sql
            cm.ExecuteNonQuery()
        Catch ex As Exception
            Write_Error(Now & " execsql; " & ex.Message)
            Return False
        Finally
            con.Close()
        End Try
        Return True
    End Function
    ''' <summary>
    ''' Marks which filer is shown: first sets showfiler to 0 on every row, then to 1 on rows whose
    ''' SSN or EIN column matches Filereinssn. The reset must run first so the final state holds
    ''' only the current match. FormMain.TreeView's visibility picks the table, filer or filerC;
    ''' filerC matches on EIN_Correct and EIN_InCorrect instead. Each statement runs on its own
    ''' connection, and all errors are logged.
    ''' </summary>
    Public Sub update_showemployer()
        Try
            Dim ocom1, ocom2 As OleDbCommand
            Dim ocon1, ocon2 As OleDbConnection
            ocon1 = New OleDbConnection
            ocon2 = New OleDbConnection
            ocon1 = conn.Connect
            ocon2 = conn.Connect
            If ocon1.State = ConnectionState.Closed Then
                Try
                    ocon1.Open()
                Catch ex As Exception

                End Try
            End If
            ocom1 = ocon1.CreateCommand
            ocom2 = ocon2.CreateCommand
            If FormMain.TreeView.Visible Then
                ocom1.CommandText = "update filer set showfiler =0"
                ocom2.CommandText = "update filer set showfiler =1 where FilerSocialSecurityNumber = ? or FilerIdentificationNumber = ?"
            Else
                ocom1.CommandText = "update filerC set showfiler =0"
                ocom2.CommandText = "update filerC set showfiler =1 where EIN_Correct = ? or EIN_InCorrect = ?"
            End If
            ' OleDb binds ? placeholders by position, not by name, so these two values must be
            ' added in the order of the ? marks.
            ocom2.Parameters.AddWithValue("@p1", If(Filereinssn, ""))
            ocom2.Parameters.AddWithValue("@p2", If(Filereinssn, ""))
            ' The first connection is closed before the second is opened, so the reset and the set
            ' never share a connection.
            Try
                ocom1.ExecuteNonQuery()
            Finally
                ocon1.Close()
            End Try
            If ocon2.State = ConnectionState.Closed Then
                Try
                    ocon2.Open()
                Catch ex As Exception

                End Try
            End If
            Try
                ocom2.ExecuteNonQuery()
            Finally
                ocon2.Close()
            End Try
        Catch ex As Exception
            Write_Error(Now & " ;update_showemployer; " & ex.Message)
        End Try
    End Sub
    '----------------------------------------------------------------------------------------
    'Ham kiem tra Day nhap dung.
    '----------------------------------------------------------------------------------------
    Public Sub checkDay(ByVal tb As System.Windows.Forms.TextBox)
        If tb.Text.Trim = "" Then
            Exit Sub
        Else
            If Len(tb.Text.Trim) = 1 Then
                tb.Text = "0" & tb.Text
            ElseIf Val(tb.Text) > 31 Then
                MsgBox("Day is not valid!!!.")
            End If
        End If
    End Sub
    'Ham kiem tra Month nhap dung.
    Public Sub checkMonth(ByVal tb As System.Windows.Forms.TextBox)
        If tb.Text.Trim = "" Then
            Exit Sub
        Else
            If Len(tb.Text.Trim) = 1 Then
                tb.Text = "0" & tb.Text
            ElseIf Val(tb.Text) > 12 Then
                MsgBox("Month is not valid!!!.")
            End If
        End If
    End Sub
    'Ham kiem tra Year nhap dung.
    Public Sub checkYear(ByVal tb As System.Windows.Forms.TextBox)
        If tb.Text.Trim = "" Then
            Exit Sub
        Else
            If Not Len(tb.Text.Trim) = 4 Then
                MsgBox("Year is not valid!!!.")
            End If
        End If
    End Sub
    '----------------------------------------------------------------------------------
    'Ham kiem tra viec check tren treeview.
    'Neu mot trong cac FormW2 trong TreeView  da duoc check thi cac form
    'in cac bien con lai se khong the duoc pattern voi FromW2 do.
    '---------------------------------------------------------------------------------
    Public Sub checkontree(ByVal Tree As TreeView)
        Try
            ' The root's own Checked state is copied down to every client and form.
            If treenode.ImageIndex = 1 Then ' kich chuot vao node filer
                If Tree.Nodes(0).Checked Then
                    'vong lap chay chu trinh check node
                    Tree.Nodes(0).Checked = True
                    BoldRed(Tree.Nodes(0))
                    For j As Integer = 0 To Tree.Nodes(0).Nodes.Count - 1
                        Tree.Nodes(0).Nodes(j).Checked = True
                        BoldRed(Tree.Nodes(0).Nodes(j))
                        For k As Integer = 0 To Tree.Nodes(0).Nodes(j).Nodes.Count - 1
                            Tree.Nodes(0).Nodes(j).Nodes(k).Checked = True
                            BoldRed(Tree.Nodes(0).Nodes(j).Nodes(k))
                        Next
                    Next
                Else
                    Tree.Nodes(0).Checked = False
                    Normal(Tree.Nodes(0))
                    For j As Integer = 0 To Tree.Nodes(0).Nodes.Count - 1
                        Tree.Nodes(0).Nodes(j).Checked = False
                        Normal(Tree.Nodes(0).Nodes(j))
                        For k As Integer = 0 To Tree.Nodes(0).Nodes(j).Nodes.Count - 1
                            Tree.Nodes(0).Nodes(j).Nodes(k).Checked = False
                            Normal(Tree.Nodes(0).Nodes(j).Nodes(k))
                        Next
                    Next
                End If
            Else
                ' treenode.Index is used as a position among the root's children, so this branch
                ' needs treenode to be a direct child of Nodes(0).
                If treenode.ImageIndex = 2 Then ''kich chuot vao node client
                    If Tree.Nodes(0).Nodes(treenode.Index).Checked Then
                        'vong lap chay chu trinh check node
                        Tree.Nodes(0).Checked = True ' check node filer
                        Tree.Nodes(0).Nodes(treenode.Index).Checked = True
                        BoldRed(Tree.Nodes(0))
                        BoldRed(Tree.Nodes(0).Nodes(treenode.Index))
                        For k As Integer = 0 To Tree.Nodes(0).Nodes(treenode.Index).Nodes.Count - 1
                            Tree.Nodes(0).Nodes(treenode.Index).Nodes(k).Checked = True
                            BoldRed(Tree.Nodes(0).Nodes(treenode.Index).Nodes(k))
                        Next
                    Else
                        'vong lap chay chuon trinh kiem tra co node nao dang dduo.c check
                        For j As Integer = 0 To Tree.Nodes(0).Nodes.Count - 1
                            ' Looks for another checked client; if one exists, the root must stay
                            ' checked.
                            If j <> treenode.Index And Tree.Nodes(0).Nodes(j).Checked Then
                                checkEfile = True
                                Exit For
                            End If
                        Next
                        'vong lap chay chu trinh check node
                        For j As Integer = 0 To Tree.Nodes(0).Nodes.Count - 1
                            ' With another client checked, only this client and its forms are
                            ' cleared. Otherwise the root is cleared too. Both cases reach their
                            ' final state on the first pass of the loop.
                            If checkEfile Then
                                Tree.Nodes(0).Nodes(treenode.Index).Checked = False
                                Normal(Tree.Nodes(0).Nodes(treenode.Index))
                                For k As Integer = 0 To Tree.Nodes(0).Nodes(treenode.Index).Nodes.Count - 1
                                    Tree.Nodes(0).Nodes(treenode.Index).Nodes(k).Checked = False
                                    Normal(Tree.Nodes(0).Nodes(treenode.Index).Nodes(k))
                                Next
                                checkEfile = False
                                Exit For
                            End If
                            If Not checkEfile Then
                                Tree.Nodes(0).Checked = False
                                Normal(Tree.Nodes(0))
                                Tree.Nodes(0).Nodes(treenode.Index).Checked = False
                                Normal(Tree.Nodes(0).Nodes(treenode.Index))
                                For k As Integer = 0 To Tree.Nodes(0).Nodes(treenode.Index).Nodes.Count - 1
                                    Tree.Nodes(0).Nodes(treenode.Index).Nodes(k).Checked = False
                                    Normal(Tree.Nodes(0).Nodes(treenode.Index).Nodes(k))
                                Next
                            End If
                        Next
                    End If
                Else
                    If treenode.ImageIndex = 3 Then ' kich chuot vao node form
                        ' treenode.Parent.Index picks the client and treenode.Index the form
                        ' within it, so a form node must sit exactly two levels below the root.
                        If Tree.Nodes(0).Nodes(treenode.Parent.Index).Nodes(treenode.Index).Checked Then
                            Tree.Nodes(0).Checked = True
                            BoldRed(Tree.Nodes(0))
                            Tree.Nodes(0).Nodes(treenode.Parent.Index).Checked = True
                            BoldRed(Tree.Nodes(0).Nodes(treenode.Parent.Index))
                            Tree.Nodes(0).Nodes(treenode.Parent.Index).Nodes(treenode.Index).Checked = True
                            BoldRed(Tree.Nodes(0).Nodes(treenode.Parent.Index).Nodes(treenode.Index))
                        Else
                            'vong lap chay chuong trinh kiem tra co form nao dang duoc check
                            For j As Integer = 0 To Tree.Nodes(0).Nodes(treenode.Parent.Index).Nodes.Count - 1
                                ' checkEfile records whether a sibling form is still checked, and
                                ' the next loop sets checkEfileForm if another client is still
                                ' checked.
                                If j <> treenode.Index And Tree.Nodes(0).Nodes(treenode.Parent.Index).Nodes(j).Checked Then
                                    checkEfile = True
                                    Exit For
                                End If
                            Next
                            For j As Integer = 0 To Tree.Nodes(0).Nodes.Count - 1
                                If j <> treenode.Parent.Index And Tree.Nodes(0).Nodes(j).Checked Then
                                    checkEfileForm = True
                                    Exit For
                                End If
                            Next
                            'vong lap chay chu trinh check node 
                            For j As Integer = 0 To Tree.Nodes(0).Nodes(treenode.Parent.Index).Nodes.Count - 1
                                ' Example: unchecking form B of client 1 while form A stays
                                ' checked clears only B; with no form checked under client 1 but
                                ' client 2 checked, client 1 and B are cleared; with nothing else
                                ' checked, the root is cleared as well.
                                If checkEfile Then
                                    Tree.Nodes(0).Nodes(treenode.Parent.Index).Nodes(treenode.Index).Checked = False
                                    Normal(Tree.Nodes(0).Nodes(treenode.Parent.Index).Nodes(treenode.Index))
                                    checkEfile = False
                                    Exit For
                                End If
                                If checkEfileForm And Not Tree.Nodes(0).Nodes(treenode.Parent.Index).Nodes(j).Checked Then
                                    Tree.Nodes(0).Nodes(treenode.Parent.Index).Checked = False
                                    Normal(Tree.Nodes(0).Nodes(treenode.Parent.Index))
                                    Tree.Nodes(0).Nodes(treenode.Parent.Index).Nodes(treenode.Index).Checked = False
                                    Normal(Tree.Nodes(0).Nodes(treenode.Parent.Index).Nodes(treenode.Index))
                                    Exit For
                                ElseIf Not checkEfileForm And Not Tree.Nodes(0).Nodes(treenode.Parent.Index).Nodes(j).Checked Then
                                    Tree.Nodes(0).Checked = False
                                    Normal(Tree.Nodes(0))
                                    Tree.Nodes(0).Nodes(treenode.Parent.Index).Checked = False
                                    Normal(Tree.Nodes(0).Nodes(treenode.Parent.Index))
                                    Tree.Nodes(0).Nodes(treenode.Parent.Index).Nodes(treenode.Index).Checked = False
                                    Normal(Tree.Nodes(0).Nodes(treenode.Parent.Index).Nodes(treenode.Index))
                                End If
                            Next
                            ' Cleared here because the loop above leaves checkEfileForm set when
                            ' it exits early.
                            checkEfileForm = False
                        End If
                    End If
                End If
            End If
        Catch ex As Exception
            Write_Error(Now & " ; ObjectForms;Checkontree() ; " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' keychar is set elsewhere; 45 is the character code of '-'. Below three characters the mask
    ''' is removed and the typed text kept, with the caret at its end. A hyphen typed as the third
    ''' character (two digits) selects the EIN mask ##-#######; as the fourth (three digits) it
    ''' selects the SSN mask ###-##-####. Asterisk filler is appended with or without a hyphen,
    ''' depending on whether the text already holds one.
    ''' </summary>
    Public Sub event_MaskTextBox_KeyUP(ByRef masktextbox As System.Windows.Forms.MaskedTextBox)
        If masktextbox.Text.Length < 3 Then
            startup_EIN_SSN = masktextbox.Text
            masktextbox.Mask = Nothing
            masktextbox.Text = startup_EIN_SSN
            masktextbox.SelectionStart = masktextbox.Text.Length
        End If
        If masktextbox.Text.Length = 3 Then
            If keychar = 45 Then
                startup_EIN_SSN = masktextbox.Text
                masktextbox.Mask = "##-#######"
                If masktextbox.Text.Contains("-") Then
                    masktextbox.Text = startup_EIN_SSN & "*******"
                Else
                    masktextbox.Text = startup_EIN_SSN & "-*******"
                End If

                masktextbox.SelectionStart = 3
            End If
        ElseIf masktextbox.Text.Length = 4 Then
            If keychar = 45 Then
                startup_EIN_SSN = masktextbox.Text
                masktextbox.Mask = "###-##-####"
                If masktextbox.Text.Contains("-") Then
                    masktextbox.Text = startup_EIN_SSN & "**-****"
                Else
                    masktextbox.Text = startup_EIN_SSN & "-**-****"
                End If
                masktextbox.Text = startup_EIN_SSN
                masktextbox.SelectionStart = 4
            End If
        End If
    End Sub

    Public Sub reset_Masktextbox(ByRef masktextbox As System.Windows.Forms.MaskedTextBox)
        ' "-" and "-  -" are what the EIN and SSN masks show with no digits entered; dropping the
        ' mask empties the field so that event_MaskTextBox_KeyUP can choose a mask again.
        If masktextbox.Text.Trim = "-" Or masktextbox.Text.Trim = "-  -" Then
            masktextbox.Mask = Nothing
        End If
    End Sub
    ''' <summary>
    ''' Fills the copy list through comboCopys, then maps a file-name suffix to the matching entry
    ''' text, for example "_CB" to "Copy B" or "4UP-" to "4UP". An unknown code leaves the combo
    ''' text unchanged, and any exception is swallowed.
    ''' </summary>
    Public Sub printcopy(ByVal copy As String)
        Try
            comboCopys(FormPrinterSetup.ComboBoxCopys)
            If copy = "_CA" Then
                FormPrinterSetup.ComboBoxCopys.Text = "Copy A"
            End If
            If copy = "_CB" Then
                FormPrinterSetup.ComboBoxCopys.Text = "Copy B"
            End If
            If copy = "_CC" Then
                FormPrinterSetup.ComboBoxCopys.Text = "Copy C"
            End If
            If copy = "_CD" Then
                FormPrinterSetup.ComboBoxCopys.Text = "Copy D"
            End If
            If copy = "_C1" Then
                FormPrinterSetup.ComboBoxCopys.Text = "Copy 1"
            End If
            If copy = "3UP-" Then
                FormPrinterSetup.ComboBoxCopys.Text = "3UP"
            End If
            If copy = "4UP-" Then
                FormPrinterSetup.ComboBoxCopys.Text = "4UP"
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Counts every node at every depth by recursion: each node adds 1 plus its subtree. Example:
    ''' one root with 2 clients of 3 forms each gives 1 + 2 + 6 = 9. If an exception is caught, the
    ''' function returns 0, the Integer default.
    ''' </summary>
    Public Function CountTree(ByVal root As TreeNodeCollection) As Integer
        Dim count As Integer
        Try
            count = 0
            For Each n As TreeNode In root
                count += 1 + CountTree(n.Nodes)
            Next
            Return count
        Catch ex As Exception

        End Try
    End Function
    '----------------------------------------------------------------------------------
    ' Color
    '----------------------------------------------------------------------------------
    Public Function colorefiled() As Color
        Return Color.Pink
    End Function

    ''' <summary>
    ''' The font size 10 is in GraphicsUnit.World, and a new Font is created on every call.
    ''' </summary>
    Public Sub BoldRed(ByVal node As TreeNode)
        node.BackColor = nodeback.BackColor
        node.ForeColor = Color.Red
        node.NodeFont = New Font("Microsoft Sans Serif", 10.0!, FontStyle.Bold, GraphicsUnit.World, CType(0, Byte))
    End Sub

    ''' <summary>
    ''' Copying NodeFont from nodefont makes this node use the TreeView's font whenever nodefont has
    ''' no font of its own.
    ''' </summary>
    Public Sub Normal(ByVal node As TreeNode)
        node.ForeColor = nodefore.ForeColor
        node.NodeFont = nodefont.NodeFont
        node.BackColor = nodeback.BackColor
    End Sub

    ''' <summary>
    ''' Adds a form node under client indexrec of top node indexnodere, with key id, text codeform
    ''' and image 3, the level checkontree treats as a form. The node is also kept in node3, and id
    ''' is stored in its Tag.
    ''' </summary>
    Public Sub add_Formnode(ByVal indexnodere As Integer, ByVal tree As TreeView, ByVal indexrec As Integer, ByVal id As String, ByVal codeform As String)
        node3 = tree.Nodes(indexnodere).Nodes(indexrec).Nodes.Add(id.ToString, codeform, 3, 3)
        node3.Tag = id
    End Sub
    ''' <summary>
    ''' Inserts a client node at position index under top node indexnodere, with key id, the SSN as
    ''' its text, image 2 and the name as its tooltip. It is kept in node2, with id in its Tag.
    ''' </summary>
    Public Sub add_Employeenode(ByVal indexnodere As Integer, ByVal tree As TreeView, ByVal index As Integer, ByVal id As String, ByVal ssn As String, ByVal name As String)
        node2 = tree.Nodes(indexnodere).Nodes.Insert(index, id, ssn, 2, 2)
        node2.ToolTipText = name
        node2.Tag = id
    End Sub

End Module
