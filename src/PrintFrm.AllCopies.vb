' Builds every print copy of the selected tax forms as PDFs and merges the results into one output
' file. Filer_AllCopy reads the form codes and queries re_forms at the scope of the selected tree
' node. For each matching form row it calls AllCopyForAForm, which loops over the copy types
' listed in a combo box, loads the joined filer, recipient and form data, and fills a new PDF
' through NewPDF, the W2 writers or PDF_FromDB. The comma-separated formprinting list and countarr
' are read at the end to choose the merge. DataPDF separately stamps one dataset row onto a
' template's AcroFields and writes a flattened copy.
Imports System.Data.OleDb
Imports iTextSharp.text
Imports iTextSharp.text.pdf
Imports iTextSharp.text.xml
Imports System.IO

Partial Module PrintFrm  

    Public Sub Filer_AllCopy(ByVal codeform() As String)

        '00Initial
        formprinting = ""
        ' Both accumulators are reset so names left from an earlier run are not merged into this
        ' output.
        countarr = 0
        Try

            ObjFrm.t = CInt(codeform.Length) - 1
            Dim array(CInt(ObjFrm.t)) As String

            ' The bar has one step per form code. If Value passes Maximum, the assignment throws,
            ' and the catch raises Maximum by 5 instead of stopping the run.
            FormMain.pbTaskProgress.Maximum = codeform.Length
          
            For j As Integer = 0 To codeform.Length - 1
                Try
                    With FormMain.pbTaskProgress
                        .Value += 1
                    End With

                Catch ex As Exception
                    With FormMain.pbTaskProgress
                        .Maximum += 5
                    End With
                End Try
                Threading.Thread.Sleep(50)
                ' The tree node's ImageIndex sets the query scope: 1 means every form of the
                ' filer, 2 narrows to the selected recipient, and 3 also narrows to the form id
                ' held in the node's Name. For any other index, ObjFrm.s keeps its previous query.
                If ObjFrm.treenode.ImageIndex = 1 Then

                    ' Single quotes in the form code are doubled so that the value stays inside
                    ' the SQL string literal.
                    ObjFrm.s = "Select * from re_forms Where idfiler =" & ObjFrm.IDFile & " and codeform= '" & codeform(j).Replace("'", "''") & "'"


                ElseIf ObjFrm.treenode.ImageIndex = 2 Then
                    ObjFrm.s = "select * from re_forms where idfiler =" & ObjFrm.IDFile & " and idrecipient = " & ObjFrm.IDRecip & " and codeform= '" & codeform(j).Replace("'", "''") & "'"

                ElseIf ObjFrm.treenode.ImageIndex = 3 Then

                    ObjFrm.s = "select * from re_forms where idfiler =" & ObjFrm.IDFile & " and idrecipient = " & ObjFrm.IDRecip & " and idform= " & ObjFrm.treenode.Name & " and codeform= '" & codeform(j).Replace("'", "''") & "'"

                End If
                ObjFrm.FillData(ObjFrm.ds, ObjFrm.s)
                Dim j1 As Integer = ObjFrm.ds.Tables(0).Rows.Count - 1
                Dim arrayToCombine As String() = New String(j1) {}
                ' Each matching row is one form instance. namefrm, Enable_copy and comboCopys run
                ' for every row before AllCopyForAForm, which reads the copy types from
                ' FormPrintForm.cbbCopys.
                For i As Integer = 0 To ObjFrm.ds.Tables(0).Rows.Count - 1
                    ObjFrm.namefrm = codeform(j)
                    ObjFrm.Enable_copy()
                    ObjFrm.comboCopys(FormPrintForm.cbbCopys)
                    AllCopyForAForm(FormPrintForm.cbbCopys, codeform(j), ObjFrm.ds.Tables(0).Rows(i)("idform".ToString), ObjFrm.ds.Tables(0).Rows(i)("idrecipient".ToString), i)
                Next
            Next

            ClosePdf()
            ' Drops everything from the last comma onward, so "a,b," becomes "a,b". If
            ' formprinting contains no comma, LastIndexOf returns -1, Substring throws, and the
            ' outer catch ends the run.
            formprinting = formprinting.Substring(0, formprinting.LastIndexOf(","))

            '00Split array: get value form and name of form by ","
            Dim arrValue() As String = New String(countarr - 1) {}

            ' Splits again on every pass and keeps the first countarr pieces. For "a,b" with
            ' countarr 2, arrValue is {"a","b"}. A countarr larger than the number of pieces
            ' throws.
            For i As Integer = 0 To arrValue.Length - 1
                arrValue(i) = Split(formprinting, ",")(i)
            Next

            ' When more than one file name was collected, MergePdfFiles is used. A single name
            ' goes to MergePdfFiles1.
            If arrValue.Length > 1 Then

                MergePdfFiles(arrValue, sourcefile)
            Else
                MergePdfFiles1(arrValue, sourcefile)
            End If

        Catch ex As Exception
            ' Any failure in the loop or the merge ends here. finishprocessoutmain is called and a
            ' timestamped message is logged, and nothing is rethrown.
            ObjFrm.finishprocessoutmain()
            ObjFrm.Write_Error(Now & " PrintFrm;Filer_AllCopy() ; " & ex.Message)
            Exit Sub

        End Try


    End Sub

    ''' <summary>
    ''' Date :6/22/2011
    ''' write data just for one form
    ''' </summary>
    Public Sub DataPDF(ByVal dsForm As DataSet, ByVal namePDFcopy As String)
        ' These start as Nothing so the catch block can close only the objects that were actually
        ' created.
        Dim pdfReader As PdfReader = Nothing
        Dim fsOut As FileStream = Nothing
        Dim stamper As PdfStamper = Nothing

        Try


            ' Reads the template from PDF\<name>.pdf and writes to Databases\<name>.pdf.
            ' FileMode.Create overwrites any earlier output.
            pdfReader = New PdfReader("PDF\" & namePDFcopy & ".pdf")
            Dim databasePDF As String = "Databases\" & namePDFcopy & ".pdf"
            fsOut = New FileStream(databasePDF, FileMode.Create)
            stamper = New PdfStamper(pdfReader, fsOut)
            Dim af As AcroFields = stamper.AcroFields
            Dim inputRecord As KeyValuePair(Of String, AcroFields.Item)
            Dim prinput As String = ""
            Dim tempKey As String

            ' Finds the field-name prefix up to and including the second dot. For example,
            ' "a[0].b[0].c[0]" gives "a[0].b[0].". Every key with two dots overwrites prinput, so
            ' the last such key in enumeration order wins. If no key has two dots, prinput stays
            ' empty.
            For Each inputRecord In pdfReader.AcroFields.Fields

                tempKey = inputRecord.Key.ToString 'key of each record
                Dim step1 As Integer = 0
                For n As Integer = 0 To tempKey.Length - 1

                    If tempKey.Substring(n, 1) = "." And step1 = 0 Then

                        step1 = 1
                    ElseIf tempKey.Substring(n, 1) = "." And step1 = 1 Then

                        prinput = tempKey.Substring(0, n + 1)
                        Exit For
                    End If
                Next

            Next


            ' Each column caption is compared against every field. j1 is fixed at 0, so only
            ' fields indexed [0] are matched. The named special fields are matched before the
            ' generic rule, so they are rewritten with the same value on every column pass.
            For i As Integer = 0 To dsForm.Tables(0).Columns.Count - 1
                Dim nameMain As String = dsForm.Tables(0).Columns(i).Caption 'nameMain= recipientstate
                For Each inputRecord In pdfReader.AcroFields.Fields
                    Dim j1 As Integer = 0
                    Dim nameMainAddIndex As String = nameMain & "[" & j1 & "]"
                    Dim str As String
                    ' Right returns the whole key when the key is shorter than the target, so str
                    ' is always a suffix used for the generic match below.
                    str = Right(inputRecord.Key.ToString, nameMainAddIndex.Length)
                    Dim tem As String
                    ' Joins the four recipient columns as "City State, Zip-Ext", for example "Town
                    ' ST, 12345-6789". An empty extension still leaves the trailing hyphen.
                    If inputRecord.Key.ToString.Equals(prinput & "RecipientCityStateZipcode" & "[" & j1 & "]") Then
                            tem = dsForm.Tables(0).Rows(0)("RecipientCity").ToString & " " & _
                            dsForm.Tables(0).Rows(0)("RecipientState").ToString & ", " & _
                            dsForm.Tables(0).Rows(0)("RecipientZipcode").ToString & "-" & _
                            dsForm.Tables(0).Rows(0)("RecipientZipcodeExt").ToString
                            af.SetField(inputRecord.Key.ToString, tem)

                    ElseIf inputRecord.Key.ToString.Equals(prinput & "FilerCityStateZipcode" & "[" & j1 & "]") Then
                        tem = dsForm.Tables(0).Rows(0)("FilerCity").ToString & " " & _
                        dsForm.Tables(0).Rows(0)("FilerState").ToString & ", " & _
                        dsForm.Tables(0).Rows(0)("FilerZipcode").ToString & "-" & _
                        dsForm.Tables(0).Rows(0)("FilerZipcodeExt").ToString
                        af.SetField(inputRecord.Key.ToString, tem)

                   
                    ElseIf inputRecord.Key.ToString = (prinput & "RecipientZipcode" & "[" & j1 & "]") Then
                        af.SetField(inputRecord.Key.ToString, dsForm.Tables(0).Rows(0)("RecipientZipcode").ToString & "-" & dsForm.Tables(0).Rows(0)("RecipientZipcodeExt").ToString)
                    ElseIf inputRecord.Key.ToString = (prinput & "RecipientSocialSecurityNumber" & "[" & j1 & "]") Then
                        ' The recipient SSN field falls back to the EIN column when the SSN is
                        ' empty. The identification-number branch below falls back the other way.
                        ' Both are passed through the changeSSN_out or changeEIN_out helper.
                        If (dsForm.Tables(0).Rows(0)("RecipientSocialSecurityNumber").ToString <> "") Then
                            af.SetField(inputRecord.Key.ToString, changeSSN_out(dsForm.Tables(0).Rows(0)("RecipientSocialSecurityNumber").ToString))
                        Else
                            af.SetField(inputRecord.Key.ToString, changeEIN_out(dsForm.Tables(0).Rows(0)("RecipientIdentificationNumber").ToString))
                        End If


                    ElseIf inputRecord.Key.ToString = (prinput & "RecipientIdentificationNumber" & "[" & j1 & "]") Then
                        If (dsForm.Tables(0).Rows(0)("RecipientIdentificationNumber").ToString <> "") Then
                            af.SetField(inputRecord.Key.ToString, changeEIN_out(dsForm.Tables(0).Rows(0)("RecipientIdentificationNumber").ToString))
                        Else
                            af.SetField(inputRecord.Key.ToString, changeSSN_out(dsForm.Tables(0).Rows(0)("RecipientSocialSecurityNumber").ToString))
                        End If


                    ElseIf inputRecord.Key.ToString = (prinput & "RecipientTelephone" & "[" & j1 & "]") Then
                        af.SetField(inputRecord.Key.ToString, changphone_out(dsForm.Tables(0).Rows(0)("RecipientTelephone").ToString))

                    ElseIf inputRecord.Key.ToString = (prinput & "EmployerIdentificationNumber" & "[" & j1 & "]") Then
                        ' EmployerIdentificationNumber is filled from the filer columns, with the
                        ' EIN preferred and the SSN as the fallback.
                        If (dsForm.Tables(0).Rows(0)("FilerIdentificationNumber").ToString <> "") Then
                            af.SetField(inputRecord.Key.ToString, changeEIN_out(dsForm.Tables(0).Rows(0)("FilerIdentificationNumber").ToString))
                        Else
                            af.SetField(inputRecord.Key.ToString, changeSSN_out(dsForm.Tables(0).Rows(0)("FilerSocialSecurityNumber").ToString))
                        End If
                    ElseIf inputRecord.Key.ToString = (prinput & "FilerIdentificationNumber" & "[" & j1 & "]") Then
                        If (dsForm.Tables(0).Rows(0)("FilerIdentificationNumber").ToString <> "") Then
                            af.SetField(inputRecord.Key.ToString, changeEIN_out(dsForm.Tables(0).Rows(0)("FilerIdentificationNumber").ToString))
                        Else
                            af.SetField(inputRecord.Key.ToString, changeSSN_out(dsForm.Tables(0).Rows(0)("FilerSocialSecurityNumber").ToString))
                        End If
                    ElseIf inputRecord.Key.ToString = (prinput & "FilerSocialSecurityNumber" & "[" & j1 & "]") Then 'search king of record to change (nameMain = Name of column)
                        If (dsForm.Tables(0).Rows(0)("FilerSocialSecurityNumber").ToString <> "") Then
                            af.SetField(inputRecord.Key.ToString, changeSSN_out(dsForm.Tables(0).Rows(0)("FilerSocialSecurityNumber").ToString))
                        Else
                            af.SetField(inputRecord.Key.ToString, changeEIN_out(dsForm.Tables(0).Rows(0)("FilerIdentificationNumber").ToString))
                        End If

                    ElseIf inputRecord.Key.ToString = (prinput & "FilerCityStateZipcode" & "[" & j1 & "]") Then 'search king of record to change (nameMain = Name of column)
                        af.SetField(inputRecord.Key.ToString, dsForm.Tables(0).Rows(0)("FilerCity").ToString & ", " & _
                               dsForm.Tables(0).Rows(0)("FilerState").ToString & ", " & _
                               dsForm.Tables(0).Rows(0)("FilerZipcode").ToString & "-" & _
                               dsForm.Tables(0).Rows(0)("FilerZipcodeExt").ToString)
                        Exit For

                    ElseIf inputRecord.Key.ToString = (prinput & "FilerFullStreetAddress" & "[" & j1 & "]") Then
                        ' The full street address joins both address lines with ", ", even when
                        ' the second line is empty.
                        af.SetField(inputRecord.Key.ToString, dsForm.Tables(0).Rows(0)("FilerStreetAddress").ToString & ", " & dsForm.Tables(0).Rows(0)("FilerStreetAddress1").ToString)

                    ElseIf inputRecord.Key.ToString = (prinput & "FilerTelephone" & "[" & j1 & "]") Then
                        af.SetField(inputRecord.Key.ToString, changphone_out(dsForm.Tables(0).Rows(0)("FilerTelephone").ToString))

                    ElseIf str = nameMainAddIndex Then 'search king of record to change (nameMain = Name of column)   
                        Dim abc As String = prinput & nameMain & "[" & j1 & "]"
                        af.SetField(abc, dsForm.Tables(0).Rows(0)(i).ToString)
                    End If
                Next

            Next

            ' Flattening turns the filled fields into static page content in the output file.
            stamper.FormFlattening = True
            stamper.Close()
            pdfReader.Close()
        Catch ex As Exception
            ' Logs the error, then closes the stamper inside its own try so that a close failure
            ' cannot skip closing the stream and the reader.
            ObjFrm.Write_Error(Now & " PrintFrm;DataPDF() ; " & ex.Message)
            Try
                If stamper IsNot Nothing Then stamper.Close()
            Catch
            End Try
            If fsOut IsNot Nothing Then fsOut.Close()
            If pdfReader IsNot Nothing Then pdfReader.Close()
            Exit Sub

        End Try


    End Sub

    Public Sub AllCopyForAForm(ByVal combobox As ComboBox, ByVal nameForm As String, ByVal idForm As String, ByVal idR As String, ByVal index As Integer)
        Dim namePDFType As String
        Try
            ' The W2 print progress bar is reset to 0 of 60, and Update repaints it immediately.
            FormPrintW2.ProgressBar1.Visible = True
            FormPrintW2.ProgressBar1.Value = 0
            FormPrintW2.ProgressBar1.Maximum = 60
            FormPrintW2.ProgressBar1.Update()
            ' Item 0 of the combo box is skipped, and the remaining items are the copy types to
            ' print.
            For j1 As Integer = 1 To combobox.Items.Count - 1
                ' "3UP" and "4UP" are appended whole, for example "W2_3UP", and also stored in
                ' copy and namelink. Any other item contributes only its last character, so an
                ' item ending in "B" gives "W2_CB" and namelink "_CB", while copy keeps its
                ' previous value.
                If combobox.Items(j1).ToString = "3UP" Or combobox.Items(j1).ToString = "4UP" Then
                    namePDFType = nameForm & "_" & combobox.Items(j1).ToString
                    copy = combobox.Items(j1).ToString
                    namelink = copy
                Else
                    namePDFType = nameForm & "_C" & combobox.Items(j1).ToString.Substring(combobox.Items(j1).ToString.Length - 1, 1)
                    namelink = "_C" & combobox.Items(j1).ToString.Substring(combobox.Items(j1).ToString.Length - 1, 1)
                End If


                ' The form code is also used as a table name, in brackets, and joined to Filer and
                ' Recipient. idForm and idR are inserted unquoted as numbers. The same query runs
                ' again for each copy type.
                ObjFrm.sql = "Select * From Filer As F, Recipient As R, " & nameForm & " Where F.IDFILER=R.IDFILER And F.IDFILER=[" & nameForm & "].IDFILER And R.IDrecipient =[" & nameForm & "].IDRecipient and [" & nameForm & "].IDFORM=" & idForm & " And R.IDRECIPIENT=" & idR
                ObjFrm.FillData(ObjFrm.dsFrm, ObjFrm.sql)
               
                ' NewPDF opens the output for this copy before the data writers run. ClosePdf
                ' below ends it before the next copy starts.
                NewPDF(namePDFType) ' create filer that will copy form from original filer after that, will write data to this new filer
                ' W2 copies use their own writers, PDF_34UP for the 3UP and 4UP layouts and PDF_W2
                ' for the rest. Every other form goes through PDF_FromDB, starting at row 0.
                If nameForm = "W2" Then 'this just use to create page 1 and 2 in w2 form
                    If namePDFType = "W2_3UP" Or namePDFType = "W2_4UP" Then '3UP: copy just for recipient, employeer, state
                        PDF_34UP(ObjFrm.dsFrm)

                    Else
                        PDF_W2(ObjFrm.dsFrm, 0)
                    End If
                Else
                    PDF_FromDB(ObjFrm.dsFrm, 0)
                End If
                ClosePdf()

            Next
            ' ClosePdf is called once more after the loop, including when the combo box has no
            ' items past index 0.
            ClosePdf()
        Catch ex As Exception
            ' An error stops the remaining copies of this form only. It is logged and not
            ' rethrown, so Filer_AllCopy continues with the next row.
            ObjFrm.Write_Error(Now & " PrintFrm;AllCopyForAForm() ; " & ex.Message)
            Exit Sub
        End Try
    End Sub

End Module
