''' <summary>
''' Collects a filer's identity, address, contact details and checkbox-style flags on a WinForms
''' form, and saves them as one row of the Filer table through the shared ObjFrm helper. A single
''' EIN_SSN box takes the tax number. Typing a dash after two or three digits swaps in the EIN_SSN1
''' masked box, and the third character of the final text decides whether the number is stored as an
''' SSN or an EIN. Save_Filer_Click checks for a blank or duplicate number, then inserts when the
''' tree node's Name is "-1" and otherwise updates the row for ObjFrm.IDFile; both paths build their
''' SQL by pairing each table column with the control of the same name. Focus handlers recolour
''' controls, open the state and payer-kind combos and filter keystrokes. The class fields a, test
''' and test1, together with ObjFrm's s, key and keychar, carry state between these events.
''' </summary>
Public Class FrmFilerDataEntries
    ''' <summary>
    ''' InsertFiler opens this connection, and UpdateFiler replaces it with ObjFrm.conn.Connect
    ''' before opening it. Open failures are caught and ignored, and the SQL itself is run by
    ''' ObjFrm.executesql and ObjFrm.FillData.
    ''' </summary>
    Dim con As New OleDb.OleDbConnection
    Dim demid As Integer
    ''' <summary>
    ''' Parts of the last EIN/SSN text split on "-", shared by the key, focus and save handlers. Its
    ''' upper bound selects the validator: 2 for an SSN like 123-45-6789, 1 for an EIN like
    ''' 12-3456789.
    ''' </summary>
    Dim a() As String
    ''' <summary>
    ''' Digits of the EIN/SSN with the dashes removed, rebuilt from a by each handler that uses it.
    ''' Nine digits is the only length treated as a complete number.
    ''' </summary>
    Dim test As String = ""
    ''' <summary>
    ''' Result of the last check_ssn or check_ein call in EIN_SSN1_LostFocus. It keeps its old value
    ''' when neither branch there runs.
    ''' </summary>
    Dim test1 As Boolean


    Private Sub FrmFilerDataEntries_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load


        Try
            ' Fills both state drop-downs: Istate1 for FilerState and Istate for State. Any
            ' failure is swallowed so the form still opens.
            ObjFrm.liststate_open(Istate1)
            ObjFrm.liststate_open(Istate)

        Catch ex As Exception

        End Try

    End Sub

#Region "Insert,Update,Info_Node"

    ''' <summary>
    ''' Warns when the typed number already belongs to a recipient. The check runs only when the
    ''' number differs from the selected tree node's text, so re-saving an unchanged number raises
    ''' nothing.
    ''' </summary>
    Sub Insert_Update()

        Try

            If Not ObjFrm.treenode.Nodes(0).Text = EIN_SSN.Text Then
                ' The local a and test here hide the class fields of the same names, so this check
                ' leaves the shared state alone. Example: "12-3456789" splits into "12" and
                ' "3456789" and joins back as "123456789".
                Dim a = Split(EIN_SSN.Text, "-")
                Dim test = ""
                For i As Integer = 0 To UBound(a)
                    test = test & a(i)
                Next

                If ObjFrm.checkexitFilerORec("RECIPIENT", test) = True Then
                    MsgBox("This Ein already existed. Please check the number and type again!")
                    ' The pale yellow background stays on the field until another handler resets
                    ' its colour.
                    EIN_SSN.BackColor = Color.FromArgb(255, 255, 128)
                    Exit Sub
                End If
            End If


        Catch ex As Exception
            ObjFrm.Write_Error(Now() & " ;FormFilerDataEntries.Insert_Update() ; " & ex.Message)
        End Try


    End Sub

    ''' <summary>
    ''' Builds and runs an INSERT with one value per column of ObjFrm.ds, returning True only when
    ''' ObjFrm.executesql succeeds. Each validation failure leaves the default False, and so does
    ''' any exception, which is also logged through Write_Error.
    ''' </summary>
    Function InsertFiler() As Boolean

        Try
            Try
                con.Open()
            Catch ex As Exception

            End Try
            ' A fresh id goes into ObjFrm.IDFile before the loop, because the generic branch below
            ' copies it into IDFILER.Text. FillData is given whatever ObjFrm.sql holds at this
            ' point, and the loop takes its columns from that result, so it must be a query on the
            ' Filer table.
            ObjFrm.IDFile = ObjFrm.new_idform()
            ObjFrm.FillData(ObjFrm.ds, ObjFrm.sql)
            Dim fields As String = ""
            Dim values As String = ""
            For i As Integer = 0 To ObjFrm.ds.Tables(0).Columns.Count - 1
                Dim a As String = ObjFrm.ds.Tables(0).Columns(i).Caption
                fields &= a & ","
                ' A throwaway TextBox carries computed values. For ordinary columns it is swapped
                ' for the form control found by the column's name; that control must exist, or the
                ' (0) index throws and the insert is abandoned.
                Dim txt As New TextBox
                If a = "FilerSocialSecurityNumber" Then
                    If EIN_SSN.Text = "" Then
                        MsgBox("No EIN was entered. Please type the number!")
                        EIN_SSN.Focus()
                        Exit Function
                    ElseIf IsNumeric(EIN_SSN.Text.Substring(2, 1)) Then
                        If Len(EIN_SSN.Text) < 11 Then
                            MsgBox("You entered an invalid EIN. Please check the number and type again!")
                            EIN_SSN.Focus()
                            Exit Function
                        Else
                            txt.Text = ObjFrm.changeSSN_in(EIN_SSN.Text)
                        End If
                    Else
                        txt.Text = ""
                    End If

                ElseIf a = "FilerIdentificationNumber" Then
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
                            txt.Text = ObjFrm.changeEIN_in(EIN_SSN.Text)
                        End If
                    Else
                        txt.Text = ""
                    End If

                ElseIf a = "FilerName" Then
                    ' replace_text rewrites the control's own text, so the cleaned name stays on
                    ' the form after saving.
                    txt = Me.Controls.Find(a, True)(0)
                    txt.Text = ObjFrm.replace_text(txt.Text)

                ElseIf a = "showfiler" Then
                    ' showfiler has no control of its own and is always written as 0 on insert.
                    txt.Text = CStr(0)
                ElseIf a = "FilerTelephone" Or a = "FilerFax" Then
                    txt = Me.Controls.Find(a, True)(0)
                    ' changphone_in converts the displayed phone text back to its stored form.
                    ' Here it runs whatever the text looks like, unlike in UpdateFiler.
                    txt.Text = ObjFrm.changphone_in(txt.Text)

                Else
                    txt = Me.Controls.Find(a, True)(0)
                    ' This is assigned on every generic column. When the column is IDFILER itself,
                    ' txt is that same control, so the new id is what the next line reads.
                    IDFILER.Text = ObjFrm.IDFile
                End If
                ' Each value is followed by "', '", and the opening quote comes from the statement
                ' built below. Single quotes inside a value are doubled.
                values &= txt.Text.Replace("'", "''") & "', '"
            Next
            ' Trimming at the last comma drops the trailing separators. Example with columns A, B
            ' and values x, y: fields "A,B," becomes "A,B" and values "x', 'y', '" becomes "x',
            ' 'y'", giving "insert into Filer ( A,B ) values ('x', 'y')".
            fields = fields.Substring(0, fields.LastIndexOf(","))
            values = values.Substring(0, values.LastIndexOf(","))
            ObjFrm.sql = "insert into Filer ( " & fields & " ) values ('" & values & ")"
            If ObjFrm.executesql(ObjFrm.sql) Then
                InsertFiler = True
                Exit Function
            End If
            InsertFiler = False

        Catch ex As Exception
            ObjFrm.Write_Error(Now() & " ;FormFilerDataEntries.InsertFiler() ; " & ex.Message)
        End Try

    End Function

    ''' <summary>
    ''' Rewrites every column except IDFILER in the Filer row whose IDFiler equals id. It uses the
    ''' same column-to-control pairing and EIN/SSN rules as InsertFiler, and returns True only when
    ''' executesql succeeds.
    ''' </summary>
    Function UpdateFiler(id As String) As Boolean
        Try
            con = ObjFrm.conn.Connect
            Try
                con.Open()
            Catch ex As Exception

            End Try
            Dim sqlFl As String = "Update Filer set "
            ' Only the column list of this query is used; its rows are ignored.
            ObjFrm.sql = "select * from FILER"
            ObjFrm.FillData(ObjFrm.ds, ObjFrm.sql)
            For i As Integer = 0 To ObjFrm.ds.Tables(0).Columns.Count - 1
                Dim a As String = ObjFrm.ds.Tables(0).Columns(i).Caption
                Dim txt As New TextBox
                If ObjFrm.ds.Tables(0).Columns(i).Caption = "IDFILER" Then
                    ' The key column is skipped by jumping to the label at the end of the loop
                    ' body, so no "IDFILER=" pair is added.
                    GoTo no
                ElseIf ObjFrm.ds.Tables(0).Columns(i).Caption = "FilerSocialSecurityNumber" Then
                    If EIN_SSN.Text = "" Then
                        MsgBox("No EIN was entered. Please type the number!")
                        EIN_SSN.Focus()
                        Exit Function
                    ElseIf IsNumeric(EIN_SSN.Text.Substring(2, 1)) Then
                        If Len(EIN_SSN.Text) < 11 Then
                            MsgBox("You entered an invalid EIN. Please check the number and type again!")
                            EIN_SSN.Focus()
                            Exit Function
                        Else
                            txt.Text = ObjFrm.changeSSN_in(EIN_SSN.Text)
                        End If
                    Else
                        txt.Text = ""
                    End If
                ElseIf ObjFrm.ds.Tables(0).Columns(i).Caption = "FilerIdentificationNumber" Then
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
                            txt.Text = ObjFrm.changeEIN_in(EIN_SSN.Text)
                        End If
                    Else
                        txt.Text = ""
                    End If
                ElseIf ObjFrm.ds.Tables(0).Columns(i).Caption = "FilerName" Then
                    txt = Me.Controls.Find(a, True)(0)
                    txt.Text = ObjFrm.replace_text(txt.Text)

                ElseIf ObjFrm.ds.Tables(0).Columns(i).Caption = "showfiler" Then
                    txt.Text = CStr(0)
                ElseIf ObjFrm.ds.Tables(0).Columns(i).Caption = "FilerTelephone" Or ObjFrm.ds.Tables(0).Columns(i).Caption = "FilerFax" Then
                    txt = Me.Controls.Find(a, True)(0)
                    ' Phone and fax are converted back only when the text starts with "("; any
                    ' other text is written exactly as typed.
                    If txt.Text.StartsWith("(") Then
                        txt.Text = ObjFrm.changphone_in(txt.Text)
                    End If


                Else
                    txt = Me.Controls.Find(a, True)(0)
                End If
                ' Each pair ends with a comma, e.g. "FilerName='A B',", and single quotes inside
                ' the value are doubled.
                sqlFl &= a & "='" & txt.Text.Replace("'", "''") & "',"
