''' <summary>
''' Builds the fixed-width second segment of a payee B record for many information-return form
''' types, turning one row of entry data into blank-padded text fields, zero-filled amounts and
''' one-character indicator codes. The single routine branches on the form name, creates a new
''' record object at the given index of that form's array, and fills it from named columns of the
''' row, through the fitting helpers on ObjFrm, and, for 1099G, from the payment year typed on
''' FormTransmitter. In each branch that sets a special-entries field, the widths assigned before it
''' add up to 119, and the whole segment comes to 207 characters when every helper returns the width
''' it is asked for. Some branches write a cleaned share count back into the row, so the data set
''' itself changes as a side effect.
''' </summary>
Module DefineRecord
    ''' <summary>
    ''' Fills the second segment of one payee B record for the form type in formName. The new object
    ''' goes into slot numsb of that form's prb array. Only the first row of the first table in rs
    ''' is read. An empty table or a numsb outside an array's bounds throws, and the Catch at the
    ''' end logs it and rethrows it to the caller.
    ''' </summary>
    Private Sub writeSBsecond(ByVal numsb As Integer, ByVal formName As String, ByVal rs As DataSet)
        ' Scratch text shared by the 1099A, 1099C, 1099OID and 1099S branches; it holds a
        ' description after its line breaks are replaced, so its length can be checked before the
        ' 39-character cut.
        Dim stemp1 As String
        Try
            ' A form name that matches no Case creates nothing, leaves every array as it was and
            ' raises no error, so the caller gets no sign that the name was not handled. In each
            ' Case the widths assigned before SpecialDataEntries (or SpecialDataEntryField) add to
            ' 119. Changing one field's width therefore needs an equal change in a blank run of
            ' the same branch, or every later column moves.
            Select Case formName
                Case "1098"
                    ' In each branch the new object goes into the slot before any column is read,
                    ' so a throw part way through leaves a partly filled object in the slot, and
                    ' whatever the slot held before is already replaced.
                    prb1(numsb) = New PayeeB1
                    With prb1(numsb)
                        ' 1098 reads nothing from the row: its segment is blanks only, 119 + 60 +
                        ' 26 + 2 = 207 characters, the same total the other branches reach.
                        .Blank = StrDup(119, " ")
                        .SpecialDataEntries = StrDup(60, " ")
                        .Blank1 = StrDup(26, " ")
                        .Blank2 = StrDup(2, " ")
                    End With

                Case "1098E"
                    prb2(numsb) = New PayeeB2
                    With prb2(numsb)
                        ' 1098E widths: 3 + 1 + 115 + 60 + 26 + 2 = 207.
                        .Blank = StrDup(3, " ")
                        'Check the origination fee or capitalized interest
                        If (rs.Tables(0).Rows(0)("OriginationFeesAndOrCapitalizedInterest").ToString <> "") Then
                            .OriginationFees = "1"
                        Else
                            .OriginationFees = " "
                        End If

                        .Blank1 = StrDup(115, " ")
                        .SpecialDataEntries = StrDup(60, " ")
                        .Blank2 = StrDup(26, " ")
                        .Blank3 = StrDup(2, " ")
                    End With

                Case "1098T"
                    ' 1098T widths: 3 + four 1-character indicators + 112 + 60 + 26 + 2 = 207.
                    prb3(numsb) = New PayeeB3
                    With prb3(numsb)
                        .Blank = StrDup(3, " ")
                        'Check the Half-time student
                        If (rs.Tables(0).Rows(0)("CheckIfAtLeast").ToString.Trim <> "") Then
                            .HalfTimeStudentIndicator = "1"
                        Else
                            .HalfTimeStudentIndicator = " "
                        End If

                        'Graduate Student
                        If (rs.Tables(0).Rows(0)("GraduateStudent").ToString.Trim <> "") Then
                            .GraduateStudentIndicator = "1"

                        Else
                            .GraduateStudentIndicator = " "
                        End If
                        'Check the box
                        If (rs.Tables(0).Rows(0)("CheckThisBox").ToString.Trim <> "") Then
                            .AcademicPeriodIndicator = "1"
                        Else
                            .AcademicPeriodIndicator = " "
                        End If
                        'checkif
                        If (rs.Tables(0).Rows(0)("Checkif").ToString.Trim <> "") Then
                            .MethodofamountIndicator = "1"

                        Else
                            .MethodofamountIndicator = " "
                        End If

                        .Blank1 = StrDup(112, " ")
                        .SpecialDataEntries = StrDup(60, " ")
                        .Blank2 = StrDup(26, " ")
                        .Blank3 = StrDup(2, " ")
                    End With

                Case "1098C"
                    prb27(numsb) = New PayeeB27
                    With prb27(numsb)
                        ' 1098C widths: 2 + 3 indicators + 39 + 25 + 39 + 8 + 3 indicators = 119,
                        ' then 60, then the 8-character sale date and 16-character goods text,
                        ' then 2 + 2, for 207.
                        .Blank = StrDup(2, " ")
                        'Transaction Indicator
                        If (rs.Tables(0).Rows(0)("DoneeCertifies").ToString = "X") Then
                            .TransactionIndicator = "1"
                        Else
                            .TransactionIndicator = " "
                        End If
                        'Indicator
                        If (rs.Tables(0).Rows(0)("DoneeCertifies3").ToString = "X") Then
                            .TransferAfterImprovementsIndicator = "1"
                        Else
                            .TransferAfterImprovementsIndicator = " "
                        End If
                        'Checkbox
                        If (rs.Tables(0).Rows(0)("DoneeCertifies1").ToString = "X") Then
                            .TransferBelowFairMarketValueIndicator = "1"

                        Else
                            .TransferBelowFairMarketValueIndicator = " "
                        End If

                        ' Make, model and year are fitted to 39 and the identification number to
                        ' 25.
                        .MakeModelYear = ObjFrm.TEST_BLANK(rs.Tables(0).Rows(0)("MakeModelAndYearVehicle").ToString, 39)
                        .VehicleOrOtherIdentificationNumber = ObjFrm.TEST_BLANK(rs.Tables(0).Rows(0)("VehicleOtherIdentificationNumber").ToString, 25)
                        ' CRLF pairs in the multi-line entry become sReplace before fitting to 39;
                        ' a lone carriage return or line feed is not replaced.
                        .VehicleDescription = ObjFrm.TEST_BLANK(Replace(rs.Tables(0).Rows(0)("DoneeCertifies2").ToString, vbCrLf, sReplace), 39)
                        ' The three parts are joined and padded to 8 characters, so an empty part
                        ' gives blanks and the later columns stay in place.
                        .DateOfContribution = ObjFrm.TEST_BLANK(rs.Tables(0).Rows(0)("YYYY").ToString + rs.Tables(0).Rows(0)("MM").ToString + rs.Tables(0).Rows(0)("DD").ToString, 8)
                        'Donee Indicator
                        If (rs.Tables(0).Rows(0)("Yes").ToString = "X") Then
                            .DoneeIndicator = "1"
                        Else
                            ' No is reached only when Yes is not "X", and then gives "2".
                            If (rs.Tables(0).Rows(0)("No").ToString = "X") Then
                                .DoneeIndicator = "2"
                            Else
                                .DoneeIndicator = " "
                            End If
                        End If
                        'Checkbox
                        If (rs.Tables(0).Rows(0)("IfCheck").ToString = "X") Then
                            ' Exact "X" only, as with the other 1098C boxes.
                            .IntangibleReligiousBenefitIdicator = "1"

                        Else
                            .IntangibleReligiousBenefitIdicator = " "
                        End If
                        'Cap
                        If (rs.Tables(0).Rows(0)("UnderTheLaw").ToString = "X") Then
                            .Deduction = "1"

                        Else
                            .Deduction = " "
                        End If
                        .SpecialDataEntries = StrDup(60, " ")
                        ' This date follows the same padded 4 + 2 + 2 rule, using the S-suffixed columns.
                        .DateOfSale = ObjFrm.TEST_BLANK(rs.Tables(0).Rows(0)("YYYYS").ToString + rs.Tables(0).Rows(0)("MMS").ToString + rs.Tables(0).Rows(0)("DDS").ToString, 8)

                        ' The goods text is fitted to 16 with TEST_Right_BLANK, the helper the
                        ' 1099B and 1099INT CUSIP fields also use.
                        .GoodsAndServices = ObjFrm.TEST_Right_BLANK(rs.Tables(0).Rows(0)("DescribeTheGoodAndServices").ToString, 16)
                        .Blank2 = StrDup(2, " ")
                        .Blank3 = StrDup(2, " ")
                    End With

                Case "1099A"
                    ' 1099A widths: 3 + 1 + 8 + 39 + 68 + 60 + 26 + 2 = 207.
                    prb4(numsb) = New PayeeB4
                    With prb4(numsb)
                        .Blank = StrDup(3, " ")
                        ' Starting blank means the indicator stays blank when neither liability
                        ' column has text.
                        .PersonalLiabilityIndicator = " "
                        If (rs.Tables(0).Rows(0)("WasBorrowerPersonallyLiableforRepaymentOfTheDebt").ToString <> "") Then
                            .PersonalLiabilityIndicator = "1"

                        Else
                            ' This branch writes the blank the indicator already holds, so a
                            ' filled second column gives the same blank as an empty pair; only the
                            ' first column can produce "1".
                            If (rs.Tables(0).Rows(0)("WasBorrowerPersonallyLiableforRepaymentOfTheDebt1").ToString <> "") Then
                                .PersonalLiabilityIndicator = " "
                            End If
                        End If

                        ' The joined year, month and day go into an 8-character field; a
                        ' four-digit year and two-digit month and day fill it exactly.
                        .DateOfLender = ObjFrm.TEST_BLANK(rs.Tables(0).Rows(0)("YYYY").ToString + rs.Tables(0).Rows(0)("MM").ToString + rs.Tables(0).Rows(0)("DD").ToString, 8)
                        ' Only CRLF pairs become a space; a lone carriage return or line feed
                        ' stays in the text.
                        stemp1 = Replace(rs.Tables(0).Rows(0)("DescriptionOfProperty").ToString, vbCrLf, " ")
                        ' Text of 39 characters or fewer goes through TEST_BLANK at 39; longer
                        ' text is cut, so a 50-character description keeps its first 39 characters
                        ' and loses the last 11.
                        If Len(stemp1) <= 39 Then
                            .DescriptionOfProperty = ObjFrm.TEST_BLANK(stemp1, 39)
                        Else
                            .DescriptionOfProperty = Microsoft.VisualBasic.Left(stemp1, 39)
                        End If
                        .Blank1 = StrDup(68, " ")
                        .SpecialDataEntries = StrDup(60, " ")
                        .Blank2 = StrDup(26, " ")
                        .Blank3 = StrDup(2, " ")
                    End With

                Case "1099B"

                    ' 1099B widths: 1 + 2 + 1 + 8 + 13 + 39 + 8 + 10 + 1 + 36 = 119, then 60 + 12
                    ' + 12 + 2 + 2, for 207.
                    prb5(numsb) = New PayeeB5
                    With prb5(numsb)
                        'second TIN Notice
                        If (rs.Tables(0).Rows(0)("TinNot").ToString <> "") Then
                            .SecondTINNotice = "2"
                        Else
                            .SecondTINNotice = " "
                        End If
                        'BLANK
                        .Blank = StrDup(2, " ")
                        'Indicator
                        If (rs.Tables(0).Rows(0)("GrossProceeds").ToString <> "") Then
                            .GrossProceedsIndicator = "1"

                        Else
                            If (rs.Tables(0).Rows(0)("GrossProceedsLess").ToString <> "") Then
                                .GrossProceedsIndicator = "2"
                            Else
                                .GrossProceedsIndicator = " "
                            End If
                        End If
                        'date of sale
                        .DateOfSaleOrExchange = ObjFrm.TEST_BLANK(rs.Tables(0).Rows(0)("YYYY") & rs.Tables(0).Rows(0)("MM").ToString & rs.Tables(0).Rows(0)("DD").ToString, 8)
                        'cusipno
                        .CUSIPNumber = ObjFrm.TEST_Right_BLANK(rs.Tables(0).Rows(0)("CusipNo").ToString, 13)

                        ' The description is 39 blanks for 1099B; no column is read for it.
                        .Description = StrDup(39, " ")
                        'number of shares
                        rs.Tables(0).Rows(0)("NoOfSharesExchanged") = Microsoft.VisualBasic.Left(rs.Tables(0).Rows(0)("NoOfSharesExchanged").ToString, InStr(rs.Tables(0).Rows(0)("NoOfSharesExchanged").ToString & ".", ".") - 1)
                        ' Pads the whole-number text with leading zeros to 8: "125" gives
                        ' "00000125" and an empty value gives "00000000". A count longer than 8
                        ' characters makes the StrDup count negative, which raises
                        ' ArgumentException and ends in the Catch.
                        .NumberOfShareExchanged = StrDup(8 - Microsoft.VisualBasic.Len(rs.Tables(0).Rows(0)("NoOfSharesExchanged").ToString), "0") + rs.Tables(0).Rows(0)("NoOfSharesExchanged").ToString
                        'classes of stock
                        .ClassOfStockExchanged = ObjFrm.TEST_BLANK(rs.Tables(0).Rows(0)("ClassesOfStockExchanged").ToString, 10)

                        ' The recipient indicator is always blank for 1099B.
                        .RecipientIndicator = " "
                        .Blank1 = StrDup(36, " ")
                        .SpecialDataEntries = StrDup(60, " ")
                        ' State and local tax are zero-filled, 12 zeros each, rather than blank.
                        .StateIncomeTaxWithheld = StrDup(12, "0")
                        .LocalIncomeTaxWithheld = StrDup(12, "0")
                        .Blank2 = StrDup(2, " ")
                        .Blank3 = StrDup(2, " ")
                    End With

                Case "1099C"

                    ' 1099C widths: 3 + 1 + 8 + 39 + 1 + 67 + 60 + 26 + 2 = 207.
                    prb6(numsb) = New PayeeB6
                    With prb6(numsb)
                        .Blank = StrDup(3, " ")
                        ' Any non-empty bankruptcy column gives "1"; the value is not trimmed.
                        If (rs.Tables(0).Rows(0)("CheckForBankruptcy").ToString <> "") Then
                            .BankruptcyIndicator = "1"
                        Else
                            .BankruptcyIndicator = " "
                        End If

                        ' Same padded 4 + 2 + 2 date rule as the other forms.
                        .DateCanceled = ObjFrm.TEST_BLANK(rs.Tables(0).Rows(0)("YYYY").ToString & rs.Tables(0).Rows(0)("MM") & rs.Tables(0).Rows(0)("DD").ToString, 8)
                        ' Same 39-character rule as the 1099A property description: fitted when
                        ' short, cut to the first 39 characters when longer.
                        stemp1 = Replace(rs.Tables(0).Rows(0)("DebtDescription").ToString, vbCrLf, " ")
                        If Len(stemp1) <= 39 Then
                            .DebtDescription = ObjFrm.TEST_BLANK(stemp1, 39)
                        Else
                            .DebtDescription = Microsoft.VisualBasic.Left(stemp1, 39)
                        End If

                        ' Starts blank; Yes equal to "X" gives "1". The No branch writes the blank
                        ' the indicator already holds, so "X" in No and two empty boxes give the
                        ' same result.
                        .PersonalLiabilityIndicator = " "
                        If rs.Tables(0).Rows(0)("Yes").ToString = "X" Then
                            .PersonalLiabilityIndicator = "1"

                        Else
                            If (rs.Tables(0).Rows(0)("No").ToString = "X") Then
                                .PersonalLiabilityIndicator = " "
                            End If
                        End If

                        .Blank1 = StrDup(67, " ")
                        .SpecialDataEntries = StrDup(60, " ")
                        .Blank2 = StrDup(26, " ")
                        .Blank3 = StrDup(2, " ")
                    End With

                Case "1099CAP"

                    ' 1099CAP widths: 4 + 8 + 52 + 8 + 10 + 37 + 60 + 26 + 2 = 207.
                    prb7(numsb) = New PayeeB7
                    With prb7(numsb)
                        .Blank = StrDup(4, " ")

                        .DateOfSaleOrExchange = ObjFrm.TEST_BLANK(rs.Tables(0).Rows(0)("YYYY").ToString + rs.Tables(0).Rows(0)("MM").ToString + rs.Tables(0).Rows(0)("DD").ToString, 8)
                        .Blank1 = StrDup(52, " ")
                        'SHARE
                        rs.Tables(0).Rows(0)("NoOfSharesExchanged") = Microsoft.VisualBasic.Left(rs.Tables(0).Rows(0)("NoOfSharesExchanged").ToString, InStr(rs.Tables(0).Rows(0)("NoOfSharesExchanged").ToString & ".", ".") - 1)
                        ' Same zero fill to 8 characters; more than 8 characters makes StrDup
                        ' throw into the Catch.
                        .NumberOfSharesExchanged = StrDup(8 - Microsoft.VisualBasic.Len(rs.Tables(0).Rows(0)("NoOfSharesExchanged").ToString), "0") + rs.Tables(0).Rows(0)("NoOfSharesExchanged").ToString
                        'class
                        .ClassesOfStockExchanged = ObjFrm.TEST_BLANK(rs.Tables(0).Rows(0)("ClassesOfStockExchanged").ToString, 10)

                        .Blank3 = StrDup(37, " ")
                        .SpecialDataEntries = StrDup(60, " ")
                        .Blank4 = StrDup(26, " ")
                        .Blank5 = StrDup(2, " ")
                    End With

                Case "1099DIV"

                    ' 1099DIV widths: 1 + 2 + 40 + 76 + 60 + 12 + 12 + 2 + 2 = 207.
                    prb8(numsb) = New PayeeB8
                    With prb8(numsb)
                        ' Unlike 1099B and 1099INT, TinNot is trimmed here, so a value of spaces
                        ' alone leaves the notice blank.
                        If (rs.Tables(0).Rows(0)("TinNot").ToString.Trim <> "") Then
                            .SecondTINNotice = "2"
                        Else
                            .SecondTINNotice = " "
                        End If

                        .Blank = StrDup(2, " ")
                        ' The foreign country or possession is fitted to 40.
                        .ForeignCountry = ObjFrm.TEST_BLANK(rs.Tables(0).Rows(0)("ForeignCountryOrUSPossession").ToString, 40)
                        .Blank1 = StrDup(76, " ")
                        .SpecialDataEntries = StrDup(60, " ")
                        .StateIncomeTaxWithheld = StrDup(12, "0")
                        .LocalIncomeTaxWithheld = StrDup(12, "0")
                        .CombinedFederal = StrDup(2, " ")
                        .Blank2 = StrDup(2, " ")
                    End With

                Case "1099G"

                    ' 1099G widths: 3 + 1 + the year + 111 + 60 + 12 + 12 + 2 + 2, which is 203
                    ' plus the year, so the segment reaches 207 only when the year text has
                    ' exactly 4 characters.
                    prb9(numsb) = New PayeeB9
                    With prb9(numsb)
                        .Blank = StrDup(3, " ")
                        ' Any non-empty trade-or-business column gives "1".
                        If (rs.Tables(0).Rows(0)("TradeOrBusinessIncome").ToString <> "") Then
                            .TradeOrBusinessIndicator = "1"
                        Else
                            .TradeOrBusinessIndicator = " "
                        End If

                        ' The refund year comes from the PaymentYear control of FormTransmitter,
                        ' not from rs, and goes through no fitting helper, so its text is used as
                        ' typed and that form must hold the year when this runs.
                        .TaxYearOfRefund = FormTransmitter.PaymentYear.Text

                        .Blank1 = StrDup(111, " ")
                        .SpecialDataEntries = StrDup(60, " ")
                        ' The refund, credit or offset amount from the row goes into the state
                        ' field through TEST_ZERO at width 12; the local field stays 12 zeros.
                        .StateIncomeTaxWithheld = ObjFrm.TEST_ZERO(rs.Tables(0).Rows(0)("StateOrLocalIncomeTaxRefundsCreditsOrOffsets").ToString, 12)
                        .LocalIncomeTaxWithheld = StrDup(12, "0")
                        .CombinedFederal = StrDup(2, " ")
                        .Blank2 = StrDup(2, " ")
                    End With

                Case "1099H"

                    ' 1099H widths: 3 + 2 + 114 + 60 + 26 + 2 = 207.
                    prb10(numsb) = New PayeeB10
                    With prb10(numsb)
                        .Blank = StrDup(3, " ")
                        ' The number of months is fitted to 2 with TEST_BLANK.
                        .NumberOfMonthsEligible = ObjFrm.TEST_BLANK(rs.Tables(0).Rows(0)("NoOfMonthsEligible").ToString, 2)
                        .Blank1 = StrDup(114, " ")
                        .SpecialDataEntries = StrDup(60, " ")
                        .Blank2 = StrDup(26, " ")
                        .Blank3 = StrDup(2, " ")
                    End With

                Case "1099INT"
                    ' 1099INT widths: 1 + 2 + 40 + 13 + 63 + 60 + 12 + 12 + 2 + 2 = 207.
                    prb11(numsb) = New PayeeB11
                    With prb11(numsb)
                        '2TIN notice
                        If (rs.Tables(0).Rows(0)("TinNot").ToString <> "") Then
                            .SecondTINNotice = "2"
                        Else
                            .SecondTINNotice = " "
                        End If

                        .Blank = StrDup(2, " ")
                        .ForeignCountry = ObjFrm.TEST_BLANK(rs.Tables(0).Rows(0)("ForeignCountryOrUS").ToString, 40)
                        'cusipno
                        .CUSIPNumber = ObjFrm.TEST_Right_BLANK(rs.Tables(0).Rows(0)("TaxExemptBondCuripNo").ToString, 13)
                        .Blank1 = StrDup(63, " ")
                        .SpecialDataEntries = StrDup(60, " ")
                        .StateIncomeTaxWithheld = StrDup(12, "0")
                        .LocalIncomeTaxWithheld = StrDup(12, "0")
                        .CombinedFederal = StrDup(2, " ")
                        .Blank2 = StrDup(2, " ")
                    End With

                Case "1099LTC"
                    ' 1099LTC widths: 3 + 1 + 9 + 40 + 40 + 40 + 2 + 9 + 1 + 8 + 1 + 25 = 179,
                    ' then 12 + 12 + 2 + 2, for 207.
                    prb12(numsb) = New PayeeB12
                    With prb12(numsb)
                        .Blank = StrDup(3, " ")
                        'Payment indicator
                        If (rs.Tables(0).Rows(0)("PerDiem").ToString <> "") Then
                            .TypeOfPaymentIndicator = "1"
                        Else
                            If (rs.Tables(0).Rows(0)("ReimbursedAmount").ToString <> "") Then
                                .TypeOfPaymentIndicator = "2"
                            Else
                                .TypeOfPaymentIndicator = " "
                            End If
                        End If

                        ' This layout has no SpecialDataEntries field. The insured's SSN is kept as
                        ' typed, with or without dashes, so the dashes are dropped and the digits
                        ' fitted to 9 characters.
                        .SocialSecurityNumberOfInsured = ObjFrm.TEST_BLANK(Replace(rs.Tables(0).Rows(0)("InsuredSocialSecurityNo").ToString, "-", ""), 9)
                        ' Name, street address and city are each fitted to 40, state to 2 and ZIP
                        ' code to 9.
                        .NameOfInsured = ObjFrm.TEST_BLANK(rs.Tables(0).Rows(0)("InsuredOfName").ToString, 40)
                        .AddressOfInsured = ObjFrm.TEST_BLANK(rs.Tables(0).Rows(0)("InsuredOfStreetaddress").ToString, 40)
                        .CityOfInsured = ObjFrm.TEST_BLANK(rs.Tables(0).Rows(0)("InsuredCity").ToString, 40)
                        .StateOfInsured = ObjFrm.TEST_BLANK(rs.Tables(0).Rows(0)("InsuredState").ToString, 2)
                        .ZipCodeOfInsured = ObjFrm.TEST_BLANK(rs.Tables(0).Rows(0)("InsuredZipcode").ToString, 9)
                        'status indicator
                        If (rs.Tables(0).Rows(0)("ChronicallyIll").ToString <> "") Then
                            .StatusOfIllnessIndicator = "1"
                        Else
                            If (rs.Tables(0).Rows(0)("TerminallyIll").ToString <> "") Then
                                .StatusOfIllnessIndicator = "2"
                            Else
                                .StatusOfIllnessIndicator = " "
                            End If
                        End If

                        ' The certification date uses the plain YYYY, MM and DD columns and is
                        ' fitted to 8.
                        .DateCertified = ObjFrm.TEST_BLANK(rs.Tables(0).Rows(0)("YYYY").ToString + rs.Tables(0).Rows(0)("MM").ToString + rs.Tables(0).Rows(0)("DD").ToString, 8)
                        'qualified
                        If (rs.Tables(0).Rows(0)("QualifiedContract").ToString <> "") Then
                            .QualifiedContractIndicator = "1"

                        Else
                            .QualifiedContractIndicator = " "
                        End If
                        ' These 25 blanks bring the total to 179, where the state and local tax
                        ' fields begin in the other branches too.
                        .Blank1 = StrDup(25, " ")
                        .StateIncomeTaxWithheld = StrDup(12, "0")
                        .LocalIncomeTaxWithheld = StrDup(12, "0")
                        .Blank2 = StrDup(2, " ")
                        .Blank3 = StrDup(2, " ")
                    End With

                Case "1099MISC"
                    ' 1099MISC widths: 1 + 2 + 1 + 115 + 60 + 12 + 12 + 2 + 2 = 207.
                    prb13(numsb) = New PayeeB13
                    With prb13(numsb)
                        'TIN2
                        If (rs.Tables(0).Rows(0)("TinNot").ToString = "X") Then
                            .SecondTINNotice = "2"
                        Else
                            .SecondTINNotice = " "
                        End If

                        .Blank = StrDup(2, " ")
                        'direct
                        If (rs.Tables(0).Rows(0)("PayerMadeDirectSalesOf").ToString = "X") Then
                            .DirectSalesIndicator = "1"
                        Else
                            .DirectSalesIndicator = " "
                        End If


                        .Blank1 = StrDup(115, " ")
                        .SpecialDataEntries = StrDup(60, " ")

                        ' State tax withheld from the row goes through TEST_ZERO at 12; local tax
                        ' stays 12 zeros.
                        .StateIncomeTaxWithheld = ObjFrm.TEST_ZERO(rs.Tables(0).Rows(0)("StateTaxWithheld").ToString, 12)
                        .LocalIncomeTaxWithheld = StrDup(12, "0")
                        .CombinedFederal = StrDup(2, " ")
                        .Blank2 = StrDup(2, " ")
                    End With

                Case "1099OID"
                    ' 1099OID widths: 1 + 2 + 39 + 77 + 60 + 12 + 12 + 2 + 2 = 207.
                    prb14(numsb) = New PayeeB14
                    With prb14(numsb)
                        'TIN2
                        If (rs.Tables(0).Rows(0)("TinNot").ToString = "X") Then
                            .SecondTIN = "2"
                        Else
                            .SecondTIN = " "
                        End If

                        .Blank = StrDup(2, " ")
                        ' Same 39-character description rule: CRLF pairs become spaces, short text
                        ' is fitted, long text is cut.
                        stemp1 = Replace(rs.Tables(0).Rows(0)("Description").ToString, vbCrLf, " ")
                        If Len(stemp1) <= 39 Then
                            .Description = ObjFrm.TEST_BLANK(stemp1, 39)
                        Else
                            .Description = Microsoft.VisualBasic.Left(stemp1, 39)
                        End If

                        .Blank1 = StrDup(77, " ")
                        .SpecialDataEntries = StrDup(60, " ")
                        .StateIncomeTaxWithheld = StrDup(12, "0")
                        .LocalIncomeTaxWithheld = StrDup(12, "0")
                        .CombinedFederal = StrDup(2, " ")
                        .Blank2 = StrDup(2, " ")
                    End With

                Case "1099PATR"
                    ' 1099PATR widths: 1 + 118 + 60 + 12 + 12 + 2 + 2 = 207.
                    prb15(numsb) = New PayeeB15
                    With prb15(numsb)
                        'tin2
                        If (rs.Tables(0).Rows(0)("TinNot").ToString = "X") Then
                            .SecondTINNotice = "2"
                        Else
                            .SecondTINNotice = " "
                        End If

                        .Blank = StrDup(118, " ")
                        .SpecialDataEntries = StrDup(60, " ")

                        .StateIncomeTaxWithheld = StrDup(12, "0")
                        .LocalIncomeTaxWithheld = StrDup(12, "0")
                        .CombinedFederal = StrDup(2, " ")
                        .Blank1 = StrDup(2, " ")
                    End With

                Case "1099Q"
                    ' 1099Q widths: 3 + 1 + 1 + 1 + 113 + 60 + 26 + 2 = 207.
                    prb16(numsb) = New PayeeB16
                    With prb16(numsb)
                        .Blank = StrDup(3, " ")
                        'TRUSTEE
                        If (rs.Tables(0).Rows(0)("TrusteeToTrusteeRollover").ToString = "X") Then
                            .TrusteeToTrustee = "1"
                        Else
                            .TrusteeToTrustee = " "
                        End If

                        'TUITION payment
                        If (rs.Tables(0).Rows(0)("CheckPrivate").ToString <> "") Then
                            .TypeOfTuitionPayment = "1"
                        Else
                            If (rs.Tables(0).Rows(0)("State").ToString <> "") Then
                                .TypeOfTuitionPayment = "2"
                            Else
                                If (rs.Tables(0).Rows(0)("State1").ToString <> "") Then
                                    .TypeOfTuitionPayment = "3"
                                Else
                                    .TypeOfTuitionPayment = " "
                                End If
                            End If
                        End If

                        'Designated beneficiary
                        If (rs.Tables(0).Rows(0)("DesignatedBeneficiary").ToString <> "") Then
                            .DesignatedBeneficiary = "1"
                        Else
                            .DesignatedBeneficiary = " "
                        End If
                        .Blank1 = StrDup(113, " ")
                        .SpecialDataEntries = StrDup(60, " ")
                        .Blank2 = StrDup(26, " ")
                        .Blank3 = StrDup(2, " ")
                    End With

                Case "1099R"
                    ' 1099R widths: 1 + 2 + 1 + 1 + 1 + 2 + 4 + 107 + 60 + 12 + 12 + 2 + 2 = 207.
                    prb17(numsb) = New PayeeB17
                    With prb17(numsb)
                        .Blank = " "
                        ' The distribution code is fitted to 2 with TEST_BLANK.
                        .DistributionCode = ObjFrm.TEST_BLANK(rs.Tables(0).Rows(0)("DistributionCode").ToString, 2)
                        'Taxable
                        If (rs.Tables(0).Rows(0)("TaxableAmountNotDetermined").ToString <> "") Then
                            .TaxableAmount = "1"
                        Else
                            .TaxableAmount = " "
                        End If

                        'IND
                        If (rs.Tables(0).Rows(0)("DistributionCodes").ToString <> "") Then
                            .Indicator = "1"
                        Else
                            .Indicator = " "
                        End If

                        'total
                        If (rs.Tables(0).Rows(0)("TotalDistribution").ToString <> "") Then
                            .TotalDistributionIndicator = "1"
                        Else
                            .TotalDistributionIndicator = " "
                        End If

                        'Percentage Of total
                        If (Val(rs.Tables(0).Rows(0)("YourPercentageOfTotalDistribution").ToString) = 100 Or (rs.Tables(0).Rows(0)("YourPercentageOfTotalDistribution").ToString = "")) Then
                            .PercentageOfTotal = "  "
                        Else
                            ' Adding 0.01 lifts a value ending in .5 past the midpoint, where
                            ' Math.Round by default rounds to even: 32.5 becomes 32.51 and rounds
                            ' to 33, whereas 32.5 alone would round to 32. A value of 33.4 becomes
                            ' 33.41 and still rounds to 33.
                            stemp = Math.Round(Val(rs.Tables(0).Rows(0)("YourPercentageOfTotalDistribution").ToString) + 0.01, 0)
                            ' Pads to 2 digits, so 7 gives "07". An input such as 99.6 becomes
                            ' 99.61, rounds to 100, and makes the StrDup count negative, which
                            ' throws into the Catch.
                            .PercentageOfTotal = StrDup(2 - Len(stemp.ToString), "0") & stemp
                        End If

                        ' The Roth contribution year is fitted to 4.
                        .DateofRothcontribution = ObjFrm.TEST_BLANK(rs.Tables(0).Rows(0)("Rothcontrib").ToString, 4)

                        .Blank1 = StrDup(107, " ")
                        .SpecialDataEntries = StrDup(60, " ")
                        .StateIncomeTaxWithheld = StrDup(12, "0")
                        .LocalIncomeTaxWithheld = StrDup(12, "0")
                        .CombinedFederal = StrDup(2, " ")
                        .Blank2 = StrDup(2, " ")
                    End With

                Case "1099S"
                    ' 1099S widths: 3 + 1 + 8 + 39 + 68 + 60 + 12 + 12 + 2 + 2 = 207.
                    prb18(numsb) = New PayeeB18
                    With prb18(numsb)
                        .Blank = StrDup(3, " ")
                        'indicator
                        If (rs.Tables(0).Rows(0)("TransferReceivedOrWillReceive").ToString = "X") Then
                            .PropertyOrServicesIndicator = "1"
                        Else
                            .PropertyOrServicesIndicator = " "
                        End If

                        ' Same padded 4 + 2 + 2 date join.
                        .DateOfClosing = ObjFrm.TEST_BLANK(rs.Tables(0).Rows(0)("YYYY").ToString + rs.Tables(0).Rows(0)("MM").ToString + rs.Tables(0).Rows(0)("DD").ToString, 8)
                        ' Same 39-character rule: CRLF pairs become spaces, text up to 39 is
                        ' fitted, longer text keeps its first 39 characters.
                        stemp1 = Replace(rs.Tables(0).Rows(0)("AddressOrLegalDescription").ToString, vbCrLf, " ")
                        If Len(stemp1) <= 39 Then
                            .AddressOrLegalDescription = ObjFrm.TEST_BLANK(stemp1, 39)
                        Else
                            .AddressOrLegalDescription = Microsoft.VisualBasic.Left(stemp1, 39)
                        End If

                        .Blank1 = StrDup(68, " ")
                        .SpecialDataEntries = StrDup(60, " ")
                        .StateIncomeTaxWithheld = StrDup(12, "0")
                        .LocalIncomeTaxWithheld = StrDup(12, "0")
                        .Blank2 = StrDup(2, " ")
                        .Blank3 = StrDup(2, " ")
                    End With

                Case "1099SA"
                    ' 1099SA widths: 1 + 1 + 1 + 1 + 1 + 1 + 113 + 60 + 12 + 12 + 2 + 2 = 207.
                    prb19(numsb) = New PayeeB19
                    With prb19(numsb)
                        .Blank = " "
                        ' The code is fitted to 1 character (an empty box gives a blank), whereas
                        ' 1099R pads its code to 2.
                        .DistributionCode = ObjFrm.TEST_BLANK(rs.Tables(0).Rows(0)("DistributionCode").ToString, 1)
                        .Blank1 = " "
                        ' The three account boxes are tested separately and untrimmed, so any
                        ' non-empty value in each gives "1".
                        If (rs.Tables(0).Rows(0)("MAMSA").ToString <> "") Then
                            .MSA = "1"
                        Else
                            .MSA = " "
                        End If

                        If (rs.Tables(0).Rows(0)("HSA").ToString <> "") Then
                            .HSA = "1"
                        Else
                            .HSA = " "
                        End If

                        If (rs.Tables(0).Rows(0)("ArcherMSA").ToString <> "") Then
                            .ArcherMSAIndicator = "1"
                        Else
                            .ArcherMSAIndicator = " "
                        End If

                        .Blank2 = StrDup(113, " ")
                        .SpecialDataEntries = StrDup(60, " ")
                        .StateIncomeTaxWithheld = StrDup(12, "0")
                        .LocalIncomeTaxWithheld = StrDup(12, "0")
                        .Blank3 = StrDup(2, " ")
                        .Blank4 = StrDup(2, " ")
                    End With

                Case "3921"
                    ' 3921 widths: 3 + 8 + 8 + 8 + 4 + 40 + 48 + 60 + 26 + 2 = 207.
                    prb20(numsb) = New PayeeB20
                    With prb20(numsb)
                        .Blank = StrDup(3, " ")
                        ' These two dates go through TEST_BLANK at width 8, so an empty date gives
                        ' 8 blanks.
                        .DateOptionGranted = ObjFrm.TEST_BLANK(rs.Tables(0).Rows(0)("YYYYG").ToString + rs.Tables(0).Rows(0)("MMG").ToString + rs.Tables(0).Rows(0)("DDG").ToString, 8)
                        .DatedOptionExercised = ObjFrm.TEST_BLANK(rs.Tables(0).Rows(0)("YYYYE").ToString + rs.Tables(0).Rows(0)("MME").ToString + rs.Tables(0).Rows(0)("DDE").ToString, 8)
                        'Number of shares
                        rs.Tables(0).Rows(0)("NoOfShare") = Microsoft.VisualBasic.Left(rs.Tables(0).Rows(0)("NoOfShare").ToString, InStr(rs.Tables(0).Rows(0)("NoOfShare").ToString & ".", ".") - 1)
                        ' Zero fill to 8 characters, joined with & here, which gives the same text
                        ' as + for two strings; more than 8 characters throws.
                        .NumberOfSharesTransferred = StrDup(8 - Microsoft.VisualBasic.Len(rs.Tables(0).Rows(0)("NoOfShare").ToString), "0") & rs.Tables(0).Rows(0)("NoOfShare").ToString
                        .Blank1 = StrDup(4, " ")
                        ' CRLF pairs become sReplace before the text is fitted to 40.
                        .IfOtherThanTransferorInformation = ObjFrm.TEST_BLANK(Microsoft.VisualBasic.Replace(rs.Tables(0).Rows(0)("OtherThanTransferor").ToString, vbCrLf, sReplace), 40)
                        .Blank2 = StrDup(48, " ")
                        .SpecialDataEntryField = StrDup(60, " ")
                        .Blank3 = StrDup(26, " ")
                        .Blank4 = StrDup(2, " ")
                    End With

                Case "3922"
                    ' 3922 widths: 3 + 8 + 8 + 8 + 8 + 84 + 60 + 26 + 2 = 207.
                    prb21(numsb) = New PayeeB21
                    With prb21(numsb)
                        .Blank = StrDup(3, " ")
                        ' These dates are wrapped in TEST_BLANK at width 8, as the 3921
                        ' dates above.
                        .DateOptionGrantedToTransferor = ObjFrm.TEST_BLANK(rs.Tables(0).Rows(0)("YYYYG").ToString + rs.Tables(0).Rows(0)("MMG").ToString + rs.Tables(0).Rows(0)("DDG").ToString, 8)
                        .DateOptionExercisedbyTransferor = ObjFrm.TEST_BLANK(rs.Tables(0).Rows(0)("YYYYE").ToString + rs.Tables(0).Rows(0)("MME").ToString + rs.Tables(0).Rows(0)("DDE").ToString, 8)
                        ' Same cut-and-write-back on NoOfShare as 3921, followed by the same
                        ' 8-character zero fill.
                        rs.Tables(0).Rows(0)("NoOfShare") = Microsoft.VisualBasic.Left(rs.Tables(0).Rows(0)("NoOfShare").ToString, InStr(rs.Tables(0).Rows(0)("NoOfShare").ToString & ".", ".") - 1)
                        .NumberOfSharesTransferred = StrDup(8 - Microsoft.VisualBasic.Len(rs.Tables(0).Rows(0)("NoOfShare").ToString), "0") + rs.Tables(0).Rows(0)("NoOfShare").ToString

                        ' The legal-title date is joined from the Legal-suffixed columns and
                        ' fitted to 8.
                        .DateLegalTitleTransferredbyTranferor = ObjFrm.TEST_BLANK(rs.Tables(0).Rows(0)("YYYYLegal").ToString + rs.Tables(0).Rows(0)("MMLegal").ToString + rs.Tables(0).Rows(0)("DDLegal").ToString, 8)
                        .Blank1 = StrDup(84, " ")
                        .SpecialDataEntryField = StrDup(60, " ")
                        .Blank2 = StrDup(26, " ")
                        .Blank3 = StrDup(2, " ")
                    End With

                Case "5498"
                    ' 5498 widths: 3 + five 1-character indicators + 4 + 2 + 2 + 2 + 8 + 93 = 119,
                    ' then 60 + 24 + 2 + 2, for 207.
                    prb22(numsb) = New PayeeB22
                    With prb22(numsb)
                        .Blank = StrDup(3, " ")
                        ' Each of the five boxes is trimmed and tested separately, so a value of
                        ' spaces counts as unchecked and any mix can be "1".
                        If (rs.Tables(0).Rows(0)("IRA").ToString.Trim <> "") Then
                            .IRA = "1"
                        Else
                            .IRA = " "
                        End If

                        If (rs.Tables(0).Rows(0)("SEP").ToString.Trim <> "") Then
                            .SEP = "1"
                        Else
                            .SEP = " "
                        End If

                        If (rs.Tables(0).Rows(0)("SIMPLE").ToString.Trim <> "") Then
                            .SIMPLE = "1"

                        Else
                            .SIMPLE = " "
                        End If

                        If (rs.Tables(0).Rows(0)("ROTHIRA").ToString.Trim <> "") Then
                            .ROTHIRA = "1"

                        Else
                            .ROTHIRA = " "
                        End If

                        If (rs.Tables(0).Rows(0)("RMDForThisYear").ToString.Trim <> "") Then
                            .RMDIndicator = "1"

                        Else
                            .RMDIndicator = " "
                        End If

                        ' Year fitted to 4; the postponed-contribution and repayment codes to 2
                        ' each.
                        .YearofPostponedContribution = ObjFrm.TEST_BLANK(rs.Tables(0).Rows(0)("Year").ToString, 4)
                        .PostponedContribution = ObjFrm.TEST_BLANK(rs.Tables(0).Rows(0)("PostponedContribution").ToString, 2)
                        .RepaymentCode = ObjFrm.TEST_BLANK(rs.Tables(0).Rows(0)("Code14b").ToString, 2)
                        .Blank1 = StrDup(2, " ")
                        ' RMD date uses the same padded 4 + 2 + 2 join.
                        .RMDDate = ObjFrm.TEST_BLANK(rs.Tables(0).Rows(0)("YYYY").ToString + rs.Tables(0).Rows(0)("MM").ToString + rs.Tables(0).Rows(0)("DD").ToString, 8)
                        .Blank2 = StrDup(93, " ")
                        .SpecialDataEntries = StrDup(60, " ")
                        .Blank3 = StrDup(24, " ")
                        .CombinedFederal = StrDup(2, " ")
                        .Blank4 = StrDup(2, " ")
                    End With

                Case "5498ESA"
                    ' 5498ESA has the same all-blank layout as 1098: 119 + 60 + 26 + 2 = 207.
                    prb23(numsb) = New PayeeB23
                    With prb23(numsb)
                        .Blank = StrDup(119, " ")
                        .SpecialDataEntries = StrDup(60, " ")
                        .Blank1 = StrDup(26, " ")
                        .Blank2 = StrDup(2, " ")
                    End With

                Case "5498SA"
                    ' 5498SA widths: 3 + 1 + 1 + 1 + 113 + 60 + 26 + 2 = 207; its three boxes are
                    ' tested separately and untrimmed.
                    prb25(numsb) = New PayeeB25
                    With prb25(numsb)
                        .Blank = StrDup(3, " ")
                        If (rs.Tables(0).Rows(0)("MAMSA").ToString <> "") Then
                            .MSA = "1"
                        Else
                            .MSA = " "
                        End If

                        If (rs.Tables(0).Rows(0)("HSA").ToString <> "") Then
                            .HSAIndicator = "1"
                        Else
                            .HSAIndicator = " "
                        End If

                        If (rs.Tables(0).Rows(0)("ArcherMSA").ToString <> "") Then
                            .ArcherMSA = "1"
                        Else
                            .ArcherMSA = " "
                        End If


                        .Blank1 = StrDup(113, " ")
                        .SpecialDataEntries = StrDup(60, " ")
                        .Blank2 = StrDup(26, " ")
                        .Blank3 = StrDup(2, " ")
                    End With
                Case "8935"
                    ' 8935 widths: 3 + five 4-character years + 96 + 60 + 26 + 2 = 207.
                    prb24(numsb) = New PayeeB24
                    With prb24(numsb)
                        .Blank = StrDup(3, " ")
                        ' Each year column is fitted to 4 on its own, so an empty middle year
                        ' leaves a blank run between filled ones.
                        .YearofFirstPayment = ObjFrm.TEST_BLANK(rs.Tables(0).Rows(0)("Year2a").ToString, 4)
                        .YearofSecondPayment = ObjFrm.TEST_BLANK(rs.Tables(0).Rows(0)("Year3a").ToString, 4)
                        .YearofThirdPayment = ObjFrm.TEST_BLANK(rs.Tables(0).Rows(0)("Year4a").ToString, 4)
                        .YearofFourthPayment = ObjFrm.TEST_BLANK(rs.Tables(0).Rows(0)("Year5a").ToString, 4)
                        .YearofFifthPayment = ObjFrm.TEST_BLANK(rs.Tables(0).Rows(0)("Year6a").ToString, 4)
                        .Blank1 = StrDup(96, " ")
                        .SpecialDataEntries = StrDup(60, " ")
                        .Blank2 = StrDup(26, " ")
                        .Blank3 = StrDup(2, " ")
                    End With

                Case "W2G"
                    ' W2G widths: 3 + 1 + 8 + 15 + 5 + 5 + 5 + 15 + 15 + 47 = 119, then 60 + 12 +
                    ' 12 + 2 + 2, for 207.
                    prb26(numsb) = New PayeeB26
                    With prb26(numsb)
                        .Blank = StrDup(3, " ")
                        ' The wager text is lower-cased and searched for each keyword in turn; the
                        ' first keyword found decides, so "Horse and dog race" gives "1", not "2".
                        ' The match is on substrings, so "slots" finds "slot" and gives "7". Text
                        ' with none of the keywords, including an empty value, falls through to
                        ' "9".
                        If InStr(LCase(rs.Tables(0).Rows(0)("TypeOfWager").ToString), "horse") > 0 Then
                            .TypeOfWagerCode = "1"
                        Else
                            If InStr(LCase(rs.Tables(0).Rows(0)("TypeOfWager").ToString), "dog") > 0 Then
                                .TypeOfWagerCode = "2"
                            Else
                                If InStr(LCase(rs.Tables(0).Rows(0)("TypeOfWager").ToString), "jai") > 0 Then
                                    .TypeOfWagerCode = "3"
                                Else
                                    If InStr(LCase(rs.Tables(0).Rows(0)("TypeOfWager").ToString), "lottery") > 0 Then
                                        .TypeOfWagerCode = "4"
                                    Else
                                        If InStr(LCase(rs.Tables(0).Rows(0)("TypeOfWager").ToString), "keno") > 0 Then
                                            .TypeOfWagerCode = "5"
                                        Else
                                            If InStr(LCase(rs.Tables(0).Rows(0)("TypeOfWager").ToString), "bingo") > 0 Then
                                                .TypeOfWagerCode = "6"
                                            Else
                                                If InStr(LCase(rs.Tables(0).Rows(0)("TypeOfWager").ToString), "slot") > 0 Then
                                                    .TypeOfWagerCode = "7"
                                                Else
                                                    If InStr(LCase(rs.Tables(0).Rows(0)("TypeOfWager").ToString), "poker") > 0 Then
                                                        .TypeOfWagerCode = "8"
                                                    Else
                                                        .TypeOfWagerCode = "9"
                                                    End If
                                                End If
                                            End If
                                        End If
                                    End If
                                End If
                            End If
                        End If

                        ' The parts are joined in the order DateWon2, DateWon1, DateWon and padded
                        ' to 8 characters like the other dates.
                        .DateWon = ObjFrm.TEST_BLANK(rs.Tables(0).Rows(0)("DateWon2").ToString + rs.Tables(0).Rows(0)("DateWon1").ToString + rs.Tables(0).Rows(0)("DateWon").ToString, 8)
                        ' Transaction is fitted to 15; race, cashier and window to 5 each; the two
                        ' IDs to 15 each.
                        .Transaction = ObjFrm.TEST_BLANK(rs.Tables(0).Rows(0)("Transaction").ToString, 15)
                        .Race = ObjFrm.TEST_BLANK(rs.Tables(0).Rows(0)("Race").ToString, 5)
                        .Cashier = ObjFrm.TEST_BLANK(rs.Tables(0).Rows(0)("Cashier").ToString, 5)
                        .Window = ObjFrm.TEST_BLANK(rs.Tables(0).Rows(0)("Window").ToString, 5)
                        .FirstID = ObjFrm.TEST_BLANK(rs.Tables(0).Rows(0)("FirstID").ToString, 15)
                        .SecondID = ObjFrm.TEST_BLANK(rs.Tables(0).Rows(0)("SecondID").ToString, 15)
                        .Blank1 = StrDup(47, " ")
                        .SpecialDataEntries = StrDup(60, " ")
                        ' State tax withheld comes from the row through TEST_ZERO at 12; local tax
                        ' stays 12 zeros.
                        .StateIncomeTaxWithheld = ObjFrm.TEST_ZERO(rs.Tables(0).Rows(0)("StateIncomeTaxWithheld").ToString, 12)
                        .LocalIncomeTaxWithheld = StrDup(12, "0")
                        .Blank2 = StrDup(2, " ")
                        .Blank3 = StrDup(2, " ")
                    End With

                Case "1097BTC"
                    ' 1097BTC widths: 3 + 1 + 8 + 8 + 13 + 31 + 3 + 9 + 40 + 3 = 119, then 60 + 26
                    ' + 2, for 207.
                    prb28(numsb) = New PayeeB28
                    With prb28(numsb)
                        .Blank = StrDup(3, " ")

                        ' IssuerOfBondOrItsAgent is tested before AnEntity, so text in both gives
                        ' "1"; text in neither gives a blank.
                        If (rs.Tables(0).Rows(0)("IssuerOfBondOrItsAgent").ToString <> "") Then
                            .IssuerIndicator = "1"
                        Else
                            If (rs.Tables(0).Rows(0)("AnEntity").ToString <> "") Then
                                .IssuerIndicator = "2"
                            Else
                                .IssuerIndicator = " "
                            End If
                        End If


                        ' Issue and maturity dates are each joined from their own year, month and
                        ' day columns and fitted to 8.
                        .BondIssueDate = ObjFrm.TEST_BLANK(rs.Tables(0).Rows(0)("BondIssueYYYY").ToString + rs.Tables(0).Rows(0)("BondIssueMM").ToString + rs.Tables(0).Rows(0)("BondIssueDD").ToString, 8)
                        .MaturityDate = ObjFrm.TEST_BLANK(rs.Tables(0).Rows(0)("MaturityYYYY").ToString + rs.Tables(0).Rows(0)("MaturityMM").ToString + rs.Tables(0).Rows(0)("MaturityDD").ToString, 8)

                        ' This CUSIP uses TEST_BLANK, while 1099B and 1099INT use TEST_Right_BLANK
                        ' at the same width of 13.
                        .CUSIPNumber = ObjFrm.TEST_BLANK(rs.Tables(0).Rows(0)("CUSIPNo").ToString, 13)

                        .Blank1 = StrDup(31, " ")
                        ' Bond code fitted to 3, issuer identification number to 9 and issuer name
                        ' to 40.
                        .BondCode = ObjFrm.TEST_BLANK(rs.Tables(0).Rows(0)("Code").ToString, 3)
                        .BondIssuerIdentificationNumber = ObjFrm.TEST_BLANK(rs.Tables(0).Rows(0)("BondIssuerEIN").ToString, 9)
                        .BondIssuerName = ObjFrm.TEST_BLANK(rs.Tables(0).Rows(0)("BondIssuerName").ToString, 40)
                        .Blank2 = StrDup(3, " ")
                        .SpecialDataEntries = StrDup(60, " ")
                        .Blank3 = StrDup(26, " ")
                        .Blank4 = StrDup(2, " ")
                    End With

            End Select
        Catch ex As Exception
            ' Only a timestamp and the message text are logged. The exception is then rethrown, so
            ' the caller learns that this record is missing or incomplete.
            ObjFrm.Write_Error(Now & " " & "DefineRecord;WriteSBSecond() ; " & ex.Message)
            ' Throw with no operand keeps the original exception and its stack trace, so the
            ' caller sees where the failure happened inside the branch rather than in this
            ' handler.
            Throw
        End Try
    End Sub


End Module
