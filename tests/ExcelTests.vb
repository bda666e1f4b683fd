' Export Excel and Export CSV, read back through FormMapping's import, as the program joins them.
Imports System.Reflection

Public Class ExcelTests

    Private Function NewFiler(ByVal name As String) As Integer
        Dim id As Integer = ObjFrm.new_idform()
        Assert.True(ObjFrm.executesql("insert into Filer (IDFILER, FilerIdentificationNumber, FilerName, showfiler) values (" & id & ", '12345678" & (id Mod 10) & "', '" & name & "', '0')"))
        Return id
    End Function

    ''' <summary>Three recipients; the last has values in the last columns too.</summary>
    Private Sub AddRecipients(ByVal idfil As Integer)
        Assert.True(ObjFrm.executesql("insert into Recipient (IDFILER, IDRECIPIENT, RecipientSocialSecurityNumber, RecipientName, RecipientCity, RecipientZipcode) values (" & idfil & ", " & ObjFrm.new_idform() & ", '012345678', 'Ann Lee', 'Dover', '01902')"))
        Assert.True(ObjFrm.executesql("insert into Recipient (IDFILER, IDRECIPIENT, RecipientIdentificationNumber, RecipientName, RecipientCity) values (" & idfil & ", " & ObjFrm.new_idform() & ", '987654321', 'Evergreen Farms; LLC', 'Albany')"))
        Assert.True(ObjFrm.executesql("insert into Recipient (IDFILER, IDRECIPIENT, RecipientSocialSecurityNumber, RecipientName, RecipientAccountNumber, RecipientForeignEntityIndicator) values (" & idfil & ", " & ObjFrm.new_idform() & ", '234567891', 'Carl Diaz', 'A-17', 'X')"))
    End Sub

    ''' <summary>The recipients' fields without the keys, one line each, in SSN/EIN order.</summary>
    Private Function Recipients(ByVal idfil As Integer) As List(Of String)
        Dim dt As New DataTable
        ObjFrm.FillDataDT(dt, "select * from Recipient where IDFILER = " & idfil)
        Return dt.Rows.Cast(Of DataRow)().Select(Function(r) String.Join("|", r.ItemArray.Skip(2).Select(Function(v) If(IsDBNull(v), "", v.ToString())))).OrderBy(Function(x) x).ToList()
    End Function

    Private Declare Function readlink Lib "libc" (ByVal path As String, ByVal buf As Byte(), ByVal size As IntPtr) As IntPtr

    ''' <summary>The handles this process holds open on the file: one for each open connection to it.</summary>
    Private Function OpenHandles(ByVal file As String) As Integer
        Dim buf(4095) As Byte
        Return Directory.GetFiles("/proc/self/fd").Count(Function(fd) System.Text.Encoding.UTF8.GetString(buf, 0, Math.Max(0, CInt(readlink(fd, buf, CType(buf.Length, IntPtr))))) = file)
    End Function

    ''' <summary>
    ''' FormMapping for the open filer with the file clicked in its list, the sheet or file chosen as
    ''' source, "Recipient" (or the given table) as destination and all fields mapped.
    ''' </summary>
    Private Function Mapping(ByVal fileName As String, ByVal source As String, Optional ByVal destination As String = "Recipient") As FormMapping
        Dim f As New FormMapping
        f.Show()
        If fileName.EndsWith(".csv") Then
            f.rd_CSVfile.Checked = True
            GetType(FormMapping).GetMethod("rd_CSVfile_Click", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f, {f.rd_CSVfile, EventArgs.Empty})
        End If
        f.DirDrive.Path = Path.GetDirectoryName(fileName)
        f.FileListBox.Path = f.DirDrive.Path
        f.FileListBox.FileName = Path.GetFileName(fileName)
        GetType(FormMapping).GetMethod("FileListBox_Click", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f, {f.FileListBox, EventArgs.Empty})
        f.ComboBox1.SelectedItem = source
        f.ComboBox2.SelectedItem = destination
        f.bt_selectallfield.PerformClick()
        Return f
    End Function

    <Fact>
    Public Sub ExportedWorkbookImportsIntoAnotherFiler()
        Dim dat As String = TestDb.Fresh()
        Dim acme As Integer = NewFiler("Acme Payroll")
        AddRecipients(acme)
        Dim xls As String = Path.Combine(Path.GetDirectoryName(dat), "acme.xls")
        If File.Exists(xls) Then File.Delete(xls)
        Assert.True(ObjFrm.Export_XLS(xls, "select * from Filer where IDFILER = " & acme, "select * from Recipient where IDFILER = " & acme))

        ObjFrm.IDFile = NewFiler("Beta Corp")
        Using answer As New MessageBoxAnswer(DialogResult.OK)
            Dim f As FormMapping = Mapping(xls, "Recipient")
            ' Sheet3, left unnamed, is not offered.
            Assert.Equal({"Filer", "Recipient"}, f.ComboBox1.Items.Cast(Of String)().ToArray())
            Dim open As Integer = OpenHandles(dat)
            Assert.True(f.RecipientXSL())
            ' no connection left open by a row
            Assert.Equal(open, OpenHandles(dat))
            f.Close()
            Assert.Empty(answer.Shown)
        End Using
        Assert.Equal(Recipients(acme), Recipients(CInt(ObjFrm.IDFile)))
    End Sub

    <Fact>
    Public Sub ExportedCsvImportsBackWhole()
        Dim dat As String = TestDb.Fresh()
        Dim acme As Integer = NewFiler("Acme Payroll")
        AddRecipients(acme)
        Dim folder As String = Path.Combine(Path.GetDirectoryName(dat), "csv")
        Directory.CreateDirectory(folder)
        Dim csv As String = Path.Combine(folder, "Recipient.csv")
        SolleRex.My.MyProject.Forms.FormMain.ExportCSV(csv, "Recipient", acme)
        Dim exported As List(Of String) = Recipients(acme)

        ' Into another filer, which holds none of them; then again, over the ones it now holds.
        ObjFrm.IDFile = NewFiler("Beta Corp")
        For Each overwrites As Integer In {0, 3}
            Using answer As New MessageBoxAnswer(DialogResult.Yes)
                Dim f As FormMapping = Mapping(csv, "Recipient.csv")
                Dim open As Integer = OpenHandles(dat)
                Assert.True(f.RecipientCSV())
                Assert.Equal(open, OpenHandles(dat))
                f.Close()
                ' one "Do you want to OVERWIRTE ?" (titled Message!!!) a recipient, nothing else
                Assert.Equal(Enumerable.Repeat("Yes NoMessage!!!", overwrites), answer.Shown)
            End Using
            Assert.Equal(exported, Recipients(CInt(ObjFrm.IDFile)))
        Next
        Assert.Equal(exported, Recipients(acme))
    End Sub

    <Fact>
    Public Sub ExportedFilerImportsIntoAnotherDataFile()
        Dim dat As String = TestDb.Fresh()
        Dim acme As Integer = NewFiler("Acme Payroll")
        Dim xls As String = Path.Combine(Path.GetDirectoryName(dat), "acme.xls")
        If File.Exists(xls) Then File.Delete(xls)
        Assert.True(ObjFrm.Export_XLS(xls, "select * from Filer where IDFILER = " & acme, "select * from Recipient where IDFILER = " & acme))
        Dim folder As String = Path.Combine(Path.GetDirectoryName(dat), "csv")
        Directory.CreateDirectory(folder)
        Dim csv As String = Path.Combine(folder, "Filer.csv")
        SolleRex.My.MyProject.Forms.FormMain.ExportCSV(csv, "Filer", acme)

        ' Into a new data file from the workbook; then from the CSV file over the filer it now holds.
        TestDb.Fresh()
        For Each file As String In {xls, csv}
            Using answer As New MessageBoxAnswer(DialogResult.Yes)
                Dim f As FormMapping = Mapping(file, If(file = csv, "Filer.csv", "Filer"), "Filer")
                Dim open As Integer = OpenHandles(dat)
                If file = csv Then f.FilerCSV() Else f.FilerXSL()
                Assert.Equal(open, OpenHandles(dat))
                f.Close()
            End Using
        Next
        ' the overwritten filer is replaced, not kept beside the new one
        Dim dt As New DataTable
        ObjFrm.FillDataDT(dt, "select * from Filer")
        Assert.Equal("Acme Payroll", Assert.Single(dt.Rows.Cast(Of DataRow)())("FilerName"))
    End Sub

End Class
