Partial Module DefineRecord

    ''' <summary>
    ''' Payee record whose first field's comment gives the type "B". Each field is a Char array,
    ''' and the number in parentheses is the upper index, not the count: PaymentYear(4) has
    ''' indices 0 through 4. In these comments the number after "Length" is that count and the
    ''' bare number after it is the bound.
    ''' </summary>
    Public Class PayeeB
        ''W2/G
        Friend RecordType(1) As Char ''Position = 1     Length = 2    2 Record Type.  value = "B"
        ''' <summary>
        ''' The fields are Friend, so only code in this assembly can read or fill them, even
        ''' though the classes are Public. A new instance already holds a full array in every
        ''' field. Each slot starts as ChrW(0), not a space, and a field nothing writes to keeps
        ''' those characters.
        ''' </summary>
        Friend PaymentYear(4) As Char ''Position = 3    Length = 5    4 Payment Year. 
        Friend CorrectedReturnIndicator(1) As Char ''Position = 8    Length = 2    1 Corrected Return Indicator.		G
        Friend NameControl(4) As Char ''Position = 9    Length = 5    4 Name Control. 
        Friend TypeOfTIN(1) As Char ''Position = 14   Length = 2    1 Type of TIN.  1 = EIN 2 = SSN
        ''' <summary>
        ''' Nine characters fit the nine digits of a TIN only without hyphens. An SSN with
        ''' hyphens takes 11 characters and an EIN takes 10.
        ''' </summary>
        Friend PayeeOfTIN(9) As Char ''Position = 16   Length = 10   9 Payee TIN. 
        Friend PayerOfAccountNumberForPayee(20) As Char ''Position = 26   Length = 21   20 Payer¶s Account Number For Payee. 
        Friend PayerOfOfficeCode(4) As Char ''Position = 47   Length = 5    4 Payer¶s Office Code (Optional). 
        Friend Blank(10) As Char ''Position = 52   Length = 11   10 Blank. 
        ''' <summary>
        ''' Amounts are held as characters, so a value is formatted to text before it goes here.
        ''' Index 12 is the last slot. Writing at index 13 throws IndexOutOfRangeException,
        ''' because an array never grows to fit a longer value.
        ''' </summary>
        Friend PaymentAmount1(12) As Char ''Position = 63   Length = 13   12 Payment Amount 1. 
        Friend PaymentAmount2(12) As Char ''Position = 76   Length = 13   12 Payment Amount 2. 
        Friend PaymentAmount3(12) As Char ''Position = 89   Length = 13   12 Payment Amount 3. 
        Friend PaymentAmount4(12) As Char ''Position = 102  Length = 13   12 Payment Amount 4. 
        Friend PaymentAmount5(12) As Char ''Position = 115  Length = 13   12 Payment Amount 5. 
        Friend PaymentAmount6(12) As Char ''Position = 128  Length = 13   12 Payment Amount 6. 
        Friend PaymentAmount7(12) As Char ''Position = 141  Length = 13   12 Payment Amount 7. 
        Friend PaymentAmount8(12) As Char ''Position = 154  Length = 13   12 Payment Amount 8. 
        Friend PaymentAmount9(12) As Char ''Position = 167  Length = 13   12 Payment Amount 9. 
        Friend PaymentAmountA(12) As Char ''Position = 180  Length = 13   12 Payment Amount A. 
        Friend PaymentAmountB(12) As Char ''Position = 193  Length = 13   12 Payment Amount B. 
        Friend PaymentAmountC(12) As Char ''Position = 206  Length = 13   12 Payment Amount C. 
        Friend PaymentAmountD(12) As Char ''Position = 219  Length = 13   12 Payment Amount D. 
        Friend PaymentAmountE(12) As Char ''Position = 232  Length = 13   12 Payment Amount E. 
        Friend PaymentAmountF(12) As Char ''Position = 245  Length = 13   12 Payment Amount F. 
        Friend PaymentAmountG(12) As Char ''Position = 258  Length = 13   12 Payment Amount G. 
        Friend ForeignCountryIndicator(1) As Char ''Position = 271  Length = 2    1 Foreign Country Indicator.	 X
        Friend FirstPayeeNameLine(40) As Char ''Position = 273  Length = 41   40 First Payee Name Line. 
        Friend SecondPayeeNameLine(40) As Char ''Position = 314  Length = 41   40 Second Payee Name Line. 
        Friend Blank1(40) As Char ''Position = 355  Length = 41   40 Blank. 
        Friend PayeeMailingAddress(40) As Char ''Position = 396  Length = 41   40 Payee Mailing address. 
        Friend Blank2(40) As Char ''Position = 437  Length = 41   40 Blank. 
        Friend PayeeCity(40) As Char ''Position = 478  Length = 41   40 Payee City. 
        Friend PayeeState(2) As Char ''Position = 519  Length = 3    2 Payee State. 
        ''' <summary>
        ''' Nine characters hold a five-digit ZIP plus four with no hyphen. With the hyphen it
        ''' takes ten.
        ''' </summary>
        Friend PayeeZipCode(9) As Char ''Position = 522  Length = 10   9 Payee ZIP Code. 
        Friend Blank3(1) As Char ''Position = 532  Length = 2    1 Blank. 
        ''' <summary>
        ''' RecordSequenceNumber follows 499 characters of bounds here: 54 for the leading
        ''' fields, 192 for the sixteen amounts, and 253 for the indicator, names, address,
        ''' state, ZIP and Blank3. PayerA, PayerC, TotalK and TransmissionF also put it after
        ''' 499. Eight characters hold at most 99,999,999 when written as digits.
        ''' </summary>
        Friend RecordSequenceNumber(8) As Char ''Position = 534  Length = 9    8 Record Sequence Number.		A
        ''' <summary>
        ''' This 36 brings the bounds to 543. Add the 207 that PayeeB1 adds to and the total is
        ''' 750, the same as in PayerA, PayerC, TotalK and TransmissionF.
        ''' </summary>
        Friend Blank4(36) As Char ''Position = 543  Length = 37   36 Blank. 
    End Class

    ''' <summary>
    ''' Like the other numbered PayeeB classes, this one has no RecordType field, and its first
    ''' comment places it at position 14. Its bounds add to 207: 119 before SpecialDataEntries,
    ''' 60 for it and 28 after. In classes that carry state and local withholding, 12 + 12 + 2
    ''' fill the 26 that Blank1 takes here. Widening a field needs an equal cut from a Blank to
    ''' keep these sums.
    ''' </summary>
    Public Class PayeeB1    ''W2/G 
        Friend Blank(119) As Char   ''Position = 14 Length = 120
        Friend SpecialDataEntries(60) As Char ''Position = 134   Length = 61   60 Special Data Entries. 
        Friend Blank1(26) As Char ''Position = 195  Length = 27   26 Blank. 
        Friend Blank2(2) As Char ''Position = 221  Length = 3    2 Blank. 
    End Class

    Public Class PayeeB2    ''W2/G
        Friend Blank(3) As Char                            ''Position = 14 Length = 4
        Friend OriginationFees(1) As Char                  ''Position = 17 ''Length = 2       
        Friend Blank1(115) As Char                     ''Position = 19 ''Length = 116  
        Friend SpecialDataEntries(60) As Char         ''Position = 135  Length = 61   60 Special Data Entries. 
        Friend Blank2(26) As Char ''Position = 195  Length = 27   26 Blank. 
        Friend Blank3(2) As Char ''Position = 221  Length = 3    2 Blank. 
    End Class

    Public Class PayeeB3    ''W2/G 
        Friend Blank(3) As Char  ''Position = 14 Length = 4
        Friend HalfTimeStudentIndicator(1) As Char      ''Position = 17  Length = 2     1 Half-time Student Indicator.		
        Friend GraduateStudentIndicator(1) As Char   ''Position = 19   Length = 2    1 Graduate Student Indicator.		 
        Friend AcademicPeriodIndicator(1) As Char   ''Position = 19    Length = 2    1 Academic Period Indicator.		
        Friend MethodofamountIndicator(1) As Char  ''Position = 23   Length = 2    1 MethodofamountIndicator.
        Friend Blank1(112) As Char   ''Position = 25       Length = 113    
        Friend SpecialDataEntries(60) As Char   ''Position = 137  Length = 61   60 Special Data Entries. 
        Friend Blank2(26) As Char ''Position = 195  Length = 27   26 Blank. 
        Friend Blank3(2) As Char ''Position = 221  Length = 3    2 Blank. 
    End Class

    Public Class PayeeB4    ''W2/G 
        Friend Blank(3) As Char  ''Position = 14 Length = 4
        Friend PersonalLiabilityIndicator(1) As Char ''Position = 17    Length = 2    1 Personal Liability Indicator.		B
        ''' <summary>
        ''' Eight characters hold month, day and four-digit year as digits only. The slashed
        ''' form in the comment needs ten.
        ''' </summary>
        Friend DateOfLender(8) As Char ''Position = 19    Length = 9    8 Date of Lender-Mm/dd/yyyy 
        Friend DescriptionOfProperty(39) As Char            ''Position = 28 Length = 40 
        Friend Blank1(68) As Char                      ''Position = 69       Length = 69   
        Friend SpecialDataEntries(60) As Char ''Position = 137  Length = 61   60 Special Data Entries. 
        Friend Blank2(26) As Char ''Position = 195  Length = 27   26 Blank. 
        Friend Blank3(2) As Char ''Position = 221  Length = 3    2 Blank. 
    End Class

    ''' <summary>
    ''' The 119 characters before SpecialDataEntries are 1 + 2 + 1 + 8 + 13 + 39 + 8 + 10 + 1 +
    ''' 36, the same offset as in PayeeB1. After it, the two 12-character withholding fields and
    ''' the two 2-character Blanks make the 28 that finish the 207.
    ''' </summary>
    Public Class PayeeB5    ''W2/G 
        Friend SecondTINNotice(1) As Char ''Position = 14   Length = 2    1 Second TIN Notice.		
        Friend Blank(2) As Char ''Position = 16 Length = 3
        Friend GrossProceedsIndicator(1) As Char ''Position = 19    Length = 2    1 Gross Proceeds Indicator.		
        ''' <summary>
        ''' This is an 8-character date with no room for separators, like DateOfLender in
        ''' PayeeB4.
        ''' </summary>
        Friend DateOfSaleOrExchange(8) As Char ''Position = 21    Length = 9    8 Date of Sale or Exchange-Mm/dd/yyyy 
        Friend CUSIPNumber(13) As Char ''Position = 30    Length = 14   13 CUSIP Number. 
        Friend Description(39) As Char ''Position = 44    Length = 40   39 Description. 
        Friend NumberOfShareExchanged(8) As Char ''Position = 84    Length = 9    8 Number of Shares Exchanged.		+
        Friend ClassOfStockExchanged(10) As Char ''Position = 93    Length = 11   10 Class of Stock Exchanged.		
        Friend RecipientIndicator(1) As Char ''Position = 104   Length = 2    1 Recipient Indicator.		
        Friend Blank1(36) As Char ''Position = 106  Length = 37   36 Blank. 
        Friend SpecialDataEntries(60) As Char ''Position = 143  Length = 61   60 Special Data Entries. 
        Friend StateIncomeTaxWithheld(12) As Char ''Position = 204  Length = 13   12 State Income Tax Withheld. 
        Friend LocalIncomeTaxWithheld(12) As Char ''Position = 217  Length = 13   12 Local Income Tax Withheld. 
        Friend Blank2(2) As Char ''Position = 230  Length = 3    2 Blank. 
        Friend Blank3(2) As Char ''Position = 232  Length = 3    2 Blank. 
    End Class

    Public Class PayeeB6    ''W2/G 
        Friend Blank(3) As Char  ''Position = 14 Length = 4
        Friend BankruptcyIndicator(1) As Char   ''Position = 17      
        Friend DateCanceled(8) As Char   ' ''Position = 19        Length = 9    8 Date Canceled-Mm/dd/yyyy 
        Friend DebtDescription(39) As Char   ''Position = 28        Length = 40   39 Debt Description. 
        Friend PersonalLiabilityIndicator(1) As Char ''Position = 68    Length = 2    1 Personal Liability Indicator.		B
        Friend Blank1(67) As Char    ''Position = 70      Length = 68 
        Friend SpecialDataEntries(60) As Char ''Position = 139  Length = 61   60 Special Data Entries. 
        Friend Blank2(26) As Char ''Position = 199  Length = 27   26 Blank. 
        Friend Blank3(2) As Char ''Position = 227 Length = 3 2 Blank. 
    End Class

    Public Class PayeeB7    ''W2/G 
        Friend Blank(4) As Char  ''Position=14 Length = 5
        Friend DateOfSaleOrExchange(8) As Char ''Position = 19    Length = 9    8 Date of Sale or Exchange-Mm/dd/yyyy 
        Friend Blank1(52) As Char      ''Position  = 28 Length = 53
        Friend NumberOfSharesExchanged(8) As Char ''Position = 81    Length = 9    8 Number of Shares Exchanged.		
        Friend ClassesOfStockExchanged(10) As Char ''Position = 90    Length = 11   10 Classes of Stock Exchanged.		
        Friend Blank3(37) As Char ''Position = 101  Length = 38   37 Blank. 
        Friend SpecialDataEntries(60) As Char ''Position = 140  Length = 61   60 Special Data Entries. 
        Friend Blank4(26) As Char ''Position = 200  Length = 27   26 Blank. 
        Friend Blank5(2) As Char ''Position = 226  Length = 3    2 Blank. 
    End Class

    Public Class PayeeB8    ''W2/G 
        Friend SecondTINNotice(1) As Char ''Position = 14   Length = 2    1 Second TIN Notice.		2
        Friend Blank(2) As Char ''Position = 16 Length = 3
        Friend ForeignCountry(40) As Char ''Position = 19    Length = 41   40 Foreign Country. 
        Friend Blank1(76) As Char   ''Position = 60      Length = 77
        Friend SpecialDataEntries(60) As Char ''Position = 135  Length = 61   60 Special Data Entries. 
        Friend StateIncomeTaxWithheld(12) As Char ''Position = 196  Length = 13   12 State Income Tax Withheld. 
        Friend LocalIncomeTaxWithheld(12) As Char ''Position = 209  Length = 13   12 Local Income Tax Withheld. 
        Friend CombinedFederal(2) As Char ''Position = 222  Length = 3    2 Combined Federal/State Code. 
        Friend Blank2(2) As Char ''Position = 225  Length = 3    2 Blank. 
    End Class

    Public Class PayeeB9    ''W2/G 
        Friend Blank(3) As Char ''Position = 14  Length = 4
        Friend TradeOrBusinessIndicator(1) As Char ''Position = 18    Length = 2    1 Trade or Business Indicator.		1
        Friend TaxYearOfRefund(4) As Char ''Position = 20    Length = 5    4 Tax Year of Refund.   29
        Friend Blank1(111) As Char   ''Position = 25      Length = 112
        Friend SpecialDataEntries(60) As Char ''Position = 137  Length = 61   60 Special Data Entries. 
        Friend StateIncomeTaxWithheld(12) As Char ''Position = 198  Length = 13   12 State Income Tax Withheld. 
        Friend LocalIncomeTaxWithheld(12) As Char ''Position = 211  Length = 13   12 Local Income Tax Withheld. 
        Friend CombinedFederal(2) As Char ''Position = 224  Length = 3    2 Combined Federal/State Code. 
        Friend Blank2(2) As Char ''Position = 227  Length = 3    2 Blank. 
    End Class

    Public Class PayeeB10    ''W2/G 
        Friend Blank(3) As Char  ''Position = 14 Length = 4
        Friend NumberOfMonthsEligible(2) As Char ''Position = 18    Length = 3    2 Number of Months Eligible.		 
        Friend Blank1(114) As Char   ''Position = 21         Length = 115  
        Friend SpecialDataEntries(60) As Char ''Position = 136  Length = 61   60 Special Data Entries. 
        Friend Blank2(26) As Char ''Position = 196  Length = 27   26 Blank. 
        Friend Blank3(2) As Char ''Position = 222  Length = 3    2 Blank. 
    End Class

    Public Class PayeeB11    ''W2/G 
        Friend SecondTINNotice(1) As Char ''Position = 14   Length = 2    1 Second TIN Notice.		
        Friend Blank(2) As Char ''Position = 16 Length = 3
        Friend ForeignCountry(40) As Char ''Position = 19    Length = 41   40 Foreign Country. 
        Friend CUSIPNumber(13) As Char  ''Position = 60 Length = 14 13 CUSIP Number.
        Friend Blank1(63) As Char  ''Position = 74  Length = 64
        Friend SpecialDataEntries(60) As Char ''Position = 138  Length = 61   60 Special Data Entries. 

        Friend StateIncomeTaxWithheld(12) As Char ''Position = 199  Length = 13   12 State Income Tax Withheld. 
        Friend LocalIncomeTaxWithheld(12) As Char ''Position = 212  Length = 13   12 Local Income Tax Withheld. 
        Friend CombinedFederal(2) As Char ''Position = 225  Length = 3    2 Combined Federal/State Code. 
        Friend Blank2(2) As Char ''Position = 228  Length = 3    2 Blank. 
    End Class


    ''' <summary>
    ''' This class has no SpecialDataEntries. Its fields up to Blank1 add to 3 + 1 + 9 + 40 + 40
    ''' + 40 + 2 + 9 + 1 + 8 + 1 + 25 = 179. That matches the 119 + 60 in PayeeB5, so
    ''' StateIncomeTaxWithheld still follows 179 characters of bounds.
    ''' </summary>
    Public Class PayeeB12    ''W2/G 
        Friend Blank(3) As Char ''Position = 14  Length = 4
        Friend TypeOfPaymentIndicator(1) As Char   ''Position = 18    Length = 2    1 Type of Payment Indicator
        Friend SocialSecurityNumberOfInsured(9) As Char ''Position = 20    Length = 10   9 Social Security Number of Insured. 
        Friend NameOfInsured(40) As Char ''Position = 30    Length = 41   40 Name of Insured. 
        Friend AddressOfInsured(40) As Char ''Position = 71    Length = 41   40 Address of Insured. 
        Friend CityOfInsured(40) As Char ''Position = 112   Length = 41   40 City of Insured. 
        Friend StateOfInsured(2) As Char ''Position = 153   Length = 3    2 State of Insured. 
        Friend ZipCodeOfInsured(9) As Char ''Position = 156   Length = 10   9 ZIP Code of Insured. 
        Friend StatusOfIllnessIndicator(1) As Char ''Position = 166   Length = 2    1 Status of Illness Indicator.			
        Friend DateCertified(8) As Char ''Position = 168   Length = 9    8 Date Certified-Mm/dd/yyyy 
        Friend QualifiedContractIndicator(1) As Char ''Position = 177   Length = 2    1 Qualified Contract Indicator.			
        Friend Blank1(25) As Char ''Position = 179   Length = 26   25 Blank. 
        Friend StateIncomeTaxWithheld(12) As Char ''Position = 205   Length = 13   12 State Income Tax Withheld. 
        Friend LocalIncomeTaxWithheld(12) As Char ''Position = 218   Length = 13   12 Local Income Tax Withheld. 
        Friend Blank2(2) As Char ''Position = 231   Length = 3    2 Blank. 
        Friend Blank3(2) As Char ''Position = 234   Length = 3    2 Blank.
    End Class
    Public Class PayeeB13    ''W2/G 
        Friend SecondTINNotice(1) As Char ''Position = 14   Length = 2    1 Second TIN Notice.		
        Friend Blank(2) As Char ''Position = 16 Length = 3
        Friend DirectSalesIndicator(1) As Char ''Position = 19    Length = 2    1 Direct Sales Indicator.	 X	11LO
        Friend Blank1(115) As Char ''Position = 21      Length = 116
        Friend SpecialDataEntries(60) As Char ''Position = 137  Length = 61   60 Special Data Entries. 
        Friend StateIncomeTaxWithheld(12) As Char ''Position = 198  Length = 13   12 State Income Tax Withheld. 
        Friend LocalIncomeTaxWithheld(12) As Char ''Position = 211  Length = 13   12 Local Income Tax Withheld. 
        Friend CombinedFederal(2) As Char ''Position = 224  Length = 3    2 Combined Federal/State Code. 
        Friend Blank2(2) As Char ''Position = 227  Length = 3    2 Blank.
    End Class

    Public Class PayeeB14    ''W2/G 
        Friend SecondTIN(1) As Char ''Position = 14   Length = 2    1 Second TIN Notice"
        Friend Blank(2) As Char ''Position = 16 Length = 3
        Friend Description(39) As Char ''Position = 19    Length = 40   39 Description. 
        Friend Blank1(77) As Char ''Position = 59    Length = 78   Blank. 
        Friend SpecialDataEntries(60) As Char ''Position = 137  Length = 61   60 Special Data Entries. 
        Friend StateIncomeTaxWithheld(12) As Char ''Position = 198  Length = 13   12 State Income Tax Withheld. 
        Friend LocalIncomeTaxWithheld(12) As Char ''Position = 211  Length = 13   12 Local Income Tax Withheld. 
        Friend CombinedFederal(2) As Char ''Position = 224  Length = 3    2 Combined Federal/State Code. 
        Friend Blank2(2) As Char ''Position = 227  Length = 3    2 Blank. 
    End Class

    Public Class PayeeB15    ''W2/G 
        Friend SecondTINNotice(1) As Char ''Position = 14   Length = 2    1 Second TIN Notice.		
        Friend Blank(118) As Char ''Position = 16 Length = 119
        Friend SpecialDataEntries(60) As Char ''Position = 135  Length = 61   60 Special Data Entries. 
        Friend StateIncomeTaxWithheld(12) As Char ''Position = 196  Length = 13   12 State Income Tax Withheld. 
        Friend LocalIncomeTaxWithheld(12) As Char ''Position = 209  Length = 13   12 Local Income Tax Withheld. 
        Friend CombinedFederal(2) As Char ''Position = 222  Length = 3    2 Combined Federal/State Code. 
        Friend Blank1(2) As Char ''Position = 225  Length = 3    2 Blank. 
    End Class
    Public Class PayeeB16    ''W2/G 
        Friend Blank(3) As Char ''Position = 14  Length = 4
        Friend TrusteeToTrustee(1) As Char ''Position = 18    Length = 2    1 Trustee To Trustee.		T	
        Friend TypeOfTuitionPayment(1) As Char ''Position = 20    Length = 2    1 Type of Tuition Payment.		P	
        Friend DesignatedBeneficiary(1) As Char ''Position = 22    Length = 2    1 DesignatedBeneficiary.		D	
        Friend Blank1(113) As Char ''Position = 24   Length = 114
        Friend SpecialDataEntries(60) As Char ''Position = 138  Length = 61   60 Special Data Entries. 
        Friend Blank2(26) As Char ''Position = 198  Length = 27   26 Blank. 
        Friend Blank3(2) As Char ''Position = 224  Length = 3    2 Blank. 
    End Class
    Public Class PayeeB17    ''W2/R 
        Friend Blank(1) As Char ''Position = 14  Length = 2
        Friend DistributionCode(2) As Char ''Position = 16    Length = 3    2 Distribution Code.   B,D,F,G
        Friend TaxableAmount(1) As Char ''Position = 19    Length = 2    1 Taxable amount not determined.		
        Friend Indicator(1) As Char ''Position = 21    Length = 2    1 Total Distribution Indicator 
        Friend TotalDistributionIndicator(1) As Char ''Position = 23    Length = 2    1 Total Distribution Indicator.		
        ''' <summary>
        ''' Two characters hold 00 to 99, and a full 100 needs three.
        ''' </summary>
        Friend PercentageOfTotal(2) As Char ''Position = 25    Length = 3    2 Percentage of Total Distribution.		
        Friend DateofRothcontribution(4) As Char ''Position = 27    Length = 5    4 Date of rothcontribution
        Friend Blank1(107) As Char ''Position = 32   Length = 108
        Friend SpecialDataEntries(60) As Char ''Position = 140  Length = 61   60 Special Data Entries. 
        Friend StateIncomeTaxWithheld(12) As Char ''Position = 201  Length = 13   12 State Income Tax Withheld. 
        Friend LocalIncomeTaxWithheld(12) As Char ''Position = 214  Length = 13   12 Local Income Tax Withheld. 
        Friend CombinedFederal(2) As Char ''Position = 227  Length = 3    2 Combined Federal/State Code. 
        Friend Blank2(2) As Char ''Position = 230  Length = 3    2 Blank. 
    End Class

    Public Class PayeeB18    ''W2/s 
        Friend Blank(3) As Char ''Position = 14  Length = 4
        Friend PropertyOrServicesIndicator(1) As Char ''Position = 18    Length = 2    1 Property or Services Indicator	S
        Friend DateOfClosing(8) As Char ''Position = 20    Length = 9    8 Date of Closing-Mm/dd/yyyy 
        Friend AddressOrLegalDescription(39) As Char ''Position = 29    Length = 40   39 Address or Legal Description. 
        Friend Blank1(68) As Char ''Position = 69   Length = 69   68 Blank. 
        Friend SpecialDataEntries(60) As Char ''Position = 137  Length = 61   60 Special Data Entries. 
        Friend StateIncomeTaxWithheld(12) As Char ''Position = 198  Length = 13   12 State Income Tax Withheld. 
        Friend LocalIncomeTaxWithheld(12) As Char ''Position = 211  Length = 13   12 Local Income Tax Withheld. 
        Friend Blank2(2) As Char ''Position = 224  Length = 3    2 Blank. 
        Friend Blank3(2) As Char ''Position = 227  Length = 3    2 Blank. 
    End Class
    Public Class PayeeB19    ''Y 
        Friend Blank(1) As Char ''Position = 14  Length = 2
        Friend DistributionCode(1) As Char ''Position = 16    Length = 2    1 Distribution Code
        Friend Blank1(1) As Char ''Position = 18    Length = 2    1 Blank
        Friend MSA(1) As Char ''Position = 20    Length = 2    1 Balance of Medical Savings Account as of Midnight Dec. 31.		
        Friend HSA(1) As Char ''Position = 22    Length = 2    1 Balance of Health Savings Account as of Midnight Dec. 31.		
        Friend ArcherMSAIndicator(1) As Char ''Position = 24    Length = 2    1 Archer Medical Savings Account Indicator
        Friend Blank2(113) As Char ''Position = 26     Length = 114
        Friend SpecialDataEntries(60) As Char ''Position = 140  Length = 61   60 Special Data Entries. 
        Friend StateIncomeTaxWithheld(12) As Char ''Position = 201  Length = 13   12 State Income Tax Withheld. 
        Friend LocalIncomeTaxWithheld(12) As Char ''Position = 214  Length = 13   12 Local Income Tax Withheld. 
        Friend Blank3(2) As Char ''Position = 227  Length = 3    2 Blank. 
        Friend Blank4(2) As Char ''Position = 230  Length = 3    2 Blank.
    End Class

    Public Class PayeeB20    ''NEC 
        Friend Blank(3) As Char ''Position = 14  Length = 4
        Friend DateOptionGranted(8) As Char ''Position = 18    Length = 9    8 date option granted
        Friend DatedOptionExercised(8) As Char ''Position = 26    Length = 9    8 dated option exercised
        Friend NumberOfSharesTransferred(8) As Char ''Position = 34    Length = 9    8 number of shares transferred
        Friend Blank1(4) As Char ''Position = 42     Length = 5     4 Blank
        Friend IfOtherThanTransferorInformation(40) As Char ''Position = 46    Length = 41   40 IfOtherThanTransferorInformation
        Friend Blank2(48) As Char ''Position = 87   Length = 49   48 Blank. 
        Friend SpecialDataEntryField(60) As Char ''Position = 135  Length = 61   60 Special Data Entries. 
        Friend Blank3(26) As Char ''Position = 195  Length = 27   26 Blank. 
        Friend Blank4(2) As Char ''Position = 221  Length = 3    2 Blank. 
    End Class

    Public Class PayeeB21    ''NEC 
        Friend Blank(3) As Char ''Position = 14  Length = 4
        Friend DateOptionGrantedToTransferor(8) As Char ''Position = 18    Length = 9    8 date option granted
        Friend DateOptionExercisedbyTransferor(8) As Char ''Position = 26    Length = 9    8 date option exercised
        Friend NumberOfSharesTransferred(8) As Char ''Position = 34    Length = 9    8 Num of Share transfred
        Friend DateLegalTitleTransferredbyTranferor(8) As Char ''Position = 42    Length = 9    8 Date of transfer
        Friend Blank1(84) As Char ''Position = 50     Length = 85   84 Blank
        Friend SpecialDataEntryField(60) As Char ''Position = 135  Length = 61   60 Special Data Entries. 
        Friend Blank2(26) As Char ''Position = 195  Length = 27   26 Blank. 
        Friend Blank3(2) As Char ''Position = 221  Length = 3    2 Blank. 
    End Class

    ''' <summary>
    ''' 119 characters come before SpecialDataEntries. After it, Blank3's 24 plus
    ''' CombinedFederal's 2 fill the 26 that Blank1 fills in PayeeB1.
    ''' </summary>
    Public Class PayeeB22    ''NEC 
        Friend Blank(3) As Char ''Position = 14  Length = 4
        Friend IRA(1) As Char ''Position = 18    Length = 2    1 IRA. 
        Friend SEP(1) As Char ''Position = 20    Length = 2    1 SEP. 
        Friend SIMPLE(1) As Char ''Position = 22    Length = 2    1 SIMPLE. 
        Friend ROTHIRA(1) As Char ''Position = 24    Length = 2    1 ROTH IRA. 
        Friend RMDIndicator(1) As Char ''Position = 26    Length = 2    1 RMDIndicator 
        Friend YearofPostponedContribution(4) As Char ''Position = 28    Length = 5    4 Year of Postponed Contribution 
        Friend PostponedContribution(2) As Char ''Position = 33    Length = 3    2 Postponed Contribution. 
        Friend RepaymentCode(2) As Char ''Position = 36    Length = 3    2 Repayment Code 
        Friend Blank1(2) As Char ''Position = 39    Length = 3    2 Blank 
        Friend RMDDate(8) As Char ''Position = 41    Length = 9    8 RMD Date 
        Friend Blank2(93) As Char ''Position = 50    Length = 94 
        Friend SpecialDataEntries(60) As Char ''Position = 144  Length = 61   60 Special Data Entries. 
        Friend Blank3(24) As Char ''Position = 204  Length = 25   Blank 
        Friend CombinedFederal(2) As Char ''Position = 227  Length = 3    2 Combined Federal/State Code. 
        Friend Blank4(2) As Char ''Position = 230  Length = 3    2 Blank. 
    End Class

    Public Class PayeeB23
        Friend Blank(119) As Char ''Position = 14   Length = 120   120 Blank. 
        Friend SpecialDataEntries(60) As Char ''Position = 135  Length = 61   60 Special Data Entries. 
        Friend Blank1(26) As Char ''Position = 195  Length = 27   26 Blank. 
        Friend Blank2(2) As Char ''Position = 221  Length = 3    2 Blank. 
    End Class

    ''' <summary>
    ''' The five year fields take 4 each, so 3 + 20 + 96 = 119 before SpecialDataEntries, as in
    ''' PayeeB1.
    ''' </summary>
    Public Class PayeeB24
        ''1098-E
        Friend Blank(3) As Char
        Friend YearofFirstPayment(4) As Char ''Length = 5    4 year of first payment.
        Friend YearofSecondPayment(4) As Char ''Length = 5    4 year of second payment.
        Friend YearofThirdPayment(4) As Char ''Length = 5    4 year of Third payment.
        Friend YearofFourthPayment(4) As Char ''Length = 5    4 year of Fourth payment.
        Friend YearofFifthPayment(4) As Char ''Length = 5    4 year of Fifth payment.
        Friend Blank1(96) As Char
        Friend SpecialDataEntries(60) As Char ''Position = 135  Length = 61   60 Special Data Entries. 
        Friend Blank2(26) As Char ''Position = 195  Length = 27   26 Blank. 
        Friend Blank3(2) As Char ''Position = 221  Length = 3    2 Blank. 
    End Class

    ''' <summary>
    ''' 3 + 1 + 1 + 1 + 113 = 119 before SpecialDataEntries, as in PayeeB1.
    ''' </summary>
    Public Class PayeeB25
        Friend Blank(3) As Char
        Friend MSA(1) As Char
        Friend HSAIndicator(1) As Char
        Friend ArcherMSA(1) As Char
        Friend Blank1(113) As Char
        Friend SpecialDataEntries(60) As Char ''Position = 135  Length = 61   60 Special Data Entries. 
        Friend Blank2(26) As Char ''Position = 195  Length = 27   26 Blank. 
        Friend Blank3(2) As Char ''Position = 221  Length = 3    2 Blank. 
    End Class

    ''' <summary>
    ''' These fields carry no position comments, but their bounds still add to 119 before
    ''' SpecialDataEntries and 207 in all, as in PayeeB5.
    ''' </summary>
    Public Class PayeeB26
        Friend Blank(3) As Char
        Friend TypeOfWagerCode(1) As Char
        Friend DateWon(8) As Char
        Friend Transaction(15) As Char
        Friend Race(5) As Char
        Friend Cashier(5) As Char
        Friend Window(5) As Char
        Friend FirstID(15) As Char
        Friend SecondID(15) As Char
        Friend Blank1(47) As Char
        Friend SpecialDataEntries(60) As Char
        Friend StateIncomeTaxWithheld(12) As Char
        Friend LocalIncomeTaxWithheld(12) As Char
        Friend Blank2(2) As Char
        Friend Blank3(2) As Char
    End Class

    ''' <summary>
    ''' The leading Blank here has bound 2, not 3, yet the fields up to SpecialDataEntries still
    ''' add to 2 + 1 + 1 + 1 + 39 + 25 + 39 + 8 + 1 + 1 + 1 = 119. DateOfSale and
    ''' GoodsAndServices take 8 + 16 = 24, the space the two 12-character withholding fields
    ''' take in PayeeB5.
    ''' </summary>
    Public Class PayeeB27
        Friend Blank(2) As Char
        Friend TransactionIndicator(1) As Char    'Position 15 
        Friend TransferAfterImprovementsIndicator(1) As Char    'Position 17 
        Friend TransferBelowFairMarketValueIndicator(1) As Char    'Position 19 
        Friend MakeModelYear(39) As Char    'Position 21 
        Friend VehicleOrOtherIdentificationNumber(25) As Char    'Position 61 
        Friend VehicleDescription(39) As Char    'Position 87 
        Friend DateOfContribution(8) As Char    'Position 128 
        Friend DoneeIndicator(1) As Char    'Position 137 
        Friend IntangibleReligiousBenefitIdicator(1) As Char    'Position 139 
        Friend Deduction(1) As Char    'Position 141 
        Friend SpecialDataEntries(60) As Char    'Position 143 
        Friend DateOfSale(8) As Char    'Position 205 
        Friend GoodsAndServices(16) As Char    'Position 215 
        Friend Blank2(2) As Char
        Friend Blank3(2) As Char
    End Class

    Public Class PayeeB28
        Friend Blank(3) As Char '    Position 14 
        Friend IssuerIndicator(1) As Char '    Position 18 ''Length = 2 , 1 Issuer Indicator. 
        Friend BondIssueDate(8) As Char '    Position 20 
        Friend MaturityDate(8) As Char '    Position 28 
        Friend CUSIPNumber(13) As Char '    Position 36 
        Friend Blank1(31) As Char '    Position 49 
        Friend BondCode(3) As Char '    Position 81 
        Friend BondIssuerIdentificationNumber(9) As Char '    Position 85 
        Friend BondIssuerName(40) As Char '    Position 95 
        Friend Blank2(3) As Char
        Friend SpecialDataEntries(60) As Char
        Friend Blank3(26) As Char
        Friend Blank4(2) As Char
    End Class

    ''' <summary>
    ''' Payer record, type "A" per the first comment. Its bounds add to 750, with
    ''' RecordSequenceNumber after the first 499, the same as PayeeB with a 207-character tail
    ''' and as PayerC, TotalK and TransmissionF.
    ''' </summary>
    Public Class PayerA    ''W2/G 
        Friend RecordType(1) As Char ''Position = 1     Length = 2    2 Record Type.   value == "A"
        Friend PaymentYear(4) As Char ''Position = 3    Length = 5    4 Payment Year. 
        Friend CombinedFederalStateFiler(1) As Char ''Position = 8    Length = 2    1 Combined Federal/State Filer.		2
        Friend Blank(5) As Char ''Position = 9    Length = 6    5 Blank. 
        Friend PayerOfTIN(9) As Char ''Position = 14   Length = 10   9 Payer¶s TIN. 
        Friend PayerNameControl(4) As Char ''Position = 23   Length = 5    4 Payer¶s Name Control. 
        Friend LastFilingIndicator(1) As Char ''Position = 27   Length = 2    1 Last Filing Indicator.		
        Friend typeofreturn(2) As Char ''Position = 28   Length = 3    2 Type of Form 
        Friend AmountCodes(14) As Char ''Position = 31   Length = 15    14 Amount Codes 
        Friend Blank1(10) As Char ''Position = 46    Length = 11   10 Blank. 
        Friend ForeignEntityIndicator(1) As Char ''Position = 57   Length = 2    1 foreign country Indicator.		
        Friend FirstPayerNameLine(40) As Char ''Position = 59   Length = 41   40 First Payer¶s Name Line. 
        Friend SecondPayerNameLine(40) As Char ''Position = 100  Length = 41   40 Second Payer¶s Name Line. 
        Friend TransferAgentIndicator(1) As Char ''Position = 141  Length = 2    1 Transfer Agent Indicator.		1
        Friend PayerShippingAddress(40) As Char ''Position = 143  Length = 41   40 Payer¶s Shipping address. 
        Friend PayerCity(40) As Char ''Position = 184  Length = 41   40 Payer¶s City. 
        Friend PayerState(2) As Char ''Position = 225  Length = 3    2 Payer¶s State. 
        Friend PayerZipcode(9) As Char ''Position = 228  Length = 10   9 Payer¶s ZIP Code. 
        Friend PayerPhone(15) As Char ''Position = 238  Length = 16   15 Telephone Number. 
        ''' <summary>
        ''' The fields above add to 239, and these 260 bring the total to 499 before
        ''' RecordSequenceNumber.
        ''' </summary>
        Friend Blank3(260) As Char ''Position = 254  Length = 261    Blank. 
        Friend RecordSequenceNumber(8) As Char ''Position = 515  Length = 9    8 Record Sequence Number.  
        ''' <summary>
        ''' 8 for the sequence number, then 241 + 2, take the record from 499 to 750, as in
        ''' PayerC.
        ''' </summary>
        Friend Blank4(241) As Char ''Position = 524  Length = 242    Blank. 
        Friend Blank5(2) As Char
        'Position = 766  Length = 3    2 Blank. 
    End Class

    ''' <summary>
    ''' There are sixteen control totals, 1 to 9 then A to G, named like PayeeB's sixteen
    ''' payment amounts. The bounds are 15 before ControlTotal1, 16 × 18 = 288 for the totals
    ''' and 196 of Blank1, so RecordSequenceNumber again follows 499.
    ''' </summary>
    Public Class PayerC    ''W2/G 
        Friend RecordType(1) As Char ''Position = 1     Length = 2    2 Record Type.      value == "C"
        ''' <summary>
        ''' Eight characters cap the count at 99,999,999 when written as digits.
        ''' </summary>
        Friend NumberOfPayees(8) As Char ''Position = 3    Length = 9    8 Number of Payees. 
        Friend Blank(6) As Char ''Position = 11   Length = 7    6 Blank. 
        ''' <summary>
        ''' Eighteen characters give six more digits than a 12-character amount. One million
        ''' amounts of twelve nines add to 999,999,999,999,000,000, which still fits.
        ''' </summary>
        Friend ControlTotal1(18) As Char ''Position = 17   Length = 19   18 Control Total 1. 
        Friend ControlTotal2(18) As Char ''Position = 36   Length = 19   18 Control Total 2. 
        Friend ControlTotal3(18) As Char ''Position = 55   Length = 19   18 Control Total 3. 
        Friend ControlTotal4(18) As Char ''Position = 74   Length = 19   18 Control Total 4. 
        Friend ControlTotal5(18) As Char ''Position = 93   Length = 19   18 Control Total 5. 
        Friend ControlTotal6(18) As Char ''Position = 112  Length = 19   18 Control Total 6. 
        Friend ControlTotal7(18) As Char ''Position = 131  Length = 19   18 Control Total 7. 
        Friend ControlTotal8(18) As Char ''Position = 150  Length = 19   18 Control Total 8. 
        Friend ControlTotal9(18) As Char ''Position = 169  Length = 19   18 Control Total 9. 
        Friend ControlTotalA(18) As Char ''Position = 188  Length = 19   18 Control Total A. 
        Friend ControlTotalB(18) As Char ''Position = 207  Length = 19   18 Control Total B. 
        Friend ControlTotalC(18) As Char ''Position = 226  Length = 19   18 Control Total C. 
        Friend ControlTotalD(18) As Char ''Position = 245  Length = 19   18 Control Total D. 
        Friend ControlTotalE(18) As Char ''Position = 264  Length = 19    18 Control Total E. 
        Friend ControlTotalF(18) As Char ''Position = 283  Length = 19    18 Control Total F. 
        Friend ControlTotalG(18) As Char ''Position = 302  Length = 19    18 Control Total G. 
        Friend Blank1(196) As Char ''Position = 321  Length = 197    Blank. 
        Friend RecordSequenceNumber(8) As Char ''Position = 518  Length = 9    8 Record Sequence Number.  
        Friend Blank2(241) As Char ''Position = 527  Length = 242    Blank. 
        Friend Blank3(2) As Char ''Position = 769  Length = 3    2 Blank. 
    End Class

    ''' <summary>
    ''' This has the same layout as PayerC through RecordSequenceNumber. PayerC's trailing
    ''' Blank2 of 241 is split here into 199 + 18 + 18 + 4 + 2, so both records still add to
    ''' 750.
    ''' </summary>
    Public Class TotalK   ''W2/G 
        Friend RecordType(1) As Char ''Position = 1     Length = 2    2 Record Type.      value == "k"
        Friend NumberOfPayees(8) As Char ''Position = 3    Length = 9    8 Number of Payees. 
        Friend Blank(6) As Char ''Position = 11   Length = 7    6 Blank. 
        Friend ControlTotal1(18) As Char ''Position = 17   Length = 19   18 Control Total 1. 
        Friend ControlTotal2(18) As Char ''Position = 36   Length = 19   18 Control Total 2. 
        Friend ControlTotal3(18) As Char ''Position = 55   Length = 19   18 Control Total 3. 
        Friend ControlTotal4(18) As Char ''Position = 74   Length = 19   18 Control Total 4. 
        Friend ControlTotal5(18) As Char ''Position = 93   Length = 19   18 Control Total 5. 
        Friend ControlTotal6(18) As Char ''Position = 112  Length = 19   18 Control Total 6. 
        Friend ControlTotal7(18) As Char ''Position = 131  Length = 19   18 Control Total 7. 
        Friend ControlTotal8(18) As Char ''Position = 150  Length = 19   18 Control Total 8. 
        Friend ControlTotal9(18) As Char ''Position = 169  Length = 19   18 Control Total 9. 
        Friend ControlTotalA(18) As Char ''Position = 188  Length = 19   18 Control Total A. 
        Friend ControlTotalB(18) As Char ''Position = 207  Length = 19   18 Control Total B. 
        Friend ControlTotalC(18) As Char ''Position = 226  Length = 19   18 Control Total C. 
        Friend ControlTotalD(18) As Char ''Position = 245  Length = 19   18 Control Total D. 
        Friend ControlTotalE(18) As Char ''Position = 264  Length = 19    18 Control Total E. 
        Friend ControlTotalF(18) As Char ''Position = 283  Length = 19    18 Control Total F. 
        Friend ControlTotalG(18) As Char ''Position = 302  Length = 19    18 Control Total G. 
        Friend Blank1(196) As Char ''Position = 321  Length = 197    Blank. 
        Friend RecordSequenceNumber(8) As Char ''Position = 518  Length = 9    8 Record Sequence Number.  
        Friend Blank2(199) As Char ''Position = 527  Length = 200    Blank. 
        ''' <summary>
        ''' These two totals have the same 18-character width as the control totals.
        ''' </summary>
        Friend StateIncomeTaxWithheldTotal(18) As Char ''Position = 727  Length = 19    18 State Income Tax Withheld Total.
        Friend LocalIncomeTaxWithheldTotal(18) As Char ''Position = 746  Length = 19    18 Local Income Tax Withheld Total.  
        Friend Blank3(4) As Char ''Length = 5    4 Blank. 
        Friend CombinedFederal(2) As Char ''Length = 3    2 Combined Federal/State Code. 

        Friend Blank4(2) As Char ''Position = 769  Length = 3    2 Blank. 
    End Class

    ''' <summary>
    ''' The bounds are 1 + 8 + 21 + 19 + 8 + 442 = 499 before RecordSequenceNumber, then 8 + 241
    ''' + 2, for 750 as in PayerA.
    ''' </summary>
    Public Class TransmissionF    ''W2/G 
        Friend RecordType(1) As Char ''Position = 1     Length = 2    2 Record Type.    value == "F"
        Friend NumberOfARecord(8) As Char ''Position = 3    Length = 9    8 Number of ¶A¶ Records. 
        Friend Zero(21) As Char ''Position = 11   Length = 22   21 Zero. 
        Friend Blank(19) As Char ''Position = 32   Length = 20   19 Blank. 

        ''' <summary>
        ''' Eight characters cap the count at 99,999,999 when written as digits.
        ''' </summary>
        Friend TotalNumberOfPayees(8) As Char ''Position = 51   Length = 9    8 Total Number of Payees. 
        Friend Blank1(442) As Char ''Position = 60   Length = 443   442 Blank. 
        Friend RecordSequenceNumber(8) As Char ''Position = 518  Length = 9    8 Record Sequence Number.  
        Friend Blank2(241) As Char ''Position = 527  Length = 242    Blank. 
        Friend Blank3(2) As Char ''Position = 769  Length = 3    2 Blank. 
    End Class

End Module
