' Printing through the program's own routines: the templates in PDF\ filled from the data file
' into Databases\, as the print dialogs and the copies group run them.
Imports iTextSharp.text.pdf

Public Class PrintingTests
    Implements IDisposable

    Private ReadOnly Forms As SolleRex.My.MyProject.MyForms = SolleRex.My.MyProject.Forms

    Private ReadOnly folder As String = Application.StartupPath & "\Databases\"
    Private ReadOnly workingFolder As String = Directory.GetCurrentDirectory()

    ' The program reads PDF\ and writes Databases\ in its own folder and the working folder, which
    ' under "dotnet test" are the test host's: the templates the build put beside the tests go there.
    Public Sub New()
        Dim templates As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "PDF")
        Dim target As String = Path.Combine(Application.StartupPath, "PDF")
        Directory.CreateDirectory(target)
        For Each f As String In Directory.GetFiles(templates, "*.pdf")
            File.Copy(f, Path.Combine(target, Path.GetFileName(f)), True)
        Next
        Directory.SetCurrentDirectory(Application.StartupPath)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Directory.SetCurrentDirectory(workingFolder)
    End Sub

    ' A filer and a recipient saved as their entry screens do, and one form added as FormAddForm does.
    Private Function AddForm(ByVal code As String, ByVal column As String, ByVal amount As String) As Integer
        TestDb.Fresh()
        ObjFrm.frmRe.startup()
        Dim filer As New FrmFilerDataEntries
        filer.EIN_SSN.Text = "12-3456789"
        filer.FilerName.Text = "Acme Payroll"
        Assert.False(ObjFrm.checkexitEMPLOYERORec("Filer", "123456789"))
        Assert.True(filer.InsertFiler())
        AddRecipient("123-45-6789", "Ann", code, column, amount)
        ' the tree as ShowTreeView leaves it: filer, recipient, form
        Dim node As New TreeNode("Acme Payroll", 1, 1)
        node.Name = CStr(ObjFrm.IDFile)
        Dim rnode As TreeNode = node.Nodes.Add(CStr(ObjFrm.IDRecip), "123-45-6789", 2, 2)
        ObjFrm.treenode = rnode.Nodes.Add(CStr(ObjFrm.idfrm), code, 3, 3)
        ObjFrm.namefrm = code
        ObjFrm.W3_1096 = ""
        PrintFrm.CreateFolderifNone()
        PrintFrm.DeleteFileInFolder()
        Return ObjFrm.idfrm
    End Function

    ' A recipient of the filer, saved as its entry screen does, and its form.
    Private Sub AddRecipient(ByVal ssn As String, ByVal first As String, ByVal code As String, ByVal column As String, ByVal amount As String)
        Dim recip As New FrmRecipientDataEntries
        recip.EIN_SSN.Text = ssn
        recip.RecipientFirstName.Text = first
        recip.RecipientLastName.Text = "Lee"
        Assert.False(ObjFrm.checkexitEMPLOYERORec("Recipient", ssn.Replace("-", "")))
        Assert.True(recip.InsertRecipient())
        ObjFrm.InsertNewRe_Form(code, ObjFrm.IDFile, ObjFrm.IDRecip, ObjFrm.new_idform())
        ObjFrm.InsertNewForm(code, ObjFrm.IDFile, ObjFrm.IDRecip, ObjFrm.idfrm)
        Using con = ObjFrm.conn.Connect()
            con.Open()
            Dim cmd = con.CreateCommand()
            cmd.CommandText = "update [" & code & "] set [" & column & "]=? where IDFORM=?"
            cmd.Parameters.AddWithValue("?", amount)
            cmd.Parameters.AddWithValue("?", ObjFrm.idfrm)
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    ' Every stream of the file decoded: the page contents and the flattened field values.
    Private Shared Function Text(ByVal pdf As String) As String
        Dim reader As New PdfReader(pdf)
        Dim s As New System.Text.StringBuilder
        For i As Integer = 1 To reader.XrefSize - 1
            Dim stream As PRStream = TryCast(reader.GetPdfObject(i), PRStream)
            If stream IsNot Nothing Then s.Append(System.Text.Encoding.GetEncoding(1252).GetString(PdfReader.GetStreamBytes(stream)))
        Next
        reader.Close()
        Return s.ToString()
    End Function

    Private Shared Function Watermarked(ByVal reader As PdfReader, ByVal page As Integer) As Boolean
        Return System.Text.Encoding.GetEncoding(1252).GetString(reader.GetPageContent(page)).Contains("(" & ObjFrm.watermarkText & ")")
    End Function

    <Theory>
    <InlineData("1099MISC", "Rents")>
    <InlineData("5498SA", "TotalContributions")>
    <InlineData("1098C", "GrossProceeds")>
    Public Sub FilledCopyBHoldsTheRecordAndTheTrialWatermark(ByVal code As String, ByVal column As String)
        AddForm(code, column, "1500.00")
        ObjFrm.treenode = ObjFrm.treenode.Parent      ' Print Form(s) for the recipient
        PrintFrm.namelink = "_CB"
        PrintFrm.sourcefile = folder & "SolleRex.pdf"
        PrintFrm.Filer_RecipientCopy(New String() {code})

        Dim reader As New PdfReader(PrintFrm.sourcefile)
        Assert.Equal(1, reader.NumberOfPages)
        Assert.True(Watermarked(reader, 1))
        reader.Close()
        Dim s As String = Text(PrintFrm.sourcefile)
        Assert.Contains("1500.00", s)
        Assert.Contains("Acme Payroll", s)
        Assert.Contains("Ann Lee", s)
        Assert.Contains("XXX-XX-6789", s)                ' Copy B shows only the last four digits
    End Sub

    <Fact>
    Public Sub AllCopiesOfAW2MergeIntoOnePdfWithAPageACopy()
        AddForm("W2", "WagesTipsOtherCompensation", "52000.00")
        ObjFrm.treenode = ObjFrm.treenode.Parent
        ObjFrm.anGroupCopies()
        PrintFrm.sourcefile = folder & "SolleRex.pdf"
        PrintFrm.Employee_AllCopy(Forms.FormPrintForms.ProgressBar1)

        ' Copy B, C, D, 1, 2, 3UP and 4UP: every copy but A
        Dim reader As New PdfReader(PrintFrm.sourcefile)
        Assert.Equal(7, reader.NumberOfPages)
        For p As Integer = 1 To 7
            Assert.True(Watermarked(reader, p))
        Next
        reader.Close()
        Dim s As String = Text(PrintFrm.sourcefile)
        Assert.Equal(1 + 1 + 1 + 1 + 1 + 3 + 4, (s.Length - s.Replace("52000.00", "").Length) \ "52000.00".Length)
    End Sub

    ' File > Print with the filer selected, W2(s), every employee checked: 3UP, and All Copies
    <Theory>
    <InlineData("_3UP", 2)>
    <InlineData("", 14)>
    Public Sub TheW2ListPrintsEachCheckedEmployee(ByVal link As String, ByVal pages As Integer)
        AddForm("W2", "WagesTipsOtherCompensation", "48213.57")
        AddRecipient("987-65-4321", "Bob", "W2", "WagesTipsOtherCompensation", "39876.12")
        ObjFrm.treenode = ObjFrm.treenode.Parent.Parent
        ObjFrm.ShowListRecipient_IdFiler(Forms.FormPrintForms.ListEMPLOYEE)
        For Each item As ListViewItem In Forms.FormPrintForms.ListEMPLOYEE.Items
            item.Checked = True
        Next
        PrintFrm.namelink = link
        PrintFrm.sourcefile = folder & "SolleRex.pdf"
        If link = "" Then PrintFrm.Employer_AllCopy() Else PrintFrm.Employer_Copy()

        Dim reader As New PdfReader(PrintFrm.sourcefile)
        Assert.Equal(pages, reader.NumberOfPages)
        For p As Integer = 1 To pages
            Assert.True(Watermarked(reader, p))
        Next
        reader.Close()
        Dim s As String = Text(PrintFrm.sourcefile)
        ' each employee's name box: first name, a blank middle initial, last name
        Assert.Contains("(Ann  Lee)", s)
        Assert.Contains("(Bob  Lee)", s)
    End Sub

    ' Copy A of 1099-MISC: two records a sheet, each with the filer's SSN in its SSN and ID boxes
    <Fact>
    Public Sub TheSecondRecordOfASheetShowsTheFilersSsn()
        AddForm("1099MISC", "Rents", "1500.00")
        AddRecipient("987-65-4321", "Bob", "1099MISC", "Rents", "700.00")
        Using con = ObjFrm.conn.Connect()
            con.Open()
            Dim cmd = con.CreateCommand()
            cmd.CommandText = "update Filer set FilerIdentificationNumber='', FilerSocialSecurityNumber='555123456'"
            cmd.ExecuteNonQuery()
        End Using
        ObjFrm.treenode = ObjFrm.treenode.Parent.Parent
        PrintFrm.namelink = "_CA"
        PrintFrm.sourcefile = folder & "SolleRex.pdf"
        PrintFrm.Filer_RecipientCopy(New String() {"1099MISC"})

        Dim s As String = Text(PrintFrm.sourcefile)
        Assert.Contains("700.00", s)
        Assert.Equal(4, (s.Length - s.Replace("(555-12-3456)", "").Length) \ "(555-12-3456)".Length)
    End Sub

    ' Pre-formatted paper: a top margin of "0" prints where "0.00" does, and 0.01 inch moves the text 14.4 twips.
    <Fact>
    Public Sub TheTopMarginMovesPreformattedTextByItsOwnSize()
        Dim box As New TextBox With {.Top = 100}
        For Each margin As TextBox In {Forms.FormPrintForm.txtMarginTop, Forms.FormPrinterSetup.txtMarginTop}
            Dim y = Function(text As String) As Single
                        margin.Text = text
                        If margin Is Forms.FormPrintForm.txtMarginTop Then    ' the print dialog's margin
                            PrintFrm.PrintText_AllPre(0, New Form, box, "x", False)
                        Else                                                  ' the printer setup's
                            PrintFrm.PrintText(0, New Form, box, "x", False)
                        End If
                        Return PrintFrm.ptr.CurrentY
                    End Function
            Dim unset As Single = y("0.00")
            Assert.Equal(unset, y("0"))
            Assert.Equal(unset - 14.4, y("0.01"), 1)
            margin.Text = "0.00"
        Next
    End Sub

    <Fact>
    Public Sub BlankFormGivesItsPageWithoutTheRecord()
        AddForm("1099MISC", "Rents", "1500.00")
        Dim bank As FormPrintBankForm = Forms.FormPrintBankForm
        bank.Form1099MISC.Checked = True
        PrintFrm.namelink = "_CC"
        ' Print Blank Form, one copy: what its Print button runs before merging the pages
        GetType(FormPrintBankForm).GetMethod("PrintBlankField", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(bank, Nothing)

        Assert.Equal("1099MISC_CC", ObjFrm.namePDFcopy)
        Dim reader As New PdfReader(folder & "1099MISC_CC.pdf")
        Assert.Equal(1, reader.NumberOfPages)
        Assert.True(Watermarked(reader, 1))
        reader.Close()
        Dim s As String = Text(folder & "1099MISC_CC.pdf")
        Assert.Contains("Copy C", s)
        Assert.DoesNotContain("1500.00", s)
    End Sub

    <Fact>
    Public Sub PrintingTheCopyOnScreenWritesItsFileAgain()
        AddForm("1099MISC", "Rents", "1500.00")
        PrintFrm.namelink = "_CB"
        ObjFrm.namePDFcopy = "1099MISC_CB"
        ObjFrm.showlink()
        ' then Print: the single-form dialog, Filled In, the copy on screen
        Forms.FormPrinterSetup.AllCopyExceptA.Checked = False
        Forms.FormPrinterSetup.RadioFilledIn.Checked = True
        PrintFrm.PrinterSetup()

        Assert.Equal("1099MISC_CB", ObjFrm.namePDFcopy)
        Assert.Contains("1500.00", Text(folder & "1099MISC_CB.pdf"))
    End Sub

    <Fact>
    Public Sub CopyPreviewWritesTheFileTheViewerShows()
        AddForm("1099MISC", "Royalties", "250.00")
        ObjFrm.namePDFcopy = "1099MISC_CA"
        ObjFrm.showlink()

        Assert.Equal(folder & "1099MISC_CA.pdf", Forms.FormViewCopy.PdfViewer1.FileName)
        Dim s As String = Text(Forms.FormViewCopy.PdfViewer1.FileName)
        Assert.Contains("250.00", s)
        Assert.Contains("123-45-6789", s)                ' Copy A shows the whole number
    End Sub

End Class
