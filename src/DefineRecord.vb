' Fills fixed-width record structures of types T, A, B, C and F (the letters set in RecordType)
' from the transmitter form, its tree of checked forms and database rows. writeST resets the
' shared sequence counter CRecorNumber to 1 and fills the T record. Write_Record then groups the
' checked forms by type. For each group it writes one A record, one B record per form through
' writeSB, the group's amount codes and a C record of totals. writeSF reads the counters left
' behind to build the closing F record. The A, B and C steps are linked only through module state:
' counta, numsb, tempc and CRecorNumber.
Imports DataAccessLayer
Imports System.Data.SqlClient
Partial Module DefineRecord
#Region "Defind Field"
    ''' <summary>
    ''' Replaced by conn.Connect in writeST before use, so its initial instance is never opened.
    ''' </summary>
    Dim con As New OleDb.OleDbConnection
    Dim prF As New TransmissionF()
    ''' <summary>
    ''' Module-level, so fields not set on a given writeST call keep the values from an earlier
    ''' call.
    ''' </summary>
    Public prT As New TransmitterT()
    '*******Phan Amount Code***********************

    Public CRecorNumber As Object, FAmountCode(14) As String
    Private stemp As String = ""
    ''' <summary>
    ''' Indexed by counta, which the first Write_Record call starts at 1, so slot 0 stays unused.
    ''' </summary>
    Dim prA(750) As PayerA
    Public prC(750) As PayerC
    Dim prK(750) As TotalK
    ''' <summary>
    ''' writeSC reads this array from the module tempc on, summing each payer's B amounts, with
    ''' indexes starting at 1.
    ''' </summary>
    Dim prb(750) As PayeeB
    Dim prb1(750) As PayeeB1
    Dim prb2(750) As PayeeB2
    Dim prb3(750) As PayeeB3
    Dim prb4(750) As PayeeB4
    Dim prb5(750) As PayeeB5
    Dim prb6(750) As PayeeB6
    Dim prb7(750) As PayeeB7
    Dim prb8(750) As PayeeB8
    Dim prb9(750) As PayeeB9
    Dim prb10(750) As PayeeB10
    Dim prb11(750) As PayeeB11
    Dim prb12(750) As PayeeB12
    Dim prb13(750) As PayeeB13
    Dim prb14(750) As PayeeB14
    Dim prb15(750) As PayeeB15
    Dim prb16(750) As PayeeB16
    Dim prb17(750) As PayeeB17
    Dim prb18(750) As PayeeB18
    Dim prb19(750) As PayeeB19
    Dim prb20(750) As PayeeB20
    Dim prb21(750) As PayeeB21
    Dim prb22(750) As PayeeB22
    Dim prb23(750) As PayeeB23
    Dim prb24(750) As PayeeB24
    Dim prb25(750) As PayeeB25
    Dim prb26(750) As PayeeB26
    Dim prb27(750) As PayeeB27
    Dim prb28(750) As PayeeB28
    ''' <summary>
    ''' temp is scratch text that ReceiveAmountCode overwrites on every call.
    ''' </summary>
    Public temp, SNAME As String
    ''' <summary>
    ''' CDForm holds the checked form codes in tree order; arrtempF holds the same codes grouped by
    ''' ArrangeCodeform and blanked as they are consumed.
    ''' </summary>
    Public CDForm(), arrtempF() As String
    Public Const sreplace As String = "||"
    ''' <summary>
    ''' numsb(counta) is the number of B records written for payer counta; arrayIdForm and arrtempid
    ''' carry each form's node Name beside its code.
    ''' </summary>
    Public numsb(), arrayIdForm(), arrtempid() As Integer
    ''' <summary>
    ''' counta counts A records and is never reset by Write_Record; tempc is the first prb index of
    ''' the next payer's totals in writeSC; countc is the last payer's B count.
    ''' </summary>
    Public counta, countc, tempc, countb As Integer
#End Region

    Public Sub Write_Record(ByVal idfiler As Integer)
        ' This local countb hides the module's countb, so B numbering restarts at 1 on each call.
        Dim countb As Integer
        Try
            ' Sets the module tempc used by writeSC; the For loop below declares its own tempc
            ' that does not touch this one.
            tempc = 1
            countc = 0
            Dim i, k, m, h, n As Integer
            ' With -1, no checked forms leaves arrays of bound -1, so the record loop below does
            ' not run.
            k = -1
            i = ObjFrm.CountTree(FormTransmitter.TreeView.Nodes)
            ReDim CDForm(i), arrayIdForm(i)
            ' Only the first root node is examined; if it is unchecked, no records are written.
            If FormTransmitter.TreeView.Nodes(0).Checked = True Then
                For h = 0 To FormTransmitter.TreeView.Nodes(0).Nodes.Count - 1
                    If FormTransmitter.TreeView.Nodes(0).Nodes(h).Checked = True Then
                        For n = 0 To FormTransmitter.TreeView.Nodes(0).Nodes(h).Nodes.Count - 1
                            If FormTransmitter.TreeView.Nodes(0).Nodes(h).Nodes(n).Checked = True Then
                                k = k + 1
                                CDForm(k) = FormTransmitter.TreeView.Nodes(0).Nodes(h).Nodes(n).Text
                                ' IDRecip is overwritten on each match, so the last checked child
                                ' node's Name wins.
                                IDRecip = FormTransmitter.TreeView.Nodes(0).Nodes(h).Name
                                IDFile = FormTransmitter.TreeView.Nodes(0).Name
                                idf = FormTransmitter.TreeView.Nodes(0).Nodes(h).Nodes(n).Name
                                arrayIdForm(k) = idf
                            End If
                        Next
                    End If
                Next
            End If
            ' Grouping is required: the inner Do loop ends a payer as soon as the next code
            ' differs, so codes of one type must be adjacent.
            ArrangeCodeform(k)
            For tempc As Integer = 0 To UBound(arrtempF)
                ' Skips entries already blanked as consumed.
                While arrtempF(tempc) = ""
                    tempc = tempc + 1
                End While
                counta = counta + 1
                CRecorNumber += 1
                ' On failure the A count and sequence number just taken are given back and no more
                ' groups are written.
                If writeSA(counta, IDFile, arrtempF(tempc)) = False Then counta -= 1 : CRecorNumber -= 1 : Exit Sub
                Do
                    nameF = arrtempF(tempc)
                    ' ReDim Preserve keeps earlier payers' counts; the new slot starts at 0 and
                    ' counts this payer's B records.
                    ReDim Preserve numsb(counta)
                    numsb(counta) = numsb(counta) + 1
                    countb = countb + 1
                    ' Each B record takes the next sequence number after the A record. Example: T
                    ' = 1, A = 2, two B records = 3 and 4, C = 5.
                    CRecorNumber = CRecorNumber + 1
                    writeSB(countb, arrtempF(tempc), countb, arrtempid(tempc), idfiler)
                    If tempc + 1 > UBound(arrtempF) Then
                        Exit Do
                    End If
                    ' Stops at the last entry or when the next code changes, leaving tempc on the
                    ' group's last entry.
                    If arrtempF(tempc + 1) <> nameF Then Exit Do
                    arrtempF(tempc) = ""
                    tempc = tempc + 1
                Loop
                ' Amount codes are collected only after all of this payer's B records are written.
                prA(counta).AmountCodes = ReceiveAmountCode()
                arrtempF(tempc) = ""
                CRecorNumber = CRecorNumber + 1
                writeSC(counta)
            Next

        Catch ex As Exception
            Write_Error(Now & " DefineRecord;Write_Record() ; " & ex.Message)
            ' Unlike the other writers, this one rethrows after logging, so the caller sees the
            ' failure.
            Throw
        End Try
    End Sub

#Region "Sub Write_ST"
    'Write Record Type T
    Public Sub writeST(ByVal FILENAME As String)
        Try
            CRecorNumber = 1
            Dim Fline As String = FormTransmitter.TranmitterName.Text.ToString()
            With prT
                .RecordType = "T"
                .PaymentYear = FormTransmitter.PaymentYear.Text

                ' Only the one year literal compared here gets a blank prior-year indicator; any
                ' other year gets "P".
                If New String(.PaymentYear) = "2010" Then
                    .PriorYearDataIndicator = " "
                Else
                    .PriorYearDataIndicator = "P"
                End If

                ' A length of 11 uses the SSN converter and 10 the EIN converter; any other length
                ' leaves the field as it was.
                If Len(FormTransmitter.TranmitterOfTIN.Text) = 11 Then
                    .TransmitterOfTIN = changeSSN_in(FormTransmitter.TranmitterOfTIN.Text)
                ElseIf Len(FormTransmitter.TranmitterOfTIN.Text) = 10 Then
                    .TransmitterOfTIN = changeEIN_in(FormTransmitter.TranmitterOfTIN.Text)
                End If
                .TransmitterControlCode = FormTransmitter.TCC.Text
                .Blank = StrDup(7, " ")
                If (FormTransmitter.TestFile.Checked) Then
                    .TestFileIndicator = "T"
                Else
                    .TestFileIndicator = " "
                End If

                If (FormTransmitter.ForeignEntity.Checked) Then
                    .ForeignEntityIndicator = "1"
                Else
                    .ForeignEntityIndicator = " "
                End If
                .TransmitterName = TEST_BLANK(FormTransmitter.TranmitterName.Text, 40)
                .TransmitterNameC = StrDup(40, " ")
                .CompanyName = TEST_BLANK(FormTransmitter.CompanyNames.Text, 40)
                .CompanyNameC = StrDup(40, " ")
                .CompanyMaillingAddress = TEST_BLANK(FormTransmitter.CompanyEmail.Text, 40)
                .CompanyCity = TEST_BLANK(FormTransmitter.CompanyCity.Text, 40)
                .CompanyState = FormTransmitter.CompanyState.Text
                .CompanyZipcode = TEST_BLANK(FormTransmitter.CompanyZipcode.Text, 9)
                .Blank1 = StrDup(15, " ")
                .ContactName = TEST_BLANK(FormTransmitter.ContactName.Text, 40)
                .ContactPhone = TEST_BLANK(changphone_in(FormTransmitter.Telephone.Text), 15)
                .ContactEmailAddress = TEST_BLANK(FormTransmitter.Email.Text, 50)
                .Blank2 = StrDup(91, " ")
                ' "00000001", matching CRecorNumber = 1 set above.
                .RecordSequenceNumber = String.Concat(StrDup(7, "0"), "1")
                .Blank3 = StrDup(10, " ")
                .VendorIndicator = "V"

                s = "select * from info_me"
                Dim dts As DataSet = New DataSet
                con = conn.Connect
                ' An open failure is swallowed here; the Fill below then fails and is logged by
                ' the outer Catch.
                Try
                    con.Open()
                Catch ex As Exception
                End Try
                dts.Clear()
                da = New OleDb.OleDbDataAdapter
                Dim cmd As OleDb.OleDbCommand = con.CreateCommand
                cmd.CommandText = s
                da.SelectCommand = cmd
                da.Fill(dts)
                ' Vendor fields come from the first row only; with no rows they keep their earlier
                ' values.
                If dts.Tables(0).Rows.Count > 0 Then
                    .VendorName = TEST_BLANK(dts.Tables(0).Rows(0).Item("COMPANY_NAME").ToString(), 40)
                    .VendorMailingAddress = TEST_BLANK(dts.Tables(0).Rows(0).Item("DELIVERY_ADDRESS").ToString() & " " & dts.Tables(0).Rows(0).Item("LOCATION_ADDRESS").ToString(), 40)
                    .VendorCity = TEST_BLANK(dts.Tables(0).Rows(0).Item("City").ToString(), 40)
                    .VendorState = TEST_BLANK(dts.Tables(0).Rows(0).Item("State").ToString(), 2)
                    .VendorZipCode = TEST_BLANK(dts.Tables(0).Rows(0).Item("Zipcode").ToString() & dts.Tables(0).Rows(0).Item("Zipcodeext").ToString(), 9)
                    .VendorContactName = TEST_BLANK(dts.Tables(0).Rows(0).Item("ContactName").ToString(), 40)
                    .VendorContactPhone = TEST_BLANK(dts.Tables(0).Rows(0).Item("ContactPhone").ToString(), 15)
                    .Blank6 = StrDup(35, " ")
                    If (FormTransmitter.ForeignEntity.Checked) Then
                        .VendorForeignEntityIndicator = "1"
                    Else
                        .VendorForeignEntityIndicator = " "
                    End If
                    .Blank4 = StrDup(8, " ")
                    .Blank5 = StrDup(2, " ")
                End If
            End With
        Catch ex As Exception
            ' Logged and not rethrown, so the caller cannot tell the T record is incomplete.
            Write_Error(Now & " DefineRecord;Write_ST() ; " & ex.Message)
        Finally
            ' Runs on every exit path, so the connection is closed even after a failed Fill.
            If con IsNot Nothing Then con.Close()
        End Try
    End Sub

#End Region


#Region "Sub Write_SA"
    ' Write Record Type A
    Public Function writeSA(ByVal counta As Integer, ByVal idfiler As Integer, ByVal typeofform As String) As Boolean
        Try
            prA(counta) = New PayerA()
            open_filer_FO(idfiler)
            If dtEmployer.Rows.Count = 0 Then
                Return False
            End If
            ' Since the result is already True here, an exception in the field filling below is
            ' logged and the function still returns True. Only a failure before this point returns
            ' False.
            writeSA = True
            With prA(counta)
                .RecordType = "A"
                .PaymentYear = FormTransmitter.PaymentYear.Text.ToString()
                ' The filer's own "Fed/State Filer" box (a test file is marked in T alone).
                If dtEmployer.Rows(0)("FilerFedStateFilerIndicator").ToString.Trim = "X" Then
                    .CombinedFederalStateFiler = "1"
                Else
                    .CombinedFederalStateFiler = " "
                End If
                .Blank = StrDup(5, " ")
                ' An empty EIN uses the SSN. Otherwise the EIN is used.
                If dtEmployer.Rows(0)("FilerIdentificationNumber").ToString() = "" Then
                    .PayerOfTIN = dtEmployer.Rows(0)("FilerSocialSecurityNumber").ToString()
                Else
                    .PayerOfTIN = dtEmployer.Rows(0)("FilerIdentificationNumber")
                End If
                ' Shorter name controls are padded with blanks to 4, so "AB" becomes "AB  ";
                ' longer ones are kept unchanged.
                If Len(dtEmployer.Rows(0)("FilerNameControl").ToString()) < 4 Then
                    .PayerNameControl = dtEmployer.Rows(0)("FilerNameControl").ToString() & StrDup(4 - Len(dtEmployer.Rows(0)("FilerNameControl").ToString()), " ")
                Else
                    .PayerNameControl = dtEmployer.Rows(0)("FilerNameControl").ToString()
                End If
                .LastFilingIndicator = StrDup(1, " ")
                Dim s As String = typeofreturn(typeofform)
                ' Example: " A" trims to "A" and becomes "A "; "AB" is kept; " AB " trims to
                ' length 2 but has length 4, so it becomes two blanks.
                If s.Trim.Length() = 1 Then
                    .typeofreturn = s.Trim & " "
                ElseIf s.Length() = 2 Then
                    .typeofreturn = s
                Else : .typeofreturn = "  "
                End If

                .Blank1 = StrDup(10, " ")
                .ForeignEntityIndicator = StrDup(1, " ")
                .FirstPayerNameLine = TEST_BLANK(dtEmployer.Rows(0)("FilerName").ToString(), 40)
                .SecondPayerNameLine = TEST_BLANK(dtEmployer.Rows(0)("FilerName1").ToString(), 40)
                .TransferAgentIndicator = "0"
                .PayerShippingAddress = TEST_BLANK(dtEmployer.Rows(0)("FilerStreetAddress").ToString(), 40)
                .PayerCity = TEST_BLANK(dtEmployer.Rows(0)("FilerCity").ToString(), 40)
                ' Falls back to the State column when FilerState is empty.
                If dtEmployer.Rows(0)("FilerState").ToString = "" Then
                    .PayerState = TEST_BLANK(dtEmployer.Rows(0)("State").ToString(), 2)
                Else
                    .PayerState = TEST_BLANK(dtEmployer.Rows(0)("FilerState").ToString(), 2)
                End If
                .PayerZipcode = TEST_BLANK(dtEmployer.Rows(0)("FilerZipcode").ToString() & dtEmployer.Rows(0)("FilerZipcodeext").ToString(), 9)
                .PayerPhone = TEST_BLANK(changphone_in(dtEmployer.Rows(0)("FilerTelephone").ToString()), 15)
                .Blank3 = StrDup(260, " ")
                ' CRecorNumber zero-filled to 8, so 2 gives "00000002".
                .RecordSequenceNumber = StrDup(8 - Len(CRecorNumber.ToString()), "0") & CRecorNumber
                .Blank4 = StrDup(241, " ")
                .Blank5 = StrDup(2, " ")
            End With
            Return True
        Catch ex As Exception
            Write_Error(Now & " DefineRecord;Write_SA() ; " & ex.Message)
        End Try
    End Function
#End Region

#Region "Sub ArrangeCodeform"
    ' Copies CDForm(0..k) and arrayIdForm(0..k) into arrtempF and arrtempid so that the forms of
    ' one type sit side by side, types in the order they first appear. Each code keeps its form id.
    Public Sub ArrangeCodeform(ByVal k As Integer)
        Try
            Dim i, j, n As Integer
            ' Each entry is copied exactly once, so n ends equal to k and every slot of arrtempF
            ' is filled.
            Dim used(k) As Boolean
            ReDim arrtempF(k), arrtempid(k)
            n = -1
            For i = 0 To k
                If used(i) = False Then
                    For j = i To k
                        If used(j) = False And CDForm(j) = CDForm(i) Then
                            n = n + 1
                            arrtempF(n) = CDForm(j)
                            arrtempid(n) = arrayIdForm(j)
                            used(j) = True
                        End If
                    Next
                End If
            Next
        Catch ex As Exception
            Write_Error(Now & " DefineRecord;ArrangeCodeform() ; " & ex.Message)
        End Try
    End Sub
#End Region

#Region "Function ReceiveAmountCode"
    ' The A record's amount codes: the codes FindAmountCode marked for this payer's B records,
    ' in slot order, left-justified in 14. The slots are then cleared for the next payer.
    Public Function ReceiveAmountCode() As String
        temp = ""
        For i As Integer = 1 To 14
            temp = temp & FAmountCode(i)
            FAmountCode(i) = ""
        Next
        Return TEST_BLANK(temp, 14)
    End Function
#End Region

#Region "Sub Write_SC"
    ' Write Record Type C: the number of B records of payer counta and the totals of their
    ' amounts. Its B records follow the earlier payers' ones, from tempc on.
    Public Sub writeSC(ByVal counta As Integer)
        ' Sixteen running totals, one per payment amount field, summed over this payer's B
        ' records.
        Dim t(15) As Decimal
        Try
            prC(counta) = New PayerC()
            ' Uses the count Write_Record kept for this payer; zero leaves every total at 0.
            countc = numsb(counta)
            For J As Integer = tempc To tempc + countc - 1
                With prb(J)
                    ' Val reads the digits of each fixed-width amount field; text that does not
                    ' start with a number adds 0.
                    t(0) += Val(New String(.PaymentAmount1))
                    t(1) += Val(New String(.PaymentAmount2))
                    t(2) += Val(New String(.PaymentAmount3))
                    t(3) += Val(New String(.PaymentAmount4))
                    t(4) += Val(New String(.PaymentAmount5))
                    t(5) += Val(New String(.PaymentAmount6))
                    t(6) += Val(New String(.PaymentAmount7))
                    t(7) += Val(New String(.PaymentAmount8))
                    t(8) += Val(New String(.PaymentAmount9))
                    t(9) += Val(New String(.PaymentAmountA))
                    t(10) += Val(New String(.PaymentAmountB))
                    t(11) += Val(New String(.PaymentAmountC))
                    t(12) += Val(New String(.PaymentAmountD))
                    t(13) += Val(New String(.PaymentAmountE))
                    t(14) += Val(New String(.PaymentAmountF))
                    t(15) += Val(New String(.PaymentAmountG))
                End With
            Next
            ' Moves the start forward so the next payer's totals begin right after this payer's B
            ' records.
            tempc = tempc + countc
            With prC(counta)
                .RecordType = "C"
                ' Example: 3 B records give "00000003".
                .NumberOfPayees = StrDup(8 - Len(countc.ToString()), "0") & countc
                .Blank = StrDup(6, " ")
                ' Totals are in cents like the amounts, zero-filled to 18.
                .ControlTotal1 = StrDup(18 - Len(t(0).ToString()), "0") & t(0)
                .ControlTotal2 = StrDup(18 - Len(t(1).ToString()), "0") & t(1)
                .ControlTotal3 = StrDup(18 - Len(t(2).ToString()), "0") & t(2)
                .ControlTotal4 = StrDup(18 - Len(t(3).ToString()), "0") & t(3)
                .ControlTotal5 = StrDup(18 - Len(t(4).ToString()), "0") & t(4)
                .ControlTotal6 = StrDup(18 - Len(t(5).ToString()), "0") & t(5)
                .ControlTotal7 = StrDup(18 - Len(t(6).ToString()), "0") & t(6)
                .ControlTotal8 = StrDup(18 - Len(t(7).ToString()), "0") & t(7)
                .ControlTotal9 = StrDup(18 - Len(t(8).ToString()), "0") & t(8)
                .ControlTotalA = StrDup(18 - Len(t(9).ToString()), "0") & t(9)
                .ControlTotalB = StrDup(18 - Len(t(10).ToString()), "0") & t(10)
                .ControlTotalC = StrDup(18 - Len(t(11).ToString()), "0") & t(11)
                .ControlTotalD = StrDup(18 - Len(t(12).ToString()), "0") & t(12)
                .ControlTotalE = StrDup(18 - Len(t(13).ToString()), "0") & t(13)
                .ControlTotalF = StrDup(18 - Len(t(14).ToString()), "0") & t(14)
                .ControlTotalG = StrDup(18 - Len(t(15).ToString()), "0") & t(15)
                .Blank1 = StrDup(196, " ")
                ' Uses CRecorNumber as it stands; Write_Record has already advanced it for this C
                ' record.
                .RecordSequenceNumber = StrDup(8 - Len(CRecorNumber.ToString()), "0") & CRecorNumber
                .Blank2 = StrDup(241, " ")
                .Blank3 = StrDup(2, " ")
            End With
        Catch ex As Exception
            Write_Error(Now & " DefineRecord;Write_SC() ; " & ex.Message)
        End Try
    End Sub
#End Region

#Region "Sub Write_SF"
    ' Write Record Type F: the number of A records and the payee total of the T record.
    Public Sub writeSF()
        Try
            With prF
                .RecordType = "F"
                ' Writes counta plus one, zero-filled to 8; counta 3 gives "00000004".
                .NumberOfARecord = StrDup(8 - Len((counta + 1).ToString()), "0") & (counta + 1)
                .Zero = StrDup(21, "0")
                .Blank = StrDup(19, " ")
                ' Copied from the T record, so it holds whatever was stored there.
                .TotalNumberOfPayees = New String(prT.TotalNumberOfPayees)
                .Blank1 = StrDup(442, " ")
                .RecordSequenceNumber = StrDup(8 - Len(CRecorNumber.ToString()), "0") & CRecorNumber
                .Blank2 = StrDup(241, " ")
                .Blank3 = StrDup(2, " ")
            End With
        Catch ex As Exception
            Write_Error(Now & " DefineRecord;Write_SF() ; " & ex.Message)
        End Try
    End Sub
#End Region

End Module