no:
            Next
            sqlFl = sqlFl.Substring(0, sqlFl.LastIndexOf(","))
            ' id is appended without quotes, so it must be a numeric key such as ObjFrm.IDFile.
            ' Example: "Update Filer set FilerName='X',FilerCity='Y'" becomes "... where IDFiler=
            ' 7".
            sqlFl &= " where IDFiler= " & id
            ObjFrm.sql = sqlFl
            If ObjFrm.executesql(ObjFrm.sql) Then
                UpdateFiler = True
                Exit Function
            End If
            UpdateFiler = False

        Catch ex As Exception
            ObjFrm.Write_Error(Now() & " ;FormFilerDataEntries.UpdateFiler() ; " & ex.Message)
        End Try

    End Function

    ''' <summary>
    ''' Copies the id and name onto the current tree node. Run it after InsertFiler, so that
    ''' IDFILER.Text already holds the new id. The node's Name then stops being "-1", which makes
    ''' the next save an update.
    ''' </summary>
    Sub Info_NodeFiler()

        ObjFrm.treenode.Name = Trim(IDFILER.Text)
        ObjFrm.treenode.Text = Trim(FilerName.Text)

    End Sub

#End Region

#Region "GotFocus,KeyPress,LostFocus"

    Private Sub FilerName1_GotFocus(sender As System.Object, e As System.EventArgs) Handles FilerName1.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(FilerName1)
    End Sub

    Private Sub FilerName1_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles FilerName1.KeyPress
        ' Digit keys (codes 48 to 57) are replaced with Chr(0), which is how every handler on this
        ' form rejects a key.
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Then
            e.KeyChar = Chr(0)
        End If
    End Sub

    Private Sub FilerName1_LostFocus(sender As System.Object, e As System.EventArgs) Handles FilerName1.LostFocus
        ObjFrm.CTL_LOSTFOCUS_COLOR(FilerName1)
    End Sub


    Private Sub State_GotFocus(sender As System.Object, e As System.EventArgs) Handles State.GotFocus
        ' The text is parked in ObjFrm.s and written back at the end. Showing the combo, setting
        ' its placeholder and refocusing therefore cannot leave State changed.
        ObjFrm.s = State.Text
        Istate.Visible = True
        State.SelectionStart = 0
        If State.Text.Trim = "" Then
            ' The placeholder starts with "XX", which is why State_LostFocus clears a bare "XX".
            Istate.Text = "XX_Select State..."
        End If
        ObjFrm.CTL_GOTFOCUS_COLOR(State)
        State.Focus()
        State.Text = ObjFrm.s
    End Sub

    Private Sub State_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles State.KeyPress
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Then
            e.KeyChar = Chr(0)
        End If
    End Sub

    Private Sub State_LostFocus(sender As System.Object, e As System.EventArgs) Handles State.LostFocus
        If Trim(State.Text) = "XX" Then
            State.Text = ""
        End If
        ObjFrm.CTL_LOSTFOCUS_COLOR(State)
    End Sub

    Private Sub Istate_Click(sender As System.Object, e As System.EventArgs) Handles Istate.Click
        ' Istate's GotFocus handler also routes here, so the list opens whether the combo is
        ' clicked or tabbed into.
        ObjFrm.dropdownCombo(Istate)
    End Sub

    Private Sub Istate_GotFocus(sender As System.Object, e As System.EventArgs) Handles Istate.GotFocus
        Istate_Click(sender, e)
    End Sub

    Private Sub Istate_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles Istate.KeyPress
        ' Enter (13) is the only key filtered here; all other keys reach the combo unchanged.
        If (Asc(e.KeyChar) = 13) Then
            e.KeyChar = Chr(0)
        End If
    End Sub

    Private Sub Istate_SelectedIndexChanged(sender As Object, e As System.EventArgs) Handles Istate.SelectedIndexChanged
        If Istate.Text.Trim = "XX_Select State..." Then
            State.Text = ""
        Else
            ' Only the first two characters reach State, so each list entry must begin with its
            ' two-letter code; an entry "XY_Name" yields "XY".
            State.Text = Microsoft.VisualBasic.Left(Istate.Text, 2)
        End If
    End Sub

    Private Sub Istate_LostFocus(sender As System.Object, e As System.EventArgs) Handles Istate.LostFocus
        ' The combo is shown only while State or the combo itself has focus.
        Istate.Visible = False
    End Sub

    '--------------------FilerState-----------------------------
    Private Sub FilerState_GotFocus(sender As System.Object, e As System.EventArgs) Handles FilerState.GotFocus
        ' Same pattern as State_GotFocus, but it also hides the payer-kind combo so only one
        ' pop-up list is visible at a time.
        ObjFrm.s = FilerState.Text
        Istate1.Visible = True
        KindOfPayer.Visible = False
        FilerState.SelectionStart = 0
        If FilerState.Text.Trim = "" Then
            Istate1.Text = "XX_Select State..."

        End If
        ObjFrm.CTL_GOTFOCUS_COLOR(FilerState)
        FilerState.Focus()
        FilerState.Text = ObjFrm.s
    End Sub

    Private Sub FilerState_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles FilerState.KeyPress
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Then
            e.KeyChar = Chr(0)
        End If
    End Sub

    Private Sub FilerState_LostFocus(sender As System.Object, e As System.EventArgs) Handles FilerState.LostFocus
        If Trim(FilerState.Text) = "XX" Then
            FilerState.Text = ""
        End If
        ObjFrm.CTL_LOSTFOCUS_COLOR(FilerState)
    End Sub

    Private Sub Istate1_Click(sender As System.Object, e As System.EventArgs) Handles Istate1.Click
        ObjFrm.dropdownCombo(Istate1)
    End Sub

    Private Sub Isstate1_GotFocus(sender As System.Object, e As System.EventArgs) Handles Istate1.GotFocus
        Istate1_Click(sender, e)
    End Sub

    Private Sub Istate1_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles Istate1.KeyPress
        If (Asc(e.KeyChar) = 13) Then
            e.KeyChar = Chr(0)
        End If
    End Sub

    Private Sub Istate1_SelectedIndexChanged(sender As Object, e As System.EventArgs) Handles Istate1.SelectedIndexChanged
        If Istate1.Text.Trim = "XX_Select State..." Then
            FilerState.Text = ""
        Else
            ' The first two characters of the chosen entry become FilerState, as with Istate and
            ' State.
            FilerState.Text = Microsoft.VisualBasic.Left(Istate1.Text, 2)
        End If
    End Sub

    Private Sub Istate1_LostFocus(sender As System.Object, e As System.EventArgs) Handles Istate1.LostFocus
        Istate1.Visible = False
    End Sub
    '---------------------KindOfPayer---------------------------

    Private Sub FilerKindOfPayer_GotFocus(sender As System.Object, e As System.EventArgs) Handles FilerKindOfPayer.GotFocus
        ObjFrm.s = FilerKindOfPayer.Text
        Istate1.Visible = False
        ' Shows the payer-kind combo and hides the state combo, the reverse of
        ' FilerState_GotFocus.
        KindOfPayer.Visible = True
        FilerKindOfPayer.SelectionStart = 0
        If FilerKindOfPayer.Text.Trim = "" Then
            KindOfPayer.Text = ""
        End If
        ObjFrm.CTL_GOTFOCUS_COLOR(FilerKindOfPayer)
        FilerKindOfPayer.Focus()
        FilerKindOfPayer.Text = ObjFrm.s
    End Sub

    Private Sub FilerKindOfPayer_LostFocus(sender As System.Object, e As System.EventArgs) Handles FilerKindOfPayer.LostFocus
        ObjFrm.CTL_LOSTFOCUS_COLOR(FilerKindOfPayer)
    End Sub

    Private Sub KindOfPayer_Click(sender As System.Object, e As System.EventArgs) Handles KindOfPayer.Click
        ObjFrm.dropdownCombo(KindOfPayer)
    End Sub

    Private Sub KindOfPayer_GotFocus(sender As System.Object, e As System.EventArgs) Handles KindOfPayer.GotFocus
        KindOfPayer_Click(sender, e)

    End Sub

    Private Sub KindOfPayer_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles KindOfPayer.KeyPress
        If (Asc(e.KeyChar) = 13) Then
            e.KeyChar = Chr(0)
        End If
    End Sub

    Private Sub KindOfPayer_SelectedIndexChanged(sender As Object, e As System.EventArgs) Handles KindOfPayer.SelectedIndexChanged
        If KindOfPayer.Text.Trim = "" Then
            FilerKindOfPayer.Text = ""
        Else
            ' The first two characters of the chosen entry are stored; an empty choice clears the
            ' field.
            FilerKindOfPayer.Text = Microsoft.VisualBasic.Left(KindOfPayer.Text, 2)
        End If
    End Sub

    Private Sub KindOfPayer_LostFocus(sender As System.Object, e As System.EventArgs) Handles KindOfPayer.LostFocus
        KindOfPayer.Visible = False
    End Sub

    Private Sub Email_GotFocus(sender As System.Object, e As System.EventArgs) Handles FilerEmail.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(FilerEmail)
    End Sub

    Private Sub Email_LostFocus(sender As System.Object, e As System.EventArgs) Handles FilerEmail.LostFocus
        ObjFrm.CTL_LOSTFOCUS_COLOR(FilerEmail)
        ' check_email runs only on non-empty text, so an empty email is accepted.
        If Not FilerEmail.Text = "" Then
            ObjFrm.check_email(FilerEmail)
        End If
    End Sub

    Private Sub Fax_GotFocus(sender As System.Object, e As System.EventArgs) Handles FilerFax.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(FilerFax)
    End Sub

    Private Sub Fax_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles FilerFax.KeyPress
        ' Only digits, "." (46) and backspace (8) get through; every other key is replaced with
        ' Chr(0).
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 8 Then
            Exit Sub
        End If
        e.KeyChar = Chr(0)
    End Sub

    Private Sub Fax_LostFocus(sender As System.Object, e As System.EventArgs) Handles FilerFax.LostFocus
        ' The trimmed text is reformatted by txtPhone each time the box is left. The save methods
        ' recover the stored form with changphone_in.
        FilerFax.Text = ObjFrm.txtPhone(FilerFax.Text.Trim)
        ObjFrm.CTL_LOSTFOCUS_COLOR(FilerFax)
    End Sub


    Private Sub FilerFedStateFilerIndicator_GotFocus(sender As System.Object, e As System.EventArgs) Handles FilerFedStateFilerIndicator.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(FilerFedStateFilerIndicator)
    End Sub

    Private Sub FilerFedStateFilerIndicator_LostFocus(sender As System.Object, e As System.EventArgs) Handles FilerFedStateFilerIndicator.LostFocus
        ObjFrm.CTL_LOSTFOCUS_COLOR(FilerFedStateFilerIndicator)
    End Sub

    Private Sub FilerForeignEntity_GotFocus(sender As System.Object, e As System.EventArgs) Handles FilerForeignEntity.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(FilerForeignEntity)
    End Sub

    Private Sub FilerForeignEntity_LostFocus(sender As System.Object, e As System.EventArgs) Handles FilerForeignEntity.LostFocus
        ObjFrm.CTL_LOSTFOCUS_COLOR(FilerForeignEntity)
    End Sub

    Private Sub FilerName_GotFocus(sender As System.Object, e As System.EventArgs) Handles FilerName.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(FilerName)
    End Sub

    Private Sub FilerName_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles FilerName.KeyPress
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Then
            e.KeyChar = Chr(0)
        End If
    End Sub

    Private Sub FilerName_LostFocus(sender As System.Object, e As System.EventArgs) Handles FilerName.LostFocus
        ObjFrm.CTL_LOSTFOCUS_COLOR(FilerName)
    End Sub

    Private Sub FilerStateID_GotFocus(sender As System.Object, e As System.EventArgs) Handles FilerStateID.GotFocus
        ' Hides the state combo in case focus came here straight from FilerState.
        Istate1.Visible = False
        FilerStateID.SelectionStart = 0

        ObjFrm.CTL_GOTFOCUS_COLOR(FilerStateID)
    End Sub

    Private Sub FilerStateID_LostFocus(sender As System.Object, e As System.EventArgs) Handles FilerStateID.LostFocus
        ObjFrm.CTL_LOSTFOCUS_COLOR(FilerStateID)
    End Sub

    Private Sub FilerThirdPartySickPay_GotFocus(sender As System.Object, e As System.EventArgs) Handles FilerThirdPartySickPay.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(FilerThirdPartySickPay)
    End Sub

    Private Sub FilerThirdPartySickPay_LostFocus(sender As System.Object, e As System.EventArgs) Handles FilerThirdPartySickPay.LostFocus
        ObjFrm.CTL_LOSTFOCUS_COLOR(FilerThirdPartySickPay)
    End Sub

    Private Sub FilerZeroTINorEIN_GotFocus(sender As System.Object, e As System.EventArgs) Handles FilerZeroTINorEIN.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(FilerZeroTINorEIN)
    End Sub

    Private Sub FilerZeroTINorEIN_LostFocus(sender As System.Object, e As System.EventArgs) Handles FilerZeroTINorEIN.LostFocus
        ObjFrm.CTL_LOSTFOCUS_COLOR(FilerZeroTINorEIN)
    End Sub

    Private Sub NameOfPersonToContact_GotFocus(sender As System.Object, e As System.EventArgs) Handles FilerNameOfPersonToContact.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(FilerNameOfPersonToContact)
    End Sub

    Private Sub NameOfPersonToContact_LostFocus(sender As System.Object, e As System.EventArgs) Handles FilerNameOfPersonToContact.LostFocus
        ObjFrm.CTL_LOSTFOCUS_COLOR(FilerNameOfPersonToContact)
    End Sub

    Private Sub StreetAddress_GotFocus(sender As System.Object, e As System.EventArgs) Handles FilerStreetAddress.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(FilerStreetAddress)
    End Sub

    Private Sub StreetAddress_LostFocus(sender As System.Object, e As System.EventArgs) Handles FilerStreetAddress.LostFocus
        ObjFrm.CTL_LOSTFOCUS_COLOR(FilerStreetAddress)
    End Sub

    Private Sub StreetAddress1_GotFocus(sender As System.Object, e As System.EventArgs) Handles FilerStreetAddress1.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(FilerStreetAddress1)
    End Sub

    Private Sub StreetAddress1_LostFocus(sender As System.Object, e As System.EventArgs) Handles FilerStreetAddress1.LostFocus
        ObjFrm.CTL_LOSTFOCUS_COLOR(FilerStreetAddress1)
    End Sub

    Private Sub Telephone_GotFocus(sender As System.Object, e As System.EventArgs) Handles FilerTelephone.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(FilerTelephone)
    End Sub

    Private Sub Telephone_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles FilerTelephone.KeyPress
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 8 Then
            Exit Sub
        End If
        e.KeyChar = Chr(0)
    End Sub

    Private Sub Telephone_LostFocus(sender As System.Object, e As System.EventArgs) Handles FilerTelephone.LostFocus
        ' Unlike the fax box, the text is passed to txtPhone untrimmed.
        FilerTelephone.Text = ObjFrm.txtPhone(FilerTelephone.Text)
        ObjFrm.CTL_LOSTFOCUS_COLOR(FilerTelephone)
    End Sub


    Private Sub Zipcode_GotFocus(sender As System.Object, e As System.EventArgs) Handles FilerZipcode.GotFocus
        FilerZipcode.SelectionStart = 0
        ObjFrm.CTL_GOTFOCUS_COLOR(FilerZipcode)
    End Sub

    Private Sub Zipcode_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles FilerZipcode.KeyPress
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or (Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 8) Then
            Exit Sub
        End If
        e.KeyChar = Chr(0)
    End Sub

    Private Sub Zipcode_LostFocus(sender As System.Object, e As System.EventArgs) Handles FilerZipcode.LostFocus
        ObjFrm.CTL_LOSTFOCUS_COLOR(FilerZipcode)
        ' Fewer than five characters after trimming only triggers a warning. Focus is not moved
        ' back, so the short value can still be saved.
        If FilerZipcode.Text.Trim.Length < 5 Then
            MsgBox("Zipcode was entered incorrectly.", MsgBoxStyle.OkOnly, "Message!!!")
            Exit Sub
        End If
    End Sub

    Private Sub ZipcodeExt_GotFocus(sender As System.Object, e As System.EventArgs) Handles FilerZipcodeExt.GotFocus
        FilerZipcodeExt.SelectionStart = 0
        ObjFrm.CTL_GOTFOCUS_COLOR(FilerZipcodeExt)
    End Sub

    Private Sub ZipcodeExt_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles FilerZipcodeExt.KeyPress
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or (Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 8) Then
            Exit Sub
        End If
        e.KeyChar = Chr(0)
    End Sub

    Private Sub ZipcodeExt_LostFocus(sender As System.Object, e As System.EventArgs) Handles FilerZipcodeExt.LostFocus
        ObjFrm.CTL_LOSTFOCUS_COLOR(FilerZipcodeExt)
        ' An empty extension is filled with four zeros, so the field is never blank once the box
        ' has been visited.
        If FilerZipcodeExt.Text = "" Then
            FilerZipcodeExt.Text = StrDup(4, "0")
        End If
    End Sub

    Private Sub FilerCity_GotFocus(sender As System.Object, e As System.EventArgs) Handles FilerCity.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(FilerCity)
    End Sub

    Private Sub FilerCity_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles FilerCity.KeyPress
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Then
            e.KeyChar = Chr(0)
        End If
    End Sub

    Private Sub FilerCity_LostFocus(sender As System.Object, e As System.EventArgs) Handles FilerCity.LostFocus
        ObjFrm.CTL_LOSTFOCUS_COLOR(FilerCity)
    End Sub

    Private Sub FilerNameControl_GotFocus(sender As System.Object, e As System.EventArgs) Handles FilerNameControl.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(FilerNameControl)
    End Sub

    Private Sub FilerNameControl_LostFocus(sender As System.Object, e As System.EventArgs) Handles FilerNameControl.LostFocus
        ObjFrm.CTL_LOSTFOCUS_COLOR(FilerNameControl)
    End Sub

    Private Sub FilerFedStateFilerIndicator_MouseUp(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles FilerFedStateFilerIndicator.MouseUp
        If e.Button = Windows.Forms.MouseButtons.Left Then

            ' mouse_click returns the field's next value on each left click, so these flag boxes
            ' act as toggles.
            FilerFedStateFilerIndicator.Text = ObjFrm.mouse_click(FilerFedStateFilerIndicator.Text)
        End If
    End Sub

    Private Sub FilerFedStateFilerIndicator_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles FilerFedStateFilerIndicator.KeyPress

        ' Typing "x" or "X" (120, 88) is replaced with Chr(0). Keys 19, 27 (Escape) and 13 (Enter)
        ' pass through, and any other key is turned into "X". Each flag box below repeats the same
        ' rule.
        If (Asc(e.KeyChar) = 120) Or (Asc(e.KeyChar) = 88) Then
            e.KeyChar = Chr(0)
        ElseIf (Asc(e.KeyChar) = 19) Or (Asc(e.KeyChar) = 27) Or (Asc(e.KeyChar) = 13) Then
            Exit Sub
        Else
            e.KeyChar = Chr(88)
        End If

    End Sub

    Private Sub FilerForeignEntity_MouseUp(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles FilerForeignEntity.MouseUp
        If e.Button = Windows.Forms.MouseButtons.Left Then
            FilerForeignEntity.Text = ObjFrm.mouse_click(FilerForeignEntity.Text)
        End If
    End Sub

    Private Sub FilerForeignEntity_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles FilerForeignEntity.KeyPress
        If (Asc(e.KeyChar) = 120) Or (Asc(e.KeyChar) = 88) Then
            e.KeyChar = Chr(0)
        ElseIf (Asc(e.KeyChar) = 19) Or (Asc(e.KeyChar) = 27) Or (Asc(e.KeyChar) = 13) Then
            Exit Sub
        Else
            e.KeyChar = Chr(88)
        End If
    End Sub

    Private Sub FilerThirdPartySickPay_MouseUp(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles FilerThirdPartySickPay.MouseUp
        If e.Button = Windows.Forms.MouseButtons.Left Then
            FilerThirdPartySickPay.Text = ObjFrm.mouse_click(FilerThirdPartySickPay.Text)
        End If
    End Sub
    Private Sub FilerZeroTINorEIN_MouseUp(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles FilerZeroTINorEIN.MouseUp
        If e.Button = Windows.Forms.MouseButtons.Left Then

            FilerZeroTINorEIN.Text = ObjFrm.mouse_click(FilerZeroTINorEIN.Text)
        End If
    End Sub
    Private Sub FilerThirdPartySickPay_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles FilerThirdPartySickPay.KeyPress
        If (Asc(e.KeyChar) = 120) Or (Asc(e.KeyChar) = 88) Then
            e.KeyChar = Chr(0)
        ElseIf (Asc(e.KeyChar) = 19) Or (Asc(e.KeyChar) = 27) Or (Asc(e.KeyChar) = 13) Then
            Exit Sub
        Else
            e.KeyChar = Chr(88)
        End If
    End Sub

    Private Sub FilerZeroTINorEIN_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles FilerZeroTINorEIN.KeyPress
        If (Asc(e.KeyChar) = 120) Or (Asc(e.KeyChar) = 88) Then
            e.KeyChar = Chr(0)
        ElseIf (Asc(e.KeyChar) = 19) Or (Asc(e.KeyChar) = 27) Or (Asc(e.KeyChar) = 13) Then
            Exit Sub
        Else
            e.KeyChar = Chr(88)
        End If

    End Sub

    ''' <summary>
    ''' Validates the number, checks it against other filers, then inserts or updates and reloads
    ''' the form. Any exception is swallowed without a message.
    ''' </summary>
    Sub Save_Filer_Click(sender As System.Object, e As System.EventArgs) Handles Save_Filer.Click

        Try

            ' Names are cleaned before the insert or update reads them from the controls.
            FilerName.Text = ObjFrm.replace_text(FilerName.Text.Trim)
            FilerName1.Text = ObjFrm.replace_text(FilerName1.Text.Trim)
            ' test holds the dash-free number for the duplicate check; e.g. "123-45-6789" becomes
            ' "123456789".
            a = Split(EIN_SSN.Text, "-")
            test = ""
            For i As Integer = 0 To UBound(a)
                test &= a(i)
            Next

            If EIN_SSN.Text = String.Empty Then
                MsgBox("This EIN/SSN can not be blank!")
                Exit Sub
            End If

            ' Only a number that differs from the loaded filer's ObjFrm.Filereinssn is looked up,
            ' so re-saving the same filer is not flagged as a duplicate.
            If Not ObjFrm.Filereinssn = test Then
                If ObjFrm.checkexitEMPLOYERORec("Filer", test) = True Then
                    MsgBox("This EIN/SSN already existed. Please check the number and type again!", MsgBoxStyle.OkOnly, "Message!!!")
                    EIN_SSN.Focus()
                    Exit Sub

                End If
            End If

            ' A node Name of "-1" marks a filer not yet stored. After a successful insert,
            ' Info_NodeFiler replaces it with the new id.
            If ObjFrm.treenode.Name = "-1" Then
                If Me.InsertFiler = True Then

                    Info_NodeFiler()

                    ObjFrm.mes = "Your record was saved successfully !!!"
                    FormMain.AddRecipientToolStrip.Enabled = True
                    ' Filereinssn is refreshed using the same third-character rule as InsertFiler,
                    ' so the next save compares against the number just stored.
                    If IsNumeric(EIN_SSN.Text.Substring(2, 1)) Then
                        ObjFrm.Filereinssn = ObjFrm.changeSSN_in(EIN_SSN.Text)
                    Else
                        ObjFrm.Filereinssn = ObjFrm.changeEIN_in(EIN_SSN.Text)
                    End If

                    FormMain.lblForm.Text = "Filer" & ": " & ObjFrm.treenode.Text

                    ' The form is reloaded from the database for the saved id.
                    ObjFrm.ShowInformationFiler(Me, ObjFrm.IDFile)


                Else

                    ObjFrm.mes = "Your record wasn't saved !!!"
                    ' This exit returns before the message box below, so a failed insert shows no
                    ' message from this handler.
                    Exit Sub
                End If
            Else

                ' IDFile holds the id of the filer loaded into the form and becomes the WHERE key
                ' of the update.
                If UpdateFiler(ObjFrm.IDFile) = True Then

                    Info_NodeFiler()
                    ObjFrm.mes = "Your record was updated successfully !!!"
                    FormMain.AddRecipientToolStrip.Enabled = True
                    If IsNumeric(EIN_SSN.Text.Substring(2, 1)) Then
                        ObjFrm.Filereinssn = ObjFrm.changeSSN_in(EIN_SSN.Text)
                    Else
                        ObjFrm.Filereinssn = ObjFrm.changeEIN_in(EIN_SSN.Text)
                    End If

                    FormMain.lblForm.Text = "Filer" & ": " & ObjFrm.treenode.Text

                    ObjFrm.ShowInformationFiler(Me, ObjFrm.IDFile)

                Else
                    ObjFrm.mes = "Your record wasn't updated  !!!"
                End If

            End If
            MsgBox(ObjFrm.mes, MsgBoxStyle.OkOnly, "Message !!!")

            ' Puts the plain box back in view in case the save ran while the masked box was
            ' showing.
            EIN_SSN.Visible = True
            EIN_SSN1.Visible = False

        Catch ex As Exception

        End Try


    End Sub

    Private Sub Reset_Filer_Click(sender As System.Object, e As System.EventArgs) Handles Reset_Filer.Click
        ObjFrm.BlankForm(Me)
    End Sub

    Private Sub closeform_Click(sender As System.Object, e As System.EventArgs) Handles closeform.Click
        ObjFrm.CloseCurrentForm(Me)
    End Sub

#End Region

#Region "EIN_SSN"

    Private Sub EIN_SSN_KeyPress(sender As Object, e As KeyPressEventArgs) Handles EIN_SSN.KeyPress
        ' The code is stored before filtering, so KeyUp can see that "-" was pressed even though
        ' this handler replaces it with Chr(0).
        ObjFrm.keychar = Asc(e.KeyChar)
        ' Digits, "." and backspace pass. Codes 19 and 27 fall into the empty branch and also
        ' pass. Everything else, the dash included, becomes Chr(0).
        If ((Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 8) Then
            Exit Sub
        ElseIf Asc(e.KeyChar) = 19 Or Asc(e.KeyChar) = 27 Then

        Else
            e.KeyChar = Chr(0)
            Exit Sub

        End If
    End Sub

    Private Sub EIN_SSN_KeyUp(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles EIN_SSN.KeyUp

        Try
            ' An emptied box gets its normal LightCyan background back, clearing any red or yellow
            ' warning.
            If Len(EIN_SSN.Text) = 0 Then
                EIN_SSN.BackColor = Color.LightCyan
            End If
            test = ""

            If e.KeyData = Keys.Enter Or e.KeyData = Keys.Tab Then
                ' Enter or Tab is recorded in ObjFrm.key for EIN_SSN_LostFocus, which raises the
                ' blank-number warning only when the box was left with one of those keys.
                ObjFrm.key = e.KeyData
            Else
                ObjFrm.key = ""
            End If
            If Not e.KeyData = Keys.Delete Then

                ' A dash after two digits opens the EIN mask: "12" followed by "-" shows
                ' "12-*******" in EIN_SSN1, with the caret after the digits. The dash itself never
                ' reached EIN_SSN, which is why the length here is still 2.
                If Len(EIN_SSN.Text) = 2 Then
                    '-------------Display Mask EIN---------------------------

                    If ObjFrm.keychar = Microsoft.VisualBasic.Asc("-") Then
                        EIN_SSN.Visible = False
                        EIN_SSN1.Visible = True
                        EIN_SSN1.Mask = "##-#######"
                        EIN_SSN1.Text = EIN_SSN.Text & "-*******"
                        EIN_SSN1.Focus()
                        EIN_SSN1.SelectionStart = EIN_SSN.TextLength
                    End If
                End If

                '-------------Display Mask SSN---------------------------
                If Len(EIN_SSN.Text) = 3 Then

                    ' A dash after three digits opens the SSN mask instead, e.g. "123" becomes
                    ' "123-**-****".
                    If ObjFrm.keychar = Microsoft.VisualBasic.Asc("-") Then
                        EIN_SSN.Visible = False
                        EIN_SSN1.Visible = True
                        EIN_SSN1.Mask = "###-##-####"
                        EIN_SSN1.Text = EIN_SSN.Text & "-**-****"
                        EIN_SSN1.Focus()
                        EIN_SSN1.SelectionStart = EIN_SSN.TextLength
                    End If

                End If

            End If

            '-----------------------
            If EIN_SSN.Text.Contains("-") = True Then
                ' Without a dash, a keeps whatever an earlier split left in it, so the UBound(a)
                ' branch below reads that earlier shape.
                a = Split(EIN_SSN.Text, "-")

                For i As Integer = 0 To UBound(a)
                    test &= a(i)
                Next
            Else
                test = EIN_SSN.Text
            End If

            ' Nine digits is a complete number. Three parts are checked as an SSN and two as an
            ' EIN. A number that passes, or has any other shape, sends Tab to move focus on.
            If Len(test) = 9 Then
                If UBound(a) = 2 Then
                    If Not ObjFrm.check_ssn(test) Then
                        MsgBox("Attention! Please check your EIN. It seems to be an INVALID EIN", MsgBoxStyle.OkOnly, "Warning!!!")
                        EIN_SSN.Focus()
                        Exit Sub
                    End If
                ElseIf UBound(a) = 1 Then
                    If Not ObjFrm.check_ein(test) Then

                        MsgBox("Attention! Please check your SSN. It seems to be an INVALID EIN", MsgBoxStyle.OkOnly, "Warning!!!")
                        EIN_SSN.Focus()
                        Exit Sub
                    End If

                End If
                SendKeys.Send("{TAB}")
            End If

        Catch ex As Exception

        End Try
    End Sub

    Private Sub EIN_SSN_LostFocus(sender As System.Object, e As System.EventArgs) Handles EIN_SSN.LostFocus

        Try

            ' The digits are rebuilt here rather than taken from the value KeyUp left in test.
            test = ""
            ' The colour is reset first, so the LightCyan branches below are the ones taken on
            ' this pass.
            EIN_SSN.BackColor = Color.LightCyan
            a = Split(EIN_SSN.Text, "-")
            test = ""
            For i As Integer = 0 To UBound(a)
                test &= a(i)
            Next

            ' Empty text or anything other than nine digits keeps focus here. Only a blank box
            ' left by Enter or Tab turns red and is allowed to lose focus, with a message.
            If (EIN_SSN.Text = "") Or Not (Len(test) = 9) Then
                If Trim(ObjFrm.key) <> "" Then
                    If EIN_SSN.Text = String.Empty Then
                        If EIN_SSN.BackColor = Color.LightCyan Then
                            EIN_SSN.BackColor = Color.Red
                            MsgBox("Attention! Please check your EIN. It can not be blank", MsgBoxStyle.OkOnly, "Warning!!!")

                        ElseIf EIN_SSN.BackColor = Color.Red Then
                            EIN_SSN.BackColor = Color.Red
                            EIN_SSN.Focus()

                        End If
                        Exit Sub
                    End If
                End If
                EIN_SSN.Focus()
                Exit Sub
            End If

            If Len(test) = 9 Then
                ' Looks for any filer holding these digits in either number column; e.g.
                ' "12-3456789" is searched for as "123456789".
                ObjFrm.s = "select *from filer where FilerIdentificationNumber = '" & test.Replace("'", "''") & "'" & "or FilerSocialSecurityNumber = '" & test.Replace("'", "''") & "'"
                ObjFrm.FillData(ObjFrm.ds, ObjFrm.s)
                ' A match, or a masked entry still containing "*", is flagged only while
                ' FormMain.TreeView.Nodes(1) has the Name -1. That is the same marker
                ' Save_Filer_Click uses for an unsaved filer.
                If (ObjFrm.ds.Tables(0).Rows.Count > 0 Or InStr(EIN_SSN1.Text, "*") > 0) And FormMain.TreeView.Nodes(1).Name = -1 Then

                    If EIN_SSN.BackColor = Color.LightCyan Then
                        EIN_SSN.BackColor = Color.Red
                        MsgBox("This EIN already existed. Please check the number and type again!")
                    ElseIf EIN_SSN.BackColor = Color.Red Then
                        EIN_SSN.BackColor = Color.Red
                    End If

                End If

            Else
                EIN_SSN.BackColor = Color.LightCyan

            End If

        Catch ex As Exception

        End Try
        ' Cleared outside the Try, so the next LostFocus does not see a stale Enter or Tab.
        ObjFrm.key = ""

    End Sub

    Private Sub EIN_SSN1_GotFocus(sender As System.Object, e As System.EventArgs) Handles EIN_SSN1.GotFocus
        Try
            ' Places the caret one past the digits already typed, skipping the dash in the mask.
            ' After "12", for example, the caret lands at 3, before the first "*".
            EIN_SSN1.SelectionStart = Len(EIN_SSN.Text) + 1
            ObjFrm.CTL_GOTFOCUS_COLOR(EIN_SSN1)

        Catch ex As Exception

        End Try

    End Sub

    Private Sub EIN_SSN1_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles EIN_SSN1.KeyPress

        ObjFrm.keychar = Asc(e.KeyChar)

        ' Unlike EIN_SSN, this box also accepts "-" (45).
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or Asc(e.KeyChar) = 46 Or (Asc(e.KeyChar) = 8 Or Asc(e.KeyChar) = 45) Then
            Exit Sub
        End If
        e.KeyChar = Chr(0)

    End Sub

    Private Sub EIN_SSN1_KeyUp(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles EIN_SSN1.KeyUp

        If e.KeyCode = Keys.Delete Or e.KeyCode = Keys.Back Then
            ' On Delete or Backspace, reset_Masktextbox handles the masked box before the shared
            ' KeyUp logic runs.
            ObjFrm.reset_Masktextbox(EIN_SSN1)
        End If
        ' Mono's MaskedTextBox raises no KeyPress, so the key is taken from KeyUp here.
        ObjFrm.keychar = If(e.KeyCode = Keys.OemMinus Or e.KeyCode = Keys.Subtract, 45, 0)
        ' This is called after keychar is set, so it runs with the value just derived from
        ' KeyCode.
        ObjFrm.event_MaskTextBox_KeyUP(EIN_SSN1)

    End Sub
    Private Sub EIN_SSN1_LostFocus(ByVal sender As Object, ByVal e As EventArgs) Handles EIN_SSN1.LostFocus
        Try
            test = ""
            EIN_SSN1.BackColor = Color.LightCyan
            ' Three parts are checked as an SSN and two as an EIN. Other shapes fall through to
            ' the final check with test1 unchanged.
            a = Split(EIN_SSN1.Text, "-")

            For i As Integer = 0 To UBound(a)
                test &= a(i)
            Next

            If UBound(a) = 2 Then
                ' "123-45-6789" matches. If any of those digits is still a leftover "*", it does
                ' not match.
                Dim r As New System.Text.RegularExpressions.Regex("\d{3}-\d{2}-\d{4}")
                If Not r.IsMatch(EIN_SSN1.Text) Then
                    MessageBox.Show("SSN is not valid; xxx-xx-xxxx", "Message")
                    EIN_SSN1.Focus()
                Else
                    test1 = ObjFrm.check_ssn(EIN_SSN1.Text)
                    EIN_SSN.Visible = True
                    EIN_SSN1.Visible = False
                    ' On a match, the number goes back to the plain box with its dashes, and the
                    ' masked box is hidden.
                    EIN_SSN.Text = EIN_SSN1.Text
                End If

            ElseIf UBound(a) = 1 Then

                Dim r As New System.Text.RegularExpressions.Regex("\d{2}-\d{7}")
                If Not r.IsMatch(EIN_SSN1.Text) Then
                    MessageBox.Show("EIN is not valid; xx-xxxxxxx", "Message")
                    EIN_SSN1.Focus()
                Else

                    ' check_ein receives the dashed text, e.g. "12-3456789", not the digits in
                    ' test.
                    test1 = ObjFrm.check_ein(EIN_SSN1.Text)
                    EIN_SSN.Visible = True
                    EIN_SSN1.Visible = False
                    EIN_SSN.Text = EIN_SSN1.Text
                End If
            End If

            ' Warns on a failed check, an empty box, a digit count other than nine, or any "*"
            ' left from the text seeded by EIN_SSN_KeyUp. Every exception in this handler is
            ' swallowed.
            If test1 = False Or EIN_SSN1.Text = "" Or Not (Len(test) = 9) Or InStr(EIN_SSN1.Text, "*") > 0 Then
                MsgBox("Attention! Please check your EIN. It seems to be an INVALID EIN", MsgBoxStyle.OkOnly, Nothing)
                Exit Sub
            End If
        Catch : End Try
    End Sub


#End Region

#Region "closeform"

    Private Sub bt_close_Click(sender As System.Object, e As System.EventArgs) Handles bt_close.Click
        ' Calls CloseCurrentForm with no argument, whereas closeform_Click passes Me.
        ObjFrm.CloseCurrentForm()
    End Sub

    Private Sub FrmFilerDataEntries_MouseDown(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseDown

        If e.Button = Windows.Forms.MouseButtons.Left Then
            ' Left-button presses on the form and on Frame both release mouse capture and send the
            ' same message to this form's handle, so both surfaces behave the same.
            ObjFrm.ReleaseCapture()
            ObjFrm.SendMessage(Me.Handle.ToInt32, &HA1, &H2, 0)
        End If

    End Sub

    Private Sub Frame_MouseDown(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles Frame.MouseDown

        If e.Button = Windows.Forms.MouseButtons.Left Then
            ObjFrm.ReleaseCapture()
            ObjFrm.SendMessage(Me.Handle.ToInt32, &HA1, &H2, 0)
        End If
    End Sub

#End Region

End Class
