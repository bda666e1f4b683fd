' Fills PDF form templates from database rows and combines the results into one output file. Each
' NewPDF variant opens a template from the PDF folder under the startup path and attaches a
' stamper that writes a new file. It then appends that file's full path and a comma to
' formprinting and adds one to countarr. ClosePdf flattens the fields and closes the stamper, its
' stream and the reader. The record routines wrap PDF_W2, PDF_FromDB or PDF_34UP between these
' calls so that one, two or three records share an output, with the slot kept in the module-level
' page. Filer_RecipientCopy drives a whole run, and it and MergeFile split formprinting back into
' countarr paths, so the two must stay in step.
Imports SolleRex.ObjFrm
Imports SolleRex.ObjFrm.App
Imports SolleRex.ObjFrm.SubObjRe
Imports System.Data.SqlClient
Imports SolleRex.clsPrinter2
Imports SolleRex.clsPrinter
Imports System.IO
Imports SolleRex.ObjFrm.Common
Imports SolleRex.ObjFrm.SubObjR
Imports iTextSharp
Imports iTextSharp.text
Imports iTextSharp.text.pdf
Imports iTextSharp.text.xml
Imports System.Data.OleDb
Imports System.Security.Cryptography
Imports PDFView

Partial Module PrintFrm

#Region "NewPDF "

    Sub NewPDF(ByVal namePdf As String)
        Try
            Dim namePdf1 As String
            Dim pathPdfAfterScanCur As String
            namePdf1 = "Databases\" & namePdf & ".pdf"
            namePDFcopy = namePdf
            pathPdfAfterScanCur = Application.StartupPath & "\" & namePdf1
            ' pdfReader and pdfStam are module fields replaced on every call, so the previous
            ' output must be closed with ClosePdf before this runs, as the record routines do.
            pdfReader = New PdfReader(Application.StartupPath & "\PDF\" & namePdf & ".pdf")
            If File.Exists(pathPdfAfterScanCur) Then
                ' When the usual name is already there, names with a suffix 0 to 1000 are
                ' tried, and the first that does not exist is used. namePDFcopy and the
                ' recorded path follow the name actually chosen.
                For index As Integer = 0 To 1000
                    ' For example, if W2.pdf and W20.pdf already exist, index 1 gives W21.pdf. If
                    ' all 1001 names exist, no stamper is made and the path for index 1000 is
                    ' still recorded.
                    pathPdfAfterScanCur = Application.StartupPath & "\Databases\" & namePdf & index & ".pdf"
                    namePdf1 = "Databases\" & namePdf & index & ".pdf"
                    namePDFcopy = namePdf & index
                    If File.Exists(pathPdfAfterScanCur) = False Then
                        pdfStam = New PdfStamper(pdfReader, NewOutput(namePdf1))
                        Exit For
                    End If
                Next
            Else
                pdfStam = New PdfStamper(pdfReader, NewOutput(namePdf1))
            End If

            ' The watermark is added only when the label text is exactly "Trial Version". The
            ' registered branch adds nothing.
            If frmRe.lbInfo.Text = "Trial Version" Then
                addWaterMark(pdfReader, pdfStam, Nothing, 120, Nothing, 0.3, 45)
            ElseIf frmRe.lbInfo.Text = "Registered Version" Then
            End If

            ' Each output adds exactly one path and one trailing comma while countarr rises by
            ' one. The merge code relies on the two matching.
            formprinting = formprinting & pathPdfAfterScanCur & ","
            countarr += 1
        Catch ex As Exception
            Write_Error(Now & " PrintFrm;NewPDF() ; " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Unlike NewPDF, this tries the plain name first. Because NewOutput opens with
    ''' FileMode.Create, an existing file is overwritten, and the suffixed names are tried only when
    ''' creating the stream or stamper throws. Here namePDFcopy keeps the ".pdf" extension.
    ''' </summary>
    Sub NewSimplePDF(ByVal namePdf As String)
        Try
            Dim namePdf1 As String
            Dim pathPdfAfterScanCur As String
            namePdf1 = "Databases\" & namePdf & ".pdf"
            namePDFcopy = namePdf
            pathPdfAfterScanCur = Application.StartupPath & "\" & namePdf1
            pdfReader = New PdfReader(Application.StartupPath & "\PDF\" & namePdf & ".pdf")

            Try
                pdfStam = New PdfStamper(pdfReader, NewOutput(namePdf1))
            Catch ex As Exception
                For index As Integer = 0 To 1000
                    pathPdfAfterScanCur = Application.StartupPath & "\Databases\" & namePdf & index & ".pdf"
                    namePdf1 = "Databases\" & namePdf & index & ".pdf"
                    namePDFcopy = namePdf & index & ".pdf"
                    If File.Exists(pathPdfAfterScanCur) = False Then
                        pdfStam = New PdfStamper(pdfReader, NewOutput(namePdf1))
                        Exit For
                    End If
                Next
            End Try


            If frmRe.lbInfo.Text = "Trial Version" Then
                addWaterMark(pdfReader, pdfStam, Nothing, 120, Nothing, 0.3, 45)
            ElseIf frmRe.lbInfo.Text = "Registered Version" Then
            End If

            formprinting = formprinting & pathPdfAfterScanCur & ","
            countarr += 1
        Catch ex As Exception
            Write_Error(Now & " PrintFrm;NewPDF() ; " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The template comes from SourceNamePdf and the output is named NewNamePdf. For example,
    ''' ARecordPDF passes namePdf &amp; index, so template W2 with index 3 writes Databases\W23.pdf.
    ''' The fallback names are built from SourceNamePdf instead.
    ''' </summary>
    Sub NewPDFFromSource(ByVal SourceNamePdf As String, ByVal NewNamePdf As String)
        Try
            Dim namePdf1 As String
            Dim pathPdfAfterScanCur As String
            namePdf1 = "Databases\" & NewNamePdf & ".pdf"
            namePDFcopy = SourceNamePdf
            pathPdfAfterScanCur = Application.StartupPath & "\" & namePdf1
            pdfReader = New PdfReader(Application.StartupPath & "\PDF\" & SourceNamePdf & ".pdf")

            Try
                pdfStam = New PdfStamper(pdfReader, NewOutput(namePdf1))
            Catch ex As Exception
                For index As Integer = 0 To 1000
                    pathPdfAfterScanCur = Application.StartupPath & "\Databases\" & SourceNamePdf & index & ".pdf"
                    namePdf1 = "Databases\" & SourceNamePdf & index & ".pdf"
                    namePDFcopy = SourceNamePdf & index & ".pdf"
                    If File.Exists(pathPdfAfterScanCur) = False Then
                        pdfStam = New PdfStamper(pdfReader, NewOutput(namePdf1))
                        Exit For
                    End If
                Next
            End Try


            If frmRe.lbInfo.Text = "Trial Version" Then
                addWaterMark(pdfReader, pdfStam, Nothing, 120, Nothing, 0.3, 45)
            ElseIf frmRe.lbInfo.Text = "Registered Version" Then
            End If

            formprinting = formprinting & pathPdfAfterScanCur & ","
            countarr += 1
        Catch ex As Exception
            Write_Error(Now & " PrintFrm;NewPDF() ; " & ex.Message)
        End Try
    End Sub

#End Region

#Region "ClosePdf()"

    ''' <summary>
    ''' The file the stamper writes. The stamper's Close leaves it open, so ClosePdf closes it.
    ''' </summary>
    Private pdfOut As FileStream

    ''' <summary>
    ''' Keeps the stream in pdfOut so ClosePdf can close it. Each call replaces the field, so only
    ''' the latest stream is tracked.
    ''' </summary>
    Function NewOutput(ByVal path As String) As FileStream
        pdfOut = New FileStream(path, FileMode.Create)
        Return pdfOut
    End Function

    Sub ClosePdf()
        Try
            ' Flattening is set before Close so the filled fields are written as fixed page
            ' content. If any step throws, the later closes in this Try are skipped and the error
            ' is only logged.
            pdfStam.FormFlattening = True
            pdfStam.Close()
            pdfOut.Close()
            pdfReader.Close()
        Catch ex As Exception
            Write_Error(Now & " PrintFrm;ClosePdf() ; " & ex.Message)
        End Try
    End Sub

#End Region

#Region "MergeFile()"

    ''' <summary>
    ''' For example, formprinting "a.pdf,b.pdf," with countarr 2 is cut at its last comma and split
    ''' into {a.pdf, b.pdf}. An empty formprinting makes Substring get -1 and throw, which is
    ''' logged.
    ''' </summary>
    Sub MergeFile()
        Try
            Dim pdfFiles(countarr - 1) As String
            formprinting = formprinting.Substring(0, formprinting.LastIndexOf(","))
            For i As Integer = 0 To countarr - 1
                pdfFiles(i) = Split(formprinting, ",")(i)
            Next
            ' An empty sourcefile is created first because File.Replace needs its destination to
            ' exist. With a single file, that file's content is moved onto sourcefile.
            Dim fs As FileStream = File.Create(sourcefile)
            fs.Close()
            If pdfFiles.Length > 1 Then
                MergePdfFiles1(pdfFiles, sourcefile)
            Else
                File.Replace(pdfFiles(0), sourcefile, Nothing)
            End If
        Catch ex As Exception
            Write_Error(Now & " PrintFrm;MergeFile() ; " & ex.Message)
        End Try
    End Sub

#End Region

#Region "ARecordPDF()"

    Sub ARecordPDF(ByVal dsForm As DataSet, ByVal namePdf As String, ByVal index As String)
        Try
            Dim index1 As Integer
            Dim tempform As String

            ' index1 starts at 0, so the loop runs once per row in the first table. Each pass
            ' closes any open output, opens a fresh one from the template, fills position 0 and
            ' closes it.
            While index1 <= dsForm.Tables(0).Rows.Count - 1

                Try
                    ClosePdf()
                Catch ex As Exception
                End Try
                NewPDFFromSource(namePdf, namePdf & index)
                ' Removes the first namelink occurrence, ignoring case, to get the bare form code.
                ' The inner test at the next step compares the full namePdf, so PDF_34UP runs only
                ' when namePdf equals "W2_3UP" or "W2_4UP" exactly.
                tempform = Replace(namePdf, namelink, "", 1, , CompareMethod.Text)
                If tempform = "W2" Or tempform = "W2_3UP" Or tempform = "W2_4UP" Then
                    If namePdf = "W2_3UP" Or namePdf = "W2_4UP" Then
                        PDF_34UP(dsForm)
                    Else
                        PDF_W2(dsForm, 0)
                    End If
                Else
                    PDF_FromDB(dsForm, 0)
                End If
                ClosePdf()
                index1 += 1
            End While

        Catch ex As Exception
            Write_Error(Now & " PrintFrm;ARecordPDF() ; " & ex.Message)
        End Try
    End Sub

#End Region

#Region "TwoRecordPDF()"

    Sub TwoRecordPDF(ByVal dsForm As DataSet, ByVal namePdf As String, ByVal index As Integer)
        Try
            Dim tempform As String
            tempform = Replace(namePdf, namelink, "", 1, , CompareMethod.Text)
            ' Two records share one output and page toggles between 0 and 1. Slot 0 opens the file
            ' and leaves it open, and slot 1 fills and closes it. With an odd count, the last file
            ' stays open until the caller's final ClosePdf.
            If page = 0 Then

                Try
                    ClosePdf()
                Catch ex As Exception
                End Try

                NewPDFFromSource(namePdf, namePdf & index)


                If tempform = "W2" Then
                    PDF_W2(dsForm, page)
                Else
                    PDF_FromDB(dsForm, page)
                End If

                page = 1
            Else
                If tempform = "W2" Then
                    PDF_W2(dsForm, page)
                Else
                    PDF_FromDB(dsForm, page)
                End If

                ClosePdf()
                page = 0
            End If

        Catch ex As Exception
            Write_Error(Now & " PrintFrm;TwoRecordPDF() ; " & ex.Message)
        End Try
    End Sub

#End Region

#Region "ThressRecordPDF()"

    Sub ThreeRecordPDF(ByVal dsForm As DataSet, ByVal namePdf As String, ByVal index As Integer, ByVal sum As Integer)
        Try
            ' Three records share one output and page cycles 0, 1, 2. sum is the caller's total
            ' record count, so a set of one or two still closes its file. For example, sum 4 fills
            ' and closes one file over three calls, and the fourth opens a file left for the
            ' caller to close.
            If page = 0 Then

                Try
                    ClosePdf()
                Catch ex As Exception

                End Try
                NewPDFFromSource(namePdf, namePdf & index)

                PDF_FromDB(dsForm, page)
                page = 1

                If sum = 1 Then
                    ClosePdf()

                    page = 0
                End If
            ElseIf page = 1 Then
                PDF_FromDB(dsForm, page)
                page = 2
                If sum = 2 Then
                    ClosePdf()
                    page = 0
                End If
            Else
                PDF_FromDB(dsForm, page)
                ClosePdf()
                page = 0
            End If

        Catch ex As Exception
            Write_Error(Now & " PrintFrm;ThressRecordPDF() ; " & ex.Message)
        End Try
    End Sub

#End Region

#Region "Filer->Recipient->Copy"

    Sub Filer_RecipientCopy(ByVal codeform() As String)
        Try
            ' A failure to open is ignored, and the run goes on with con as it is.
            con = conn.Connect()

            Try
                con.Open()

            Catch ex As Exception
            End Try
            ' The accumulators are reset so that the merge at the end sees only this run's files.
            formprinting = ""
            countarr = 0
            Dim dsFORM As DataSet
            Dim namePdf As String
            Dim formLink As String
            Dim typ As Integer
            Dim idrecipient As Integer
            Dim dsForm_Recipient As DataSet
            With FormMain.pbTaskProgress
                .Maximum = codeform.Length
            End With
            For j As Integer = 0 To codeform.Length - 1

                Try
                    ' Raising Value past Maximum throws, and the handler then enlarges Maximum by
                    ' 5 without advancing Value.
                    FormMain.pbTaskProgress.Value += 1
                Catch ex As Exception
                    With FormMain.pbTaskProgress
                        .Maximum = .Maximum + 5
                    End With
                End Try

                Threading.Thread.Sleep(50)
                dsFORM = New DataSet
                ' Image index 1 selects every form of the filer for this code, and 2 narrows to
                ' the current recipient. Any other index leaves sql as previously set.
                If treenode.ImageIndex = 1 Then
                    sql = "Select * from re_forms Where idfiler =" & IDFile & " and codeform ='" & Replace(codeform(j), "'", "''") & "'"
                ElseIf treenode.ImageIndex = 2 Then
                    sql = "select * from re_forms where idfiler =" & IDFile & " and idrecipient = " & IDRecip & " and codeform ='" & Replace(codeform(j), "'", "''") & "'"
                End If

                FillData(dsFORM, sql)
                ' page is reset per form code so multi-record layouts start at slot 0. A file left
                ' open by the previous code is closed by the next routine's ClosePdf at page 0.
                page = 0
                For i As Integer = 0 To dsFORM.Tables(0).Rows.Count - 1
                    namePdf = codeform(j)
                    formLink = codeform(j) & namelink

                    ' The returned value picks the layout routine below. Any value other than 1, 2
                    ' or 3 produces no output for that row.
                    typ = recordPDF(formLink)
                    formLink = codeform(j) & namelink
                    idformprint = dsFORM.Tables(0).Rows(i)("idform")
                    idrecipient = dsFORM.Tables(0).Rows(i)("idrecipient")
                    dsForm_Recipient = New DataSet
                    ' Joins filer, recipient and the table named by the form code, limited to this
                    ' form and recipient, giving the rows that fill the template.
                    sql = "Select * From Filer As F, Recipient As R, " & namePdf & " Where F.IDFILER=R.IDFILER And F.IDFILER=[" & namePdf & "].IDFILER And [" & namePdf & "].IDFORM=" & idformprint & " And R.IDRECIPIENT=" & idrecipient
                    FillData(dsForm_Recipient, sql)

                    If dsFORM.Tables(0).Rows.Count > 0 Then
                        If typ = 1 Then
                            ARecordPDF(dsForm_Recipient, formLink, i)
                        ElseIf typ = 2 Then
                            TwoRecordPDF(dsForm_Recipient, formLink, i)
                        ElseIf typ = 3 Then
                            ' The row count of this form code is passed as sum so ThreeRecordPDF
                            ' can close a short final group.
                            ThreeRecordPDF(dsForm_Recipient, formLink, i, dsFORM.Tables(0).Rows.Count)
                        End If
                    End If
                Next
            Next
            ' Closes whatever output the last record routine left open before the paths are read.
            ClosePdf()
            finishprocessoutmain()
            formprinting = formprinting.Substring(0, formprinting.LastIndexOf(","))
            Dim pdfFiles(countarr - 1) As String
            For i As Integer = 0 To pdfFiles.Length - 1
                pdfFiles(i) = Split(formprinting, ",")(i)
            Next
            ' Several files go to MergePdfFiles and a single file to MergePdfFiles1, unlike
            ' MergeFile, which moves a single file into place.
            If pdfFiles.Length > 1 Then
                MergePdfFiles(pdfFiles, sourcefile)
            Else
                MergePdfFiles1(pdfFiles, sourcefile)
            End If
        Catch ex As Exception
            ' finishprocessoutmain runs on both the success and the failure path.
            finishprocessoutmain()
            Write_Error(Now & " PrintFrm;Filer_RecipientCopy() ; " & ex.Message)

        End Try
    End Sub

#End Region
#Region "CreateFolderifNone()"

    Sub CreateFolderifNone()
        Dim dir As New DirectoryInfo(Application.StartupPath & "\Databases")
        Try
            ' DirectoryInfo.Create does nothing when the folder already exists.
            dir.Create()
        Catch ex As Exception
            Write_Error(Now & " PrintFrm;CreateFolderifNone() ; " & ex.Message)
        End Try
    End Sub

#End Region

#Region "DeleteFolder():"

    Sub DeleteFolder()
        Try
            If Directory.Exists(Application.StartupPath & "\Databases") Then
                ' The recursive flag removes every file and subfolder along with the folder.
                Directory.Delete(Application.StartupPath & "\Databases", True)
            End If
        Catch ex As Exception
            Write_Error(Now & " PrintFrm;DaleteFolder() ; " & ex.Message)
        End Try
    End Sub

#End Region

#Region "DeleteFileInFolder()"

    Sub DeleteFileInFolder()
        ' Removes the generated PDF files but keeps the folder. A file still open elsewhere is
        ' left in place.
        Try
            If Directory.Exists(Application.StartupPath & "\Databases") Then
                For Each f As String In Directory.GetFiles(Application.StartupPath & "\Databases", "*.pdf")
                    Try
                        File.Delete(f)
                    Catch ex As Exception
                    End Try
                Next
            End If
        Catch ex As Exception
            Write_Error(Now & " PrintFrm;DeleteFileInFolder() ; " & ex.Message)
        End Try
    End Sub

#End Region

End Module
