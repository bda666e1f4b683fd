' Lets a user enter one recipient record (an EIN or SSN, name parts, address, state, ZIP and
' contact fields) and save it to the RECIPIENT table over OleDb. Save_Click checks the typed
' number against the selected tree node and looks for duplicates. It then calls InsertRecipient
' when the node's Name is "-1", or UpdateRecipient with that Name as the key, and afterwards
' rewrites the node through Info_Node_Recipient. Both writers read RECIPIENT's columns and fill
' each parameter from the TextBox named like the column, with special cases for the number, name,
' phone and key columns. The number is typed in EIN_SSN, which swaps to the masked EIN_SSN1 once a
' dash fixes the EIN or SSN layout; these handlers share einParts, test, test1 and the ObjFrm key
' and keychar fields, and most other handlers recolor a field on focus or filter keystrokes.
Imports System.Data.OleDb
Imports System.Text.RegularExpressions


Public Class FrmRecipientDataEntries
    ''' <summary>
    ''' Replaced by ObjFrm.conn.Connect at the start of InsertRecipient and UpdateRecipient, so the
    ''' connection created here is not the one the writes use.
    ''' </summary>
    Dim con As New OleDbConnection
    Dim demid As Integer
    ''' <summary>
    ''' Dash-separated pieces from the last split made by the EIN_SSN handlers; its upper bound
    ''' tells an SSN layout (2) from an EIN layout (1) from a plain number (0). It is Nothing until
    ''' the first split, and UBound on Nothing throws, which the handlers' Catch blocks absorb.
    ''' </summary>
    Dim einParts() As String
    ''' <summary>
    ''' Digits of the current number with the dashes removed, rebuilt by each handler before use;
    ''' for example "12-3456789" becomes "123456789".
    ''' </summary>
    Dim test As String = ""
    ''' <summary>
    ''' Result of the last check_ssn or check_ein call in EIN_SSN1_LostFocus; it is not reset
    ''' between calls, so when neither pattern matches there, the earlier result is what gets
    ''' tested.
    ''' </summary>
    Dim test1 As Boolean

    ''' <summary>
    ''' Builds one INSERT covering every column of RECIPIENT and runs it, returning True when the
    ''' row is written. A validation message followed by Exit Function, or any exception swallowed
    ''' by the outer Catch, ends the function without a Return, so the caller gets the default
    ''' False.
    ''' </summary>
    Public Function InsertRecipient() As Boolean
        Try
            ' Open is wrapped on its own so that an exception there, such as the one raised for a
            ' connection that is already open, does not stop the insert.
            con = ObjFrm.conn.Connect
            Try
                con.Open()
            Catch e As Exception
            End Try
            ' The new key is taken before the column loop, because the IDRECIPIENT branch below
            ' copies ObjFrm.IDRecip into both the form field and the parameter.
            ObjFrm.IDRecip = ObjFrm.new_idform
            ' select query
            Dim daRECIPIENT As OleDbDataAdapter = New OleDbDataAdapter
            Dim dsRECIPIENT As DataSet = New DataSet
            ' Init command to select all rows from RECIPIENT
            Dim cmd As OleDbCommand = con.CreateCommand()
            cmd.CommandText = "select * from RECIPIENT"
            daRECIPIENT.SelectCommand = cmd
            ' The whole table is read only so the loop can walk its columns; their order fixes the
            ' order of the names, the "?" markers and the parameters alike.
            daRECIPIENT.Fill(dsRECIPIENT)
            Dim insertCmd As OleDbCommand = con.CreateCommand()
            Dim columnList As String = ""
            Dim valueList As String = ""
            ' For each column the loop appends the name, one "?" and one parameter in the same
            ' order; OleDb binds "?" markers by position, so the "@p" names are not what matches
            ' them.
            For i As Integer = 0 To dsRECIPIENT.Tables(0).Columns.Count - 1
                Dim colName As String
                colName = dsRECIPIENT.Tables(0).Columns(i).Caption
                columnList += colName & ","
                ' A fresh TextBox that is not on the form, used only to carry the converted value,
                ' so the visible fields keep what was typed; the final Else branch swaps it for
                ' the real control.
                Dim btn As TextBox = New TextBox
                ' The third character decides the kind of number: "123-45-6789" has a digit there
                ' and is stored as an SSN, while "12-3456789" has a dash and goes to the
                ' identification column. Whichever of the two columns does not match receives an
                ' empty string.
                If (dsRECIPIENT.Tables(0).Columns(i).Caption = "RecipientSocialSecurityNumber") Then
                    If EIN_SSN.Text = "" Then
                        MsgBox("No EIN was entered. Please type the number!")
                        EIN_SSN.Focus()
                        ' Leaves without a Return, so after the message the function yields False.
                        Exit Function
                    ElseIf IsNumeric(EIN_SSN.Text.Substring(2, 1)) Then
                        ' 11 is the length of the dashed SSN layout, nine digits plus two dashes.
                        If Len(EIN_SSN.Text) <> 11 Then
                            MsgBox("You entered an invalid EIN. Please check the number and type again!")
                            EIN_SSN.Focus()
                            Exit Function
                        Else
                            btn.Text = ObjFrm.changeSSN_in(EIN_SSN.Text)
                        End If
                    Else
                        btn.Text = ""
                    End If
                ElseIf (dsRECIPIENT.Tables(0).Columns(i).Caption = "RecipientIdentificationNumber") Then
                    If EIN_SSN.Text = "" Then
                        MsgBox("No EIN was entered. Please type the number again!")
                        EIN_SSN.Focus()
                        Exit Function
                    ElseIf Not IsNumeric(EIN_SSN.Text.Substring(2, 1)) Then
                        ' 10 is the length of the dashed EIN layout, nine digits plus one dash.
                        If Len(EIN_SSN.Text) <> 10 Then
                            MsgBox("You entered an invalid EIN. Please check the number and type again!")
                            EIN_SSN.Focus()
                            Exit Function
                        Else
                            btn.Text = ObjFrm.changeEIN_in(EIN_SSN.Text)
                        End If
                    Else
                        btn.Text = ""
                    End If
                ElseIf (dsRECIPIENT.Tables(0).Columns(i).Caption = "RecipientName") Then
                    ' The last name passes through ObjFrm.replace_text; the middle name is joined
                    ' in only when it is not blank after trimming, so an empty middle name adds no
                    ' extra space.
                    If (RecipientMiddleName.Text.Trim = "") Then
                        btn.Text = RecipientFirstName.Text.Trim & " " & ObjFrm.replace_text(RecipientLastName.Text.Trim)
                    Else
                        btn.Text = RecipientFirstName.Text.Trim & " " & RecipientMiddleName.Text.Trim & " " & ObjFrm.replace_text(RecipientLastName.Text.Trim)
                    End If

                ElseIf (dsRECIPIENT.Tables(0).Columns(i).Caption = "RecipientTelephone" Or dsRECIPIENT.Tables(0).Columns(i).Caption = "RecipientFax") Then
                    ' The digits go into the fresh box, so the screen keeps the number as shown.
                    btn.Text = ObjFrm.changphone_in(Me.Controls.Find(colName, True)(0).Text.Trim)
                ElseIf (dsRECIPIENT.Tables(0).Columns(i).Caption = "RecipientLastName") Then
                    btn.Text = ObjFrm.replace_text(RecipientLastName.Text.Trim)
                Else
                    ' Every other column needs a TextBox whose Name equals the column caption; if
                    ' none is found, indexing (0) throws, and a control of another type makes
                    ' DirectCast throw, both ending in False.
                    btn = DirectCast(Me.Controls.Find(colName, True)(0), TextBox)
                    ' The two key columns ignore what is on screen: IDFILER takes ObjFrm.IDFile
                    ' and IDRECIPIENT the key chosen at the start, and both are written back to
                    ' the form, where Save_Click later reads IDRECIPIENT.Text.
                    If btn.Name = "IDFILER" Then
                        IDFILER.Text = ObjFrm.IDFile
                        btn.Text = IDFILER.Text
                    End If
                    If btn.Name = "IDRECIPIENT" Then
                        IDRECIPIENT.Text = ObjFrm.IDRecip
                        btn.Text = IDRECIPIENT.Text
                    End If
                End If
                valueList += "?, "
                ' Values are trimmed before binding, so leading or trailing spaces never reach the
                ' table.
                insertCmd.Parameters.AddWithValue("@p" & i.ToString(), btn.Text.Trim)
            Next
            ' Cuts the trailing comma; for valueList this also drops the space after it, so "?, ?,
            ' " becomes "?, ?". With no columns LastIndexOf returns -1 and Substring throws.
            columnList = columnList.Substring(0, columnList.LastIndexOf(","))
            valueList = valueList.Substring(0, valueList.LastIndexOf(","))
            ' The statement text is also kept in ObjFrm.sql for other code to read after the call.
            ObjFrm.sql = "insert into RECIPIENT ( " & columnList & " ) values (" & valueList & ")"
            insertCmd.CommandText = ObjFrm.sql
            insertCmd.ExecuteNonQuery()
            Return True
        Catch ex As Exception
        End Try
    End Function


    ''' <summary>
    ''' Writes the form back onto the RECIPIENT row whose IDRecipient equals id, using the same
    ''' column walk as InsertRecipient but skipping IDRECIPIENT. It returns True on success and
    ''' False from the Catch; the validation exits end without a Return and so also yield False.
    ''' </summary>
    Public Function UpdateRecipient(ByVal id As String) As Boolean
        Try
            con = ObjFrm.conn.Connect
            Try
                con.Open()
            Catch e As Exception
            End Try
            ' update query
            Dim sql As String = "Update RECIPIENT set "
            Dim updateCmd As OleDbCommand = con.CreateCommand()
            Dim daRECIPIENT As OleDbDataAdapter = New OleDbDataAdapter
            Dim dsRECIPIENT As DataSet = New DataSet
            ' Init command to select all rows from RECIPIENT
            Dim cmd As OleDbCommand = con.CreateCommand()
            cmd.CommandText = "select * from RECIPIENT"
            daRECIPIENT.SelectCommand = cmd
            daRECIPIENT.Fill(dsRECIPIENT)
            For i As Integer = 0 To dsRECIPIENT.Tables(0).Columns.Count - 1
                Dim colName As String
                colName = dsRECIPIENT.Tables(0).Columns(i).Caption
                Dim btn As TextBox = New TextBox
                ' IDRECIPIENT is left out of the SET list, so the key itself is never changed and
                ' no parameter is added for it, which keeps the parameters aligned with the "?"
                ' markers.
                If (dsRECIPIENT.Tables(0).Columns(i).Caption <> "IDRECIPIENT") Then
                    If (dsRECIPIENT.Tables(0).Columns(i).Caption = "RecipientSocialSecurityNumber") Then
                        If EIN_SSN.Text = "" Then
                            MsgBox("No EIN was entered. Please type the number!")
                            EIN_SSN.Focus()
                            Exit Function
                        ElseIf IsNumeric(EIN_SSN.Text.Substring(2, 1)) Then
                            ' This length test uses "<", so any text of 11 or more characters
                            ' passes, whereas InsertRecipient requires exactly 11.
                            If Len(EIN_SSN.Text) < 11 Then
                                MsgBox("You entered an invalid EIN. Please check the number and type again!")
                                EIN_SSN.Focus()
                                Exit Function
                            Else
                                btn.Text = ObjFrm.changeSSN_in(EIN_SSN.Text)
                            End If
                        Else
                            btn.Text = ""
                        End If
                    ElseIf (dsRECIPIENT.Tables(0).Columns(i).Caption = "RecipientIdentificationNumber") Then
                        If EIN_SSN.Text = "" Then
                            MsgBox("No EIN was entered. Please type the number!")
                            EIN_SSN.Focus()
                            Exit Function
                        ElseIf Not IsNumeric(EIN_SSN.Text.Substring(2, 1)) Then
                            If Len(EIN_SSN.Text) < 10 Then
                                MsgBox("You entered an invalid EIN. Please check the number and type again!")
                                EIN_SSN.Focus()
                                Exit Function
                            Else
                                btn.Text = ObjFrm.changeEIN_in(EIN_SSN.Text)
                            End If
                        Else
                            btn.Text = ""
                        End If
                    ElseIf (dsRECIPIENT.Tables(0).Columns(i).Caption = "RecipientName") Then
                        ' This test does not trim, so a middle name made only of spaces takes the
                        ' first branch, where trimming turns it into an empty part between two
                        ' spaces.
                        If (RecipientMiddleName.Text <> "") Then
                            btn.Text = RecipientFirstName.Text.Trim & " " & RecipientMiddleName.Text.Trim & " " & ObjFrm.replace_text(RecipientLastName.Text.Trim)
                        Else
                            btn.Text = RecipientFirstName.Text.Trim & " " & ObjFrm.replace_text(RecipientLastName.Text.Trim)
                        End If
                    ElseIf (dsRECIPIENT.Tables(0).Columns(i).Caption = "RecipientLastName") Then
                        ' The last name goes to replace_text untrimmed here; the result is trimmed
                        ' only when it is bound below.
                        btn.Text = ObjFrm.replace_text(RecipientLastName.Text)
                    ElseIf (dsRECIPIENT.Tables(0).Columns(i).Caption = "RecipientTelephone" Or dsRECIPIENT.Tables(0).Columns(i).Caption = "RecipientFax") Then
                        ' Here btn is the form's own control, so converting the number also
                        ' changes what the screen shows. Only text starting with "(" is converted;
                        ' anything else is stored as typed.
                        btn = DirectCast(Me.Controls.Find(colName, True)(0), TextBox)
                        If (btn.Text.StartsWith("(")) Then
                            btn.Text = ObjFrm.changphone_in(btn.Text)
                        End If
                    Else
                        btn = DirectCast(Me.Controls.Find(colName, True)(0), TextBox)
                    End If
                    ' With columns A and B this builds "Update RECIPIENT set A=?,B=?,", and after
                    ' the trailing comma is cut the WHERE clause makes "Update RECIPIENT set
                    ' A=?,B=? where IDRecipient= ?".
                    sql += colName & "=?,"
                    updateCmd.Parameters.AddWithValue("@p" & i.ToString(), btn.Text.Trim)
                End If
            Next
            sql = sql.Substring(0, sql.LastIndexOf(","))
            sql = sql & " where IDRecipient= ?"
            ' Added after all column parameters so that it binds to the last "?", the one in the
            ' WHERE clause.
            updateCmd.Parameters.AddWithValue("@id", id)
            ObjFrm.sql = sql
            updateCmd.CommandText = sql
            updateCmd.ExecuteNonQuery()
            Return True
        Catch ex As Exception
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Each field's GotFocus and LostFocus pass the control to ObjFrm.CTL_GOTFOCUS_COLOR and
    ''' CTL_LOSTFOCUS_COLOR; the handlers below follow this pattern and add only field-specific
    ''' steps.
    ''' </summary>
    Private Sub Email_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles RecipientEmail.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(RecipientEmail)
    End Sub

    Private Sub Email_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles RecipientEmail.LostFocus
        ObjFrm.CTL_LOSTFOCUS_COLOR(RecipientEmail)
        ' check_email is called only for a non-empty address, so the field may be left blank.
        If RecipientEmail.Text <> "" Then
            ObjFrm.check_email(RecipientEmail)
        End If
    End Sub

    Private Sub Fax_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles RecipientFax.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(RecipientFax)
    End Sub

    Private Sub Fax_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles RecipientFax.KeyPress
        ' Keeps digits (codes 48 to 57), the period (46) and Backspace (8); any other key is
        ' replaced by Chr(0), which the TextBox does not insert.
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 8 Then
        Else
            e.KeyChar = Chr(0)
        End If
    End Sub

    Private Sub Fax_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles RecipientFax.LostFocus
        ObjFrm.CTL_LOSTFOCUS_COLOR(RecipientFax)
        ' The typed number is reformatted by ObjFrm.txtPhone when focus leaves; the save methods
        ' later convert that display form through changphone_in.
        RecipientFax.Text = ObjFrm.txtPhone(RecipientFax.Text.Trim)
    End Sub

    Private Sub RecipientAccountNumber_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles RecipientAccountNumber.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(RecipientAccountNumber)
    End Sub

    Private Sub RecipientAccountNumber_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles RecipientAccountNumber.LostFocus
        ObjFrm.CTL_LOSTFOCUS_COLOR(RecipientAccountNumber)
    End Sub

    Private Sub RecipientAddress2_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles RecipientAddress2.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(RecipientAddress2)
    End Sub

    Private Sub RecipientAddress2_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles RecipientAddress2.LostFocus
        ObjFrm.CTL_LOSTFOCUS_COLOR(RecipientAddress2)
    End Sub

    Private Sub RecipientFirstName_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles RecipientFirstName.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(RecipientFirstName)
    End Sub

    Private Sub RecipientFirstName_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles RecipientFirstName.KeyPress
        ' Blocks digits only; letters, punctuation and control keys pass through.
        If Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57 Then
            e.KeyChar = Chr(0)
        End If
    End Sub

    Private Sub RecipientFirstName_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles RecipientFirstName.LostFocus
        ObjFrm.CTL_LOSTFOCUS_COLOR(RecipientFirstName)
    End Sub

    Private Sub RecipientForeignEntityIndicator_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles RecipientForeignEntityIndicator.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(RecipientForeignEntityIndicator)
    End Sub

    Private Sub RecipientForeignEntityIndicator_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles RecipientForeignEntityIndicator.LostFocus
        ObjFrm.CTL_LOSTFOCUS_COLOR(RecipientForeignEntityIndicator)
    End Sub

    Private Sub RecipientLastName_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles RecipientLastName.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(RecipientLastName)
    End Sub

    Private Sub RecipientLastName_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles RecipientLastName.KeyPress
        If Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57 Then
            e.KeyChar = Chr(0)
        End If
    End Sub

    Private Sub RecipientLastName_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles RecipientLastName.LostFocus
        ObjFrm.CTL_LOSTFOCUS_COLOR(RecipientLastName)
    End Sub

    Private Sub RecipientMiddleName_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles RecipientMiddleName.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(RecipientMiddleName)
    End Sub

    Private Sub RecipientMiddleName_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles RecipientMiddleName.KeyPress
        If Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57 Then
            e.KeyChar = Chr(0)
        End If
    End Sub

    Private Sub RecipientMiddleName_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles RecipientMiddleName.LostFocus
        ObjFrm.CTL_LOSTFOCUS_COLOR(RecipientMiddleName)
    End Sub

    Private Sub RecipientName_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles RecipientName.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(RecipientName)
    End Sub

    Private Sub RecipientName_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles RecipientName.KeyPress
        If Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57 Then
            e.KeyChar = Chr(0)
        End If
    End Sub

    Private Sub RecipientName_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles RecipientName.LostFocus
        ObjFrm.CTL_LOSTFOCUS_COLOR(RecipientName)
    End Sub

    Private Sub RecipientName1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles RecipientName1.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(RecipientName1)
    End Sub

    Private Sub RecipientName1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles RecipientName1.KeyPress
        If Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57 Then
            e.KeyChar = Chr(0)
        End If
    End Sub

    Private Sub RecipientName1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles RecipientName1.LostFocus
        ObjFrm.CTL_LOSTFOCUS_COLOR(RecipientName1)
    End Sub

    Private Sub RecipientNameControl_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles RecipientNameControl.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(RecipientNameControl)
    End Sub

    Private Sub RecipientNameControl_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles RecipientNameControl.KeyPress

    End Sub

    Private Sub RecipientNameControl_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles RecipientNameControl.LostFocus
        ObjFrm.CTL_LOSTFOCUS_COLOR(RecipientNameControl)
    End Sub

    Private Sub RecipientOfficeControl_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles RecipientOfficeControl.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(RecipientOfficeControl)
    End Sub

    Private Sub RecipientOfficeControl_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles RecipientOfficeControl.LostFocus
        ObjFrm.CTL_LOSTFOCUS_COLOR(RecipientOfficeControl)
    End Sub

    Private Sub RecipientState_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles RecipientState.GotFocus
        ' The current code is saved in ObjFrm.s and written back at the end, so anything the
        ' list's events write into the field while the list is being shown and filled is undone.
        ObjFrm.s = RecipientState.Text
        Istate.Visible = True
        RecipientState.SelectionStart = 0
        If (RecipientState.Text.Trim = "") Then
            ' An empty field shows the placeholder entry in the list instead of a state.
            Istate.Text = "XX_Select State..."
        End If
        ObjFrm.CTL_GOTFOCUS_COLOR(RecipientState)
        RecipientState.Focus()
        RecipientState.Text = ObjFrm.s
    End Sub

    Private Sub RecipientState_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles RecipientState.KeyPress
        If Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57 Then
            e.KeyChar = Chr(0)
        End If
    End Sub

    Private Sub RecipientState_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles RecipientState.LostFocus
        ' Clears the two-letter prefix of the placeholder entry if it reached the field.
        If Trim(RecipientState.Text) = "XX" Then
            RecipientState.Text = ""
        End If
        ObjFrm.CTL_LOSTFOCUS_COLOR(RecipientState)
    End Sub

    Private Sub Istate_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Istate.Click
        ' Clicking the list hands it to ObjFrm.dropdownCombo.
        ObjFrm.dropdownCombo(Istate)
    End Sub

    Private Sub Istate_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Istate.GotFocus
        ' Focusing the list behaves the same as clicking it.
        Istate_Click(sender, e)

    End Sub

    Private Sub Istate_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Istate.KeyPress
        ' Enter (13) is swallowed while the list has focus.
        If Asc(e.KeyChar) = 13 Then
            e.KeyChar = Chr(0)
        End If
    End Sub
    Private Sub Istate_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Istate.SelectedIndexChanged
        ' Only the first two characters of the chosen item are copied, so an item beginning "CA"
        ' sets "CA"; the placeholder entry sets an empty field instead.
        If Istate.Text.Trim = "XX_Select State..." Then
            RecipientState.Text = ""
        Else
            RecipientState.Text = Strings.Left(Istate.Text, 2)
        End If
    End Sub

    Private Sub Istate_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Istate.LostFocus
        ' The list is shown only while it or the state field is in use.
        Istate.Visible = False
    End Sub

    Private Sub StreetAddress_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles RecipientStreetAddress.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(RecipientStreetAddress)
    End Sub

    Private Sub StreetAddress_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles RecipientStreetAddress.LostFocus
        ObjFrm.CTL_LOSTFOCUS_COLOR(RecipientStreetAddress)
    End Sub

    Private Sub StreetAddress1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles RecipientStreetAddress1.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(RecipientStreetAddress1)
    End Sub

    Private Sub StreetAddress1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles RecipientStreetAddress1.LostFocus
        ObjFrm.CTL_LOSTFOCUS_COLOR(RecipientStreetAddress1)
    End Sub

    Private Sub Telephone_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles RecipientTelephone.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(RecipientTelephone)
    End Sub

    Private Sub Telephone_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles RecipientTelephone.LostFocus
        ObjFrm.CTL_LOSTFOCUS_COLOR(RecipientTelephone)
        RecipientTelephone.Text = ObjFrm.txtPhone(RecipientTelephone.Text.Trim)
    End Sub

    Private Sub Zipcode_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles RecipientZipcode.GotFocus
        RecipientZipcode.SelectionStart = 1
        ObjFrm.CTL_GOTFOCUS_COLOR(RecipientZipcode)
        ' Entering the ZIP field also hides the state list.
        Istate.Visible = False
    End Sub

    Private Sub Zipcode_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles RecipientZipcode.KeyPress
        ' Same filter as the fax field: digits, period and Backspace pass, other keys are dropped.
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or (Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 8) Then
        Else
            e.KeyChar = Chr(0)
        End If
    End Sub

    Private Sub Zipcode_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles RecipientZipcode.LostFocus
        ObjFrm.CTL_LOSTFOCUS_COLOR(RecipientZipcode)
        If RecipientZipcode.Text <> "" Then
            ' A non-empty ZIP shorter than five characters only produces a message; focus still
            ' moves on and the value is kept.
            If RecipientZipcode.TextLength < 5 Then
                MsgBox("Zipcode was entered incorrectly.", , "Message!!!")
            End If
        End If
    End Sub

    Private Sub ZipcodeExt_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles RecipientZipcodeExt.GotFocus
        RecipientZipcodeExt.SelectionStart = 0
        ObjFrm.CTL_GOTFOCUS_COLOR(RecipientZipcodeExt)
    End Sub

    Private Sub ZipcodeExt_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles RecipientZipcodeExt.KeyPress
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or (Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 8) Then
        Else
            e.KeyChar = Chr(0)
        End If
    End Sub

    Private Sub ZipcodeExt_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles RecipientZipcodeExt.LostFocus
        ObjFrm.CTL_LOSTFOCUS_COLOR(RecipientZipcodeExt)
        ' A blank extension becomes "0000" (StrDup repeats "0" four times), so once the field has
        ' lost focus it is never saved empty.
        If RecipientZipcodeExt.Text = "" Then
            RecipientZipcodeExt.Text = StrDup(4, "0")
        End If
    End Sub

    Private Sub RecipientForeignEntityIndicator_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles RecipientForeignEntityIndicator.MouseUp
        If e.Button = MouseButtons.Left Then
            ' A left click replaces the indicator's text with whatever ObjFrm.mouse_click returns
            ' for the current text.
            RecipientForeignEntityIndicator.Text = ObjFrm.mouse_click(RecipientForeignEntityIndicator.Text)
        End If
    End Sub

    Private Sub RecipientForeignEntityIndicator_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles RecipientForeignEntityIndicator.KeyPress
        ' Keys.X is 88, the code of "X", and adding 32 gives 120, "x". Typing x is dropped, Pause,
        ' Escape and Enter pass unchanged, and any other key is replaced by "X", so pressing "a"
        ' enters "X".
        If Asc(e.KeyChar) = Keys.X + 32 Or Asc(e.KeyChar) = Keys.X Then
            e.KeyChar = Chr(0)
        ElseIf Asc(e.KeyChar) = Keys.Pause Or Asc(e.KeyChar) = Keys.Escape Or Asc(e.KeyChar) = Keys.Enter Then
        Else
            e.KeyChar = Chr(Keys.X)
        End If
    End Sub

    Private Sub FrmRecipientDataEntries_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Fills the state list before the form is shown and puts the cursor in the number field.
        ObjFrm.liststate_open(Istate)
        EIN_SSN.Focus()
    End Sub

    Private Sub City_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles RecipientCity.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(RecipientCity)
    End Sub

    Private Sub RecipientCity_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles RecipientCity.KeyPress
        If Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57 Then
            e.KeyChar = Chr(0)
        End If
    End Sub

    Private Sub City_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles RecipientCity.LostFocus
        ObjFrm.CTL_LOSTFOCUS_COLOR(RecipientCity)
    End Sub

    ''' <summary>
    ''' Normalizes the name fields, checks the number for blanks and duplicates, then inserts or
    ''' updates depending on the selected tree node and reports the outcome in a message box.
    ''' </summary>
    Public Sub Save_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Save.Click
        ObjFrm.openconnect()
        FormMain.AddFormToolStrip.Enabled = True
        ' The name fields are rewritten on screen with their replace_text result before anything
        ' is saved, so the stored names and the form agree.
        RecipientFirstName.Text = ObjFrm.replace_text(RecipientFirstName.Text)
        RecipientLastName.Text = ObjFrm.replace_text(RecipientLastName.Text)
        RecipientMiddleName.Text = ObjFrm.replace_text(RecipientMiddleName.Text)
        RecipientName1.Text = ObjFrm.replace_text(RecipientName1.Text)
        Dim fullName As String
        If (RecipientMiddleName.Text.Trim <> "") Then
            fullName = RecipientFirstName.Text.Trim & " " & RecipientMiddleName.Text.Trim & " " & RecipientLastName.Text.Trim
        Else
            fullName = RecipientFirstName.Text.Trim & " " & RecipientLastName.Text.Trim
        End If
        RecipientName.Text = fullName
        Dim demo1 As Object
        Dim demo As Object
        Dim demo2 As Object = ""
        ' Both the typed number and the tree node's text lose their dashes, e.g. "12-3456789"
        ' becomes "123456789", so the comparison below ignores layout.
        demo1 = Split(EIN_SSN.Text, "-")
        demo = Split(ObjFrm.treenode.Text, "-")
        demo2 = ""
        Dim demo3 As Object = ""
        For i = LBound(demo1) To UBound(demo1)
            demo2 = demo2 & demo1(i)
        Next
        For j = LBound(demo) To UBound(demo)
            demo3 = demo3 & demo(j)
        Next
        If (EIN_SSN.Text = String.Empty) Then
            MsgBox("This EIN/SSN can not be blank!")
        Else
            ' The duplicate lookup runs only when the number differs from the node being edited;
            ' saving a record under its own number skips it.
            If demo3 <> demo2 Then
                If ObjFrm.checkexitEMPLOYERORec("Recipient", demo2) Then
                    MsgBox("This EIN/SSN already existed. Please check the number and type again!")
                    EIN_SSN.Focus()
                    Exit Sub
                End If
            End If
            Try
                ' A node Name of "-1" marks a record not yet stored; any other Name is passed to
                ' UpdateRecipient as the IDRecipient key.
                If ObjFrm.treenode.Name = "-1" Then
                    'Call form insert
                    If InsertRecipient() = True Then
                        ObjFrm.mes = "Your record was saved successfully !!!"
                        ' Info_Node_Recipient writes the new IDRECIPIENT into the node's Name, so
                        ' the next Save on this record takes the update path.
                        Info_Node_Recipient()
                        ' Joins all three name parts even when the middle name is empty, unlike
                        ' fullName above.
                        RecipientName.Text = RecipientFirstName.Text.Trim & " " & RecipientMiddleName.Text.Trim & " " & RecipientLastName.Text.Trim
                        FormMain.lblForm.Text = "Employer:  " & FormMain.TreeView.Nodes(1).Text & "   Employer:  " & RecipientName.Text & " - " & EIN_SSN.Text
                        ObjFrm.ShowInformationRecipient(IDRECIPIENT.Text)
                    Else
                        ObjFrm.mes = "Your record wasn't saved !!!"
                    End If
                Else
                    'Call form update
                    If UpdateRecipient(ObjFrm.treenode.Name) = True Then
                        Info_Node_Recipient()
                        ObjFrm.mes = "Your record was updated successfully !!!"
                        RecipientName.Text = RecipientFirstName.Text.Trim & " " & RecipientMiddleName.Text.Trim & " " & RecipientLastName.Text.Trim
                        FormMain.lblForm.Text = "Employer:  " & FormMain.TreeView.Nodes(1).Text & "   Employer:  " & RecipientName.Text & " - " & EIN_SSN.Text
                        ObjFrm.ShowInformationRecipient(IDRECIPIENT.Text)
                    Else
                        ObjFrm.mes = "Your record wasn't updated !!!"
                    End If
                End If
                FormMain.TreeView.Nodes(1).BackColor = Color.AliceBlue
                ' The message is shown for both success and failure; an exception before this
                ' point goes to the empty Catch, and then no message appears.
                MsgBox(ObjFrm.mes, , "Message !!!")
                ' Switches the display back to the plain number box in case the masked box was in
                ' use.
                EIN_SSN.Visible = True
                EIN_SSN1.Visible = False
            Catch ex As Exception
            End Try
        End If
    End Sub

    Public Sub Info_Node_Recipient()
        ' The node's Name carries the record key and its Text the number as shown; Save_Click and
        ' EIN_SSN_LostFocus compare the typed number against that Text.
        ObjFrm.treenode.Name = Trim(IDRECIPIENT.Text)
        ObjFrm.treenode.Text = Trim(EIN_SSN.Text)
        ObjFrm.treenode.ToolTipText = RecipientFirstName.Text.Trim & " " & RecipientMiddleName.Text.Trim & " " & RecipientLastName.Text.Trim
    End Sub
    Private Sub Reset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Reset.Click
        ' Clearing the fields is left to ObjFrm.BlankForm.
        ObjFrm.BlankForm(Me)
    End Sub

    Private Sub closeform_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles closeform.Click
        ObjFrm.CloseCurrentForm(Me)
    End Sub

    Private Sub EIN_SSN_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles EIN_SSN.KeyPress
        ' Every keystroke clears the error marker and resets the back color to LightCyan; the
        ' LostFocus handlers warn only from LightCyan, so typing rearms the warning.
        ErrorProvider.Clear()
        EIN_SSN.BackColor = Color.LightCyan
        ' Accepts digits, period and Backspace, plus Pause, Escape (27) and the dash (45); other
        ' keys are dropped.
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or (Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 8) Then
        ElseIf (Asc(e.KeyChar) = Keys.Pause Or Asc(e.KeyChar) = 27 Or Asc(e.KeyChar) = 45) Then

        Else
            e.KeyChar = Chr(0)
        End If

    End Sub

    Private Sub EIN_SSN_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles EIN_SSN.KeyUp
        If Len(EIN_SSN.Text) = 0 Then
            EIN_SSN.BackColor = Color.LightCyan
        End If
        ' ObjFrm.key records whether the last key was Enter or Tab; EIN_SSN_LostFocus validates
        ' only when it is set.
        If e.KeyData = Keys.Enter Or e.KeyData = Keys.Tab Then
            ObjFrm.key = CInt(e.KeyData)
        Else
            ObjFrm.key = ""
        End If
        ' A minus key sets keychar to 45, which the layout switch below waits for; other keys do
        ' not clear it here.
        If e.KeyData = Keys.OemMinus Or e.KeyData = Keys.Subtract Then
            ObjFrm.keychar = 45
        End If
        test = ""
        Try
            If e.KeyData <> Keys.Delete Then
                ' After a dash at length 3, e.g. "12-", the number takes the EIN mask
                ' "##-#######"; at length 4, e.g. "123-", it takes the SSN mask "###-##-####". The
                ' typed part moves to the masked box with "*" filling the rest, and the caret goes
                ' after the typed characters.
                If Len(EIN_SSN.Text) = 3 Then
                    If ObjFrm.keychar = 45 Then
                        EIN_SSN.Visible = False
                        EIN_SSN1.Visible = True
                        EIN_SSN1.Mask = "##-#######"
                        If (EIN_SSN.Text.Contains("-")) Then
                            EIN_SSN1.Text = EIN_SSN.Text & "*******"
                        Else
                            EIN_SSN1.Text = EIN_SSN.Text & "-*******"
                        End If
                        EIN_SSN1.Focus()
                        EIN_SSN1.SelectionStart = EIN_SSN.TextLength
                    End If
                ElseIf Len(EIN_SSN.Text) = 4 Then
                    If ObjFrm.keychar = 45 Then
                        EIN_SSN.Visible = False
                        EIN_SSN1.Visible = True
                        EIN_SSN1.Mask = "###-##-####"
                        If (EIN_SSN.Text.Contains("-")) Then
                            EIN_SSN1.Text = EIN_SSN.Text & "**-****"
                        Else
                            EIN_SSN1.Text = EIN_SSN.Text & "-**-****"
                        End If
                        EIN_SSN1.Focus()
                        EIN_SSN1.SelectionStart = EIN_SSN.TextLength
                    End If
                End If
            End If
            ' einParts is reassigned only when the text contains a dash; for dashless text the
            ' layout test below reads the parts from the previous split, or throws on Nothing,
            ' which the Catch absorbs.
            If EIN_SSN.Text.Contains("-") Then
                einParts = Split(EIN_SSN.Text, "-")
                For i = LBound(einParts) To UBound(einParts)
                    test += einParts(i)
                Next
            Else
                test = EIN_SSN.Text
            End If
            ' With nine digits the layout picks the check: three parts (123-45-6789) go to
            ' check_ssn, two parts (12-3456789) to check_ein; a failure only warns and refocuses.
            If Len(test) = 9 Then
                If UBound(einParts) = 2 Then
                    If ObjFrm.check_ssn(test) = False Then
                        MsgBox("Attention! Please check your SSN. It seems to be an INVALID EIN", , "Warning!!!")
                        EIN_SSN.Focus()
                    End If
                ElseIf UBound(einParts) = 1 Then
                    If ObjFrm.check_ein(test) = False Then
                        MsgBox("Attention! Please check your EIN. It seems to be an INVALID EIN", , "Warning!!!")
                        EIN_SSN.Focus()
                    End If
                End If
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Validates the number when focus leaves after Enter or Tab: a blank or wrong digit count is
    ''' flagged, and a nine-digit number is checked with check_ssn and then looked up for
    ''' duplicates. A warning appears only while the box is LightCyan and turns it Red, so leaving
    ''' the field again repeats no message until a keystroke resets the color.
    ''' </summary>
    Private Sub EIN_SSN_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles EIN_SSN.LostFocus
        Try
            einParts = Split(EIN_SSN.Text, "-")
            test = ""
            For i = LBound(einParts) To UBound(einParts)
                test += einParts(i)
            Next
            If (EIN_SSN.Text = "") Or Len(test) <> 9 Then
                ' Without Enter or Tab (ObjFrm.key blank), a blank or short number passes
                ' silently.
                If Trim(ObjFrm.key) <> "" Then
                    If EIN_SSN.Text = String.Empty Then
                        If (EIN_SSN.BackColor = Color.LightCyan) Then
                            EIN_SSN.BackColor = Color.Red
                            MsgBox("Attention! Please check your EIN/SSN. It can not be blank", , "Warning!!!")
                        ElseIf (EIN_SSN.BackColor = Color.Red) Then
                            EIN_SSN.BackColor = Color.Red
                        End If
                        Exit Sub
                    ElseIf Len(test) <> 9 Then
                        If (EIN_SSN.BackColor = Color.LightCyan) Then
                            EIN_SSN.BackColor = Color.Red
                            MsgBox("Attention! Please check your EIN/SSN. It seems to be an INVALID SSN", , "Warning!!!")
                        ElseIf (EIN_SSN.BackColor = Color.Red) Then
                            EIN_SSN.BackColor = Color.Red
                        End If
                        Exit Sub
                    End If
                End If
            Else
                If Len(test) = 9 Then
                    If Trim(ObjFrm.key) <> "" Then
                        ' Every nine-digit number goes through check_ssn here, whatever its
                        ' layout.
                        If ObjFrm.check_ssn(test) = False Then
                            If (EIN_SSN.BackColor = Color.LightCyan) Then
                                EIN_SSN.BackColor = Color.Red
                                MsgBox("Attention! Please check your EIN/SSN. It seems to be an INVALID EIN/SSN", , "Warning!!!")
                            ElseIf (EIN_SSN.BackColor = Color.Red) Then
                                EIN_SSN.BackColor = Color.Red
                            End If
                            Exit Sub
                        Else
                            ' Single quotes are doubled before the number is placed in the SQL
                            ' text.
                            Dim safeTest As String = test.Replace("'", "''")
                            ' In SQL, AND binds tighter than OR, so the idfiler condition limits
                            ' only the RecipientSocialSecurityNumber comparison, while a match on
                            ' RecipientIdentificationNumber counts for any filer.
                            ObjFrm.s = "select *from Recipient where RecipientIdentificationNumber = '" & safeTest & "'" & "or RecipientSocialSecurityNumber = '" & safeTest & "' and idfiler =" & ObjFrm.IDFile
                            ObjFrm.FillData(ObjFrm.ds, ObjFrm.s)
                            Dim nodeParts() As String = Split(ObjFrm.treenode.Text, "-")
                            Dim nodeText As String = ""
                            For j = LBound(nodeParts) To UBound(nodeParts)
                                nodeText += nodeParts(j)
                            Next
                            ' VB gives And priority over Or, so this reads: a match exists and the
                            ' node is new (Name -1), or a match exists, the node Text is not "-1"
                            ' and the number differs from the node's own dashless text. CDbl
                            ' throws if Name is not numeric, which the Catch absorbs.
                            If ObjFrm.ds.Tables(0).Rows.Count > 0 And CDbl(ObjFrm.treenode.Name) = -1 Or ObjFrm.ds.Tables(0).Rows.Count > 0 And ObjFrm.treenode.Text <> "-1" And test <> nodeText Then
                                If (EIN_SSN.BackColor = Color.LightCyan) Then
                                    EIN_SSN.BackColor = Color.Red
                                    MsgBox("This EIN/SSN already existed. Please check the number and type again!")
                                ElseIf (EIN_SSN.BackColor = Color.Red) Then
                                    EIN_SSN.BackColor = Color.Red
                                End If
                            End If
                        End If
                    End If

                    ' A number typed without dashes (one part) is replaced by
                    ' ObjFrm.changeSSN_out's form of its nine digits.
                    If UBound(einParts) = 0 Then
                        EIN_SSN.Text = ObjFrm.changeSSN_out(test)
                    End If
                Else
                    EIN_SSN.BackColor = Color.LightCyan
                End If
            End If
            ' Clears the Enter/Tab flag so that a later LostFocus without those keys does not
            ' validate; the Exit Sub paths above leave it set.
            ObjFrm.key = ""
        Catch ex As Exception
        End Try
    End Sub

    Private Sub EIN_SSN1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles EIN_SSN1.KeyPress
        EIN_SSN1.BackColor = Color.LightCyan
        ' Stores the key code in ObjFrm.keychar before filtering; digits, period, Backspace and
        ' dash are kept.
        ObjFrm.keychar = Asc(e.KeyChar)
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or (Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 8 Or Asc(e.KeyChar) = 45) Then
        Else
            e.KeyChar = Chr(0)
        End If
    End Sub

    Private Sub EIN_SSN1_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles EIN_SSN1.KeyUp
        ' When Delete or Backspace leaves no digits, the masked box is reset through
        ' ObjFrm.reset_Masktextbox.
        If e.KeyCode = Keys.Delete Or e.KeyCode = Keys.Back Then
            einParts = Split(EIN_SSN1.Text, "-")
            test = ""
            For i = LBound(einParts) To UBound(einParts)
                test += einParts(i)
            Next
            If Trim(test) = "" Then
                ObjFrm.reset_Masktextbox(EIN_SSN1)
            End If
        End If
        ' Mono's MaskedTextBox raises no KeyPress, so the key is taken from KeyUp here.
        ObjFrm.keychar = If(e.KeyCode = Keys.OemMinus Or e.KeyCode = Keys.Subtract, 45, 0)
        ' Runs after keychar is set above, so the call sees 45 for a minus key and 0 otherwise.
        ObjFrm.event_MaskTextBox_KeyUP(EIN_SSN1)

    End Sub

    ''' <summary>
    ''' Checks the masked number and, when it fits a layout, hands it back to EIN_SSN and runs
    ''' EIN_SSN_LostFocus for the duplicate lookup. Any failure turns the box Red with one warning,
    ''' as in EIN_SSN_LostFocus, and keeps the masked box shown.
    ''' </summary>
    Private Sub EIN_SSN1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles EIN_SSN1.LostFocus
        Dim demo As Object
        Try
            EIN_SSN1.BackColor = Color.LightCyan
            demo = Split(EIN_SSN1.Text, "-")
            test = ""
            For i = LBound(demo) To UBound(demo)
                test &= demo(i)
            Next
            ' Three parts must match ddd-dd-dddd and two parts dd-ddddddd; the patterns have no
            ' anchors, so they need only occur somewhere in the text. On a match the plain box is
            ' shown again holding the masked text.
            If UBound(demo) = 2 Then
                Dim pattern As New Regex("\d{3}-\d{2}-\d{4}")
                If pattern.IsMatch(EIN_SSN1.Text) Then
                    test1 = ObjFrm.check_ssn(EIN_SSN1.Text)
                    EIN_SSN.Visible = True
                    EIN_SSN1.Visible = False
                    EIN_SSN.Text = EIN_SSN1.Text
                End If

            ElseIf UBound(demo) = 1 Then
                Dim pattern As New Regex("\d{2}-\d{7}")
                If pattern.IsMatch(EIN_SSN1.Text) Then
                    test1 = ObjFrm.check_ein(EIN_SSN1.Text)
                    EIN_SSN.Visible = True
                    EIN_SSN1.Visible = False
                    EIN_SSN.Text = EIN_SSN1.Text
                End If
            End If
            ' A "*" left from the fill in EIN_SSN_KeyUp means digits are still missing, so the
            ' number is rejected even when the check passed.
            If test1 = False Or EIN_SSN1.Text = "" Or Len(test) <> 9 Or InStr(EIN_SSN1.Text, "*") > 0 Then
                If EIN_SSN1.BackColor = Color.LightCyan Then
                    EIN_SSN1.BackColor = Color.Red
                    MsgBox("Attention! Please check your EIN/SSN. It seems to be an INVALID EIN/SSN", , "Warning!!!")
                ElseIf EIN_SSN1.BackColor = Color.Red Then
                    EIN_SSN1.BackColor = Color.Red
                End If
                Exit Sub
            End If
            ' EIN_SSN_LostFocus validates only when ObjFrm.key was set by Enter or Tab in EIN_SSN.
            EIN_SSN_LostFocus(sender, e)
            EIN_SSN1.BackColor = Color.LightCyan
        Catch ex As Exception
            ' Any exception leaves the box LightCyan without a warning.
            EIN_SSN1.BackColor = Color.LightCyan
        End Try
    End Sub

    Private Sub bt_close_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt_close.Click
        ' Calls CloseCurrentForm without an argument, whereas closeform_Click passes Me.
        ObjFrm.CloseCurrentForm()
    End Sub

    Private Sub FrmRecipientDataEntries_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseDown

        ' Only the left button leads to the ObjFrm.ReleaseCapture and SendMessage calls, which
        ' receive this form's handle.
        If e.Button = Windows.Forms.MouseButtons.Left Then
            Call ObjFrm.ReleaseCapture()
            Call ObjFrm.SendMessage(Me.Handle.ToInt32, 161, 2, 0)
        End If
    End Sub

    Private Sub RecipientSuff_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles RecipientSuff.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(RecipientSuff)
    End Sub

    Private Sub RecipientSuff_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles RecipientSuff.LostFocus
        ObjFrm.CTL_LOSTFOCUS_COLOR(RecipientSuff)

    End Sub


End Class
