' Drives the main form's copy-selection controls and the data it loads for each tax form type.
' Enable_copy maps the current form name to a group of five (sometimes eight) control states on
' FormMain. Export_XLS writes two query results into an Excel workbook through late-bound COM,
' passing the shared dtexport table and row counter to AssignInExcel. The Open_* and open_*
' routines refill shared DataTables through the shared adapter da. The tree routine builds one
' filer, recipient and form hierarchy. The registry routines store and read one Boolean flag under
' the current user's hive.
Imports Microsoft.Win32
Imports System.Runtime
Imports System.Runtime.InteropServices
Imports Microsoft.Office.Interop
Imports System.Data.OleDb
Imports System.Data
Partial Module ObjFrm
    Public Sub Enable_copy()
        Try
            ' W3_1096 takes precedence over namefrm, so a pending W3 or 1096 choice overrides
            ' whatever form was last selected; any other value leaves namefrm as it is.
            If W3_1096 = "1096" Then
                namefrm = "1096"
            ElseIf W3_1096 = "W3" Then
                namefrm = "W3"
            Else : namefrm = namefrm
            End If
            ' A name matching no case changes no control, so the controls keep their previous
            ' states.
            Select Case (namefrm)
                Case "W2"
                    enable_copyD_1_2()
                Case "W2G"
                    ' W2G and 1099R first enable all five controls, then turn the two layout
                    ' options back off, leaving CopyD, Copy1 and Copy2 enabled.
                    enable_copyD_1_2()
                    My.Forms.FormMain.ThreeUp.Enabled = False
                    My.Forms.FormMain.FourUp.Enabled = False
                Case "1098"
                    disable_copyD_1_2()
                Case "1098C"
                    ' disable_copy1_2 sets the same five controls to the same values as
                    ' disable_copyD_1_2, so 1098C and 1099LTC end up like the other disabled
                    ' forms.
                    disable_copy1_2()
                Case "1098E"
                    disable_copyD_1_2()
                Case "1098T"
                    disable_copyD_1_2()
                Case "5498"
                    disable_copyD_1_2()
                Case "5498ESA"
                    disable_copyD_1_2()
                Case "5498SA"
                    disable_copyD_1_2()
                Case "1099A"
                    disable_copyD_1_2()
                Case "1099B"
                    disable_copyD_1_2()
                Case "1099C"
                    disable_copyD_1_2()
                Case "1099CAP"
                    disable_copyD_1_2()
                Case "1099DIV"
                    disable_copyD_1_2()
                Case "1099G"
                    disable_copyD_1_2()
                Case "1099H"
                    disable_copyD_1_2()
                Case "1099INT"
                    disable_copyD_1_2()
                Case "1099LTC"
                    disable_copy1_2()
                Case "1099MISC"
                    ' Copy1 and Copy2 are not touched here, so they keep whatever state the
                    ' previously selected form left.
                    My.Forms.FormMain.CopyD.Enabled = False
                    My.Forms.FormMain.ThreeUp.Enabled = False
                    My.Forms.FormMain.FourUp.Enabled = False
                Case "1099SA"
                    disable_copyD_1_2()
                Case "1099OID"
                    disable_copyD_1_2()
                Case "1099PATR"
                    disable_copyD_1_2()
                Case "1099Q"
                    disable_copyD_1_2()
                Case "1099R"
                    enable_copyD_1_2()
                    My.Forms.FormMain.ThreeUp.Enabled = False
                    My.Forms.FormMain.FourUp.Enabled = False
                Case "1099S"
                    disable_copyD_1_2()
                Case "W3"
                    ' W3 and 1096 are the only cases that reach CopyA, CopyB and CopyC, leaving
                    ' CopyA as the sole enabled copy.
                    enable_copy_W2_1096()
                Case "1096"
                    enable_copy_W2_1096()
                Case "3921"
                    ' Only CopyD is enabled for 3921; the other four controls are turned off.
                    enable_copyD()
                Case "3922"
                    disable_copyD_1_2()
                Case "8935"
                    disable_copyD_1_2()
            End Select

        Catch ex As Exception
            ' The message is prefixed with the current time so the log shows when the mapping
            ' failed.
            Write_Error(Now & " Objform;EnableCopy() ; " & ex.Message)
        End Try
    End Sub
    Public Sub enable_copyD()
        My.Forms.FormMain.CopyD.Enabled = True
        My.Forms.FormMain.Copy1.Enabled = False
        My.Forms.FormMain.Copy2.Enabled = False
        My.Forms.FormMain.ThreeUp.Enabled = False
        My.Forms.FormMain.FourUp.Enabled = False
    End Sub
    Public Sub disable_copyD_1_2()
        My.Forms.FormMain.CopyD.Enabled = False
        My.Forms.FormMain.Copy1.Enabled = False
        My.Forms.FormMain.Copy2.Enabled = False
        My.Forms.FormMain.ThreeUp.Enabled = False
        My.Forms.FormMain.FourUp.Enabled = False
    End Sub
    Public Sub disable_copy1_2()
        My.Forms.FormMain.CopyD.Enabled = False
        My.Forms.FormMain.Copy1.Enabled = False
        My.Forms.FormMain.Copy2.Enabled = False
        My.Forms.FormMain.ThreeUp.Enabled = False
        My.Forms.FormMain.FourUp.Enabled = False
    End Sub
    Public Sub enable_copyD_1_2()
        My.Forms.FormMain.CopyD.Enabled = True
        My.Forms.FormMain.Copy1.Enabled = True
        My.Forms.FormMain.Copy2.Enabled = True
        My.Forms.FormMain.ThreeUp.Enabled = True
        My.Forms.FormMain.FourUp.Enabled = True
    End Sub
    Public Sub enable_copy_W2_1096()
        My.Forms.FormMain.CopyA.Enabled = True
        My.Forms.FormMain.CopyB.Enabled = False
        My.Forms.FormMain.CopyC.Enabled = False
        My.Forms.FormMain.CopyD.Enabled = False
        My.Forms.FormMain.Copy1.Enabled = False
        My.Forms.FormMain.Copy2.Enabled = False
        My.Forms.FormMain.ThreeUp.Enabled = False
        My.Forms.FormMain.FourUp.Enabled = False
    End Sub

    Public Function Export_XLS(ByVal FILENAME As String, ByVal s As String, ByVal s1 As String) As Boolean
        Dim Count As Integer ' Variable used for counting the
        'loop.
        Dim Sheet As Object ' Work variable for the loop.
        Try
            con = conn.Connect
            Try
                ' An open failure is ignored, so a connection that cannot be opened here does not
                ' stop the export.
                con.Open()
            Catch ex As Exception
            End Try
            excel_app = CreateObject("Excel.Application")
            excel_app.Workbooks.Add()
            ' The new workbook is saved to FILENAME, closed and reopened, so all later writes go
            ' to the file at that path.
            excel_app.ActiveWorkbook.SaveAs(FILENAME)
            excel_app.ActiveWorkbook.Close(True)
            excel_app.Workbooks.Open(FILENAME)


            Count = 0
            ' Count ends as the number of worksheets; a second sheet is added when fewer than two
            ' exist, because AssignInExcel addresses sheets 1 and 2 by index.
            For Each Sheet In excel_app.Worksheets
                Count = Count + 1
                Sheet.Rows = ""
            Next Sheet
            If Count < 2 Then excel_app.Worksheets.Add()

            'Export Data to Excel
            Call FillDataDT(dtexport, s)
            ' A sheet is written only when the query returned rows; for filers the first column of
            ' dtexport is skipped (startindex 1).
            If dtexport.Rows.Count > 0 Then
                AssignInExcel("Filer", 1, 1)
            End If
            Call FillDataDT(dtexport, s1)
            If dtexport.Rows.Count > 0 Then
                ' Recipient data goes to sheet 2 starting at column index 2, so the first two
                ' columns are left out of the export.
                AssignInExcel("Recipient", 2, 2)
            End If

            ' Close(True) saves the written data before Excel quits, and the references are
            ' released so the COM server can exit.
            excel_app.ActiveWorkbook.Close(True)
            excel_app.Quit()
            ' Release variable addresses.
            excel_sheet = Nothing
            excel_app = Nothing
            Return True

        Catch ex As Exception
            ' DisplayAlerts is turned off before quitting so Excel does not stop on a save prompt;
            ' any error while quitting is ignored and the function returns False.
            If excel_app IsNot Nothing Then
                Try
                    excel_app.DisplayAlerts = False
                    excel_app.Quit()
                Catch
                End Try
                excel_app = Nothing
            End If
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Writes dtexport to the worksheet at position Index, renamed to s, copying columns from
    ''' startindex onward into sheet columns starting at A. For example, with 5 columns and
    ''' startindex 2, columns 2, 3 and 4 land in A, B and C. Errors are logged, not rethrown.
    ''' </summary>
    Private Sub AssignInExcel(ByVal s As String, ByVal Index As Integer, ByVal startindex As Integer)
        Dim j, i As Integer
        Dim WSheet_new As Object
        Try
            'Đây là tên sheet trong file XL
            WSheet = excel_app.Worksheets(Index)
            WSheet.Name = s
            j = 0
            ' When Err.Number is 1004, the sheet already named s is found and writing continues
            ' below its used range, and no header row is written.
            If Err.Number = 1004 Then
                For Each WSheet_new In excel_app.Worksheets
                    If WSheet_new.NAME = s Then
                        WSheet = WSheet_new
                        row = WSheet.UsedRange.Rows.Count + 1
                    End If
                Next
            Else
                ' Row 1 receives the column captions, and j counts sheet columns from 0
                ' independently of k.
                For k As Integer = startindex To dtexport.Columns.Count - 1
                    'ghi các cột. Dòng đầu tiên là tiêu đề các cột. 
                    WSheet.Cells(1, j + 1) = dtexport.Columns(k).Caption
                    j = j + 1
                Next
                ' row is a shared field; data always starts on row 2 directly under the header in
                ' this branch.
                row = 2
            End If

            ' Each table row becomes one sheet row, with j restarting at 0 so every row lines up
            ' under the headers.
            For k As Integer = 0 To dtexport.Rows.Count - 1
                'ghi giá trị tương ứng với từng ô
                j = 0
                For i = startindex To dtexport.Columns.Count - 1
                    WSheet.Cells(row, j + 1) = dtexport.Rows(k)(i)
                    j = j + 1
                Next
                row = row + 1
            Next
            ' Only row 1 is made bold, which marks the header row written above.
            WSheet.Rows(1, Type.Missing).Font.Bold = True
        Catch ex As Exception
            Write_Error(Now & " Objform;AssignInExcel() ; " & ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' Rebuilds the tree for the filer identified by IDFile: one employer node, then one employee
    ''' node for each recipient that has W2 forms with an empty or null efile value, each with its
    ''' form nodes below.
    ''' </summary>
    Public Sub Init_TreeView_EfileW21(ByVal tree As System.Windows.Forms.TreeView, ByVal efile As String)
        Dim da As OleDbDataAdapter
        Dim ssn_ein As String
        Call tree.Nodes.Clear()
        Dim top, numbtranmital, numbWage As Integer
        Dim s As String = ""
        top = 0
        numbWage = 0
        numbtranmital = 0
        Dim cnFile As New OleDbConnection
        Try
            Dim Cmd As New OleDbCommand
            da = New OleDbDataAdapter
            Dim ds As New DataSet
            ds.Clear()

            cnFile = conn.Connect
            cnFile.Open()
            ' IDFile is concatenated into the SQL text, so it must hold a valid filer id for the
            ' query to parse.
            s = "select * from FILER where idfiler = " & IDFile

            da = New OleDbDataAdapter(s, cnFile)
            da.SelectCommand.CommandText = s
            da.Fill(ds)

            If ds.Tables(0).Rows.Count > 0 Then
                ' The tree is filled only when the filer row exists; otherwise the tree stays
                ' empty after Clear.
                s = ds.Tables(0).Rows(0)("FilerName").ToString

                Call add_Employernode(tree, 0, s, ds.Tables(0).Rows(0)("IDFILER").ToString)
                s = "SELECT * FROM Recipient WHERE IDFILER =" & IDFile
                Call FillData(ds, s)

                For Each dr As DataRow In ds.Tables(0).Rows
                    ' The SSN is shown when present; otherwise the recipient's identification
                    ' number is formatted as an EIN.
                    If Not dr("RecipientSocialSecurityNumber").ToString = "" Then
                        ssn_ein = changeSSN_out(dr("RecipientSocialSecurityNumber").ToString)
                    Else : ssn_ein = changeEIN_out(dr("RecipientIdentificationNumber").ToString)
                    End If

                    'add form W2
                    dt1.Clear()
                    Dim cmd1 As New OleDbCommand
                    cmd1 = cnFile.CreateCommand
                    cmd1.CommandText = "select * from re_forms" & " where idfiler=" & IDFile & " and idrecipient=" & dr("IDRecipient") & " and ((efile ='' or efile is null) ) and codeform = 'W2'"
                    da.SelectCommand = cmd1
                    da.Fill(dt1)

                    ' top advances only for recipients that received a node, so it stays equal to
                    ' the index of the next employee node. For example, if the second of three
                    ' recipients has no W2 forms, the third gets index 1.
                    If dt1.Rows.Count > 0 Then
                        add_Employeenode(0, tree, top, dr("IDRecipient").ToString, ssn_ein, "")
                        For Each dr2 As DataRow In dt1.Rows
                            formW2 = True
                            add_Formnode(0, tree, top, dr2("IDFORM").ToString, dr2("codeform").ToString)
                        Next
                        top = top + 1
                    End If
                Next

                tree.ExpandAll()
                ' node1 is made the current node and scrolled into view after the whole tree has
                ' been expanded.
                treenode = node1
                treenode.EnsureVisible()
            End If

        Catch ex As Exception
            ' The tree is expanded on failure too, so nodes added before the error stay visible.
            tree.ExpandAll()
            Write_Error(Now & " ;Formmain.Init_TreeViewEfileW21() ; " & ex.Message)
        Finally
            ' The connection is closed in Finally, so it is released on both success and failure.
            cnFile.Close()
        End Try
    End Sub
    Public Sub open_allfiler()

        Try
            con = conn.Connect
            con.Open()

            s = "select * from FILER"

            ' Clearing both rows and columns lets Fill rebuild the schema from the FILER table
            ' instead of merging into old columns.
            dtEmployer.Clear()
            dtEmployer.Columns.Clear()

            Dim cmd As OleDb.OleDbCommand = con.CreateCommand
            cmd.CommandText = s
            da.SelectCommand = cmd
            '空のDataTableにデータをセット
            da.Fill(dtEmployer)

        Catch ex As Exception

            Write_Error(Now & "; Object.open_allfiler; " & ex.Message)
        End Try

    End Sub
    Public Sub Open_W2_Efile(ByVal str As String)
        con = conn.Connect
        Try

            Try
                ' An open failure is swallowed, so a connection that cannot be opened here does
                ' not stop the query.
                con.Open()
            Catch ex As Exception
            End Try

            Dim cmd As OleDb.OleDbCommand = con.CreateCommand
            dtW2.Clear()
            dtW2.Columns.Clear()
            s = "select EmployerIdentificationNumber from W2 where Efile = ?"
            ' Grouping by EmployerIdentificationNumber returns each EIN once among the W2 rows
            ' with the given Efile value.
            s = s & " group by EmployerIdentificationNumber"
            cmd.CommandText = s
            ' OleDb matches ? placeholders by position, not by name; If turns a Nothing argument
            ' into an empty string.
            cmd.Parameters.AddWithValue("@Efile", If(str, ""))
            da.SelectCommand = cmd
            da.Fill(dtW2)
        Catch ex As Exception
            Write_Error(Now & " Objform;Open_W2_Efile() ; " & ex.Message)
        End Try
    End Sub
    Public Sub Open_W2_EinEfile(ByVal ein As String, ByVal txt As String)
        con = conn.Connect

        Try

            Try
                con.Open()
            Catch ex As Exception

            End Try

            Dim cmd As OleDb.OleDbCommand = con.CreateCommand

            dtW2.Clear()
            dtW2.Columns.Clear()
            s = "select *from W2 where EmployerIdentificationNumber = ? and Efile = ?"
            ' Rows come back sorted by employee SSN for the given EIN and Efile value.
            s = s & " ORDER BY EMPLOYEESSN"
            cmd.CommandText = s
            cmd.Parameters.AddWithValue("@EIN", If(ein, ""))
            cmd.Parameters.AddWithValue("@Efile", If(txt, ""))
            da.SelectCommand = cmd
            da.Fill(dtW2)

        Catch ex As Exception

            Write_Error(Now & " Objform;Open_W2_EINEFile() ; " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Narrows dtW2 to one W2 record: the bound EIN, Efile and SSN plus the integer form id. Unlike
    ''' the two routines above, an open failure here is logged and no query runs.
    ''' </summary>
    Public Sub Open_W2_EinSsnEfile(ByVal ein As String, ByVal txt As String, ByVal ssn As String, ByVal id As Integer)
        Try

            con = conn.Connect
            con.Open()

            Dim cmd As OleDb.OleDbCommand = con.CreateCommand

            dtW2.Clear()
            dtW2.Columns.Clear()
            s = "select *from W2 where EmployerIdentificationNumber = ?"
            s = s & " and Efile = ?"
            s = s & " and EmployeeSSN = ?"
            ' id is an Integer, so concatenating it adds only a number to the SQL; the three ?
            ' placeholders must stay in the same order as the parameters added below.
            s = s & " and idform = " & id

            cmd.CommandText = s
            cmd.Parameters.AddWithValue("@EIN", If(ein, ""))
            cmd.Parameters.AddWithValue("@Efile", If(txt, ""))
            cmd.Parameters.AddWithValue("@SSN", If(ssn, ""))
            da.SelectCommand = cmd
            da.Fill(dtW2)
        Catch ex As Exception
            Write_Error(Now & " Objform;Open_W2_EINSSNEfile() ; " & ex.Message)
        End Try
    End Sub
    Public Sub open_transmittal(ByVal EIN As String)
        Try
            con = conn.Connect
            con.Open()
            Dim cmd As OleDb.OleDbCommand = con.CreateCommand
            dttr.Clear()
            dttr.Columns.Clear()
            s = "select *from transmittal where EmployerIdentificationNumber = ?"
            cmd.CommandText = s
            cmd.Parameters.AddWithValue("@EIN", If(EIN, ""))
            da.SelectCommand = cmd
            da.Fill(dttr)
        Catch

            ' Err.Description holds the message of the exception caught here.
            Write_Error(Now & "; objFrm.open_transmittal; " & Err.Description)
            ' Both the error path and the normal path end the routine; the label only marks the
            ' exit.
            GoTo EndLine
        End Try
        Exit Sub
EndLine:
    End Sub
    Public Sub Wrire_InFo_Registry(ByVal val As Boolean)
        Try

            ' CreateSubKey opens the key when it exists and creates it otherwise.
            Dim key As RegistryKey = Registry.CurrentUser.CreateSubKey("ESWTOZNNTZOZ")
            key.SetValue("", "")
            ' A subkey named CBRSW is created, while the flag itself is stored as a value of the
            ' same name on the parent key, which is the value Read later fetches.
            key.CreateSubKey("CBRSW")
            key.SetValue("CBRSW", val)
            key.Close()
        Catch ex As Exception
        End Try

    End Sub
    Public Function Read_InFo_Registry() As Boolean
        ' Read returns the stored text, which VB converts to Boolean on assignment.
        Dim Key As Boolean = Read("ESWTOZNNTZOZ", "CBRSW")
        If Key = "True" Then
            Key = True
        Else : Key = False
        End If
        Return Key

    End Function
    Public Function Read(ByVal Key2 As String, ByVal KeyName As String) As String
        ' A missing key returns Nothing without any message.
        Dim key As RegistryKey = Registry.CurrentUser.OpenSubKey(Key2)
        If key Is Nothing Then
            Return Nothing
        Else
            Try
                ' Registry value names are not case-sensitive, so the upper-cased name still finds
                ' the value. A missing value makes ToString fail, which shows a message box and
                ' returns Nothing.
                Return key.GetValue(KeyName.ToUpper()).ToString
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.OkOnly, "Reading registry " & KeyName.ToUpper())
                Return Nothing
            End Try
        End If
    End Function
    'Kiem tra xem chua nhap key
    Public Function Check_Key() As Boolean
        ' The result depends only on whether the key exists; no value inside it is read.
        Dim key As RegistryKey = Registry.CurrentUser.OpenSubKey("ESWTOZNNTZOZ")
        If key Is Nothing Then
            Return False
        Else : Return True
        End If
    End Function


End Module
