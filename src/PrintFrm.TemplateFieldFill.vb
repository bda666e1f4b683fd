' Fills PDF form templates through iTextSharp with values from a database row, using module-level
' state that the calls share. NewPDFBlank opens a blank template, stamps it to an output file,
' records that file's path and leaves the stamper in pdfStam. PDF_FromDB must therefore run after
' NewPDFBlank, because it writes every field through pdfStam's AcroFields. For form 1096 it calls
' checkform once per form type, and each call leaves "X" or "" in the shared check variable that
' the next SetField reads. recordPDF maps a template name to 1, 2 or 3, and failures are logged
' through ObjFrm.Write_Error instead of being raised.
Partial Module PrintFrm
    ''' <summary>
    ''' Copies row 0 of the first table in dsForm into the stamper's fields, then overwrites
    ''' selected fields with formatted or combined values; a later SetField on the same name
    ''' replaces the earlier value.
    ''' </summary>
    Sub PDF_FromDB(ByVal dsForm As DataSet, ByVal page As String)
        Try
            ' page is a string compared with 0, so "0" gives no suffix and any other page gives
            ' "_" plus the page, e.g. "2" turns FilerState into FilerState_2, letting one template
            ' hold several copies.
            If page = 0 Then
                index_ = ""
            Else
                index_ = "_" & page
            End If

            ' The AcroFields come from pdfStam, so NewPDFBlank must have created the stamper for
            ' the current template first.
            Dim frmFieldMap As iTextSharp.text.pdf.AcroFields = pdfStam.AcroFields
            ' Each column whose caption matches a field name (plus the suffix) fills that field as
            ' text; the formatted fields further down overwrite these raw values.
            For i = 0 To dsForm.Tables(0).Columns.Count - 1
                Dim fieldname As String = dsForm.Tables(0).Columns.Item(i).Caption
                frmFieldMap.SetField(fieldname & index_, dsForm.Tables(0).Rows(0).Item(fieldname).ToString)
            Next
            ' Only form 1096 gets its form-type boxes ticked, one box per table that holds records
            ' for the current filer.
            If ObjFrm.namefrm = "1096" Then
                ' checkform writes its answer to the shared check variable, so each query has to
                ' come directly before the SetField that reads check.
                checkform("CW2G")
                frmFieldMap.SetField("CW2G", check)
                checkform("C1098")
                frmFieldMap.SetField("C1098", check)
                checkform("C1098C")
                frmFieldMap.SetField("C1098C", check)
                checkform("C1098E")
                frmFieldMap.SetField("C1098E", check)
                checkform("C1098T")
                frmFieldMap.SetField("C1098T", check)
                checkform("C1099A")
                frmFieldMap.SetField("C1099A", check)
                checkform("C1099B")
                frmFieldMap.SetField("C1099B", check)
                checkform("C1099C")
                frmFieldMap.SetField("C1099C", check)
                checkform("C1099CAP")
                frmFieldMap.SetField("C1099CAP", check)
                checkform("C1099DIV")
                frmFieldMap.SetField("C1099DIV", check)
                checkform("C1099G")
                frmFieldMap.SetField("C1099G", check)
                checkform("C1099H")
                frmFieldMap.SetField("C1099H", check)
                checkform("C1099INT")
                frmFieldMap.SetField("C1099INT", check)
                checkform("C1099LTC")
                frmFieldMap.SetField("C1099LTC", check)
                checkform("C1099MISC")
                frmFieldMap.SetField("C1099MISC", check)
                checkform("C1099OID")
                frmFieldMap.SetField("C1099OID", check)
                checkform("C1099PATR")
                frmFieldMap.SetField("C1099PATR", check)
                checkform("C1099Q")
                frmFieldMap.SetField("C1099Q", check)
                checkform("C1099R")
                frmFieldMap.SetField("C1099R", check)
                checkform("C1099S")
                frmFieldMap.SetField("C1099S", check)
                checkform("C1099SA")
                frmFieldMap.SetField("C1099SA", check)
                checkform("C3921")
                frmFieldMap.SetField("C3921", check)
                checkform("C3922")
                frmFieldMap.SetField("C3922", check)
                checkform("C5498")
                frmFieldMap.SetField("C5498", check)
                checkform("C5498SA")
                frmFieldMap.SetField("C5498SA", check)
                checkform("C5498ESA")
                frmFieldMap.SetField("C5498ESA", check)
                checkform("C5498ESA")
                frmFieldMap.SetField("C5498ESA", check)
            End If
            ' FilerState is set explicitly with the page suffix, whatever the column loop already
            ' wrote.
            frmFieldMap.SetField("FilerState" & index_, dsForm.Tables(0).Rows(0).Item("FilerState").ToString)

            ' Exceptions in this block are swallowed, so a missing recipient column or a
            ' formatting failure leaves the rest of this block unset but still lets the filer
            ' fields below be filled.
            Try
                ' Combines city, state and ZIP+4, e.g. City ST, 12345-6789. An empty extension
                ' leaves the ZIP alone, without "-".
                frmFieldMap.SetField("RecipientCityStateZipcode" & index_, dsForm.Tables(0).Rows(0).Item("RecipientCity").ToString & " " & dsForm.Tables(0).Rows(0).Item("RecipientState").ToString & ", " & JoinZip(dsForm.Tables(0).Rows(0).Item("RecipientZipcode").ToString, dsForm.Tables(0).Rows(0).Item("RecipientZipcodeExt").ToString))
                frmFieldMap.SetField("RecipientZipcode" & index_, JoinZip(dsForm.Tables(0).Rows(0).Item("RecipientZipcode").ToString, dsForm.Tables(0).Rows(0).Item("RecipientZipcodeExt").ToString))
                ' An empty recipient SSN makes the SSN field fall back to the identification
                ' number in EIN format; the identification field below falls back the other way.
                If dsForm.Tables(0).Rows(0).Item("RecipientSocialSecurityNumber").ToString <> "" Then
                    If ObjFrm.namefrm <> "W2" Then
                        ' For templates with the "_CB" suffix on forms other than W2, the SSN is
                        ' masked, keeping the four characters from index 5 on, e.g. "123456789"
                        ' prints "XXX-XX-6789".
                        If namelink = "_CB" Then
                            frmFieldMap.SetField("RecipientSocialSecurityNumber" & index_, "XXX-XX-" & dsForm.Tables(0).Rows(0).Item("RecipientSocialSecurityNumber").ToString.Substring(5, 4))
                        Else
                            frmFieldMap.SetField("RecipientSocialSecurityNumber" & index_, ObjFrm.changeSSN_out(dsForm.Tables(0).Rows(0).Item("RecipientSocialSecurityNumber").ToString))
                        End If
                    Else
                        frmFieldMap.SetField("RecipientSocialSecurityNumber" & index_, ObjFrm.changeSSN_out(dsForm.Tables(0).Rows(0).Item("RecipientSocialSecurityNumber").ToString))
                    End If
                Else
                    frmFieldMap.SetField("RecipientSocialSecurityNumber" & index_, ObjFrm.changeEIN_out(dsForm.Tables(0).Rows(0).Item("RecipientIdentificationNumber").ToString))
                End If
                If dsForm.Tables(0).Rows(0).Item("RecipientIdentificationNumber").ToString <> "" Then
                    frmFieldMap.SetField("RecipientIdentificationNumber" & index_, ObjFrm.changeEIN_out(dsForm.Tables(0).Rows(0).Item("RecipientIdentificationNumber").ToString))
                Else
                    frmFieldMap.SetField("RecipientIdentificationNumber" & index_, ObjFrm.changeSSN_out(dsForm.Tables(0).Rows(0).Item("RecipientSocialSecurityNumber").ToString))
                End If
                frmFieldMap.SetField("RecipientTelephone" & index_, ObjFrm.changphone_out(dsForm.Tables(0).Rows(0).Item("RecipientTelephone").ToString))

                ' The filer number prefers the EIN and uses the SSN formatted as SSN only when the
                ' EIN is empty; the blocks below set this field again.
                If dsForm.Tables(0).Rows(0).Item("FilerIdentificationNumber").ToString <> "" Then
                    frmFieldMap.SetField("FilerIdentificationNumber" & index_, ObjFrm.changeEIN_out(dsForm.Tables(0).Rows(0).Item("FilerIdentificationNumber").ToString))
                Else
                    frmFieldMap.SetField("FilerIdentificationNumber" & index_, ObjFrm.changeSSN_out(dsForm.Tables(0).Rows(0).Item("FilerSocialSecurityNumber").ToString))
                End If


            Catch ex As Exception

            End Try

            frmFieldMap.SetField("FilerCityStateZipcode" & index_, dsForm.Tables(0).Rows(0).Item("FilerCity").ToString & " " & dsForm.Tables(0).Rows(0).Item("FilerState").ToString & ", " & JoinZip(dsForm.Tables(0).Rows(0).Item("FilerZipcode").ToString, dsForm.Tables(0).Rows(0).Item("FilerZipcodeExt").ToString))
            ' For Form1096 an empty filer SSN blanks the SSN field; for other forms it writes the
            ' EIN into the identification field instead.
            If ObjFrm.W3_1096 = "Form1096" Then
                If dsForm.Tables(0).Rows(0).Item("FilerSocialSecurityNumber").ToString <> "" Then
                    frmFieldMap.SetField("FilerSocialSecurityNumber" & index_, ObjFrm.changeSSN_out(dsForm.Tables(0).Rows(0).Item("FilerSocialSecurityNumber").ToString))
                Else
                    frmFieldMap.SetField("FilerSocialSecurityNumber" & index_, "")
                End If
            Else
                If dsForm.Tables(0).Rows(0).Item("FilerSocialSecurityNumber").ToString <> "" Then
                    frmFieldMap.SetField("FilerSocialSecurityNumber" & index_, ObjFrm.changeSSN_out(dsForm.Tables(0).Rows(0).Item("FilerSocialSecurityNumber").ToString))
                Else
                    frmFieldMap.SetField("FilerIdentificationNumber" & index_, ObjFrm.changeEIN_out(dsForm.Tables(0).Rows(0).Item("FilerIdentificationNumber").ToString))
                End If
            End If

            ' This block runs last for FilerIdentificationNumber, so its result is what the field
            ' keeps: EIN, or blank for Form1096 and the SSN otherwise when the EIN is empty.
            If ObjFrm.W3_1096 = "Form1096" Then
                If dsForm.Tables(0).Rows(0).Item("FilerIdentificationNumber").ToString <> "" Then
                    frmFieldMap.SetField("FilerIdentificationNumber" & index_, ObjFrm.changeEIN_out(dsForm.Tables(0).Rows(0).Item("FilerIdentificationNumber").ToString))
                Else
                    frmFieldMap.SetField("FilerIdentificationNumber" & index_, "")
                End If
            Else
                If dsForm.Tables(0).Rows(0).Item("FilerIdentificationNumber").ToString <> "" Then
                    frmFieldMap.SetField("FilerIdentificationNumber" & index_, ObjFrm.changeEIN_out(dsForm.Tables(0).Rows(0).Item("FilerIdentificationNumber").ToString))
                Else
                    frmFieldMap.SetField("FilerIdentificationNumber" & index_, ObjFrm.changeSSN_out(dsForm.Tables(0).Rows(0).Item("FilerSocialSecurityNumber").ToString))
                End If
            End If


            frmFieldMap.SetField("FilerCityStateZipcode" & index_, dsForm.Tables(0).Rows(0).Item("FilerCity").ToString & " " & dsForm.Tables(0).Rows(0).Item("FilerState").ToString & ", " & JoinZip(dsForm.Tables(0).Rows(0).Item("FilerZipcode").ToString, dsForm.Tables(0).Rows(0).Item("FilerZipcodeExt").ToString))

            ' Joins the two street lines with ", ", so the separator appears even when the second
            ' line is empty.
            frmFieldMap.SetField("FilerFullStreetAddress" & index_, dsForm.Tables(0).Rows(0).Item("FilerStreetAddress").ToString & ", " & dsForm.Tables(0).Rows(0).Item("FilerStreetAddress1").ToString)
            frmFieldMap.SetField("FilerTelephone" & index_, ObjFrm.changphone_out(dsForm.Tables(0).Rows(0).Item("FilerTelephone").ToString))
            frmFieldMap.SetField("FilerFax" & index_, ObjFrm.changphone_out(dsForm.Tables(0).Rows(0).Item("FilerFax").ToString))
            frmFieldMap.SetField("EmailAddress" & index_, dsForm.Tables(0).Rows(0).Item("FilerEmail").ToString)
            ' Bond issue and maturity dates are built from separate month, day and year columns as
            ' MM/DD/YYYY, only for 1097BTC.
            If ObjFrm.namefrm = "1097BTC" Then
                frmFieldMap.SetField("BondIssueDate" & index_, dsForm.Tables(0).Rows(0).Item("BondIssueMM").ToString & "/" & dsForm.Tables(0).Rows(0).Item("BondIssueDD").ToString & "/" & dsForm.Tables(0).Rows(0).Item("BondIssueYYYY").ToString)
                frmFieldMap.SetField("MaturityDate" & index_, dsForm.Tables(0).Rows(0).Item("MaturityMM").ToString & "/" & dsForm.Tables(0).Rows(0).Item("MaturityDD").ToString & "/" & dsForm.Tables(0).Rows(0).Item("MaturityYYYY").ToString)
            End If

        Catch ex As Exception
            ' The log line carries the current time and the method label, and the exception stops
            ' any remaining fields from being filled.
            ObjFrm.Write_Error(Now & " PrintFrm;PDF() ; " & ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' Sets the shared check to "X" when the table for nameform has at least one matching row for
    ''' ObjFrm.IDFile, otherwise to ""; if the query fails, check keeps the value from the previous
    ''' call.
    ''' </summary>
    Sub checkform(ByVal nameform As String)
        Try
            Dim command As OleDb.OleDbCommand
            Dim adapter As OleDb.OleDbDataAdapter
            Dim table1 As DataTable
            Dim strSQL As String
            con = ObjFrm.conn.Connect
            ' A failure to open is ignored, e.g. when the connection is already open, and the
            ' query below still runs.
            Try
                con.Open()
            Catch ex As Exception

            End Try
            adapter = New OleDb.OleDbDataAdapter
            table1 = New DataTable
            command = con.CreateCommand()
            table1.Clear()
            table1.Columns.Clear()
            ' C1098C and CW2G count every row for the filer; all other tables count only rows
            ' whose void column is empty.
            If nameform <> "C1098C" And nameform <> "CW2G" Then
                ' The table name is nameform without its first character, e.g. "C1099MISC" queries
                ' 1099MISC, while the filer id goes in as the positional OleDb parameter.
                strSQL = "select * From " & nameform.Substring(1, nameform.Length - 1) & " where void='' and idfiler = ?"
                command.CommandText = strSQL
                command.Parameters.AddWithValue("?", ObjFrm.IDFile)
                adapter.SelectCommand = command
                adapter.Fill(table1)
                If table1.Rows.Count > 0 Then
                    check = "X"
                Else
                    check = ""
                End If
            ElseIf nameform = "C1098C" Or nameform = "CW2G" Then
                strSQL = "select * From " & nameform.Substring(1, nameform.Length - 1) & " where idfiler = ?"
                command.CommandText = strSQL
                command.Parameters.AddWithValue("?", ObjFrm.IDFile)
                adapter.SelectCommand = command
                adapter.Fill(table1)
                If table1.Rows.Count > 0 Then
                    check = "X"
                Else
                    check = ""
                End If
            End If

        Catch ex As Exception
            ObjFrm.Write_Error(Now & " PrintFrm;checkform() ; " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Returns 1, 2 or 3 by which list the name appears in; the lists are tested in order, so a
    ''' name in several lists takes the first, and an unlisted name returns 0, the Integer default.
    ''' </summary>
    Public Function recordPDF(ByVal namepdf As String) As Integer
        Try
            ' Names here return 1, including W2_3UP and W2_4UP; W2_CC, 1098_CB and 5498SA_CA also
            ' appear in later lists but always stop here.
            If namepdf = "1097BTC_CB" Or namepdf = "W2_CB" Or namepdf = "W2_CC" Or namepdf = "1099MISC_CB" Or namepdf = "3921_CB" Or namepdf = "3921_CD" Or namepdf = "3922_CB" Or namepdf = "3922_CC" Or namepdf = "5498ESA_CB" Or namepdf = "5498SA_CA" Or namepdf = "5498SA_CB" Or namepdf = "5498SA_CC" Or namepdf = "1098C_CB" Or namepdf = "1098C_CC" Or namepdf = "W2G_CC" Or namepdf = "1099R_CC" Or namepdf = "1099S_CB" Or namepdf = "1099SA_CB" Or namepdf = "5498_CB" Or namepdf = "1098_CB" Or namepdf = "1098E_CB" Or namepdf = "1098T_CB" Or namepdf = "1099A_CB" Or namepdf = "1099B_CB" Or namepdf = "1099C_CB" Or namepdf = "1099CAP_CB" Or namepdf = "1099DIV_CB" Or namepdf = "1099G_CB" Or namepdf = "1099H_CB" Or namepdf = "1099INT_CB" Or namepdf = "1099LTC_CB" Or namepdf = "1099MISC_CB" Or namepdf = "1099OID_CB" Or namepdf = "1099PATR_CB" Or namepdf = "1099Q_CB" Or namepdf = "W2_3UP" Or namepdf = "W2_4UP" Then
                Return 1
            ElseIf namepdf = "1098C_CA" Or namepdf = "1098_CB" Or namepdf = "W2_CC" Or namepdf = "W2_CA" Or namepdf = "W2_CD" Or namepdf = "W2_C1" Or namepdf = "W2_C2" Or namepdf = "W2_CA" Or namepdf = "1099MISC_CA" Or namepdf = "1099MISC_CC" Or namepdf = "1099MISC_C1" Or namepdf = "1099MISC_C2" Or namepdf = "1099B_CA" Or namepdf = "1099B_CC" Or namepdf = "1099R_CA" Or namepdf = "1099R_CB" Or namepdf = "1099R_CD" Or namepdf = "1099R_C1" Or namepdf = "1099R_C2" Or namepdf = "1099DIV_CA" Or namepdf = "1099DIV_CC" Or namepdf = "5498_CA" Or namepdf = "5498_CC" Then
                Return 2
            ElseIf namepdf = "1097BTC_CA" Or namepdf = "1097BTC_CC" Or namepdf = "5498ESA_CA" Or namepdf = "5498ESA_CC" Or namepdf = "5498SA_CA" Or namepdf = "5498SA_CC" Or namepdf = "W2G_CA" Or namepdf = "W2G_CB" Or namepdf = "W2G_CD" Or namepdf = "W2G_C1" Or namepdf = "W2G_C2" Or namepdf = "1099S_CA" Or namepdf = "1099S_CC" Or namepdf = "1099SA_CA" Or namepdf = "1099SA_CC" Or namepdf = "1098_CA" Or namepdf = "1098_CC" Or namepdf = "1098E_CA" Or namepdf = "1098E_CC" Or namepdf = "1098T_CA" Or namepdf = "1098T_CC" Or namepdf = "1099A_CA" Or namepdf = "1099A_CC" Or namepdf = "1099C_CA" Or namepdf = "1099C_CC" Or namepdf = "1099CAP_CA" Or namepdf = "1099CAP_CC" Or namepdf = "1099G_CA" Or namepdf = "1099G_CC" Or namepdf = "1099H_CA" Or namepdf = "1099H_CC" Or namepdf = "1099INT_CA" Or namepdf = "1099INT_CC" Or namepdf = "1099LTC_CA" Or namepdf = "1099LTC_CC" Or namepdf = "1099OID_CA" Or namepdf = "1099OID_CC" Or namepdf = "1099PATR_CA" Or namepdf = "1099PATR_CC" Or namepdf = "1099Q_CA" Or namepdf = "1099Q_CC" Or namepdf = "3921_CA" Or namepdf = "3921_CC" Or namepdf = "3922_CA" Or namepdf = "8935_CA" Or namepdf = "8935_CB" Or namepdf = "8935_CC" Then
                Return 3
            End If


        Catch ex As Exception
            ObjFrm.Write_Error(Now & " PrintFrm;recordPDF() ; " & ex.Message)
        End Try

    End Function
    ''' <summary>
    ''' Opens StartupPath\PDF\&lt;namePdf&gt;.pdf as the blank template and stamps it into
    ''' Databases\Form&lt;namePdf&gt;.pdf, e.g. "W2_CB" writes Databases\FormW2_CB.pdf; pdfReader
    ''' and pdfStam stay in module state for PDF_FromDB.
    ''' </summary>
    Public Sub NewPDFBlank(ByVal namePdf As String)
        Try
            ''get PDF form blank
            pdfReader = New iTextSharp.text.pdf.PdfReader(System.Windows.Forms.Application.StartupPath & "\PDF\" & namePdf & ".pdf")
            Dim path As String = "Databases\Form" & namePdf & ".pdf"
            Dim sPath As String = System.Windows.Forms.Application.StartupPath & "\" & path
            ' NewOutput receives the relative path, while sPath is the absolute form of the same
            ' path kept for the printing list.
            pdfStam = New iTextSharp.text.pdf.PdfStamper(pdfReader, NewOutput(path))

            ' The label text chooses the mode: "Trial Version" adds a watermark to the stamped
            ' pages, "Registered Version" adds nothing.
            If ObjFrm.frmRe.lbInfo.Text = "Trial Version" Then
                addWaterMark(pdfReader, pdfStam, Nothing, 120, Nothing, 0.3F, 45)
            ElseIf ObjFrm.frmRe.lbInfo.Text = "Registered Version" Then

            End If
            ' formprinting collects output paths as a comma-terminated list, e.g.
            ' "C:\App\Databases\FormW2_CB.pdf,", and countarr counts them; an earlier exception
            ' skips both, so they stay in step.
            formprinting = formprinting & sPath & ","
            countarr += 1
        Catch ex As Exception
            ObjFrm.Write_Error(Now & " ;PrintFrm:NewPDFBlank ; " & ex.Message)
        End Try

    End Sub

End Module
