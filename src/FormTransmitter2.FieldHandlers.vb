' Moves data between the transmitter form's controls and the current record of list, and filters
' or reformats what the user types. InputInfoTran copies the controls' text into list.Current,
' storing the EIN through ObjFrm.changeEIN_in, while the EIN box shows the changeEIN_out form it
' gets on losing focus. Each state box, CState and State, is paired with a drop-down, Istate or
' Istate1, that appears when the box gets focus, writes a two-letter prefix back into it and hides
' when it loses focus. Key handlers cancel keystrokes by setting KeyChar to ChrW(0), and errors in
' the EIN and tree handlers are logged through ObjFrm.Write_Error.
Partial Public Class FormTransmitter2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Writes each field of list.Current by name through the With block's ! access, taking the
    ''' value from the matching control, so the record reflects the form only after this runs.
    ''' </summary>
    Public Sub InputInfoTran()
        With list.Current
            !Year = Year.Text
            !ResubIndicator = ResubIndicator.Text
            !WFID = WFID.Text
            !EmployerIdentificationNumber = ObjFrm.changeEIN_in(EmployerIdentificationNumber.Text)
            !PIN = TextBox12.Text
            !Softwarevendorcode = Softwarevendorcode.Text
            !CompanyName = CompanyName1.Text
            !ComLocationAddress = ComLocationAddress.Text
            !ComDeliveryAddress = ComDeliveryAddress.Text
            !ComCity = Comcity.Text
            !CState = CState.Text
            !ComZipcode = ComZipcode.Text
            !ComZipcode1 = ComZipcode1.Text
            !ComForeignState = ComForeignState.Text
            !ComPostalCode = ComPostalCode.Text
            !ComContryCode1 = ComCountryCode1.Text
            !SubmitterName = SubmitterName.Text
            !LocationAddress = LocationAddress.Text
            !DeliveryAddress = DeliveryAddress.Text
            !CITY = City.Text
            !STATE = State.Text
            !ZIPCODE = Zipcode.Text
            !ZIPCODE1 = ZIPCODE1.Text
            !ForeignState = ForeignState.Text
            !POSTALCODE = PostalCode.Text
            !CountryCode1 = CountryCode1.Text
            !CONTACTNAME = CONTACTNAME.Text
            !TELEPHONE = Telephone.Text
            !TELEPHONE1 = Telephone1.Text
            !CONTACTFAX = ContactFax.Text
            !EMAIL = Email.Text

            ' The delivery choice is stored as a number: the exact text "E-Mail/Internet" gives 1,
            ' and any other text, including an empty one, gives 2.
            If Combo1.Text = "E-Mail/Internet" Then
                !Combo1 = 1
            Else
                !Combo1 = 2
            End If

            !Combo2 = Microsoft.VisualBasic.Left(Combo2.Text, 1)
        End With

    End Sub

    Private Sub Telephone_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Telephone.LostFocus

        ' Runs on each exit from the box, so the shown number is always the result of
        ' ObjFrm.txtPhone rather than what was typed.
        Telephone.Text = ObjFrm.txtPhone(Telephone.Text)
    End Sub

    ''' <summary>
    ''' Once the box holds 6 characters, only '.' (46) and backspace (8) get through; with "123456"
    ''' typed, a further "7" is cancelled.
    ''' </summary>
    Private Sub WFID_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        If (Len(WFID.Text) < 6) Then
            If (Asc(e.KeyChar) <= 48 And Asc(e.KeyChar) >= 57) Then
                e.KeyChar = ChrW(0)
            End If
        Else
            If (Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 8) Then 'Character 46 (.) and 8 (back) are allowed
                Exit Sub
            Else
                e.KeyChar = ChrW(0)
            End If
        End If

    End Sub

    Private Sub EmployerIdentificationNumber_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles EmployerIdentificationNumber.LostFocus

        Try
            ' "Applied For" is accepted as it stands and is not reformatted or flagged.
            If EmployerIdentificationNumber.Text = "Applied For" Then
            ElseIf IsNumeric(ObjFrm.changeEIN_in(EmployerIdentificationNumber.Text)) Then
                ' MaxLength is raised to 10 before the reformatted text is assigned, so the longer
                ' changeEIN_out form fits in the box.
                EmployerIdentificationNumber.MaxLength = 10
                EmployerIdentificationNumber.Text = ObjFrm.changeEIN_out(EmployerIdentificationNumber.Text)
            ElseIf EmployerIdentificationNumber.Text <> "" Then
                ' Text that is neither empty nor numeric after changeEIN_in brings up a warning
                ' and returns focus to the box; an empty box passes silently.
                MsgBox("You typed EIN incorrectly." & vbNewLine & "Please try again.", , "Warning!")
                EmployerIdentificationNumber.Focus()

            End If
            ObjFrm.CTL_LOSTFOCUS_COLOR(EmployerIdentificationNumber)

            ' Runs after every branch, including after the warning, and passes out_transmittal the
            ' changeEIN_in form of whatever the box now holds.
            out_transmittal(ObjFrm.changeEIN_in(EmployerIdentificationNumber.Text))

        Catch ex As Exception
            ObjFrm.Write_Error(Now + "; " + "Transmitter2.EmployerIdentificationNumber_LostFocus; " + ex.Message)

        End Try

    End Sub

    Private Sub TreeView_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TreeView.MouseDown
        Try

            ' Coordinates come from the mouse event. A press off any node gives Nothing, skips
            ' TreeView_Click and keeps the current node.
            Dim node As TreeNode = TreeView.GetNodeAt(e.X, e.Y)

            If node Is Nothing Then Exit Sub
            ' The node is stored before TreeView_Click is called, so anything that handler reads
            ' from ObjFrm.treenode sees the node that was pressed.
            ObjFrm.treenode = node
            TreeView_Click(sender, e)


        Catch ex As Exception
            ObjFrm.Write_Error(Now + " ;FormC:treeview_mouseDown() ; " + ex.Message)
        End Try
    End Sub
    Private Sub CState_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles CState.GotFocus
        ' The box's text is saved here and written back at the end of the handler. Changing
        ' Istate.Text can raise Istate_SelectedIndexChanged, which overwrites CState.Text.
        ObjFrm.s = CState.Text
        Istate.Visible = True
        CState.SelectionStart = 0

        ' An empty box preselects the placeholder entry in the drop-down.
        If CState.Text.Trim = "" Then Istate.Text = "XX_Select State..."

        CState.Focus()
        CState.Text = ObjFrm.s
    End Sub

    Private Sub CState_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles CState.KeyPress
        ' Digits 0–9 (48–57) are cancelled, so only non-digit characters reach the state box.
        If Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57 Then
            e.KeyChar = ChrW(0)
        End If


    End Sub
    Private Sub CState_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles CState.LostFocus
        ' "XX", the prefix of the placeholder entry, is not kept as a state and is cleared to
        ' empty.
        If Trim(CState.Text) = "XX" Then CState.Text = ""
    End Sub

    Private Sub Istate_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Istate.Click
        ObjFrm.dropdownCombo(Istate)
    End Sub

    Private Sub Istate_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Istate.GotFocus
        Istate_Click(sender, e)
    End Sub
    Private Sub Istate_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Istate.KeyPress
        ' Enter (13) is swallowed while the drop-down has focus.
        If Asc(e.KeyChar) = 13 Then e.KeyChar = ChrW(0)
    End Sub
    Private Sub Istate_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Istate.SelectedIndexChanged
        If Istate.Text.Trim = "XX_Select State..." Then
            CState.Text = ""
        Else
            ' Only the first two characters of the chosen entry are kept; an entry beginning "NY"
            ' puts "NY" into CState.
            CState.Text = Microsoft.VisualBasic.Left(Istate.Text, 2)
        End If
    End Sub
    Private Sub Istate_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Istate.LostFocus
        ' Hiding on focus loss undoes the Visible = True set in CState_GotFocus.
        Istate.Visible = False
    End Sub


    ''' <summary>
    ''' Mirrors CState_GotFocus for the submitter's state box and its drop-down, Istate1, with the
    ''' same save and restore of the text.
    ''' </summary>
    Private Sub State_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles State.GotFocus
        ObjFrm.s = State.Text
        Istate1.Visible = True
        State.SelectionStart = 0

        If State.Text.Trim = "" Then Istate1.Text = "XX_Select State..."

        State.Focus()
        State.Text = ObjFrm.s
    End Sub

    Private Sub State_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles State.KeyPress
        If Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57 Then
            e.KeyChar = ChrW(0)
        End If
    End Sub
    Private Sub State_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles State.LostFocus
        If Trim(State.Text) = "XX" Then State.Text = ""
    End Sub

    Private Sub Istate1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Istate1.Click
        ObjFrm.dropdownCombo(Istate1)
    End Sub
    Private Sub Istate1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Istate1.GotFocus
        Istate1_Click(sender, e)

    End Sub

    Private Sub Istate1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Istate1.KeyPress
        If Asc(e.KeyChar) = 13 Then e.KeyChar = ChrW(0)
    End Sub
    Private Sub Istate1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Istate1.SelectedIndexChanged
        If Istate1.Text.Trim = "XX_Select State..." Then
            State.Text = ""
        Else
            ' As with Istate, the two-letter prefix of the chosen entry becomes the state.
            State.Text = Microsoft.VisualBasic.Left(Istate1.Text, 2)
        End If
    End Sub
    Private Sub Istate1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Istate1.LostFocus
        Istate1.Visible = False
    End Sub

    Private Sub ResubIndicator_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ResubIndicator.KeyPress
        ' A typed 'X' (88) is cancelled. Ctrl+S (19), Esc (27) and Enter (13) pass unchanged. Any
        ' other key becomes 'X', and the text goes through ObjFrm.mouse_click, the same call a
        ' left mouse-up makes.
        If Asc(e.KeyChar) = 88 Then
            e.KeyChar = ChrW(0)
        ElseIf Asc(e.KeyChar) = 19 Or Asc(e.KeyChar) = 27 Or Asc(e.KeyChar) = 13 Then
            Exit Sub
        Else
            e.KeyChar = "X"c
            ResubIndicator.Text = ObjFrm.mouse_click(ResubIndicator.Text)
        End If
    End Sub

    Private Sub ResubIndicator_MouseUp1(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ResubIndicator.MouseUp
        If e.Button = System.Windows.Forms.MouseButtons.Left Then
            ResubIndicator.Text = ObjFrm.mouse_click(ResubIndicator.Text)
        End If
    End Sub

    Private Sub Year_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        ' Digits, '.' (46) and backspace (8) pass; every other key is cancelled.
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 8 Then
        Else
            e.KeyChar = ChrW(0)
        End If
    End Sub
End Class
