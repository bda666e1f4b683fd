' Fills the AcroForm fields of an already-opened PDF from the first row of the first table of a
' DataSet, reading field names from the module's reader and writing values through its stamper. A
' first pass derives a shared name prefix from the field names. A second pass pairs every column
' caption with every field: a fixed set of address, telephone and taxpayer-number fields go to
' dedicated formatting branches, and the rest are matched on the caption as a name suffix.
' pdfReader and pdfStam must be set up before the call, and ObjFrm, namelink and check are module
' state read or written along the way. JoinZip builds the ZIP text used by the address branches.
Imports iTextSharp
Imports iTextSharp.text
Imports iTextSharp.text.pdf
Imports System.Windows.Forms

Partial Module PrintFrm

    ''' <summary>
    ''' page is appended to field names as "_" &amp; page unless it equals 0. Comparing the String
    ''' with 0 converts it to a number, so a non-numeric page raises an error that the Catch logs,
    ''' and nothing is filled.
    ''' </summary>
    Sub PDF(ByVal dsForm As DataSet, ByVal page As String)
        Try
            Dim entry As KeyValuePair(Of String, AcroFields.Item)
            ' Names come from pdfReader but values are written through pdfStam's fields, so both
            ' must refer to the same document.
            Dim pdfFormFields As AcroFields = pdfStam.AcroFields
            Dim formlink As String = ""
            ' For each field name, ObjFrm.flag records the first dot, and the second dot ends the
            ' scan; formlink keeps everything up to and including that second dot. Every name with
            ' two or more dots overwrites formlink, so the last such name in enumeration order
            ' wins; with none, formlink stays "". Example: "a[0].b[0].c[0]" gives "a[0].b[0].".
            For Each entry In pdfReader.AcroFields.Fields
                ObjFrm.Tname = CType(entry.Key.ToString(), String)
                ObjFrm.flag = 0
                For i As Integer = 0 To ObjFrm.Tname.Length - 1
                    If ObjFrm.Tname.Substring(i, 1) = "." And ObjFrm.flag = 0 Then
                        ObjFrm.flag = 1
                    ElseIf ObjFrm.Tname.Substring(i, 1) = "." And ObjFrm.flag = 1 Then
                        formlink = ObjFrm.Tname.Substring(0, i + 1)
                        Exit For
                    End If
                Next
            Next

            ' Every column is paired with every field. The named branches below ignore the column,
            ' so each of them writes the same value once per column.
            For i As Integer = 0 To dsForm.Tables(0).Columns.Count - 1
                Dim nameform As String = dsForm.Tables(0).Columns(i).Caption
                For Each entry In pdfReader.AcroFields.Fields
                    Dim col As Integer = 0
                    ' col is always 0, so only the first instance "[0]" of each name is targeted.
                    ' rkey is the tail of the field name with the same length as key, and it feeds
                    ' the caption suffix match at the end of the chain.
                    Dim key As String = nameform & "[" & col & "]"
                    Dim rkey As String = Microsoft.VisualBasic.Right(entry.Key.ToString(), key.Length)
                    Dim namePage_ As String
                    ' Example: page "2" makes namePage_ "_2", so the state field looked for is
                    ' formlink & "State_2[0]".
                    If page = 0 Then
                        namePage_ = ""
                    Else
                        namePage_ = "_" & page
                    End If
                    If entry.Key.ToString = formlink & "State" & namePage_ & "[" & col & "]" Then
                        Dim state As String

                        ' All values come from Rows(0). An empty table throws, and the Catch ends
                        ' the fill.
                        state = dsForm.Tables(0).Rows(0).Item("F.State").ToString
                        pdfFormFields.SetField(entry.Key.ToString, state)
                    ElseIf entry.Key.ToString.Equals(formlink & "RecipientCityStateZipcode" & namePage_ & "[" & col & "]") Then
                        Dim Recipcitystcode As String
                        ' Yields "City ST, 12345" or "City ST, 12345-6789"; JoinZip adds the
                        ' hyphen only when an extension exists.
                        Recipcitystcode = dsForm.Tables(0).Rows(0).Item("RecipientCity").ToString & " " & dsForm.Tables(0).Rows(0).Item("RecipientState").ToString & ", " & JoinZip(dsForm.Tables(0).Rows(0).Item("RecipientZipcode").ToString, dsForm.Tables(0).Rows(0).Item("RecipientZipcodeExt").ToString)
                        pdfFormFields.SetField(entry.Key.ToString, Recipcitystcode)
                    ElseIf entry.Key.ToString.Equals(formlink & "FilerCityStateZipcode" & namePage_ & "[" & col & "]") Then
                        Dim Filercitystcode As String
                        Filercitystcode = dsForm.Tables(0).Rows(0).Item("FilerCity").ToString & " " & dsForm.Tables(0).Rows(0).Item("FilerState").ToString & ", " & JoinZip(dsForm.Tables(0).Rows(0).Item("FilerZipcode").ToString, dsForm.Tables(0).Rows(0).Item("FilerZipcodeExt").ToString)
                        pdfFormFields.SetField(entry.Key.ToString, Filercitystcode)
                    ElseIf entry.Key.ToString = formlink & "RecipientZipcode" & namePage_ & "[" & col & "]" Then
                        pdfFormFields.SetField(entry.Key.ToString, JoinZip(dsForm.Tables(0).Rows(0).Item("RecipientZipcode").ToString, dsForm.Tables(0).Rows(0).Item("RecipientZipcodeExt").ToString))
                    ElseIf entry.Key.ToString = formlink & "RecipientSocialSecurityNumber" & namePage_ & "[" & col & "]" Or (entry.Key.ToString = formlink & "RecipientIdentificationNumber" & namePage_ & "[" & col & "]" And dsForm.Tables(0).Rows(0).Item("RecipientIdentificationNumber").ToString = "") Then
                        If dsForm.Tables(0).Rows(0).Item("RecipientSocialSecurityNumber").ToString <> "" Then
                            If ObjFrm.namefrm <> "W2" Then
                                If namelink = "_CB" Then
                                    ' The masked form keeps the characters at positions 5 to 8,
                                    ' which are the last four of a nine-digit value. For example,
                                    ' "123456789" gives "XXX-XX-6789". A shorter value throws and
                                    ' stops the fill via the Catch.
                                    pdfFormFields.SetField(entry.Key.ToString, "XXX-XX-" & dsForm.Tables(0).Rows(0).Item("RecipientSocialSecurityNumber").ToString.Substring(5, 4))
                                Else
                                    pdfFormFields.SetField(entry.Key.ToString, ObjFrm.changeSSN_out(dsForm.Tables(0).Rows(0).Item("RecipientSocialSecurityNumber").ToString))
                                End If
                            Else
                                pdfFormFields.SetField(entry.Key.ToString, ObjFrm.changeSSN_out(dsForm.Tables(0).Rows(0).Item("RecipientSocialSecurityNumber").ToString))
                            End If
                        Else
                            pdfFormFields.SetField(entry.Key.ToString, ObjFrm.changeEIN_out(dsForm.Tables(0).Rows(0).Item("RecipientIdentificationNumber").ToString))
                        End If
                    ElseIf entry.Key.ToString = formlink & "RecipientIdentificationNumber" & namePage_ & "[" & col & "]" Then
                        If dsForm.Tables(0).Rows(0).Item("RecipientIdentificationNumber").ToString <> "" Then
                            pdfFormFields.SetField(entry.Key.ToString, ObjFrm.changeEIN_out(dsForm.Tables(0).Rows(0).Item("RecipientIdentificationNumber").ToString))
                        Else
                            pdfFormFields.SetField(entry.Key.ToString, ObjFrm.changeSSN_out(dsForm.Tables(0).Rows(0).Item("RecipientSocialSecurityNumber").ToString))
                        End If
                    ElseIf entry.Key.ToString = formlink & "RecipientTelephone[" & col & "]" Then
                        pdfFormFields.SetField(entry.Key.ToString, ObjFrm.changphone_out(dsForm.Tables(0).Rows(0).Item("RecipientTelephone").ToString))
                    ElseIf entry.Key.ToString = formlink & "EmployerIdentificationNumber" & namePage_ & "[" & col & "]" Then
                        If dsForm.Tables(0).Rows(0).Item("FilerIdentificationNumber").ToString <> "" Then
                            pdfFormFields.SetField(entry.Key.ToString, ObjFrm.changeEIN_out(dsForm.Tables(0).Rows(0).Item("FilerIdentificationNumber").ToString))
                        Else
                            pdfFormFields.SetField(entry.Key.ToString, ObjFrm.changeSSN_out(dsForm.Tables(0).Rows(0).Item("FilerSocialSecurityNumber").ToString))
                        End If
                    ElseIf entry.Key.ToString = formlink & "FilerSocialSecurityNumber" & namePage_ & "[" & col & "]" Then
                        ' In "Form1096" mode the SSN field shows only the SSN and is blanked when
                        ' the SSN is empty. Otherwise it falls back to the identification number.
                        If ObjFrm.W3_1096 = "Form1096" Then
                            If dsForm.Tables(0).Rows(0).Item("FilerSocialSecurityNumber").ToString <> "" Then
                                pdfFormFields.SetField(entry.Key.ToString, ObjFrm.changeSSN_out(dsForm.Tables(0).Rows(0).Item("FilerSocialSecurityNumber").ToString()))
                            Else
                                pdfFormFields.SetField(entry.Key.ToString, "")
                            End If
                        Else
                            If dsForm.Tables(0).Rows(0).Item("FilerSocialSecurityNumber").ToString <> "" Then
                                pdfFormFields.SetField(entry.Key.ToString, ObjFrm.changeSSN_out(dsForm.Tables(0).Rows(0).Item("FilerSocialSecurityNumber").ToString()))
                            Else
                                pdfFormFields.SetField(entry.Key.ToString, ObjFrm.changeEIN_out(dsForm.Tables(0).Rows(0).Item("FilerIdentificationNumber").ToString))
                            End If
                        End If

                    ElseIf entry.Key.ToString = formlink & "FilerIdentificationNumber" & namePage_ & "[" & col & "]" Then
                        ' Mirror of the SSN branch: in "Form1096" mode only the identification
                        ' number is shown. Otherwise the SSN fills in when the identification
                        ' number is empty.
                        If ObjFrm.W3_1096 = "Form1096" Then
                            If dsForm.Tables(0).Rows(0).Item("FilerIdentificationNumber").ToString <> "" Then
                                pdfFormFields.SetField(entry.Key.ToString, ObjFrm.changeEIN_out(dsForm.Tables(0).Rows(0).Item("FilerIdentificationNumber").ToString))
                            Else
                                pdfFormFields.SetField(entry.Key.ToString, "")
                            End If
                        Else
                            If dsForm.Tables(0).Rows(0).Item("FilerIdentificationNumber").ToString <> "" Then
                                pdfFormFields.SetField(entry.Key.ToString, ObjFrm.changeEIN_out(dsForm.Tables(0).Rows(0).Item("FilerIdentificationNumber").ToString))
                            Else
                                pdfFormFields.SetField(entry.Key.ToString, ObjFrm.changeSSN_out(dsForm.Tables(0).Rows(0).Item("FilerSocialSecurityNumber").ToString))
                            End If
                        End If
                    ElseIf entry.Key.ToString = formlink & "FilerCityStateZipcode" & namePage_ & "[" & col & "]" Then
                        pdfFormFields.SetField(entry.Key.ToString, dsForm.Tables(0).Rows(0).Item("FilerCity").ToString & ", " & dsForm.Tables(0).Rows(0).Item("FilerState").ToString & ", " & dsForm.Tables(0).Rows(0).Item("FilerZipcode").ToString & "-" & dsForm.Tables(0).Rows(0).Item("FilerZipcodeExt").ToString)
                        Exit For
                    ElseIf entry.Key.ToString = formlink & "FilerFullStreetAddress" & namePage_ & "[" & col & "]" Then
                        ' The two street lines are joined with ", " even when the second is empty,
                        ' which leaves a trailing separator.
                        pdfFormFields.SetField(entry.Key.ToString, dsForm.Tables(0).Rows(0).Item("FilerStreetAddress").ToString & ", " & dsForm.Tables(0).Rows(0).Item("FilerStreetAddress1").ToString)
                    ElseIf entry.Key.ToString = formlink & "FilerTelephone" & namePage_ & "[" & col & "]" Then
                        pdfFormFields.SetField(entry.Key.ToString, ObjFrm.changphone_out(dsForm.Tables(0).Rows(0).Item("FilerTelephone").ToString))
                    ElseIf rkey = key Then
                        ' For these captions the value written is the module's check, read right
                        ' after checkform runs for the caption, and the target name carries no
                        ' page suffix.
                        If nameform = "CW2G" Or nameform = "C1098" Or nameform = "C1098C" Or nameform = "C1098E" Or nameform = "C1098T" Or nameform = "C1099A" Or nameform = "C1099B" Or nameform = "C1099C" Or nameform = "C1099CAP" Or nameform = "C1099DIV" Or nameform = "C1099G" Or nameform = "C1099H" Or nameform = "C1099INT" Or nameform = "C1099LTC" Or nameform = "C1099MISC" Or nameform = "C1099OID" Or nameform = "C1099PATR" Or nameform = "C1099Q" Or nameform = "C1099R" Or nameform = "C1099S" Or nameform = "C1099SA" Or nameform = "C3921" Or nameform = "C3922" Or nameform = "C5498" Or nameform = "C5498ESA" Or nameform = "C5498SA" Then
                            Dim Namefield As String = formlink + nameform + "[" + col.ToString() + "]"
                            checkform(nameform)
                            pdfFormFields.SetField(Namefield, check)
                        ElseIf nameform = "EmailAddress" Then
                            ' The email field takes the FilerEmail column rather than the column
                            ' being visited.
                            pdfFormFields.SetField(formlink & nameform & namePage_ & "[" & col & "]", dsForm.Tables(0).Rows(0).Item("FilerEmail").ToString())
                        Else
                            Dim Namefield As String = formlink & nameform & namePage_ & "[" & col & "]"
                            ' Exactly "0.00" is written as blank so that zero amounts stay empty.
                            ' Other zero spellings, such as "0", are written as they are.
                            If dsForm.Tables(0).Rows(0).Item(i).ToString() = "0.00" Then
                                pdfFormFields.SetField(Namefield, "")
                            Else
                                pdfFormFields.SetField(Namefield, CType(dsForm.Tables(0).Rows(0).Item(i).ToString(), String))
                            End If
                        End If
                    End If
                Next

            Next


        Catch ex As Exception
            ' Any failure is logged with the time and message and then swallowed. Fields already
            ' set keep their values and the rest stay unfilled.
            Write_Error(Now & " PrintFrm;PDF() ; " & ex.Message)

        End Try

    End Sub

    ''' <summary>
    ''' Example: ("12345", "") gives "12345" and ("12345", "6789") gives "12345-6789". A Nothing ext
    ''' also compares equal to "" in Visual Basic, so it returns zip alone.
    ''' </summary>
    Friend Function JoinZip(ByVal zip As String, ByVal ext As String) As String
        If ext = "" Then Return zip
        Return zip & "-" & ext
    End Function

End Module
