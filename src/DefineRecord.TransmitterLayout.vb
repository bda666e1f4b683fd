' Declares a class of Friend character arrays, one per field of a fixed-width transmitter record,
' listed in a fixed sequence; the class has no methods or initialization, so it only reserves
' storage for each field.
Imports DataAccessLayer

Partial Module DefineRecord

    Public Class TransmitterT
        ''' <summary>
        ''' In Visual Basic the number in parentheses is the upper bound, not the length, so
        ''' RecordType(1) holds two characters (indices 0 and 1), and every array here is one
        ''' element longer than its number.
        ''' </summary>
        Friend RecordType(1) As Char
        Friend PaymentYear(4) As Char
        Friend PriorYearDataIndicator(1) As Char
        Friend TransmitterOfTIN(9) As Char
        Friend TransmitterControlCode(5) As Char
        Friend Blank(7) As Char
        Friend TestFileIndicator(1) As Char
        Friend ForeignEntityIndicator(1) As Char
        Friend TransmitterName(40) As Char
        Friend TransmitterNameC(40) As Char
        Friend CompanyName(40) As Char
        Friend CompanyNameC(40) As Char
        Friend CompanyMaillingAddress(40) As Char
        Friend CompanyCity(40) As Char
        Friend CompanyState(2) As Char
        Friend CompanyZipcode(9) As Char
        Friend Blank1(15) As Char
        Friend TotalNumberOfPayees(8) As Char
        Friend ContactName(40) As Char
        Friend ContactPhone(15) As Char
        Friend ContactEmailAddress(50) As Char
        ''' <summary>
        ''' The same rule applies to the blank fields: Blank2(91) allocates 92 characters.
        ''' </summary>
        Friend Blank2(91) As Char
        Friend RecordSequenceNumber(8) As Char
        Friend Blank3(10) As Char
        Friend VendorIndicator(1) As Char
        Friend VendorName(40) As Char
        Friend VendorMailingAddress(40) As Char
        Friend VendorCity(40) As Char
        Friend VendorState(2) As Char
        Friend VendorZipCode(9) As Char
        Friend VendorContactName(40) As Char
        Friend VendorContactPhone(15) As Char
        Friend Blank6(35) As Char
        Friend VendorForeignEntityIndicator(1) As Char
        Friend Blank4(8) As Char
        Friend Blank5(2) As Char
    End Class

End Module
