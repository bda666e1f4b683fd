' Builds a text e-file from W2 rows and loads and saves the transmittal details shown on this
' form. CreateEfile checks that something is selected, asks for a .txt path and hands off to
' EfileAll, which walks each checked payer in List1, or to EfileOne, which walks the checked
' recipient and form nodes under the first TreeView node. Both write through DefineRecord2 in a
' fixed order: WRITE_RA first, then WRITE_RE, WRITE_RW, WRITE_RT, WRITE_RU and, when ERS is True,
' WRITE_RV, with WRITE_RF last. DefineRecord2.nw2 and nw2_max carry a running row count from one
' block to the next. List1's MouseDown and SelectedIndexChanged handlers set ObjFrm.indexcheck and
' selectindexchange, and List1_Click reads them to check one payer and build the tree.
Partial Public Class FormTransmitter2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Set in save_updatetransmittal to the binding manager of the loaded transmittal table. It
    ''' adds a row when none exists and commits pending edits before the adapter update.
    ''' </summary>
    Private WithEvents list As BindingManagerBase
#Region " create file Efile  "
    ''' <summary>
    ''' Returns the result of EfileAll or EfileOne, True for the plain read-only branch, and False
    ''' when nothing is selected. If the dialog still holds the default name, no Return is reached
    ''' and the Boolean default False comes back.
    ''' </summary>
    Private Function CreateEfile() As Boolean
        Try
            Dim d As SaveFileDialog
            I = 0
            ' NUM is reset so that a count from an earlier run cannot let an empty selection pass
            ' the check below.
            NUM = 0
            ' In all-payers mode NUM is the number of payer rows. Otherwise NUM is left to
            ' countw2s.
            If RadioSelectAll.Checked Then
                ObjFrm.open_allfiler()
                NUM = ObjFrm.dtEmployer.Rows.Count
            Else
                countw2s()
            End If

            ' Both branches reject NUM = 0. Only the message differs: a filled WFID means a
            ' re-submit.
            If WFID.Text = "" Then
                If NUM = 0 Then
                    MsgBox("You must select W2 form(s) to create Efile file", , "Message! ")
                    Return False
                End If
            Else

                If NUM = 0 Then
                    MsgBox("Cannot access Efile file for re-submit!!!")
                    Return False
                End If

            End If

            d = dlgCommonDialog
            d.Filter = "(*.txt)|*.txt"
            ' The placeholder name lets the check below tell a cancelled or unchanged dialog from
            ' a real file name.
            d.FileName = "*.txt"

            d.ShowDialog()

            ' Work starts only when the name no longer contains the "*.txt" placeholder.
            If (d.FileName.Contains("*.txt")) = False Then
                GroupBox7.Visible = True
                ProgressBar1.Visible = True
                ProgressBar1.Value = 0
                Label48.BringToFront()
                Label49.BringToFront()
                lb_stt.Text = ""
                If RadioSelectAll.Checked Then
                    Return EfileAll(d.FileName)
                ElseIf RadioSelectEmployer.Checked Then
                    ' One step for each recipient node plus one, because EfileOne advances the bar
                    ' once per recipient node.
                    ProgressBar1.Maximum = TreeView.Nodes(0).Nodes.Count + 1
                    Return EfileOne(d.FileName)

                Else
                    ' With neither radio button checked, the chosen file is only marked read-only
                    ' and nothing is written to it.
                    SetAttr(d.FileName, vbReadOnly)
                    Return True
                End If

            End If
            d = Nothing
        Catch ex As Exception
            ' The error is logged with a timestamp, and the function then returns the default
            ' False.
            ObjFrm.Write_Error(Now & "; Transmitter2.allpayerEfile; " & ex.Message)
        End Try
    End Function

    'for 1 payer

    Public Function EfileOne(ByVal Filename As String) As Boolean
        ' Writes one payer: the checked root node is the filer, its checked children are
        ' recipients and their checked children are forms. Each form's W2 rows become one WRITE_RW
        ' block numbered from the running total.
        Try

            Dim p() As String
            ' Both counters start at zero, so the first WRITE_RW block covers rows 0 up to its row
            ' count.
            DefineRecord2.nw2 = 0
            DefineRecord2.nw2_max = 0

            If Trim(WFID.Text) <> "" Then
                ' Split keeps the text before ".txt", so "C:\out\w2.txt" with WFID "123" becomes
                ' "C:\out\w2_123.txt".
                p = Split(Filename, ".txt")
                Filename = p(0) & "_" & WFID.Text & ".txt"
            End If
            DefineRecord2.WRITE_RA(Filename)


            ' If the root node is unchecked, only the WRITE_RA output is produced, and the method
            ' still returns True.
            If TreeView.Nodes(0).Checked Then

                ' formW2 records whether this tree belongs to the payer that was already current,
                ' before IDFile is replaced.
                If (TreeView.Nodes(0).Name = ObjFrm.IDFile) Then
                    ObjFrm.formW2 = True
                Else
                    ObjFrm.formW2 = False

                End If
                ObjFrm.IDFile = TreeView.Nodes(0).Name

                DefineRecord2.WRITE_RE(Me, Filename, ObjFrm.IDFile, ObjFrm.IDRecip)

                For idx As Integer = 0 To TreeView.Nodes(0).Nodes.Count - 1

                    ' The bar advances for every recipient node, whether it is checked or not.
                    ObjFrm.increaseProgress(ProgressBar1, 100)
                    ObjFrm.IDRecip = TreeView.Nodes(0).Nodes(idx).Name
                    If TreeView.Nodes(0).Nodes(idx).Checked Then

                        For j As Integer = 0 To TreeView.Nodes(0).Nodes(idx).Nodes.Count - 1
                            If TreeView.Nodes(0).Nodes(idx).Nodes(j).Checked Then
                                ObjFrm.idf = TreeView.Nodes(0).Nodes(idx).Nodes(j).Name


                                ObjFrm.s = "select *from W2 where idfiler = " & ObjFrm.IDFile & " and idrecipient = " & _
                                ObjFrm.IDRecip & " and idform = " & ObjFrm.idf

                                ObjFrm.FillDataDT(ObjFrm.dt, ObjFrm.s)
                                If ObjFrm.dt.Rows.Count > 0 Then
                                    ' The previous total becomes this block's start. For example,
                                    ' a form with 3 rows gives 0–3, and a following form with 2
                                    ' rows gives 3–5.
                                    DefineRecord2.nw2 = DefineRecord2.nw2_max
                                    DefineRecord2.nw2_max = DefineRecord2.nw2_max + ObjFrm.dt.Rows.Count
                                    DefineRecord2.WRITE_RW(DefineRecord2.nw2, DefineRecord2.nw2_max, ObjFrm.dt, Filename)
                                End If

                            End If


                        Next


                    End If


                Next
                ' nw2 is set back to 0 so that WRITE_RT gets the span of every row written for
                ' this payer.
                DefineRecord2.nw2 = 0
                DefineRecord2.WRITE_RT(DefineRecord2.nw2, DefineRecord2.nw2_max, Filename)
                DefineRecord2.WRITE_RU(Filename)
                If ERS = True Then
                    DefineRecord2.WRITE_RV(Filename)
                End If
                ' WRITE_RF closes the file, so it must come after every other record.
                DefineRecord2.WRITE_RF(Filename)

            End If
            GroupBox7.Visible = False
            Return True
        Catch ex As Exception
            GroupBox7.Visible = False
            ObjFrm.Write_Error(Now & "; Transmitter2.EfileOne; " & ex.Message)
            ' Clearing formW2 keeps List1_Click from enabling the create button after a failed
            ' run.
            ObjFrm.formW2 = False
            Return False
        End Try
    End Function

    'for all payer
    Public Function EfileAll(ByVal Filename As String) As Boolean
        ' Writes every checked payer in List1 into one file. Each payer gets its own RE, RW, RT,
        ' RU and optional RV records, followed by one RF at the end.
        Try
            Dim p() As String


            If WFID.Text <> "" Then
                p = Split(Filename, ".txt")
                Filename = p(0) & "_" & WFID.Text & ".txt"
            End If
            DefineRecord2.WRITE_RA(Filename)
            ' SubItems(1) holds the filer ID that SinglePayer_Click put into each list item. The
            ' label shows, for example, "2/5".
            For idx As Integer = 0 To List1.CheckedItems.Count - 1
                lb_stt.Text = idx + 1 & "/" & List1.CheckedItems.Count
                ' Repainting at once and pausing briefly lets the count appear before the blocking
                ' database and file work starts.
                lb_stt.Update()

                Threading.Thread.Sleep(50)
                ProgressBar1.Value = 0
                ' Each payer's range starts at the previous payer's end. For example, 4 rows give
                ' 0–4, and then 6 rows give 4–10.
                DefineRecord2.nw2 = DefineRecord2.nw2_max
                ObjFrm.IDFile = List1.CheckedItems(idx).SubItems(1).Text
                DefineRecord2.WRITE_RE(Me, Filename, ObjFrm.IDFile, ObjFrm.IDRecip)

                ' Rows are ordered by idemployee so each payer's records come out in employee
                ' order.
                ObjFrm.s = "select *from W2 where idemployer = " & ObjFrm.IDFile
                ObjFrm.s = ObjFrm.s & " order by idemployee"

                ObjFrm.FillDataDT(ObjFrm.dt, ObjFrm.s)
                DefineRecord2.nw2_max = DefineRecord2.nw2_max + ObjFrm.dt.Rows.Count
                ProgressBar1.Maximum = ObjFrm.dt.Rows.Count
                If ObjFrm.dt.Rows.Count > 0 Then

                    DefineRecord2.WRITE_RW(DefineRecord2.nw2, DefineRecord2.nw2_max, ObjFrm.dt, Filename)
                End If

                ' WRITE_RT and WRITE_RU are written for every checked payer, even one with no W2
                ' rows.
                DefineRecord2.WRITE_RT(DefineRecord2.nw2, DefineRecord2.nw2_max, Filename)
                DefineRecord2.WRITE_RU(Filename)
                If ERS = True Then
                    DefineRecord2.WRITE_RV(Filename)
                End If

            Next

            DefineRecord2.WRITE_RF(Filename)
            ObjFrm.formW2 = True
            GroupBox7.Visible = False
            Return True
        Catch ex As Exception
            ' Unlike the other methods, this one does not log the error; it only clears formW2 and
            ' reports False.
            ObjFrm.formW2 = False
            GroupBox7.Visible = False
            Return False
        End Try
    End Function
#End Region
#Region "Single payer- Efile"
    Function SinglePayer_Click() As Boolean


        ' Refills List1 with one item per filer. A filer shows in red when none of its W2 rows has
        ' an empty Efile column, and in black otherwise. countFilerEfile becomes 1 when at least
        ' one filer is black.
        Try
            countFilerEfile = 0
            Dim item As ListViewItem
            ObjFrm.open_allfiler()
            List1.Items.Clear()

            For idx As Integer = 0 To ObjFrm.dtEmployer.Rows.Count - 1
                ObjFrm.s = "select *from W2 where idfiler =" & ObjFrm.dtEmployer.Rows(idx).Item("idfiler") & _
                    " and Efile = ''"

                ObjFrm.FillDataDT(ObjFrm.dt, ObjFrm.s)
                item = New ListViewItem
                item.Text = ObjFrm.dtEmployer.Rows(idx).Item("FilerName")
                item.SubItems.Add(ObjFrm.dtEmployer.Rows(idx).Item("IDFILER"))
                List1.Items.Add(item)

                If ObjFrm.dt.Rows.Count = 0 Then
                    ' Indexing by idx works because the list was cleared above and items are added
                    ' in the same order as the rows.
                    List1.Items(idx).ForeColor = Color.Red

                Else
                    List1.Items(idx).ForeColor = Color.Black
                    countFilerEfile = 1
                End If


            Next

            Return True

        Catch ex As Exception
            ObjFrm.Write_Error(Now & "; Transmitter2.SinglePayer_Click; " & ex.Message)
            Return False
        End Try


    End Function
#End Region
#Region "Others"

    Private Sub EmployerIdentificationNumber_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)

        ' Allows the digits 48–57, '.' (46) and backspace (8). Any other key is replaced with
        ' Chr(0), so it is not entered.
        If (((Asc(e.KeyChar) >= 48) And (Asc(e.KeyChar) <= 57)) Or (Asc(e.KeyChar) = 46) Or (Asc(e.KeyChar) = 8)) Then
        Else
            e.KeyChar = Chr(0)
        End If
    End Sub
    Sub open_transmittal(ByVal EIN As String)
        Try

            Try

                ' Doubling single quotes keeps the EIN inside the SQL literal; for example, O'X
                ' becomes O''X.
                ObjFrm.s = "select *from transmittal where EmployerIdentificationNumber ='" & Replace(EIN, "'", "''") & "'"

                ObjFrm.FillDataDT(dttr, ObjFrm.s)
            Catch ex As Exception
            End Try

        Catch ex As Exception
            ObjFrm.Write_Error(Now & "; ctransmittal.open_transmittal; " & ex.Message)
        End Try
    End Sub
    Sub out_transmittal(ByVal EIN As String)
        Try
            open_transmittal(EIN)
            ' If no transmittal matches, Rows(0) throws before any control changes, and the error
            ' is logged.
            Dim row As DataRow = dttr.Rows(0)
            Year.Text = row("Year").ToString
            ResubIndicator.Text = row("ResubIndicator").ToString
            WFID.Text = row("WFID").ToString
            TextBox12.Text = row("PIN").ToString
            CompanyName1.Text = row("CompanyName").ToString

            ComLocationAddress.Text = row("ComLocationAddress").ToString()
            ComDeliveryAddress.Text = row("ComDeliveryAddress").ToString()
            Comcity.Text = row("ComCity").ToString()
            CState.Text = row("CState").ToString()
            ComZipcode.Text = row("ComZipcode").ToString()
            ComZipcode1.Text = row("ComZipcode1").ToString()
            ComForeignState.Text = row("ComForeignState").ToString()
            ComPostalCode.Text = row("ComPostalCode").ToString()
            ComCountryCode1.Text = row("ComContryCode1").ToString()
            SubmitterName.Text = row("SubmitterName").ToString()
            LocationAddress.Text = row("LocationAddress").ToString()
            DeliveryAddress.Text = row("DeliveryAddress").ToString()
            City.Text = row("CITY").ToString()
            State.Text = row("STATE").ToString()
            Zipcode.Text = row("ZIPCODE").ToString()
            ZIPCODE1.Text = row("ZIPCODE1").ToString()
            ForeignState.Text = row("ForeignState").ToString()
            PostalCode.Text = row("POSTALCODE").ToString()
            CountryCode1.Text = row("CountryCode1").ToString()
            CONTACTNAME.Text = row("CONTACTNAME").ToString()
            Telephone.Text = row("TELEPHONE").ToString()
            Telephone1.Text = row("TELEPHONE1").ToString()
            ContactFax.Text = row("CONTACTFAX").ToString()
            Email.Text = row("EMAIL").ToString()
            Dim nn As Object
            ' A stored "1" selects the first Combo1 entry, and any other value selects the second.
            If row("Combo1") = "1" Then
                Combo1.SelectedIndex = 0

            Else
                Combo1.SelectedIndex = 1

            End If
            nn = row("Combo2")
            ' Maps A, L, S, P and O to indexes 0–4. Any other stored value leaves Combo2's
            ' selection unchanged.
            If nn = "A" Then
                Combo2.SelectedIndex = 0

            ElseIf nn = "L" Then
                Combo2.SelectedIndex = 1

            ElseIf nn = "S" Then
                Combo2.SelectedIndex = 2

            ElseIf nn = "P" Then
                Combo2.SelectedIndex = 3

            ElseIf nn = "O" Then
                Combo2.SelectedIndex = 4

            End If
            row = Nothing
        Catch ex As Exception
            ObjFrm.Write_Error(Now & ";ctransmittal.out_transmittal; " & Err.Description)
        End Try
    End Sub
    Private Sub RadioSelectAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioSelectAll.Click

        ' Checks and bolds every payer and enables creation. The tree is cleared because only
        ' single-payer mode uses it.
        If RadioSelectAll.Checked Then
            btCreateEfile.Enabled = True
            Dim idx As Integer
            For idx = 0 To List1.Items.Count - 1
                List1.Items.Item(idx).Checked = True
                List1.Items.Item(idx).Font = New System.Drawing.Font(List1.Font.Name, List1.Font.Size, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
            Next
            TreeView.Nodes.Clear()

        End If


    End Sub

    Private Sub RadioSelectEmployer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioSelectEmployer.Click

        SinglePayer_Click()
    End Sub
    Private Sub List1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles List1.Click
        Try

            Dim idx As Integer
            ' MouseDown runs before Click and stores the clicked index. The clicked payer is
            ' re-checked only if SelectedIndexChanged fired, so clicking the already selected item
            ' leaves every item unchecked.
            If RadioSelectEmployer.Checked Then
                With List1
                    For idx = 0 To .Items.Count - 1
                        .Items(idx).Checked = False

                    Next

                    If ObjFrm.selectindexchange = True Then
                        .Items(ObjFrm.indexcheck).Checked = True


                    End If
                    ObjFrm.selectindexchange = False
                    ObjFrm.IDFile = .Items.Item(ObjFrm.indexcheck).SubItems(1).Text

                    ' The tree is built for the chosen filer, and the create button follows
                    ' ObjFrm.formW2 afterward.
                    ObjFrm.Init_TreeView_EfileW21(TreeView, WFID.Text)

                    If ObjFrm.formW2 = True Then
                        btCreateEfile.Enabled = True
                    Else
                        btCreateEfile.Enabled = False
                    End If

                End With

            End If

        Catch ex As Exception
            ObjFrm.Write_Error(Now & ";ctransmittal.List1_Click; " & ex.Message)
        End Try

    End Sub
    Private Sub TreeView_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TreeView.Click

        Try
            ObjFrm.checkontree(TreeView)

        Catch ex As Exception
            ObjFrm.Write_Error(Now & " ;FormTranmital:treeviewC_Click() ; " & ex.Message)

        End Try
    End Sub
    Private Sub List1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) _
        Handles List1.MouseDown
        Try
            Dim pt As New Point(e.X, e.Y)
            Dim lvi As ListViewItem = List1.GetItemAt(e.X, e.Y)
            ' Clicks on empty list space return early and keep the previous indexcheck.
            If lvi Is Nothing Then
                Return
            End If
            ObjFrm.indexcheck = lvi.Index


        Catch ex As Exception

        End Try
    End Sub
    Private Sub List1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles List1.SelectedIndexChanged

        ' Tells the next List1_Click that the selection really changed.
        ObjFrm.selectindexchange = True


    End Sub

    Private Sub ResubIndicator_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ResubIndicator.TextChanged
        ' WFID is shown only when the trimmed resubmit indicator is "X".
        If Trim(ResubIndicator.Text) = "X" Then
            WFID.Visible = True
            WFID.Visible = True
        Else
            WFID.Visible = False
            WFID.Visible = False

        End If

    End Sub
    Public Sub save_updatetransmittal()
        ' FillSchema loads key information, so the command builder can generate insert and update
        ' commands from the select. If no row exists, AddNew creates one, InputInfoTran fills the
        ' fields, EndCurrentEdit commits them to the table and Update writes them to the database.
        Try
            ObjFrm.s = "select *from transmittal where EmployerIdentificationNumber ='" & _
                       Replace(ObjFrm.changeEIN_in(EmployerIdentificationNumber.Text), "'", "''") & "'"
            Dim dttrans As New DataTable
            Try
                ' An Open failure, such as on an already open connection, is ignored so that the
                ' fill can go on.
                ObjFrm.con.Open()
            Catch ex As Exception
            End Try

            dttrans.Clear()

            ObjFrm.da = New OleDb.OleDbDataAdapter(ObjFrm.s, ObjFrm.con)

            ObjFrm.da.FillSchema(dttrans, SchemaType.Mapped)

            ObjFrm.da.Fill(dttrans)

            ObjFrm.da.SelectCommand.CommandText = ObjFrm.s
            Dim objScb As New OleDb.OleDbCommandBuilder(ObjFrm.da)


            list = BindingContext(dttrans)
            If list.Count > 0 Then
            Else
                list.AddNew()
            End If

            InputInfoTran()

            list.EndCurrentEdit()

            ObjFrm.da.Update(dttrans)

            ObjFrm.dt.AcceptChanges()

        Catch ex As Exception
            ObjFrm.Write_Error(Now & "; ctransmittal.save_updatetransmittal; " & Err.Description)

        End Try


    End Sub
#End Region

End Class
