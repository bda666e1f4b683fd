Imports iTextSharp.text
Imports iTextSharp.text.pdf
Imports iTextSharp.text.xml
Imports iTextSharp.text.html
Imports System.IO
Imports System.Runtime.InteropServices
Imports System.Data.OleDb
Imports System.Net.Mail
Imports System.Threading
Imports Microsoft.VisualBasic.PowerPacks.Printing.Compatibility.VB6
Imports PDFSplitterAndMerger

Module PrintFrm

    Public formprinting As String
    Public namelink As String
    Public check As String
    Private ExecuteAdobe As String = "AcroRd32.exe"
    Public fprint As String
    Private con As New OleDbConnection

    Private copy1 As String = ""
    Public copy As String
    Public textpre As String
    Public printPre As Boolean = False

    Public filenamepdf As String

    Public namepdf As String

    Public countarr As Integer = 0

    ''' <summary>
    ''' The blank-copy merges write their combined output to this file.
    ''' </summary>
    Public sourcefile As String = Application.StartupPath & "\Databases\SolleRex.pdf"

    Public outfile As String = Application.StartupPath & "\Databases\SolleRexDemo.pdf"

    Public ptr As New Printer()

    Private page As Integer = 0

    Public Pre_Formatted As Boolean = False

    Private idformprint As Integer

    Private count_word As Integer

    Private index_ As String


    Public pdfReader As PdfReader
    Public pdfStam As PdfStamper

    Public Mleft As VariantType
    Public Mtop As VariantType

    Private saverecord As Integer


    Private movecorx As Object

    Private movecory As Object

    Private StringID As String

    Private countchecked As Integer

    Private index As Object

    ''' <summary>
    ''' Runs on a worker thread. Deleting starts only after PrintFormPDF and finishprocessoutmain
    ''' have returned, on its own thread.
    ''' </summary>
    Public Sub Thread_PrintForm()

        PrintFormPDF(ObjFrm.namePDFcopy, ObjFrm.nameprinter)
        ObjFrm.finishprocessoutmain()
        call_ThreadDeleteAfterPrint()

    End Sub

    Public Sub call_ThreadPrint()
        ' The thread is not joined, so the caller returns at once.
        Dim t As New Thread(AddressOf Thread_PrintForm)
        t.Start()
    End Sub

    Public Sub call_ThreadDeleteAfterPrint()

        Dim t As New Thread(AddressOf DeleteFileInFolder)
        t.Start()

    End Sub
    ''' <summary>
    ''' Stamps every page of sourceFile into outputFile. By default it uses non-embedded Helvetica
    ''' CP1252 at size 150, red, 0.6 opacity and 45 degrees.
    ''' </summary>
    Public Sub AddWatermarkText(ByVal sourceFile As String, ByVal outputFile As String, ByVal watermarkText As String, Optional ByVal watermarkFont As BaseFont = Nothing, Optional ByVal watermarkFontSize As Single = 150, Optional ByVal watermarkFontColor As iTextSharp.text.BaseColor = Nothing, Optional ByVal watermarkFontOpacity As Single = 0.6, Optional ByVal watermarkRotation As Single = 45)
        Dim pdfReader As PdfReader = Nothing
        Dim pdfStamper As PdfStamper = Nothing
        Dim watermarkGState As PdfGState = Nothing
        Dim overContent As PdfContentByte = Nothing
        Dim pageSize As iTextSharp.text.Rectangle = Nothing
        Dim numberOfPages As Integer = 0
        Try
            ' Read the PDF file.
            pdfReader = New PdfReader(sourceFile)
            ' Grab the dimensions of the first page of the original document.
            ' Assume all pages are the same size.
            pageSize = pdfReader.GetPageSizeWithRotation(1)
            ' Create the stamper.
            pdfStamper = New PdfStamper(pdfReader, New FileStream(outputFile, FileMode.Create))
            If watermarkFont Is Nothing Then
                ' Initialize the font if nothing was passed in for it.
                watermarkFont = BaseFont.CreateFont(BaseFont.HELVETICA, BaseFont.CP1252, BaseFont.NOT_EMBEDDED)
            End If
            If watermarkFontColor Is Nothing Then
                ' Initialize the font color if nothing was passed in for it.
                watermarkFontColor = iTextSharp.text.BaseColor.RED
            End If
            ' The following is needed to apply a transparency setting to the watermark.
            watermarkGState = New PdfGState
            ' Text is drawn with fill, so FillOpacity sets the watermark's transparency.
            watermarkGState.FillOpacity = watermarkFontOpacity
            watermarkGState.StrokeOpacity = watermarkFontOpacity
            ' Grab the number of pages in the original document.
            numberOfPages = pdfReader.NumberOfPages
            ' Iterate through all pages.
            For i As Integer = 1 To numberOfPages
                ' Under-content is drawn beneath the existing page content, so opaque parts of the
                ' page cover the watermark.
                overContent = pdfStamper.GetUnderContent(i)
                With overContent
                    .SaveState()
                    ' Assign the graphic state (transparency) information.
                    .SetGState(watermarkGState)
                    ' Assign font and color.
                    .SetColorFill(watermarkFontColor)
                    ' Begin adding the watermark as text.
                    .BeginText()
                    .SetFontAndSize(watermarkFont, watermarkFontSize)
                    .SetTextMatrix(30, 30)
                    ' Add the watermark and center it on each page.
                    .ShowTextAligned(Element.ALIGN_CENTER,
                                     watermarkText,
                                     pageSize.Width / 2,
                                     pageSize.Height / 2,
                                     watermarkRotation)
                    .EndText()
                    ' Restore the graphic state of the PdfContentByte object.
                    .RestoreState()
                End With
            Next
            ' Close the stamper.
            pdfStamper.Close()
            ' Close the reader.
            pdfReader.Close()
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    Public Sub addWaterMark(ByVal pdfReader As PdfReader, ByVal pdfstamp As PdfStamper, Optional ByVal watermarkFont As BaseFont = Nothing, Optional ByVal watermarkFontSize As Single = 120, Optional ByVal watermarkFontColor As iTextSharp.text.BaseColor = Nothing, Optional ByVal watermarkFontOpacity As Single = 0.3, Optional ByVal watermarkRotation As Single = 45)
        Dim pageSize As iTextSharp.text.Rectangle = Nothing
        Dim overContent As PdfContentByte = Nothing
        ' The caller's colour and opacity are always replaced by red and 0.6, whatever is passed
        ' in.
        watermarkFontColor = iTextSharp.text.BaseColor.RED
        watermarkFontOpacity = 0.6

        If watermarkFont Is Nothing Then
            ' Initialize the font if nothing was passed in for it.
            watermarkFont = BaseFont.CreateFont(BaseFont.HELVETICA, BaseFont.CP1252, BaseFont.NOT_EMBEDDED)
        End If
        Try
            ' Only page 1 is stamped. The text comes from ObjFrm.watermarkText, and the caller
            ' keeps ownership of the reader and stamper, which are not closed here.
            pageSize = pdfReader.GetPageSizeWithRotation(1)
            overContent = pdfstamp.GetUnderContent(1)
            Dim watermarkGState As New PdfGState
            watermarkGState.FillOpacity = watermarkFontOpacity
            watermarkGState.StrokeOpacity = watermarkFontOpacity
            With overContent
                .SaveState()
                .SetGState(watermarkGState)
                ' Assign font and color.
                .SetColorFill(watermarkFontColor)
                ' Begin adding the watermark as text.
                .BeginText()
                .SetFontAndSize(watermarkFont, watermarkFontSize)
                .SetTextMatrix(30, 30)
                ' Add the watermark and center it on each page.
                .ShowTextAligned(Element.ALIGN_CENTER,
                                 ObjFrm.watermarkText,
                                 pageSize.Width / 2,
                                 pageSize.Height / 2,
                                 watermarkRotation)
                .EndText()
                ' Restore the graphic state of the PdfContentByte object.
                .RestoreState()
            End With
        Catch ex As Exception
            ObjFrm.Write_Error(Now & " PrintFrm;addWaterMark() ; " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Copies the template from PDF\ to Databases\ under the same name without setting any field.
    ''' Flattening removes the form fields so the copy prints blank. Both paths are relative to the
    ''' current directory, not StartupPath.
    ''' </summary>
    Public Sub BlankFields(ByVal frminput As String)
        Try
            Dim reader As New PdfReader(Application.StartupPath & "\PDF\" & frminput + ".pdf")
            Dim NewFile As String = "Databases\" & frminput + ".pdf"
            Dim stamper As New PdfStamper(reader, NewOutput(NewFile))
            Dim FormFields As AcroFields = stamper.AcroFields

            stamper.FormFlattening = True
            stamper.Close()
            pdfOut.Close()
        Catch ex As Exception
            ObjFrm.Write_Error(Now & " PrintFrm;BlankFields() ; " & ex.Message)
        End Try

    End Sub
    Public Sub Print_BlankField()
        Dim newfile As String
        Dim mangang() As String
        Try
            formprinting = ""
            countarr = 0
            FormMain.pbTaskProgress.Maximum = FormPrintForm.Checked().Length
            FormMain.pbTaskProgress.Value = 0
            For j As Integer = 0 To FormPrintForm.Checked().Length - 1
                newfile = FormPrintForm.Checked()(j) & namelink
                NewPDF(newfile)
                ClosePdf()
                ' Setting Value above Maximum throws ArgumentOutOfRangeException. The Catch raises
                ' Maximum by 5 instead, and that step's increment is lost.
                Try
                    FormMain.pbTaskProgress.Value += 1
                Catch ex As Exception
                    FormMain.pbTaskProgress.Maximum += 5
                End Try
                Thread.Sleep(70)
            Next
            ' Cuts the trailing comma after the last path. If formprinting holds no comma,
            ' LastIndexOf returns -1, Substring throws, and the Catch below logs it.
            formprinting = formprinting.Substring(0, formprinting.LastIndexOf(","))
            ' The upper bound is countarr - 1, so the array holds countarr paths. countarr must
            ' match the number of comma-separated entries in formprinting.
            ReDim mangang(countarr - 1)
            For j As Integer = 0 To mangang.Length - 1
                mangang(j) = Split(formprinting, ",")(j)
            Next
            MergePdfFiles1(mangang, sourcefile)
        Catch ex As Exception
            ObjFrm.Write_Error(Now & " PrintFrm;Print_BlankField() ; " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Returns False and writes nothing when fewer than two paths are given. The output page size
    ''' starts from the first file's first page, with 18-point margins.
    ''' </summary>
    Public Function MergePdfFiles(ByVal pdfFiles() As String, ByVal outputPath As String) As Boolean
        ' By default, it is assumed that the merge will not work
        Dim success As Boolean = False
        Dim font As iTextSharp.text.Font = FontFactory.GetFont(FontFactory.HELVETICA, 12, iTextSharp.text.Font.BOLD, iTextSharp.text.BaseColor.BLUE)
        Dim cb As PdfContentByte = Nothing
        Try
            ' Initialize the total number of PDF files (this number will serve as the upper bound)
            Dim fileCount As Integer = pdfFiles.Length

            ' Do a sanity check, until a better solution comes to mind for handling single files
            If fileCount > 1 Then

                ' Variable that will hold the path of the next PDF file to be merged
                Dim nextFile As String = String.Empty

                ' The index of the file currently being merged
                Dim pageNumber As Integer = 0

                ' Holds the reader for each PDF to be merged
                Dim reader As PdfReader = Nothing

                ' Holds the number of pages in the current reader
                Dim numberOfPages As Integer = 0

                ' Initialize a document object, to hold the files to be merged
                Dim sourceDocument As Document = Nothing

                ' Variable that will hold an instance of the PdfWriter class.
                ' This variable will be used to write the compiled PDF to disk
                Dim writer As PdfWriter = Nothing

                ' Variable that will point to the current imported page of the PDF
                Dim importedPage As PdfImportedPage = Nothing

                Dim rotation As Integer = 0

                ' Open the first file
                nextFile = pdfFiles(pageNumber)
                reader = New PdfReader(nextFile)
                numberOfPages = reader.NumberOfPages

                ' Create an instance of the Document class, which will serve to hold the imported files and act as merger
                sourceDocument = New iTextSharp.text.Document(reader.GetPageSizeWithRotation(1), 18, 18, 18, 18)

                ' Create an instance of the PdfWriter class that will serve as our writer to disk. Will write the contents of sourceDocuments
                Dim output As New System.IO.FileStream(outputPath, FileMode.Create)
                writer = PdfWriter.GetInstance(sourceDocument, output)

                ' Open the Document for writing
                sourceDocument.Open()

                ' Set the content byte for the PdfWriter object
                cb = writer.DirectContent

                ' Loop through the files
                While pageNumber < fileCount
                    ' Loop through the pages of the current file
                    For i As Integer = 0 To numberOfPages - 1

                        ' Get the correct page size, based on whether or not the page is rotated
                        sourceDocument.SetPageSize(reader.GetPageSizeWithRotation(i + 1))

                        ' Start a new page
                        sourceDocument.NewPage()

                        ' Write some data about the merger in PDF form
                        If i = 0 Then
                            ' pageNumber counts files, not pages. The first page of the third file
                            ' gets Chapter 3.
                            Dim cpt As Chapter = New Chapter(pageNumber + 1)
                            sourceDocument.Add(cpt)
                        End If

                        ' Import the page for each PDF added to the mix
                        importedPage = writer.GetImportedPage(reader, i + 1)

                        ' Obtain the rotation of each imported page
                        rotation = reader.GetPageRotation(i + 1)

                        ' Rotate pages that need to be rotated, and offsets to
                        ' Adjust the amount of space each document page can be viewed in
                        If rotation = 90 Then
                            ' A page rotated 90 degrees is turned back with the matrix (0, -1, 1,
                            ' 0) and shifted up by the rotated page height so it lands inside the
                            ' page.
                            cb.AddTemplate(importedPage, 0, -1.0F, 1.0F, 0, 0, reader.GetPageSizeWithRotation(i + 1).Height)
                        ElseIf rotation = 270 Then
                            cb.AddTemplate(importedPage, 0, 1.0F, -1.0F, 0, reader.GetPageSizeWithRotation(i + 1).Width + 60, -30)
                        Else
                            ' Unrotated pages, and pages with any rotation other than 90 or 270,
                            ' are placed as they are at the origin.
                            cb.AddTemplate(importedPage, 1.0F, 0, 0, 1.0F, 0, 0)
                        End If
                    Next

                    ' Increase the page counter 
                    pageNumber += 1

                    ' Ensure that we don't atempt to reference an array value that doesn't exist,
                    ' leave the loop if we've reached the limit of our array
                    If pageNumber < fileCount Then
                        ' Start importing the next file
                        nextFile = pdfFiles(pageNumber)
                        reader = New PdfReader(nextFile)
                        numberOfPages = reader.NumberOfPages
                    End If
                End While

                ' Close the PdfDocument object, we are done manipulating it
                sourceDocument.Close()
                output.Close()

                ' Return a value of true
                success = True
            End If
        Catch ex As Exception
            Throw New Exception(ex.Message)
        End Try
        Return success
    End Function
    ''' <summary>
    ''' There is no Return statement, so the result is always False. Failures are logged, not
    ''' thrown.
    ''' </summary>
    Public Function MergePdfFiles1(ByVal pdfFiles() As String, ByVal outputPath As String) As Boolean
        Dim nType As Integer
        Dim pm As PdfSplitterMerger
        Dim ft As FileStream
        Dim fs As FileStream
        Dim PartMerger As ProjectPart
        Try
            FormPrintW2.ProgressBar1.Visible = True
            PartMerger = New ProjectPart
            nType = 0
            Try
                ' A failed delete is ignored. FileMode.Create below truncates any file that is
                ' still there.
                If (File.Exists(outputPath)) Then
                    File.Delete(outputPath)
                End If
            Catch ex As Exception
            End Try
            fs = New FileStream(outputPath, FileMode.Create, FileAccess.Write)
            pm = New PdfSplitterMerger(fs)
            For i As Integer = 0 To pdfFiles.Length - 1
                Try
                    FormPrintW2.ProgressBar1.Value += 1
                    FormPrintW2.lb_name.Text = ""
                    FormPrintW2.lb_name.Update()
                Catch ex As Exception
                    FormPrintW2.ProgressBar1.Maximum += 5
                End Try
                PartMerger.Load(pdfFiles(i))
                ft = New FileStream(PartMerger.path, FileMode.Open, FileAccess.Read)
                ' MaxPage - 1 is the upper bound, so ints has MaxPage entries, all zero. For
                ' MaxPage 3 that is ints(0 To 2).
                nType = PartMerger.MaxPage - 1
                Dim ints(nType) As Integer
                pm.Add(ft, ints)
                ft.Close()
            Next
            pm.Finish()
            fs.Close()

        Catch ex As Exception
            ObjFrm.Write_Error(Now & " PrintFrm;MergePdfFiles1() ; " & ex.Message)
        Finally
            If ft IsNot Nothing Then ft.Close()
            If fs IsNot Nothing Then fs.Close()
        End Try
    End Function
    Public Sub AllCopyExceptA_Blank(ByVal combo As ComboBox)
        Try
            ' Item 0 is skipped, so one slot is needed for each item from index 1. With 5 items,
            ' counts is 3 and the array has 4 slots.
            Dim counts As Integer = combo.Items.Count - 2
            Dim j As Integer = 0
            Dim inputfiles(counts) As String
            Dim arr(FormPrintForm.Checked().Length - 1) As String
            For i As Integer = 1 To combo.Items.Count - 1
                namefrm = codeform(i) & namelink
                Try
                    FormMain.pbTaskProgress.Value += 1
                Catch ex As Exception
                    FormMain.pbTaskProgress.Maximum += 5
                End Try
                Thread.Sleep(50)
                inputfiles(j) = Application.StartupPath & "\Databases\" & namefrm & ".pdf"
                j = j + 1
            Next
            formprinting = Application.StartupPath & "\Databases\Form" & namefrm & ".pdf"
            Dim stream As FileStream = File.Create(formprinting)
            stream.Close()
            ' When inputfiles has fewer than two entries, MergePdfFiles writes nothing and the
            ' empty file created above stays.
            MergePdfFiles(inputfiles, formprinting)
            ' The per-copy inputs are deleted after the merge whatever it returned.
            For i As Integer = 0 To inputfiles.Length - 1
                System.IO.File.Delete(inputfiles(i))
            Next
        Catch ex As Exception
            ObjFrm.Write_Error(Now & " PrintFrm;AllCopyExceptA_Blank() ; " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Copies each TextBox in the GroupBoxes of the child form named namefshow into the template
    ''' fields Name_1 to Name_4, one per copy on the 4-up sheet.
    ''' </summary>
    Public Sub Print4UP_W2(ByVal frminput As String, ByVal namefshow As String)
        Dim Lovalue As Point
        FormMain.pbTaskProgress.Value = 0
        FormMain.pbTaskProgress.Maximum = 200
        Lovalue.X = 0
        Lovalue.Y = 97
        FormMain.SplitFrm.Location = Lovalue
        copyprinted = frminput
        con = conn.Connect
        ' A failed Open, for example on an already open connection, is ignored.
        Try
            con.Open()
        Catch ex As Exception
        End Try
        Dim reader As New PdfReader("PDF\" & frminput + ".pdf")
        Dim NewFile As String = "Databases\" & frminput + ".pdf"
        Dim outStream As New FileStream(NewFile, FileMode.Create)
        Dim stamper As New PdfStamper(reader, outStream)
        Dim FormFields As AcroFields = stamper.AcroFields

        Dim ambr As KeyValuePair(Of String, AcroFields.Item) = New KeyValuePair(Of String, AcroFields.Item)
        Dim frmprint As New Form
        Try
            For Each c As Control In FormMain.SplitFrm.Panel2.Controls
                frmprint.Name = namefshow
                If c.Name.Equals(frmprint.Name) Then
                    frmprint = c
                    For Each c1 As Control In frmprint.Controls
                        Dim groupbox As New GroupBox
                        ' The exact-type comparison skips subclasses of GroupBox and TextBox.
                        ' Controls nested below the first GroupBox level are not read.
                        If c1.GetType.Equals(groupbox.GetType) Then
                            groupbox = c1
                            For Each c2 As Control In groupbox.Controls
                                Dim tb As New TextBox
                                If c2.GetType.Equals(tb.GetType) Then
                                    For Each Field As KeyValuePair(Of String, AcroFields.Item) In reader.AcroFields.Fields
                                        ambr = Field
                                        For i As Integer = 1 To 4
                                            FormFields.SetField(c2.Name & "_" & i, c2.Text)
                                        Next
                                    Next
                                End If
                                Try
                                    FormMain.pbTaskProgress.Value += 1
                                Catch ex As Exception
                                    FormMain.pbTaskProgress.Maximum += 5
                                End Try
                                Thread.Sleep(50)
                            Next
                        End If
                    Next
                End If
            Next
            ' Flattening happens after every field is set, so the saved file carries the values as
            ' static content.
            stamper.FormFlattening = True
            stamper.Close()
        Catch ex As Exception
            ObjFrm.Write_Error(Now & " PrintFrm;Print4UP_W2() ; " & ex.Message)
            Try
                stamper.Close()
            Catch
            End Try
            outStream.Close()
        End Try
    End Sub

    ''' <summary>
    ''' For each form code, builds a blank PDF per copy listed in cbbCopys and merges them all into
    ''' sourcefile. Item 0 of cbbCopys is skipped.
    ''' </summary>
    Public Sub printallcopy_Blank(ByVal codeform() As String)
        Dim namepdf As String
        Try
            formprinting = ""
            countarr = 0
            FormMain.pbTaskProgress.Maximum = codeform.Length
            For j As Integer = 0 To codeform.Length - 1
                Try
                    FormMain.pbTaskProgress.Value += 1
                Catch ex As Exception
                    FormMain.pbTaskProgress.Maximum += 5
                End Try
                Thread.Sleep(50)
                namefrm = codeform(j)
                Enable_copy()
                comboCopys(FormPrintForm.cbbCopys)
                Dim counts As Integer = FormPrintForm.cbbCopys.Items.Count - 2
                Dim inputfiles(counts) As String
                For i As Integer = 1 To FormPrintForm.cbbCopys.Items.Count - 1
                    ' The copy letter is the single character at index 5 of the item text, so an
                    ' item such as "Copy B" gives codeform & "_CB". Item text shorter than six
                    ' characters throws.
                    namepdf = codeform(j) & "_C" & FormPrintForm.cbbCopys.Items(i).ToString.Substring(5, 1)
                    ' Every path is followed by a comma, and countarr counts them. Both are relied
                    ' on when the list is split below.
                    formprinting = formprinting & Application.StartupPath & "\Databases\" & namepdf & ".pdf,"
                    countarr += 1
                    BlankFields(namepdf)
                Next
            Next
            formprinting = formprinting.Substring(0, formprinting.LastIndexOf(","))
            Dim manggang(countarr - 1) As String
            For j As Integer = 0 To manggang.Length - 1
                manggang(j) = Split(formprinting, ",")(j)
            Next
            ' MergePdfFiles writes nothing for fewer than two files, so a single file goes through
            ' MergePdfFiles1 instead.
            If manggang.Length > 1 Then
                MergePdfFiles(manggang, sourcefile)
            Else
                MergePdfFiles1(manggang, sourcefile)
            End If
        Catch ex As Exception
            ObjFrm.Write_Error(Now & " PrintFrm;printallcopy_Blank() ; " & ex.Message)
        End Try
    End Sub

    Public Sub printallcopy_ExceptCopyABlank(ByVal codeform As String, ByVal cbb As ComboBox)
        Dim firstfile As String
        Try
            formprinting = ""
            countarr = 0
            Dim counts As Integer = cbb.Items.Count - 2
            Dim inputfiles(counts) As String
            If cbb.Items.Count > 1 Then
                For i As Integer = 1 To cbb.Items.Count - 1
                    ' "3UP" and "4UP" items keep their full text in the file name. Other items use
                    ' the copy letter at index 5.
                    If Not (cbb.Items(i).ToString = "3UP") And Not (cbb.Items(i).ToString = "4UP") Then
                        namepdf = codeform & "_C" & cbb.Items(i).ToString.Substring(5, 1)
                    Else
                        namepdf = codeform & "_" & cbb.Items(i).ToString
                    End If
                    NewPDFBlank(namepdf)
                    ClosePdf()
                Next
            End If
            ' formprinting is expected to hold countarr comma-terminated paths by this point. With
            ' none, Substring throws and the Catch logs it.
            formprinting = formprinting.Substring(0, formprinting.LastIndexOf(","))
            Dim arr(countarr - 1) As String
            firstfile = Split(formprinting, ",")(0)
            For i As Integer = 0 To arr.Length - 1
                arr(i) = Split(formprinting, ",")(i)
            Next
            ' Item 0 of cbb is never included. The merged result goes to Databases\Form &
            ' codeform.
            MergePdfFiles1(arr, Application.StartupPath & "\Databases\Form" & codeform & ".pdf")

        Catch ex As Exception
            ObjFrm.Write_Error(Now & " ;PrintFrm.Printallcopy_ExceptCopyABlank() ; " & ex.Message)
        End Try
    End Sub
End Module
