' Drives a three-tab transmitter form. On load it fills the state and country lists, sets default
' selections and starts on tab 0. The Previous and Next buttons move TabControl1 one tab at a time
' between 0 and 2, and each hides whichever button can go no further. The efile button checks the
' license label, saves the transmittal and then builds the efile. Each handler with a Try block
' logs its errors through ObjFrm.Write_Error instead of letting them escape.
Partial Public Class FormTransmitter2
    Inherits System.Windows.Forms.Form

    Public WithEvents List1 As System.Windows.Forms.ListView

    Private Sub FormTransmitter2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try

            Me.TabControl1.SelectedIndex = 0

            Me.btPrevious2.Visible = False
            Year.Text = "2010"


            ' The state and country lists are filled through ObjFrm before fixed selections are
            ' set on the other combo boxes.
            ObjFrm.liststate_open(istate)
            ObjFrm.liststate_open(Istate1)
            ObjFrm.ListCountry_open(ComCountryCode1)
            ObjFrm.ListCountry_open(CountryCode1)
            ' These fixed indices need enough items in each combo. An index out of range throws,
            ' and the Catch logs it, so the focus call below is skipped.
            Me.Combo1.SelectedIndex = 1
            Me.Combo2.SelectedIndex = 0
            Me.Countrycode.SelectedIndex = 8
            Me.ComCountryCode.SelectedIndex = 8
            ' WFID is shown only when ResubIndicator holds "X" once surrounding spaces are
            ' trimmed. Any other text, including empty, hides it.
            If Trim(ResubIndicator.Text) = "X" Then
                WFID.Visible = True
                WFID.Visible = True
            Else
                WFID.Visible = False
                WFID.Visible = False
            End If
            Me.Year.Focus()
        Catch ex As Exception
            ObjFrm.Write_Error(Now & "; Transmitter2.Form_Load; " & Err.Description)
        End Try
    End Sub

    Private Sub btPrevious2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btPrevious2.Click
        Try
            GroupBox7.Visible = False
            ' The case value is the target tab, so only current tabs 1 and 2 move back. On tab 0
            ' nothing changes. Example: from tab 2 the value is 1, SelectedIndex drops to 1 and
            ' btNext2 reappears.
            Select Case Me.TabControl1.SelectedIndex - 1
                Case 0
                    Me.btNext2.Visible = True
                    ' SelectTab with the current index reselects the same tab. The decrement on
                    ' the next line does the actual move.
                    Me.TabControl1.SelectTab(Me.TabControl1.SelectedIndex)
                    Me.TabControl1.SelectedIndex -= 1

                Case 1

                    Me.btNext2.Visible = True
                    Me.TabControl1.SelectTab(Me.TabControl1.SelectedIndex)
                    Me.TabControl1.SelectedIndex -= 1

            End Select

            If Me.TabControl1.SelectedIndex = 0 Then
                Me.btPrevious2.Visible = False

            End If
        Catch ex As Exception
            ObjFrm.Write_Error(Now & "; Transmitter2.Command1_Click; " & ex.Message)
        End Try
    End Sub
    Private Sub btNext2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btNext2.Click
        GroupBox7.Visible = False
        Try

            ' From tab 0 or 1 the form moves forward one tab, and on tab 2 nothing happens.
            ' Example: from tab 1 it goes to 2, and the check below then hides btNext2.
            Select Case Me.TabControl1.SelectedIndex
                Case 0
                    Me.btPrevious2.Visible = True
                    Me.TabControl1.SelectTab(Me.TabControl1.SelectedIndex)
                    Me.TabControl1.SelectedIndex += 1
                Case 1
                    Me.btPrevious2.Visible = True
                    Me.TabControl1.SelectTab(Me.TabControl1.SelectedIndex)
                    Me.TabControl1.SelectedIndex += 1

            End Select


            If Me.TabControl1.SelectedIndex = 2 Then
                Me.btNext2.Visible = False


            End If
        Catch ex As Exception
            ObjFrm.Write_Error(Now & "; Transmitter2.Command6_Click; " & ex.Message)
        End Try
    End Sub
    Private Sub btClose2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btClose2.Click
        ObjFrm.CloseCurrentForm()
    End Sub
    Private Sub btCreateEfile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btCreateEfile.Click

        Try
            ' Rows(0) below throws when no Filer row matches IDFile; the Catch then logs it and
            ' tells the user the file could not be created.
            s = "select * from Filer where idFiler =" & IDFile

            FillData(ds, s)

            ' A copy that is not registered (trial days or not) goes on only for a filer whose
            ' TIN starts with "41000".
            If frmRe.lbInfo.Text = sheilddefs.SS_LicenseInfo() + " day(s) left" Or frmRe.lbInfo.Text <> "Registered Version" Then

                ' Left takes the first five characters of the SSN or the identification number. A
                ' match on either one skips the message, and the flow goes on to the save.
                If Microsoft.VisualBasic.Left(ds.Tables(0).Rows(0)("FilerSocialSecurityNumber").ToString(), 5) = "41000" Or Microsoft.VisualBasic.Left(ds.Tables(0).Rows(0)("FilerIdentificationNumber").ToString(), 5) = "41000" Then
                Else

                    MsgBox("Sorry! The DEMO version does NOT allow you to efile your own W2 data. " & vbCrLf & _
                    "You can use our sample data file in the software to create Efile test file. " & vbCrLf & _
                    "Please visit http://www.taxformsuite.example to purchase a FULL version.")
                    Exit Sub
                End If


            ElseIf frmRe.lbInfo.Text = "Registered Version" Then


            End If

            ' Saving runs before CreateEfile; if the save throws, no file is built and the error
            ' is logged and shown to the user.
            Call save_updatetransmittal()

            ' When CreateEfile returns False, the user sees a failure message and no exception is
            ' raised.
            If CreateEfile() Then

                MsgBox("Efile data is created Ok.", MsgBoxStyle.Information)
                ' Only in employer-selection mode does the form refresh the main tree (when formW2
                ' is set), show the testing reminder and close itself. Otherwise it stays open.
                If RadioSelectEmployer.Checked Then
                    If formW2 Then
                        My.Forms.FormMain.FrefeshTreeviewToolStrip_Click(sender, e)

                    End If

                    MsgBox("You should test this Efile on AccuWage 2010 before EFiling." & vbCrLf & "If you have not installed AccuWage 2010 on your machine, Please go to http://www.ssa.gov/employer/accuwage/")
                    Me.Close()
                End If

            Else
                MsgBox("Efile data cant not be created!", MsgBoxStyle.Information)

            End If

        Catch ex As Exception
            ObjFrm.Write_Error(Now & "; TRANSMITTER2.CmdEfile_Click; " & ex.Message)
            MsgBox("Efile data cant not be created!" & vbCrLf & ex.Message, MsgBoxStyle.Critical)
        End Try

    End Sub
    ''' <summary>
    ''' Counts checked nodes two levels under root 0, but only when the root and their parent node
    ''' are also checked. NUM is added to and never reset here, so the result includes its earlier
    ''' value. Example: NUM 0, two checked children holding 3 and 1 checked leaves, gives 4.
    ''' </summary>
    Public Function countw2s() As Object
        If TreeView.Nodes(0).Checked Then

            For i As Integer = 0 To TreeView.Nodes(0).Nodes.Count - 1

                If TreeView.Nodes(0).Nodes(i).Checked Then

                    For j As Integer = 0 To TreeView.Nodes(0).Nodes(i).Nodes.Count - 1
                        If TreeView.Nodes(0).Nodes(i).Nodes(j).Checked Then

                            NUM = NUM + 1


                        End If
                    Next
                End If
            Next

        End If
        Return NUM

    End Function
End Class
