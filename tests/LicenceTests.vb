' Login, user accounts and the trial licence, through the Setup menu, FormLogin, FormRegister and
' the print and e-file gates.
Imports System.Reflection
Imports iTextSharp.text.pdf

''' <summary>
''' Every test here drives FormMain and the ObjFrm state through one default instance, and all but
''' the watermark test start from a fresh data file, so LoginSucceeded is set at the top of each
''' account test instead of being inherited.
''' </summary>
Public Class LicenceTests

    ''' <summary>
    ''' The My.Forms default FormMain, so ShowMain only shows it when hidden and every test drives
    ''' the same window.
    ''' </summary>
    Private ReadOnly main As FormMain = SolleRex.My.MyProject.Forms.FormMain
    ''' <summary>
    ''' The default FormRegister, FormLogin and FormListPayer here are the instances FormMain hosts,
    ''' so Panel2.Controls.Contains checks what a menu click put on screen.
    ''' </summary>
    Private ReadOnly Forms As SolleRex.My.MyProject.MyForms = SolleRex.My.MyProject.Forms

    Private Sub ShowMain()
        If Not main.Visible Then main.Show()
    End Sub

    ''' <summary>Runs a click, answering each message box as a user would; returns the messages shown.</summary>
    Private Shared Function Messages(ByVal click As Action) As List(Of String)
        Dim shown As New List(Of String)
        ' The message box form keeps its text in this private field; with it the list holds the
        ' message itself, and any other modal form is recorded by its title.
        Dim text As FieldInfo = GetType(Form).Assembly.GetType("System.Windows.Forms.MessageBox+MessageBoxForm").GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic)
        ' The timer fires on the UI thread while the click's modal loop runs, so every 100 ms each
        ' dialog then open is recorded and closed.
        Dim t As New Timer With {.Interval = 100}
        AddHandler t.Tick, Sub()
                               ' ToList copies OpenForms first, because closing a form changes
                               ' that collection during the loop.
                               For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                                   ' FormMain and the forms hosted in Panel2 are not modal, so
                                   ' only dialogs opened by the click are recorded.
                                   If f.Modal Then
                                       shown.Add(If(text.DeclaringType.IsInstanceOfType(f), CStr(text.GetValue(f)), f.Text))
                                       f.Close()
                                   End If
                               Next
                           End Sub
        t.Start()
        Try
            click()
        Finally
            t.Stop()
        End Try
        Return shown
    End Function

    ''' <summary>Setup > Create User Account, then the account typed in and OK pressed.</summary>
    Private Function CreateAccount(ByVal user As String, ByVal pass As String) As List(Of String)
        ShowMain()
        Dim shown As List(Of String) = Messages(Sub() main.CreateUserAcountToolStripMenuItem.PerformClick())
        ' When the menu refuses, FormRegister is not hosted and only the refusal is returned,
        ' which is why the intruder case expects exactly one message and no new row.
        If Not main.SplitFrm.Panel2.Controls.Contains(Forms.FormRegister) Then Return shown
        Forms.FormRegister.UserName.Text = user
        Forms.FormRegister.Password.Text = pass
        Forms.FormRegister.Repassword.Text = pass
        shown.AddRange(Messages(Sub() Forms.FormRegister.ok.PerformClick()))
        Return shown
    End Function

    Private Shared Function Accounts() As String
        Dim dt As New DataTable
        ObjFrm.FillDataDT(dt, "select * from Login")
        ' One "UserName|Password|SuperKey" entry per Login row, joined by spaces: after admin and
        ' bob it reads "admin|secret|Yes bob|pw1|No".
        Return String.Join(" ", dt.Rows.Cast(Of DataRow).Select(Function(r) r("UserName") & "|" & r("Password") & "|" & r("SuperKey")))
    End Function

    Private Shared Function SaveFiler(ByVal ein As String) As Integer
        Dim f As New FrmFilerDataEntries
        f.EIN_SSN.Text = ein
        f.FilerName.Text = "Acme Payroll"
        ' The stored number has no dash, so "12-3456789" is looked up as "123456789" and must not
        ' exist before the insert.
        Assert.False(ObjFrm.checkexitEMPLOYERORec("Filer", Replace(ein, "-", "")))
        Assert.True(f.InsertFiler())
        Return ObjFrm.IDFile
    End Function

    <Fact>
    Public Sub AccountsAreCreatedThroughFormRegisterOnlyBeforeTheFirstOrAfterLogin()
        TestDb.Fresh()
        ' With no account yet, the first one is accepted even though nobody is signed in.
        ObjFrm.LoginSucceeded = False
        Assert.Contains("Registration is Ok. Please remember your login info to access the software later.", CreateAccount("admin", "secret"))
        Assert.Equal("admin|secret|Yes", Accounts())

        ' with an account and nobody signed in (the login screen), the menu refuses
        Assert.Equal({"Please login first"}, CreateAccount("intruder", "x"))
        Assert.Equal("admin|secret|Yes", Accounts())

        ' Signed in is set directly rather than through FormLogin.
        ObjFrm.LoginSucceeded = True
        Assert.Contains("Create Account is sucessfully!", CreateAccount("bob", "pw1"))
        Assert.Equal("admin|secret|Yes bob|pw1|No", Accounts())
    End Sub

    <Fact>
    Public Sub LoginAdmitsTheRightPasswordOnly()
        TestDb.Fresh()
        ObjFrm.LoginSucceeded = False
        CreateAccount("admin", "secret")
        main.LoginToolStripMenuItem.PerformClick()
        Dim login As FormLogin = Forms.FormLogin
        Assert.True(main.SplitFrm.Panel2.Controls.Contains(login))
        Assert.False(main.FileToolStripMenuItem.Enabled)

        login.UserName.Text = "admin"
        ' "Secret1" differs from the stored "secret" in case and a trailing digit.
        login.Password.Text = "Secret1"
        Assert.Equal({"User Name or Password is not correct"}, Messages(Sub() login.ok.PerformClick()))
        Assert.False(ObjFrm.LoginSucceeded)
        Assert.False(main.FileToolStripMenuItem.Enabled)
        Assert.True(main.SplitFrm.Panel2.Controls.Contains(login))

        login.Password.Text = "secret"
        Assert.Empty(Messages(Sub() login.ok.PerformClick()))
        Assert.True(ObjFrm.LoginSucceeded)
        Assert.Equal("admin", ObjFrm.SUser)
        Assert.True(main.FileToolStripMenuItem.Enabled)
        Assert.True(main.ToolEasy.Enabled)
        Assert.True(main.SplitFrm.Panel2.Controls.Contains(Forms.FormListPayer))
    End Sub

    <Fact>
    Public Sub PasswordChangesOnlyWithTheOldOne()
        TestDb.Fresh()
        ObjFrm.LoginSucceeded = False
        CreateAccount("admin", "secret")
        Assert.False(main.ChangePassword("admin", "wrong", "new1"))
        Assert.Equal("admin|secret|Yes", Accounts())
        ' The change succeeds only with the right old password; checkLogin then admits the new one
        ' and refuses the old.
        Assert.True(main.ChangePassword("admin", "secret", "new1"))
        Assert.Equal("admin|new1|Yes", Accounts())
        Assert.True(Forms.FormLogin.checkLogin("admin", "new1"))
        Assert.False(Forms.FormLogin.checkLogin("admin", "secret"))
    End Sub

    ' Both starts leave the copy a trial: a PDF made for a print or preview carries the watermark.
    <Theory>
    <InlineData("startup")>
    <InlineData("startup_First")>
    Public Sub EveryStartLeavesTheTrialWatermarkOnPrints(ByVal start As String)
        Dim target As String = Path.Combine(Application.StartupPath, "PDF")
        Directory.CreateDirectory(target)
        ' The W3_CA template is copied from the test output next to the program, into the PDF
        ' folder under StartupPath.
        File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "PDF", "W3_CA.pdf"), Path.Combine(target, "W3_CA.pdf"), True)
        Directory.SetCurrentDirectory(Application.StartupPath)
        PrintFrm.CreateFolderifNone()
        PrintFrm.DeleteFileInFolder()
        ObjFrm.frmRe.lbInfo.Text = ""

        ' CallByName calls startup or startup_First by name, so one body covers both starts.
        CallByName(ObjFrm.frmRe, start, CallType.Method)
        PrintFrm.NewSimplePDF("W3_CA")
        ' pdfStam is closed so the output file is complete before PdfReader opens it.
        PrintFrm.pdfStam.Close()

        Dim reader As New PdfReader(Path.Combine(Application.StartupPath, "Databases", "W3_CA.pdf"))
        ' Page content is read as code page 1252; the watermark appears in it as a PDF string
        ' literal, so "(" and ")" wrap the text.
        Assert.Contains("(" & ObjFrm.watermarkText & ")", System.Text.Encoding.GetEncoding(1252).GetString(reader.GetPageContent(1)))
        reader.Close()
    End Sub

    ' Create Efile on the 1099 and W-2 transmitter screens: a filer outside the sample data (TIN
    ' 41000...) is refused while the copy is a trial; the sample data goes on.
    <Theory>
    <InlineData("FormTransmitter", "btnCreateEfileFile_Click")>
    <InlineData("FormTransmitter2", "btCreateEfile_Click")>
    Public Sub EfileRefusesAFilerOutsideTheSampleData(ByVal screen As String, ByVal handler As String)
        TestDb.Fresh()
        ShowMain()
        ObjFrm.frmRe.startup()
        ' The screen is the My.Forms property of that name, and its handler is private, so both
        ' are found by reflection.
        Dim frm As Form = CType(GetType(SolleRex.My.MyProject.MyForms).GetProperty(screen).GetValue(Forms), Form)
        Dim click As MethodInfo = frm.GetType().GetMethod(handler, BindingFlags.Instance Or BindingFlags.NonPublic)
        ' Only FormTransmitter is given a TCC, so the single message expected below is the DEMO
        ' refusal.
        If screen = "FormTransmitter" Then Forms.FormTransmitter.TCC.Text = "12A34"

        SaveFiler("12-3456789")
        Dim shown As List(Of String) = Messages(Sub() click.Invoke(frm, {frm, EventArgs.Empty}))
        Assert.Single(shown)
        Assert.StartsWith("Sorry! The DEMO version does NOT allow you to efile your own", shown(0))

        SaveFiler("41-0001234")
        ' The second filer, with a 41000 number, is now current; other messages may still appear,
        ' but none may mention DEMO.
        Assert.DoesNotContain(Messages(Sub() click.Invoke(frm, {frm, EventArgs.Empty})), Function(m) m.Contains("DEMO"))
    End Sub

End Class
