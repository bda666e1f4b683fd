' The e-file jobs (EFile menu) through the program's own routines, below the file dialogs.
Imports System.Reflection

Public Class EfileTests

    Private ReadOnly main As FormMain = SolleRex.My.MyProject.Forms.FormMain

    ' The filer, as FrmFilerDataEntries saves it; its EIN is of the trial's sample data.
    Private Function SaveFiler() As Integer
        Dim f As New FrmFilerDataEntries
        f.EIN_SSN.Text = "41-0001234"
        f.FilerName.Text = "Sample Payer Inc"
        f.FilerStreetAddress.Text = "100 Main Street"
        f.FilerCity.Text = "Springfield"
        Assert.False(ObjFrm.checkexitEMPLOYERORec("Filer", "410001234"))
        Assert.True(f.InsertFiler())
        Return ObjFrm.IDFile
    End Function

    Private Function SaveRecipient(ByVal ssn As String, ByVal first As String, ByVal last As String) As Integer
        Dim f As New FrmRecipientDataEntries
        f.EIN_SSN.Text = ssn
        f.RecipientFirstName.Text = first
        f.RecipientLastName.Text = last
        Assert.True(f.InsertRecipient())
        Return ObjFrm.IDRecip
    End Function

    ' A form added as FormAddForm.AddForms adds it, with its boxes typed in.
    Private Function AddForm(ByVal code As String, ByVal idfil As Integer, ByVal idrec As Integer, ByVal ParamArray boxes() As String) As Integer
        Dim idf As Integer = ObjFrm.new_idform()
        ObjFrm.InsertNewRe_Form(code, idfil, idrec, idf)
        ObjFrm.InsertNewForm(code, idfil, idrec, idf)
        ObjFrm.Insert_UpdateW3_1096(code)
        For i As Integer = 0 To boxes.Length - 1 Step 2
            Exec("update [" & code & "] set [" & boxes(i) & "] = ? where idform = ?", boxes(i + 1), idf)
        Next
        Return idf
    End Function

    Private Sub Exec(ByVal sql As String, ByVal ParamArray values() As Object)
        Using con = ObjFrm.conn.Connect()
            con.Open()
            Dim cmd = con.CreateCommand()
            cmd.CommandText = sql
            For i As Integer = 0 To values.Length - 1
                cmd.Parameters.AddWithValue("@p" & i, values(i))
            Next
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    Private Function Efile(ByVal idform As Integer) As String
        Dim dt As New DataTable
        ObjFrm.FillDataDT(dt, "select efile from re_forms where idform = " & idform)
        Return dt.Rows(0)(0).ToString()
    End Function

    ' The wizards are hosted in the main window, so it must be on screen for them to load.
    Private Sub ShowMain()
        If Not main.Visible Then main.Show()
    End Sub

    ' A mouse click on a list row: MouseDown keeps its index, then the form's Click handler runs.
    Private Sub ClickRow(ByVal frm As Form, ByVal handler As String, ByVal list As ListView, ByVal id As Integer)
        For i As Integer = 0 To list.Items.Count - 1
            If list.Items(i).SubItems(1).Text = CStr(id) Then ObjFrm.indexcheck = i
        Next
        ObjFrm.selectindexchange = True
        frm.GetType().GetMethod(handler, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(frm, {list, EventArgs.Empty})
    End Sub

    ' A click on the filer's check box in a tree checks all its recipients and forms.
    Private Sub CheckAll(ByVal tree As TreeView)
        tree.Nodes(0).Checked = True
        ObjFrm.treenode = tree.Nodes(0)
        ObjFrm.checkontree_1099(tree)
    End Sub

    ' EFile > Transmittal 1099s: the filer's un-filed forms, all checked, into file (or, not created, no file).
    Private Function Efile1099s(ByVal idfil As Integer, ByVal file As String, Optional ByVal created As Boolean = True) As FormTransmitter
        ShowMain()
        main.Transmittal1099s.PerformClick()
        Dim frm As FormTransmitter = SolleRex.My.MyProject.Forms.FormTransmitter
        Assert.True(main.SplitFrm.Panel2.Controls.Contains(frm))
        frm.TranmitterOfTIN.Text = "41-0001234"
        frm.TCC.Text = "12A34"
        frm.TranmitterName.Text = "Sample Payer Inc"
        frm.CompanyNames.Text = "Sample Payer Inc"
        frm.CompanyState.Text = "IL"
        frm.TestFile.Checked = True
        ClickRow(frm, "lsvFiler_Click", frm.lsvFiler, idfil)
        CheckAll(frm.TreeView)
        ' the create button keeps the name after the last "\", which on Linux is the whole path
        DefineRecord.SNAME = file
        Assert.Equal(created, frm.EfileOne(file))
        Return frm
    End Function

    <Fact>
    Public Sub Transmittal1099sWritesOnePayerBlockPerFormTypeWithItsTotals()
        Dim dat As String = TestDb.Fresh()
        Dim idfil As Integer = SaveFiler()
        Dim ann As Integer = SaveRecipient("123-45-6789", "Ann", "Lee")
        Dim bob As Integer = SaveRecipient("234-56-7890", "Bob", "Ray")
        ' forms of the two types come interleaved in the tree: MISC, INT, MISC, INT
        Dim ids() As Integer = {
            AddForm("1099MISC", idfil, ann, "Rents", "1000.50", "NonemployeeCompensation", "200"),
            AddForm("1099INT", idfil, ann, "InterestIncomeNotIncludeInBox3", "50.25"),
            AddForm("1099MISC", idfil, bob, "Rents", "300", "FederalIncomeTaxWithheld", "12.34"),
            AddForm("1099INT", idfil, bob, "InterestIncomeNotIncludeInBox3", "10")}
        Dim file As String = Path.Combine(Path.GetDirectoryName(dat), "pub1220.txt")

        Efile1099s(idfil, file)

        Dim lines() As String = IO.File.ReadAllLines(file)
        Assert.Equal("TABBCABBCF", String.Concat(lines.Select(Function(l) l.Substring(0, 1))))
        Assert.All(lines, Sub(l) Assert.Equal(750, l.Length))
        ' a test file is marked in T; the payer is no combined federal/state filer
        Assert.Equal("T", lines(0).Substring(27, 1))
        Assert.Equal(" ", lines(1).Substring(5, 1))
        ' A records: type of return, then the amount codes of the payer's B records
        Assert.Equal("A 12345678ABCDE ", lines(1).Substring(25, 16))
        Assert.Equal("6 12345689      ", lines(5).Substring(25, 16))
        ' the typed amounts in their B fields (Rents = amount 1, box 7 = amount 7, box 4 = amount 4)
        Dim annMisc As String = lines.Take(4).Single(Function(l) l.StartsWith("B") And l.Substring(11, 9) = "123456789")
        Dim bobMisc As String = lines.Take(4).Single(Function(l) l.StartsWith("B") And l.Substring(11, 9) = "234567890")
        Assert.Equal("000000100050", annMisc.Substring(54, 12))
        Assert.Equal("000000020000", annMisc.Substring(54 + 6 * 12, 12))
        Assert.Equal("000000001234", bobMisc.Substring(54 + 3 * 12, 12))
        ' C: the number of B records and, per amount, the sum over them
        For Each c As Integer In {4, 8}
            Assert.Equal("00000002", lines(c).Substring(1, 8))
            For k As Integer = 0 To 15
                Dim sum As Long = CLng(lines(c - 2).Substring(54 + k * 12, 12)) + CLng(lines(c - 1).Substring(54 + k * 12, 12))
                Assert.Equal(sum, CLng(lines(c).Substring(15 + k * 18, 18)))
            Next
        Next
        Assert.Equal("000000000000130050", lines(4).Substring(15, 18))
        ' F: two A records, four payees; sequence numbers run 1..10
        Assert.Equal("00000002", lines(9).Substring(1, 8))
        Assert.Equal("00000004", lines(9).Substring(49, 8))
        For i As Integer = 0 To lines.Length - 1
            Assert.Equal((i + 1).ToString("00000000"), lines(i).Substring(499, 8))
        Next
        Assert.All(ids, Sub(id) Assert.Equal("pub1220.txt", Path.GetFileName(Efile(id))))

        ' a later file in the same session (one new form) counts only its own payees
        AddForm("1099MISC", idfil, ann, "Rents", "5")
        Dim file2 As String = Path.Combine(Path.GetDirectoryName(dat), "pub1220b.txt")
        Efile1099s(idfil, file2)
        lines = IO.File.ReadAllLines(file2)
        Assert.Equal("TABCF", String.Concat(lines.Select(Function(l) l.Substring(0, 1))))
        Assert.Equal("00000001", lines(0).Substring(295, 8))
        Assert.Equal("00000001", lines(4).Substring(49, 8))
    End Sub

    ' The create button saves the transmitter first: a test flag unchecked since is cleared in its row.
    <Fact>
    Public Sub AnUncheckedTestFileIsSavedAsAProductionTransmitter()
        TestDb.Fresh()
        Dim frm As FormTransmitter = SolleRex.My.MyProject.Forms.FormTransmitter
        frm.TranmitterOfTIN.Text = "41-0001234"
        For Each test As Boolean In {True, False}
            frm.TestFile.Checked = test
            frm.save_transmittal()
        Next
        Dim dt As New DataTable
        ObjFrm.FillDataDT(dt, "select TestFileIndicator from TransmitterT")
        Assert.Equal("", dt.Rows.Cast(Of DataRow).Single()(0).ToString())
    End Sub

    <Fact>
    Public Sub AnEmptyDescriptionDateOrIndicatorIsPaddedAndTheFieldsAfterItStayInPlace()
        Dim dat As String = TestDb.Fresh()
        Dim idfil As Integer = SaveFiler()
        Dim ann As Integer = SaveRecipient("123-45-6789", "Ann", "Lee")
        ' the descriptions as the entry screens save an empty box; no date of sale, no liability box checked
        AddForm("1098C", idfil, ann, "YYYY", "2010", "MM", "05", "DD", "17", "Yes", "X", "YYYYS", "", "MMS", "", "DDS", "", "DescribeTheGoodAndServices", "Tickets", "DoneeCertifies2", "")
        AddForm("1099C", idfil, ann, "YYYY", "2010", "MM", "06", "DD", "30", "Yes", "", "No", "", "AmountOfDebtCanceled", "75", "DebtDescription", "")
        Dim file As String = Path.Combine(Path.GetDirectoryName(dat), "pub1220.txt")

        Efile1099s(idfil, file)

        Dim lines() As String = IO.File.ReadAllLines(file)
        Assert.Equal("TABCABCF", String.Concat(lines.Select(Function(l) l.Substring(0, 1))))
        Assert.All(lines, Sub(l) Assert.Equal(750, l.Length))
        Assert.All(lines, Sub(l) Assert.DoesNotContain(vbNullChar, l))
        ' 1098-C: the vehicle description at 613-651, then the date of contribution and the donee indicator
        Assert.Equal(New String(" "c, 39) & "201005171", lines(2).Substring(612, 48))
        ' 1098-C: the empty date of sale at 723-730, then the goods and services
        Assert.Equal(New String(" "c, 8) & "         Tickets", lines(2).Substring(722, 24))
        ' 1099-C: the debt description at 556-594, then the blank personal liability indicator
        Assert.Equal(New String(" "c, 40), lines(5).Substring(555, 40))
    End Sub

    ' The share boxes take a decimal point; the record carries the whole shares, zero-filled to 8.
    <Fact>
    Public Sub AShareCountWithDecimalsIsWrittenAsItsWholeShares()
        Dim dat As String = TestDb.Fresh()
        Dim idfil As Integer = SaveFiler()
        Dim ann As Integer = SaveRecipient("123-45-6789", "Ann", "Lee")
        AddForm("1099B", idfil, ann, "NoOfSharesExchanged", "1234.5")
        AddForm("1099CAP", idfil, ann, "NoOfSharesExchanged", "1234.5")
        AddForm("3921", idfil, ann, "NoOfShare", "1234.25")
        AddForm("3922", idfil, ann, "NoOfShare", "1234.25")
        Dim file As String = Path.Combine(Path.GetDirectoryName(dat), "pub1220.txt")

        Efile1099s(idfil, file)

        Dim b() As String = IO.File.ReadAllLines(file).Where(Function(l) l.StartsWith("B")).ToArray()
        Assert.Equal(4, b.Length)
        ' 1099-B and 1099-CAP at 608-615, 3921 and 3922 at 563-570
        Assert.Equal(2, b.Count(Function(l) l.Substring(607, 8) = "00001234"))
        Assert.Equal(2, b.Count(Function(l) l.Substring(562, 8) = "00001234"))
    End Sub

    ' A box column holding NULL (the program itself stores " " or "") counts as an empty box.
    <Fact>
    Public Sub ABoxColumnHoldingNullIsReadAsAnEmptyBox()
        Dim dat As String = TestDb.Fresh()
        Dim idfil As Integer = SaveFiler()
        Dim ann As Integer = SaveRecipient("123-45-6789", "Ann", "Lee")
        AddForm("1098C", idfil, ann, "Yes", Nothing, "No", Nothing, "IfCheck", Nothing, "UnderTheLaw", Nothing)
        AddForm("1099B", idfil, ann, "TinNot", Nothing)
        AddForm("1099LTC", idfil, ann, "InsuredSocialSecurityNo", "123-45-6789", "PerDiem", "", "ReimbursedAmount", Nothing)
        Dim file As String = Path.Combine(Path.GetDirectoryName(dat), "pub1220.txt")

        Efile1099s(idfil, file)

        Dim lines() As String = IO.File.ReadAllLines(file)
        Assert.Equal("TABCABCABCF", String.Concat(lines.Select(Function(l) l.Substring(0, 1))))
        Assert.All(lines, Sub(l) Assert.Equal(750, l.Length))
        ' each B record's form part (from 544), by the type of return in its A record
        Dim part = Enumerable.Range(1, lines.Length - 1).Where(Function(i) lines(i).StartsWith("B")).ToDictionary(Function(i) lines(i - 1).Substring(25, 1), Function(i) lines(i).Substring(543))
        Assert.Equal("   ", part("X").Substring(116, 3)) ' 1098-C donee, intangible benefit and deduction cap boxes
        Assert.Equal(" ", part("B").Substring(0, 1)) ' 1099-B second TIN notice
        Assert.Equal(" ", part("T").Substring(3, 1)) ' 1099-LTC type of payment
    End Sub

    ' The 1098-T boxes as the entry screen saves them: "X" checked, "" unchecked.
    <Fact>
    Public Sub A1098TIndicatorIsSetOnlyForACheckedBox()
        Dim dat As String = TestDb.Fresh()
        Dim idfil As Integer = SaveFiler()
        Dim ann As Integer = SaveRecipient("123-45-6789", "Ann", "Lee")
        AddForm("1098T", idfil, ann, "CheckIfAtLeast", "X", "GraduateStudent", "", "CheckThisBox", "", "CheckIf", "X")
        Dim file As String = Path.Combine(Path.GetDirectoryName(dat), "pub1220.txt")

        Efile1099s(idfil, file)

        ' half-time, graduate, academic period and method indicators at 547-550
        Assert.Equal("1  1", IO.File.ReadAllLines(file).Single(Function(l) l.StartsWith("B")).Substring(546, 4))
    End Sub

    ' The 1099-LTC insured's SSN box takes the number as typed, with or without dashes, or empty.
    <Fact>
    Public Sub TheInsuredsSsnIsWrittenAsItsNineDigitsOrBlank()
        Dim dat As String = TestDb.Fresh()
        Dim idfil As Integer = SaveFiler()
        Dim ann As Integer = SaveRecipient("123-45-6789", "Ann", "Lee")
        For Each ssn As String In {"987-65-4321", "987654321", ""}
            AddForm("1099LTC", idfil, ann, "InsuredSocialSecurityNo", ssn)
        Next
        Dim file As String = Path.Combine(Path.GetDirectoryName(dat), "pub1220.txt")

        Efile1099s(idfil, file)

        Dim b() As String = IO.File.ReadAllLines(file).Where(Function(l) l.StartsWith("B")).ToArray()
        Assert.All(b, Sub(l) Assert.Equal(750, l.Length))
        ' the insured's SSN at 548-556
        Assert.Equal({"         ", "987654321", "987654321"}, b.Select(Function(l) l.Substring(547, 9)).OrderBy(Function(x) x))
    End Sub

    ' A W-2G saved without its date won and a 1099-SA without its distribution code keep their
    ' B records 750 wide.
    <Fact>
    Public Sub AnEmptyDateWonOrDistributionCodeIsPaddedToItsWidth()
        Dim dat As String = TestDb.Fresh()
        Dim idfil As Integer = SaveFiler()
        Dim ann As Integer = SaveRecipient("123-45-6789", "Ann", "Lee")
        AddForm("W2G", idfil, ann, "DateWon2", "", "DateWon1", "", "DateWon", "", "Transaction", "T1")
        AddForm("1099SA", idfil, ann, "DistributionCode", "")
        Dim file As String = Path.Combine(Path.GetDirectoryName(dat), "pub1220.txt")

        Efile1099s(idfil, file)

        Dim lines() As String = IO.File.ReadAllLines(file)
        Assert.Equal("TABCABCF", String.Concat(lines.Select(Function(l) l.Substring(0, 1))))
        Assert.All(lines, Sub(l) Assert.Equal(750, l.Length))
        ' W-2G: the blank date won at 548-555, then the transaction
        Assert.Single(lines, Function(l) l.StartsWith("B") AndAlso l.Substring(547, 10) = New String(" "c, 8) & "T1")
    End Sub

    ' A B record that can't be built (9 digits for the 8-digit share count) fails the job, not
    ' goes into the file short, and its form stays un-filed.
    <Fact>
    Public Sub ABRecordThatCannotBeBuiltFailsTheFileInsteadOfGoingInShort()
        Dim dat As String = TestDb.Fresh()
        Dim idfil As Integer = SaveFiler()
        Dim ann As Integer = SaveRecipient("123-45-6789", "Ann", "Lee")
        Dim idf As Integer = AddForm("1099B", idfil, ann, "NoOfSharesExchanged", "123456789")
        Dim file As String = Path.Combine(Path.GetDirectoryName(dat), "unbuilt.txt")

        Efile1099s(idfil, file, False)

        Assert.False(IO.File.Exists(file))
        Assert.Equal("", Efile(idf))
    End Sub

    ' The Excel import can store both an EIN and an SSN for a filer or a recipient.
    <Fact>
    Public Sub AFilerOrRecipientWithBothNumbersGetsOneTinAndTheRecordsStay750Wide()
        Dim dat As String = TestDb.Fresh()
        Dim idfil As Integer = SaveFiler()
        Dim ann As Integer = SaveRecipient("123-45-6789", "Ann", "Lee")
        Exec("update Filer set FilerSocialSecurityNumber = '987654321'")
        Exec("update Recipient set RecipientIdentificationNumber = '361234567'")
        AddForm("1099MISC", idfil, ann, "Rents", "10")
        Dim file As String = Path.Combine(Path.GetDirectoryName(dat), "pub1220.txt")

        Efile1099s(idfil, file)

        Dim lines() As String = IO.File.ReadAllLines(file)
        Assert.All(lines, Sub(l) Assert.Equal(750, l.Length))
        Assert.Equal("410001234", lines(1).Substring(11, 9))
        Assert.Equal("2123456789", lines(2).Substring(10, 10))
    End Sub

    <Fact>
    Public Sub TransmittalW2sWritesAnRwPerW2AndTheirTotals()
        Dim dat As String = TestDb.Fresh()
        Dim idfil As Integer = SaveFiler()
        Dim w1 As Integer = AddForm("W2", idfil, SaveRecipient("123-45-6789", "Ann", "Lee"), "WagesTipsOtherCompensation", "30000.10", "FederalIncometaxWithheld", "2500")
        Dim w2 As Integer = AddForm("W2", idfil, SaveRecipient("234-56-7890", "Bob", "Ray"), "WagesTipsOtherCompensation", "12000", "FederalIncometaxWithheld", "900.55")
        Exec("update Filer set State = 'IL'")                    ' a state: an RS per employee
        Exec("update Recipient set RecipientZipcodeExt = ''")      ' no ZIP extension
        Dim file As String = Path.Combine(Path.GetDirectoryName(dat), "efw2.txt")

        ShowMain()
        main.TransmittalW2s.PerformClick()
        Dim frm As FormTransmitter2 = SolleRex.My.MyProject.Forms.FormTransmitter2
        Assert.True(main.SplitFrm.Panel2.Controls.Contains(frm))
        frm.EmployerIdentificationNumber.Text = "41-0001234"
        frm.CompanyName1.Text = "Sample Payer Inc"
        frm.Telephone.Text = "(217) 555-1234"    ' as the box shows it after typing
        frm.Combo2.SelectedIndex = 0              ' preparer: Accounting Firm
        frm.RadioSelectEmployer.Checked = True
        frm.SinglePayer_Click()
        ClickRow(frm, "List1_Click", frm.List1, idfil)
        CheckAll(frm.TreeView)
        Assert.True(frm.EfileOne(file))

        Dim lines() As String = IO.File.ReadAllLines(file)
        Assert.Equal("RA RE RW RS RW RS RT RV RF", String.Join(" ", lines.Select(Function(l) l.Substring(0, 2))))
        Assert.All(lines, Sub(l) Assert.Equal(512, l.Length))
        Assert.Equal("2175551234     ", lines(0).Substring(422, 15))
        Assert.Equal("A", lines(0).Substring(499, 1))    ' RA preparer code; RE agent indicator 2
        Assert.Equal("2", lines(1).Substring(6, 1))
        Assert.Equal("410001234", lines(1).Substring(7, 9))
        Assert.Equal("Sample Payer Inc", lines(1).Substring(39, 57).Trim())
        ' RW wages 188-198 and federal tax 199-209; RT: their sums, 15 wide, at 10 and 25
        Dim ann As String = lines.Single(Function(l) l.StartsWith("RW123456789"))
        Dim bob As String = lines.Single(Function(l) l.StartsWith("RW234567890"))
        Assert.Equal("00003000010", ann.Substring(187, 11))
        Assert.Equal("00000090055", bob.Substring(198, 11))
        Assert.Equal("0000002", lines(6).Substring(2, 7))
        Assert.Equal("000000004200010", lines(6).Substring(9, 15))
        Assert.Equal("000000000340055", lines(6).Substring(24, 15))
        Assert.Equal("000000002", lines(8).Substring(7, 9))
        Assert.Equal("efw2.txt", Path.GetFileName(Efile(w1)))
        Assert.Equal("efw2.txt", Path.GetFileName(Efile(w2)))
    End Sub

    ' A table of several employees' W-2s, as "Select All" hands it to WRITE_RW: each employee's RW,
    ' RO and RS take the box 12, tips and state amounts from that employee's own row.
    <Fact>
    Public Sub EachEmployeeOfAMultiRowTableGetsItsOwnBox12TipsAndStateAmounts()
        Dim dat As String = TestDb.Fresh()
        Dim idfil As Integer = SaveFiler()
        AddForm("W2", idfil, SaveRecipient("123-45-6789", "Ann", "Lee"), "C12a", "D", "C12a1", "100", "AllocatedTips", "10", "StateWagesTips", "1000")
        AddForm("W2", idfil, SaveRecipient("234-56-7890", "Bob", "Ray"), "C12a", "D", "C12a1", "200", "AllocatedTips", "20", "StateWagesTips", "2000")
        Exec("update Filer set State = 'IL'")
        Dim dt As New DataTable
        ObjFrm.FillDataDT(dt, "select * from W2 where idfiler = " & idfil & " order by C12a1")
        Dim file As String = Path.Combine(Path.GetDirectoryName(dat), "efw2rows.txt")
        IO.File.Delete(file)                      ' the writer appends

        DefineRecord2.WRITE_RW(0, 2, dt, file)

        Dim lines() As String = IO.File.ReadAllLines(file)
        Assert.Equal("RW RO RS RW RO RS", String.Join(" ", lines.Select(Function(l) l.Substring(0, 2))))
        ' RW 287-297 401(k) deferrals, RO 12-22 allocated tips, RS 276-286 state taxable wages
        Assert.Equal({"00000010000", "00000020000"}, {lines(0).Substring(286, 11), lines(3).Substring(286, 11)})
        Assert.Equal({"00000001000", "00000002000"}, {lines(1).Substring(11, 11), lines(4).Substring(11, 11)})
        Assert.Equal({"00000100000", "00000200000"}, {lines(2).Substring(275, 11), lines(5).Substring(275, 11)})
    End Sub

    ' Box 11 is written with or without code G; a code G amount goes only to the 457(b) field.
    <Fact>
    Public Sub Box11IsWrittenWithoutCodeGAndCodeGIsCountedOnce()
        Dim dat As String = TestDb.Fresh()
        Dim idfil As Integer = SaveFiler()
        AddForm("W2", idfil, SaveRecipient("123-45-6789", "Ann", "Lee"), "NonqualifiedPlans", "300")
        AddForm("W2", idfil, SaveRecipient("234-56-7890", "Bob", "Ray"), "C12a", "G", "C12a1", "200", "NonqualifiedPlans", "")
        Dim dt As New DataTable
        ObjFrm.FillDataDT(dt, "select * from W2 where idfiler = " & idfil & " order by C12a")
        Dim file As String = Path.Combine(Path.GetDirectoryName(dat), "efw2box11.txt")
        IO.File.Delete(file)

        DefineRecord2.WRITE_RW(0, 2, dt, file)
        DefineRecord2.WRITE_RT(0, 2, file)

        Dim lines() As String = IO.File.ReadAllLines(file)
        Assert.Equal("RW RW RT", String.Join(" ", lines.Select(Function(l) l.Substring(0, 2))))
        ' RW 320-330 457(b) (code G), 353-363 nonqualified 457, 375-385 nonqualified not 457
        Assert.Equal({"00000000000", "00000030000", "00000000000"}, {lines(0).Substring(319, 11), lines(0).Substring(352, 11), lines(0).Substring(374, 11)})
        Assert.Equal({"00000020000", "00000000000", "00000000000"}, {lines(1).Substring(319, 11), lines(1).Substring(352, 11), lines(1).Substring(374, 11)})
        ' RT 190-204, 235-249 and 265-279: the same three totals
        Assert.Equal({"000000000020000", "000000000030000", "000000000000000"}, {lines(2).Substring(189, 15), lines(2).Substring(234, 15), lines(2).Substring(264, 15)})
    End Sub

    ' The RT totals box 12 code Q as combat pay only, not also as third-party income tax withheld.
    <Fact>
    Public Sub CombatPayIsTotalledOnlyAsCombatPay()
        Dim dat As String = TestDb.Fresh()
        AddForm("W2", SaveFiler(), SaveRecipient("123-45-6789", "Ann", "Lee"), "C12a", "Q", "C12a1", "500")
        Dim dt As New DataTable
        ObjFrm.FillDataDT(dt, "select * from W2")
        Dim file As String = Path.Combine(Path.GetDirectoryName(dat), "efw2combat.txt")
        IO.File.Delete(file)

        DefineRecord2.WRITE_RW(0, 1, dt, file)
        DefineRecord2.WRITE_RT(0, 1, file)

        ' RT 280-294 nontaxable combat pay, 325-339 income tax withheld by third-party payer
        Dim rt As String = IO.File.ReadAllLines(file).Single(Function(l) l.StartsWith("RT"))
        Assert.Equal({"000000000050000", "000000000000000"}, {rt.Substring(279, 15), rt.Substring(324, 15)})
    End Sub

    <Fact>
    Public Sub ClearingABatchUnmarksItsFormsForTheNextFile()
        Dim dat As String = TestDb.Fresh()
        Dim idfil As Integer = SaveFiler()
        Dim ann As Integer = SaveRecipient("123-45-6789", "Ann", "Lee")
        Dim misc As Integer = AddForm("1099MISC", idfil, ann, "Rents", "10")
        Dim w2 As Integer = AddForm("W2", idfil, ann, "WagesTipsOtherCompensation", "100")
        Exec("update re_forms set efile = 'w2.txt' where idform = ?", w2)
        Dim frm1099 As FormTransmitter = Efile1099s(idfil, Path.Combine(Path.GetDirectoryName(dat), "batch1.txt"))
        Assert.Equal(0, frm1099.TreeView.Nodes(0).Nodes.Count)

        main.SToolStripMenuItem.PerformClick()
        Dim frm As FormClearEfileStatus = SolleRex.My.MyProject.Forms.FormClearEfileStatus
        Assert.True(main.SplitFrm.Panel2.Controls.Contains(frm))
        ClickRow(frm, "ListPayer_Click", frm.ListPayer, idfil)
        Assert.Equal({"batch1.txt"}, frm.ListW2.Items.Cast(Of ListViewItem).Select(Function(i) Path.GetFileName(i.Text)).ToArray())
        frm.ListW2.Items(0).Checked = True
        frm.GetType().GetMethod("btClearEfile_Click", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(frm, {frm.btClearEfile, EventArgs.Empty})

        Assert.Equal("", Efile(misc))
        Assert.Equal("w2.txt", Efile(w2))
        ' the 1099 wizard offers the form again
        ClickRow(frm1099, "lsvFiler_Click", frm1099.lsvFiler, idfil)
        Assert.Equal(CStr(misc), frm1099.TreeView.Nodes(0).Nodes(0).Nodes(0).Name)
    End Sub

End Class
