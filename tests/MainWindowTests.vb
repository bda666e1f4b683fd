' The main window's jobs through its own menus and toolbar: a new filer, a recipient, forms added
' with FormAddForm, a form deleted, Find Recipient, the W3 and 1096 totals, and the menu shortcuts
' beside an entry box's copy and cut.

Public Class MainWindowTests

    ''' <summary>
    ''' The same default FormMain for every test; each one starts from TestDb.Fresh and shows the
    ''' window if hidden.
    ''' </summary>
    Private ReadOnly main As FormMain = SolleRex.My.MyProject.Forms.FormMain

    ''' <summary>
    ''' Runs a click, answering each dialog it opens as a user would: a dialog of the program is
    ''' handed to <paramref name="onDialog"/>; a message or input box gets <paramref name="typed"/> in
    ''' its text box and its Yes or OK button pressed.
    ''' </summary>
    Private Shared Sub Answering(ByVal click As Action, Optional ByVal typed As String = "", Optional ByVal onDialog As Action(Of Form) = Nothing)
        Dim t As New Timer With {.Interval = 100}
        AddHandler t.Tick, Sub()
                               For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                                   If Not f.Modal Then Continue For
                                   ' The timer is stopped while a dialog is answered, because
                                   ' onDialog or a button press can open another modal loop that
                                   ' would fire Tick again; it is restarted afterwards.
                                   t.Stop()
                                   ' FormAddForm and other program dialogs go to onDialog only
                                   ' when one is given; message and input boxes from outside the
                                   ' program's assembly get the generic answer.
                                   If onDialog IsNot Nothing AndAlso f.GetType.Assembly Is GetType(FormMain).Assembly Then
                                       onDialog(f)
                                   Else
                                       ' Only text boxes placed directly on the dialog are filled,
                                       ' which is where an input box keeps its entry box.
                                       For Each tb As TextBox In f.Controls.OfType(Of TextBox)()
                                           tb.Text = typed
                                       Next
                                       ' Buttons are ranked Yes, then OK, then the rest, with "&"
                                       ' removed so mnemonics still match; a Yes/No box therefore
                                       ' gets Yes.
                                       Dim ok As Button = f.Controls.OfType(Of Button)().OrderBy(Function(b) If(b.Text.Replace("&", "") = "Yes", 0, If(b.Text.Replace("&", "") = "OK", 1, 2))).First()
                                       ok.PerformClick()
                                   End If
                                   t.Start()
                               Next
                           End Sub
        t.Start()
        Try
            click()
        Finally
            t.Stop()
        End Try
    End Sub

    Private Function Hosted() As Form
        ' Controls(0) of Panel2 is taken as the form FormMain is showing now.
        Return CType(main.SplitFrm.Panel2.Controls(0), Form)
    End Function

    Private Shared Function Box(ByVal frm As Form, ByVal name As String) As TextBox
        Return CType(frm.Controls.Find(name, True)(0), TextBox)
    End Function

    Private Shared Function Rows(ByVal sql As String) As DataTable
        Dim dt As New DataTable
        ObjFrm.FillDataDT(dt, sql)
        Return dt
    End Function

    ''' <summary>File > New Filer, the number and name typed, Save.</summary>
    Private Sub NewFiler()
        ' Each call starts from an empty data file, so the filer saved here is the only one.
        TestDb.Fresh()
        If Not main.Visible Then main.Show()
        main.NewFilerToolStrip.PerformClick()
        Box(Hosted(), "EIN_SSN").Text = "12-3456789"
        Box(Hosted(), "FilerName").Text = "Acme Payroll"
        Box(Hosted(), "FilerTelephone").Text = "(703) 555-1234"    ' as the box shows it after typing
        Answering(Sub() main.SaveToolStrip.PerformClick())
    End Sub

    ''' <summary>Add Recipient, the number and name typed, Save.</summary>
    Private Function AddRecipient(ByVal ssn As String, ByVal first As String) As TreeNode
        main.AddRecipientToolStrip.PerformClick()
        ' The node is taken before Save; the recipient test checks that this same node then
        ' carries the SSN as text and the new IDRECIPIENT as name.
        Dim node As TreeNode = ObjFrm.treenode
        Box(Hosted(), "EIN_SSN").Text = ssn
        Box(Hosted(), "RecipientFirstName").Text = first
        Box(Hosted(), "RecipientLastName").Text = "Public"
        Box(Hosted(), "RecipientFax").Text = "(703) 555-9876"
        Answering(Sub() main.SaveToolStrip.PerformClick())
        Return node
    End Function

    ''' <summary>Add Form(s) on the selected recipient, the form's box ticked in FormAddForm, Add.</summary>
    Private Sub AddForm(ByVal box As String)
        Answering(Sub() main.AddFormToolStrip.PerformClick(),
                  onDialog:=Sub(f)
                                ' The check box is found by name anywhere in FormAddForm, e.g.
                                ' "Form1099MISC" adds a 1099MISC form to the selected recipient.
                                CType(f.Controls.Find(box, True)(0), CheckBox).Checked = True
                                CType(f.Controls.Find("AddForm", True)(0), Button).PerformClick()
                            End Sub)
    End Sub

    <Fact>
    Public Sub NewFilerIsSavedAndShownInTheTree()
        NewFiler()
        Dim filer As DataTable = Rows("select IDFILER, FilerName, FilerTelephone from Filer")
        Assert.Equal(1, filer.Rows.Count)
        Assert.Equal("7035551234", filer.Rows(0)("FilerTelephone").ToString)    ' stored as an update stores it
        ' The new filer is the second top-level node, named by its IDFILER.
        Assert.Equal("Acme Payroll", main.TreeView.Nodes(1).Text)
        Assert.Equal(filer.Rows(0)("IDFILER").ToString, main.TreeView.Nodes(1).Name)
        Assert.True(main.AddRecipientToolStrip.Enabled)
    End Sub

    <Fact>
    Public Sub RecipientIsAddedUnderTheFiler()
        NewFiler()
        Dim node As TreeNode = AddRecipient("987-65-4321", "Jane")
        Dim recip As DataTable = Rows("select IDRECIPIENT, IDFILER, RecipientFax from Recipient")
        Assert.Equal(1, recip.Rows.Count)
        Assert.Equal("7035559876", recip.Rows(0)("RecipientFax").ToString)
        Assert.Equal(main.TreeView.Nodes(1).Name, recip.Rows(0)("IDFILER").ToString)
        Assert.Same(main.TreeView.Nodes(1), node.Parent)
        Assert.Equal("987-65-4321", node.Text)
        Assert.Equal(recip.Rows(0)("IDRECIPIENT").ToString, node.Name)
        Assert.True(main.AddFormToolStrip.Enabled)
    End Sub

    <Fact>
    Public Sub FormAddedThroughFormAddFormHasItsRowAndNode()
        NewFiler()
        Dim recip As TreeNode = AddRecipient("987-65-4321", "Jane")
        AddForm("Form1099MISC")
        ' RE_FORMS links each form id to its code and recipient; the form's own table gets a row
        ' with the same IDFORM, and the recipient's child node is named by it.
        Dim link As DataTable = Rows("select IDFORM, codeform, IDRecipient from RE_FORMS")
        Assert.Equal(1, link.Rows.Count)
        Assert.Equal("1099MISC", link.Rows(0)("codeform").ToString)
        Assert.Equal(recip.Name, link.Rows(0)("IDRecipient").ToString)
        Assert.Equal(1, Rows("select * from 1099MISC where IDFORM = " & link.Rows(0)("IDFORM").ToString).Rows.Count)
        Assert.Equal({"1099MISC"}, recip.Nodes.Cast(Of TreeNode).Select(Function(n) n.Text))
        Assert.Equal(link.Rows(0)("IDFORM").ToString, recip.Nodes(0).Name)
    End Sub

    <Fact>
    Public Sub DeletedFormLeavesTheDataAndTheTree()
        NewFiler()
        Dim recip As TreeNode = AddRecipient("987-65-4321", "Jane")
        AddForm("Form1099MISC")
        AddForm("FormW2")
        Dim misc As TreeNode = recip.Nodes.Cast(Of TreeNode).First(Function(n) n.Text = "1099MISC")
        ObjFrm.treenode = misc
        Answering(Sub() main.DeleteToolStrip.PerformClick())
        ' Only the selected form goes: its data row and its RE_FORMS link, while the W2 stays and
        ' the recipient becomes the current node.
        Assert.Equal({"W2"}, recip.Nodes.Cast(Of TreeNode).Select(Function(n) n.Text))
        Assert.Equal(0, Rows("select * from 1099MISC").Rows.Count)
        Assert.Equal({"W2"}, Rows("select codeform from RE_FORMS").Rows.Cast(Of DataRow).Select(Function(r) r(0).ToString))
        Assert.Same(recip, ObjFrm.treenode)
    End Sub

    <Fact>
    Public Sub DeletedFormLowersThe1096Totals()
        NewFiler()
        Dim recip As TreeNode = AddRecipient("987-65-4321", "Jane")
        AddForm("Form1099MISC")
        AddForm("Form1099MISC")
        Dim gone As TreeNode = recip.Nodes(0)
        ' Both forms are set non-void so both count toward 1096: the deleted one holds 200 + 100
        ' and 10 withheld, the other 50, giving the 350 and 10 stored below.
        ObjFrm.executesql("update [1099MISC] set Void = '', Rents = '200', Royalties = '100', FederalIncomeTaxWithheld = '10' where IDFORM = " & gone.Name)
        ObjFrm.executesql("update [1099MISC] set Void = '', Rents = '50' where IDFORM = " & recip.Nodes(1).Name)
        ObjFrm.executesql("update [1096] set TotalAmounReportedWithThisForm1096 = '350', FederalIncomeTaxWithheld = '10'")
        ObjFrm.treenode = gone
        Answering(Sub() main.DeleteToolStrip.PerformClick())
        Dim stored As DataTable = Rows("select TotalAmounReportedWithThisForm1096, FederalIncomeTaxWithheld, C1099MISC from [1096]")
        ' Deleting subtracts the gone form's 300 and 10: 350 - 300 = 50, 10 - 10 = 0, and one
        ' 1099MISC remains counted.
        Assert.Equal({"50", "0", "1"}, stored.Rows(0).ItemArray.Select(Function(v) v.ToString))
    End Sub

    <Fact>
    Public Sub CopyAndCutInAnEntryBoxStayWithTheBox()
        TestDb.Fresh()
        If Not main.Visible Then main.Show()
        main.NewFilerToolStrip.PerformClick()
        Dim entry As Form = Hosted()
        Dim tb As TextBox = Box(entry, "FilerName")
        ' ProcessCmdKey on the box passes keys up to the window, where menu shortcuts are handled;
        ' False means no menu command claimed the key and the box keeps it.
        Dim cmdKey As System.Reflection.MethodInfo = GetType(Control).GetMethod("ProcessCmdKey", System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.NonPublic)
        For Each k As Keys In {Keys.Control Or Keys.C, Keys.Control Or Keys.X}
            ' &H100 is WM_KEYDOWN, carrying only the key code without the Control modifier.
            Dim msg As Message = Message.Create(tb.Handle, &H100, New IntPtr(CInt(k And Keys.KeyCode)), IntPtr.Zero)
            Assert.False(CBool(cmdKey.Invoke(tb, New Object() {msg, k})), k.ToString & " went to a menu command")
        Next
        ' The entry form must still be the one hosted, and the main window still shown.
        Assert.Same(entry, Hosted())
        Assert.True(main.Visible)
    End Sub

    <Fact>
    Public Sub FindRecipientSelectsTheRecipientOfTheNumberTyped()
        NewFiler()
        AddRecipient("987-65-4321", "Jane")
        Dim john As TreeNode = AddRecipient("123-45-6780", "John")
        ' The refresh rebuilds the tree from the data file, so the search runs over nodes as
        ' stored.
        main.FrefeshTreeviewToolStrip.PerformClick()
        ' The number is typed without dashes into the input box; the recipient form then shows it
        ' dashed in EIN_SSN, while EIN_SSN1 stays hidden.
        Answering(Sub() main.FindRecipientToolStripMenuItem.PerformClick(), typed:="123456780")
        Assert.Equal(john.Name, ObjFrm.treenode.Name)
        Assert.Same(ObjFrm.treenode, main.TreeView.SelectedNode)
        Assert.Same(SolleRex.My.MyProject.Forms.FrmRecipientDataEntries, Hosted())
        Assert.Equal("John", Box(Hosted(), "RecipientFirstName").Text)
        Assert.False(Hosted().Controls.Find("EIN_SSN1", True)(0).Visible)
        Assert.Equal("123-45-6780", Box(Hosted(), "EIN_SSN").Text)
    End Sub

    <Fact>
    Public Sub W3TotalsTheFilersTwoW2s()
        NewFiler()
        AddRecipient("987-65-4321", "Jane")
        AddForm("FormW2")
        AddRecipient("123-45-6780", "John")
        AddForm("FormW2")
        ' The first update sets both W-2s to 1000.50 wages and 100.00 withheld; the second sets
        ' John's, the last recipient added, to 2000.25, so the W-3 sums 3000.75 and 200.00.
        ObjFrm.executesql("update W2 set WagesTipsOtherCompensation = '1000.50', FederalIncomeTaxWithheld = '100.00'")
        ObjFrm.executesql("update W2 set WagesTipsOtherCompensation = '2000.25' where IDRECIPIENT = " & ObjFrm.IDRecip)
        main.W3ToolStrip.PerformClick()
        Assert.Equal("FrmW3", Hosted().Name)
        Assert.Equal("2", Box(Hosted(), "TotalNumberOfFormsW2").Text)
        Assert.Equal("3000.75", Box(Hosted(), "WagesTipsOtherCompensation").Text)
        Assert.Equal("200.00", Box(Hosted(), "FederalIncomeTaxWithheld").Text)
        ' a W-2 changed, then Form(s) > Recalculate on the open W-3
        ObjFrm.executesql("update W2 set WagesTipsOtherCompensation = '500' where IDRECIPIENT = " & ObjFrm.IDRecip)
        ' With John's wages now 500, Recalculate gives 1000.50 + 500 = 1500.50.
        main.RecalculateToolStripMenuItem.PerformClick()
        Assert.Equal("1500.50", Box(Hosted(), "WagesTipsOtherCompensation").Text)
    End Sub

    <Fact>
    Public Sub Form1096TotalsTheAmountBoxesOfA1099G()
        NewFiler()
        AddRecipient("987-65-4321", "Jane")
        AddForm("Form1099G")
        ' saved as UpdateForm writes it: Void '' and the amounts as text
        ObjFrm.executesql("update [1099G] set Void = '', UnemploymentCompensation = '100', StateOrLocalIncomeTaxRefundsCreditsOrOffsets = '20', ATAAPayments = '3', TaxableGrants = '0.40', AgriculturePayments = '0.05', MarketGain = '1000'")
        main.Form1096ToolStrip.PerformClick()
        ' The amount boxes add up as 100 + 20 + 3 + 0.40 + 0.05 + 1000 = 1123.45.
        Assert.Equal("1123.45", Box(Hosted(), "TotalAmounReportedWithThisForm1096").Text)
    End Sub

End Class
