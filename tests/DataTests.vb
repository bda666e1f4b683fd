' The data file through the program's own calls: the Jet SQL it sends, taken as Jet took it.
Imports System.Reflection

''' <summary>
''' Each test calls TestDb.Fresh first, so no test sees rows left by another. The ids the program
''' keeps in ObjFrm (IDFile, IDRecip, idfrm) are read right after the call that sets them.
''' </summary>
Public Class DataTests

    ' A filer saved as FrmFilerDataEntries.Save_Filer_Click does it: the duplicate check, then InsertFiler.
    Private Function SaveFiler(ByVal ein As String, ByVal name As String) As Integer
        Dim f As New FrmFilerDataEntries
        f.EIN_SSN.Text = ein
        f.FilerName.Text = name
        ' The duplicate check takes the number without dashes: "12-3456789" is looked up as
        ' "123456789". Assert.False means no filer with it exists yet, as the save button
        ' requires.
        Assert.False(ObjFrm.checkexitEMPLOYERORec("Filer", Replace(ein, "-", "")))
        Assert.True(f.InsertFiler())
        ' InsertFiler leaves the new filer's id in ObjFrm.IDFile; it is returned here so the test
        ' holds it as a local.
        Return ObjFrm.IDFile
    End Function

    Private Function SaveRecipient(ByVal ssn As String, ByVal first As String, ByVal last As String) As Integer
        Dim f As New FrmRecipientDataEntries
        f.EIN_SSN.Text = ssn
        f.RecipientFirstName.Text = first
        f.RecipientLastName.Text = last
        Assert.True(f.InsertRecipient())
        ' InsertRecipient leaves the new recipient's id in ObjFrm.IDRecip, read back the same way.
        Return ObjFrm.IDRecip
    End Function

    <Fact>
    Public Sub NewFormRowGoesIntoTableNamedWithLeadingDigits()
        TestDb.Fresh()
        Dim idfil As Integer = SaveFiler("12-3456789", "Acme Payroll")
        Dim idrec As Integer = SaveRecipient("123-45-6789", "Ann", "Lee")
        ' new_idform supplies the form id; InsertNewForm then writes a row under it into the table
        ' named by the form code.
        Dim idf As Integer = ObjFrm.new_idform()
        ObjFrm.InsertNewForm("1099MISC", idfil, idrec, idf)

        Dim dt As New DataTable
        ' The table name starts with digits and is sent unbracketed, with "*from" unspaced; one
        ' row coming back shows Jet took the query as written.
        ObjFrm.FillDataDT(dt, "select *from 1099MISC where idfiler = " & idfil)
        Assert.Equal(1, dt.Rows.Count)
        Assert.Equal(CLng(idf), CLng(dt.Rows(0)("IDFORM")))
        Assert.Equal(CLng(idrec), CLng(dt.Rows(0)("IDRECIPIENT")))
        ' A new form row holds a single space in its amount columns, not NULL or an empty string.
        Assert.Equal(" ", dt.Rows(0)("Rents"))
    End Sub

    <Fact>
    Public Sub FormShowsKeysReadUnderJetsJoinNames()
        TestDb.Fresh()
        Dim idfil As Integer = SaveFiler("12-3456789", "Acme Payroll")
        Dim idrec As Integer = SaveRecipient("123-45-6789", "Ann", "Lee")
        Dim idf As Integer = ObjFrm.new_idform()
        ObjFrm.InsertNewForm("1099MISC", idfil, idrec, idf)

        Dim frm As New Frm1099MISC
        ' A top-level form can't be added to a Controls collection, so TopLevel is cleared before
        ' the form goes into the main window's right panel.
        frm.TopLevel = False
        SolleRex.My.MyProject.Forms.FormMain.SplitFrm.Panel2.Controls.Add(frm)
        Try
            ObjFrm.ShowInformationForm(frm, idf, idfil, idrec)
            Assert.Equal(CStr(idfil), frm.IDFILER.Text)          ' read as "F.IDFILER"
            Assert.Equal(CStr(idrec), frm.IDRECIPIENT.Text)      ' read as "R.IDRECIPIENT"
            Assert.Equal(CStr(idf), frm.IDFORM.Text)             ' only in the form table: bare name
            Assert.Equal("Ann Lee", frm.RecipientName.Text)
        Finally
            SolleRex.My.MyProject.Forms.FormMain.SplitFrm.Panel2.Controls.Remove(frm)
        End Try
    End Sub

    <Fact>
    Public Sub W3TotalsTheSavedW2AmountsThroughVal()
        TestDb.Fresh()
        SaveFiler("12-3456789", "Acme Payroll")
        SaveRecipient("123-45-6789", "Ann", "Lee")
        ' Each pass adds one W-2 (its re_forms row, its W2 row) and updates the W3 summary, so two
        ' passes give a count of "2".
        For n As Integer = 1 To 2
            ObjFrm.InsertNewRe_Form("W2", ObjFrm.IDFile, ObjFrm.IDRecip, ObjFrm.new_idform())
            ObjFrm.InsertNewForm("W2", ObjFrm.IDFile, ObjFrm.IDRecip, ObjFrm.idfrm)
            ObjFrm.Insert_UpdateW3_1096("W2")
        Next
        ' the second W-2 saved as UpdateForm writes it: Void '' and the amount as text
        ObjFrm.executesql("Update [W2] set [Void]='', [WagesTipsOtherCompensation]='1000.50' where [IDFORM] = " & ObjFrm.idfrm)

        ' The first W-2 still holds " " as its wages, and Val(" ") is 0, so the recomputed total
        ' is 0 + 1000.50 = 1000.5.
        ObjFrm.update_w3formw2(ObjFrm.IDFile)
        Dim dt As New DataTable
        ObjFrm.FillDataDT(dt, "select * from W3 where idfiler = " & ObjFrm.IDFile)
        ' The W3 count column holds text, so it is compared with "2", not 2.
        Assert.Equal("2", dt.Rows(0)("TotalNumberOfFormsW2"))
        Assert.Equal(1000.5, Val(dt.Rows(0)("WagesTipsOtherCompensation")))
    End Sub

    <Fact>
    Public Sub PositionalParametersFindTheNumberInTheSecondColumn()
        TestDb.Fresh()
        SaveFiler("123-45-6789", "Acme Payroll")           ' an SSN: FilerIdentificationNumber stays ''

        ' The filer's SSN is the only number saved, so a match on "123456789" shows the lookup
        ' reaches that column. The miss on another number shows it doesn't match every row.
        Assert.True(ObjFrm.checkexitFilerORec("FILER", "123456789"))
        Assert.False(ObjFrm.checkexitFilerORec("FILER", "987654321"))
    End Sub

    <Fact>
    Public Sub UserNameMatchesWhateverItsCase()
        TestDb.Fresh()
        Assert.True(ObjFrm.executesql("insert into Login values ('Admin', 'secret', 'Yes')"))

        Dim f As New FormRegister
        f.UserName.Text = "ADMIN"
        ' "ADMIN" matches the stored "Admin", so the check ignores case; "Admin2" failing shows it
        ' isn't a prefix match.
        Assert.True(f.checkUserName())
        f.UserName.Text = "Admin2"
        Assert.False(f.checkUserName())
    End Sub

    <Fact>
    Public Sub TransmittalIsInsertedThenUpdatedByTheCommandBuilder()
        TestDb.Fresh()
        Dim f As New FormTransmitter2
        f.EmployerIdentificationNumber.Text = "12-3456789"
        f.CompanyName1.Text = "Acme Payroll"
        f.City.Text = "Springfield"
        ' The first save inserts the transmittal row; the second finds it and updates CITY in
        ' place, so one row remains. Its EIN keeps no dash, and its CompanyName comes from
        ' CompanyName1.
        f.save_updatetransmittal()
        f.City.Text = "Shelbyville"
        f.save_updatetransmittal()

        Dim dt As New DataTable
        ObjFrm.FillDataDT(dt, "select * from transmittal")
        Assert.Equal(1, dt.Rows.Count)
        Assert.Equal("123456789", dt.Rows(0)("EmployerIdentificationNumber"))
        Assert.Equal("Shelbyville", dt.Rows(0)("CITY"))
        Assert.Equal("Acme Payroll", dt.Rows(0)("CompanyName"))
    End Sub

    <Fact>
    Public Sub CsvFileIsReadAsATableByTheTextDriver()
        TestDb.Fresh()
        ' The CSV folder sits beside the data file, where the test can create it.
        Dim folder As String = Path.Combine(Path.GetDirectoryName(ObjFrm.stringpath), "csv")
        Directory.CreateDirectory(folder)
        File.WriteAllText(Path.Combine(folder, "payers.csv"),
            "FilerName;FilerIdentificationNumber;FilerCity" & vbCrLf &
            "Acme Payroll;012345678;""Spring;field""" & vbCrLf)

        Dim f As New FormMapping
        ' ImFromFile set to "CSV" makes FormMapping read the chosen file through the text driver.
        ObjFrm.ImFromFile = "CSV"
        f.DirDrive.Path = folder
        f.FileListBox.Pattern = "*.csv"
        f.FileListBox.Path = folder
        f.FileListBox.FileName = "payers.csv"
        ' the user clicks the file: FormMapping lists the file's columns and reads its rows
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f.FileListBox, New Object() {EventArgs.Empty})

        Assert.Equal({"FilerName", "FilerIdentificationNumber", "FilerCity"}, f.ListView1.Items.Cast(Of ListViewItem).Select(Function(i) i.Text).ToArray)
        ' ObjFrm.dt receives the file's data rows, the header line excluded, so one row is
        ' expected.
        Assert.Equal(1, ObjFrm.dt.Rows.Count)
        Assert.Equal("012345678", ObjFrm.dt.Rows(0)("FilerIdentificationNumber"))
        Assert.Equal("Spring;field", ObjFrm.dt.Rows(0)("FilerCity"))
    End Sub

End Class
