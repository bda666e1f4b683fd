' Converts SSN, EIN and phone values between stored digit strings and dashed or parenthesised
' display text, and loads filer records into form text boxes. The _in functions strip formatting
' before storage, and the _out functions add it back for display. ShowInformationFiler reads one
' Filer row and passes its SSN, EIN, telephone and fax values through the _out functions before
' writing them into text boxes. FillData and FillDataDT run a given SQL string into a new DataSet
' or DataTable. All three data routines log failures through Write_Error instead of raising them.
' Smaller helpers check email text, step a progress bar and send scroll messages to a window
' handle.
Imports System.Data.OleDb
Imports System.Runtime.InteropServices
Imports DataAccessLayer
Partial Module ObjFrm

    ''' <summary>
    ''' Turns a stored SSN into display text. Any value starting with "000" shows as "Applied For".
    ''' An undashed value such as "123456789" becomes "123-45-6789". An empty value, or one with a
    ''' dash at position 4, comes back unchanged. On an exception the message is shown in a message
    ''' box and the input is returned.
    ''' </summary>
    Public Function changeSSN_out(ByVal str As String) As String

        Try
            If Left(str, 3) = "000" Then
                changeSSN_out = "Applied For"
                Exit Function
            ElseIf (str <> "") And (Mid(str, 4, 1) <> "-") Then
                changeSSN_out = Left(str, 3) + "-" + Mid(str, 4, 2) + "-" + Right(str, 4)
            Else
                changeSSN_out = str
            End If
            Exit Function
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        changeSSN_out = str

    End Function
    ''' <summary>
    ''' Turns a stored EIN into display text. A value starting with "00", or already reading
    ''' "Applied For", shows as "Applied For". Otherwise the first two characters, a dash and the
    ''' last seven are joined, so "123456789" gives "12-3456789". An already dashed "12-3456789"
    ''' also passes the position-4 test and is rebuilt to the same text.
    ''' </summary>
    Public Function changeEIN_out(ByVal EIN As String) As String
        Try
            If (Left(EIN, 2) = "00") Or EIN = "Applied For" Then
                changeEIN_out = "Applied For"
                Exit Function
            ElseIf (EIN <> "") And (Mid(EIN, 4, 1) <> "-") Then
                changeEIN_out = Left(EIN, 2) + "-" + Right(EIN, 7)
            Else
                changeEIN_out = EIN
            End If
            Exit Function
        Catch ex As Exception
            ' Errors are logged rather than shown, and the unchanged EIN is returned below.
            Write_Error(Now & " Objform" & ";" & "changeEIN_out() ; " & ex.Message)
        End Try
        changeEIN_out = EIN
    End Function
    ''' <summary>
    ''' Reverses the dashed SSN layout by keeping positions 1-3, 5-6 and the last four characters,
    ''' so "123-45-6789" becomes "123456789". An empty string stays empty.
    ''' </summary>
    Public Function changeSSN_in(ByVal str As String) As String
        changeSSN_in = ""
        If str <> "" Then
            changeSSN_in = Left(str, 3) + Mid(str, 5, 2) + Right(str, 4)
        End If
        changeSSN_in = changeSSN_in
    End Function
    ''' <summary>
    ''' Keeps the first two and the last seven characters, dropping the dash at position 3, so
    ''' "12-3456789" becomes "123456789". Empty in gives empty out.
    ''' </summary>
    Public Function changeEIN_in(ByVal str As String) As String

        changeEIN_in = ""
        If str <> "" Then
            changeEIN_in = Left(str, 2) + Right(str, 7)
        End If
        changeEIN_in = changeEIN_in
    End Function

    ''' <summary>
    ''' Strips parentheses, dashes and every space from a phone entry, so "(703) 555-1234" becomes
    ''' "7035551234". Other characters are kept.
    ''' </summary>
    Public Function changphone_in(ByVal ctl As String) As String
        Try
            ' Replace all "special" characters with blanks.
            ctl = Replace(ctl, "(", " ")
            ctl = Replace(ctl, ")", " ")
            ctl = Replace(ctl, "-", " ")
            ' Trim off leading and trailing spaces.
            ctl = Trim(ctl)

            ' Get rid of all embedded blanks
            Do While InStr(ctl, " ") > 0
                ' Splits at the first remaining space and rejoins the two halves without it,
                ' repeating until no space is left.
                a = Left(ctl, InStr(ctl, " ") - 1)
                b = Right(ctl, Len(ctl) - InStr(ctl, " "))
                ctl = a + b
            Loop
            changphone_in = ctl
        Catch ex As Exception

        End Try
        ' Also reached after an exception, returning whatever cleaning had been done by then.
        changphone_in = ctl
    End Function

    ''' <summary>
    ''' Formats "7035551234" as "(703) 555-1234". Everything after the sixth digit goes after the
    ''' dash, so extra digits are kept. Empty values and values already starting with "(" are
    ''' returned as they are.
    ''' </summary>
    Public Function changphone_out(ByVal str As String) As String
        If (str <> "") And (Left(str, 1) <> "(") Then
            changphone_out = "(" + Left(str, 3) + ") " + Mid(str, 4, 3) + "-" + Mid(str, 7)
        Else
            changphone_out = str
        End If
    End Function
    ''' <summary>
    ''' Only warns when the text lacks "@" or "." and returns nothing, so callers carry on whether
    ''' or not the address passed.
    ''' </summary>
    Public Sub check_email(ByVal ctl As Control)
        If InStr(ctl.Text, "@") = 0 Or InStr(ctl.Text, ".") = 0 Then
            MsgBox("Email address was entered incorrectly.")
        End If
    End Sub
    ''' <summary>
    ''' Normalises a typed phone number and keeps any extension after "x" or "X". For example,
    ''' "1-555-123-4567 X12" is cleaned to "15551234567x12" and split at position 12 into
    ''' "15551234567" and extension "12". It then loses its leading 1 and is returned as "(555)
    ''' 123-4567 x12".
    ''' </summary>
    Function txtPhone(ByVal txt As String) As String
        Dim ext, phone, value As String
        Dim pos As Integer

        txtPhone = ""
        ext = ""
        value = Replace(txt, "(", "")
        value = Replace(value, ")", "")
        value = Replace(value, "-", "")
        value = Replace(value, " ", "")
        value = Replace(value, "X", "x")

        ' vbTextCompare makes the search case-insensitive, matching the upper-case replace above.
        pos = InStr(1, value, "x", vbTextCompare)

        If pos > 0 Then
            ext = Mid(value, pos + 1)
            phone = Left(value, pos - 1)
        Else
            phone = value
        End If

        ' Dropping a leading 1 lets an eleven-digit entry fall to ten digits.
        If Left(phone, 1) = "1" Then
            phone = Mid(phone, 2)
        End If

        ' Empty input returns the empty string set at the start.
        If Len(phone) = 0 Then
            'nothing is entered

        ElseIf Len(phone) <> 7 And Len(phone) <> 10 Then
            ' Any length other than 7 or 10 returns the caller's original text untouched.
            txtPhone = txt

        Else
            If Len(phone) = 7 Then
                ' Seven digits get "703" prefixed, so "5551234" is shown as "(703) 555-1234".
                phone = "703" + phone
            End If

            txtPhone = "(" + Left(phone, 3) + ") " + Mid(phone, 4, 3) + "-" + Right(phone, 4)
            If ext <> "" Then
                txtPhone = txtPhone + " x" + ext
            End If
        End If
        Return txtPhone
    End Function

    ''' <summary>
    ''' Sends message &amp;H115 to the window, with code 3 in the low word of wParam and scrollPos
    ''' in the high word. The two are built by shifting the position 16 bits left and OR-ing in the
    ''' code.
    ''' </summary>
    Public Sub PageDown(ByVal handle As IntPtr, ByVal scrollPos As Integer)
        Dim si As SCROLLINFO = New SCROLLINFO

        Dim tempVar As Integer = System.Convert.ToInt32(16)
        si.cbSize = System.Runtime.InteropServices.Marshal.SizeOf(si)
        si.fMask = System.Convert.ToUInt32(tempVar)
        Dim bar As Integer = System.Convert.ToInt32(3S)
        ' A position of 5 becomes 327680 here, and OR with 3 gives a wParam of 327683.
        scrollPos = scrollPos << 16
        Dim wPar As IntPtr = New IntPtr(bar Or scrollPos)
        Dim h As New HandleRef(Nothing, handle)
        SendMessage(h, &H115UI, wPar, IntPtr.Zero)
    End Sub

    ''' <summary>
    ''' Builds the same message as PageDown but with code 2 in the low word.
    ''' </summary>
    Public Sub PageUp(ByVal handle As IntPtr, ByVal scrollPos As Integer)
        Dim si As SCROLLINFO = New SCROLLINFO

        Dim tempVar As Integer = System.Convert.ToInt32(16)
        si.cbSize = System.Runtime.InteropServices.Marshal.SizeOf(si)
        si.fMask = System.Convert.ToUInt32(tempVar)
        Dim bar As Integer = System.Convert.ToInt32(2S)
        scrollPos = scrollPos << 16
        Dim wPar As IntPtr = New IntPtr(bar Or scrollPos)
        Dim h As New HandleRef(Nothing, handle)
        SendMessage(h, &H115UI, wPar, IntPtr.Zero)
    End Sub
    ''' <summary>
    ''' Advances the bar by one step. When that would pass Maximum, setting Value throws and the
    ''' catch raises Maximum by 5 instead, so that call leaves Value where it was. The calling
    ''' thread then sleeps for time milliseconds.
    ''' </summary>
    Sub increaseProgress(ByVal progress As ProgressBar, ByVal time As Integer)
        Try
            progress.Value += 1
        Catch ex As Exception
            progress.Maximum += 5
        End Try

        'Delay of progress bar 
        Threading.Thread.Sleep(time)

    End Sub

    ''' <summary>
    ''' Runs the SQL in s and replaces the caller's ds with a new DataSet holding the result. A
    ''' failed Open is ignored because the adapter's Fill opens a closed connection itself. Any
    ''' other error goes to Write_Error and leaves ds as whatever was assigned before the failure,
    ''' possibly the new empty DataSet.
    ''' </summary>
    Sub FillData(ByRef ds As DataSet, ByVal s As String)
        Dim con As New OleDbConnection
        Try
            Dim cmd As OleDbCommand

            Dim da As OleDbDataAdapter

            con = conn.Connect
            Try
                con.Open()
            Catch exx As Exception
            End Try


            'tao dataset
            ds = New DataSet
            da = New OleDbDataAdapter
            cmd = con.CreateCommand()
            cmd.CommandText = s
            da.SelectCommand = cmd
            da.Fill(ds)
        Catch ex As Exception
            Write_Error(Now & " Objform" & ";" & "FillData() ; " & ex.Message)
        Finally
            ' Runs on both paths, so the connection is closed even when Fill fails.
            con.Close()
        End Try


    End Sub
    ''' <summary>
    ''' Same flow as FillData, but fills a single new DataTable that is passed back through dt.
    ''' </summary>
    Sub FillDataDT(ByRef dt As DataTable, ByVal s As String)
        'tao connection
        Dim con As New OleDbConnection
        Try
            Dim cmd As OleDbCommand

            Dim da As OleDbDataAdapter

            con = conn.Connect
            Try
                con.Open()
            Catch exx As Exception

            End Try


            'tao dataset
            dt = New DataTable
            da = New OleDbDataAdapter
            cmd = con.CreateCommand()
            cmd.CommandText = s
            da.SelectCommand = cmd
            da.Fill(dt)

        Catch ex As Exception
            Write_Error(Now & " Objform" & ";" & "FillDataDT() ; " & ex.Message)
        Finally
            con.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Loads one Filer row by numeric id and writes its values into text boxes on f. For
    ''' FrmFilerDataEntries, each column goes to the text box with the same name anywhere on the
    ''' form, and both ID columns write into EIN_SSN. For any other form, it finds the control in
    ''' FormMain.SplitFrm.Panel2 named like f and fills only text boxes placed directly inside that
    ''' control's group boxes.
    ''' </summary>
    Sub ShowInformationFiler(ByVal f As Form, ByVal id As String)
        Try
            ' con is shared module state, not a local, and the Finally block closes it.
            con = conn.Connect()
            Try
                con.Open()
            Catch ex As Exception
            End Try

            Dim cmd As New OleDb.OleDbCommand
            Dim da As New OleDb.OleDbDataAdapter
            Dim ds As New DataSet

            cmd = con.CreateCommand
            cmd.CommandText = "select * from Filer where IDFiler=?"
            ' OleDb binds ? parameters by position. CInt throws for a non-numeric id, which lands
            ' in the outer catch before any box is filled.
            cmd.Parameters.AddWithValue("IDFiler", CInt(id))
            da.SelectCommand = cmd
            da.Fill(ds)

            Dim i As Integer = 0
            ' Only Rows(0) is read, so an id with no row throws at the first box that reads it and
            ' stops all later filling.
            While i <= ds.Tables(0).Columns.Count - 1
                Dim CaptionString As String = ds.Tables(0).Columns(i).Caption
                Dim t As New TextBox

                ' For other forms the whole group-box walk repeats for every column. The composite
                ' boxes below are rewritten once per column, while a box named after a column is
                ' filled only on that column's pass.
                If f.Name <> "FrmFilerDataEntries" Then
                    For Each ctl As Control In FormMain.SplitFrm.Panel2.Controls
                        If ctl.Name.Equals(f.Name) Then
                            f = ctl
                            For Each gc As Control In f.Controls
                                Dim gb As New GroupBox
                                If gc.GetType.Equals(gb.GetType) Then
                                    gb = gc
                                    For Each ct As Control In gb.Controls
                                        If ct.GetType.Equals(t.GetType) Then
                                            t = ct
                                            If t.Name = "FilerCityStateZipcode" Then
                                                ' Joins city, state and the JoinZip result of zip
                                                ' and extension with ", ".
                                                t.Text = ds.Tables(0).Rows(0)("FilerCity").ToString & ", " & ds.Tables(0).Rows(0)("FilerState").ToString & ", " & JoinZip(ds.Tables(0).Rows(0)("FilerZipcode").ToString, ds.Tables(0).Rows(0)("FilerZipcodeExt").ToString)
                                            ElseIf t.Name = "FilerZipcode" Then
                                                t.Text = JoinZip(ds.Tables(0).Rows(0)("FilerZipcode").ToString, ds.Tables(0).Rows(0)("FilerZipcodeExt").ToString)
                                            ElseIf t.Name = "FilerFullStreetAddress" Then
                                                t.Text = ds.Tables(0).Rows(0)("FilerStreetAddress").ToString & ", " & ds.Tables(0).Rows(0)("FilerStreetAddress1").ToString
                                            ElseIf t.Name = "FilerEmployersStateIDNumber" Then
                                                t.Text = ds.Tables(0).Rows(0)("FilerStateID").ToString
                                            ElseIf t.Name = "FilerTelephoneNumber" Then
                                                t.Text = changphone_out(ds.Tables(0).Rows(0)("FilerTelephone").ToString)
                                            ElseIf t.Name = "EmailAddress" Then
                                                t.Text = ds.Tables(0).Rows(0)("FilerEmail").ToString
                                            ElseIf t.Name = "FilerFax" Then
                                                t.Text = changphone_out(ds.Tables(0).Rows(0)("FilerFax").ToString)
                                            ElseIf t.Name = "EmployerIdentificationNumber" Or t.Name = "EIN_SSN" Then
                                                If ds.Tables(0).Rows(0)("FilerSocialSecurityNumber").ToString <> "" Then
                                                    t.Text = changeSSN_out(ds.Tables(0).Rows(0)("FilerSocialSecurityNumber").ToString)
                                                Else
                                                    t.Text = changeEIN_out(ds.Tables(0).Rows(0)("FilerIdentificationNumber").ToString)
                                                End If

                                            ElseIf t.Name.Equals(CaptionString) Then
                                                If CaptionString = "FilerSocialSecurityNumber" Or t.Name = "EIN_SSN" Then
                                                    ' When W3_1096 is "Form1096", each ID column shows
                                                    ' only its own value, left blank if empty. Otherwise
                                                    ' an empty value falls back to the other ID.
                                                    If W3_1096 = "Form1096" Then
                                                        If ds.Tables(0).Rows(0)("FilerSocialSecurityNumber").ToString <> "" Then
                                                            t.Text = changeSSN_out(ds.Tables(0).Rows(0)("FilerSocialSecurityNumber").ToString)
                                                        Else : t.Text = ""
                                                        End If

                                                    Else
                                                        If ds.Tables(0).Rows(0)("FilerSocialSecurityNumber").ToString <> "" Then
                                                            t.Text = changeSSN_out(ds.Tables(0).Rows(0)("FilerSocialSecurityNumber").ToString)
                                                        Else
                                                            t.Text = changeEIN_out(ds.Tables(0).Rows(0)("FilerIdentificationNumber").ToString)
                                                        End If

                                                    End If
                                                ElseIf CaptionString = "FilerIdentificationNumber" Then
                                                    If W3_1096 = "Form1096" Then
                                                        ' Trim makes a whitespace-only EIN count as empty
                                                        ' here, unlike the SSN tests, which compare the raw
                                                        ' text.
                                                        If (ds.Tables(0).Rows(0)("FilerIdentificationNumber").ToString.Trim <> "") Then
                                                            t.Text = changeEIN_out(ds.Tables(0).Rows(0)("FilerIdentificationNumber").ToString)
                                                        Else : t.Text = ""
                                                        End If
                                                    Else
                                                        If (ds.Tables(0).Rows(0)("FilerIdentificationNumber").ToString.Trim <> "") Then
                                                            t.Text = changeEIN_out(ds.Tables(0).Rows(0)("FilerIdentificationNumber").ToString)
                                                        Else : t.Text = changeSSN_out(ds.Tables(0).Rows(0)("FilerSocialSecurityNumber").ToString)
                                                        End If
                                                    End If
                                                Else
                                                    ' Any other matching column is copied by index i,
                                                    ' and telephone and fax are reformatted through
                                                    ' changphone_out.
                                                    t.Text = ds.Tables(0).Rows(0)(i).ToString
                                                    If t.Name = "FilerTelephone" Then
                                                        t.Text = changphone_out(t.Text)
                                                    End If
                                                    If t.Name = "FilerFax" Then
                                                        t.Text = changphone_out(t.Text)
                                                    End If
                                                End If
                                            End If
                                        End If
                                    Next
                                End If
                            Next
                        End If
                    Next
                Else
                    ' Both ID columns write the same EIN_SSN box using the same SSN-first rule, so
                    ' the result does not depend on column order.
                    If CaptionString = "FilerSocialSecurityNumber" Then
                        ' Find searches nested controls of FrmFilerDataEntries. If no EIN_SSN box
                        ' exists, indexing (0) throws and the remaining columns are skipped.
                        t = DirectCast(FrmFilerDataEntries.Controls.Find("EIN_SSN", True)(0), TextBox)
                        If ds.Tables(0).Rows(0)("FilerSocialSecurityNumber").ToString <> "" Then
                            t.Text = changeSSN_out(ds.Tables(0).Rows(0)("FilerSocialSecurityNumber").ToString)
                        Else
                            t.Text = changeEIN_out(ds.Tables(0).Rows(0)("FilerIdentificationNumber").ToString)
                        End If
                    ElseIf CaptionString = "FilerIdentificationNumber" Then
                        t = DirectCast(FrmFilerDataEntries.Controls.Find("EIN_SSN", True)(0), TextBox)
                        If ds.Tables(0).Rows(0)("FilerSocialSecurityNumber").ToString <> "" Then
                            t.Text = changeSSN_out(ds.Tables(0).Rows(0)("FilerSocialSecurityNumber").ToString)
                        Else
                            t.Text = changeEIN_out(ds.Tables(0).Rows(0)("FilerIdentificationNumber").ToString)
                        End If

                    Else
                        ' Every other column needs a text box with the same name on f. A missing
                        ' one throws the same way, and a match that is not a TextBox fails the
                        ' DirectCast.
                        t = DirectCast(f.Controls.Find(CaptionString, True)(0), TextBox)
                        t.Text = ds.Tables(0).Rows(0)(i).ToString
                        If t.Name = "FilerTelephone" Then
                            t.Text = changphone_out(t.Text)
                        End If
                        If t.Name = "FilerFax" Then
                            t.Text = changphone_out(t.Text)
                        End If
                    End If

                End If
                i += 1
            End While

        Catch ex As Exception
            ' Errors are logged with the method name and not rethrown, so callers cannot tell a
            ' partial fill from a full one.
            Write_Error(Now & " Objform;" & "ShowInformationFiler() ; " & ex.Message)

        Finally
            ' Closes the shared connection on every path whenever it is set.
            If con IsNot Nothing Then con.Close()
        End Try

    End Sub
   
End Module
