' The entry forms 1099-G, 1099-H, 1099-R, 5498, 1097-BTC, 1098-C, 1098-E, 1099-B, 1099-C, 1099-Q,
' 1099-INT and 1099-SA: boxes typed into through their key handlers, saved through their Save
' button and read back the way the tree opens a form.
Imports System.Reflection

Public Class EntryFormTests

    Private Shared Sub Raise(ByVal ctl As Control, ByVal name As String, ByVal e As EventArgs)
        GetType(Control).GetMethod(name, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(ctl, New Object() {e})
    End Sub

    ''' <summary>Typing as a user does: focus in, each key through KeyPress (a key the handler turns into ChrW(0) or Handled is not inserted), focus out.</summary>
    Private Shared Sub TypeInto(ByVal tb As TextBox, ByVal keys As String)
        Raise(tb, "OnGotFocus", EventArgs.Empty)
        For Each c As Char In keys
            Dim e As New KeyPressEventArgs(c)
            Raise(tb, "OnKeyPress", e)
            If Not e.Handled AndAlso e.KeyChar <> ChrW(0) AndAlso tb.TextLength < tb.MaxLength Then tb.Text &= e.KeyChar
        Next
        Raise(tb, "OnLostFocus", EventArgs.Empty)
    End Sub

    Private Shared Sub Click(ByVal tb As TextBox)
        Raise(tb, "OnMouseUp", New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0))
    End Sub

    Private Shared Function Box(ByVal frm As Form, ByVal name As String) As TextBox
        Return CType(frm.Controls.Find(name, True)(0), TextBox)
    End Function

    ''' <summary>Opens the form as FormMain.ShowFormOnTree does: hosted in Panel2, then filled from the data file.</summary>
    Private Shared Function Open(ByVal code As String, ByVal idf As Integer, ByVal idfil As Integer, ByVal idrec As Integer) As Form
        Dim frm As Form = CType(Activator.CreateInstance(GetType(FormMain).Assembly.GetType("SolleRex.Frm" & code)), Form)
        ObjFrm.ShowForm(frm)
        ObjFrm.ShowInformationForm(frm, idf, idfil, idrec)
        Return frm
    End Function

    <Theory>
    <InlineData("1099G", "UnemploymentCompensation=12ab34.5>1234.50|StateOrLocalIncomeTaxRefundsCreditsOrOffsets=250>250.00|TaxableGrants=5,00>500.00|MarketGain=33.3>33.30|StateIncomeTaxWithheld=4o0>40.00|State=I2L>IL|StateIdentificationNo=IL-555>IL-555|TradeOrBusinessIncome=x>X|AccountNumber=G-1>G-1")>
    <InlineData("1099H", "Jan=1a00>100.00|Feb=200>200.00|Apr=4oo0>40.00|Aug=800>800.00|Dec=1200>1200.00")>
    <InlineData("1099R", "GrossDistribution=10k000>10000.00|LocalDistribution1=5>5.00|StateTaxWithheld=12.5>12.50|YourPercentageOfTotalDistribution=50>50.00|DistributionCode=7>7|DistributionCodes=x>X|TotalDistribution=x>X|Rothcontrib=2008>2008|StateNo=IL 123>IL 123|NameOfLocality1=Peoria>Peoria")>
    <InlineData("5498", "IraContributions=5o00>500.00|RothIraContributions=300>300.00|Repayment=1x00>100.00|RMDForThisYear=x>X|IRA=x>X|MM=1b2>12|Year=2009>2009|Code13c=PO>PO")>
    <InlineData("1097BTC", "StatedPrincipal=10o00>1000.00|AllowanceDateCredit4d=2.5>2.50|BondIssueMM=1a2>12|CUSIPNo=AB12>AB12|AnEntity=x>X")>
    <InlineData("1098C", "GrossProceeds=4k500>4500.00|ValueGoodAndServicesProvided=75>75.00|MakeModelAndYearVehicle=Ford T>Ford T|No=x>X")>
    <InlineData("1098E", "StudentLoanInterestReceivedByLender=6o00.5>600.50|OriginationFeesAndOrCapitalizedInterest=x>X")>
    <InlineData("1099B", "StockBonds=9z00>900.00|FederalIncomeTaxWithheld=90>90.00|CusipNo=CU5>CU5")>
    <InlineData("1099C", "AmountOfDebtCanceled=3p00>300.00|InterestIfIncludedInBox2=30>30.00|DebtDescription=Card>Card")>
    <InlineData("1099Q", "GrossDistribution=5q00>500.00|Earnings=50>50.00|Basis=450>450.00")>
    <InlineData("1099INT", "InterestIncomeNotIncludeInBox3=1o00>100.00|TaxExemptBondCuripNo=912#2CAB1>912#2CAB1")>
    <InlineData("1099SA", "GrossDistribution=12o0>120.00|MAMSA=a>X")>
    Public Sub TypedRecordIsSavedAndReadBack(ByVal code As String, ByVal boxes As String)
        TestDb.Fresh()
        Dim filer As New FrmFilerDataEntries
        filer.EIN_SSN.Text = "12-3456789"
        filer.FilerName.Text = "Acme Payments"
        Assert.False(ObjFrm.checkexitEMPLOYERORec("Filer", "123456789"))
        Assert.True(filer.InsertFiler())
        Dim idfil As Integer = ObjFrm.IDFile
        Dim recip As New FrmRecipientDataEntries
        recip.EIN_SSN.Text = "987-65-4321"
        recip.RecipientFirstName.Text = "Jane"
        recip.RecipientLastName.Text = "Public"
        Assert.True(recip.InsertRecipient())
        Dim idrec As Integer = ObjFrm.IDRecip
        ' as FormAddForm.AddForms adds a form to a recipient
        Dim idf As Integer = ObjFrm.new_idform()
        ObjFrm.InsertNewRe_Form(code, idfil, idrec, idf)
        ObjFrm.InsertNewForm(code, idfil, idrec, idf)

        Dim frm As Form = Open(code, idf, idfil, idrec)
        Assert.Equal("Jane Public", Box(frm, "RecipientName").Text)
        Dim wanted As New Dictionary(Of String, String)
        For Each entry As String In boxes.Split("|"c)
            Dim name As String = entry.Split("="c)(0)
            Dim typed As String = entry.Split("="c)(1).Split(">"c)(0)
            wanted(name) = entry.Split(">"c)(1)
            TypeInto(Box(frm, name), typed)
            Assert.Equal(wanted(name), Box(frm, name).Text)
        Next
        ' Void and Corrected exclude each other: the last one clicked keeps its X (Void's on a form without Corrected)
        Dim marked As String = "Void"
        Click(Box(frm, "Void"))
        Assert.Equal("X", Box(frm, "Void").Text)
        If frm.Controls.Find("Corrected", True).Length > 0 Then
            marked = "Corrected"
            Click(Box(frm, "Corrected"))
            Assert.Equal("", Box(frm, "Void").Text)
            Assert.Equal("X", Box(frm, "Corrected").Text)
        End If
        ObjFrm.treenode = New TreeNode(code)
        Using New MessageBoxAnswer(DialogResult.OK)
            Raise(frm.Controls.Find("Save", False)(0), "OnClick", EventArgs.Empty)
        End Using

        Dim again As Form = Open(code, idf, idfil, idrec)
        Assert.NotSame(frm, again)
        For Each name As String In wanted.Keys
            Assert.Equal(wanted(name), Box(again, name).Text)
        Next
        Assert.Equal("X", Box(again, marked).Text)
        If marked = "Corrected" Then Assert.Equal("", Box(again, "Void").Text)
    End Sub

    ''' <summary>Under Mono the box clicked next loses focus without having gained it when the warning of the box left takes the focus; a new W-2's " " boxes must take that, and a box left holding a lone "." too.</summary>
    <Fact>
    Public Sub NewW2BoxLosesFocusBeforeGainingIt()
        TestDb.Fresh()
        Dim filer As New FrmFilerDataEntries
        filer.EIN_SSN.Text = "41-0001234"
        filer.FilerName.Text = "Acme Widgets"
        Assert.False(ObjFrm.checkexitEMPLOYERORec("Filer", "410001234"))
        Assert.True(filer.InsertFiler())
        Dim recip As New FrmRecipientDataEntries
        recip.EIN_SSN.Text = "123-45-6789"
        Assert.True(recip.InsertRecipient())
        Dim idf As Integer = ObjFrm.new_idform()
        ObjFrm.InsertNewRe_Form("W2", ObjFrm.IDFile, ObjFrm.IDRecip, idf)
        ObjFrm.InsertNewForm("W2", ObjFrm.IDFile, ObjFrm.IDRecip, idf)
        Dim frm As Form = Open("W2", idf, ObjFrm.IDFile, ObjFrm.IDRecip)
        For Each name As String In {"WagesTipsOtherCompensation", "SocialSecurityWages", "SocialSecurityTips"}
            Assert.Equal(" ", Box(frm, name).Text)
            Raise(Box(frm, name), "OnLostFocus", EventArgs.Empty)
        Next
        TypeInto(Box(frm, "WagesTipsOtherCompensation"), "50000")
        Assert.Equal("50000.00", Box(frm, "SocialSecurityWages").Text)
        Assert.Equal("3100.00", Box(frm, "SocialSecurityTaxWithheld").Text)
        ' a lone point passes the key filter but is no amount: leaving the box rejects it
        For Each name As String In {"WagesTipsOtherCompensation", "SocialSecurityWages", "SocialSecurityTips", "FederalIncomeTaxWithheld"}
            Box(frm, name).Text = ""
            TypeInto(Box(frm, name), ".")
            Assert.Equal("", Box(frm, name).Text)
        Next
        Assert.Equal("3100.00", Box(frm, "SocialSecurityTaxWithheld").Text)
    End Sub

    ''' <summary>A form node opened, its Close pressed, opened again and closed again: the closed form must not stay in Panel2, where Mono selects it as the new one closes and FormMain dies.</summary>
    <Fact>
    Public Sub FormClosedAndOpenedAgainFromTheTreeCloses()
        TestDb.Fresh()
        Dim main As FormMain = SolleRex.My.MyProject.Forms.FormMain
        If Not main.Visible Then main.Show()
        ObjFrm.treenode = main.TreeView.Nodes.Add("1", "Jane", 2, 2).Nodes.Add("1", "1097BTC", 3, 3)
        For i As Integer = 1 To 2
            Raise(main.TreeView, "OnClick", EventArgs.Empty)
            Dim frm As Form = CType(main.SplitFrm.Panel2.Controls(main.SplitFrm.Panel2.Controls.Count - 1), Form)
            Raise(frm.Controls.Find("closeform", False)(0), "OnClick", EventArgs.Empty)
            Assert.True(frm.IsDisposed)
        Next
        Assert.False(main.IsDisposed)
    End Sub

    ''' <summary>A press on the tree below its last node, then on a node: the tree goes on taking presses.</summary>
    <Fact>
    Public Sub PressBelowTheLastTreeNodeKeepsTheTreeWorking()
        TestDb.Fresh()
        Dim main As FormMain = SolleRex.My.MyProject.Forms.FormMain
        If Not main.Visible Then main.Show()
        main.TreeView.Nodes.Clear()
        Dim welcome As TreeNode = main.TreeView.Nodes.Add("-1", "Welcome ! ", 0, 0)
        ObjFrm.treenode = welcome
        For Each y As Integer In {main.TreeView.ClientSize.Height - 5, welcome.Bounds.Y + 2}
            Dim e As New MouseEventArgs(MouseButtons.Left, 1, welcome.Bounds.X + 2, y, 0)
            Raise(main.TreeView, "OnMouseDown", e)
            Raise(main.TreeView, "OnClick", e)
        Next
        For Each tree As TreeView In {New FormTransmitter().TreeView, New FormTransmitter2().TreeView}    ' the e-file trees share the current node
            Raise(tree, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, 2, tree.Height - 5, 0))
        Next
        Assert.Same(welcome, ObjFrm.treenode)
    End Sub

    ''' <summary>8935T totals that cannot be worked out (here the data file cannot be opened) must tell the user, not fail in silence.</summary>
    <Fact>
    Public Sub Form8935TRecalculateFailureIsShown()
        Dim frm As New Frm8935T
        ObjFrm.conn = New DataAccessLayer.ConnectDatabase(Path.Combine(Path.GetTempPath(), "no-such-folder", "W21099s.dat"))
        Using answer As New MessageBoxAnswer(DialogResult.OK)
            frm.recalculate_Click(Nothing, Nothing)
            Assert.Single(answer.Shown)
        End Using
        TestDb.Fresh()
    End Sub

End Class
