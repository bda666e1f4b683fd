' Copies stored filer and recipient data from the database into the text boxes of WinForms
' screens, reading over OleDb through the shared con connection that conn.Connect supplies.
' ShowInformationRecipient reads one RECIPIENT row and fills the recipient entry form, building
' name parts from a combined name and passing tax ids and phone numbers through changeSSN_out,
' changeEIN_out and changphone_out. ShowInformationForm_Pre joins Filer, Recipient and a table
' named after the given form, then fills the boxes inside one numbered group box of that form's
' live instance under FormMain.SplitFrm.Panel2. Neither method throws: any error is written with a
' timestamp through Write_Error, and boxes already filled keep their new text.
Imports DataAccessLayer
Imports System.Data.OleDb
Imports Microsoft.VisualBasic
Imports System.Windows.Forms
Partial Module ObjFrm
    'connect db phys

    Public Sub ShowInformationRecipient(ByVal id As String)
        ' frRe points at the default instance of FrmRecipientDataEntries, so the boxes filled
        ' below are the ones on that shared form.
        frRe = FrmRecipientDataEntries
        Try
            con = conn.Connect()
            ' Open fails when the shared connection is already open, and the empty handler lets
            ' that case go on with the open connection; Fill opens a closed connection by itself.
            Try
                con.Open()
            Catch ex As Exception

            End Try
            Dim cmd As New OleDbCommand
            Dim da As New OleDbDataAdapter

            Dim ds As New DataSet
            cmd = con.CreateCommand
            cmd.CommandText = "select * from RECIPIENT where IDRECIPIENT=?"
            ' OleDb binds parameters by position, so the "?" name is ignored. CLng throws on an id
            ' that is not numeric, which lands in the outer handler and fills nothing.
            cmd.Parameters.AddWithValue("?", CLng(id))
            da.SelectCommand = cmd
            da.Fill(ds)

            ' Every column the query returns must have a handling branch or a text box of the same
            ' name. Controls.Find with 1 (True) searches nested containers, and indexing (0) on an
            ' empty result throws, which stops the loop and leaves later columns unfilled. Rows(0)
            ' also throws when no recipient has this id.
            For i As Integer = 0 To ds.Tables(0).Columns.Count - 1
                Dim name As String = ds.Tables(0).Columns(i).Caption
                Dim txt As New TextBox
                If name = "RecipientFirstName" Then
                    ' The split only runs when RecipientName has text. If RecipientName is empty,
                    ' the three name boxes show the separate name columns as stored.
                    If ds.Tables(0).Rows(0).Item("RecipientName").ToString = "" Then
                        txt = frRe.Controls.Find("RecipientFirstName", 1)(0)
                        txt.Text = ds.Tables(0).Rows(0).Item("RecipientFirstName").ToString
                    ElseIf ds.Tables(0).Rows(0).Item("RecipientFirstName").ToString = "" Then
                        txt = frRe.Controls.Find("RecipientFirstName", 1)(0)
                        Dim arr() As String
                        Dim Opstring As String
                        Opstring = ds.Tables(0).Rows(0).Item("RecipientName").ToString
                        ' Split on a single space, so "John A Smith" gives {"John", "A", "Smith"}
                        ' and the first name is "John"; a double space yields an empty entry that
                        ' shifts the later parts.
                        arr = Split(Opstring, " ")
                        txt.Text = arr(0)
                    Else
                        txt = frRe.Controls.Find("RecipientFirstName", 1)(0)
                        txt.Text = ds.Tables(0).Rows(0).Item("RecipientFirstName").ToString
                    End If
                ElseIf name = "RecipientMiddleName" Then
                    If ds.Tables(0).Rows(0).Item("RecipientName").ToString = "" Then
                        txt = frRe.Controls.Find("RecipientMiddleName", 1)(0)
                        txt.Text = ds.Tables(0).Rows(0).Item("RecipientMiddleName").ToString
                    ElseIf ds.Tables(0).Rows(0).Item("RecipientMiddleName").ToString = "" Then
                        txt = frRe.Controls.Find("RecipientMiddleName", 1)(0)
                        Dim arr() As String
                        Dim Opstring As String
                        Opstring = ds.Tables(0).Rows(0).Item("RecipientName").ToString
                        arr = Split(Opstring, " ")
                        ' Only three or more words produce a middle name: "John Smith" gives an
                        ' empty box, "John A Smith" gives "A", and "John A B Smith" gives "A".
                        If arr.Length <= 2 Then
                            txt.Text = ""
                        Else
                            txt.Text = arr(1)
                        End If
                    Else
                        txt = frRe.Controls.Find("RecipientMiddleName", 1)(0)
                        txt.Text = ds.Tables(0).Rows(0).Item("RecipientMiddleName").ToString
                    End If
                ElseIf name = "RecipientLastName" Then
                    If ds.Tables(0).Rows(0).Item("RecipientName").ToString = "" Then
                        txt = frRe.Controls.Find("RecipientLastName", 1)(0)
                        txt.Text = ds.Tables(0).Rows(0).Item("RecipientLastName").ToString
                    ElseIf ds.Tables(0).Rows(0).Item("RecipientLastName").ToString = "" Then
                        txt = frRe.Controls.Find("RecipientLastName", 1)(0)
                        Dim arr() As String
                        Dim Opstring As String
                        Opstring = ds.Tables(0).Rows(0).Item("RecipientName").ToString
                        arr = Split(Opstring, " ")
                        ' One word leaves the last name empty, two words take the second ("John
                        ' Smith" gives "Smith"), and three or more take the third, so "John A B
                        ' Smith" gives "B" and any fourth word is not shown.
                        If arr.Length = 1 Then
                            txt.Text = ""
                        ElseIf arr.Length = 2 Then
                            txt.Text = arr(1)
                        Else
                            txt.Text = arr(2)
                        End If
                    Else
                        txt = frRe.Controls.Find("RecipientLastName", 1)(0)
                        txt.Text = ds.Tables(0).Rows(0).Item("RecipientLastName").ToString
                    End If
                ElseIf name = "RecipientSocialSecurityNumber" Then
                    ' Both tax-id columns write the same EIN_SSN box with the same rule, so the
                    ' result does not depend on which column comes first: a non-empty SSN is shown
                    ' in SSN format, otherwise the identification number in EIN format.
                    txt = frRe.Controls.Find("EIN_SSN", 1)(0)

                    If ds.Tables(0).Rows(0).Item("RecipientSocialSecurityNumber").ToString <> "" Then
                        txt.Text = changeSSN_out(ds.Tables(0).Rows(0).Item("RecipientSocialSecurityNumber").ToString)
                    Else
                        txt.Text = changeEIN_out(ds.Tables(0).Rows(0).Item("RecipientIdentificationNumber").ToString)
                    End If
                ElseIf name = "RecipientIdentificationNumber" Then
                    txt = frRe.Controls.Find("EIN_SSN", 1)(0)

                    If ds.Tables(0).Rows(0).Item("RecipientSocialSecurityNumber").ToString <> "" Then
                        txt.Text = changeSSN_out(ds.Tables(0).Rows(0).Item("RecipientSocialSecurityNumber").ToString)
                    Else
                        txt.Text = changeEIN_out(ds.Tables(0).Rows(0).Item("RecipientIdentificationNumber").ToString)
                    End If
                Else
                    ' Any other column goes to the box with the same name as raw text; telephone
                    ' and fax are then reformatted from that text through changphone_out.
                    txt = frRe.Controls.Find(name, 1)(0)
                    txt.Text = ds.Tables(0).Rows(0).Item(i).ToString
                    If txt.Name = "RecipientTelephone" Then
                        txt.Text = changphone_out(txt.Text)
                    End If
                    If txt.Name = "RecipientFax" Then
                        txt.Text = changphone_out(txt.Text)
                    End If
                End If
            Next
            ' Update repaints the invalidated parts of the form at once, so the new values show
            ' before the caller goes on.
            FrmRecipientDataEntries.Update()
        Catch ex As Exception
            Write_Error(Now & " Objform;ShowInformationRecipient() ; " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' index picks both the group box "Frame1_" &amp; index and the "_" &amp; index suffix on the
    ''' text box names inside it; idForm is used for most forms, idFiler only for W3 and 1096.
    ''' </summary>
    Public Sub ShowInformationForm_Pre(ByVal index As Integer, ByVal frm As System.Windows.Forms.Form, ByVal idForm As String, ByVal idFiler As String, ByVal idRecip As String)
        Try
            con = conn.Connect()
            Try
                con.Open()
            Catch ex As Exception

            End Try
            Dim cmd As New OleDbCommand
            Dim da As New OleDbDataAdapter
            Dim ds As New DataSet
            Dim objfrm As String = ""
            ' The form name minus every "Frm" (case-insensitive) is used as the table name, for
            ' example "FrmW2" gives "W2". It is joined into the SQL text because a table name
            ' cannot be a parameter.
            objfrm = Replace(frm.Name, "Frm", "", 1, -1, CompareMethod.Text)

            cmd = con.CreateCommand
            ' W3 and 1096 rows are found through the filer id, and every other form through its
            ' IDFORM; in both cases the recipient id is the second positional parameter.
            If objfrm = "W3" Or objfrm = "1096" Then
                cmd.CommandText = "Select * From Filer As F, Recipient As R, " & objfrm & " Where F.IDFILER=R.IDFILER And F.IDFILER=[" & objfrm & "].IDFILER And F.IDFILER=? And R.IDRECIPIENT=?"
                cmd.Parameters.AddWithValue("?", CLng(idFiler))
                cmd.Parameters.AddWithValue("?", CLng(idRecip))
            Else
                cmd.CommandText = "Select * From Filer As F, Recipient As R, " & objfrm & " Where F.IDFILER=R.IDFILER And F.IDFILER=[" & objfrm & "].IDFILER And [" & objfrm & "].IDFORM=? And R.IDRECIPIENT=?"
                cmd.Parameters.AddWithValue("?", CLng(idForm))
                cmd.Parameters.AddWithValue("?", CLng(idRecip))
            End If
            da.SelectCommand = cmd
            da.Fill(ds)
            ' When the join returns no row the method changes nothing and logs nothing.
            If ds.Tables(0).Rows.Count > 0 Then
                ' The frm argument is replaced by the control in the panel with the same Name, so
                ' the boxes filled are those of the instance shown there. Because frm is passed
                ' ByVal, the caller's reference is unchanged.
                For Each c1 As Control In FormMain.SplitFrm.Panel2.Controls
                    If c1.Name.Equals(frm.Name) Then
                        frm = c1
                        For Each c As Control In frm.Controls
                            ' The new GroupBox only supplies a type to compare with; the exact
                            ' type check does not match subclasses of GroupBox.
                            Dim gr As New GroupBox
                            If c.GetType.Equals(gr.GetType) Then
                                gr = c
                                If gr.Name = "Frame1_" & index Then
                                    ' The chosen group box is made visible so that a hidden entry
                                    ' frame shows its data.
                                    If gr.Visible = False Then
                                        gr.Visible = True
                                    End If
                                    For Each cl As Control In gr.Controls
                                        Dim txt As New TextBox
                                        If cl.GetType.Equals(txt.GetType) Then

                                            ' Each text box is checked against every column. When
                                            ' its name equals the column name plus "_" & index,
                                            ' for example "RecipientCity_1" with index 1, it is
                                            ' renamed to the bare column name. The rename persists
                                            ' on the control, so later calls find it already bare.
                                            For i As Integer = 0 To ds.Tables(0).Columns.Count - 1
                                                txt = cl
                                                Dim name As String = ds.Tables(0).Columns(i).Caption
                                                If txt.Name.Equals(name & "_" & index) Then
                                                    txt.Name = Replace(txt.Name, "_" & index, "", 1, -1, CompareMethod.Text)
                                                End If
                                                ' The composed-field branches do not depend on the
                                                ' current column, so for a box with one of these
                                                ' names the same text is written again on every
                                                ' column pass; they match only names that carry no
                                                ' index suffix.
                                                If txt.Name = "RecipientCityStateZipcode" Then
                                                    ' Recipient city and state are joined with a space
                                                    ' and the zip with a comma: "Austin", "TX" and a zip
                                                    ' give "Austin TX, " followed by the JoinZip result.
                                                    ' The filer version below puts a comma after the
                                                    ' city as well.
                                                    txt.Text = ds.Tables(0).Rows(0).Item("RecipientCity").ToString + " " + ds.Tables(0).Rows(0).Item("RecipientState").ToString + ", " + JoinZip(ds.Tables(0).Rows(0).Item("RecipientZipcode").ToString, ds.Tables(0).Rows(0).Item("RecipientZipcodeExt").ToString)
                                                ElseIf txt.Name = "RecipientZipcode" Then
                                                    txt.Text = JoinZip(ds.Tables(0).Rows(0).Item("RecipientZipcode").ToString, ds.Tables(0).Rows(0).Item("RecipientZipcodeExt").ToString)
                                                ElseIf txt.Name = "EmployeeSSN" Then
                                                    If ds.Tables(0).Rows(0).Item("RecipientSocialSecurityNumber").ToString <> "" Then
                                                        txt.Text = changeSSN_out(ds.Tables(0).Rows(0).Item("RecipientSocialSecurityNumber").ToString)
                                                    Else
                                                        ' When the SSN is empty, the identification number
                                                        ' is used but still formatted through changeSSN_out.
                                                        txt.Text = changeSSN_out(ds.Tables(0).Rows(0).Item("RecipientIdentificationNumber").ToString)
                                                    End If
                                                ElseIf txt.Name = "FilerCityStateZipcode" Then
                                                    txt.Text = ds.Tables(0).Rows(0).Item("FilerCity").ToString + ", " + ds.Tables(0).Rows(0).Item("FilerState").ToString + ", " + JoinZip(ds.Tables(0).Rows(0).Item("FilerZipcode").ToString, ds.Tables(0).Rows(0).Item("FilerZipcodeExt").ToString)
                                                ElseIf txt.Name = "FilerFullStreetAddress" Then
                                                    ' The comma between the two street lines is added
                                                    ' even when the second line is empty.
                                                    txt.Text = ds.Tables(0).Rows(0).Item("FilerStreetAddress").ToString + ", " + ds.Tables(0).Rows(0).Item("FilerStreetAddress1").ToString
                                                ElseIf txt.Name = "IDFILER" Then
                                                    ' The join returns IDFILER from more than one table,
                                                    ' so the value is read by the alias-qualified column
                                                    ' name; IDRECIPIENT below is read the same way.
                                                    txt.Text = ds.Tables(0).Rows(0).Item("F.IDFILER").ToString
                                                ElseIf txt.Name = "IDRECIPIENT" Then
                                                    txt.Text = ds.Tables(0).Rows(0).Item("R.IDRECIPIENT").ToString
                                                ElseIf txt.Name = "EmployerIdentificationNumber" Then
                                                    If ds.Tables(0).Rows(0).Item("FilerSocialSecurityNumber").ToString <> "" Then
                                                        txt.Text = changeSSN_out(ds.Tables(0).Rows(0).Item("FilerSocialSecurityNumber").ToString)
                                                    Else
                                                        txt.Text = changeEIN_out(ds.Tables(0).Rows(0).Item("FilerIdentificationNumber").ToString)
                                                    End If
                                                ElseIf txt.Name.Equals(name) Then
                                                    If txt.Name = "RecipientSocialSecurityNumber" Then
                                                        If ds.Tables(0).Rows(0).Item("RecipientSocialSecurityNumber").ToString <> "" Then
                                                            txt.Text = changeSSN_out(ds.Tables(0).Rows(0).Item("RecipientSocialSecurityNumber").ToString)
                                                        Else
                                                            txt.Text = changeSSN_out(ds.Tables(0).Rows(0).Item("RecipientIdentificationNumber").ToString)
                                                        End If
                                                    ElseIf txt.Name = "RecipientIdentificationNumber" Then
                                                        If ds.Tables(0).Rows(0).Item("RecipientIdentificationNumber").ToString <> "" Then
                                                            txt.Text = changeEIN_out(ds.Tables(0).Rows(0).Item("RecipientIdentificationNumber").ToString)
                                                        Else
                                                            txt.Text = changeEIN_out(ds.Tables(0).Rows(0).Item("RecipientSocialSecurityNumber").ToString)
                                                        End If
                                                    ElseIf txt.Name = "RecipientTelephone" Then
                                                        ' Item(i) is the current column, whose name equals
                                                        ' the box name here, so the stored telephone is
                                                        ' formatted through changphone_out; fax and the
                                                        ' filer numbers below work the same way.
                                                        txt.Text = changphone_out(ds.Tables(0).Rows(0).Item(i).ToString)
                                                    ElseIf txt.Name = "RecipientFax" Then
                                                        txt.Text = changphone_out(ds.Tables(0).Rows(0).Item(i).ToString)
                                                    ElseIf txt.Name = "FilerSocialSecurityNumber" Then
                                                        If ds.Tables(0).Rows(0).Item("FilerSocialSecurityNumber").ToString <> "" Then
                                                            txt.Text = changeSSN_out(ds.Tables(0).Rows(0).Item("FilerSocialSecurityNumber").ToString)
                                                        Else
                                                            txt.Text = changeEIN_out(ds.Tables(0).Rows(0).Item("FilerIdentificationNumber").ToString)
                                                        End If
                                                    ElseIf txt.Name = "FilerIdentificationNumber" Then
                                                        If ds.Tables(0).Rows(0).Item("FilerIdentificationNumber").ToString <> "" Then
                                                            txt.Text = changeEIN_out(ds.Tables(0).Rows(0).Item("FilerIdentificationNumber").ToString)
                                                        Else
                                                            txt.Text = changeSSN_out(ds.Tables(0).Rows(0).Item("FilerSocialSecurityNumber").ToString)
                                                        End If
                                                    ElseIf txt.Name = "FilerTelephone" Then
                                                        txt.Text = changphone_out(ds.Tables(0).Rows(0).Item(i).ToString)
                                                    ElseIf txt.Name = "FilerFax" Then
                                                        txt.Text = changphone_out(ds.Tables(0).Rows(0).Item(i).ToString)
                                                    Else
                                                        ' Any other matched column is copied as its raw
                                                        ' string value.
                                                        txt.Text = ds.Tables(0).Rows(0).Item(i).ToString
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
            ' The log entry names the method "ShowInformation_Pre", so a search of the error log
            ' needs that label.
            Write_Error(Now & " Objform;ShowInformation_Pre() ; " & ex.Message)
        End Try
    End Sub

End Module
