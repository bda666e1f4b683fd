' Builds W2 print output as PDF files for recipients chosen either in the tree or in the checked
' lists of FormPrintForms and FormPrintW2. Each entry routine resets the shared module state
' (index, countarr, formprinting, and page where used) and queries the Filer, Recipient and W2
' join. It then hands each row to AllCopyForAForm, or to ARecordPDF or TwoRecordPDF as chosen by
' recordPDF. The comma-separated file paths left in formprinting by those calls are split into an
' array of countarr entries and merged into sourcefile, through MergeFile or directly through
' MergePdfFiles1. RowChecked must run before Employer_EmployeeCopy, because it fills StringID with
' the pipe-joined ids that routine splits.
Imports System.Drawing.Printing
Imports System.Data.OleDb
Imports Microsoft.VisualBasic.PowerPacks.Printing.Compatibility.VB6
Imports PDFSplitterAndMerger.PDFSplitterAndMerger
Partial Module PrintFrm


    Public Sub ComboPrint()
        Try
            ' Printers is the VB6-compatibility collection of installed printers; each DeviceName
            ' is appended without clearing the combo first, so a second call lists every printer
            ' again.
            For Each print As Printer In Printers
                FormPrinterSetup.ComboName.Items.Add(print.DeviceName)
            Next
        Catch ex As Exception
            ObjFrm.Write_Error(Now & " PrintFrm;ComboPrint() ; " & ex.Message)
        End Try
    End Sub
    '''''Print allcopy w2
    Public Sub Employee_AllCopy(ByVal progress As ProgressBar)
        Dim seperatecopy() As String
        Try
            ' codeform is set before the query so the same "W2" value is passed to AllCopyForAForm
            ' for every row.
            ObjFrm.codeform = "W2"
            ' index, countarr and formprinting are module-level state shared with the per-form
            ' routines; resetting them here keeps entries from an earlier job out of this merge.
            index = 0
            countarr = 0
            formprinting = ""
            Dim a As Integer = 0
            Dim dt As New DataTable
            Dim i As Integer
            ObjFrm.Enable_copy()
            ObjFrm.comboCopys(FormPrintForms.cbbCopys)

            ObjFrm.openconnect()
            ' The default query takes every W2 row of the current filer for the recipient whose id
            ' is the selected node's name.
            ObjFrm.sql = "Select * From Filer As F, Recipient As R, W2 Where F.IDFILER=R.IDFILER And F.IDFILER=W2.IDFILER And R.IDRecipient = W2.IDRecipient and  W2.IDFILER=" & ObjFrm.IDFile & " And R.IDRECIPIENT=" & ObjFrm.treenode.Name
            ' For a form node (ImageIndex 3) the node name is a form id and its parent's name is
            ' the recipient id, so the query narrows to that one form.
            If ObjFrm.treenode.ImageIndex = 3 Then
                ObjFrm.sql = "Select * From Filer As F, Recipient As R, W2 Where F.IDFILER=R.IDFILER And F.IDFILER=W2.IDFILER And R.IDRecipient = W2.IDRecipient and W2.IDFORM=" & ObjFrm.treenode.Name & " And R.IDRECIPIENT=" & ObjFrm.treenode.Parent.Name & " and W2.IDFILER = " & ObjFrm.IDFile
            End If

            ObjFrm.FillData(ObjFrm.ds, ObjFrm.sql)
            For i = 0 To ObjFrm.ds.Tables(0).Rows.Count - 1
                ' The join returns both the R and the W2 recipient-id columns, so the W2 one is
                ' read by its qualified name; the row index i is passed as the last argument.
                AllCopyForAForm(FormPrintForms.cbbCopys, ObjFrm.codeform, ObjFrm.ds.Tables(0).Rows(i).Item("idform".ToString), ObjFrm.ds.Tables(0).Rows(i).Item("w2.idrecipient".ToString), i)
            Next
            ' countarr, as left by the per-form calls, sizes the array; when it is 0, ReDim gives
            ' an empty array and MergeFile then fails on arr(0) and logs the error.
            ReDim seperatecopy(countarr - 1)
            For i = 0 To seperatecopy.Length - 1
                ' Takes the first countarr entries of the comma list, so formprinting
                ' "a.pdf,b.pdf," with countarr 2 gives {"a.pdf","b.pdf"}, and the empty piece
                ' after the trailing comma is ignored. Split runs again on every pass.
                seperatecopy(i) = Split(formprinting, ",")(i)
            Next
            With FormPrintForms
                .ProgressBar1.Value = 0
                ' The bar is rescaled to one step per file before merging.
                .ProgressBar1.Maximum = seperatecopy.Length
                .ProgressBar1.Update()
            End With
            MergeFile(seperatecopy)
        Catch ex As Exception
            ObjFrm.Write_Error(Now & " ;PrintFrm.Employee_AllCopy() ; " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Writes the combined output to sourcefile. Several paths are merged by MergePdfFiles when
    ''' namefrm is "1098C" and by MergePdfFiles1 otherwise, while a single path is moved over the
    ''' target.
    ''' </summary>
    Public Sub MergeFile(ByVal arr() As String)
        Try
            ' File.Replace needs an existing destination, so the target is created or truncated
            ' first; a merge also starts from an empty file.
            CreateFile(sourcefile)
            If arr.Length > 1 Then
                If ObjFrm.namefrm = "1098C" Then
                    MergePdfFiles(arr, sourcefile)
                Else
                    MergePdfFiles1(arr, sourcefile)
                End If
            Else
                ' Replace moves arr(0) onto sourcefile with no backup, so afterwards the file no
                ' longer exists at its old path.
                System.IO.File.Replace(arr(0), sourcefile, Nothing)
            End If
        Catch ex As Exception

            ObjFrm.Write_Error(Now & " PrintFrm;MergeFile() ; " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' FileMode.Create makes the file or truncates it to zero length, and closing the StreamWriter
    ''' also closes the underlying FileStream. If opening the stream fails, the exception leaves
    ''' this method and reaches the caller's handler.
    ''' </summary>
    Public Sub CreateFile(ByVal sourceFile As String)
        Dim fs As New System.IO.FileStream(sourceFile, IO.FileMode.Create, IO.FileAccess.Write)
        Dim strwriter As New System.IO.StreamWriter(fs)
        Try
            strwriter.Close()
        Catch ex As Exception
            ObjFrm.Write_Error(Now & " PrintFrm;CreateFile() ; " & ex.Message)
            strwriter.Close()

        End Try

    End Sub

    ''' <summary>
    ''' Expects StringID to hold the pipe-joined recipient ids built by RowChecked. If countchecked
    ''' exceeds the number of ids, Split(...)(j) runs past the end and the Catch logs it.
    ''' </summary>
    Public Sub Employer_EmployeeCopy(ByVal countchecked As Integer)
        Try

            Dim mem1 As Integer = 0
            page = 0
            Dim mem As Integer = 0
            Dim i As Integer
            con = CType(ObjFrm.conn.Connect, OleDbConnection)
            con.Open()
            formprinting = ""
            countarr = 0
            Dim arrxcelsplit() As String
            ' One slot per checked recipient; for StringID "12|40" and countchecked 2 the array
            ' becomes {"12","40"}.
            ReDim arrxcelsplit(countchecked - 1)
            Dim j As Integer
            For j = 0 To arrxcelsplit.Length - 1
                arrxcelsplit(j) = Split(StringID, "|")(j)
            Next
            For i = 0 To arrxcelsplit.Length - 1
                mem = mem + 1
                ' Shows progress as "n/total " on the W2 form's label.
                FormPrintW2.lb_name.Text = mem & "/" & countchecked & " "
                FormPrintW2.lb_name.Update()
                Dim ds As New DataSet
                ' Both branches build the same query; for any other node type ObjFrm.sql keeps its
                ' earlier value.
                If ObjFrm.treenode.ImageIndex = 1 Then
                    ObjFrm.sql = "Select * from re_forms Where idfiler =" & ObjFrm.IDFile & " and idrecipient = " & arrxcelsplit(i) & " and codeform ='W2'"
                ElseIf ObjFrm.treenode.ImageIndex = 2 Then
                    ObjFrm.sql = "select * from re_forms where idfiler =" & ObjFrm.IDFile & " and idrecipient = " & arrxcelsplit(i) & " and codeform ='W2'"
                End If
                ObjFrm.FillData(ds, ObjFrm.sql)
                Dim codeform, nameflag As String
                codeform = "W2"
                ' nameflag becomes "W2" plus namelink in every branch. The 3UP and 4UP branches
                ' differ only in also setting copy, which otherwise keeps its previous value.
                If namelink = "_3UP" Then
                    nameflag = "W2_3UP"
                    copy = "3UP"
                ElseIf namelink = "_4UP" Then
                    nameflag = "W2_4UP"
                    copy = "4UP"
                Else
                    nameflag = "W2" & namelink
                End If
                Dim pdffrom As Integer
                ' recordPDF picks the writer from the layout name: 1 sends the data to ARecordPDF,
                ' 2 to TwoRecordPDF, and any other value writes nothing for this recipient.
                pdffrom = recordPDF(nameflag)
                ' Each checked recipient needs at least one W2 row in re_forms. One with none
                ' adds no page, and mem1 still advances.
                If ds.Tables(0).Rows.Count > 0 Then
                ' Only the first re_forms row is used, so a recipient with several W2 entries
                ' there prints the form named by the first.
                idformprint = CInt(ds.Tables(0).Rows(0).Item("idform"))
                Dim idrecipient As Integer = CInt(ds.Tables(0).Rows(0).Item("idrecipient"))
                Dim dtr As New DataSet
                ' The full join is read again for that one form id and recipient, giving the
                ' writer the filer and recipient fields next to the W2 fields.
                ObjFrm.sql = "Select * From Filer As F, Recipient As R, W2 Where F.IDFILER=R.IDFILER And F.IDFILER=W2.IDFILER And R.IDRecipient = W2.IDRecipient and  W2.IDFORM=" & idformprint & " And R.IDRECIPIENT=" & idrecipient
                ObjFrm.FillData(dtr, ObjFrm.sql)
                If pdffrom = 1 Then
                    If dtr.Tables(0).Rows.Count > 0 Then
                        ARecordPDF(dtr, nameflag, mem1)
                    End If

                ElseIf pdffrom = 2 Then
                    If dtr.Tables(0).Rows.Count > 0 Then
                        TwoRecordPDF(dtr, nameflag, mem1)
                    End If
                End If
                End If

                ' mem1 is the recipient's position handed to the writers, and it advances even
                ' when nothing was written.
                mem1 = mem1 + 1
                FormPrintW2.lb_name.Update()
                FormPrintW2.lb_name.Text = ""
                FormPrintW2.lb_name.Update()
            Next
            ' The PDF is closed once, after every recipient, and only then merged.
            ClosePdf()
            MergeFile()
        Catch ex As Exception
            ObjFrm.Write_Error(Now & " PrintFrm;Employer_EmployeeCopy() ; " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Prints the chosen copy for each employee checked in FormPrintForms.ListEMPLOYEE, reading the
    ''' recipient id from column 2 of each checked item. It then merges the collected files straight
    ''' into sourcefile with MergePdfFiles1.
    ''' </summary>
    Public Sub Employer_Copy()
        Try
            FormPrintForms.GroupBox1.Visible = True
            FormPrintForms.GroupBox1.Update()
            page = 0
            index = 0
            countchecked = FormPrintForms.ListEMPLOYEE.CheckedItems.Count
            ObjFrm.openconnect()
            Dim k, j As Integer
            formprinting = ""
            countarr = 0
            Dim seperatecopy() As String
            FormPrintForms.ProgressBar1.Value = 0
            ' The bar's range is per checked employee: 15 steps each for 3UP, 20 for 4UP and 5
            ' otherwise, so 4 checked employees at 3UP give a maximum of 60.
            If FormPrintForms.cbbCopys.Text = "3UP" Then
                FormPrintForms.ProgressBar1.Maximum = countchecked * 15
            ElseIf FormPrintForms.cbbCopys.Text = "4UP" Then
                FormPrintForms.ProgressBar1.Maximum = countchecked * 20
            Else
                FormPrintForms.ProgressBar1.Maximum = countchecked * 5
            End If

            For k = 0 To countchecked - 1
                FormPrintForms.lb_name.Update()
                index = index + 1
                FormPrintForms.lb_name.Text = index & "/" & countchecked & " "
                FormPrintForms.lb_name.Update()
                ObjFrm.sql = "Select * From Filer As F, Recipient As R, W2 Where F.IDFILER=R.IDFILER And F.IDFILER=W2.IDFILER And R.IDRecipient = W2.IDRecipient and W2.IDFILER=" & ObjFrm.IDFile & " And R.IDRECIPIENT=" & FormPrintForms.ListEMPLOYEE.CheckedItems(k).SubItems(2).Text
                ObjFrm.FillData(ObjFrm.ds, ObjFrm.sql)
                j = 0
                ' filenamepdf survives the loop and is saved in namePDFcopy, so the last value set
                ' here names the layout for the whole job.
                filenamepdf = "W2" & namelink
                Dim pdffrom As Integer
                pdffrom = recordPDF(filenamepdf)
                If ObjFrm.ds Is Nothing Then

                Else
                    ' The writer is called once per row, and each call gets the whole DataSet and
                    ' the employee index k.
                    For j = 0 To ObjFrm.ds.Tables(0).Rows.Count - 1
                        If pdffrom = 1 Then
                            ARecordPDF(ObjFrm.ds, filenamepdf, k)
                        ElseIf pdffrom = 2 Then
                            If ObjFrm.ds.Tables(0).Rows.Count > 0 Then
                                TwoRecordPDF(ObjFrm.ds, filenamepdf, k)
                            End If

                        End If
                    Next
                End If

                FormPrintForms.lb_name.Text = ""
                FormPrintForms.lb_name.Update()
            Next
            ClosePdf()
            FormPrintForms.lb_name.Text = ""
            FormPrintForms.lb_name.Update()
            FormPrintForms.lb_name.Visible = False
            ' Cuts the text at the last comma to drop the trailing separator. If formprinting
            ' holds no comma, LastIndexOf gives -1, Substring throws and the Catch logs it.
            formprinting = formprinting.Substring(0, formprinting.LastIndexOf(","))
            ReDim seperatecopy(countarr - 1)
            Dim i As Integer
            For i = 0 To seperatecopy.Length - 1
                seperatecopy(i) = Split(formprinting, ",")(i)

            Next
            With FormPrintForms
                .ProgressBar1.Value = 0
                .ProgressBar1.Maximum = seperatecopy.Length
                .ProgressBar1.Update()
            End With
            ' Unlike MergeFile, this path always merges, even a single file, and does not create
            ' sourcefile first.
            MergePdfFiles1(seperatecopy, sourcefile)
            ObjFrm.namePDFcopy = filenamepdf
        Catch ex As Exception
            ObjFrm.Write_Error(Now & " ;PrintFrm.EmployerCopy() ; " & ex.Message)
        End Try
    End Sub
    '''Employer_AllCopy w2
    Public Sub Employer_AllCopy()
        Try
            index = 0
            countarr = 0
            formprinting = ""
            countchecked = FormPrintForms.ListEMPLOYEE.CheckedItems.Count
            Dim a As Integer = 0
            Dim i, k As Integer
            Dim dt As New DataTable
            ObjFrm.Enable_copy()
            ' The bar is hidden and doubled in width while forms are collected; the saved barwidth
            ' restores it before the merge.
            FormPrintForms.ProgressBar1.Visible = False
            Dim barwidth As Integer = FormPrintForms.ProgressBar1.Width
            FormPrintForms.ProgressBar1.Width = FormPrintForms.ProgressBar1.Width * 2
            ObjFrm.comboCopys(FormPrintForms.cbbCopys)
            ObjFrm.openconnect()
            For k = 0 To FormPrintForms.ListEMPLOYEE.CheckedItems.Count - 1
                ' This query stands when the node is none of types 1, 2 or 3.
                ObjFrm.sql = "Select * from " & ObjFrm.codeform & "FilRec Where idemployer = -1"
                If ObjFrm.treenode.ImageIndex = 1 Then
                    FormPrintForms.lb_name.Update()
                    index = index + 1
                    FormPrintForms.lb_name.Text = index & "/" & countchecked & " "
                    FormPrintForms.lb_name.Update()
                    ' For ImageIndex 1 the recipient comes from the checked list item, and only
                    ' this branch updates index and the label.
                    ObjFrm.sql = "Select * From Filer As F, Recipient As R, W2 Where F.IDFILER=R.IDFILER And F.IDFILER=W2.IDFILER And R.IDRecipient = W2.IDRecipient and  W2.IDFILER=" & ObjFrm.IDFile & " And R.IDRECIPIENT=" & FormPrintForms.ListEMPLOYEE.CheckedItems(k).SubItems(2).Text
                ElseIf ObjFrm.treenode.ImageIndex = 2 Then
                    ' For ImageIndex 2 the node name is the recipient id, so the rows do not
                    ' depend on k.
                    ObjFrm.sql = "Select * From Filer As F, Recipient As R, W2 Where F.IDFILER=R.IDFILER And F.IDFILER=W2.IDFILER And R.IDRecipient = W2.IDRecipient and  W2.IDFiler=" & ObjFrm.IDFile & " And R.IDRECIPIENT=" & ObjFrm.treenode.Name & " and W2.IDFILER= " & ObjFrm.IDFile
                ElseIf ObjFrm.treenode.ImageIndex = 3 Then
                    ObjFrm.sql = "Select * From Filer As F, Recipient As R, W2 Where F.IDFILER=R.IDFILER And F.IDFILER=W2.IDFILER And R.IDRecipient = W2.IDRecipient and W2.IDFORM=" & ObjFrm.treenode.Name & " And R.IDRECIPIENT=" & ObjFrm.treenode.Parent.Name & " and W2.IDFILER= " & ObjFrm.IDFile
                End If

                ObjFrm.FillData(ObjFrm.ds, ObjFrm.sql)
                Dim m As Integer
                For m = 0 To ObjFrm.ds.Tables(0).Rows.Count - 1
                    ' The checked-item index k, not the row index m, is passed as the last
                    ' argument.
                    AllCopyForAForm(FormPrintForms.cbbCopys, "W2", ObjFrm.ds.Tables(0).Rows(m).Item("idform".ToString), ObjFrm.ds.Tables(0).Rows(m).Item("W2.idrecipient".ToString), k)
                Next
                ' index only advances for ImageIndex 1, where it equals k + 1, so the exit comes
                ' at the last checked item. For other node types the query is the same for every
                ' checked item, so it runs only once.
                If index = countchecked OrElse ObjFrm.treenode.ImageIndex <> 1 Then Exit For
            Next
            Dim ArrSplitcopy() As String
            ReDim ArrSplitcopy(countarr - 1)
            Dim n As Integer
            For n = 0 To ArrSplitcopy.Length - 1
                ArrSplitcopy(n) = Split(formprinting, ",")(n)
            Next
            With FormPrintForms
                .ProgressBar1.Value = 0
                .ProgressBar1.Maximum = ArrSplitcopy.Length
                .ProgressBar1.Width = barwidth
                .ProgressBar1.Update()
            End With
            MergeFile(ArrSplitcopy)
        Catch ex As Exception
            ObjFrm.Write_Error(Now & " ;PrintFrm.Employer_ALlCopy() ; " & ex.Message)
        End Try
    End Sub
    '''Employer_AllCopy w2 for the recipients checked in FormPrintW2
    Public Sub Employer_AllCopyW2()
        Try
            index = 0
            countarr = 0
            formprinting = ""
            countchecked = FormPrintW2.ListEMPLOYEE.CheckedItems.Count
            Dim k, m As Integer
            ObjFrm.Enable_copy()
            ObjFrm.comboCopys(FormPrintW2.cbbCopys)
            ObjFrm.openconnect()
            For k = 0 To countchecked - 1
                index = index + 1
                FormPrintW2.lb_name.Text = index & "/" & countchecked & " "
                FormPrintW2.lb_name.Update()
                Dim cmd As OleDbCommand = ObjFrm.conn.Connect.CreateCommand
                Dim da As New OleDbDataAdapter
                cmd.CommandText = "Select * From Filer As F, Recipient As R, W2 Where F.IDFILER=R.IDFILER And F.IDFILER=W2.IDFILER And R.IDRecipient = W2.IDRecipient and W2.IDFILER=? And R.IDRECIPIENT=?"
                ' OleDb binds "?" placeholders by position, so the values must be added in the
                ' order IDFILER, then IDRECIPIENT.
                cmd.Parameters.AddWithValue("?", ObjFrm.IDFile)
                cmd.Parameters.AddWithValue("?", FormPrintW2.ListEMPLOYEE.CheckedItems(k).SubItems(2).Text)
                da.SelectCommand = cmd
                ' A fresh DataSet per recipient keeps Fill from adding rows to the previous
                ' recipient's table.
                ObjFrm.ds = New DataSet
                da.Fill(ObjFrm.ds)
                For m = 0 To ObjFrm.ds.Tables(0).Rows.Count - 1
                    AllCopyForAForm(FormPrintW2.cbbCopys, "W2", ObjFrm.ds.Tables(0).Rows(m).Item("idform".ToString), ObjFrm.ds.Tables(0).Rows(m).Item("W2.idrecipient".ToString), k)
                Next
            Next
            Dim ArrSplitcopy() As String
            ReDim ArrSplitcopy(countarr - 1)
            Dim n As Integer
            For n = 0 To ArrSplitcopy.Length - 1
                ArrSplitcopy(n) = Split(formprinting, ",")(n)
            Next
            With FormPrintW2
                .ProgressBar1.Value = 0
                .ProgressBar1.Maximum = ArrSplitcopy.Length
                .ProgressBar1.Update()
            End With
            MergeFile(ArrSplitcopy)
        Catch ex As Exception
            ObjFrm.Write_Error(Now & " ;PrintFrm.Employer_AllCopyW2() ; " & ex.Message)
        End Try
    End Sub
    '''''Print allcopy w2 of the recipient in the tree, for FormPrintW2
    Public Sub Employee_AllCopyW2()
        Try
            index = 0
            countarr = 0
            formprinting = ""
            Dim i As Integer
            ObjFrm.Enable_copy()
            ObjFrm.comboCopys(FormPrintW2.cbbCopys)
            ObjFrm.openconnect()
            ' One command serves both node types, and the parameters below are added to match the
            ' placeholder order of whichever query is chosen.
            Dim cmd As OleDbCommand = ObjFrm.conn.Connect.CreateCommand
            Dim da As New OleDbDataAdapter
            ' A form node (ImageIndex 3) is named by its form id, under its recipient.
            If ObjFrm.treenode.ImageIndex = 3 Then
                cmd.CommandText = "Select * From Filer As F, Recipient As R, W2 Where F.IDFILER=R.IDFILER And F.IDFILER=W2.IDFILER And R.IDRecipient = W2.IDRecipient and W2.IDFORM=? And R.IDRECIPIENT=? and W2.IDFILER=?"
                cmd.Parameters.AddWithValue("?", ObjFrm.treenode.Name)
                cmd.Parameters.AddWithValue("?", ObjFrm.treenode.Parent.Name)
            Else
                cmd.CommandText = "Select * From Filer As F, Recipient As R, W2 Where F.IDFILER=R.IDFILER And F.IDFILER=W2.IDFILER And R.IDRecipient = W2.IDRecipient and R.IDRECIPIENT=? and W2.IDFILER=?"
                cmd.Parameters.AddWithValue("?", ObjFrm.treenode.Name)
            End If
            ' IDFILER is the last placeholder in both queries, so it is added after either branch.
            cmd.Parameters.AddWithValue("?", ObjFrm.IDFile)
            da.SelectCommand = cmd
            ObjFrm.ds = New DataSet
            da.Fill(ObjFrm.ds)
            For i = 0 To ObjFrm.ds.Tables(0).Rows.Count - 1
                AllCopyForAForm(FormPrintW2.cbbCopys, "W2", ObjFrm.ds.Tables(0).Rows(i).Item("idform".ToString), ObjFrm.ds.Tables(0).Rows(i).Item("W2.idrecipient".ToString), i)
            Next
            Dim seperatecopy() As String
            ReDim seperatecopy(countarr - 1)
            For i = 0 To seperatecopy.Length - 1
                seperatecopy(i) = Split(formprinting, ",")(i)
            Next
            With FormPrintW2
                .ProgressBar1.Value = 0
                .ProgressBar1.Maximum = seperatecopy.Length
                .ProgressBar1.Update()
            End With
            MergeFile(seperatecopy)
        Catch ex As Exception
            ObjFrm.Write_Error(Now & " ;PrintFrm.Employee_AllCopyW2() ; " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Writes every W2 row of the recipient selected in the tree, using the layout named by "W2"
    ''' plus namelink and driving the ProgressBar it is given. It then merges the files with
    ''' MergePdfFiles1.
    ''' </summary>
    Public Sub Employee_Copy(ByVal progress As ProgressBar)
        Try
            page = 0
            index = 0
            ObjFrm.openconnect()

            formprinting = ""
            countarr = 0
            progress.Value = 0
            ObjFrm.sql = "Select * From Filer As F, Recipient As R, W2 Where F.IDFILER=R.IDFILER And F.IDFILER=W2.IDFILER And R.IDRecipient =W2.IDRECIPIENT and W2.IDFiler=" & ObjFrm.IDFile & " And R.IDRECIPIENT=" & ObjFrm.treenode.Name
            ObjFrm.FillData(ObjFrm.ds, ObjFrm.sql)
            filenamepdf = "W2" & namelink
            Dim pdffrom As Integer
            pdffrom = recordPDF(filenamepdf)
            If ObjFrm.ds Is Nothing Then

            Else
                ' The multiplier comes from FormPrintW2's combo and applies per row, so 2 rows at
                ' 4UP give a maximum of 40.
                If FormPrintW2.cbbCopys.Text = "3UP" Then
                    progress.Maximum = ObjFrm.ds.Tables(0).Rows.Count * 15
                ElseIf FormPrintW2.cbbCopys.Text = "4UP" Then
                    progress.Maximum = ObjFrm.ds.Tables(0).Rows.Count * 20
                Else
                    progress.Maximum = ObjFrm.ds.Tables(0).Rows.Count * 5
                End If

                Dim i As Integer

                For i = 0 To ObjFrm.ds.Tables(0).Rows.Count - 1
                    If pdffrom = 1 Then
                        ' Here the row index i is passed, so each call gets its own position.
                        ARecordPDF(ObjFrm.ds, filenamepdf, i)
                    ElseIf pdffrom = 2 Then
                        If ObjFrm.ds.Tables(0).Rows.Count > 0 Then
                            TwoRecordPDF(ObjFrm.ds, filenamepdf, i)
                        End If
                    End If

                Next
            End If
            ClosePdf()
            FormPrintW2.lb_name.Visible = False

            formprinting = formprinting.Substring(0, formprinting.LastIndexOf(","))
            Dim seperatecopy() As String
            ReDim seperatecopy(countarr - 1)
            Dim k As Integer
            For k = 0 To seperatecopy.Length - 1
                seperatecopy(k) = Split(formprinting, ",")(k)
            Next
            MergePdfFiles1(seperatecopy, sourcefile)
            ObjFrm.namePDFcopy = filenamepdf
        Catch ex As Exception
            ObjFrm.Write_Error(Now & " ;PrintFrm.Employee_Copy() ; " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Builds StringID from column 2 of each item checked in FormPrintW2.ListEMPLOYEE, joined by
    ''' "|", and returns how many were checked; ids 12 and 40 give "12|40" and 2.
    ''' </summary>
    Public Function RowChecked() As Integer
        Dim row As Integer

        Try
            StringID = ""
            Dim i As Integer
            For i = 0 To FormPrintW2.ListEMPLOYEE.CheckedItems.Count - 1
                row = row + 1
                StringID = StringID & FormPrintW2.ListEMPLOYEE.CheckedItems(i).SubItems(2).Text & "|"
            Next
            If (StringID = "") Then
                ' With nothing checked, row is 0, the comparison is True and CInt(True) is -1, so
                ' the caller gets -1 rather than 0.
                Return CInt((row = 0) = True)
            Else
                ' Drops the trailing "|" left by the loop.
                StringID = StringID.Substring(0, StringID.LastIndexOf("|"))
                Return row
            End If

        Catch ex As Exception
            ' After a logged error the function falls through to its end and returns 0.
            ObjFrm.Write_Error(Now & " PrintFrm;RowChecked() ; " & ex.Message)

        End Try

    End Function


End Module
