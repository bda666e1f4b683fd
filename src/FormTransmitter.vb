' Collects transmitter details, shows a filer's not-yet-efiled forms as a checkable tree, and
' writes the checked filer's data to a text file through DefineRecord. Leaving the TIN box looks
' up the TransmitterT row for that TIN and fills the fields. Clicking a filer runs three list
' handlers in turn: MouseDown stores the hit index, SelectedIndexChanged raises a flag, and Click
' checks the item and rebuilds the tree from the Filer, Recipient and re_forms tables. The create
' button runs its checks, saves the transmitter row and then calls EfileOne. State passes through
' shared ObjFrm fields such as s, ds, IDFile, indexcheck, selectindexchange and treenode.
Imports System.Data.OleDb
Imports System.IO
Imports IRS1099AccessLayer

Public Class FormTransmitter
    ''' <summary>
    ''' Connection from ObjFrm.conn.Connect, reassigned and opened by both the create button and
    ''' save_transmittal.
    ''' </summary>
    Dim con As New OleDb.OleDbConnection
    ''' <summary>
    ''' Binding manager over dstra, set by save_transmittal; input_transmittal writes through
    ''' list.Current, so it only works after save_transmittal has set this.
    ''' </summary>
    Private WithEvents list As System.Windows.Forms.BindingManagerBase
    ''' <summary>
    ''' Number of checked form nodes, set by count1099s; the create button refuses to go on when it
    ''' is 0.
    ''' </summary>
    Dim Num As Integer
    ''' <summary>
    ''' Holds the TransmitterT rows for the TIN being saved; cleared and refilled on each save so
    ''' the command builder's update sees only that TIN.
    ''' </summary>
    Dim dstra As New DataTable

    Private Sub TranmitterOfTIN_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TranmitterOfTIN.LostFocus
        Try
            ' "Applied For" has 11 characters, so Open_tranmittal still takes it down the SSN path
            ' through changeSSN_in.
            If TranmitterOfTIN.Text = "Applied For" Then
                'EIN change for OUT before save database
            ElseIf IsNumeric(ObjFrm.changeEIN_in(TranmitterOfTIN.Text)) Then
                ' Reached when the changeEIN_in result is numeric; the box is then given room for
                ' 10 characters and shows the changeEIN_out form of its own text.
                TranmitterOfTIN.MaxLength = 10
                'Change EIN for IN before save database
                TranmitterOfTIN.Text = ObjFrm.changeEIN_out(TranmitterOfTIN.Text)
            ElseIf TranmitterOfTIN.Text = "" Then
            Else
                ' The warning does not stop the lookup below; Open_tranmittal exits on any length
                ' other than 10 or 11, so nothing new is loaded.
                MsgBox("You typed EIN or TIN incorrectly." & vbCrLf & "Please try again.", MsgBoxStyle.OkOnly, "Warning!")
            End If
            ' Runs in every branch, including an empty box, so leaving the box always reloads the
            ' fields from whatever ObjFrm.ds then holds.
            load_transmital()
            TCC.Focus()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Copies the first TransmitterT row into the form. When Open_tranmittal returns early, the
    ''' rows read here are whatever ObjFrm.ds held already.
    ''' </summary>
    Private Sub load_transmital()
        Try
            Open_tranmittal()
            If ObjFrm.ds.Tables(0).Rows.Count > 0 Then

                With ObjFrm.ds.Tables(0).Rows(0)
                    PaymentYear.Text = .Item("PaymentYear").ToString
                    ' Any indicator other than "P", including an empty one, replaces the stored
                    ' year with the default. Only rows that input_transmittal flagged as
                    ' prior-year show their own year.
                    If .Item("PriorYearDataIndicator").ToString <> "P" Then
                        PaymentYear.Text = "2010" ' "LoadTransmittal by default"
                    End If
                    TCC.Text = .Item("TransmitterControlCode").ToString
                    TranmitterName.Text = .Item("TransmitterName").ToString
                    CompanyNames.Text = .Item("CompanyName").ToString
                    'ComapanyMaillingAddress
                    CompanyEmail.Text = .Item("CompanyMaillingAddress").ToString
                    CompanyCity.Text = .Item("CompanyCity").ToString
                    CompanyState.Text = .Item("CompanyState").ToString
                    CompanyZipcode.Text = .Item("CompanyZipcode").ToString
                    ContactName.Text = .Item("ContactName").ToString
                    Telephone.Text = .Item("ContactPhone").ToString
                    Email.Text = .Item("ContactEmailAddress").ToString
                    ElectronicFileNameForAReplacementFile.Text = .Item("ElectronicFileNameForAReplacementFile").ToString
                End With
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Chooses the conversion by text length: 11 characters (e.g. "123-45-6789") goes to
    ''' changeSSN_in and 10 (e.g. "12-3456789") to changeEIN_in. The query and result land in the
    ''' shared ObjFrm.s and ObjFrm.ds.
    ''' </summary>
    Private Sub Open_tranmittal()
        Try
            Dim Xes As String
            If TranmitterOfTIN.TextLength = 11 Then
                Xes = ObjFrm.changeSSN_in(TranmitterOfTIN.Text)
            ElseIf TranmitterOfTIN.TextLength = 10 Then
                Xes = ObjFrm.changeEIN_in(TranmitterOfTIN.Text)
            Else
                Exit Sub
            End If

            ' Single quotes are doubled so a quote in the converted TIN stays inside the SQL
            ' string literal.
            ObjFrm.s = "select * from TransmitterT where TransmitterOfTIN = '" & Replace(Xes, "'", "''") & "'"
            ObjFrm.FillData(ObjFrm.ds, ObjFrm.s)
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Fills lsvFiler from ObjFrm.dtEmployer: the name goes in the main column and IDFILER in
    ''' sub-item 1. lsvFiler_Click and EfileOne read sub-item 1 back as the filer id.
    ''' </summary>
    Private Sub ShowList()

        Try
            Dim i As Integer
            Dim lsvitems As ListViewItem

            ObjFrm.open_allfiler()
            lsvFiler.Items.Clear()
            i = 0
            With ObjFrm.dtEmployer

                Do While i <= .Rows.Count - 1
                    lsvitems = New ListViewItem()
                    lsvitems.Text = .Rows(i)("FilerName")
                    lsvitems.SubItems.Add(.Rows(i)("IDFILER"))
                    lsvFiler.Items.Add(lsvitems)
                    ' Item i is the one just added, because the list was cleared before the loop.
                    lsvFiler.Items.Item(i).ForeColor = Color.Blue
                    i = i + 1
                Loop
            End With

        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Starts on the first tab with the default year and an empty tree; the tree stays empty until
    ''' a filer is clicked.
    ''' </summary>
    Private Sub FormTransmitter_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            PaymentYear.Text = "2010"
            TabControl1.SelectedIndex = 0
            TreeView.Nodes.Clear()
            ShowList()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnNext2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext2.Click
        Try
            TabControl1.SelectedIndex += 1

        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnNext1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext1.Click
        Try
            If TCC.TextLength <> 5 Then
            End If
            TabControl1.SelectedIndex += 1
        Catch ex As Exception
        End Try
    End Sub

    Private Sub btnPrevious1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrevious1.Click
        Try
            TabControl1.SelectedIndex -= 1
        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnPrevious2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrevious2.Click
        Try
            TabControl1.SelectedIndex -= 1
        Catch ex As Exception

        End Try
    End Sub

    Private Sub TreeView_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TreeView.Click
        Try
            ObjFrm.checkontree_1099(TreeView)
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Stores the node under the pointer in ObjFrm.treenode before calling checkontree_1099. The
    ''' Click event later runs TreeView_Click again, so checkontree_1099 is called twice per click.
    ''' </summary>
    Private Sub TreeView_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TreeView.MouseDown

        Try
            Dim node As TreeNode = Me.TreeView.GetNodeAt(e.X, e.Y)
            ' A press below the last node hits no node and keeps the current one.
            If node Is Nothing Then

                Return

            End If
            ObjFrm.treenode = node

            Me.TreeView_Click(sender, e)
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Builds the tree for ObjFrm.IDFile with the filer as root, then one employee node per
    ''' recipient that has matching forms, with its form nodes under it. key counts only the
    ''' employee nodes added, so recipients with forms 2, 0 and 1 get keys 0, none and 1.
    ''' </summary>
    Private Sub lsv_Click()
        Try
            Dim ProjectName As String = ""
            Dim key As Integer = 0
            Dim conn As New OleDbConnection

            conn = ObjFrm.conn.Connect
            Try
                ' An error from Open is ignored and the fills below still run; a DataAdapter opens
                ' and closes a closed connection on its own.
                conn.Open()
            Catch ex As Exception

            End Try

            TreeView.Nodes.Clear()
            Dim cmd As New OleDbCommand
            Dim da As New OleDbDataAdapter
            Dim ds As New DataSet
            ObjFrm.s = "select * from filer where idfiler =" & ObjFrm.IDFile
            cmd = conn.CreateCommand
            cmd.CommandText = ObjFrm.s
            da.SelectCommand = cmd
            da.Fill(ds)
            If ds.Tables(0).Rows.Count > 0 Then
                ProjectName = ds.Tables(0).Rows(0)("FilerName").ToString
                ObjFrm.add_Employernode(TreeView, 0, ProjectName, ds.Tables(0).Rows(0)("IDFILER").ToString)

                Dim cmd1 As New OleDbCommand
                Dim da1 As New OleDbDataAdapter
                Dim ds1 As New DataSet
                ObjFrm.s = "SELECT * FROM Recipient where IDFILER=" & ObjFrm.IDFile
                cmd1 = conn.CreateCommand
                cmd1.CommandText = ObjFrm.s
                da1.SelectCommand = cmd1
                da1.Fill(ds1)
                If ds1.Tables(0).Rows.Count > 0 Then
                    For Each row As DataRow In ds1.Tables(0).Rows
                        ' A recipient's SSN is shown when present, otherwise the EIN, each in its
                        ' changeX_out form.
                        If row("RecipientSocialSecurityNumber").ToString <> "" Then
                            ObjFrm.ssn_ein = ObjFrm.changeSSN_out(row("RecipientSocialSecurityNumber").ToString)
                        Else
                            ObjFrm.ssn_ein = ObjFrm.changeEIN_out(row("RecipientIdentificationNumber").ToString)
                        End If
                        Dim cmd2 As New OleDbCommand
                        Dim da2 As New OleDbDataAdapter
                        Dim ds2 As New DataSet
                        ObjFrm.s = "select * from re_forms where idrecipient =" & row("IDRecipient").ToString
                        ' Only forms for this recipient and filer whose efile column is a single
                        ' space or null and whose codeform is not W2 are listed.
                        ObjFrm.s = ObjFrm.s & " and idfiler=" & ObjFrm.IDFile & " and (efile = ' ' or efile is null) and codeform <> 'W2'"
                        cmd2 = conn.CreateCommand
                        cmd2.CommandText = ObjFrm.s
                        da2.SelectCommand = cmd2
                        da2.Fill(ds2)
                        If ds2.Tables(0).Rows.Count > 0 Then

                            'Add the employee node
                            ObjFrm.add_Employeenode(0, TreeView, key, row("IDRecipient").ToString, ObjFrm.ssn_ein, "")
                            'Add the form node to the node

                            For Each A1 As DataRow In ds2.Tables(0).Rows
                                ObjFrm.add_Formnode(0, TreeView, key, A1("IDFORM").ToString, A1("codeform").ToString)
                                TreeView.ExpandAll()
                            Next
                            key += 1
                        End If
                    Next
                End If
                TreeView.ExpandAll()
                ObjFrm.treenode = ObjFrm.node1
                ObjFrm.treenode.EnsureVisible()
                ' The connection is closed only on this path, when the filer row was found.
                conn.Close()
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Relies on event order: MouseDown has stored indexcheck, and SelectedIndexChanged has set the
    ''' flag if the selection moved. All checks are cleared first, and the clicked item is checked
    ''' only when the selection changed. So clicking item 2 checks it, clicking item 2 again leaves
    ''' every item unchecked, and at most one filer is ever checked.
    ''' </summary>
    Private Sub lsvFiler_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lsvFiler.Click
        Try
            Dim i As Integer
            For i = 0 To lsvFiler.Items.Count - 1
                lsvFiler.Items.Item(i).Checked = False
            Next
            If ObjFrm.selectindexchange = True Then
                lsvFiler.Items.Item(ObjFrm.indexcheck).Checked = True
            End If
            ObjFrm.selectindexchange = False
            ' IDFile follows the clicked item even when nothing ends up checked, so the tree shows
            ' that filer either way.
            ObjFrm.IDFile = lsvFiler.Items.Item(ObjFrm.indexcheck).SubItems(1).Text
            Me.lsv_Click()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub lsvFiler_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lsvFiler.MouseDown

        Try
            ''Allow the user to select and deselect items
            Dim newPoint As New Point(e.X, e.Y)
            Dim s As ListViewItem
            s = lsvFiler.GetItemAt(e.X, e.Y)
            ' A press on empty space keeps the previous indexcheck, so the next Click acts on that
            ' earlier item.
            If s Is Nothing Then
                Return
            End If
            ObjFrm.indexcheck = s.Index

        Catch ex As Exception
        End Try
    End Sub

    Private Sub lsvFiler_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lsvFiler.SelectedIndexChanged

        Try
            ObjFrm.selectindexchange = True
        Catch ex As Exception
        End Try
    End Sub

    Private Sub btnCreateEfileFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCreateEfileFile.Click
        Try
            Dim a As Integer
            ' The demo restriction is applied only while the register menu item is available.
            If FormMain.RegisterToolStripMenuItem.Available = True Then
                con = ObjFrm.conn.Connect
                Try
                    con.Open()
                Catch ex As Exception

                End Try

                ObjFrm.s = "select * from Filer where idFiler =" & ObjFrm.IDFile
                ObjFrm.FillData(ObjFrm.ds, ObjFrm.s)
                ' While the copy is not registered (trial days or not), only filers whose SSN or
                ' EIN starts with "41000" may go on.
                If ObjFrm.frmRe.lbInfo.Text = sheilddefs.SS_LicenseInfo() & " day(s) left" Or ObjFrm.frmRe.lbInfo.Text <> "Registered Version" Then
                    If Strings.Left(ObjFrm.ds.Tables(0).Rows(0).Item("FilerSocialSecurityNumber").ToString, 5) = "41000" Or Strings.Left(ObjFrm.ds.Tables(0).Rows(0).Item("FilerIdentificationNumber").ToString, 5) = "41000" Then
                    Else
                        MsgBox("Sorry! The DEMO version does NOT allow you to efile your own W2-1099s data. " & vbCrLf & _
                        "You can use our sample data file in the software to create Efile test file. " & vbCrLf & "Please visit http://www.vendor.example to purchase a FULL version.")
                        Exit Sub
                    End If
                ElseIf ObjFrm.frmRe.lbInfo.Text = "Registered Version" Then
                End If
            End If

            ' Only an empty TCC is rejected here; its length is not checked.
            If TCC.Text = "" Then
                MsgBox("Please type full data for TCC ")
                Exit Sub
            End If
            ' count1099s reads TreeView.Nodes(0), which throws on an empty tree, so pressing this
            ' before choosing a filer ends in the Catch message below.
            count1099s()
            If Num = 0 Then
                MsgBox("You must select 1099 form(s) to create Efile file", MsgBoxStyle.OkOnly + MsgBoxStyle.DefaultButton1, "Message! ")
                Exit Sub
            End If

            With Me.dlgCommonDialog
                .Filter = "(*.txt)|*.txt"
                .FileName = "*.txt"

                ' The dialog result is not read; cancelling leaves FileName as "*.txt", and the
                ' Contains test below skips writing.
                .ShowDialog()

                DefineRecord.SNAME = .FileName
                a = InStr(DefineRecord.SNAME, "\")

                ' Strips everything up to the last backslash, so "C:\out\irs.txt" leaves SNAME as
                ' "irs.txt".
                Do While a <> 0
                    DefineRecord.SNAME = Mid(DefineRecord.SNAME, a + 1, Len(DefineRecord.SNAME) - a)
                    a = InStr(DefineRecord.SNAME, "\")
                Loop
                If .FileName.Contains("*.txt") = False Then

                    'Open the transmittal form
                    save_transmittal()
                    ' save_transmittal runs before the file is written, so the TransmitterT row is
                    ' updated even if writing then fails.
                    If EfileOne(.FileName) = True Then

                        MsgBox("Efile data is created Ok.", MsgBoxStyle.Information, "Message! ")

                        'set read only for file pub after create
                        SetAttr(.FileName, FileAttribute.ReadOnly)

                        MsgBox("Please go to http://fire.irs.gov to submit the Efile file you just created if you want to Efile", MsgBoxStyle.OkOnly, "Message! ")
                    Else
                        MsgBox("Efile data isn't created Ok.", MsgBoxStyle.Information, "Message! ")
                    End If
                End If

            End With
        Catch ex As Exception
            MsgBox("Efile data isn't created Ok." & vbCrLf & ex.Message, MsgBoxStyle.Information, "Message! ")
        End Try
    End Sub

    ''' <summary>
    ''' Resets numsb and counta, has Write_Record handle each checked filer (at most one, per
    ''' lsvFiler_Click), totals the payees into prT, then calls writeSF and CONNECT_STRING. Returns
    ''' False on any exception.
    ''' </summary>
    Public Function EfileOne(ByVal filename As String) As Boolean
        Try
            'Write ST record
            DefineRecord.writeST(filename)
            ReDim Preserve DefineRecord.numsb(0)
            DefineRecord.numsb(0) = 0
            DefineRecord.counta = -1
            Dim i As Integer
            For i = 0 To lsvFiler.Items.Count - 1
                If lsvFiler.Items(i).Checked = True Then
                    DefineRecord.Write_Record(lsvFiler.Items.Item(i).SubItems(1).Text)
                End If

            Next
            Dim num As Object = 0
            'tinh tong so Payees
            Dim j As Integer
            ' Sums NumberOfPayees over this file's C records (slots past counta hold an earlier
            ' run's). Val turns non-numeric text into 0 instead of throwing.
            For j = 0 To DefineRecord.counta
                If DefineRecord.prC(j) Is Nothing Then Exit For
                num = num + Val(DefineRecord.prC(j).NumberOfPayees)
            Next
            ' Left-pads the total with zeros to 8 characters, e.g. 37 becomes "00000037". A total
            ' above 8 digits gives StrDup a negative count, which throws, so the function returns
            ' False.
            DefineRecord.prT.TotalNumberOfPayees = (StrDup(8 - Len(num.ToString), "0") & num)
            DefineRecord.CRecorNumber += 1
            DefineRecord.writeSF()

            DefineRecord.CONNECT_STRING(filename)

            ' Rebuilds the tree and main view from the database once the file is written.
            lsv_Click()
            ObjFrm.ShowTreeView()
            EfileOne = True
        Catch ex As Exception
            EfileOne = False
        End Try
    End Function

    ''' <summary>
    ''' Upserts the TransmitterT row keyed by the converted TIN: it fills dstra, adds a row when
    ''' none exists, copies the form into the current row, then updates. Any TIN length other than
    ''' 10 or 11 saves nothing, but the caller still goes on to write the file.
    ''' </summary>
    Sub save_transmittal()

        Try
            Dim strssn_ein As String
            If TranmitterOfTIN.TextLength = 11 Then
                strssn_ein = ObjFrm.changeSSN_in(TranmitterOfTIN.Text)
            ElseIf TranmitterOfTIN.TextLength = 10 Then
                strssn_ein = ObjFrm.changeEIN_in(TranmitterOfTIN.Text)
            Else
                Exit Sub
            End If


            ObjFrm.s = "select *from TransmitterT where TransmitterOfTIN = '" & Replace(strssn_ein, "'", "''") & "'"
            con = ObjFrm.conn.Connect
            Try
                con.Open()
            Catch ex As Exception

            End Try
            dstra.Clear()
            ObjFrm.da = New OleDbDataAdapter
            Dim cmd1 As OleDbCommand = con.CreateCommand
            cmd1.CommandText = ObjFrm.s
            ObjFrm.da.SelectCommand = cmd1
            ObjFrm.da.Fill(dstra)
            ' The command builder derives the insert and update commands from the select. That
            ' needs the table's key columns in the result.
            Dim cb As OleDbCommandBuilder = New OleDbCommandBuilder(ObjFrm.da)
            ' The currency manager starts at row 0, so an existing row for this TIN is overwritten
            ' rather than duplicated.
            list = Me.BindingContext(dstra)
            If dstra.Rows.Count <= 0 Then
                'New row
                list.AddNew()
            End If
            input_transmittal()
            ' Ends the edit so the row is marked Added or Modified before Update runs; otherwise
            ' Update would find no changes.
            list.EndCurrentEdit()
            ObjFrm.da.UpdateCommand = cb.GetUpdateCommand
            Dim a As Integer = ObjFrm.da.Update(dstra)
            ObjFrm.dt.AcceptChanges()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Copies every field into list.Current, the row chosen by save_transmittal; the TIN is stored
    ''' in its changeX_in form so lookups by Open_tranmittal match.
    ''' </summary>
    Sub input_transmittal()
        Try
            With list.Current
                .Item("PaymentYear") = PaymentYear.Text.Trim
                ' The "P" flag, "T" and "1" are set here, and cleared when the box is cleared or
                ' 2010 is restored.
                If PaymentYear.Text <> "2010" Then
                    .Item("PriorYearDataIndicator") = "P"
                Else
                    .Item("PriorYearDataIndicator") = ""
                End If
                ' save_transmittal only calls this for lengths 10 or 11, so the else branch
                ' handles the 10-character EIN case.
                If TranmitterOfTIN.TextLength = 11 Then
                    .Item("TransmitterOfTIN") = ObjFrm.changeSSN_in(TranmitterOfTIN.Text)
                Else
                    .Item("TransmitterOfTIN") = ObjFrm.changeEIN_in(TranmitterOfTIN.Text)
                End If
                If TestFile.Checked = True Then
                    .Item("TestFileIndicator") = "T"
                Else
                    .Item("TestFileIndicator") = ""
                End If
                If ForeignEntity.Checked = True Then
                    .Item("ForeignEntity") = "1"
                Else
                    .Item("ForeignEntity") = ""
                End If
                .Item("TransmitterControlCode") = TCC.Text.Trim
                .Item("TransmitterName") = Me.TranmitterName.Text.Trim
                .Item("CompanyName") = Me.CompanyNames.Text.Trim
                .Item("CompanyMaillingAddress") = Me.CompanyEmail.Text.Trim
                .Item("CompanyCity") = Me.CompanyCity.Text.Trim
                .Item("CompanyState") = Me.CompanyState.Text.Trim
                .Item("CompanyZipcode") = Me.CompanyZipcode.Text.Trim
                .Item("ContactName") = Me.ContactName.Text.Trim
                .Item("ContactPhone") = Me.Telephone.Text.Trim
                .Item("ContactEmailAddress") = Me.Email.Text.Trim
                .Item("ElectronicFileNameForAReplacementFile") = Me.ElectronicFileNameForAReplacementFile.Text.Trim
            End With
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Counts checked form nodes only under checked employees under a checked root. Example: root
    ''' checked; employee 1 checked with 2 of its 3 forms checked; employee 2 unchecked with its one
    ''' form checked. That gives Num = 2.
    ''' </summary>
    Public Function count1099s()
        Num = 0
        If TreeView.Nodes.Item(0).Checked = True Then
            Dim i, j As Integer
            For i = 0 To TreeView.Nodes.Item(0).Nodes.Count - 1
                If TreeView.Nodes.Item(0).Nodes.Item(i).Checked = True Then
                    For j = 0 To TreeView.Nodes.Item(0).Nodes.Item(i).Nodes.Count - 1
                        If TreeView.Nodes.Item(0).Nodes.Item(i).Nodes.Item(j).Checked = True Then
                            Num = Num + 1
                        End If
                    Next
                End If
            Next

        End If
        Return Num
    End Function

    Private Sub CompanyState_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles CompanyState.KeyPress
        ' Digit keys (codes 48 to 57) are replaced by Chr(0) and so not typed; every other key
        ' passes.
        If Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57 Then e.KeyChar = Chr(0)

    End Sub

    Private Sub PaymentYear_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles PaymentYear.KeyPress
        ' Lets through digits, the period (46) and Backspace (8); any other key is suppressed.
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 8 Then Exit Sub
        e.KeyChar = Chr(0)
    End Sub
End Class
