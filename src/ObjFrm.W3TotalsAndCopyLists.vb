' Fills WinForms list and combo controls and recomputes W3 totals from W2 rows through OleDb. The
' recipient list is built from a DataView. The two re_forms loaders put their result into the
' shared dtrf table through the shared daFrmRe adapter, filtered by filer, by the recipient named
' by the parent of the selected tree node, and by form code. The W3 update sums a filer's non-void
' W2 amounts and writes them back as quoted text. The copy-combo helpers read the Enabled state of
' the FormMain copy buttons, and anGroupCopies sets all of those buttons to enabled.
Imports System.Data.OleDb
Partial Module ObjFrm
    ''' <summary>
    ''' Builds one ListView row per DataView record. The row text is the identification number, or
    ''' the social security number when the identification number is blank, and is left empty when
    ''' both are blank. The name goes in subitem 1 and IdRecipient in subitem 2. For example, a
    ''' blank identification number with SSN 123 gives row text 123.
    ''' </summary>
    Sub ShowListRecipient_IdRecipient_Dataview(ByVal ListRecipient As ListView, ByVal dtv As DataView)
        Try
            Dim lvi As ListViewItem
            Dim i As Integer
            Dim name, nameYrRi, ssn As String
            ' The list is cleared first, so repeated calls replace the rows instead of appending
            ' to them.
            ListRecipient.Items.Clear()
            con = conn.Connect()
            Try
                con.Open()
            Catch ex As Exception
            End Try
            nameYrRi = "RecipientIdentificationNumber"
            ssn = "RecipientSocialSecurityNumber"
            name = "RecipientName"
            For i = 0 To dtv.Count - 1
                s = ""
                lvi = New ListViewItem
                ' ToString.Trim makes a DBNull value or an all-space value count as blank, which
                ' sends the row to the SSN fallback.
                If dtv(i)(nameYrRi).ToString.Trim <> "" Then
                    lvi.Text = dtv(i)(nameYrRi)
                Else
                    If dtv(i)(ssn).ToString.Trim <> "" Then
                        lvi.Text = dtv(i)(ssn)
                    End If
                End If
                If dtv(i)(name).ToString.Trim <> "" Then
                    lvi.SubItems.Add(dtv(i)(name))
                Else
                    lvi.SubItems.Add("")
                End If
                ' IdRecipient is kept as the last subitem, so code that reads a selected item can
                ' get the database key even though the row shows the identification number.
                lvi.SubItems.Add(dtv(i)("IdRecipient"))
                ListRecipient.Items.Add(lvi)
            Next
            con.Close()

        Catch ex As Exception
            Write_Error(Now & " Objform;ShowListRecipient_IdRecipient() ; " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Loads the re_forms rows for one filer, one recipient and one form code into a new dtrf
    ''' table. open_frDcf runs the same query and differs only in its error message.
    ''' </summary>
    Sub open_frScf(ByVal idfiler As Integer, ByVal cform As String)
        Try

            con = conn.Connect
            con.Open()
            s = "select * from " _
                  & "re_forms where idfiler = " & idfiler _
                  & " and idrecipient = " & treenode.Parent.Name
            ' OleDb binds ? placeholders by position, so the name @codeform given below does not
            ' affect the binding.
            s = s & " and codeform = ?"
            dtrf = New DataTable
            Dim cmd As OleDbCommand = con.CreateCommand
            cmd.CommandText = s
            ' If(cform, "") turns Nothing into an empty string, so the parameter always has a
            ' value to bind.
            cmd.Parameters.AddWithValue("@codeform", If(cform, ""))
            daFrmRe.SelectCommand = cmd
            daFrmRe.Fill(dtrf)
            con.Close()
        Catch ex As Exception
            MsgBox(Now() & "; open ReForms; " & Err.Description)
        End Try
    End Sub

    ''' <summary>
    ''' Deletes the re_forms row with this idform for the recipient named by the parent tree node
    ''' and the filer in IDFile. Errors are rethrown, so the caller decides how to report them.
    ''' </summary>
    Sub deleteReForm(ByVal id As Integer)
        Try
            Dim cmdre As OleDbCommand
            Dim da2 As OleDbDataAdapter
            con = conn.Connect
            con.Open()
            da2 = New OleDbDataAdapter
            cmdre = con.CreateCommand
            cmdre.CommandText = "Delete " _
            & "from Re_Forms where idform = " _
            & id & " and idrecipient =" _
            & treenode.Parent.Name & " and idfiler =" & IDFile
            cmdre.ExecuteNonQuery()
            con.Close()

        Catch ex As Exception
            Throw
        End Try
    End Sub
    ''' <summary>
    ''' Runs the same re_forms query as open_frScf and replaces dtrf the same way; a failure shows a
    ''' message box labelled with this routine's name.
    ''' </summary>
    Sub open_frDcf(ByVal idfiler As Integer, ByVal cform As String)
        Try
            con = conn.Connect
            con.Open()
            s = "select * from " _
                  & "re_forms where idfiler = " & idfiler _
                  & " and idrecipient = " & treenode.Parent.Name
            s = s & " and codeform = ?"
            dtrf = New DataTable
            Dim cmd As OleDbCommand = con.CreateCommand
            cmd.CommandText = s
            cmd.Parameters.AddWithValue("@codeform", If(cform, ""))
            daFrmRe.SelectCommand = cmd
            daFrmRe.Fill(dtrf)
            con.Close()
        Catch ex As Exception
            MsgBox(Now() & "; CLReForms.open_frDcf; " & Err.Description)
        End Try
    End Sub
    ''' <summary>
    ''' Recomputes a filer's W3 totals in two statements on one connection: an aggregate select over
    ''' W2, then an update of W3 built from its single result row.
    ''' </summary>
    Sub update_w3formw2(ByVal idfiler As Integer)
        Try
            Dim conW2 As OleDbConnection
            Dim cmd As OleDbCommand
            conW2 = New OleDbConnection
            ' count(*) gives the number of W2 forms counted. val turns each stored text amount
            ' into a number before summing, so amounts of 12.50 and 7.5 add up to 20.
            s = "select count (*) as cnt,"
            s = s & " SUM(val(WagesTipsOtherCompensation)) AS WTOC, "
            s = s & " SUM(val(FederalIncomeTaxWithheld)) AS FITW, "
            s = s & " sum(val(SocialSecurityWages)) AS SSW, "
            s = s & " sum(val(SocialSecurityTaxWithheld)) AS SSTW, "
            s = s & " sum(val(MedicareWagesAndTips)) AS MWAT, "
            s = s & " sum(val(MedicareTaxWithheld)) AS MTW, "
            s = s & " sum(val(SocialSecurityTips)) AS SST, "
            s = s & " sum(val(AllocatedTips)) AS ATS, "
            s = s & " sum(val(AdvanceEICPayment)) AS AEICP, "
            s = s & " sum(val(DependentCareBenefits)) AS DCB, "
            s = s & " SUM(val(NonqualifiedPlans)) AS NP,"
            s = s & " SUM(val(StateWagesTips)) AS SWT,"
            s = s & " SUM(val(StateIncomeTax)) AS SIT,"
            s = s & " SUM(val(LocalWagesTips)) AS LWT,"
            s = s & " SUM(val(LocalIncomeTax)) AS LIT"
            s = s & " from W2 "
            ' Only rows whose void mark is a single space, empty or null are counted; any other
            ' mark leaves the row out of the count and every sum.
            s = s & " where (void = ' ' or void = '' or void is null)"
            s = s & " and idfiler = " & idfiler
            'call connect w2 table
            conW2 = conn.Connect
            Try
                conW2.Open()
            Catch ex As Exception
            End Try
            dttemp = New DataTable
            'A command to execute a sql statement
            cmd = conW2.CreateCommand
            cmd.CommandText = s
            daFrmW3.SelectCommand = cmd
            ' exe this command to fill dttemp
            daFrmW3.Fill(dttemp)
            With dttemp
                s = ("update W3 set ")
                ' An aggregate query without GROUP BY returns one row even when nothing matches,
                ' with cnt 0. For example, three counted W2 rows with wages 100, 200 and 300 give
                ' TotalNumberOfFormsW2 '3' and pass 600 through change_number_out for
                ' WagesTipsOtherCompensation.
                If .Rows.Count > 0 And .Rows(0)("cnt") <> "0" Then
                    s = s & (" TotalNumberOfFormsW2 = '" & .Rows(0)("cnt") & "'")
                    s = s & (",WagesTipsOtherCompensation = '" & _
                    change_number_out(.Rows(0)("WTOC")) & "'")
                    s = s & ",FederalIncomeTaxWithheld = '" & _
                    change_number_out(.Rows(0)("FITW")) & "'"
                    s = s & ",SocialSecurityWages = '" & _
                    change_number_out(.Rows(0)("SSW")) & "'"
                    s = s & ",SocialSecurityTaxWithheld = '" & _
                    change_number_out(.Rows(0)("SSTW")) & "'"
                    s = s & ",MedicareWagesAndTips = '" & _
                    change_number_out(.Rows(0)("MWAT")) & "'"
                    s = s & ",MedicareTaxWithheld = '" & _
                    change_number_out(.Rows(0)("MTW")) & "'"
                    s = s & ",SocialSecurityTips = '" & _
                    change_number_out(.Rows(0)("SST")) & "'"
                    s = s & ",AllocatedTips = '" & _
                    change_number_out(.Rows(0)("ATS")) & "'"
                    s = s & ",AdvanceEICPayment = '" & _
                    change_number_out(.Rows(0)("AEICP")) & "'"
                    s = s & ",DependentCareBenefits = '" & _
                    change_number_out(.Rows(0)("DCB")) & "'"
                    s = s & ",NonqualifiedPlans = '" & _
                    change_number_out(.Rows(0)("NP")) & "'"
                    s = s & ",StateWagesTips = '" & _
                    change_number_out(.Rows(0)("SWT")) & "'"
                    s = s & ",StateIncomeTax = '" & _
                    change_number_out(.Rows(0)("SIT")) & "'"
                    s = s & ",LocalWagesTips = '" & _
                    change_number_out(.Rows(0)("LWT")) & "'"
                    s = s & ",LocalIncomeTax = '" & _
                    change_number_out(.Rows(0)("LIT")) & "'"
                Else
                    ' When no W2 rows are counted, the count is written and every amount is set to
                    ' an empty string, so totals left from earlier data are cleared.
                    s = s & (" TotalNumberOfFormsW2 = '" & .Rows(0)("cnt") & "'")
                    s = s & (",WagesTipsOtherCompensation = ''")
                    s = s & ",FederalIncomeTaxWithheld = ''"
                    s = s & ",SocialSecurityWages = ''"
                    s = s & ",SocialSecurityTaxWithheld = ''"
                    s = s & ",MedicareWagesAndTips = ''"
                    s = s & ",MedicareTaxWithheld = ''"
                    s = s & ",SocialSecurityTips = ''"
                    s = s & ",AllocatedTips = ''"
                    s = s & ",AdvanceEICPayment = ''"
                    s = s & ",DependentCareBenefits = ''"
                    s = s & ",NonqualifiedPlans = ''"
                    s = s & ",StateWagesTips = ''"
                    s = s & ",StateIncomeTax = ''"
                    s = s & ",LocalWagesTips = ''"
                    s = s & ",LocalIncomeTax = ''"
                End If
                ' The update has no other filter, so it changes every W3 row that has this
                ' idfiler.
                s = s & " where idfiler  = " & idfiler
                cmd = conW2.CreateCommand
                cmd.CommandText = s
                cmd.ExecuteNonQuery()
                conW2.Close()

            End With
        Catch ex As Exception
            Write_Error(Now() & "; cw3.update_w3formw2; " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Rebuilds the combo with the label of each FormMain copy button that is enabled, in the fixed
    ''' order A, B, C, D, 1, 2, 3UP, 4UP.
    ''' </summary>
    Sub comboCopys(ByVal ctl As ComboBox)
        Try
            If ctl.Items.Count > 0 Then
                ctl.Items.Clear()
            End If
            ' Under Mono a dialog being shown disables the main window, and so every button below.
            Dim blocked As Boolean = Not FormMain.Enabled
            ' The main form is switched on only while the eight button states below are read.
            If blocked Then FormMain.Enabled = True
            If FormMain.CopyA.Enabled = True Then
                ctl.Items.Add("Copy A")
            End If
            If FormMain.CopyB.Enabled = True Then
                ctl.Items.Add("Copy B")
            End If
            If FormMain.CopyC.Enabled = True Then
                ctl.Items.Add("Copy C")
            End If
            If FormMain.CopyD.Enabled = True Then
                ctl.Items.Add("Copy D")
            End If
            If FormMain.Copy1.Enabled = True Then
                ctl.Items.Add("Copy 1")
            End If
            If FormMain.Copy2.Enabled = True Then
                ctl.Items.Add("Copy 2")
            End If
            If FormMain.ThreeUp.Enabled = True Then
                ctl.Items.Add("3UP")
            End If
            If FormMain.FourUp.Enabled = True Then
                ctl.Items.Add("4UP")
            End If
            ' Setting Enabled back to False leaves the main form blocked again, as it was before
            ' the reads.
            If blocked Then FormMain.Enabled = False
            ' Index 0 is selected only when at least one label was added, because setting
            ' SelectedIndex to 0 on an empty ComboBox throws.
            If ctl.Items.Count > 0 Then
                ctl.SelectedIndex = 0
            End If
        Catch ex As Exception
            Write_Error(Now & " Objform;comboCopys() ; " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Adds the six lettered and numbered copy labels without clearing the list first, so a second
    ''' call on the same combo duplicates them.
    ''' </summary>
    Sub comboAllCopy(ByVal ctl As ComboBox)
        ctl.Items.Add("Copy A")
        ctl.Items.Add("Copy B")
        ctl.Items.Add("Copy C")
        ctl.Items.Add("Copy D")
        ctl.Items.Add("Copy 1")
        ctl.Items.Add("Copy 2")
        ctl.SelectedIndex = 0
    End Sub
    ''' <summary>
    ''' Adds the same six labels as comboAllCopy plus 3UP and 4UP, then selects the first label; any
    ''' error is ignored.
    ''' </summary>
    Sub cbbCopy_W2(ByVal ctl As ComboBox)
        Try
            ctl.Items.Add("Copy A")
            ctl.Items.Add("Copy B")
            ctl.Items.Add("Copy C")
            ctl.Items.Add("Copy D")
            ctl.Items.Add("Copy 1")
            ctl.Items.Add("Copy 2")
            ctl.Items.Add("3UP")
            ctl.Items.Add("4UP")
            ctl.SelectedIndex = 0
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Hides the status bar and shows a progress bar reset to 0 in its place, 200 pixels wider than
    ''' SplitFrm. SplitFrm moves down to y 97 to make room; finishprocessoutmain moves it back.
    ''' </summary>
    Sub startprocessoutfrmmain()
        Try
            FormMain.StatusBar1.Visible = False
            FormMain.pbTaskProgress.Size = New Point(FormMain.SplitFrm.Size.Width + 200, 15)
            FormMain.pbTaskProgress.Value = 0
            FormMain.pbTaskProgress.Visible = True
            FormMain.pbTaskProgress.Height = 15
            FormMain.SplitFrm.Location = New Point(0, 97)
        Catch ex As Exception
            Write_Error(Now & " Objform;startprocessoutfrmmain() ; " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Reverses startprocessoutfrmmain: the status bar is shown, the progress bar is hidden, and
    ''' SplitFrm returns to y 83.
    ''' </summary>
    Sub finishprocessoutmain()
        Try
            FormMain.StatusBar1.Visible = True
            FormMain.pbTaskProgress.Hide()
            FormMain.SplitFrm.Location = New Point(0, 83)
        Catch ex As Exception
            Write_Error(Now & " Objform;finishprocessoutfrmmain() ; " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Hides GroupLinks and enables all eight copy buttons, so a later comboCopys call lists all
    ''' eight labels.
    ''' </summary>
    Sub anGroupCopies()
        FormMain.GroupLinks.Visible = False
        FormMain.CopyA.Enabled = True
        FormMain.CopyB.Enabled = True
        FormMain.CopyC.Enabled = True
        FormMain.CopyD.Enabled = True
        FormMain.Copy1.Enabled = True
        FormMain.Copy2.Enabled = True
        FormMain.ThreeUp.Enabled = True
        FormMain.FourUp.Enabled = True
    End Sub

End Module
