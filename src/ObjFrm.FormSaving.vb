' Handles data entry for the form windows hosted in FormMain.SplitFrm.Panel2: it blanks their
' editable text boxes, resets the tree view for a new filer, inserts default rows into re_forms
' and into a per-form table, writes text box contents back with an UPDATE, and reloads 1096 rows.
' Every database method takes a new connection from conn.Connect() into the module-level con,
' ignores errors from Open, and sends other failures to its own Catch. Data moves between screen
' and table by name: a TextBox's Name must equal a column caption for UpdateForm to save it.
' bt_save_Form checks the re_forms row first, then calls UpdateForm, then refreshes Frm1096.
Imports System.Data
Imports System.Data.OleDb
Imports System.Runtime.InteropServices
Imports System.Windows.Forms
Imports DataAccessLayer
Imports System.Drawing.Graphics
Imports Microsoft.Office.Interop
 
 

Partial Module ObjFrm
    ''' <summary>
    ''' Searches Panel2 for the child whose Name equals frm.Name and clears every non-read-only
    ''' TextBox in three places: directly on it, in a GroupBox on it, and in a GroupBox on a tab
    ''' page of a TabControl on it. Text boxes nested deeper, or placed directly on a tab page, are
    ''' left alone. GetType.Equals matches the exact type only, so subclasses of TextBox, GroupBox
    ''' or TabControl are skipped.
    ''' </summary>
    Public Sub BlankForm(ByVal frm As Form)
        Try
            For Each panel As Control In FormMain.SplitFrm.Panel2.Controls
                If panel.Name.Equals(frm.Name) Then
                    For Each control As Control In panel.Controls
                        ' These new instances exist only to supply types for the comparisons
                        ' below; txt is then reused as the cast target.
                        Dim tabC As TabControl = New TabControl
                        Dim txt As TextBox = New TextBox
                        If control.GetType.Equals(tabC.GetType) Then
                            tabC = CType(control, TabControl)
                            ' Pages are visited by name, "TabPage1" up to "TabPage" & page count.
                            ' With three pages named TabPage1, TabPage2 and Settings, only the
                            ' first two are cleared, because no page is named TabPage3.
                            For j As Integer = 1 To tabC.TabPages.Count
                                For Each tabpage As TabPage In tabC.Controls
                                    If tabpage.Name.Equals("TabPage" & j) Then
                                        For Each con_group As Control In tabpage.Controls
                                            Dim group As GroupBox = New GroupBox
                                            If con_group.GetType.Equals(group.GetType) Then
                                                group = CType(con_group, GroupBox)
                                                For Each text_box As Control In group.Controls
                                                    If text_box.GetType.Equals(txt.GetType) Then
                                                        txt = CType(text_box, TextBox)
                                                        If txt.ReadOnly = False Then
                                                            txt.Text = ""
                                                        End If

                                                    End If
                                                Next
                                            End If
                                        Next
                                    End If
                                Next
                            Next
                        Else
                            ' Outside a TabControl, a control is either a TextBox on the panel
                            ' itself or a GroupBox whose direct TextBox children are cleared.
                            If control.GetType.Equals(txt.GetType) Then
                                txt = CType(control, TextBox)
                                If txt.ReadOnly = False Then
                                    txt.Text = ""
                                End If
                            Else
                                Dim group As GroupBox = New GroupBox
                                If control.GetType.Equals(group.GetType) Then
                                    group = CType(control, GroupBox)
                                    For Each text_box As Control In group.Controls
                                        If text_box.GetType.Equals(txt.GetType) Then
                                            txt = CType(text_box, TextBox)
                                            If txt.ReadOnly = False Then
                                                txt.Text = ""
                                            End If

                                        End If
                                    Next
                                End If
                            End If
                        End If
                    Next
                End If
            Next

        Catch ex As Exception
            ' The error is logged with a timestamp and not rethrown, so clearing stops at the
            ' failing control and earlier fields stay blank.
            Write_Error(Now & " Objform;BlankForm() ; " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Replaces the whole tree with two root nodes: key "0" for the welcome entry (image 0) and key
    ''' "-1" for the new filer (image 1). The new filer node is kept in the module-level node1. Any
    ''' exception is silently ignored.
    ''' </summary>
    Public Sub NewFiler_Click()

        Try
            FormMain.TreeView.Nodes.Clear()
            FormMain.TreeView.Nodes.Add("0", "Welcome ! ", 0, 0)
            node1 = FormMain.TreeView.Nodes.Add("-1", "New Filer", 1, 1)
            node1.Tag = "-1" 'Chi so nay dung CASE cua TREEVIEW
        Catch ex As Exception

        End Try
    End Sub

    Public Sub InsertNewRe_Form(ByVal formname As String, ByVal idfil As Integer, ByVal idrec As Integer, ByVal idf As Integer)

        Try

            ' Exceptions from Open are ignored here, so any resulting failure shows up at Fill or
            ' ExecuteNonQuery and ends in the outer Catch.
            con = conn.Connect()
            Try
                con.Open()

            Catch ex As Exception

            End Try
            Dim daFrm8935T As OleDbDataAdapter = New OleDbDataAdapter()
            Dim dtFrm8935T As DataSet = New DataSet()
            Dim cmd1 As OleDbCommand = con.CreateCommand
            cmd1.CommandText = " Select * from re_forms "
            daFrm8935T.SelectCommand = cmd1
            ' Fill loads every row, but only the schema in Tables(0).Columns is used afterward.
            daFrm8935T.Fill(dtFrm8935T)
            Dim columnname As String = ""
            Dim columnvalue As String = ""
            Dim count As Integer() = New Integer(4) {}
            Dim i As Integer = 0
            For g = 0 To dtFrm8935T.Tables(0).Columns.Count - 1
                Dim column As String = dtFrm8935T.Tables(0).Columns(g).Caption
                columnname = columnname + column + ","
            Next
            columnvalue = columnvalue & idf & "', '" & formname & "', '" & 0 & "', '" & idrec & "', '" & idfil & "', '', '"
            ' Each caption was appended with a trailing comma; this removes the last one. Column
            ' names here are not bracketed, unlike in InsertNewForm.
            columnname = columnname.Substring(0, columnname.LastIndexOf(","))
            columnvalue = columnvalue.Substring(0, columnvalue.LastIndexOf(","))

            Dim cmd As OleDbCommand = con.CreateCommand
            ' The opening quote of the first value and the closing parenthesis are added here,
            ' matching the trimmed columnvalue.
            cmd.CommandText = "insert into re_forms( " + columnname + " ) values ('" + columnvalue + ")"
            cmd.ExecuteNonQuery()
            con.Close()

        Catch ex As Exception
            Write_Error(Now & " Objform;InsertNewRe_Form() ; " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Inserts a default row into the table named formname, with one value per column chosen by
    ''' column name. The id columns get idf, idrec and idfil, count columns get 1, some amount
    ''' columns get 0.00, and all others get a single space. For columns IDFORM, IDFILER and Name
    ''' with idf=9 and idfil=2, the values become "9','2',' ','", are trimmed to "9','2',' '", and
    ''' are wrapped as ('9','2',' ').
    ''' </summary>
    Public Sub InsertNewForm(ByVal formname As String, ByVal idfil As Integer, ByVal idrec As Integer, ByVal idf As Integer)
        Try
            con = conn.Connect()
            Try
                con.Open()
            Catch ex As Exception
            End Try
            Dim daFrm8935T As OleDbDataAdapter = New OleDbDataAdapter()
            Dim dtFrm8935T As DataSet = New DataSet()
            Dim cmd1 As OleDbCommand = con.CreateCommand
            cmd1.CommandText = " Select * from " & formname
            daFrm8935T.SelectCommand = cmd1
            daFrm8935T.Fill(dtFrm8935T)
            Dim columnname As String = ""
            Dim columnvalue As String = ""
            ' W3 and 8935T have their own branches. They differ only in which exact column
            ' spellings receive 1 or 0.00; W3 also sets "sent" to 1.
            If formname = "W3" Then
                For i = 0 To dtFrm8935T.Tables(0).Columns.Count - 1
                    Dim column As String = dtFrm8935T.Tables(0).Columns(i).Caption
                    If column = "IDFORM" Or column = "IDForm" Then
                        columnvalue = columnvalue & idf & "','"
                    ElseIf column = "IDRECIPIENT" Then
                        columnvalue = columnvalue & idrec & "', '"
                    ElseIf column = "IDFILER" Or column = "IDfiler" Or column = "idfiler" Then
                        columnvalue = columnvalue & idfil & "','"
                    ElseIf column = "TotalNumberOfFormsW2" Or column = "TotalNumberOfForms" Or column = "sent" Then
                        columnvalue = columnvalue + "1', '"
                    ElseIf (column = "SocialSecurityTaxWithheld" Or column = "SocialSecurityWages" Or column = "WagesTipsOtherCompensation" Or column = "FederalIncometaxWithheld" Or column = "SocialSecurityTaxWithheld" Or column = "MedicareWagesAndTips" Or column = "MedicareTaxWithheld" Or column = "SocialSecurityTips" Or column = "AllocatedTips" Or column = "AdvanceEICPayment" Or column = "DependentCareBenefits" Or column = "NonqualifiedPlans" Or column = "DeferredCompensation" Or column = "IncomeTaxWithheldByPayerOfThirdPartySickPay" Or column = "StateWagesTips" Or column = "LocalWagesTips" Or column = "StateIncomeTax" Or column = "LocalIncometax") Then
                        columnvalue = columnvalue + "0.00', '"

                    Else
                        ' A single space is stored instead of an empty string. UpdateForm later
                        ' writes a text box holding exactly " " back as '', so this default
                        ' round-trips to empty on the first save.
                        columnvalue = columnvalue + " ','"

                    End If
                    ' Column names are bracketed so that names with spaces or reserved words still
                    ' parse.
                    columnname = columnname + "[" + column + "]" + ","
                Next
            ElseIf formname = "8935T" Then
                For j = 0 To dtFrm8935T.Tables(0).Columns.Count - 1
                    Dim column As String = dtFrm8935T.Tables(0).Columns(j).Caption
                    If column = "IDFORM" Or column = "IDForm" Then
                        columnvalue = columnvalue & idf & "','"
                    ElseIf column = "IDRECIPIENT" Then
                        columnvalue = columnvalue & idrec & "', '"

                    ElseIf column = "IDFILER" Then
                        columnvalue = columnvalue & idfil & "','"
                    ElseIf column = "NumberofForms8935Transmitted" Then
                        columnvalue = columnvalue + "1', '"
                    ElseIf column = "TotalAmountReported" Then
                        columnvalue = columnvalue + "0.00', '"
                    Else
                        columnvalue = columnvalue + " ','"

                    End If
                    columnname = columnname + "[" + column + "]" + ","
                Next
            Else
                For j = 0 To dtFrm8935T.Tables(0).Columns.Count - 1
                    Dim column As String = dtFrm8935T.Tables(0).Columns(j).Caption
                    If column = "IDFORM" Or column = "IDForm" Then
                        columnvalue = columnvalue & idf & "','"
                    ElseIf column = "IDRECIPIENT" Then
                        columnvalue = columnvalue & idrec & "', '"

                    ElseIf column = "IDFILER" Or column = "IDfiler" Or column = "idfiler" Then
                        columnvalue = columnvalue & idfil & "','"
                    ElseIf column = "TotalNumberOfForms" Or column = "TotalNumberOfForms" Then
                        columnvalue = columnvalue + "1', '"
                    Else
                        columnvalue = columnvalue + " ','"

                    End If
                    columnname = columnname + "[" + column + "]" + ","
                Next
            End If
            ' This strips the trailing comma from both lists. A table with no columns leaves no
            ' comma, so Substring(0, -1) throws and the error is logged.
            columnname = columnname.Substring(0, columnname.LastIndexOf(","))
            columnvalue = columnvalue.Substring(0, columnvalue.LastIndexOf(","))

            Dim cmd As OleDbCommand = con.CreateCommand
            cmd.CommandText = "insert into " + formname + "(" + columnname + ") values ('" + columnvalue + ")"
            cmd.ExecuteNonQuery()
            con.Close()

        Catch ex As Exception
            Write_Error(Now & " Objform;InsertNewForm() ; " & ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' Finds the panel named "Frm" &amp; name_frm and builds one UPDATE on that table for the row
    ''' whose IDFORM equals id. For every TextBox directly inside a GroupBox on that panel whose
    ''' Name matches a column caption, it adds [column]='text'. Text boxes outside GroupBoxes are
    ''' not saved. If no panel matches, the loop ends without a Return and the function yields
    ''' False.
    ''' </summary>
    Public Function UpdateForm(ByVal name_frm As String, ByVal id As Integer) As Boolean
        Try
            con = conn.Connect()
            Try
                con.Open()

            Catch ex As Exception

            End Try
            Dim daFrm4835 As OleDbDataAdapter = New OleDbDataAdapter()
            Dim dtFrm4835 As DataSet = New DataSet()
            Dim cmd1 As OleDbCommand = con.CreateCommand
            cmd1.CommandText = "Select * from  " & name_frm
            daFrm4835.SelectCommand = cmd1
            daFrm4835.Fill(dtFrm4835)
            Dim columnname As String = ""
            Dim columnvalue As String = ""
            Dim count As Integer() = New Integer(4) {}
            Dim i As Integer = 0
            Dim update As String = "Update [" & name_frm & "] set "
            For Each Form As Control In FormMain.SplitFrm.Panel2.Controls
                ' This Form is created only to build the target name; only its Name is read.
                Dim Frm As Form = New Form
                Frm.Name = "Frm" & name_frm
                If Form.Name.Equals(Frm.Name) Then

                    For Each Frm_conf As Control In Form.Controls
                        Dim group As GroupBox = New GroupBox
                        If Frm_conf.GetType.Equals(group.GetType) Then
                            group = CType(Frm_conf, GroupBox)

                            For Each text_box As Control In group.Controls
                                ' j starts at 1, so the first column of the table is never written
                                ' by this update.
                                For j = 1 To dtFrm4835.Tables(0).Columns.Count - 1
                                    Dim column As String = dtFrm4835.Tables(0).Columns(j).Caption
                                    Dim txt As TextBox = New TextBox
                                    If text_box.GetType.Equals(txt.GetType) Then
                                        If text_box.Name.Equals(column) Then
                                            ' For these identifier columns, a non-blank value goes
                                            ' through changeEIN_in when its third character is not
                                            ' a digit, otherwise through changeSSN_in. Example:
                                            ' for "12-3456789", index 2 is "-", so the EIN path
                                            ' runs; for "123456789", index 2 is "3", so the SSN
                                            ' path runs. Text shorter than three characters makes
                                            ' Substring throw, and the Catch returns False.
                                            If column = "EmployeeSSN" Or column = "EmployerIdentificationNumber" Or column = "BondIssuerEIN" Then

                                                If Not text_box.Text.Trim = "" Then
                                                    If Not IsNumeric(text_box.Text.Substring(2, 1)) Then
                                                        text_box.Text = changeEIN_in(text_box.Text)
                                                    Else
                                                        text_box.Text = changeSSN_in(text_box.Text)
                                                    End If
                                                End If

                                                ' The converted value is written back into the text
                                                ' box before it is quoted, so the screen shows the
                                                ' reformatted number; single quotes are doubled for
                                                ' the SQL literal.
                                                update = update + "[" & text_box.Name & "]" + "='" + text_box.Text.Replace("'", "''") + "',"
                                            ElseIf text_box.Text = " " Then
                                                update = update + "[" & text_box.Name & "]" + "=" + "''" + ","
                                            Else
                                                update = update + "[" & text_box.Name & "]" + "='" + text_box.Text.Trim.Replace("'", "''") + "',"
                                            End If
                                        End If

                                    End If
                                Next

                            Next
                        End If

                    Next
                ' If no text box matched any column, the statement has no comma. LastIndexOf then
                ' returns -1 and Substring throws, so the result is False.
                update = update.Substring(0, update.LastIndexOf(","))

                update = update + " where [IDFORM] =" & id
                ' The statement is kept in the module-level s before it is executed.
                s = update
                If executesql(s) = True Then
                    Return True
                Else
                    Return False
                End If
                End If
            Next

        Catch ex As Exception
            UpdateForm = False
        End Try
    End Function

    ''' <summary>
    ''' Looks up the re_forms row for this idform and codeform. If the row has a non-blank efile
    ''' value, the save is refused; otherwise UpdateForm writes the form and reports the outcome. If
    ''' no row is found, nothing happens. A non-numeric or empty id box makes CInt throw, which is
    ''' logged.
    ''' </summary>
    Public Sub bt_save_Form(ByVal textbox_idform As TextBox, ByVal codeform As String)
        Try
            con = conn.Connect()
            Try
                con.Open()

            Catch ex As Exception

            End Try
            Dim daForm As OleDbDataAdapter = New OleDbDataAdapter()
            Dim dtForm As DataSet = New DataSet()
            Dim cmdForm As OleDbCommand = con.CreateCommand
            cmdForm.CommandText = "Select * from  re_forms where idform=? and codeform=?"
            ' OleDb binds ? placeholders by position, so these AddWithValue calls must stay in the
            ' same order as the placeholders; the parameter names are not used for matching.
            cmdForm.Parameters.AddWithValue("@idform", CInt(textbox_idform.Text))
            cmdForm.Parameters.AddWithValue("@codeform", codeform)
            daForm.SelectCommand = cmdForm
            daForm.Fill(dtForm)
            If dtForm.Tables(0).Rows.Count > 0 Then
                If Not dtForm.Tables(0).Rows(0).Item("efile").ToString.Trim = "" Then
                    MessageBox.Show("Efiled record was not updated!", "Message", MessageBoxButtons.OK)

                Else
                    If Not textbox_idform.Text = "" Then        '------------Kiem tra
                        ' The id text is converted implicitly to the Integer parameter of
                        ' UpdateForm.
                        If UpdateForm(codeform, textbox_idform.Text) = True Then
                            MessageBox.Show("This record was updated successful !")
                        Else
                            MessageBox.Show("This record wasn't updated successful !")
                        End If

                    End If
                    ' 1096 and 1097BTC are excluded, so saving either of those does not trigger
                    ' fillout1096.
                    If codeform <> "1096" And codeform <> "1097BTC" Then      '------------Cap nhat lai Form 1096
                        Frm1096.fillout1096()
                    End If

                End If

            End If
        Catch ex As Exception
            ' The log tag reads "t_save_form", which is the string to search for in the error log.
            Write_Error(Now & " Objform;t_save_form() ; " & ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' Reloads the module-level dtFrm1096 through daFrm1096 with the 1096 rows for one filer. The
    ''' table is cleared before the Try, so after any failure it stays empty rather than holding
    ''' another filer's rows.
    ''' </summary>
    Public Sub Recieve_1096(ByVal idfl As Integer)
        dtFrm1096.Clear()
        Try
            con = conn.Connect()
            Try
                con.Open()

            Catch ex As Exception

            End Try
            Dim cmd As OleDbCommand = con.CreateCommand()
            ' idfl is an Integer, so its text can only be digits and an optional minus sign.
            s = "select * from 1096 where idfiler = " + idfl.ToString
            cmd.CommandText = s
            daFrm1096.SelectCommand = cmd
            daFrm1096.Fill(dtFrm1096)


        Catch ex As Exception
            Write_Error(Now & "; cl1096.Recieve_1096; " & ex.Message)
            ' Jumps to the label that ends the Sub, which is the same place execution would reach
            ' anyway.
            GoTo Line1
        End Try
Line1:
    End Sub

End Module
