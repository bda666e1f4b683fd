Imports System.IO
Imports System.Data.OleDb

Public Class FormRestoredBackup
    ''' <summary>
    ''' Shared connection: backup_filer and restore_filer each replace it with a new one from
    ''' ObjFrm.conn.Connect, and IsTableName and the restore insert commands run on whichever
    ''' connection is held at the time.
    ''' </summary>
    Dim con As New OleDbConnection
    Dim original As String
    Dim writer As StreamWriter
    Dim files As FileStream
    Dim reader As StreamReader
    Dim sql
    ''' <summary>
    ''' Each backup query fills its own DataSet, and every one is cleared before it is filled again.
    ''' This keeps rows from one filer out of the next filer's backup.
    ''' </summary>
    Dim dsFileFil As New DataSet
    Dim dsFileRec As New DataSet
    Dim dsFileW3 As New DataSet
    Dim dsFile1096 As New DataSet
    Dim dsFileRe_Forms As New DataSet
    ''' <summary>
    ''' Reused for every form table during backup and for every line during restore. Its columns are
    ''' cleared after each use so the next table's schema does not merge into the previous one.
    ''' </summary>
    Dim dsFileForm As New DataSet
    Dim dsFile8935T As New DataSet
    ''' <summary>
    ''' s holds the folder currently selected in DirDrive, and every backup and restore path is
    ''' built from it. sFileTxt accumulates the text of one backup file.
    ''' </summary>
    Dim st, sFileTxt, sForm, k, s, sFileTxt1, sFileTxt2, sFileTxt3, sFileTxt4, sFileTxtF
    Dim sfileTxten = ""
    ''' <summary>
    ''' Fills Listfiler with one row per Filer record: FilerName as the item text and IDFILER as
    ''' SubItems(1). backup_filer later reads that id back from SubItems(1).
    ''' </summary>
    Public Sub ShowListBackup()
        Dim ket_noi_database As New OleDb.OleDbConnection
        Dim truyvan As New OleDb.OleDbCommand
        Listfiler.Items.Clear()
        Dim bo_tham_gia As New OleDbDataAdapter
        Dim table1 As New DataSet()
        Dim table As New DataTable()
        ket_noi_database = ObjFrm.conn.Connect
        ' The open error is swallowed, so a connection that fails to open only surfaces when Fill
        ' throws inside the next Try. That error is reported as a connection error.
        Try
            ket_noi_database.Open()
        Catch ex As Exception

        End Try
        Try
            truyvan = ket_noi_database.CreateCommand
            truyvan.CommandText = "select * from Filer"
            bo_tham_gia.SelectCommand = truyvan
            bo_tham_gia.Fill(table1)
            For i As Integer = 0 To table1.Tables(0).Rows.Count - 1
                Dim Listview As New ListViewItem
                Listview.Text = table1.Tables(0).Rows(i).Item("FilerName")
                Listview.SubItems.Add(table1.Tables(0).Rows(i).Item("IDFILER"))
                Listfiler.Items.Add(Listview)
            Next

        Catch ex As Exception
            MsgBox("Error: " & ex.Source & ": " & ex.Message, , "Connection Error !!")
        End Try
    End Sub

    Private Sub closeform_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles closeform.Click
        Close()
    End Sub

    ''' <summary>
    ''' Lists every .eas file in the selected folder whose first line has a non-empty fifth ';'
    ''' field. Each item carries the text before any '|' as SubItems(1) and the file name as
    ''' SubItems(2); restore_filer matches files by that name.
    ''' </summary>
    Public Sub output_ListRestore()
        Listfiler.Items.Clear()
        Dim outputpath = DirDrive.Path & "\" & "*" & ".eas"
        Dim gettfile As String
        ' Dir with a pattern returns the first matching name, and each later Dir() with no
        ' argument returns the next match, or "" when none are left. The loop below depends on
        ' that shared enumeration.
        gettfile = Dir(outputpath)
        If gettfile = "" Then
        Else
            Try
                Do Until gettfile = ""
                    Dim path, listlines, tenbang, idfiler As String
                    Dim Listview As ListViewItem
                    listlines = DirDrive.Path & "\" & gettfile
                    Dim file As FileInfo = My.Computer.FileSystem.GetFileInfo(listlines)
                    Using reader As StreamReader = New StreamReader(listlines)
                    tenbang = Split(gettfile, " ")(0)
                    path = DirDrive.Path & "\" & DirDrive.Text & "\" & gettfile

                    idfiler = reader.ReadLine
                    If idfiler <> "" Then
                        ' The first line of a backup starts with "Filer;", so index 4 is the
                        ' fourth Filer column. A first line with fewer than five fields throws
                        ' here, which shows the structure message and stops listing the remaining
                        ' files.
                        If Not (Split(idfiler, ";")(4) = "") Then
                            Listview = New ListViewItem
                            Listview = Listfiler.Items.Add((Split(idfiler, ";")(4)))
                            Listview.SubItems.Add((Split(idfiler, "|")(0)))
                            Listview.SubItems.Add(gettfile)
                        End If
                    End If
                    End Using
                    gettfile = Dir()
                Loop
            Catch
                MsgBox("File backup structure is not correct.", MsgBoxStyle.Information, "Message")
            End Try
        End If
    End Sub


    ''' <summary>
    ''' Reads the whole file, lowers each character code by one, and writes the result back to the
    ''' same path. For example, "B" (66) becomes "A" (65).
    ''' </summary>
    Public Sub descryption(ByVal decryptedfile As String)
        Try
            files = File.OpenRead(decryptedfile)
            reader = New StreamReader(files)
        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        End Try

        Dim gia As Integer = 0
        Dim b As String = ""
        ' ReadToEnd consumes the stream on the first pass, so this loop body runs at most once.
        Do Until (reader.EndOfStream = True)
            original = reader.ReadToEnd()
            Dim abc As Long = 0
            Dim a As Char
            While (gia <= original.Length - 1)
                a = original.Substring(gia, 1).ToString()
                ' A character with code 0 gives -1 here, which Convert.ToChar rejects with an
                ' exception that is not caught in this method.
                abc = Convert.ToInt64(a) - 1
                a = Convert.ToChar(abc)
                b = b + a.ToString()
                gia = gia + 1
            End While
        Loop
        reader.Close()
        files.Close()

        Try
            Dim outfile As FileStream = File.OpenWrite(decryptedfile)
            writer = New StreamWriter(outfile)
            writer.Write(b)
            writer.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Mirror of descryption: each character code is raised by one, so "A" (65) becomes "B" (66),
    ''' and running descryption afterwards restores the text.
    ''' </summary>
    Public Sub Encryption(ByVal sfile As String)
        Try
            files = File.OpenRead(sfile)
            reader = New StreamReader(files)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        Dim gia As Integer = 0
        Dim b As String = ""
        Do Until (reader.EndOfStream = True)
            original = reader.ReadToEnd()
            While (gia <= original.Length - 1)
                Dim abc As Long = 0
                Dim a As Char = ""
                a = original.Substring(gia, 1).ToString()
                abc = Convert.ToInt64(a) + 1
                a = Convert.ToChar(abc)
                b = b + a.ToString()
                gia = gia + 1
            End While
        Loop
        reader.Close()
        files.Close()

        Try
            Dim outfile As FileStream = File.OpenWrite(sfile)
            writer = New StreamWriter(outfile)
            writer.Write(b)
            writer.Close()
        Catch ex As Exception
        End Try
    End Sub


    ''' <summary>
    ''' Returns True as soon as any Listfiler item is checked, and False for an empty list or one
    ''' with nothing checked.
    ''' </summary>
    Public Function check_value() As Boolean
        check_value = False
        For i As Object = 0 To Listfiler.Items.Count - 1
            If Listfiler.Items.Item(i).Checked = True Then
                check_value = True
                Exit For
            End If
        Next i
    End Function

    ''' <summary>
    ''' For each checked filer, deletes any existing .eas file named after the item text (compared
    ''' case-insensitively) and then writes a fresh one through backup_filer. Any exception aborts
    ''' the remaining items and shows "Error Backup".
    ''' </summary>
    Private Sub bt_Backup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt_Backup.Click
        Dim i As Integer
        Dim tenfile As String
        Try
            FormMain.pbTaskProgress.Maximum = Listfiler.CheckedItems.Count
            ObjFrm.startprocessoutfrmmain()
            If Listfiler.CheckedItems.Count = 0 Then
                MsgBox(" Please SELECT client(s) you want to BACKUP!", MsgBoxStyle.Information, "Message")
            Else
                i = 0
                For i = 0 To Listfiler.CheckedItems.Count - 1
                    Try
                        With FormMain.pbTaskProgress
                            ' If raising Value throws, for example when it passes Maximum, Maximum
                            ' is raised by 5 instead and the step is not counted.
                            .Value = .Value + 1
                        End With
                    Catch ex As Exception
                        With FormMain.pbTaskProgress
                            .Maximum = .Maximum + 5
                        End With
                    End Try
                    ' The Dir enumeration must run to its end before backup_filer is called,
                    ' because this loop holds the only pending Dir() state.
                    tenfile = Dir(s & "\" & "*.eas", vbNormal)
                    Do Until (tenfile = "")
                        If StrComp(tenfile, Listfiler.CheckedItems.Item(i).Text & ".eas", CompareMethod.Text) = 0 Then
                            Dim file As FileInfo = My.Computer.FileSystem.GetFileInfo(s & "\" & tenfile)
                            ' Earlier backups are left read-only by backup_filer, so the flag must
                            ' be cleared before Kill can delete the file.
                            file.IsReadOnly = False
                            Kill(s & "\" & tenfile)
                        End If
                        tenfile = Dir()
                    Loop
                    ' The index into Items is passed rather than the checked-item position,
                    ' because backup_filer reads SubItems(1) through Listfiler.Items.
                    backup_filer(Listfiler.CheckedItems.Item(i).Index)
                Next i
                MsgBox("Backup is successfully completed!", MsgBoxStyle.Information, "Message")
            End If
            ObjFrm.finishprocessoutmain()
        Catch ex As Exception
            ObjFrm.finishprocessoutmain()
            MsgBox("Error Backup")
        End Try
    End Sub
    ''' <summary>
    ''' Writes one line per record, as "Table;value;value;...;". The order is the Filer row, all
    ''' Recipient rows, the first W3, 1096 and 8935T rows, all RE_FORMS rows, and then every row of
    ''' each form table named by RE_FORMS.CODEFORM. The file is named after Filername and left
    ''' read-only.
    ''' </summary>
    Sub backup_filer(ByVal i)
        Dim As1 As String = ""
        Dim w3file As FileInfo
        Try
            Me.dsFileFil.Clear()
            ' SubItems(1) is the IDFILER placed there by ShowListBackup, and it is concatenated
            ' straight into every query below.
            Me.sql = "select * from Filer where IDFiler=" & Listfiler.Items.Item(i).SubItems(1).Text
            Me.con = ObjFrm.conn.Connect()
            Try
                con.Open()
            Catch ex As Exception
            End Try
            Dim adt As New OleDbDataAdapter
            Dim ds As New DataSet
            Dim cmd As OleDbCommand
            cmd = con.CreateCommand
            cmd.CommandText = sql
            adt.SelectCommand = cmd
            ' sFileTxt is reset to "Filer;" only when a Filer row is found; every later section
            ' appends to it.
            adt.Fill(dsFileFil)
            If dsFileFil.Tables(0).Rows.Count > 0 Then
                sFileTxt = "Filer;"
                As1 = dsFileFil.Tables(0).Rows(0).Item("Filername")
                For st As Integer = 0 To dsFileFil.Tables(0).Columns.Count - 1
                    sFileTxt = sFileTxt & dsFileFil.Tables(0).Rows(0)(st) & ";"
                Next st
                sFileTxt = sFileTxt & vbCrLf
            End If
            dsFileRec.Clear()
            Me.sql = "select * from Recipient where IDFiler=" & Listfiler.Items.Item(i).SubItems(1).Text & ""
            cmd.CommandText = sql
            adt.SelectCommand = cmd
            adt.Fill(dsFileRec)
            For irow As Integer = 0 To dsFileRec.Tables(0).Rows.Count - 1
                sFileTxt = sFileTxt & "Recipient;"
                For st As Integer = 0 To dsFileRec.Tables(0).Columns.Count - 1
                    sFileTxt = sFileTxt & dsFileRec.Tables(0).Rows(irow)(st) & ";"
                Next st
                sFileTxt = sFileTxt & vbCrLf
            Next irow
            dsFileW3.Clear()
            Me.sql = "select * from W3 where IDFiler=" & Listfiler.Items.Item(i).SubItems(1).Text & ""
            cmd.CommandText = sql
            adt.SelectCommand = cmd
            adt.Fill(dsFileW3)
            ' Only the first W3 row is written. The 1096 and 8935T sections below do the same,
            ' while Recipient and RE_FORMS write every row.
            If dsFileW3.Tables(0).Rows.Count > 0 Then
                sFileTxt = sFileTxt & ("W3;")
                For st As Integer = 0 To dsFileW3.Tables(0).Columns.Count - 1
                    sFileTxt = sFileTxt & dsFileW3.Tables(0).Rows(0)(st) & ";"
                Next st
                sFileTxt = sFileTxt & vbCrLf
            End If
            dsFile1096.Clear()
            Me.sql = "select * from 1096 where IDFiler=" & Listfiler.Items.Item(i).SubItems(1).Text & ""
            cmd.CommandText = sql
            adt.SelectCommand = cmd
            adt.Fill(dsFile1096)
            If dsFile1096.Tables(0).Rows.Count > 0 Then
                sFileTxt = sFileTxt & ("1096;")
                For st As Integer = 0 To dsFile1096.Tables(0).Columns.Count - 1
                    sFileTxt = sFileTxt & dsFile1096.Tables(0).Rows(0)(st) & ";"
                Next st
                sFileTxt = sFileTxt & vbCrLf
            End If
            dsFile8935T.Clear()
            Me.sql = "select * from 8935T where IDFiler=" & Listfiler.Items.Item(i).SubItems(1).Text & ""
            cmd.CommandText = sql
            adt.SelectCommand = cmd
            adt.Fill(dsFile8935T)
            If dsFile8935T.Tables(0).Rows.Count > 0 Then
                sFileTxt = sFileTxt & ("8935T;")
                For st As Integer = 0 To dsFile8935T.Tables(0).Columns.Count - 1
                    sFileTxt = sFileTxt & dsFile8935T.Tables(0).Rows(0)(st) & ";"
                Next st
                sFileTxt = sFileTxt & vbCrLf
            End If

            dsFileRe_Forms.Clear()
            Me.sql = "select * from RE_FORMS where IDFiler=" & Listfiler.Items.Item(i).SubItems(1).Text
            cmd.CommandText = sql
            adt.SelectCommand = cmd
            adt.Fill(dsFileRe_Forms)
            For irow As Integer = 0 To dsFileRe_Forms.Tables(0).Rows.Count - 1
                sFileTxt = sFileTxt & "RE_FORMS;"
                For st As Integer = 0 To dsFileRe_Forms.Tables(0).Columns.Count - 1
                    sFileTxt = sFileTxt & dsFileRe_Forms.Tables(0).Rows(irow)(st) & ";"
                Next st
                sFileTxt = sFileTxt & vbCrLf
            Next irow
            Dim codeforms As String = ""
            For iform As Integer = 0 To dsFileRe_Forms.Tables(0).Rows.Count - 1
                codeforms = dsFileRe_Forms.Tables(0).Rows(iform).Item("CODEFORM").ToString
                Dim idforms As Integer = dsFileRe_Forms.Tables(0).Rows(iform).Item("IDFORM").ToString
                Dim idfiler As Integer = dsFileRe_Forms.Tables(0).Rows(iform).Item("IDFILER").ToString

                dsFileForm.Clear()
                ' W3, 1096 and 8935T rows are keyed by form and filer. Any other CODEFORM table is
                ' also filtered by the RE_FORMS row's IDRECIPIENT.
                If codeforms = "W3" Or codeforms = "1096" Or codeforms = "8935T" Then
                    Me.sql = "select * from " & codeforms & " where IDForm=" & idforms & " AND IDFILER =" & idfiler
                Else
                    Dim idrecipient As Integer = dsFileRe_Forms.Tables(0).Rows(iform).Item("IDRECIPIENT").ToString
                    Me.sql = "select * from " & codeforms & " where IDForm=" & idforms & " AND IDFILER =" & idfiler & " and IDRECIPIENT =" & idrecipient
                End If
                cmd.CommandText = sql
                adt.SelectCommand = cmd
                adt.Fill(dsFileForm)
                For j = 0 To dsFileForm.Tables(0).Rows.Count - 1
                    sFileTxt = sFileTxt & (codeforms & ";")
                    For st As Integer = 0 To dsFileForm.Tables(0).Columns.Count - 1
                        Dim temp As String = ""
                        ' Line breaks inside form values become "||" so each record stays on one
                        ' line. restore_filer turns "||" back into CRLF, and only form-table
                        ' values get this treatment.
                        temp = Replace(dsFileForm.Tables(0).Rows(j)(st).ToString.Trim, vbCrLf, "||")
                        sFileTxt = sFileTxt & temp & ";"

                    Next st
                    sFileTxt = sFileTxt & vbCrLf
                Next j
                dsFileForm.Tables(0).Columns.Clear()
            Next iform

            ' Drops the final character of the text, which is the line feed of the last record's
            ' CRLF.
            sFileTxt = Mid(sFileTxt, 1, Len(sFileTxt) - 1)
            Dim checkfiletxt As String
            checkfiletxt = s.ToString & "\" & As1.ToString & ".eas"
            ' File.WriteAllText cannot overwrite a read-only file, so the flag set by a previous
            ' backup is cleared first.
            If System.IO.File.Exists(checkfiletxt) = True Then

                Dim info As FileInfo
                info = My.Computer.FileSystem.GetFileInfo(checkfiletxt)
                info.IsReadOnly = False
                File.WriteAllText(checkfiletxt, sFileTxt.ToString)
            Else
                File.WriteAllText(checkfiletxt, sFileTxt.ToString)
            End If

            Dim filefinish As String
            filefinish = s.ToString & "\" & As1.ToString & ".eas"
            w3file = My.Computer.FileSystem.GetFileInfo(filefinish)
            w3file.IsReadOnly = True
        Catch ex As Exception
            ' Rethrown so that bt_Backup_Click's handler stops the run and reports the failure.
            Throw
        End Try
    End Sub

    Private Sub FormRestoredBackup_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ObjFrm.MainUnLoad = False
    End Sub

    Private Sub FormRestoredBackup_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

        ' s starts at the folder shown when the form loads. The DirDrive handlers below keep it in
        ' step with later selections.
        Me.s = Me.DirDrive.Path

    End Sub

    Private Sub DirDrive_Change(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DirDrive.Change
        Me.s = Me.DirDrive.Path
    End Sub

    Private Sub DirDrive_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DirDrive.DoubleClick
        ' Backup files are listed on double-click only while the restore button is visible;
        ' otherwise the double-click does nothing.
        If Me.bt_restore.Visible = True Then
            Me.s = Me.DirDrive.Path
            output_ListRestore()
        Else
            Exit Sub
        End If

    End Sub

    Private Sub DirDrive_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DirDrive.SelectedIndexChanged
        Me.s = Me.DirDrive.Path
    End Sub

    Private Sub Drives_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Drives.SelectedIndexChanged
        ' Moving the folder list to the chosen drive's root; s is refreshed by the DirDrive
        ' handlers.
        Me.DirDrive.Path = Me.Drives.Drive

    End Sub

    Private Sub bt_restore_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt_restore.Click
        restore_filer()
    End Sub

    ''' <summary>
    ''' For each checked item, finds the .eas file whose name equals SubItems(2). Every line of that
    ''' file is replayed as a delete of the matching row followed by an insert of the saved values.
    ''' Any exception ends the whole restore with a message.
    ''' </summary>
    Sub restore_filer()
        Try
            ObjFrm.startprocessoutfrmmain()
            ' The form's connection is otherwise only opened by a backup.
            Me.con = ObjFrm.conn.Connect()
            ' IsTableName and the insert commands both use con, so it must be open before the file
            ' loop starts.
            con.Open()
            Dim dsf As New DataSet
            Dim sfiletxt As String = ""
            Dim idfiler As Integer
            Dim k = ""
            Dim files As String = Me.DirDrive.Path & "\" & "*" & ".eas"
            Dim tenfile As String
            tenfile = Dir(files, vbNormal)
            ' Maximum is the count of all listed items, while Value only advances once per checked
            ' item.
            FormMain.pbTaskProgress.Maximum = Listfiler.Items.Count
            If check_value() = False Then
                MsgBox(" Please SELECT client(s) you want to restore!", MsgBoxStyle.Information, "Message")
            Else
                ' Checks only that at least one .eas file exists; a checked item with no matching
                ' file is passed over silently.
                If tenfile = "" Then
                    MsgBox("File Backup is not found.", MsgBoxStyle.Information, "Message")
                Else
                    For i As Object = 0 To Listfiler.CheckedItems.Count - 1
                        Dim textline As String = ""
                        Try
                            With FormMain.pbTaskProgress
                                .Value = .Value + 1
                            End With
                        Catch ex As Exception
                            With FormMain.pbTaskProgress
                                .Maximum = .Maximum + 5
                            End With
                        End Try
                        System.Threading.Thread.Sleep(50)
                        ' The Dir scan restarts for every checked item, because the previous scan
                        ' ended early at Exit Do or ran out.
                        tenfile = Dir(files, vbNormal)
                        Do Until (tenfile = "")
                            Dim path As String = Me.DirDrive.Path & "\" & tenfile
                            Dim file As FileInfo = My.Computer.FileSystem.GetFileInfo(path)
                            ' Clears the read-only flag left by backup_filer on every .eas file
                            ' scanned, not just the matching one.
                            file.IsReadOnly = False
                            If StrComp(tenfile, Listfiler.CheckedItems.Item(i).SubItems(2).Text, CompareMethod.Text) = 0 Then
                                Using reader As StreamReader = New StreamReader(path)
                                Dim line As String
                                Dim tenbang
                                Dim sql
                                Dim forms
                                Dim idform
                                Dim sql2
                                Dim cmd As OleDbCommand
                                Do While (reader.EndOfStream() = False)
                                    line = reader.ReadLine()
                                    tenbang = Split(line, ";")(0)
                                    ' Lines whose first field is not an existing table are
                                    ' skipped, including blank lines, where field 0 is "".
                                    If Not IsTableName(tenbang) Then
                                        Continue Do
                                    End If
                                    ' Filer and the form tables are deleted by field 1. Recipient
                                    ' is deleted by field 2. For RE_FORMS, field 4 is matched to
                                    ' IDRecipient, Val of field 5 to idfiler, and Val of field 1
                                    ' to idform. A non-numeric key throws on the Integer
                                    ' assignment.
                                    If tenbang = "Filer" Then
                                        idfiler = Split(line, ";")(1)
                                        sql = "delete From " & tenbang & " where IDFiler=" & idfiler & ""
                                    ElseIf tenbang = "RE_FORMS" Then
                                        forms = Split(line, ";")(1)
                                        idfiler = Split(line, ";")(4)
                                        idform = Split(line, ";")(5)
                                        sql = "delete From " & tenbang & " where IDRecipient=" & idfiler & " and idfiler = " & Val(idform) & " and idform = " & Val(forms)
                                    ElseIf tenbang = "Recipient" Then
                                        idfiler = Split(line, ";")(2)
                                        sql = "delete From " & tenbang & " where IDRecipient=" & idfiler & ""
                                    Else
                                        idfiler = Split(line, ";")(1)
                                        sql = "delete From " & tenbang & " where IDForm =" & idfiler & ""
                                    End If

                                    ' The current column list of the table, not the backup file,
                                    ' decides which fields are read, so columns are matched to
                                    ' fields strictly by position.
                                    sql2 = "select * From " & tenbang

                                    ObjFrm.executesql(sql)
                                    ObjFrm.FillData(dsFileForm, sql2)
                                    Dim rinh As String = ""
                                    For icol As Object = 0 To dsFileForm.Tables(0).Columns.Count - 1
                                        Dim cotdau As String = dsFileForm.Tables(0).Columns.Item(icol).Caption
                                        rinh = rinh & "[" & cotdau & "]" & ","

                                    Next icol

                                    Dim strvalue As String = ""
                                    cmd = con.CreateCommand
                                    ' Field 0 is the table name, so values start at field 1. For
                                    ' "Recipient;5;12;Ann;" against three columns, the parameters
                                    ' are "5", "12" and "Ann" with "?,?,?". OleDb binds ?
                                    ' placeholders by order, so the @p names do not affect
                                    ' matching.
                                    For j = 1 To dsFileForm.Tables(0).Columns.Count

                                        Dim text As String = ""
                                        ' A line with fewer fields than the table has columns
                                        ' throws here and ends the whole restore.
                                        text = Split(line, ";")(j).Replace("||", vbCrLf)
                                        cmd.Parameters.AddWithValue("@p" & j, text)
                                        strvalue = strvalue & "?" & ","
                                    Next j
                                    dsFileForm.Tables(0).Columns.Clear()
                                    ' Removes the trailing comma from both the placeholder list
                                    ' and the bracketed column list before the INSERT is built.
                                    strvalue = strvalue.Substring(0, strvalue.LastIndexOf(","))
                                    rinh = rinh.Substring(0, rinh.LastIndexOf(","))

                                    cmd.CommandText = "insert into " & tenbang & "( " & rinh & " ) values (" & strvalue & ")"
                                    cmd.ExecuteNonQuery()
                                Loop
                                End Using
                                ' Only the first file matching the item is restored; the scan then
                                ' moves on to the next checked item.
                                Exit Do
                            End If
                            tenfile = Dir()
                        Loop
                    Next
                    MsgBox("Restore is sucessfull.", MsgBoxStyle.Information, "Message")
                    ' After a restore, the delete menu item is enabled and the payer list is shown
                    ' and refreshed.
                    FormMain.DeleteToolStrip.Enabled = True
                    ObjFrm.ShowForm(FormListPayer)
                    FormListPayer.ShowListPayer()
                End If
            End If


            ObjFrm.finishprocessoutmain()
        Catch ex As Exception
            ObjFrm.finishprocessoutmain()
            MsgBox("Error: " & ex.Message, , "Message")
        End Try

    End Sub

    ''' <summary>
    ''' Looks up the user tables in con's schema on every call, once per restored line, and compares
    ''' names ignoring case.
    ''' </summary>
    Private Function IsTableName(ByVal name As String) As Boolean
        Dim tables As DataTable = con.GetOleDbSchemaTable(OleDbSchemaGuid.Tables, New Object() {Nothing, Nothing, Nothing, "TABLE"})
        For Each row As DataRow In tables.Rows
            If String.Equals(row("TABLE_NAME").ToString(), name, StringComparison.OrdinalIgnoreCase) Then
                Return True
            End If
        Next
        Return False
    End Function
End Class
