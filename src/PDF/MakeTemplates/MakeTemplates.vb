' Makes the print templates PDF\<name>.pdf that PrintFrm fills, and the blank Help documents
' Instructions\Ins<item text>.pdf. Run from this folder: dotnet build, then
' mono bin/Debug/net48/MakeTemplates.exe (or give the src folder as its argument).
' Each template is one blank Letter page (the form art is a placeholder: only a title and the
' field names are drawn) with one text field per name the fill routines set, so that iTextSharp
' can fill and flatten it. The names are read from the program's own source:
'   recordPDF (PrintFrm.4.vb)         records a sheet for each copy name: fields "", _1, _2
'   PDF_W2 / PDF_34UP (PrintFrm.9.vb) the W-2 field lists
'   PDF_FromDB (PrintFrm.4.vb)        the computed names, beside every column caption, which are
'                                     the TextBoxes of Frame1 on the Frm<code> entry screen
Imports System.Globalization
Imports System.IO
Imports System.Text.RegularExpressions
Imports iTextSharp.text
Imports iTextSharp.text.pdf

Module MakeTemplates
    Dim src As String
    Dim computed, c1096 As List(Of String)
    ReadOnly frame1 As New Dictionary(Of String, List(Of String))
    ReadOnly declared As New Dictionary(Of String, HashSet(Of String))
    ReadOnly helv As BaseFont = BaseFont.CreateFont(BaseFont.HELVETICA, BaseFont.WINANSI, BaseFont.NOT_EMBEDDED)

    ReadOnly HIDDEN As String() = {"IDFILER", "IDFORM", "IDRECIPIENT", "EFILE", "Efile", "sent"}
    Sub Main(ByVal args As String())
        src = Path.GetFullPath(If(args.Length > 0, args(0), Path.Combine("..", "..")))

        ' --- names from the source
        Dim p4 As String = Read("PrintFrm.4.vb")
        Dim slots As New Dictionary(Of String, Integer)
        Dim branches As List(Of String) = Found("If (namepdf = .*?) Then", Between(p4, "Function recordPDF", "End Function"))
        For n As Integer = 1 To branches.Count
            For Each name As String In Found("namepdf = ""([^""]+)""", branches(n - 1))
                If Not slots.ContainsKey(name) Then slots(name) = n
            Next
        Next
        Dim p9 As String = Read("PrintFrm.9.vb")
        Dim w2Fields As List(Of String) = Found("SetField\(""(\w+)"" & TextPage", Between(p9, "Sub PDF_W2", "End Sub")).Distinct().ToList()
        Dim upFields As List(Of String) = Found("SetField\(""(\w+)"" & TextPage", Between(p9, "Sub PDF_34UP", "End Sub")).Distinct().ToList()
        Dim fromDB As String = Between(p4, "Sub PDF_FromDB", "End Sub")
        computed = Found("SetField\(""(\w+)"" & index_", fromDB)
        c1096 = Found("SetField\(""(C\w+)"", check\)", fromDB)
        For Each vb As String In Directory.GetFiles(src, "*.vb").OrderBy(Function(f) f, StringComparer.Ordinal)
            Dim text As String = File.ReadAllText(vb)
            Dim m As Match = Regex.Match(text, "Partial (?:Public )?Class (Frm\w+)")
            If Not m.Success Then Continue For
            Dim cls As String = m.Groups(1).Value
            If Not frame1.ContainsKey(cls) Then frame1(cls) = New List(Of String) : declared(cls) = New HashSet(Of String)
            declared(cls).UnionWith(Found("WithEvents (\w+) As System\.Windows\.Forms\.TextBox\b", text))
            frame1(cls).AddRange(Found("Me\.Frame1\.Controls\.Add\(Me\.(\w+)\)", text))
        Next

        ' --- the copies each form offers (Enable_copy, ObjFrm.11.vb)
        Dim copies As New Dictionary(Of String, String) From {
            {"W2", "CA CB CC CD C1 C2"}, {"W2G", "CA CB CC CD C1 C2"}, {"1099R", "CA CB CC CD C1 C2"},
            {"3921", "CA CB CC CD"}, {"1099MISC", "CA CB CC C1 C2"}, {"W3", "CA"}, {"1096", "CA"}, {"8935T", "CA"}}
        For Each code As String In ("1097BTC 1098 1098C 1098E 1098T 1099A 1099B 1099C 1099CAP 1099DIV 1099G 1099H 1099INT " &
                                    "1099LTC 1099OID 1099PATR 1099Q 1099S 1099SA 3922 5498 5498ESA 5498SA 8935").Split(" "c)
            copies(code) = "CA CB CC"
        Next

        Dim count As Integer = 0
        For Each form As KeyValuePair(Of String, String) In copies
            Dim names As List(Of String) = If(form.Key = "W2", w2Fields, FormFields(form.Key))
            For Each c As String In form.Value.Split(" "c)
                Dim name As String = form.Key & "_" & c
                WritePdf(Path.Combine(src, "PDF", name & ".pdf"), "Form " & form.Key & "  Copy " & c.Substring(1), names, If(slots.ContainsKey(name), slots(name), 1))
                count += 1
            Next
        Next
        For Each up As Integer In {3, 4}
            WritePdf(Path.Combine(src, "PDF", "W2_" & up & "UP.pdf"), "Form W2  " & up & "UP", upFields, up)
            WritePdf(Path.Combine(src, "PDF", up & "UP-W2.pdf"), "Form W2  " & up & "UP", New List(Of String), 1)
        Next
        WritePdf(Path.Combine(src, "PDF", "Blank.pdf"), "", New List(Of String), 1)
        count += 5

        ' Help > Instruction items (FormMain.Designer.vb): ObjFrm.ViewInstruction opens Ins<item text>.pdf.
        Directory.CreateDirectory(Path.Combine(src, "Instructions"))
        For Each item As String In Found("Me\.(?:Ins(?!truction)\w+|Publication\w+)\.Text = ""([^""]+)""", Read("FormMain.Designer.vb"))
            WritePdf(Path.Combine(src, "Instructions", "Ins" & item & ".pdf"), "Instructions " & item, New List(Of String), 1)
        Next
        Console.WriteLine(count & " templates")
    End Sub

    Function Read(ByVal name As String) As String
        Return File.ReadAllText(Path.Combine(src, name))
    End Function

    Function Between(ByVal text As String, ByVal start As String, ByVal last As String) As String
        Dim i As Integer = text.IndexOf(start, StringComparison.Ordinal)
        Return text.Substring(i, text.IndexOf(last, i, StringComparison.Ordinal) - i)
    End Function

    Function Found(ByVal pattern As String, ByVal text As String) As List(Of String)
        Return Regex.Matches(text, pattern).Cast(Of Match)().Select(Function(m) m.Groups(1).Value).ToList()
    End Function

    ' The fields of a form: its entry screen's Frame1 TextBoxes, the 1096
    ' check boxes, and the names PDF_FromDB computes; the hidden keys left out, each name once.
    Function FormFields(ByVal code As String) As List(Of String)
        Dim cls As String = "Frm" & code
        ' a box named as a Filer column (State) comes back from the join as <code>.State
        Dim names As IEnumerable(Of String) = frame1(cls).Where(Function(f) declared(cls).Contains(f)).Select(Function(f) If(f = "State", code & "." & f, f))
        If code = "1096" Then names = names.Concat(c1096)
        Dim extra = computed.Where(Function(f) code = "1097BTC" OrElse (f <> "BondIssueDate" AndAlso f <> "MaturityDate"))
        Return names.Concat(extra).Except(HIDDEN).ToList()
    End Function

    ' One Letter page: the title, then for each record slot (names suffixed "", _1, _2 ...) the
    ' names in columns, each drawn small in grey above its text field.
    Sub WritePdf(ByVal file As String, ByVal title As String, ByVal names As List(Of String), ByVal slots As Integer)
        Const W As Single = 612, H As Single = 792, M As Single = 36
        Dim doc As New Document(PageSize.Letter)
        Using out As New FileStream(file, FileMode.Create)
            Dim writer As PdfWriter = PdfWriter.GetInstance(doc, out)
            writer.SetFullCompression()
            doc.Open()
            writer.PageEmpty = False
            ' the fields' font: Helvetica, named /Helv in the form's resources, so filled values show when flattened
            Dim font As New PdfDictionary(PdfName.Font)
            font.Put(PdfName.Subtype, PdfName.Type1)
            font.Put(PdfName.Basefont, New PdfName("Helvetica"))
            font.Put(PdfName.Encoding, PdfName.WinAnsiEncoding)
            Dim fonts As New PdfDictionary
            fonts.Put(New PdfName("Helv"), writer.AddToBody(font).IndirectReference)
            Dim dr As New PdfDictionary
            dr.Put(PdfName.Font, fonts)
            writer.AcroForm.Put(PdfName.Dr, dr)
            Dim cb As PdfContentByte = writer.DirectContent
            If title <> "" Then Label(cb, title, M, H - M, 11, 0)
            Dim band As Single = (H - 2 * M - 16) / slots
            Dim cols As Integer = If(slots = 1, 3, 4)
            Dim rows As Integer = Math.Max(1, CInt(Math.Ceiling(names.Count / cols)))
            Dim rowh As Single = Math.Min(20, (band - 6) / rows)
            Dim colw As Single = (W - 2 * M) / cols
            For s As Integer = 0 To slots - 1
                Dim top As Single = H - M - 16 - s * band
                If slots > 1 Then
                    cb.SetGrayStroke(0.6F) : cb.MoveTo(M, top) : cb.LineTo(W - M, top) : cb.Stroke()
                End If
                For i As Integer = 0 To names.Count - 1
                    Dim x As Single = M + (i \ rows) * colw
                    Dim y As Single = top - 4 - (i Mod rows + 1) * rowh
                    Dim name As String = names(i) & If(s = 0, "", "_" & s)
                    Label(cb, name, x, y + rowh * 0.62F, Math.Max(3, rowh * 0.28F), 0.5F)
                    Dim field As PdfFormField = PdfFormField.CreateTextField(writer, False, False, 0)
                    field.FieldName = name
                    field.SetWidget(New Rectangle(x, y, x + colw - 6, y + rowh * 0.6F), PdfAnnotation.HighlightInvert)
                    field.Flags = PdfAnnotation.FLAGS_PRINT
                    field.Put(PdfName.Da, New PdfString("/Helv " & Math.Max(3, rowh * 0.45F).ToString("0.0", CultureInfo.InvariantCulture) & " Tf 0 g"))
                    writer.AddAnnotation(field)
                Next
            Next
            doc.Close()
        End Using
    End Sub

    Sub Label(ByVal cb As PdfContentByte, ByVal text As String, ByVal x As Single, ByVal y As Single, ByVal size As Single, ByVal gray As Single)
        cb.BeginText()
        cb.SetGrayFill(gray)
        cb.SetFontAndSize(helv, size)
        cb.ShowTextAligned(Element.ALIGN_LEFT, text, x, y, 0)
        cb.EndText()
    End Sub
End Module
