' Copies wage and tax values from a DataSet into PDF form fields, and builds numbered blank copies
' of a form that are then merged into one file. PDF_W2 and PDF_34UP both read the first row of the
' first table and write it into the AcroFields of the shared stamper pdfStam. They add a suffix to
' each field name so that one template can hold several forms. PDF_34UP chooses one, three or four
' slots from the module-level copy value, and printallcopyW2_ExceptCopyABlank sets that value when
' it meets a 3UP or 4UP item. Blank_CopyW2 and printallcopyW2_ExceptCopyABlank write their pieces
' under the Databases folder beside the executable, then merge them and leave formprinting holding
' the combined file's path. Every method logs exceptions through ObjFrm.Write_Error instead of
' raising them.
#Region "Imports"

Imports iTextSharp.text
Imports iTextSharp.text.pdf
Imports VB = Microsoft.VisualBasic
Imports System.Data.OleDb
Imports System.IO

#End Region
Partial Module PrintFrm
    ''' <summary>
    ''' Writes one employee record into the fields of pdfStam. Every value comes from row 0 of table
    ''' 0, and any other rows are ignored. page selects the field set: "0" keeps the base names, and
    ''' any other number n appends "_n", so page "2" writes EmployeeSSN_2, FilerName_2 and so on.
    ''' Nothing here closes or flattens the stamper.
    ''' </summary>
    Public Sub PDF_W2(ByVal dsForm As DataSet, ByVal page As String)
        Try
            Dim pdfFields As AcroFields = pdfStam.AcroFields
            Dim TextPage As String
            ' page is a String compared with the number 0, so it is converted to a number first.
            ' "0" gives no suffix, and a non-numeric value throws before any field is set and ends
            ' in the Catch.
            If page = 0 Then TextPage = "" Else TextPage = "_" & page
            Dim EIN As String
            Dim ssnEmployee As String
            ' ToString turns a DBNull cell into an empty string, so a null SSN takes the same path
            ' as a blank one. In that case the recipient identification number is used instead,
            ' passed through changeEIN_out rather than changeSSN_out.
            If (Not dsForm.Tables(0).Rows(0)("RecipientSocialSecurityNumber").ToString = "") Then
                ssnEmployee = ObjFrm.changeSSN_out(dsForm.Tables(0).Rows(0)("RecipientSocialSecurityNumber").ToString)
            Else
                ssnEmployee = ObjFrm.changeEIN_out(dsForm.Tables(0).Rows(0)("RecipientIdentificationNumber").ToString)
            End If
            ' The filer rule is the reverse of the recipient rule: the filer identification number
            ' wins, and only when it is empty does the filer SSN go through changeSSN_out.
            If (Not dsForm.Tables(0).Rows(0)("FilerIdentificationNumber").ToString = "") Then
                EIN = ObjFrm.changeEIN_out(dsForm.Tables(0).Rows(0)("FilerIdentificationNumber").ToString)
            Else
                EIN = ObjFrm.changeSSN_out(dsForm.Tables(0).Rows(0)("FilerSocialSecurityNumber").ToString)
            End If
            ' Fields are written one at a time and the result of SetField is not checked. If a
            ' column is missing from the table, the exception stops the run partway, and the
            ' fields already set keep their new values.
            pdfFields.SetField("EmployeeSSN" & TextPage, ssnEmployee)
            pdfFields.SetField("FilerIdentificationNumber" & TextPage, EIN)
            pdfFields.SetField("FilerName" & TextPage, dsForm.Tables(0).Rows(0)("FilerName").ToString)
            pdfFields.SetField("FilerStreetAddress" & TextPage, dsForm.Tables(0).Rows(0)("FilerStreetAddress").ToString)
            pdfFields.SetField("FilerStreetAddress1" & TextPage, dsForm.Tables(0).Rows(0)("FilerStreetAddress1").ToString)
            pdfFields.SetField("FilerZipcode" & TextPage, dsForm.Tables(0).Rows(0)("FilerZipcode").ToString)
            ' Example: "Dover", "DE", "19901", "1234" gives "Dover DE, 19901-1234". An empty
            ' extension leaves "Dover DE, 19901".
            pdfFields.SetField("FilerCityStateZipcode" & TextPage, dsForm.Tables(0).Rows(0)("FilerCity").ToString & " " & dsForm.Tables(0).Rows(0)("FilerState").ToString & ", " & JoinZip(dsForm.Tables(0).Rows(0)("FilerZipcode").ToString, dsForm.Tables(0).Rows(0)("FilerZipcodeExt").ToString))
            pdfFields.SetField("ControlNumber" & TextPage, dsForm.Tables(0).Rows(0)("ControlNumber").ToString)
            ' First and middle name share one field, joined by a space, so an empty middle name
            ' leaves a trailing space, as in "Ann ". The last name goes to its own field.
            pdfFields.SetField("RecipientFirstName" & TextPage, dsForm.Tables(0).Rows(0)("RecipientFirstName").ToString & " " & dsForm.Tables(0).Rows(0)("RecipientMiddleName").ToString)
            pdfFields.SetField("RecipientLastName" & TextPage, dsForm.Tables(0).Rows(0)("RecipientLastName").ToString)
            pdfFields.SetField("RecipientSuff" & TextPage, dsForm.Tables(0).Rows(0)("RecipientSuff").ToString)
            pdfFields.SetField("RecipientStreetAddress" & TextPage, dsForm.Tables(0).Rows(0)("RecipientStreetAddress").ToString)
            pdfFields.SetField("RecipientStreetAddress1" & TextPage, dsForm.Tables(0).Rows(0)("RecipientStreetAddress1").ToString)
            pdfFields.SetField("RecipientCityStateZipcode" & TextPage, dsForm.Tables(0).Rows(0)("RecipientCity").ToString & " " & dsForm.Tables(0).Rows(0)("RecipientState").ToString & ", " & JoinZip(dsForm.Tables(0).Rows(0)("RecipientZipcode").ToString, dsForm.Tables(0).Rows(0)("RecipientZipcodeExt").ToString))
            ' Always written empty, so whatever that template field held is cleared.
            pdfFields.SetField("RecipientStreetAddress12" & TextPage, "")
            ' Amounts are written as the cell's ToString text, so no rounding, padding or currency
            ' formatting happens here.
            pdfFields.SetField("WagesTipsOtherCompensation" & TextPage, dsForm.Tables(0).Rows(0)("WagesTipsOtherCompensation").ToString)
            pdfFields.SetField("FederalIncomeTaxWithheld" & TextPage, dsForm.Tables(0).Rows(0)("FederalIncomeTaxWithheld").ToString)
            pdfFields.SetField("SocialSecurityWages" & TextPage, dsForm.Tables(0).Rows(0)("SocialSecurityWages").ToString)
            pdfFields.SetField("SocialSecurityTaxWithheld" & TextPage, dsForm.Tables(0).Rows(0)("SocialSecurityTaxWithheld").ToString)
            pdfFields.SetField("MedicareWagesAndTips" & TextPage, dsForm.Tables(0).Rows(0)("MedicareWagesAndTips").ToString)
            pdfFields.SetField("MedicareTaxWithheld" & TextPage, dsForm.Tables(0).Rows(0)("MedicareTaxWithheld").ToString)
            pdfFields.SetField("SocialSecurityTips" & TextPage, dsForm.Tables(0).Rows(0)("SocialSecurityTips").ToString)
            pdfFields.SetField("AllocatedTips" & TextPage, dsForm.Tables(0).Rows(0)("AllocatedTips").ToString)
            pdfFields.SetField("AdvanceEICPayment" & TextPage, dsForm.Tables(0).Rows(0)("AdvanceEICPayment").ToString)
            pdfFields.SetField("DependentCareBenefits" & TextPage, dsForm.Tables(0).Rows(0)("DependentCareBenefits").ToString)
            pdfFields.SetField("NonqualifiedPlans" & TextPage, dsForm.Tables(0).Rows(0)("NonqualifiedPlans").ToString)
            ' The box 12 values are copied in pairs, each letter with its matching field ending in
            ' 1, exactly as stored.
            pdfFields.SetField("C12a" & TextPage, dsForm.Tables(0).Rows(0)("C12a").ToString)
            pdfFields.SetField("C12a1" & TextPage, dsForm.Tables(0).Rows(0)("C12a1").ToString)
            pdfFields.SetField("C12b" & TextPage, dsForm.Tables(0).Rows(0)("C12b").ToString)
            pdfFields.SetField("C12b1" & TextPage, dsForm.Tables(0).Rows(0)("C12b1").ToString)
            pdfFields.SetField("C12c" & TextPage, dsForm.Tables(0).Rows(0)("C12c").ToString)
            pdfFields.SetField("C12c1" & TextPage, dsForm.Tables(0).Rows(0)("C12c1").ToString)
            pdfFields.SetField("C12d" & TextPage, dsForm.Tables(0).Rows(0)("C12d").ToString)
            pdfFields.SetField("C12d1" & TextPage, dsForm.Tables(0).Rows(0)("C12d1").ToString)
            pdfFields.SetField("StatutoryEmployee" & TextPage, dsForm.Tables(0).Rows(0)("StatutoryEmployee").ToString)
            pdfFields.SetField("RetirementPlan" & TextPage, dsForm.Tables(0).Rows(0)("RetirementPlan").ToString)
            pdfFields.SetField("ThirdPartySickPay" & TextPage, dsForm.Tables(0).Rows(0)("ThirdPartySickPay").ToString)
            pdfFields.SetField("Other1" & TextPage, dsForm.Tables(0).Rows(0)("Other1").ToString)
            pdfFields.SetField("Other2" & TextPage, dsForm.Tables(0).Rows(0)("Other2").ToString)
            pdfFields.SetField("Other3" & TextPage, dsForm.Tables(0).Rows(0)("Other3").ToString)
            pdfFields.SetField("Other4" & TextPage, dsForm.Tables(0).Rows(0)("Other4").ToString)
            pdfFields.SetField("Other5" & TextPage, dsForm.Tables(0).Rows(0)("Other5").ToString)
            pdfFields.SetField("Other6" & TextPage, dsForm.Tables(0).Rows(0)("Other6").ToString)
            pdfFields.SetField("Other7" & TextPage, dsForm.Tables(0).Rows(0)("Other7").ToString)
            pdfFields.SetField("Other8" & TextPage, dsForm.Tables(0).Rows(0)("Other8").ToString)
            ' Here the filer state and state ID go to fields named like their columns. PDF_34UP
            ' sends the same two columns to State and EmployersStateIDNumber instead, so the two
            ' templates need different field names for them.
            pdfFields.SetField("FilerState" & TextPage, dsForm.Tables(0).Rows(0)("FilerState").ToString)
            pdfFields.SetField("FilerStateID" & TextPage, dsForm.Tables(0).Rows(0)("FilerStateID").ToString)
            pdfFields.SetField("State1" & TextPage, dsForm.Tables(0).Rows(0)("State1").ToString)
            pdfFields.SetField("EmployersStateIDNumber1" & TextPage, dsForm.Tables(0).Rows(0)("EmployersStateIDNumber1").ToString)
            pdfFields.SetField("StateWagesTips" & TextPage, dsForm.Tables(0).Rows(0)("StateWagesTips").ToString)
            pdfFields.SetField("StateWagesTips1" & TextPage, dsForm.Tables(0).Rows(0)("StateWagesTips1").ToString)
            pdfFields.SetField("StateIncomeTax" & TextPage, dsForm.Tables(0).Rows(0)("StateIncomeTax").ToString)
            pdfFields.SetField("StateIncomeTax1" & TextPage, dsForm.Tables(0).Rows(0)("StateIncomeTax1").ToString)
            pdfFields.SetField("LocalWagesTips" & TextPage, dsForm.Tables(0).Rows(0)("LocalWagesTips").ToString)
            pdfFields.SetField("LocalWagesTips1" & TextPage, dsForm.Tables(0).Rows(0)("LocalWagesTips1").ToString)
            pdfFields.SetField("LocalIncomeTax" & TextPage, dsForm.Tables(0).Rows(0)("LocalIncomeTax").ToString)
            pdfFields.SetField("LocalIncomeTax1" & TextPage, dsForm.Tables(0).Rows(0)("LocalIncomeTax1").ToString)
            pdfFields.SetField("LocalityName" & TextPage, dsForm.Tables(0).Rows(0)("LocalityName").ToString)
            pdfFields.SetField("LocalityName1" & TextPage, dsForm.Tables(0).Rows(0)("LocalityName1").ToString)
            pdfFields.SetField("Void" & TextPage, dsForm.Tables(0).Rows(0)("Void").ToString)
        Catch ex As Exception
            ' The caller gets no signal of failure; the only trace is a timestamped line naming
            ' this method.
            ObjFrm.Write_Error(Now & " PrintFrm;PDF_W2() ; " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Produces check copies of the blank form namepdf and combines them. Pass m writes its copy to
    ''' W2m.pdf in the Databases folder. For check = 3, the files W21.pdf, W22.pdf and W23.pdf are
    ''' merged into one output and then deleted.
    ''' </summary>
    Public Sub Blank_CopyW2(ByVal check As Integer, ByVal namepdf As String)
        Try

            Dim m As Integer = 0
            formprinting = ""
            ' Bound check - 1 gives check slots. readerspdf only sets the pass count and is never
            ' filled. soluongformW2 is stored as the last index, for example 2 for three copies.
            ' With check = 0 both arrays are empty, the loop does not run, and readers(0) below
            ' throws into the Catch.
            Dim readerspdf(check - 1) As String
            ObjFrm.soluongformW2 = readerspdf.Length - 1

            Dim readers(ObjFrm.soluongformW2) As String
            For i As Integer = 0 To readerspdf.Length - 1
                ' Update forces the label to repaint now. The loop runs on the UI thread, so
                ' without it the m/check progress text would not appear until the method returns.
                FormPrintW2.lb_name.Update()
                m = m + 1
                FormPrintW2.lb_name.Text = m & "/" & check & " "
                FormPrintW2.lb_name.Update()

                Dim pdf(0) As String
                pdf(0) = Application.StartupPath & "\Databases\" & namepdf & ".pdf"
                ' BlankFields is called with the same name on every pass, before the file at
                ' pdf(0) is used. File.Replace below moves that file and removes it from its old
                ' path, so it must exist again on each pass.
                BlankFields(namepdf)
                formprinting = Application.StartupPath & "\Databases\W2" & m & ".pdf"
                ' File.Replace needs the destination to exist, so an empty file is created and its
                ' handle closed before the replace fills it.
                Dim fs As FileStream = File.Create(formprinting)
                fs.Close()
                ' Passing Nothing asks for no backup, so any earlier content of W2m.pdf is
                ' overwritten.
                File.Replace(pdf(0), formprinting, Nothing)
                ' Each slot starts as Nothing, which string concatenation treats as empty, so +=
                ' stores just the path.
                readers(i) += formprinting
                FormPrintW2.lb_name.Update()
                FormPrintW2.lb_name.Text = ""
                FormPrintW2.lb_name.Update()
            Next
            ' The combined output always lands in SolleRex.pdf, and formprinting keeps that path
            ' after the method ends. The empty file lets File.Replace work in the one-copy case.
            formprinting = Application.StartupPath & "\Databases\SolleRex.pdf"
            Dim fs1 As FileStream = File.Create(formprinting)
            fs1.Close()
            ' Several pieces are merged and then deleted one by one. A single piece is moved with
            ' File.Replace, which already removes it from its old path, so no delete follows.
            If (readers.Length > 1) Then
                MergePdfFiles(readers, formprinting)
                For i As Integer = 0 To readers.Length - 1
                    File.Delete(readers(i))
                Next

            Else
                File.Replace(readers(0), formprinting, Nothing)

            End If

        Catch ex As Exception
            ObjFrm.Write_Error(Now & " PrintFrm;Blank_CopyW2() ; " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Builds blank pages for every copy listed in cbb except item 0. Each of the check rows gets
    ''' one merged file, and those files are then merged into SolleRex.pdf.
    ''' </summary>
    Public Sub printallcopyW2_ExceptCopyABlank(ByVal cbb As ComboBox, ByVal check As Integer)
        Try
            Dim m As Integer = 0
            formprinting = ""
            ' Sized as in Blank_CopyW2: check passes, with soluongformW2 set to check - 1.
            Dim readerspdf(check - 1) As String
            ObjFrm.soluongformW2 = readerspdf.Length - 1

            Dim readers(ObjFrm.soluongformW2) As String
            Dim copyname As String
            For i As Integer = 0 To readerspdf.Length - 1
                FormPrintW2.lb_name.Update()
                m = m + 1
                FormPrintW2.lb_name.Text = m & "/" & check & " "
                FormPrintW2.lb_name.Update()
                ' Upper bound Count - 2 gives Count - 1 slots, one for each item from index 1. For
                ' example, 5 items give bound 3 and slots 0..3. With only one item the array is
                ' empty and copyFiles(0) below throws.
                Dim lastCopySlot As Integer = cbb.Items.Count - 2
                Dim copyFiles(lastCopySlot) As String
                For j As Integer = 1 To cbb.Items.Count - 1
                    ' A 3UP or 4UP item keeps its own name plus "-W2" and is also stored in the
                    ' module-level copy, which PDF_34UP reads to choose its slot count. copy ends
                    ' up holding the last such item seen, and stays unchanged when none is listed.
                    If (cbb.Items(j).ToString = "3UP" Or cbb.Items(j).ToString = "4UP") Then
                        copyname = cbb.Items(j).ToString & "-W2"
                        copy = cbb.Items(j).ToString
                    Else
                        ' Other items use only their last character: "Copy B" gives W2_CB and
                        ' "Copy 2" gives W2_C2. An empty item makes Substring start at -1 and
                        ' throws.
                        copyname = "W2_C" & cbb.Items(j).ToString.Substring((cbb.Items(j).ToString.Length - 1), 1) 'Tạo các tên copy để tiện cho việc blankform tạo file pdf và hiển thị các file pdf rỗng lên
                    End If
                    ' copyFiles follows the list order, so the merged file holds the copies in the
                    ' order they are listed.
                    copyFiles(j - 1) = Application.StartupPath & "\Databases\" & copyname & ".pdf"
                    ' The blank files are rebuilt on every outer pass because the steps below
                    ' delete them after merging, or move the only one away.
                    BlankFields(copyname)
                Next
                'Xử lý trường hợp chưa lòng ghép 16-UP
                formprinting = Application.StartupPath & "\Databases\W2" & m & ".pdf"
                Dim fs As FileStream = File.Create(formprinting)
                fs.Close()
                ' With a single copy listed, that file is moved into W2m.pdf directly instead of
                ' being merged.
                If (copyFiles.Length > 1) Then
                    MergePdfFiles(copyFiles, formprinting)
                    For j As Integer = 0 To copyFiles.Length - 1
                        File.Delete(copyFiles(j))
                    Next
                Else
                    File.Replace(copyFiles(0), formprinting, Nothing)
                End If
                ' Stores this pass's combined file path; the slot starts as Nothing, so only the
                ' path remains.
                readers(i) += formprinting
                FormPrintW2.lb_name.Update()
                FormPrintW2.lb_name.Text = ""
                FormPrintW2.lb_name.Update()
            Next
            ' The per-pass files are merged into this output and deleted, or moved there when
            ' check is 1. formprinting keeps this path after the method ends.
            formprinting = Application.StartupPath & "\Databases\SolleRex.pdf"
            Dim fs1 As FileStream = File.Create(formprinting)
            fs1.Close()
            If (readers.Length > 1) Then
                MergePdfFiles(readers, formprinting)
                For i As Integer = 0 To readers.Length - 1
                    File.Delete(readers(i))
                Next
            Else
                File.Replace(readers(0), formprinting, Nothing)
            End If
        Catch ex As Exception
            ' Failures from a one-item list, an empty item text or check = 0 all end here and are
            ' only logged.
            ObjFrm.Write_Error(Now & " ;PrintFrm.Printallcopy_ExceptCopyABlank() ; " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Writes the same row 0 record into one, three or four field sets of pdfStam, depending on the
    ''' module-level copy. "4UP" gives the suffixes "", "_1", "_2" and "_3"; "3UP" gives "", "_1"
    ''' and "_2"; any other value gives a single pass with no suffix. Every slot shows the same
    ''' employee.
    ''' </summary>
    Public Sub PDF_34UP(ByVal dsForm As DataSet)
        Try
            Dim pdfFields As AcroFields = pdfStam.AcroFields
            Dim TextPage = ""

            Dim EIN As String
            Dim soluong16up As Integer
            Dim ssnEmployee As String
            If copy = "4UP" Then
                soluong16up = 4
            ElseIf copy = "3UP" Then
                soluong16up = 3

            Else
                TextPage = ""
                soluong16up = 1
            End If
            For x As Integer = 0 To soluong16up - 1
                If (copy = "4UP" Or copy = "3UP") Then
                    ' Slot 0 uses the bare names and slot x uses "_x", so the suffix numbers run
                    ' one behind the slot count. For example, the fourth slot of a 4UP sheet is
                    ' _3.
                    If x = 0 Then
                        TextPage = ""
                    Else
                        TextPage = "_" & x
                    End If
                End If

                ' The identifiers are looked up again in every slot with the same fallback rules
                ' as PDF_W2, so each slot gets identical values.
                If (Not dsForm.Tables(0).Rows(0)("RecipientSocialSecurityNumber").ToString = "") Then
                    ssnEmployee = ObjFrm.changeSSN_out(dsForm.Tables(0).Rows(0)("RecipientSocialSecurityNumber").ToString)
                Else
                    ssnEmployee = ObjFrm.changeEIN_out(dsForm.Tables(0).Rows(0)("RecipientIdentificationNumber").ToString)
                End If
                If (Not dsForm.Tables(0).Rows(0)("FilerIdentificationNumber").ToString = "") Then
                    EIN = ObjFrm.changeEIN_out(dsForm.Tables(0).Rows(0)("FilerIdentificationNumber").ToString)
                Else
                    EIN = ObjFrm.changeSSN_out(dsForm.Tables(0).Rows(0)("FilerSocialSecurityNumber").ToString)
                End If
                pdfFields.SetField("EmployeeSSN" & TextPage, ssnEmployee)
                pdfFields.SetField("FilerIdentificationNumber" & TextPage, EIN)
                pdfFields.SetField("FilerName" & TextPage, dsForm.Tables(0).Rows(0)("FilerName").ToString)
                pdfFields.SetField("FilerStreetAddress" & TextPage, dsForm.Tables(0).Rows(0)("FilerStreetAddress").ToString)
                pdfFields.SetField("FilerStreetAddress1" & TextPage, dsForm.Tables(0).Rows(0)("FilerStreetAddress1").ToString)
                pdfFields.SetField("FilerZipcode" & TextPage, dsForm.Tables(0).Rows(0)("FilerZipcode").ToString)
                pdfFields.SetField("FilerCityStateZipcode" & TextPage, dsForm.Tables(0).Rows(0)("FilerCity").ToString & " " & dsForm.Tables(0).Rows(0)("FilerState").ToString & ", " & JoinZip(dsForm.Tables(0).Rows(0)("FilerZipcode").ToString, dsForm.Tables(0).Rows(0)("FilerZipcodeExt").ToString))
                pdfFields.SetField("ControlNumber" & TextPage, dsForm.Tables(0).Rows(0)("ControlNumber").ToString)
                ' With a first name, all three parts are joined by single spaces, so an empty
                ' middle name gives a double space: "Ann", "", "Lee" becomes "Ann  Lee". Without a
                ' first name, the field gets a space followed by the last name, " Lee", and the
                ' middle name is dropped.
                If (Not dsForm.Tables(0).Rows(0)("RecipientFirstName").ToString = "") Then
                    pdfFields.SetField("RecipientName" & TextPage, dsForm.Tables(0).Rows(0)("RecipientFirstName").ToString & " " & dsForm.Tables(0).Rows(0)("RecipientMiddleName").ToString & " " & dsForm.Tables(0).Rows(0)("RecipientLastName").ToString)
                Else
                    pdfFields.SetField("RecipientName" & TextPage, dsForm.Tables(0).Rows(0)("RecipientFirstName").ToString & " " & dsForm.Tables(0).Rows(0)("RecipientLastName").ToString)
                End If

                ' Unlike PDF_W2, the names go to one combined RecipientName field; only the suffix
                ' keeps its own field.
                pdfFields.SetField("RecipientSuff" & TextPage, dsForm.Tables(0).Rows(0)("RecipientSuff").ToString)
                pdfFields.SetField("RecipientStreetAddress" & TextPage, dsForm.Tables(0).Rows(0)("RecipientStreetAddress").ToString)
                pdfFields.SetField("RecipientStreetAddress1" & TextPage, dsForm.Tables(0).Rows(0)("RecipientStreetAddress1").ToString)
                pdfFields.SetField("RecipientCityStateZipcode" & TextPage, dsForm.Tables(0).Rows(0)("RecipientCity").ToString & " " & dsForm.Tables(0).Rows(0)("RecipientState").ToString & ", " & JoinZip(dsForm.Tables(0).Rows(0)("RecipientZipcode").ToString, dsForm.Tables(0).Rows(0)("RecipientZipcodeExt").ToString))
                pdfFields.SetField("RecipientStreetAddress12" & TextPage, "")
                pdfFields.SetField("WagesTipsOtherCompensation" & TextPage, dsForm.Tables(0).Rows(0)("WagesTipsOtherCompensation").ToString)
                pdfFields.SetField("FederalIncomeTaxWithheld" & TextPage, dsForm.Tables(0).Rows(0)("FederalIncomeTaxWithheld").ToString)
                pdfFields.SetField("SocialSecurityWages" & TextPage, dsForm.Tables(0).Rows(0)("SocialSecurityWages").ToString)
                pdfFields.SetField("SocialSecurityTaxWithheld" & TextPage, dsForm.Tables(0).Rows(0)("SocialSecurityTaxWithheld").ToString)
                pdfFields.SetField("MedicareWagesAndTips" & TextPage, dsForm.Tables(0).Rows(0)("MedicareWagesAndTips").ToString)
                pdfFields.SetField("MedicareTaxWithheld" & TextPage, dsForm.Tables(0).Rows(0)("MedicareTaxWithheld").ToString)
                pdfFields.SetField("SocialSecurityTips" & TextPage, dsForm.Tables(0).Rows(0)("SocialSecurityTips").ToString)
                pdfFields.SetField("AllocatedTips" & TextPage, dsForm.Tables(0).Rows(0)("AllocatedTips").ToString)
                pdfFields.SetField("AdvanceEICPayment" & TextPage, dsForm.Tables(0).Rows(0)("AdvanceEICPayment").ToString)
                pdfFields.SetField("DependentCareBenefits" & TextPage, dsForm.Tables(0).Rows(0)("DependentCareBenefits").ToString)
                pdfFields.SetField("NonqualifiedPlans" & TextPage, dsForm.Tables(0).Rows(0)("NonqualifiedPlans").ToString)
                pdfFields.SetField("C12a" & TextPage, dsForm.Tables(0).Rows(0)("C12a").ToString)
                pdfFields.SetField("C12a1" & TextPage, dsForm.Tables(0).Rows(0)("C12a1").ToString)
                pdfFields.SetField("C12b" & TextPage, dsForm.Tables(0).Rows(0)("C12b").ToString)
                pdfFields.SetField("C12b1" & TextPage, dsForm.Tables(0).Rows(0)("C12b1").ToString)
                pdfFields.SetField("C12c" & TextPage, dsForm.Tables(0).Rows(0)("C12c").ToString)
                pdfFields.SetField("C12c1" & TextPage, dsForm.Tables(0).Rows(0)("C12c1").ToString)
                pdfFields.SetField("C12d" & TextPage, dsForm.Tables(0).Rows(0)("C12d").ToString)
                pdfFields.SetField("C12d1" & TextPage, dsForm.Tables(0).Rows(0)("C12d1").ToString)
                pdfFields.SetField("StatutoryEmployee" & TextPage, dsForm.Tables(0).Rows(0)("StatutoryEmployee").ToString)
                pdfFields.SetField("RetirementPlan" & TextPage, dsForm.Tables(0).Rows(0)("RetirementPlan").ToString)
                pdfFields.SetField("ThirdPartySickPay" & TextPage, dsForm.Tables(0).Rows(0)("ThirdPartySickPay").ToString)
                pdfFields.SetField("Other1" & TextPage, dsForm.Tables(0).Rows(0)("Other1").ToString)
                pdfFields.SetField("Other2" & TextPage, dsForm.Tables(0).Rows(0)("Other2").ToString)
                pdfFields.SetField("Other3" & TextPage, dsForm.Tables(0).Rows(0)("Other3").ToString)
                pdfFields.SetField("Other4" & TextPage, dsForm.Tables(0).Rows(0)("Other4").ToString)
                pdfFields.SetField("Other5" & TextPage, dsForm.Tables(0).Rows(0)("Other5").ToString)
                pdfFields.SetField("Other6" & TextPage, dsForm.Tables(0).Rows(0)("Other6").ToString)
                pdfFields.SetField("Other7" & TextPage, dsForm.Tables(0).Rows(0)("Other7").ToString)
                pdfFields.SetField("Other8" & TextPage, dsForm.Tables(0).Rows(0)("Other8").ToString)
                ' The filer state and state ID columns fill State and EmployersStateIDNumber here,
                ' not fields named after the columns.
                pdfFields.SetField("State" & TextPage, dsForm.Tables(0).Rows(0)("FilerState").ToString)
                pdfFields.SetField("EmployersStateIDNumber" & TextPage, dsForm.Tables(0).Rows(0)("FilerStateID").ToString)
                pdfFields.SetField("State1" & TextPage, dsForm.Tables(0).Rows(0)("State1").ToString)
                pdfFields.SetField("EmployersStateIDNumber1" & TextPage, dsForm.Tables(0).Rows(0)("EmployersStateIDNumber1").ToString)
                pdfFields.SetField("StateWagesTips" & TextPage, dsForm.Tables(0).Rows(0)("StateWagesTips").ToString)
                pdfFields.SetField("StateWagesTips1" & TextPage, dsForm.Tables(0).Rows(0)("StateWagesTips1").ToString)
                pdfFields.SetField("StateIncomeTax" & TextPage, dsForm.Tables(0).Rows(0)("StateIncomeTax").ToString)
                pdfFields.SetField("StateIncomeTax1" & TextPage, dsForm.Tables(0).Rows(0)("StateIncomeTax1").ToString)
                pdfFields.SetField("LocalWagesTips" & TextPage, dsForm.Tables(0).Rows(0)("LocalWagesTips").ToString)
                pdfFields.SetField("LocalWagesTips1" & TextPage, dsForm.Tables(0).Rows(0)("LocalWagesTips1").ToString)
                pdfFields.SetField("LocalIncomeTax" & TextPage, dsForm.Tables(0).Rows(0)("LocalIncomeTax").ToString)
                pdfFields.SetField("LocalIncomeTax1" & TextPage, dsForm.Tables(0).Rows(0)("LocalIncomeTax1").ToString)
                pdfFields.SetField("LocalityName" & TextPage, dsForm.Tables(0).Rows(0)("LocalityName").ToString)
                pdfFields.SetField("LocalityName1" & TextPage, dsForm.Tables(0).Rows(0)("LocalityName1").ToString)
                pdfFields.SetField("Void" & TextPage, dsForm.Tables(0).Rows(0)("Void").ToString)
            Next
        Catch ex As Exception
            ' An error in any slot skips the remaining slots, while slots already written keep
            ' their values.
            ObjFrm.Write_Error(Now & " PrintFrm;PDF_34UP() ; " & ex.Message)
        End Try
    End Sub
End Module
