' Backup, Restore, Compact and Repair, Roll forward through the program's own routines.
Imports System.Reflection

''' <summary>
''' Each test starts from TestDb.Fresh(), then builds filers, recipients and W2 forms with SQL
''' through ObjFrm.executesql and with the program's own form-insert routines, taking every id from
''' ObjFrm.new_idform. Rows() takes a sorted text snapshot of a table for one filer. The test runs a
''' utility, either by clicking the FormRestoredBackup buttons or by calling ObjFrm and FormMain
''' directly, and then compares a fresh snapshot with the one taken before. A MessageBoxAnswer is
''' open while each utility runs, so the message boxes it raises close by themselves.
''' </summary>
Public Class UtilitiesTests

    Private Function NewFiler(ByVal name As String) As Integer
        Dim id As Integer = ObjFrm.new_idform()
        ' The identification number is a fixed prefix plus the last digit of the id, so id 17
        ' gives '123456787'.
        Assert.True(ObjFrm.executesql("insert into Filer (IDFILER, FilerIdentificationNumber, FilerName, showfiler) values (" & id & ", '12345678" & (id Mod 10) & "', '" & name & "', '0')"))
        Return id
    End Function

    Private Function NewRecipient(ByVal idfil As Integer, ByVal ssn As String, ByVal name As String) As Integer
        Dim id As Integer = ObjFrm.new_idform()
        ' The SSN may be empty, as for the second recipient in the first test. The city is always
        ' 'Dover', so every row has a value in that column.
        Assert.True(ObjFrm.executesql("insert into Recipient (IDFILER, IDRECIPIENT, RecipientSocialSecurityNumber, RecipientName, RecipientCity) values (" & idfil & ", " & id & ", '" & ssn & "', '" & name & "', 'Dover')"))
        Return id
    End Function

    Private Function NewW2(ByVal idfil As Integer, ByVal idrec As Integer) As Integer
        Dim idf As Integer = ObjFrm.new_idform()
        ' The same order and shared id as AddRecipient in the printing tests: the RE_FORMS link
        ' first, then the W2 row that the update below fills.
        ObjFrm.InsertNewRe_Form("W2", idfil, idrec, idf)
        ObjFrm.InsertNewForm("W2", idfil, idrec, idf)
        Assert.True(ObjFrm.executesql("update W2 set WagesTipsOtherCompensation = '50000.00' where IDFORM = " & idf))
        Return idf
    End Function

    ''' <summary>
    ''' Every row of the table for the filer, each as its values joined, NULL shown as such. Values
    ''' are trimmed, as the backup writes a form's fields (FormRestoredBackup.backup_filer).
    ''' </summary>
    Private Function Rows(ByVal table As String, ByVal idfil As Integer) As List(Of String)
        Dim dt As New DataTable
        ObjFrm.FillDataDT(dt, "select * from " & table & " where IDFILER = " & idfil)
        ' Sorting makes the comparison independent of the order the database returns rows in.
        Return dt.Rows.Cast(Of DataRow)().Select(Function(r) String.Join("|", r.ItemArray.Select(Function(v) If(IsDBNull(v), "NULL", v.ToString().Trim())))).OrderBy(Function(x) x).ToList()
    End Function

    Private Function Folder(ByVal name As String) As String
        Dim dir As String = Path.Combine(Path.GetDirectoryName(ObjFrm.stringpath), name)
        If Directory.Exists(dir) Then
            For Each f As String In Directory.GetFiles(dir)
                ' Directory.Delete fails on read-only files, so their attributes are reset before
                ' the old folder is removed.
                File.SetAttributes(f, FileAttributes.Normal)
            Next
            Directory.Delete(dir, True)
        End If
        Directory.CreateDirectory(dir)
        Return dir
    End Function

    ' Utilities > Backup Database on dir: the named filers ticked, then the Backup button.
    Private Sub BackUp(ByVal dir As String, ByVal ParamArray filers() As String)
        Dim backup As New FormRestoredBackup
        backup.Show()
        ' The folder is set before the list is filled, so the list is built for that folder.
        backup.DirDrive.Path = dir
        backup.ShowListBackup()
        For Each item As ListViewItem In backup.Listfiler.Items
            ' Contains here is an exact match on the whole item text, so naming "Acme" leaves
            ' "Acme Payroll" unticked.
            item.Checked = filers.Contains(item.Text)
        Next
        ' The answerer must exist before the click, because the click's message boxes run modal
        ' loops that the timer ticks inside.
        Using New MessageBoxAnswer(DialogResult.OK)
            backup.bt_Backup.PerformClick()
        End Using
        backup.Close()
    End Sub

    ' Utilities > Restore Database in a new dialog, as after a new start (no backup ran in it): the
    ' backups in dir listed, the named filers ticked, then the Restore button.
    Private Sub Restore(ByVal dir As String, ByVal ParamArray filers() As String)
        Dim restore As New FormRestoredBackup
        restore.Show()
        restore.DirDrive.Path = dir
        ' Lists the backups found in dir, the way a new dialog does when no backup has run in it.
        restore.output_ListRestore()
        For Each item As ListViewItem In restore.Listfiler.Items
            item.Checked = filers.Contains(item.Text)
        Next
        Using New MessageBoxAnswer(DialogResult.OK)
            restore.bt_restore.PerformClick()
        End Using
        restore.Close()
    End Sub

    <Fact>
    Public Sub BackedUpFilerComesBackWholeAfterDelete()
        TestDb.Fresh()
        Dim idfil As Integer = NewFiler("Acme Payroll")
        Dim idrec As Integer = NewRecipient(idfil, "123456789", "Ann Lee")
        NewRecipient(idfil, "", "Evergreen Farms")
        NewW2(idfil, idrec)
        Dim tables() As String = {"Filer", "Recipient", "RE_FORMS", "W2"}
        Dim before = tables.Select(Function(t) Rows(t, idfil)).ToList()
        Dim dir As String = Folder("backup")

        BackUp(dir, "Acme Payroll")
        ' The backup file takes the filer's name with the .eas extension.
        Assert.True(File.Exists(Path.Combine(dir, "Acme Payroll.eas")))

        ObjFrm.DeleteFiler(idfil)
        ' DeleteFiler also removes the filer's recipients, so the restore has to bring them back.
        Assert.Empty(Rows("Recipient", idfil))

        Restore(dir, "Acme Payroll")

        For i As Integer = 0 To tables.Length - 1
            Assert.Equal(before(i), Rows(tables(i), idfil))
        Next
    End Sub

    <Fact>
    Public Sub RestoreTakesTheFilersOwnFileNotOneWhoseNameHoldsIt()
        TestDb.Fresh()
        Dim acme As Integer = NewFiler("Acme")
        NewRecipient(acme, "123456789", "Ann Lee")
        Dim payroll As Integer = NewFiler("Acme Payroll")
        NewRecipient(payroll, "223456789", "Bob Lee")
        Dim before = Rows("Recipient", acme)
        Dim dir As String = Folder("backup")
        ' "Acme" is the start of "Acme Payroll", so a lookup by name prefix would pick the wrong
        ' file.
        BackUp(dir, "Acme", "Acme Payroll")
        ObjFrm.DeleteFiler(acme)
        ObjFrm.DeleteFiler(payroll)

        Restore(dir, "Acme")
        Assert.Equal(before, Rows("Recipient", acme))
        ' Only the ticked filer comes back; the other backup stays unused.
        Assert.Empty(Rows("Recipient", payroll))
    End Sub

    <Fact>
    Public Sub RestoreTakesTheFileTheClientWasListedFrom()
        TestDb.Fresh()
        Dim acme As Integer = NewFiler("Acme")
        NewRecipient(acme, "123456789", "Ann Lee")
        Dim before = Rows("Recipient", acme)
        Dim dir As String = Folder("backup")
        BackUp(dir, "Acme")
        ' The user keeps the backup under a name of his own.
        File.Move(Path.Combine(dir, "Acme.eas"), Path.Combine(dir, "Acme 2023.eas"))
        ObjFrm.DeleteFiler(acme)

        ' The renamed file still restores Acme, so the file is taken from the listing, not from
        ' the filer's name.
        Restore(dir, "Acme")
        Assert.Equal(before, Rows("Recipient", acme))
    End Sub

    <Fact>
    Public Sub CompactLeavesTheSameRows()
        Dim fresh As String = TestDb.Fresh()
        ' CompactRepair works on the data file beside the program.
        Dim dat As String = Path.Combine(Application.StartupPath, "W21099s.dat")
        Dim saved As String = dat & ".saved"
        ' Any existing data file beside the program is saved here and put back in Finally.
        If File.Exists(dat) Then File.Copy(dat, saved, True)
        Try
            File.Copy(fresh, dat, True)
            ObjFrm.conn = New DataAccessLayer.ConnectDatabase(dat)
            Dim idfil As Integer = NewFiler("Acme Payroll")
            NewW2(idfil, NewRecipient(idfil, "123456789", "Ann Lee"))
            Dim before = {"Filer", "Recipient", "RE_FORMS", "W2"}.Select(Function(t) Rows(t, idfil)).ToList()
            ' Rows added and deleted again leave free space for the compaction to take out.
            For i As Integer = 1 To 300
                ' 300 rows with 200-character names under the id idfil + 1, all deleted below,
                ' leave free space in the file.
                NewRecipient(idfil + 1, "999999999", New String("x"c, 200))
            Next
            Assert.True(ObjFrm.executesql("delete from Recipient where IDFILER = " & (idfil + 1)))
            Dim size As Long = New FileInfo(dat).Length

            Using New MessageBoxAnswer(DialogResult.OK)
                ObjFrm.CompactRepair()
            End Using

            ' The file must shrink, and the snapshots below show that no data was lost.
            Assert.True(New FileInfo(dat).Length < size)
            Assert.Equal(before, {"Filer", "Recipient", "RE_FORMS", "W2"}.Select(Function(t) Rows(t, idfil)).ToList())
            Assert.False(File.Exists(Path.Combine(Application.StartupPath, "temp.dat")))
            Assert.False(File.Exists(Path.Combine(Application.StartupPath, "W21099s1.dat")))
        Finally
            If File.Exists(saved) Then File.Copy(saved, dat, True) : File.Delete(saved) Else File.Delete(dat)
            ' The connection still points at the file beside the program, so a new temp file is
            ' made and the connection pointed back at it.
            TestDb.Fresh()
        End Try
    End Sub

    <Fact>
    Public Sub RollForwardCopiesFilersAndRecipientsButNoForms()
        Dim last As String = TestDb.Fresh()
        Dim idfil As Integer = NewFiler("Beta Corp")
        NewW2(idfil, NewRecipient(idfil, "345678912", "Dana Fox"))
        NewRecipient(idfil, "456789123", "Eli Gray")
        Dim filer = Rows("Filer", idfil), recipients = Rows("Recipient", idfil)
        Dim lastYear As String = Path.Combine(Path.GetDirectoryName(last), "lastyear.dat")
        ' Fresh deletes and recreates only W21099s.dat, so this copy in the same folder survives
        ' as last year's file.
        File.Copy(last, lastYear, True)

        TestDb.Fresh()
        Dim main As FormMain = SolleRex.My.MyProject.Forms.FormMain
        ' 3 is one filer plus its two recipients. The W2 and its RE_FORMS row are not counted, and
        ' the asserts below show they stay empty.
        Assert.Equal(3, main.RollForward(lastYear))
        Assert.Equal(filer, Rows("Filer", idfil))
        Assert.Equal(recipients, Rows("Recipient", idfil))
        Assert.Empty(Rows("RE_FORMS", idfil))
        Assert.Empty(Rows("W2", idfil))
        ' What is already there is not copied again.
        Assert.Equal(0, main.RollForward(lastYear))
    End Sub

End Class
