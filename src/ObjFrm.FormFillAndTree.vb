' Loads stored filer, recipient and form records into the editing windows and into the navigation
' tree. The fill routines take the form's Name with "Frm" removed as the table to read, load one
' row, and copy its columns into same-named controls on the instance hosted in FormMain's Panel2.
' Identifier, phone and zip values are reformatted on the way by changeSSN_out, changeEIN_out,
' changphone_out and JoinZip. ShowForm hosts a form in Panel2 and clears what was there, so it
' must run before either fill routine, because both look the form up by name among Panel2's
' controls. The routines share the module-level query string s, the connection con, the node
' variables and IDFile, and log failures through Write_Error instead of raising them.
Imports DataAccessLayer
Imports SolleRex.FormMain

Partial Module ObjFrm

    ''' <summary>
    ''' Fills the "Frame1" text boxes of the hosted form from one joined Filer, Recipient and
    ''' form-table row. idForm is used for every table except W3 and 1096, whose rows are keyed by
    ''' filer, so for those idFiler selects the row. Only the first result row is read. With no row,
    ''' the form is left as it is.
    ''' </summary>
    Public Sub ShowInformationForm(ByVal frm As Form, ByVal idForm As String, ByVal idFiler As String, ByVal idRecip As String)
        Try
            ' The shared connection is opened here and an open failure is ignored, so a later
            ' error surfaces from FillData instead and is logged by the outer handler.
            con = conn.Connect
            Try
                con.Open()
            Catch ex As Exception
            End Try

            Dim ds As New DataSet
            Dim str As String = ""

            ' The text comparison drops "Frm" in any letter case, so "FrmW2" and "frmW2" both give
            ' the table name "W2".
            str = Replace(frm.Name, "Frm", "", 1, -1, CompareMethod.Text)
            If str = "W3" Or str = "1096" Then
                s = "Select * From Filer As F, Recipient As R, [" & str & "] Where F.IDFILER=R.IDFILER And F.IDFILER=[" & str & "].IDFILER And F.IDFILER=" & idFiler & " And R.IDRECIPIENT=" & idRecip
            Else
                s = "Select * From Filer As F, Recipient As R, [" & str & "] Where F.IDFILER=R.IDFILER And F.IDFILER=[" & str & "].IDFILER And [" & str & "].IDFORM=" & idForm & " And R.IDRECIPIENT=" & idRecip
            End If
            ' FillData runs the shared s, so s must hold this query at the moment of the call.
            FillData(ds, s)
            If ds.Tables(0).Rows.Count > 0 Then
                ' The frm passed in is only used for its Name. The values are written to the
                ' matching control found in Panel2, so a form that ShowForm has not hosted gets
                ' nothing.
                For Each c As Control In FormMain.SplitFrm.Panel2.Controls
                    If c.Name.Equals(frm.Name) Then
                        frm = CType(c, Form)
                        For Each _c As Control In frm.Controls
                            Dim gbx As New GroupBox
                            If _c.GetType.Equals(gbx.GetType) Then
                                gbx = CType(_c, GroupBox)
                                If gbx.Name = "Frame1" Then
                                    For Each cl As Control In gbx.Controls
                                        Dim tbx As New TextBox
                                        If cl.GetType.Equals(tbx.GetType) Then
                                            ' Every text box is visited once per result column.
                                            ' The named special cases below therefore write the
                                            ' same value on each pass, and only the final ElseIf
                                            ' depends on j.
                                            For j As Integer = 0 To ds.Tables(0).Columns.Count - 1
                                                tbx = CType(cl, TextBox)
                                                Dim col As String = ds.Tables(0).Columns(j).Caption
                                                ' For a W2, the State and state ID boxes come from
                                                ' the filer's own state fields rather than from W2
                                                ' columns of those names.
                                                If str = "W2" Then
                                                    If tbx.Name = "State" Then
                                                        tbx.Text = ds.Tables(0).Rows(0).Item("FilerState").ToString
                                                    ElseIf tbx.Name = "EmployersStateIDNumber" Then
                                                        tbx.Text = ds.Tables(0).Rows(0).Item("FilerStateID").ToString
                                                    End If
                                                End If
                                                If tbx.Name = "RecipientCityStateZipcode" Then
                                                    ' Gives e.g. "Springfield IL, 62701-1234". The
                                                    ' hyphen is added only with an extension, so an
                                                    ' empty one leaves "62701".
                                                    tbx.Text = ds.Tables(0).Rows(0).Item("RecipientCity").ToString & " " & ds.Tables(0).Rows(0).Item("RecipientState").ToString & ", " & JoinZip(ds.Tables(0).Rows(0).Item("RecipientZipcode").ToString, ds.Tables(0).Rows(0).Item("RecipientZipcodeExt").ToString)
                                                ElseIf tbx.Name = "RecipientZipcode" Then
                                                    tbx.Text = JoinZip(ds.Tables(0).Rows(0).Item("RecipientZipcode").ToString, ds.Tables(0).Rows(0).Item("RecipientZipcodeExt").ToString)
                                                ElseIf tbx.Name = "EmployeeSSN" Then
                                                    If ds.Tables(0).Rows(0).Item("RecipientSocialSecurityNumber").ToString <> "" Then
                                                        tbx.Text = changeSSN_out(ds.Tables(0).Rows(0).Item("RecipientSocialSecurityNumber").ToString)
                                                    Else
                                                        tbx.Text = changeEIN_out(ds.Tables(0).Rows(0).Item("RecipientIdentificationNumber").ToString)
                                                    End If
                                                ElseIf tbx.Name = "FilerCityStateZipcode" Then
                                                    tbx.Text = ds.Tables(0).Rows(0).Item("FilerCity").ToString & " " & ds.Tables(0).Rows(0).Item("FilerState").ToString & ", " & JoinZip(ds.Tables(0).Rows(0).Item("FilerZipcode").ToString, ds.Tables(0).Rows(0).Item("FilerZipcodeExt").ToString)
                                                ElseIf tbx.Name = "FilerFullStreetAddress" Then
                                                    tbx.Text = ds.Tables(0).Rows(0).Item("FilerStreetAddress").ToString & ", " & ds.Tables(0).Rows(0).Item("FilerStreetAddress1").ToString
                                                ElseIf tbx.Name = "IDFILER" Then
                                                    ' The join returns IDFILER from more than one table,
                                                    ' so the result names the duplicate with its alias
                                                    ' prefix, and "F." picks the filer's copy.
                                                    tbx.Text = ds.Tables(0).Rows(0).Item("F.IDFILER").ToString
                                                ElseIf tbx.Name = "IDRECIPIENT" Then
                                                    tbx.Text = ds.Tables(0).Rows(0).Item("R.IDRECIPIENT").ToString
                                                ElseIf tbx.Name = "EmployerIdentificationNumber" Then
                                                    If ds.Tables(0).Rows(0).Item("FilerSocialSecurityNumber").ToString <> "" Then
                                                        tbx.Text = changeSSN_out(ds.Tables(0).Rows(0).Item("FilerSocialSecurityNumber").ToString)
                                                    Else
                                                        tbx.Text = changeEIN_out(ds.Tables(0).Rows(0).Item("FilerIdentificationNumber").ToString)
                                                    End If
                                                ElseIf tbx.Name = "RecipientFirstNameAndInitial" Then
                                                    ' The first name is trimmed but the middle name is
                                                    ' appended as stored, so a blank middle name leaves
                                                    ' a trailing space.
                                                    tbx.Text = Trim(ds.Tables(0).Rows(0).Item("RecipientFirstName").ToString) & " " & ds.Tables(0).Rows(0).Item("RecipientMiddleName").ToString
                                                ElseIf tbx.Name.Equals(col) Or col.Equals(str & "." & tbx.Name) Then
                                                    ' The SSN and EIN boxes fall back to the other
                                                    ' identifier when their own value is empty, so one
                                                    ' box shows whichever of the two the record has.
                                                    If tbx.Name = "RecipientSocialSecurityNumber" Then
                                                        If ds.Tables(0).Rows(0).Item("RecipientSocialSecurityNumber").ToString <> "" Then
                                                            tbx.Text = changeSSN_out(ds.Tables(0).Rows(0).Item("RecipientSocialSecurityNumber").ToString)
                                                        Else
                                                            tbx.Text = changeEIN_out(ds.Tables(0).Rows(0).Item("RecipientIdentificationNumber").ToString)
                                                        End If
                                                    ElseIf tbx.Name = "RecipientIdentificationNumber" Then
                                                        If ds.Tables(0).Rows(0).Item("RecipientIdentificationNumber").ToString <> "" Then
                                                            tbx.Text = changeEIN_out(ds.Tables(0).Rows(0).Item("RecipientIdentificationNumber").ToString)
                                                        Else
                                                            tbx.Text = changeSSN_out(ds.Tables(0).Rows(0).Item("RecipientSocialSecurityNumber").ToString)
                                                        End If
                                                    ElseIf tbx.Name = "RecipientFirstName" Then
                                                        If ds.Tables(0).Rows(0).Item("RecipientFirstName").ToString = "" Then
                                                            Dim StrName As String
                                                            Dim StrParts() As String
                                                            StrName = ds.Tables(0).Rows(0).Item("RecipientName").ToString
                                                            ' When no first name is stored, the first
                                                            ' space-separated word of the full name is used.
                                                            ' "Ann Lee" gives "Ann", and an empty name gives "".
                                                            StrParts = Split(StrName, " ")
                                                            tbx.Text = StrParts(0)
                                                        Else
                                                            tbx.Text = ds.Tables(0).Rows(0).Item("RecipientFirstName").ToString
                                                        End If
                                                    ElseIf tbx.Name = "RecipientLastName" Then
                                                        If ds.Tables(0).Rows(0).Item("RecipientLastName").ToString.Trim = "" Then
                                                            Dim StrName As String
                                                            Dim StrSplit() As String
                                                            StrName = ds.Tables(0).Rows(0).Item("RecipientName").ToString
                                                            ' "Ann Lee" gives "Lee", and "Ann B Lee Jr" gives
                                                            ' "Lee" (the third word). A one-word name leaves the
                                                            ' box unchanged. Exit For then ends the column loop
                                                            ' for this box only.
                                                            StrSplit = Split(StrName, " ")
                                                            If StrSplit.Length = 2 Then
                                                                tbx.Text = StrSplit(1)
                                                            ElseIf StrSplit.Length > 2 Then
                                                                tbx.Text = StrSplit(2)
                                                            End If
                                                            Exit For
                                                        Else
                                                            tbx.Text = ds.Tables(0).Rows(0).Item("RecipientLastName").ToString
                                                        End If
                                                    ElseIf tbx.Name = "RecipientTelephone" Then
                                                        tbx.Text = changphone_out(ds.Tables(0).Rows(0).Item("RecipientTelephone").ToString)
                                                    ElseIf tbx.Name = "RecipientFax" Then
                                                        tbx.Text = changphone_out(ds.Tables(0).Rows(0).Item("RecipientFax").ToString)
                                                    ElseIf tbx.Name = "FilerSocialSecurityNumber" Then
                                                        If ds.Tables(0).Rows(0).Item("FilerSocialSecurityNumber").ToString <> "" Then
                                                            tbx.Text = changeSSN_out(ds.Tables(0).Rows(0).Item("FilerSocialSecurityNumber").ToString)
                                                        Else
                                                            tbx.Text = changeEIN_out(ds.Tables(0).Rows(0).Item("FilerIdentificationNumber").ToString)
                                                        End If
                                                    ElseIf tbx.Name = "FilerIdentificationNumber" Then
                                                        If ds.Tables(0).Rows(0).Item("FilerIdentificationNumber").ToString <> "" Then
                                                            tbx.Text = changeEIN_out(ds.Tables(0).Rows(0).Item("FilerIdentificationNumber").ToString)
                                                        Else
                                                            tbx.Text = changeSSN_out(ds.Tables(0).Rows(0).Item("FilerSocialSecurityNumber").ToString)
                                                        End If
                                                    ElseIf tbx.Name = "FilerTelephone" Then
                                                        tbx.Text = changphone_out(ds.Tables(0).Rows(0).Item("FilerTelephone").ToString)
                                                    ElseIf tbx.Name = "FilerFax" Then

                                                    ElseIf tbx.Name = "BondIssuerEIN" AndAlso ds.Tables(0).Rows(0).Item("BondIssuerEIN").ToString.Trim <> "" Then
                                                        ' A blank BondIssuerEIN misses this test and takes
                                                        ' the generic branch, which copies the raw value.
                                                        tbx.Text = changeEIN_out(ds.Tables(0).Rows(0).Item("BondIssuerEIN").ToString)
                                                    Else
                                                        ' Stored zeros show as empty boxes. "0.00" and "0"
                                                        ' are blanked, but "0.0" or " 0" are displayed.
                                                        If ds.Tables(0).Rows(0).Item(j).ToString = "0.00" Or ds.Tables(0).Rows(0).Item(j).ToString = "0" Then
                                                            tbx.Text = ""
                                                        Else
                                                            tbx.Text = ds.Tables(0).Rows(0).Item(j).ToString
                                                        End If
                                                    End If
                                                End If
                                            Next
                                        End If
                                    Next
                                End If
                            End If
                        Next
                    End If
                Next
            End If
        Catch ex As Exception
            ' Any exception, including a missing column name in one of the Item lookups, ends the
            ' fill at that box and only logs the message.
            Write_Error(Now & " Objform;ShowInformationForm() ; " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Rebuilds the tree for the filer in IDFile in three levels. The filer node holds its
    ''' recipients, and each recipient node holds its forms. Keys and Tag hold the database IDs, and
    ''' image indexes 0 to 3 follow the depth.
    ''' </summary>
    Public Sub ShowTreeView()
        Try
            FormMain.TreeView.Nodes.Clear()
            Dim ds As New DataSet
            s = "select IDFILER,FilerName from Filer where IDFiler=" & IDFile
            FillData(ds, s)
            ' The "Welcome" entry is added first, so the filer node goes in after it at index 1.
            FormMain.TreeView.Nodes.Add("-1", "Welcome ! ", 0, 0)
            ' With no Filer row, Rows(0) throws here and the tree is left holding only the Welcome
            ' entry.
            node1 = FormMain.TreeView.Nodes.Insert(1, ds.Tables(0).Rows(0).Item(0).ToString, ds.Tables(0).Rows(0).Item(1).ToString, 1, 1)
            node1.Tag = ds.Tables(0).Rows(0).Item(0).ToString


            '////////// level recipient
            Dim ds2 As New DataSet
            Dim str As String = ""
            ' Recipients are listed in SSN order, and each shows its formatted SSN, or its EIN
            ' when the SSN is empty.
            s = "SELECT FILER.IDFILER,IDRECIPIENT,recipientName,recipient.RecipientSocialSecurityNumber,recipient.RecipientIdentificationNumber " & _
                " FROM recipient, FILER" & _
                " WHERE recipient.IDFILER = FILER.IDFILER and recipient.IDFILER=" & IDFile & _
                " order by recipient.RecipientSocialSecurityNumber"
            FillData(ds2, s)

            Dim ix As Integer = 0

            For Each dr_u1 As DataRow In ds2.Tables(0).Rows
                If dr_u1.Item("RecipientSocialSecurityNumber").ToString <> "" Then
                    str = changeSSN_out(dr_u1.Item("RecipientSocialSecurityNumber").ToString)
                Else
                    str = changeEIN_out(dr_u1.Item("RecipientIdentificationNumber").ToString)
                End If

                ' ix is the recipient's position. Because rows are inserted in query order, it
                ' always equals the current child count, so each recipient lands at the end.
                node2 = node1.Nodes.Insert(ix, dr_u1.Item("IDRECIPIENT").ToString, str, 2, 2)
                node2.ToolTipText = dr_u1.Item("RECIPIENTNAME").ToString
                node2.Tag = dr_u1.Item("IDRECIPIENT").ToString
                Dim idrecipient As String = dr_u1.Item("IDRECIPIENT").ToString
                Dim ds3 As New DataSet
                s = "SELECT IDform, codeform,IDFILER,IDRecipient,efile FROM RE_FORMS WHERE IDFILER=" & IDFile & " and IDRecipient=" & idrecipient
                FillData(ds3, s)
                For Each dr_u2 As DataRow In ds3.Tables(0).Rows
                    ' Past the end means at the end (as .NET takes it; Mono throws there).
                    node3 = node2.Nodes.Insert(Math.Min(ix, node2.Nodes.Count), dr_u2.Item("IDFORM").ToString, dr_u2.Item("codeform").ToString, 3, 3)
                    ' The form nodes reuse the recipient's ix as the insert index. For the third
                    ' recipient (ix = 2), the first three forms land at 0, 1 and 2, and a fourth
                    ' goes in at 2, ahead of the third.
                    node3.Tag = dr_u2.Item("IDFORM").ToString
                    ' An efile value that is neither empty nor a single space marks the form as
                    ' e-filed and gives it the colorefiled background.
                    If dr_u2.Item("efile").ToString <> " " And dr_u2.Item("efile").ToString <> "" Then
                        node3.BackColor = colorefiled()
                    End If
                Next
                ix = ix + 1
                node2.ExpandAll()
            Next

            FormMain.TreeView.ExpandAll()
            node1.EnsureVisible()
            node1.BackColor = Color.LightGray
            node1.ForeColor = Color.Black
            ' treenode is left pointing at the filer node, and the filer node is shown
            ' highlighted.
            treenode = node1

        Catch ex As Exception
            Write_Error(Now & " Objform;SHowTreeView() ; " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Shows f inside Panel2 as the only hosted form. When f cannot be shown, a new instance of the
    ''' same class is built by reflection and shown instead.
    ''' </summary>
    Public Sub ShowForm(ByVal f As Form)
        ' Clearing first keeps exactly one hosted form, which the fill routines rely on when they
        ' search Panel2 by name.
        FormMain.SplitFrm.Panel2.Controls.Clear()
        ' A form must stop being top-level before it can be given a control as Parent, and Manual
        ' keeps the position that CenterInParent sets.
        f.TopLevel = False
        f.StartPosition = FormStartPosition.Manual
        f.Parent = FormMain.SplitFrm.Panel2
        FormMain.CenterInParent(FormMain.SplitFrm.Panel2, f)
        Try
            f.Show()
        Catch ex As Exception
            ' The disposed form leaves Panel2, else Mono selects it when the new one closes.
            f.Parent = Nothing
            Dim fnew As New Form
            Dim str As String = ""
            Dim foldr As New Form
            ' The replacement type is looked up in f's own assembly by the full name
            ' "SolleRex.<Name>", so f.Name must equal the class name.
            str = "SolleRex." & f.Name
            If str.Length > 0 Then
                Dim o As Object
                ' The class must be in namespace SolleRex with a name equal to the form's Name.
                ' Otherwise t is Nothing and CreateInstance throws out of this method.
                Dim t As Type = f.GetType.Assembly.GetType(str)
                o = Activator.CreateInstance(t)
                fnew = CType(o, Form)
            End If
            ' The new instance is hosted the same way as f above. Its own Show is not guarded, so
            ' a failure here leaves ShowForm.
            fnew.TopLevel = False
            fnew.StartPosition = FormStartPosition.Manual
            fnew.Parent = FormMain.SplitFrm.Panel2
            FormMain.CenterInParent(FormMain.SplitFrm.Panel2, fnew)
            fnew.Show()
        End Try
    End Sub
    ''' <summary>
    ''' Copies one row into every GroupBox control of the hosted form whose name equals a column.
    ''' Unlike ShowInformationForm, this covers all group boxes, uses its own connection and passes
    ''' the id as a query parameter.
    ''' </summary>
    Sub DisplayForm(ByVal frm As Form, ByVal id As String)
        Dim con1 As New OleDb.OleDbConnection
        con1 = conn.Connect
        Try
            ' An open failure is ignored. Fill opens a closed connection itself, so any real error
            ' comes from Fill and is logged below.
            con1.Open()
        Catch ex As Exception
        End Try
        Try
            Dim cmd As New OleDb.OleDbCommand
            Dim da As New OleDb.OleDbDataAdapter
            Dim ds As New DataSet
            Dim str As String = ""
            str = Replace(frm.Name, "Frm", "", 1, -1, CompareMethod.Text)
            Dim col(4) As Integer
            Dim a As Integer = 0
            cmd = con1.CreateCommand
            ' For W3, 1096 and 8935T, id is a filer ID, and the left join still returns the Filer
            ' columns when no form row exists. For the other tables, id is the form's IDForm.
            If str = "W3" Or str = "1096" Or str = "8935T" Then

                cmd.CommandText = "Select *  from  Filer left  join [" & str & "]  on [" & str & "].IDFILER =Filer.IDFILER where Filer.IDFILER= ?"

            Else
                cmd.CommandText = "select *  from [" & str & "] as F where F.IDForm= ?"

            End If
            ' OleDb binds "?" placeholders by position, so the parameter's name is not used for
            ' matching.
            cmd.Parameters.AddWithValue("@id", id)
            da.SelectCommand = cmd
            da.Fill(ds)
            If ds.Tables(0).Rows.Count > 0 Then

                ' Columns form the outer loop, so each control is checked once per column. Only
                ' its matching column writes the value, but the IDFILER, phone and zip branches
                ' below run on every pass.
                For j As Integer = 0 To ds.Tables(0).Columns.Count - 1
                    Dim collum As String = ds.Tables(0).Columns(j).Caption

                    For Each c As Control In FormMain.SplitFrm.Panel2.Controls

                        If c.Name.Equals(frm.Name) Then
                            frm = CType(c, Form)

                            For Each ct As Control In frm.Controls
                                Dim gbx As New GroupBox
                                If ct.GetType.Equals(gbx.GetType) Then
                                    gbx = CType(ct, GroupBox)
                                    For Each c2 As Control In gbx.Controls
                                        If c2.Name.Equals(collum) Then
                                            ' Unlike ShowInformationForm, the value is trimmed
                                            ' before the zero test, so " 0" is also blanked.
                                            If ds.Tables(0).Rows(0).Item(j).ToString.Trim = "0.00" Or ds.Tables(0).Rows(0).Item(j).ToString.Trim = "0" Then
                                                c2.Text = ""
                                            Else
                                                c2.Text = ds.Tables(0).Rows(0).Item(j).ToString
                                            End If
                                            ' The filer ID box shows the EIN when one is stored,
                                            ' and falls back to the formatted SSN otherwise.
                                            If c2.Name = "FilerIdentificationNumber" Then
                                                If ds.Tables(0).Rows(0).Item("FilerIdentificationNumber").ToString <> "" Then
                                                    c2.Text = changeEIN_out(ds.Tables(0).Rows(0).Item("FilerIdentificationNumber").ToString)
                                                Else
                                                    c2.Text = changeSSN_out(ds.Tables(0).Rows(0).Item("FilerSocialSecurityNumber").ToString)
                                                End If
                                            End If
                                        End If
                                        If c2.Name = "IDFILER" Then
                                            Try
                                                ' "Filer.IDFILER" exists only when the join returns
                                                ' IDFILER from both tables. Otherwise the lookup
                                                ' throws and is ignored, leaving whatever the name
                                                ' match wrote.
                                                c2.Text = ds.Tables(0).Rows(0).Item("Filer.IDFILER").ToString
                                            Catch ex As Exception

                                            End Try

                                        ElseIf c2.Name = "FilerFax" Or c2.Name = "FilerTelephone" Or c2.Name = "RecipientTelephone" Then
                                            ' These boxes are formatted from their current text,
                                            ' so they depend on the column match having filled
                                            ' them in.
                                            c2.Text = changphone_out(c2.Text)
                                        ElseIf c2.Name = "FilerCityStateZipcode" Then
                                            ' The combined box is built from separate filer
                                            ' columns, as in ShowInformationForm, for example
                                            ' "Springfield IL, 62701".
                                            c2.Text = ds.Tables(0).Rows(0).Item("FilerCity").ToString & " " & ds.Tables(0).Rows(0).Item("FilerState").ToString & ", " & JoinZip(ds.Tables(0).Rows(0).Item("FilerZipcode").ToString, ds.Tables(0).Rows(0).Item("FilerZipcodeExt").ToString)

                                        End If

                                    Next
                                End If
                            Next
                        End If
                    Next
                Next

            End If
            ' Closing is inside the Try, so after an exception the connection stays open.
            con1.Close()
        Catch ex As Exception
            ' Errors are logged with the current time and the method name, and the form keeps the
            ' values written before the failure.
            Write_Error(Now & " Objform;DisplayForm() ; " & ex.Message)
        End Try
    End Sub
End Module
