Partial Module DefineRecord
    ''' <summary>
    ''' Fills payee record prb(numb) for one form type. It marks each box the form reports in
    ''' FAmountCode, then copies that box's amount from the first row of the first table in rs. Only
    ''' Rows(0) is read, so any further rows in rs are ignored.
    ''' </summary>
    Public Sub FindAmountCode(ByVal numb As Integer, ByVal formName As String, ByVal rs As DataSet)
        ' Any failure ends the method at the failing line. Causes include numb outside prb, rs
        ' with no table or no row, or a column name missing from the table. The failure is only
        ' logged below, and the caller gets no exception. Boxes already marked and amounts already
        ' copied stay as they are, and the remaining ones are left untouched, so a record can come
        ' out partly filled.
        Try
            ' Every dotted assignment below writes into this one element, and no other payee
            ' record is changed.
            With prb(numb)

                ' FAmountCode is written without the With prefix, so its marks belong to no single
                ' prb element. This method only sets its slots and never clears one, so a slot set
                ' by an earlier call for another form stays set after this call. A formName that
                ' matches no Case changes nothing and logs nothing.
                Select Case formName
                    ' Codes are marked whether or not the matching amount is filled in. A blank
                    ' field therefore leaves its box marked while the amount field keeps whatever
                    ' it held before. Every Case marks exactly the boxes it copies amounts into,
                    ' so the two lists must be kept equal when a box is added or removed.
                    Case "1097BTC"
                        ' Slot index and code always agree. Slots 1 to 9 hold "1" to "9", and
                        ' slots 10 to 14 hold "A" to "E". Each code pairs with the PaymentAmount
                        ' field of the same name, for example slot 12 "C" with PaymentAmountC.
                        FAmountCode(3) = "3"
                        ' Slots 1 and 2 are not written here, so they keep whatever an earlier
                        ' call left in them. For example, after a 1098 call has set slots 1 to 4,
                        ' a 1097BTC call for the next record leaves "1" and "2" in place, and
                        ' slots 1 to 7 all read as marked.
                        FAmountCode(4) = "4"
                        FAmountCode(5) = "5"
                        FAmountCode(6) = "6"
                        FAmountCode(7) = "7"

                        ' Each amount line skips a field that is blank after trimming. A null
                        ' column gives an empty string from ToString, so nulls are skipped as
                        ' well. A skipped box keeps its earlier PaymentAmount value and is not set
                        ' to zeros. Every amount line passes 12 to TEST_ZERO, and a new line
                        ' should pass the same.
                        If Not (rs.Tables(0).Rows(0)("StatedPrincipal").ToString.Trim = "") Then .PaymentAmount3 = ObjFrm.TEST_ZERO(rs.Tables(0).Rows(0)("StatedPrincipal").ToString, 12)
                        ' The four AllowanceDateCredit columns 4a, 4b, 4c and 4d fill boxes 4, 5,
                        ' 6 and 7 in that order, so each box number is three more than the
                        ' letter's place in the alphabet. Each line looks its column up twice,
                        ' once for the blank test and once for the value passed on.
                        If Not (rs.Tables(0).Rows(0)("AllowanceDateCredit4a").ToString.Trim = "") Then .PaymentAmount4 = ObjFrm.TEST_ZERO(rs.Tables(0).Rows(0)("AllowanceDateCredit4a").ToString.Trim, 12)
                        If Not (rs.Tables(0).Rows(0)("AllowanceDateCredit4b").ToString.Trim = "") Then .PaymentAmount5 = ObjFrm.TEST_ZERO(rs.Tables(0).Rows(0)("AllowanceDateCredit4b").ToString.Trim, 12)
                        ' If the AllowanceDateCredit4c column is absent, the lookup in this test
                        ' throws before anything on this line is assigned. PaymentAmount3 to
                        ' PaymentAmount5 then hold their new values and PaymentAmount6 and
                        ' PaymentAmount7 keep their old ones. Codes 6 and 7 are still marked
                        ' because the marking lines ran first.
                        If Not (rs.Tables(0).Rows(0)("AllowanceDateCredit4c").ToString.Trim = "") Then .PaymentAmount6 = ObjFrm.TEST_ZERO(rs.Tables(0).Rows(0)("AllowanceDateCredit4c").ToString.Trim, 12)
                        If Not (rs.Tables(0).Rows(0)("AllowanceDateCredit4d").ToString.Trim = "") Then .PaymentAmount7 = ObjFrm.TEST_ZERO(rs.Tables(0).Rows(0)("AllowanceDateCredit4d").ToString.Trim, 12)

                    ' 1098 uses boxes 1 to 4, all of them.
                    Case "1098"
                        ' All four marks are written before any column is read. A lookup that
                        ' throws later in this Case cannot undo a mark, so codes 1 to 4 stay set
                        ' even when no amount was copied.
                        FAmountCode(1) = "1"
                        FAmountCode(2) = "2"
                        FAmountCode(3) = "3"
                        FAmountCode(4) = "4"

                        ' The "Mortage" and "Isurance" spellings here and below are the column
                        ' names looked up. Changing them in this file alone makes the lookup throw
                        ' and stops the rest of this Case.
                        If Not (rs.Tables(0).Rows(0)("MortageInterestReceivedFromPayerOfBorrower").ToString.Trim = "") Then .PaymentAmount1 = ObjFrm.TEST_ZERO(rs.Tables(0).Rows(0)("MortageInterestReceivedFromPayerOfBorrower").ToString.Trim, 12)
                        If Not (rs.Tables(0).Rows(0)("PointsPaidOnPurchaseOfPrincipalResidence").ToString.Trim = "") Then .PaymentAmount2 = ObjFrm.TEST_ZERO(rs.Tables(0).Rows(0)("PointsPaidOnPurchaseOfPrincipalResidence").ToString.Trim, 12)
                        ' RefundOfOverpaidInterest fills box 3 and the premium column fills box 4,
                        ' matching the marks set above.
                        If Not (rs.Tables(0).Rows(0)("RefundOfOverpaidInterest").ToString.Trim = "") Then .PaymentAmount3 = ObjFrm.TEST_ZERO(rs.Tables(0).Rows(0)("RefundOfOverpaidInterest").ToString.Trim, 12)
                        If Not (rs.Tables(0).Rows(0)("MortageIsurancePremium").ToString.Trim = "") Then .PaymentAmount4 = ObjFrm.TEST_ZERO(rs.Tables(0).Rows(0)("MortageIsurancePremium").ToString.Trim, 12)

                    ' 1098C marks only boxes 4 and 6. Slots 1 to 3 and 5 keep whatever they held.
                    Case "1098C"
                        ' Slots are never cleared, so a 1098C call that follows a 1098 call for an
                        ' earlier record also leaves slots 1 to 4 set, giving marks at 1, 2, 3, 4
                        ' and 6.
                        FAmountCode(4) = "4"
                        FAmountCode(6) = "6"

                        ' GrossProceeds is also read by 1099S, where it fills box 2 rather than
                        ' box 4. ValueGoodAndServicesProvided fills box 6, and box 5 gets neither
                        ' a mark nor an amount here.
                        If Not (rs.Tables(0).Rows(0)("GrossProceeds").ToString.Trim = "") Then .PaymentAmount4 = ObjFrm.TEST_ZERO(rs.Tables(0).Rows(0)("GrossProceeds").ToString.Trim, 12)
                        If Not (rs.Tables(0).Rows(0)("ValueGoodAndServicesProvided").ToString.Trim = "") Then .PaymentAmount6 = ObjFrm.TEST_ZERO(rs.Tables(0).Rows(0)("ValueGoodAndServicesProvided").ToString.Trim, 12)

                    ' 1098E reports a single box.
                    Case "1098E"
                        ' The one mark comes before the one amount line. If the
                        ' StudentLoanInterestReceivedByLender column is missing, code 1 stays set
                        ' and PaymentAmount1 keeps the value it had before the call.
                        FAmountCode(1) = "1"
                        If Not (rs.Tables(0).Rows(0)("StudentLoanInterestReceivedByLender").ToString.Trim = "") Then .PaymentAmount1 = ObjFrm.TEST_ZERO(rs.Tables(0).Rows(0)("StudentLoanInterestReceivedByLender").ToString.Trim, 12)

                    ' 1098T skips box 6, so ReimbRefund goes to box 7 and PaymentAmount6 is not
                    ' touched.
                    Case "1098T"
                        ' Six slots are marked: 1 to 5 and 7. Slot 6 is left as it was, so a mark
                        ' placed there by an earlier 1097BTC or 1098C call still shows.
                        FAmountCode(1) = "1"
                        FAmountCode(2) = "2"
                        FAmountCode(3) = "3"
                        FAmountCode(4) = "4"
                        FAmountCode(5) = "5"
                        FAmountCode(7) = "7"

                        ' The six columns map in order to boxes 1, 2, 3, 4, 5 and 7. Adding an
                        ' amount for box 6 would need both a FAmountCode(6) line and a
                        ' PaymentAmount6 line, so that marks and amounts stay in step.
                        If Not (rs.Tables(0).Rows(0)("PaymentsReceivedForQualifiedTuitionAndRelatedExpenses").ToString.Trim = "") Then .PaymentAmount1 = ObjFrm.TEST_ZERO(rs.Tables(0).Rows(0)("PaymentsReceivedForQualifiedTuitionAndRelatedExpenses").ToString.Trim, 12)
                        If Not (rs.Tables(0).Rows(0)("AmountsBilledForQualifiedTuitionAndRelatedExpenses").ToString.Trim = "") Then .PaymentAmount2 = ObjFrm.TEST_ZERO(rs.Tables(0).Rows(0)("AmountsBilledForQualifiedTuitionAndRelatedExpenses").ToString.Trim, 12)
                        If Not (rs.Tables(0).Rows(0)("AdjustmentsToScholarshipsOrGrantsForAPriorYear").ToString.Trim = "") Then .PaymentAmount3 = ObjFrm.TEST_ZERO(rs.Tables(0).Rows(0)("AdjustmentsToScholarshipsOrGrantsForAPriorYear").ToString.Trim, 12)
                        If Not (rs.Tables(0).Rows(0)("ScholarshipsOrGrants").ToString.Trim = "") Then .PaymentAmount4 = ObjFrm.TEST_ZERO(rs.Tables(0).Rows(0)("ScholarshipsOrGrants").ToString.Trim, 12)
                        ' AmountsForAnAcademic fills box 5. Each amount line writes a different
                        ' field, so their order matters only for which ones finish before a lookup
                        ' throws.
                        If Not (rs.Tables(0).Rows(0)("AmountsForAnAcademic").ToString.Trim = "") Then .PaymentAmount5 = ObjFrm.TEST_ZERO(rs.Tables(0).Rows(0)("AmountsForAnAcademic").ToString.Trim, 12)
                        If Not (rs.Tables(0).Rows(0)("ReimbRefund").ToString.Trim = "") Then .PaymentAmount7 = ObjFrm.TEST_ZERO(rs.Tables(0).Rows(0)("ReimbRefund").ToString.Trim, 12)

                    ' 1099A reports only boxes 2 and 4.
                    Case "1099A"
                        ' Slots 1 and 3 are left alone here, so any mark from an earlier call
                        ' remains next to the two that this Case sets.
                        FAmountCode(2) = "2"
                        FAmountCode(4) = "4"

                        ' BalanceOfPrincipalOutstanding fills box 2 and FairMarketValueOfProperty
                        ' fills box 4. The same fair market column is sent to box 7 under 1099C,
                        ' so the box depends on formName and not on the column.
                        If Not (rs.Tables(0).Rows(0)("BalanceOfPrincipalOutstanding").ToString.Trim = "") Then .PaymentAmount2 = ObjFrm.TEST_ZERO(rs.Tables(0).Rows(0)("BalanceOfPrincipalOutstanding").ToString.Trim, 12)
                        If Not (rs.Tables(0).Rows(0)("FairMarketValueOfProperty").ToString.Trim = "") Then .PaymentAmount4 = ObjFrm.TEST_ZERO(rs.Tables(0).Rows(0)("FairMarketValueOfProperty").ToString.Trim, 12)

                    ' 1099B skips boxes 1 and 5. StockBonds and Bartering fill boxes 2 and 3, and
                    ' the profit and contract figures fill 6 to 9.
                    Case "1099B"
                        ' Seven slots are marked: 2, 3, 4 and 6 to 9. Slots 1 and 5 keep any
                        ' earlier mark, and slots 10 to 14 are not written.
                        FAmountCode(2) = "2"
                        FAmountCode(3) = "3"
                        FAmountCode(4) = "4"
                        FAmountCode(6) = "6"
                        FAmountCode(7) = "7"
                        FAmountCode(8) = "8"
                        FAmountCode(9) = "9"

                        ' Each of the seven amount lines targets a different PaymentAmount field
                        ' (2, 3, 4, 6, 7, 8 and 9), so no value in this Case overwrites another
                        ' written in the same call.
                        If Not (rs.Tables(0).Rows(0)("StockBonds").ToString.Trim = "") Then .PaymentAmount2 = ObjFrm.TEST_ZERO(rs.Tables(0).Rows(0)("StockBonds").ToString.Trim, 12)
                        If Not (rs.Tables(0).Rows(0)("Bartering").ToString.Trim = "") Then .PaymentAmount3 = ObjFrm.TEST_ZERO(rs.Tables(0).Rows(0)("Bartering").ToString.Trim, 12)
                        If Not (rs.Tables(0).Rows(0)("FederalIncomeTaxWithheld").ToString.Trim = "") Then .PaymentAmount4 = ObjFrm.TEST_ZERO(rs.Tables(0).Rows(0)("FederalIncomeTaxWithheld").ToString.Trim, 12)
                        ' The four profit figures go to boxes 6, 7, 8 and 9 in the order Profit,
                        ' last year's open contracts, this year's open contracts and
                        ' AggregateProfit. Swapping two column names here would swap the boxes the
                        ' amounts land in without any error, as long as both columns exist in the
                        ' table.
                        If Not (rs.Tables(0).Rows(0)("Profit").ToString.Trim = "") Then .PaymentAmount6 = ObjFrm.TEST_ZERO(rs.Tables(0).Rows(0)("Profit").ToString.Trim, 12)
                        If Not (rs.Tables(0).Rows(0)("UnrealizedProfitOpenContractsLastYear").ToString.Trim = "") Then .PaymentAmount7 = ObjFrm.TEST_ZERO(rs.Tables(0).Rows(0)("UnrealizedProfitOpenContractsLastYear").ToString.Trim, 12)
                        If Not (rs.Tables(0).Rows(0)("UnrealizedProfitOpenContractsNowYear").ToString.Trim = "") Then .PaymentAmount8 = ObjFrm.TEST_ZERO(rs.Tables(0).Rows(0)("UnrealizedProfitOpenContractsNowYear").ToString.Trim, 12)
                        If Not (rs.Tables(0).Rows(0)("AggregateProfit").ToString.Trim = "") Then .PaymentAmount9 = ObjFrm.TEST_ZERO(rs.Tables(0).Rows(0)("AggregateProfit").ToString.Trim, 12)

                    ' 1099C reports boxes 2, 3 and 7. FairMarketValueOfProperty goes to box 7
                    ' here, but to box 4 in 1099A.
                    Case "1099C"
                        ' Three slots are marked: 2, 3 and 7. Slots 4 to 6 are skipped, so a
                        ' record built after a 1099B call still shows 4 and 6 marked from that
                        ' earlier call.
                        FAmountCode(2) = "2"
                        FAmountCode(3) = "3"
                        FAmountCode(7) = "7"

                        ' AmountOfDebtCanceled fills box 2, and InterestIfIncludedInBox2 fills box
                        ' 3, the box right after the amount that column's name refers to.
                        If Not (rs.Tables(0).Rows(0)("AmountOfDebtCanceled").ToString.Trim = "") Then .PaymentAmount2 = ObjFrm.TEST_ZERO(rs.Tables(0).Rows(0)("AmountOfDebtCanceled").ToString.Trim, 12)
                        If Not (rs.Tables(0).Rows(0)("InterestIfIncludedInBox2").ToString.Trim = "") Then .PaymentAmount3 = ObjFrm.TEST_ZERO(rs.Tables(0).Rows(0)("InterestIfIncludedInBox2").ToString.Trim, 12)
                        If Not (rs.Tables(0).Rows(0)("FairMarketValueOfProperty").ToString.Trim = "") Then .PaymentAmount7 = ObjFrm.TEST_ZERO(rs.Tables(0).Rows(0)("FairMarketValueOfProperty").ToString.Trim, 12)

                    ' 1099CAP reports one box, box 2.
                    Case "1099CAP"
                        ' Only slot 2 is marked. If the AggregateAmountReceived field is blank,
                        ' code 2 is still set while PaymentAmount2 keeps its earlier value.
                        FAmountCode(2) = "2"
                        If Not (rs.Tables(0).Rows(0)("AggregateAmountReceived").ToString.Trim = "") Then .PaymentAmount2 = ObjFrm.TEST_ZERO(rs.Tables(0).Rows(0)("AggregateAmountReceived").ToString.Trim, 12)

                    ' 1099DIV skips boxes 4 and 5 and uses letter boxes A to E for withholding,
                    ' expenses, foreign tax and the two liquidation amounts.
                    Case "1099DIV"
                        ' Twelve slots are marked: 1 to 3, 6 to 9, and the letter slots 10 to 14.
                        ' Along with 1099MISC, this is one of the two Cases that write slot 14,
                        ' which 1099H and 5498 leave alone.
                        FAmountCode(1) = "1"
                        FAmountCode(2) = "2"
                        FAmountCode(3) = "3"
                        FAmountCode(6) = "6"
                        FAmountCode(7) = "7"
                        FAmountCode(8) = "8"
                        FAmountCode(9) = "9"
                        FAmountCode(10) = "A"
                        FAmountCode(11) = "B"
                        FAmountCode(12) = "C"
                        FAmountCode(13) = "D"
                        FAmountCode(14) = "E"

                        ' The first three dividend and gain columns fill boxes 1 to 3.
                        ' UnrecapSec1250Gain, Section1202Gain, CollectiblesGain and
                        ' NondividendsDistributions then fill boxes 6 to 9, and PaymentAmount4 and
                        ' PaymentAmount5 are left untouched.
                        If Not (rs.Tables(0).Rows(0)("TotalOrdinaryDividends").ToString.Trim = "") Then .PaymentAmount1 = ObjFrm.TEST_ZERO(rs.Tables(0).Rows(0)("TotalOrdinaryDividends").ToString.Trim, 12)
                        If Not (rs.Tables(0).Rows(0)("QualifiedDividends").ToString.Trim = "") Then .PaymentAmount2 = ObjFrm.TEST_ZERO(rs.Tables(0).Rows(0)("QualifiedDividends").ToString.Trim, 12)
                        If Not (rs.Tables(0).Rows(0)("TotalCapitalGain").ToString.Trim = "") Then .PaymentAmount3 = ObjFrm.TEST_ZERO(rs.Tables(0).Rows(0)("TotalCapitalGain").ToString.Trim, 12)
                        If Not (rs.Tables(0).Rows(0)("UnrecapSec1250Gain").ToString.Trim = "") Then .PaymentAmount6 = ObjFrm.TEST_ZERO(rs.Tables(0).Rows(0)("UnrecapSec1250Gain").ToString.Trim, 12)
                        If Not (rs.Tables(0).Rows(0)("Section1202Gain").ToString.Trim = "") Then .PaymentAmount7 = ObjFrm.TEST_ZERO(rs.Tables(0).Rows(0)("Section1202Gain").ToString.Trim, 12)
                        If Not (rs.Tables(0).Rows(0)("CollectiblesGain").ToString.Trim = "") Then .PaymentAmount8 = ObjFrm.TEST_ZERO(rs.Tables(0).Rows(0)("CollectiblesGain").ToString.Trim, 12)
                        If Not (rs.Tables(0).Rows(0)("NondividendsDistributions").ToString.Trim = "") Then .PaymentAmount9 = ObjFrm.TEST_ZERO(rs.Tables(0).Rows(0)("NondividendsDistributions").ToString.Trim, 12)
                        ' The same FederalIncomeTaxWithheld column lands in a different box per
                        ' form. Here it goes to box A. In 1099B, 1099G, 1099INT, 1099MISC,
                        ' 1099OID, 1099PATR and 1099R it goes to box 4, and in W2G to box 2.
                        If Not (rs.Tables(0).Rows(0)("FederalIncomeTaxWithheld").ToString.Trim = "") Then .PaymentAmountA = ObjFrm.TEST_ZERO(rs.Tables(0).Rows(0)("FederalIncomeTaxWithheld").ToString.Trim, 12)
                        ' InvestmentExpenses fills box B here but box 7 under 1099OID.
                        ' ForeignTaxPaid fills box C here but box 6 under 1099INT.
                        If Not (rs.Tables(0).Rows(0)("InvestmentExpenses").ToString.Trim = "") Then .PaymentAmountB = ObjFrm.TEST_ZERO(rs.Tables(0).Rows(0)("InvestmentExpenses").ToString.Trim, 12)
                        If Not (rs.Tables(0).Rows(0)("ForeignTaxPaid").ToString.Trim = "") Then .PaymentAmountC = ObjFrm.TEST_ZERO(rs.Tables(0).Rows(0)("ForeignTaxPaid").ToString.Trim, 12)
                        ' The cash and noncash liquidation columns fill boxes D and E, the last
                        ' two letter boxes, matching codes "D" and "E" in slots 13 and 14.
                        If Not (rs.Tables(0).Rows(0)("CashLiquidationDistr").ToString.Trim = "") Then .PaymentAmountD = ObjFrm.TEST_ZERO(rs.Tables(0).Rows(0)("CashLiquidationDistr").ToString.Trim, 12)
                        If Not (rs.Tables(0).Rows(0)("NoncashLiquidationDistr").ToString.Trim = "") Then .PaymentAmountE = ObjFrm.TEST_ZERO(rs.Tables(0).Rows(0)("NoncashLiquidationDistr").ToString.Trim, 12)

                    ' 1099G marks seven slots: 1, 2, 4, 5, 6, 7 and 9. Slots 3 and 8 are skipped,
                    ' and this Case never writes their amounts.
                    Case "1099G"
                        FAmountCode(1) = "1"
                        FAmountCode(2) = "2"
                        FAmountCode(4) = "4"
                        FAmountCode(5) = "5"
                        FAmountCode(6) = "6"
                        FAmountCode(7) = "7"
                        FAmountCode(9) = "9"

                        ' UnemploymentCompensation fills box 1 and the state or local refund
                        ' column fills box 2. Box 3 has no line, matching the mark that is not set
                        ' above.
                        If Not (rs.Tables(0).Rows(0)("UnemploymentCompensation").ToString.Trim = "") Then .PaymentAmount1 = ObjFrm.TEST_ZERO(rs.Tables(0).Rows(0)("UnemploymentCompensation").ToString.Trim, 12)
                        If Not (rs.Tables(0).Rows(0)("StateOrLocalIncomeTaxRefundsCreditsOrOffsets").ToString.Trim = "") Then .PaymentAmount2 = ObjFrm.TEST_ZERO(rs.Tables(0).Rows(0)("StateOrLocalIncomeTaxRefundsCreditsOrOffsets").ToString.Trim, 12)
                        If Not (rs.Tables(0).Rows(0)("FederalIncomeTaxWithheld").ToString.Trim = "") Then .PaymentAmount4 = ObjFrm.TEST_ZERO(rs.Tables(0).Rows(0)("FederalIncomeTaxWithheld").ToString.Trim, 12)
                        ' ATAAPayments, TaxableGrants and AgriculturePayments fill boxes 5, 6 and
                        ' 7 in that order, and MarketGain fills box 9 after the skipped box 8.
                        If Not (rs.Tables(0).Rows(0)("ATAAPayments").ToString.Trim = "") Then .PaymentAmount5 = ObjFrm.TEST_ZERO(rs.Tables(0).Rows(0)("ATAAPayments").ToString.Trim, 12)
                        If Not (rs.Tables(0).Rows(0)("TaxableGrants").ToString.Trim = "") Then .PaymentAmount6 = ObjFrm.TEST_ZERO(rs.Tables(0).Rows(0)("TaxableGrants").ToString.Trim, 12)
                        If Not (rs.Tables(0).Rows(0)("AgriculturePayments").ToString.Trim = "") Then .PaymentAmount7 = ObjFrm.TEST_ZERO(rs.Tables(0).Rows(0)("AgriculturePayments").ToString.Trim, 12)
                        If Not (rs.Tables(0).Rows(0)("MarketGain").ToString.Trim = "") Then .PaymentAmount9 = ObjFrm.TEST_ZERO(rs.Tables(0).Rows(0)("MarketGain").ToString.Trim, 12)

                    ' 1099H marks every slot from 1 to 13.
                    Case "1099H"
                        ' Thirteen slots are marked, 1 to 13. Slot 14 is not written, so a code
                        ' "E" left by an earlier 1099DIV or 1099MISC call is still set after this
                        ' Case.
                        FAmountCode(1) = "1"
                        FAmountCode(2) = "2"
                        FAmountCode(3) = "3"
                        FAmountCode(4) = "4"
                        FAmountCode(5) = "5"
                        FAmountCode(6) = "6"
                        FAmountCode(7) = "7"
                        FAmountCode(8) = "8"
                        FAmountCode(9) = "9"
                        FAmountCode(10) = "A"
                        FAmountCode(11) = "B"
                        FAmountCode(12) = "C"
                        FAmountCode(13) = "D"

                        ' Box 1 takes the gross amount, then the months fill the following boxes
                        ' in order. Jan goes to 2 and Aug to 9, then Sept to A, Oct to B, Nov to C
                        ' and Dec to D. That is thirteen boxes in all, matching the thirteen codes
                        ' above.
                        If Not (rs.Tables(0).Rows(0)("GrossAmountOfHealthInsuranceAdvancePayments").ToString.Trim = "") Then .PaymentAmount1 = ObjFrm.TEST_ZERO(rs.Tables(0).Rows(0)("GrossAmountOfHealthInsuranceAdvancePayments").ToString.Trim, 12)
                        ' The month columns are looked up by the exact strings shown. Most are
                        ' three letters, but June, July and Sept have four, so a new or renamed
                        ' column has to use the name stored in the table.
                        If Not (rs.Tables(0).Rows(0)("Jan").ToString.Trim = "") Then .PaymentAmount2 = ObjFrm.TEST_ZERO(rs.Tables(0).Rows(0)("Jan").ToString.Trim, 12)
                        If Not (rs.Tables(0).Rows(0)("Feb").ToString.Trim = "") Then .PaymentAmount3 = ObjFrm.TEST_ZERO(rs.Tables(0).Rows(0)("Feb").ToString.Trim, 12)
                        If Not (rs.Tables(0).Rows(0)("Mar").ToString.Trim = "") Then .PaymentAmount4 = ObjFrm.TEST_ZERO(rs.Tables(0).Rows(0)("Mar").ToString.Trim, 12)
                        If Not (rs.Tables(0).Rows(0)("Apr").ToString.Trim = "") Then .PaymentAmount5 = ObjFrm.TEST_ZERO(rs.Tables(0).Rows(0)("Apr").ToString.Trim, 12)
                        If Not (rs.Tables(0).Rows(0)("May").ToString.Trim = "") Then .PaymentAmount6 = ObjFrm.TEST_ZERO(rs.Tables(0).Rows(0)("May").ToString.Trim, 12)
                        If Not (rs.Tables(0).Rows(0)("June").ToString.Trim = "") Then .PaymentAmount7 = ObjFrm.TEST_ZERO(rs.Tables(0).Rows(0)("June").ToString.Trim, 12)
                        If Not (rs.Tables(0).Rows(0)("July").ToString.Trim = "") Then .PaymentAmount8 = ObjFrm.TEST_ZERO(rs.Tables(0).Rows(0)("July").ToString.Trim, 12)
                        If Not (rs.Tables(0).Rows(0)("Aug").ToString.Trim = "") Then .PaymentAmount9 = ObjFrm.TEST_ZERO(rs.Tables(0).Rows(0)("Aug").ToString.Trim, 12)
                        ' From Sept on, the boxes switch from digits to letters. Sept fills
                        ' PaymentAmountA and Dec fills PaymentAmountD, matching codes "A" to "D"
                        ' in slots 10 to 13.
                        If Not (rs.Tables(0).Rows(0)("Sept").ToString.Trim = "") Then .PaymentAmountA = ObjFrm.TEST_ZERO(rs.Tables(0).Rows(0)("Sept").ToString.Trim, 12)
                        If Not (rs.Tables(0).Rows(0)("Oct").ToString.Trim = "") Then .PaymentAmountB = ObjFrm.TEST_ZERO(rs.Tables(0).Rows(0)("Oct").ToString.Trim, 12)
                        If Not (rs.Tables(0).Rows(0)("Nov").ToString.Trim = "") Then .PaymentAmountC = ObjFrm.TEST_ZERO(rs.Tables(0).Rows(0)("Nov").ToString.Trim, 12)
                        If Not (rs.Tables(0).Rows(0)("Dec").ToString.Trim = "") Then .PaymentAmountD = ObjFrm.TEST_ZERO(rs.Tables(0).Rows(0)("Dec").ToString.Trim, 12)

                    ' 1099INT skips box 7. The amounts jump from box 6 to box 8.
                    Case "1099INT"
                        ' Eight slots are marked: 1 to 6, 8 and 9. Slot 7 keeps any earlier mark,
                        ' and the letter slots 10 to 14 are left unchanged.
                        FAmountCode(1) = "1"
                        FAmountCode(2) = "2"
                        FAmountCode(3) = "3"
                        FAmountCode(4) = "4"
                        FAmountCode(5) = "5"
                        FAmountCode(6) = "6"
                        FAmountCode(8) = "8"
                        FAmountCode(9) = "9"

                        ' InterestIncomeNotIncludeInBox3 fills box 1, EarlyWithdrawalPenalty box
                        ' 2, the savings bond and treasury interest column box 3, and withholding
                        ' box 4. EarlyWithdrawalPenalty goes to box 3 under 1099OID instead.
                        If Not (rs.Tables(0).Rows(0)("InterestIncomeNotIncludeInBox3").ToString.Trim = "") Then .PaymentAmount1 = ObjFrm.TEST_ZERO(rs.Tables(0).Rows(0)("InterestIncomeNotIncludeInBox3").ToString.Trim, 12)
                        If Not (rs.Tables(0).Rows(0)("EarlyWithdrawalPenalty").ToString.Trim = "") Then .PaymentAmount2 = ObjFrm.TEST_ZERO(rs.Tables(0).Rows(0)("EarlyWithdrawalPenalty").ToString.Trim, 12)
                        If Not (rs.Tables(0).Rows(0)("InterestOnUSSavingsBondsAndTreasObligations").ToString.Trim = "") Then .PaymentAmount3 = ObjFrm.TEST_ZERO(rs.Tables(0).Rows(0)("InterestOnUSSavingsBondsAndTreasObligations").ToString.Trim, 12)
                        If Not (rs.Tables(0).Rows(0)("FederalIncomeTaxWithheld").ToString.Trim = "") Then .PaymentAmount4 = ObjFrm.TEST_ZERO(rs.Tables(0).Rows(0)("FederalIncomeTaxWithheld").ToString.Trim, 12)
                        ' The column name "InverstmentExpenses" is read exactly as spelled, while
                        ' 1099DIV and 1099OID read "InvestmentExpenses". A name that does not
                        ' match a table column throws, so the spelling has to follow the stored
                        ' column, not the word.
                        If Not (rs.Tables(0).Rows(0)("InverstmentExpenses").ToString.Trim = "") Then .PaymentAmount5 = ObjFrm.TEST_ZERO(rs.Tables(0).Rows(0)("InverstmentExpenses").ToString.Trim, 12)
                        If Not (rs.Tables(0).Rows(0)("ForeignTaxPaid").ToString.Trim = "") Then .PaymentAmount6 = ObjFrm.TEST_ZERO(rs.Tables(0).Rows(0)("ForeignTaxPaid").ToString.Trim, 12)
                        ' TaxExemptInterest and SpecifiedPrivateActivityBond fill boxes 8 and 9,
                        ' after the gap at box 7.
                        If Not (rs.Tables(0).Rows(0)("TaxExemptInterest").ToString.Trim = "") Then .PaymentAmount8 = ObjFrm.TEST_ZERO(rs.Tables(0).Rows(0)("TaxExemptInterest").ToString.Trim, 12)
                        If Not (rs.Tables(0).Rows(0)("SpecifiedPrivateActivityBond").ToString.Trim = "") Then .PaymentAmount9 = ObjFrm.TEST_ZERO(rs.Tables(0).Rows(0)("SpecifiedPrivateActivityBond").ToString.Trim, 12)

                    ' 1099LTC reports boxes 1 and 2.
                    Case "1099LTC"
                        ' Two slots are marked. GrossLongTermCareBenefitsPaid fills box 1 and
                        ' AcceleratedDeathBenefitsPaid fills box 2. A blank in either leaves that
                        ' box's earlier amount in place while its code stays marked.
                        FAmountCode(1) = "1"
                        FAmountCode(2) = "2"
                        If Not (rs.Tables(0).Rows(0)("GrossLongTermCareBenefitsPaid").ToString.Trim = "") Then .PaymentAmount1 = ObjFrm.TEST_ZERO(rs.Tables(0).Rows(0)("GrossLongTermCareBenefitsPaid").ToString.Trim, 12)
                        If Not (rs.Tables(0).Rows(0)("AcceleratedDeathBenefitsPaid").ToString.Trim = "") Then .PaymentAmount2 = ObjFrm.TEST_ZERO(rs.Tables(0).Rows(0)("AcceleratedDeathBenefitsPaid").ToString.Trim, 12)

                    ' 1099MISC skips box 9 and goes straight from box 8 to the letter boxes A to
                    ' E.
                    Case "1099MISC"
                        ' Thirteen slots are marked: 1 to 8 and 10 to 14. Slot 9 keeps any mark
                        ' from an earlier call, for example a "9" set by a 1099B call for a
                        ' previous record.
                        FAmountCode(1) = "1"
                        FAmountCode(2) = "2"
                        FAmountCode(3) = "3"
                        FAmountCode(4) = "4"
                        FAmountCode(5) = "5"
                        FAmountCode(6) = "6"
                        FAmountCode(7) = "7"
                        FAmountCode(8) = "8"
                        FAmountCode(10) = "A"
                        FAmountCode(11) = "B"
                        FAmountCode(12) = "C"
                        FAmountCode(13) = "D"
                        FAmountCode(14) = "E"

                        ' Rents, Royalties and OtherIncome fill boxes 1, 2 and 3, and withholding
                        ' fills box 4. The fishing, medical, nonemployee and substitute payment
                        ' columns then fill boxes 5 to 8.
                        If Not (rs.Tables(0).Rows(0)("Rents").ToString.Trim = "") Then .PaymentAmount1 = ObjFrm.TEST_ZERO(rs.Tables(0).Rows(0)("Rents").ToString.Trim, 12)
                        If Not (rs.Tables(0).Rows(0)("Royalties").ToString.Trim = "") Then .PaymentAmount2 = ObjFrm.TEST_ZERO(rs.Tables(0).Rows(0)("Royalties").ToString.Trim, 12)
                        If Not (rs.Tables(0).Rows(0)("OtherIncome").ToString.Trim = "") Then .PaymentAmount3 = ObjFrm.TEST_ZERO(rs.Tables(0).Rows(0)("OtherIncome").ToString.Trim, 12)
                        If Not (rs.Tables(0).Rows(0)("FederalIncomeTaxWithheld").ToString.Trim = "") Then .PaymentAmount4 = ObjFrm.TEST_ZERO(rs.Tables(0).Rows(0)("FederalIncomeTaxWithheld").ToString.Trim, 12)
                        If Not (rs.Tables(0).Rows(0)("FishingBoatProceeds").ToString.Trim = "") Then .PaymentAmount5 = ObjFrm.TEST_ZERO(rs.Tables(0).Rows(0)("FishingBoatProceeds").ToString.Trim, 12)
                        If Not (rs.Tables(0).Rows(0)("MedicalAndHealthCarePayments").ToString.Trim = "") Then .PaymentAmount6 = ObjFrm.TEST_ZERO(rs.Tables(0).Rows(0)("MedicalAndHealthCarePayments").ToString.Trim, 12)
                        If Not (rs.Tables(0).Rows(0)("NonemployeeCompensation").ToString.Trim = "") Then .PaymentAmount7 = ObjFrm.TEST_ZERO(rs.Tables(0).Rows(0)("NonemployeeCompensation").ToString.Trim, 12)
                        If Not (rs.Tables(0).Rows(0)("SubstitutePaymentsInLieuOfDividendsOrInterest").ToString.Trim = "") Then .PaymentAmount8 = ObjFrm.TEST_ZERO(rs.Tables(0).Rows(0)("SubstitutePaymentsInLieuOfDividendsOrInterest").ToString.Trim, 12)
                        ' The letter boxes take CropInsuranceProceeds as A,
                        ' ExcessGoldenParachutePayments as B, GrossProceedsPaidToAnAttorney as C,
                        ' and the two Section409A columns as D and E. Those two column names
                        ' differ only in their last word, so each must be written exactly as
                        ' stored.
                        If Not (rs.Tables(0).Rows(0)("CropInsuranceProceeds").ToString.Trim = "") Then .PaymentAmountA = ObjFrm.TEST_ZERO(rs.Tables(0).Rows(0)("CropInsuranceProceeds").ToString.Trim, 12)
                        If Not (rs.Tables(0).Rows(0)("ExcessGoldenParachutePayments").ToString.Trim = "") Then .PaymentAmountB = ObjFrm.TEST_ZERO(rs.Tables(0).Rows(0)("ExcessGoldenParachutePayments").ToString.Trim, 12)
                        If Not (rs.Tables(0).Rows(0)("GrossProceedsPaidToAnAttorney").ToString.Trim = "") Then .PaymentAmountC = ObjFrm.TEST_ZERO(rs.Tables(0).Rows(0)("GrossProceedsPaidToAnAttorney").ToString.Trim, 12)
                        If Not (rs.Tables(0).Rows(0)("Section409Adeferrals").ToString.Trim = "") Then .PaymentAmountD = ObjFrm.TEST_ZERO(rs.Tables(0).Rows(0)("Section409Adeferrals").ToString.Trim, 12)
                        If Not (rs.Tables(0).Rows(0)("Section409Aincome").ToString.Trim = "") Then .PaymentAmountE = ObjFrm.TEST_ZERO(rs.Tables(0).Rows(0)("Section409Aincome").ToString.Trim, 12)

                    ' 1099OID skips box 5.
                    Case "1099OID"
                        ' Six slots are marked: 1 to 4, 6 and 7. Slot 5 keeps any earlier mark,
                        ' and nothing from slot 8 upward is written.
                        FAmountCode(1) = "1"
                        FAmountCode(2) = "2"
                        FAmountCode(3) = "3"
                        FAmountCode(4) = "4"
                        FAmountCode(6) = "6"
                        FAmountCode(7) = "7"

                        ' OriginalIssueDiscount fills box 1 and OtherPeriodicInterest box 2.
                        ' EarlyWithdrawalPenalty lands in box 3 here, one box later than under
                        ' 1099INT.
                        If Not (rs.Tables(0).Rows(0)("OriginalIssueDiscount").ToString.Trim = "") Then .PaymentAmount1 = ObjFrm.TEST_ZERO(rs.Tables(0).Rows(0)("OriginalIssueDiscount").ToString.Trim, 12)
                        If Not (rs.Tables(0).Rows(0)("OtherPeriodicInterest").ToString.Trim = "") Then .PaymentAmount2 = ObjFrm.TEST_ZERO(rs.Tables(0).Rows(0)("OtherPeriodicInterest").ToString.Trim, 12)
                        If Not (rs.Tables(0).Rows(0)("EarlyWithdrawalPenalty").ToString.Trim = "") Then .PaymentAmount3 = ObjFrm.TEST_ZERO(rs.Tables(0).Rows(0)("EarlyWithdrawalPenalty").ToString.Trim, 12)
                        If Not (rs.Tables(0).Rows(0)("FederalIncomeTaxWithheld").ToString.Trim = "") Then .PaymentAmount4 = ObjFrm.TEST_ZERO(rs.Tables(0).Rows(0)("FederalIncomeTaxWithheld").ToString.Trim, 12)
                        ' The box 6 column is looked up as
                        ' "OrginalIssueDiscountOnUSTreasuryObligations" while the box 1 column is
                        ' "OriginalIssueDiscount". Each is matched exactly as written, and
                        ' InvestmentExpenses below fills box 7.
                        If Not (rs.Tables(0).Rows(0)("OrginalIssueDiscountOnUSTreasuryObligations").ToString.Trim = "") Then .PaymentAmount6 = ObjFrm.TEST_ZERO(rs.Tables(0).Rows(0)("OrginalIssueDiscountOnUSTreasuryObligations").ToString.Trim, 12)
                        If Not (rs.Tables(0).Rows(0)("InvestmentExpenses").ToString.Trim = "") Then .PaymentAmount7 = ObjFrm.TEST_ZERO(rs.Tables(0).Rows(0)("InvestmentExpenses").ToString.Trim, 12)

                    ' 1099PATR fills boxes 1 to 9 plus A, and Credit10 goes to box A.
                    Case "1099PATR"
                        ' Ten slots are marked, 1 to 9 and A. Slots 11 to 14 keep whatever codes
                        ' earlier calls left in them.
                        FAmountCode(1) = "1"
                        FAmountCode(2) = "2"
                        FAmountCode(3) = "3"
                        FAmountCode(4) = "4"
                        FAmountCode(5) = "5"
                        FAmountCode(6) = "6"
                        FAmountCode(7) = "7"
                        FAmountCode(8) = "8"
                        FAmountCode(9) = "9"
                        FAmountCode(10) = "A"

                        ' PatronageDividends, NonpatronageDistributions and
                        ' PerUnitRetainAllocations fill boxes 1 to 3, withholding fills box 4, and
                        ' the redemption column fills box 5.
                        If Not (rs.Tables(0).Rows(0)("PatronageDividends").ToString.Trim = "") Then .PaymentAmount1 = ObjFrm.TEST_ZERO(rs.Tables(0).Rows(0)("PatronageDividends").ToString.Trim, 12)
                        If Not (rs.Tables(0).Rows(0)("NonpatronageDistributions").ToString.Trim = "") Then .PaymentAmount2 = ObjFrm.TEST_ZERO(rs.Tables(0).Rows(0)("NonpatronageDistributions").ToString.Trim, 12)
                        If Not (rs.Tables(0).Rows(0)("PerUnitRetainAllocations").ToString.Trim = "") Then .PaymentAmount3 = ObjFrm.TEST_ZERO(rs.Tables(0).Rows(0)("PerUnitRetainAllocations").ToString.Trim, 12)
                        If Not (rs.Tables(0).Rows(0)("FederalIncomeTaxWithheld").ToString.Trim = "") Then .PaymentAmount4 = ObjFrm.TEST_ZERO(rs.Tables(0).Rows(0)("FederalIncomeTaxWithheld").ToString.Trim, 12)
                        If Not (rs.Tables(0).Rows(0)("RedemptionOfNonqualifiedNoticesandRetainAllocations").ToString.Trim = "") Then .PaymentAmount5 = ObjFrm.TEST_ZERO(rs.Tables(0).Rows(0)("RedemptionOfNonqualifiedNoticesandRetainAllocations").ToString.Trim, 12)
                        ' CertainCredits, InvestmentCredit, WorkOpportunityCredit and
                        ' PatronOfAmtAdjustment fill boxes 6 to 9 in that order, which leaves
                        ' Credit10 as the only letter box amount.
                        If Not (rs.Tables(0).Rows(0)("CertainCredits").ToString.Trim = "") Then .PaymentAmount6 = ObjFrm.TEST_ZERO(rs.Tables(0).Rows(0)("CertainCredits").ToString.Trim, 12)
                        If Not (rs.Tables(0).Rows(0)("InvestmentCredit").ToString.Trim = "") Then .PaymentAmount7 = ObjFrm.TEST_ZERO(rs.Tables(0).Rows(0)("InvestmentCredit").ToString.Trim, 12)
                        If Not (rs.Tables(0).Rows(0)("WorkOpportunityCredit").ToString.Trim = "") Then .PaymentAmount8 = ObjFrm.TEST_ZERO(rs.Tables(0).Rows(0)("WorkOpportunityCredit").ToString.Trim, 12)
                        If Not (rs.Tables(0).Rows(0)("PatronOfAmtAdjustment").ToString.Trim = "") Then .PaymentAmount9 = ObjFrm.TEST_ZERO(rs.Tables(0).Rows(0)("PatronOfAmtAdjustment").ToString.Trim, 12)
                        If Not (rs.Tables(0).Rows(0)("Credit10").ToString.Trim = "") Then .PaymentAmountA = ObjFrm.TEST_ZERO(rs.Tables(0).Rows(0)("Credit10").ToString.Trim, 12)

                    ' 1099Q fills boxes 1 to 3. GrossDistribution is also box 1 in 1099R and
                    ' 1099SA.
                    Case "1099Q"
                        ' Three slots are marked. Earnings fills box 2 and Basis fills box 3, and
                        ' slots 4 to 14 are not touched by this Case.
                        FAmountCode(1) = "1"
                        FAmountCode(2) = "2"
                        FAmountCode(3) = "3"
                        If Not (rs.Tables(0).Rows(0)("GrossDistribution").ToString.Trim = "") Then .PaymentAmount1 = ObjFrm.TEST_ZERO(rs.Tables(0).Rows(0)("GrossDistribution").ToString.Trim, 12)
                        If Not (rs.Tables(0).Rows(0)("Earnings").ToString.Trim = "") Then .PaymentAmount2 = ObjFrm.TEST_ZERO(rs.Tables(0).Rows(0)("Earnings").ToString.Trim, 12)
                        If Not (rs.Tables(0).Rows(0)("Basis").ToString.Trim = "") Then .PaymentAmount3 = ObjFrm.TEST_ZERO(rs.Tables(0).Rows(0)("Basis").ToString.Trim, 12)

                    ' 1099R skips box 7 and marks boxes 8, 9 and A.
                    Case "1099R"
                        ' Nine slots are marked: 1 to 6, 8, 9 and A. Slot 7 keeps any earlier
                        ' mark, as in 1099INT and 5498, which also skip it.
                        FAmountCode(1) = "1"
                        FAmountCode(2) = "2"
                        FAmountCode(3) = "3"
                        FAmountCode(4) = "4"
                        FAmountCode(5) = "5"
                        FAmountCode(6) = "6"
                        FAmountCode(8) = "8"
                        FAmountCode(9) = "9"
                        FAmountCode(10) = "A"
                        ' TaxableAmount fills box 2, CapitalGain box 3 and withholding box 4.
                        ' EmployeeContributions and
                        ' NetUnrealizedAppreciationInEmployerOfSecurities fill boxes 5 and 6.
                        If Not (rs.Tables(0).Rows(0)("GrossDistribution").ToString.Trim = "") Then .PaymentAmount1 = ObjFrm.TEST_ZERO(rs.Tables(0).Rows(0)("GrossDistribution").ToString.Trim, 12)
                        If Not (rs.Tables(0).Rows(0)("TaxableAmount").ToString.Trim = "") Then .PaymentAmount2 = ObjFrm.TEST_ZERO(rs.Tables(0).Rows(0)("TaxableAmount").ToString.Trim, 12)
                        If Not (rs.Tables(0).Rows(0)("CapitalGain").ToString.Trim = "") Then .PaymentAmount3 = ObjFrm.TEST_ZERO(rs.Tables(0).Rows(0)("CapitalGain").ToString.Trim, 12)
                        If Not (rs.Tables(0).Rows(0)("FederalIncomeTaxWithheld").ToString.Trim = "") Then .PaymentAmount4 = ObjFrm.TEST_ZERO(rs.Tables(0).Rows(0)("FederalIncomeTaxWithheld").ToString.Trim, 12)
                        If Not (rs.Tables(0).Rows(0)("EmployeeContributions").ToString.Trim = "") Then .PaymentAmount5 = ObjFrm.TEST_ZERO(rs.Tables(0).Rows(0)("EmployeeContributions").ToString.Trim, 12)
                        If Not (rs.Tables(0).Rows(0)("NetUnrealizedAppreciationInEmployerOfSecurities").ToString.Trim = "") Then .PaymentAmount6 = ObjFrm.TEST_ZERO(rs.Tables(0).Rows(0)("NetUnrealizedAppreciationInEmployerOfSecurities").ToString.Trim, 12)
                        ' Other fills box 8 and TotalEmployeeContributions fills box 9, after the
                        ' gap at box 7.
                        If Not (rs.Tables(0).Rows(0)("Other").ToString.Trim = "") Then .PaymentAmount8 = ObjFrm.TEST_ZERO(rs.Tables(0).Rows(0)("Other").ToString.Trim, 12)
                        If Not (rs.Tables(0).Rows(0)("TotalEmployeeContributions").ToString.Trim = "") Then .PaymentAmount9 = ObjFrm.TEST_ZERO(rs.Tables(0).Rows(0)("TotalEmployeeContributions").ToString.Trim, 12)
                        If Not (rs.Tables(0).Rows(0)("DistributionCode").ToString.Trim = "") Then .PaymentAmountA = ObjFrm.TEST_ZERO(rs.Tables(0).Rows(0)("GrossDistribution").ToString.Trim, 12)

                    ' 1099S reports boxes 2 and 5 only.
                    Case "1099S"
                        ' Only boxes 2 and 5 are marked. BuyerOfPartOfRealEstateTax fills box 5,
                        ' and GrossProceeds fills box 2 here while 1098C sends it to box 4.
                        FAmountCode(2) = "2"
                        FAmountCode(5) = "5"
                        If Not (rs.Tables(0).Rows(0)("GrossProceeds").ToString.Trim = "") Then .PaymentAmount2 = ObjFrm.TEST_ZERO(rs.Tables(0).Rows(0)("GrossProceeds").ToString.Trim, 12)
                        If Not (rs.Tables(0).Rows(0)("BuyerOfPartOfRealEstateTax").ToString.Trim = "") Then .PaymentAmount5 = ObjFrm.TEST_ZERO(rs.Tables(0).Rows(0)("BuyerOfPartOfRealEstateTax").ToString.Trim, 12)

                    ' 1099SA skips box 3. FmvOnDateOfDeath goes to box 4.
                    Case "1099SA"
                        ' Three slots are marked: 1, 2 and 4. EarningsOnExcessCont fills box 2,
                        ' and slot 3 keeps any earlier mark.
                        FAmountCode(1) = "1"
                        FAmountCode(2) = "2"
                        FAmountCode(4) = "4"
                        If Not (rs.Tables(0).Rows(0)("GrossDistribution").ToString.Trim = "") Then .PaymentAmount1 = ObjFrm.TEST_ZERO(rs.Tables(0).Rows(0)("GrossDistribution").ToString.Trim, 12)
                        If Not (rs.Tables(0).Rows(0)("EarningsOnExcessCont").ToString.Trim = "") Then .PaymentAmount2 = ObjFrm.TEST_ZERO(rs.Tables(0).Rows(0)("EarningsOnExcessCont").ToString.Trim, 12)
                        If Not (rs.Tables(0).Rows(0)("FmvOnDateOfDeath").ToString.Trim = "") Then .PaymentAmount4 = ObjFrm.TEST_ZERO(rs.Tables(0).Rows(0)("FmvOnDateOfDeath").ToString.Trim, 12)

                    ' 3921 reports boxes 3 and 4 only.
                    Case "3921"
                        ' Two slots are marked. ExercisePrice fills box 3 and FairMarketValue
                        ' fills box 4. The same FairMarketValue column fills box 5 under 5498SA.
                        FAmountCode(3) = "3"
                        FAmountCode(4) = "4"
                        If Not (rs.Tables(0).Rows(0)("ExercisePrice").ToString.Trim = "") Then .PaymentAmount3 = ObjFrm.TEST_ZERO(rs.Tables(0).Rows(0)("ExercisePrice").ToString.Trim, 12)
                        If Not (rs.Tables(0).Rows(0)("FairMarketValue").ToString.Trim = "") Then .PaymentAmount4 = ObjFrm.TEST_ZERO(rs.Tables(0).Rows(0)("FairMarketValue").ToString.Trim, 12)

                    ' 3922 uses boxes 3, 4, 5 and 8. ExercisePrice goes to box 5 here but to box 3
                    ' in 3921.
                    Case "3922"
                        ' Four slots are marked: 3, 4, 5 and 8. Slots 1, 2, 6 and 7 are left as
                        ' they were.
                        FAmountCode(3) = "3"
                        FAmountCode(4) = "4"
                        FAmountCode(5) = "5"
                        FAmountCode(8) = "8"

                        ' The grant date fair value fills box 3, the exercise date fair value box
                        ' 4, and ExercisePrice box 5. ExercisePriceBox1 fills box 8 despite the
                        ' "Box1" in its name, because the box is set by the field it is assigned
                        ' to.
                        If Not (rs.Tables(0).Rows(0)("FairMarketValueOnGrantDate").ToString.Trim = "") Then .PaymentAmount3 = ObjFrm.TEST_ZERO(rs.Tables(0).Rows(0)("FairMarketValueOnGrantDate").ToString.Trim, 12)
                        If Not (rs.Tables(0).Rows(0)("FairMarketValueOnExercisePrice").ToString.Trim = "") Then .PaymentAmount4 = ObjFrm.TEST_ZERO(rs.Tables(0).Rows(0)("FairMarketValueOnExercisePrice").ToString.Trim, 12)
                        If Not (rs.Tables(0).Rows(0)("ExercisePrice").ToString.Trim = "") Then .PaymentAmount5 = ObjFrm.TEST_ZERO(rs.Tables(0).Rows(0)("ExercisePrice").ToString.Trim, 12)
                        If Not (rs.Tables(0).Rows(0)("ExercisePriceBox1").ToString.Trim = "") Then .PaymentAmount8 = ObjFrm.TEST_ZERO(rs.Tables(0).Rows(0)("ExercisePriceBox1").ToString.Trim, 12)

                    ' 5498 skips box 7 and runs through the letter boxes up to D.
                    Case "5498"
                        ' Twelve slots are marked: 1 to 6, 8, 9, and A to D. Slots 7 and 14 keep
                        ' any earlier mark.
                        FAmountCode(1) = "1"
                        FAmountCode(2) = "2"
                        FAmountCode(3) = "3"
                        FAmountCode(4) = "4"
                        FAmountCode(5) = "5"
                        FAmountCode(6) = "6"
                        FAmountCode(8) = "8"
                        FAmountCode(9) = "9"
                        FAmountCode(10) = "A"
                        FAmountCode(11) = "B"
                        FAmountCode(12) = "C"
                        FAmountCode(13) = "D"
                        ' The IRA, rollover, Roth conversion and recharacterized columns fill
                        ' boxes 1 to 4, the account value fills box 5, and LifeInsuranceCost fills
                        ' box 6.
                        If Not (rs.Tables(0).Rows(0)("IraContributions").ToString.Trim = "") Then .PaymentAmount1 = ObjFrm.TEST_ZERO(rs.Tables(0).Rows(0)("IraContributions").ToString.Trim, 12)
                        If Not (rs.Tables(0).Rows(0)("RolloverContributions").ToString.Trim = "") Then .PaymentAmount2 = ObjFrm.TEST_ZERO(rs.Tables(0).Rows(0)("RolloverContributions").ToString.Trim, 12)
                        If Not (rs.Tables(0).Rows(0)("RothIraConversionAmount").ToString.Trim = "") Then .PaymentAmount3 = ObjFrm.TEST_ZERO(rs.Tables(0).Rows(0)("RothIraConversionAmount").ToString.Trim, 12)
                        If Not (rs.Tables(0).Rows(0)("RecharacterizedContributions").ToString.Trim = "") Then .PaymentAmount4 = ObjFrm.TEST_ZERO(rs.Tables(0).Rows(0)("RecharacterizedContributions").ToString.Trim, 12)
                        If Not (rs.Tables(0).Rows(0)("FairMarketValueOfAccount").ToString.Trim = "") Then .PaymentAmount5 = ObjFrm.TEST_ZERO(rs.Tables(0).Rows(0)("FairMarketValueOfAccount").ToString.Trim, 12)
                        If Not (rs.Tables(0).Rows(0)("LifeInsuranceCost").ToString.Trim = "") Then .PaymentAmount6 = ObjFrm.TEST_ZERO(rs.Tables(0).Rows(0)("LifeInsuranceCost").ToString.Trim, 12)
                        ' SepContributions and SimpleContributions fill boxes 8 and 9, after the
                        ' gap at box 7.
                        If Not (rs.Tables(0).Rows(0)("SepContributions").ToString.Trim = "") Then .PaymentAmount8 = ObjFrm.TEST_ZERO(rs.Tables(0).Rows(0)("SepContributions").ToString.Trim, 12)
                        If Not (rs.Tables(0).Rows(0)("SimpleContributions").ToString.Trim = "") Then .PaymentAmount9 = ObjFrm.TEST_ZERO(rs.Tables(0).Rows(0)("SimpleContributions").ToString.Trim, 12)
                        ' RothIraContributions, RMDamount, PostponedContribution and Repayment
                        ' fill letter boxes A to D, in the same order as codes "A" to "D" above.
                        If Not (rs.Tables(0).Rows(0)("RothIraContributions").ToString.Trim = "") Then .PaymentAmountA = ObjFrm.TEST_ZERO(rs.Tables(0).Rows(0)("RothIraContributions").ToString.Trim, 12)
                        If Not (rs.Tables(0).Rows(0)("RMDamount").ToString.Trim = "") Then .PaymentAmountB = ObjFrm.TEST_ZERO(rs.Tables(0).Rows(0)("RMDamount").ToString.Trim, 12)
                        If Not (rs.Tables(0).Rows(0)("PostponedContribution").ToString.Trim = "") Then .PaymentAmountC = ObjFrm.TEST_ZERO(rs.Tables(0).Rows(0)("PostponedContribution").ToString.Trim, 12)
                        ' Repayment fills box D. A throw on any earlier line of this Case leaves
                        ' PaymentAmountD as it was, even though code "D" is already set.
                        If Not (rs.Tables(0).Rows(0)("Repayment").ToString.Trim = "") Then .PaymentAmountD = ObjFrm.TEST_ZERO(rs.Tables(0).Rows(0)("Repayment").ToString.Trim, 12)

                    ' 5498ESA reports boxes 1 and 2.
                    Case "5498ESA"
                        ' Two slots are marked. CoverdellEsaContributions fills box 1 and
                        ' RolloverContributions fills box 2.
                        FAmountCode(1) = "1"
                        FAmountCode(2) = "2"
                        If Not (rs.Tables(0).Rows(0)("CoverdellEsaContributions").ToString.Trim = "") Then .PaymentAmount1 = ObjFrm.TEST_ZERO(rs.Tables(0).Rows(0)("CoverdellEsaContributions").ToString.Trim, 12)
                        If Not (rs.Tables(0).Rows(0)("RolloverContributions").ToString.Trim = "") Then .PaymentAmount2 = ObjFrm.TEST_ZERO(rs.Tables(0).Rows(0)("RolloverContributions").ToString.Trim, 12)

                    ' 5498SA fills boxes 1 to 5. RolloverContributions goes to box 4 here, but to
                    ' box 2 in 5498 and 5498ESA.
                    Case "5498SA"
                        ' Five slots are marked, 1 to 5, and nothing above slot 5 is written.
                        FAmountCode(1) = "1"
                        FAmountCode(2) = "2"
                        FAmountCode(3) = "3"
                        FAmountCode(4) = "4"
                        FAmountCode(5) = "5"
                        ' EmployeeSelfEmployed fills box 1, TotalContributions box 2, and
                        ' TotalHSAArcherMSA box 3. FairMarketValue fills box 5.
                        If Not (rs.Tables(0).Rows(0)("EmployeeSelfEmployed").ToString.Trim = "") Then .PaymentAmount1 = ObjFrm.TEST_ZERO(rs.Tables(0).Rows(0)("EmployeeSelfEmployed").ToString.Trim, 12)
                        If Not (rs.Tables(0).Rows(0)("TotalContributions").ToString.Trim = "") Then .PaymentAmount2 = ObjFrm.TEST_ZERO(rs.Tables(0).Rows(0)("TotalContributions").ToString.Trim, 12)
                        If Not (rs.Tables(0).Rows(0)("TotalHSAArcherMSA").ToString.Trim = "") Then .PaymentAmount3 = ObjFrm.TEST_ZERO(rs.Tables(0).Rows(0)("TotalHSAArcherMSA").ToString.Trim, 12)
                        If Not (rs.Tables(0).Rows(0)("RolloverContributions").ToString.Trim = "") Then .PaymentAmount4 = ObjFrm.TEST_ZERO(rs.Tables(0).Rows(0)("RolloverContributions").ToString.Trim, 12)
                        If Not (rs.Tables(0).Rows(0)("FairMarketValue").ToString.Trim = "") Then .PaymentAmount5 = ObjFrm.TEST_ZERO(rs.Tables(0).Rows(0)("FairMarketValue").ToString.Trim, 12)

                    ' 8935 fills boxes 1 to 6. Columns Amount2b to Amount6b go to boxes 2 to 6 in
                    ' the same order.
                    Case "8935"
                        ' Six slots are marked, 1 to 6, so this Case writes no letter slot.
                        FAmountCode(1) = "1"
                        FAmountCode(2) = "2"
                        FAmountCode(3) = "3"
                        FAmountCode(4) = "4"
                        FAmountCode(5) = "5"
                        FAmountCode(6) = "6"
                        ' TotalPayments fills box 1. For example, if Amount4b holds " " and the
                        ' other five hold figures, PaymentAmount4 keeps its previous value, the
                        ' other five are replaced, and code 4 is still marked.
                        If Not (rs.Tables(0).Rows(0)("TotalPayments").ToString.Trim = "") Then .PaymentAmount1 = ObjFrm.TEST_ZERO(rs.Tables(0).Rows(0)("TotalPayments").ToString.Trim, 12)
                        If Not (rs.Tables(0).Rows(0)("Amount2b").ToString.Trim = "") Then .PaymentAmount2 = ObjFrm.TEST_ZERO(rs.Tables(0).Rows(0)("Amount2b").ToString.Trim, 12)
                        If Not (rs.Tables(0).Rows(0)("Amount3b").ToString.Trim = "") Then .PaymentAmount3 = ObjFrm.TEST_ZERO(rs.Tables(0).Rows(0)("Amount3b").ToString.Trim, 12)
                        If Not (rs.Tables(0).Rows(0)("Amount4b").ToString.Trim = "") Then .PaymentAmount4 = ObjFrm.TEST_ZERO(rs.Tables(0).Rows(0)("Amount4b").ToString.Trim, 12)
                        If Not (rs.Tables(0).Rows(0)("Amount5b").ToString.Trim = "") Then .PaymentAmount5 = ObjFrm.TEST_ZERO(rs.Tables(0).Rows(0)("Amount5b").ToString.Trim, 12)
                        If Not (rs.Tables(0).Rows(0)("Amount6b").ToString.Trim = "") Then .PaymentAmount6 = ObjFrm.TEST_ZERO(rs.Tables(0).Rows(0)("Amount6b").ToString.Trim, 12)

                    ' W2G reports boxes 1, 2 and 7. Withholding goes to box 2 here, unlike most
                    ' other forms, and WinningsFromIdentificalWagers is read with that exact
                    ' spelling.
                    Case "W2G"
                        ' Three slots are marked: 1, 2 and 7. Slots 3 to 6 keep any earlier marks,
                        ' for example codes 3 and 4 left by a 3921 call.
                        FAmountCode(1) = "1"
                        FAmountCode(2) = "2"
                        FAmountCode(7) = "7"
                        ' GrossWinnings fills box 1 and WinningsFromIdentificalWagers fills box 7.
                        ' This is the last Case, and End Select is reached with the record in
                        ' whatever state these lines left it.
                        If Not (rs.Tables(0).Rows(0)("GrossWinnings").ToString.Trim = "") Then .PaymentAmount1 = ObjFrm.TEST_ZERO(rs.Tables(0).Rows(0)("GrossWinnings").ToString.Trim, 12)
                        If Not (rs.Tables(0).Rows(0)("FederalIncomeTaxWithheld").ToString.Trim = "") Then .PaymentAmount2 = ObjFrm.TEST_ZERO(rs.Tables(0).Rows(0)("FederalIncomeTaxWithheld").ToString.Trim, 12)
                        If Not (rs.Tables(0).Rows(0)("WinningsFromIdentificalWagers").ToString.Trim = "") Then .PaymentAmount7 = ObjFrm.TEST_ZERO(rs.Tables(0).Rows(0)("WinningsFromIdentificalWagers").ToString.Trim, 12)
                End Select
            End With
        Catch ex As Exception

            ' The message carries the current time and the method name. The exception is not
            ' rethrown, so processing goes on with whatever this record holds.
            ObjFrm.Write_Error(Now & " DefineRecord;FindAmountCode() ; " & ex.Message)

        End Try


    End Sub
End Module
