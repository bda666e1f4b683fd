' Writes a complete fixed-layout text file from data already held in module-level structures and
' arrays, by joining each structure's fields with CStr into one line per record. CONNECT_STRING
' creates or truncates the target file and writes the prT line first. Then, for each group index
' I, it writes a line from prA(I), that group's run of prb lines, and a line from prC(I). Each prb
' line is extended with a tail chosen by prA(I).typeofreturn. It ends with one line from prF.
' Every line after the first is passed to ObjFrm.savetextfile with the same path, and the shared
' counter countb is reset and advanced here.
Partial Module DefineRecord
    Public Sub CONNECT_STRING(ByVal FILENAME As String)
        Try
            Dim result As Object = 0
            Dim TRANSIMITTER_R As String
            Dim RECORD_PAYEE_A As String
            Dim RECORD_PAYEE_G As String
            Dim RECORD_PAYEE_B As String
            Dim RECORD_PAYEE_F As String
            Dim m_fsW As System.IO.FileStream
            Dim m_strmW As System.IO.StreamWriter
            Dim I As Integer
            Dim STOREE As String
            Dim J As Integer
            ' Fields are joined with no separator, and no padding or trimming is applied here.
            ' Each line's column layout therefore depends entirely on the values already stored in
            ' prT. A field shorter or longer than its slot shifts every later field on the line.
            With prT
                TRANSIMITTER_R = CStr(.RecordType) & CStr(.PaymentYear) & CStr(.PriorYearDataIndicator) & CStr(.TransmitterOfTIN) & CStr(.TransmitterControlCode) & CStr(.Blank) & CStr(.TestFileIndicator) & CStr(.ForeignEntityIndicator) & CStr(.TransmitterName) & CStr(.TransmitterNameC) & CStr(.CompanyName) & CStr(.CompanyNameC) & CStr(.CompanyMaillingAddress) & _
                CStr(.CompanyCity) & CStr(.CompanyState) & CStr(.CompanyZipcode) & CStr(.Blank1) & CStr(.TotalNumberOfPayees) & CStr(.ContactName) & CStr(.ContactPhone) & CStr(.ContactEmailAddress) & CStr(.Blank2) & CStr(.RecordSequenceNumber) & CStr(.Blank3) & CStr(.VendorIndicator) & CStr(.VendorName) & CStr(.VendorMailingAddress) & CStr(.VendorCity) & _
                 CStr(.VendorState) & CStr(.VendorZipCode) & CStr(.VendorContactName) & CStr(.VendorContactPhone) & CStr(.Blank6) & CStr(.VendorForeignEntityIndicator) & CStr(.Blank4) & CStr(.Blank5)
            End With

            ' Clearing the attributes first lets FileMode.Create below open a file that was left
            ' read-only, which would otherwise throw. The existence check avoids calling SetAttr
            ' on a missing path, which raises an error.
            If System.IO.File.Exists(FILENAME) Then
                SetAttr(FILENAME, vbNormal)
            End If
            ' FileMode.Create truncates an existing file, so earlier contents are discarded and
            ' the prT line is always the first line of the output.
            m_fsW = New System.IO.FileStream(FILENAME, System.IO.FileMode.Create, System.IO.FileAccess.Write)
            ' A StreamWriter made without an encoding argument writes UTF-8 without a byte order
            ' mark. Any non-ASCII character in a field therefore takes more than one byte and
            ' lengthens the line in bytes, though not in characters.
            m_strmW = New System.IO.StreamWriter(m_fsW)
            ' WriteLine ends the line with Environment.NewLine, which is a carriage return and
            ' line feed on Windows.
            m_strmW.WriteLine(TRANSIMITTER_R)
            ' Closing the writer flushes the prT line and also closes m_fsW. This releases this
            ' routine's handle on FILENAME before the same path is handed to ObjFrm.savetextfile
            ' for every later line.
            m_strmW.Close()
            ' countb is the running total of prb positions used so far. It must restart at zero on
            ' each call, because the J ranges below are derived from it.
            countb = 0
            ' The bound is inclusive, so counta + 1 groups are written, indexes 0 through counta.
            ' prA, numsb and prC must each hold an entry for every one of them.
            For I = 0 To counta
                With prA(I)
                    RECORD_PAYEE_A = CStr(.RecordType) & _
                    CStr(.PaymentYear) & _
                    CStr(.CombinedFederalStateFiler) & _
                    CStr(.Blank) & _
                    CStr(.PayerOfTIN) & _
                    CStr(.PayerNameControl) & _
                    CStr(.LastFilingIndicator) & _
                    CStr(.typeofreturn) & _
                    CStr(.AmountCodes) & _
                    CStr(.Blank1) & _
                    CStr(.ForeignEntityIndicator) & _
                    CStr(.FirstPayerNameLine) & _
                    CStr(.SecondPayerNameLine) & _
                    CStr(.TransferAgentIndicator) & _
                    CStr(.PayerShippingAddress) & _
                    CStr(.PayerCity) & _
                    CStr(.PayerState) & _
                    CStr(.PayerZipcode) & _
                    CStr(.PayerPhone) & _
                    CStr(.Blank3) & _
                    CStr(.RecordSequenceNumber) & _
                    CStr(.Blank4) & CStr(.Blank5)
                    ObjFrm.savetextfile(FILENAME, RECORD_PAYEE_A)
                End With
                ' Advancing countb before the inner loop makes J cover the next numsb(I) positions
                ' of prb, numbered from 1 and contiguous across groups. For example, with numsb(0)
                ' = 2 and numsb(1) = 3, group 0 uses J = 1 to 2 and group 1 uses J = 3 to 5, so
                ' prb(0) is never read. A group with numsb(I) = 0 gives a range from countb + 1 to
                ' countb, and no B lines are written for it.
                countb = numsb(I) + countb
                For J = countb - numsb(I) + 1 To countb
                    With prb(J)
                        ' This base part is built the same way for every return code; only the
                        ' text appended to G below differs.
                        RECORD_PAYEE_B = CStr(.RecordType) & _
                        CStr(.PaymentYear) & _
                        CStr(.CorrectedReturnIndicator) & _
                        CStr(.NameControl) & _
                        CStr(.TypeOfTIN) & _
                        CStr(.PayeeOfTIN) & _
                        CStr(.PayerOfAccountNumberForPayee) & _
                        CStr(.PayerOfOfficeCode) & _
                        CStr(.Blank) & _
                        CStr(.PaymentAmount1) & _
                        CStr(.PaymentAmount2) & _
                        CStr(.PaymentAmount3) & _
                        CStr(.PaymentAmount4) & _
                        CStr(.PaymentAmount5) & _
                        CStr(.PaymentAmount6) & _
                        CStr(.PaymentAmount7) & _
                        CStr(.PaymentAmount8) & _
                        CStr(.PaymentAmount9) & _
                        CStr(.PaymentAmountA) & _
                        CStr(.PaymentAmountB) & _
                        CStr(.PaymentAmountC) & _
                        CStr(.PaymentAmountD) & _
                        CStr(.PaymentAmountE) & _
                        CStr(.PaymentAmountF) & _
                        CStr(.PaymentAmountG) & _
                        CStr(.ForeignCountryIndicator) & _
                        CStr(.FirstPayeeNameLine) & _
                        CStr(.SecondPayeeNameLine) & _
                        CStr(.Blank1) & _
                        CStr(.PayeeMailingAddress) & _
                        CStr(.Blank2) & _
                        CStr(.PayeeCity) & _
                        CStr(.PayeeState) & _
                        CStr(.PayeeZipCode) & _
                        CStr(.Blank3) & _
                        CStr(.RecordSequenceNumber) & _
                        CStr(.Blank4)
                    End With

                    ' G starts as the base line and is extended in place. If the trimmed code
                    ' matches none of the Case labels, G is written as the base line alone, with
                    ' no type-specific tail.
                    Dim G As String = RECORD_PAYEE_B
                    STOREE = CStr(prA(I).typeofreturn)
                    Select Case Trim(STOREE)
                        Case "3"
                            ' Each tail array is indexed by the same J as prb. The data for a B
                            ' line must therefore sit at that same position in the array that
                            ' matches its group's code. Positions belonging to groups with other
                            ' codes are not read from that array.
                            With prb1(J)
                                G = G & CStr(.Blank) & CStr(.SpecialDataEntries) & CStr(.Blank1) & CStr(.Blank2)
                            End With
                        Case "2"
                            With prb2(J)
                                G = G & CStr(.Blank) & CStr(.OriginationFees) & CStr(.Blank1) & CStr(.SpecialDataEntries) & CStr(.Blank2) & CStr(.Blank3)
                            End With
                        Case "8"
                            With prb3(J)
                                G = G & CStr(.Blank) & CStr(.HalfTimeStudentIndicator) & CStr(.GraduateStudentIndicator) & _
                                CStr(.AcademicPeriodIndicator) & CStr(.MethodofamountIndicator) & CStr(.Blank1) & _
                                CStr(.SpecialDataEntries) & CStr(.Blank2) & CStr(.Blank3)
                            End With
                        Case "4"
                            With prb4(J)
                                G = G & CStr(.Blank) & CStr(.PersonalLiabilityIndicator) & CStr(.DateOfLender) & _
                                CStr(.DescriptionOfProperty) & CStr(.Blank1) & CStr(.SpecialDataEntries) & CStr(.Blank2) & _
                                CStr(.Blank3)
                            End With
                        Case "B"
                            With prb5(J)
                                G = G & CStr(.SecondTINNotice) & CStr(.Blank) & CStr(.GrossProceedsIndicator) & CStr(.DateOfSaleOrExchange) & _
                                CStr(.CUSIPNumber) & CStr(.Description) & CStr(.NumberOfShareExchanged) & CStr(.ClassOfStockExchanged) & CStr(.RecipientIndicator) & _
                                CStr(.Blank1) & CStr(.SpecialDataEntries) & CStr(.StateIncomeTaxWithheld) & CStr(.LocalIncomeTaxWithheld) & CStr(.Blank2) & CStr(.Blank3)
                            End With
                        Case "5"
                            With prb6(J)
                                G = G & CStr(.Blank) & CStr(.BankruptcyIndicator) & CStr(.DateCanceled) & CStr(.DebtDescription) & CStr(.PersonalLiabilityIndicator) & CStr(.Blank1) & CStr(.SpecialDataEntries) & CStr(.Blank2) & CStr(.Blank3)
                            End With
                        Case "P"
                            With prb7(J)
                                G = G & CStr(.Blank) & CStr(.DateOfSaleOrExchange) & CStr(.Blank1) & CStr(.NumberOfSharesExchanged) & CStr(.ClassesOfStockExchanged) & CStr(.Blank3) & CStr(.SpecialDataEntries) & CStr(.Blank4) & CStr(.Blank5)
                            End With
                        Case "1"
                            With prb8(J)
                                G = G & CStr(.SecondTINNotice) & CStr(.Blank) & CStr(.ForeignCountry) & CStr(.Blank1) & CStr(.SpecialDataEntries) & CStr(.StateIncomeTaxWithheld) & CStr(.LocalIncomeTaxWithheld) & CStr(.CombinedFederal) & CStr(.Blank2)
                            End With
                        Case "F"
                            With prb9(J)
                                G = G & CStr(.Blank) & CStr(.TradeOrBusinessIndicator) & CStr(.TaxYearOfRefund) & CStr(.Blank1) & CStr(.SpecialDataEntries) & CStr(.StateIncomeTaxWithheld) & CStr(.LocalIncomeTaxWithheld) & CStr(.CombinedFederal) & CStr(.Blank2)
                            End With
                        Case "J"
                            With prb10(J)
                                G = G & CStr(.Blank) & CStr(.NumberOfMonthsEligible) & CStr(.Blank1) & CStr(.SpecialDataEntries) & CStr(.Blank2) & CStr(.Blank3)
                            End With
                        Case "6"
                            With prb11(J)
                                G = G & CStr(.SecondTINNotice) & CStr(.Blank) & CStr(.ForeignCountry) & CStr(.CUSIPNumber) & CStr(.Blank1) & CStr(.SpecialDataEntries) & CStr(.StateIncomeTaxWithheld) & CStr(.LocalIncomeTaxWithheld) & CStr(.CombinedFederal) & CStr(.Blank2)
                            End With
                        Case "T"
                            With prb12(J)
                                G = G & CStr(.Blank) & CStr(.TypeOfPaymentIndicator) & CStr(.SocialSecurityNumberOfInsured) & CStr(.NameOfInsured) & CStr(.AddressOfInsured) & CStr(.CityOfInsured) & CStr(.StateOfInsured) & CStr(.ZipCodeOfInsured) & _
                                 CStr(.StatusOfIllnessIndicator) & CStr(.DateCertified) & CStr(.QualifiedContractIndicator) & CStr(.Blank1) & _
                                  CStr(.StateIncomeTaxWithheld) & CStr(.LocalIncomeTaxWithheld) & CStr(.Blank2) & _
                                   CStr(.Blank3)
                            End With
                        Case "A"
                            With prb13(J)
                                G = G & CStr(.SecondTINNotice) & CStr(.Blank) & CStr(.DirectSalesIndicator) & CStr(.Blank1) & CStr(.SpecialDataEntries) & CStr(.StateIncomeTaxWithheld) & CStr(.LocalIncomeTaxWithheld) & CStr(.CombinedFederal) & CStr(.Blank2)
                            End With
                        Case "D"
                            With prb14(J)
                                G = G & CStr(.SecondTIN) & CStr(.Blank) & CStr(.Description) & CStr(.Blank1) & CStr(.SpecialDataEntries) & CStr(.StateIncomeTaxWithheld) & CStr(.LocalIncomeTaxWithheld) & CStr(.CombinedFederal) & CStr(.Blank2)
                            End With
                        Case "7"
                            With prb15(J)
                                G = G & CStr(.SecondTINNotice) & CStr(.Blank) & CStr(.SpecialDataEntries) & CStr(.StateIncomeTaxWithheld) & CStr(.LocalIncomeTaxWithheld) & CStr(.CombinedFederal) & CStr(.Blank1)
                            End With
                        Case "Q"
                            With prb16(J)
                                G = G & CStr(.Blank) & CStr(.TrusteeToTrustee) & CStr(.TypeOfTuitionPayment) & CStr(.DesignatedBeneficiary) & CStr(.Blank1) & CStr(.SpecialDataEntries) & CStr(.Blank2) & CStr(.Blank3)
                            End With
                        Case "9"
                            With prb17(J)
                                G = G & CStr(.Blank) & CStr(.DistributionCode) & CStr(.TaxableAmount) & CStr(.Indicator) & _
                                 CStr(.TotalDistributionIndicator) & _
                                   CStr(.PercentageOfTotal) & CStr(.DateofRothcontribution) & CStr(.Blank1) & CStr(.SpecialDataEntries) & CStr(.StateIncomeTaxWithheld) & CStr(.LocalIncomeTaxWithheld) & CStr(.CombinedFederal) & CStr(.Blank2)
                            End With
                        Case "S"
                            With prb18(J)
                                G = G & CStr(.Blank) & CStr(.PropertyOrServicesIndicator) & CStr(.DateOfClosing) & CStr(.AddressOrLegalDescription) & _
                                 CStr(.Blank1) & _
                                 CStr(.SpecialDataEntries) & _
                                   CStr(.StateIncomeTaxWithheld) & _
                                   CStr(.LocalIncomeTaxWithheld) & CStr(.Blank2) & CStr(.Blank3)
                            End With
                        Case "M"
                            With prb19(J)
                                G = G & CStr(.Blank) & CStr(.DistributionCode) & CStr(.Blank1) & CStr(.MSA) & CStr(.HSA) & CStr(.ArcherMSAIndicator) & _
                                CStr(.Blank2) & CStr(.SpecialDataEntries) & CStr(.StateIncomeTaxWithheld) & _
                                 CStr(.LocalIncomeTaxWithheld) & CStr(.Blank3) & CStr(.Blank4)

                            End With
                        Case "N"
                            With prb20(J)
                                G = G & CStr(.Blank) & CStr(.DateOptionGranted) & CStr(.DatedOptionExercised) & _
                                CStr(.NumberOfSharesTransferred) & CStr(.Blank1) & CStr(.IfOtherThanTransferorInformation) & CStr(.Blank2) & _
                                CStr(.SpecialDataEntryField) & CStr(.Blank3) & CStr(.Blank4)
                            End With
                        Case "Z"
                            With prb21(J)
                                G = G & CStr(.Blank) & CStr(.DateOptionGrantedToTransferor) & CStr(.DateOptionExercisedbyTransferor) & CStr(.NumberOfSharesTransferred) & _
                                 CStr(.DateLegalTitleTransferredbyTranferor) & CStr(.Blank1) & _
                                 CStr(.SpecialDataEntryField) & CStr(.Blank2) & CStr(.Blank3)
                            End With
                        Case "L"
                            With prb22(J)
                                G = G & CStr(.Blank) & CStr(.IRA) & CStr(.SEP) & CStr(.SIMPLE) & CStr(.ROTHIRA) & CStr(.RMDIndicator) & CStr(.YearofPostponedContribution) & _
                                 CStr(.PostponedContribution) & CStr(.RepaymentCode) & CStr(.Blank1) & CStr(.RMDDate) & _
                                  CStr(.Blank2) & CStr(.SpecialDataEntries) & CStr(.Blank3) & CStr(.CombinedFederal) & CStr(.Blank4)
                            End With
                        Case "V"
                            With prb23(J)
                                G = G & CStr(.Blank) & CStr(.SpecialDataEntries) & CStr(.Blank1) & CStr(.Blank2)
                            End With
                        Case "K"
                            ' Code K reads prb25 and code U below reads prb24, so the array
                            ' numbers follow the Case order only in part. Adding a code needs its
                            ' own Case and its own array, filled at the matching J positions.
                            With prb25(J)
                                G = G & CStr(.Blank) & CStr(.MSA) & CStr(.HSAIndicator) & CStr(.ArcherMSA) & CStr(.Blank1) & CStr(.SpecialDataEntries) & CStr(.Blank2) & CStr(.Blank3)
                            End With
                        Case "W"
                            With prb26(J)
                                G = G & CStr(.Blank) & CStr(.TypeOfWagerCode) & _
                                 CStr(.DateWon) & CStr(.Transaction) & CStr(.Race) & CStr(.Cashier) & CStr(.Window) & CStr(.FirstID) & CStr(.SecondID) & _
                                  CStr(.Blank1) & CStr(.SpecialDataEntries) & CStr(.StateIncomeTaxWithheld) & CStr(.LocalIncomeTaxWithheld) & CStr(.Blank2) & CStr(.Blank3)
                            End With
                        Case "X"
                            With prb27(J)
                                G = G & CStr(.Blank) & CStr(.TransactionIndicator) & CStr(.TransferAfterImprovementsIndicator) & CStr(.TransferBelowFairMarketValueIndicator) _
                                & CStr(.MakeModelYear) & CStr(.VehicleOrOtherIdentificationNumber) & CStr(.VehicleDescription) & CStr(.DateOfContribution) & CStr(.DoneeIndicator) & CStr(.IntangibleReligiousBenefitIdicator) & CStr(.Deduction) & _
                                 CStr(.SpecialDataEntries) & CStr(.DateOfSale) & CStr(.GoodsAndServices) & CStr(.Blank2) & _
                                   CStr(.Blank3)
                            End With
                        Case "U"
                            With prb24(J)
                                G = G & CStr(.Blank) & CStr(.YearofFirstPayment) & CStr(.YearofSecondPayment) & CStr(.YearofThirdPayment) & CStr(.YearofFourthPayment) & CStr(.YearofFifthPayment) & CStr(.Blank1) & CStr(.SpecialDataEntries) & CStr(.Blank2) & CStr(.Blank3)
                            End With
                        ' BT is the only two-character code. It matches because the whole trimmed
                        ' typeofreturn string is compared, not just its first character.
                        Case "BT"
                            With prb28(J)
                                G = G & CStr(.Blank) & CStr(.IssuerIndicator) & CStr(.BondIssueDate) & CStr(.MaturityDate) & CStr(.CUSIPNumber) & CStr(.Blank1) & _
                                 CStr(.BondCode) & CStr(.BondIssuerIdentificationNumber) & CStr(.BondIssuerName) & CStr(.Blank2) & CStr(.SpecialDataEntries) & _
                                   CStr(.Blank3) & CStr(.Blank4)
                            End With
                    End Select

                    ObjFrm.savetextfile(FILENAME, G)
                Next
                With prC(I)
                    ' NumberOfPayees and the control totals are copied as stored. Nothing here
                    ' counts the B lines actually written or sums their amounts, so those values
                    ' must already agree with the prb data before the call.
                    RECORD_PAYEE_G = CStr(.RecordType) & _
                    CStr(.NumberOfPayees) & _
                    CStr(.Blank) & _
                    CStr(.ControlTotal1) & _
                    CStr(.ControlTotal2) & _
                    CStr(.ControlTotal3) & _
                    CStr(.ControlTotal4) & _
                    CStr(.ControlTotal5) & _
                    CStr(.ControlTotal6) & _
                    CStr(.ControlTotal7) & _
                    CStr(.ControlTotal8) & _
                    CStr(.ControlTotal9) & _
                    CStr(.ControlTotalA) & _
                    CStr(.ControlTotalB) & _
                    CStr(.ControlTotalC) & _
                    CStr(.ControlTotalD) & _
                    CStr(.ControlTotalE) & _
                    CStr(.ControlTotalF) & _
                    CStr(.ControlTotalG) & _
                    CStr(.Blank1) & _
                    CStr(.RecordSequenceNumber) & _
                    CStr(.Blank2) & _
                    CStr(.Blank3)
                    ObjFrm.savetextfile(FILENAME, RECORD_PAYEE_G)
                End With
            Next
            ' The prF line is written once, after the loop over all groups, so it is the last line
            ' whenever the routine finishes without an exception.
            With prF
                ' Like the C line, NumberOfARecord and TotalNumberOfPayees are taken from prF as
                ' they are. They are not checked against the counta + 1 groups or the B lines
                ' written above.
                RECORD_PAYEE_F = CStr(.RecordType) & _
                CStr(.NumberOfARecord) & _
                CStr(.Zero) & _
                CStr(.Blank) & _
                CStr(.TotalNumberOfPayees) & _
                CStr(.Blank1) & _
                CStr(.RecordSequenceNumber) & _
                CStr(.Blank2) & _
                CStr(.Blank3)
                ObjFrm.savetextfile(FILENAME, RECORD_PAYEE_F)
            End With
        Catch ex As Exception
            ' Any exception stops the build and leaves in the file whatever lines were already
            ' written. The error is logged with a timestamp and then rethrown, so the caller
            ' learns that the file is incomplete.
            ObjFrm.Write_Error(Now & " DefineRecord;CONNECT_STRING() ; " & ex.Message)
            Throw
        End Try
    End Sub
End Module
