' Builds fixed-width payee "B" records in the prb array from database rows, and maps form names to
' one- or two-character return-type codes. writeSB reads one row from the table named by formName,
' matched on idform and idfiler, then loads that row's recipient. It fills record numsb from both
' rows plus FormTransmitter settings and passes the form row to writeSBsecond. Finally it stores
' SNAME in the efile column of RE_FORMS. The module-level s, con, da, conn, CRecorNumber and SNAME
' are shared with other code, and writeSB reads CRecorNumber and SNAME as they stand, so callers
' set them first.
Partial Module DefineRecord

    ''' <summary>
    ''' Returns the code for an exact match on one of the listed form names, for example "1099MISC"
    ''' gives "A". A name not listed keeps the two-space default, and only "1097BTC" maps to a
    ''' two-character code.
    ''' </summary>
    Public Function typeofreturn(ByVal typeform As String) As String
        Try
            typeofreturn = "  "
            Select Case typeform

                Case "1098"
                    typeofreturn = "3"
                Case "1098C"
                    typeofreturn = "X"
                Case "1098E"
                    typeofreturn = "2"
                Case "1098T"
                    typeofreturn = "8"
                Case "1099A"
                    typeofreturn = "4"
                Case "1099B"
                    typeofreturn = "B"
                Case "1099C"
                    typeofreturn = "5"
                Case "1099CAP"
                    typeofreturn = "P"
                Case "1099DIV"
                    typeofreturn = "1"
                Case "1099G"
                    typeofreturn = "F"
                Case "1099H"
                    typeofreturn = "J"
                Case "1099INT"
                    typeofreturn = "6"
                Case "1099LTC"
                    typeofreturn = "T"
                Case "1099MISC"
                    typeofreturn = "A"
                Case "1099OID"
                    typeofreturn = "D"
                Case "1099PATR"
                    typeofreturn = "7"
                Case "1099Q"
                    typeofreturn = "Q"
                Case "1099R"
                    typeofreturn = "9"
                Case "1099S"
                    typeofreturn = "S"
                Case "1099SA"
                    typeofreturn = "M"
                Case "3921"
                    typeofreturn = "N"
                Case "3922"
                    typeofreturn = "Z"
                Case "5498"
                    typeofreturn = "L"
                Case "5498ESA"
                    typeofreturn = "V"
                Case "5498SA"
                    typeofreturn = "K"
                Case "8935"
                    typeofreturn = "U"
                Case "W2G"
                    typeofreturn = "W"
                Case "1097BTC"
                    typeofreturn = "BT"

            End Select
            ' The result is already assigned when Exit Function runs, so the Catch branch and its
            ' single-space value are used only if the Try body throws.
            Exit Function
        Catch ex As Exception
            typeofreturn = " "
        End Try
    End Function

    ''' <summary>
    ''' Builds payee record numsb for one form row, then stores SNAME as the form's efile value. Any
    ''' failure is logged and rethrown.
    ''' </summary>
    Public Sub writeSB(ByVal numsb As Integer, ByVal formName As String, ByVal CsbSecond As Integer, ByVal idf As Integer, ByVal idfiler As Integer)
        Dim cmdrecip As OleDb.OleDbCommand
        Dim cmof As OleDb.OleDbCommand
        Dim cmt As OleDb.OleDbCommand
        Dim conrecip As OleDb.OleDbConnection
        Dim conop As OleDb.OleDbConnection
        Dim dsrecip, dset As DataSet

        Try
            ' ReDim Preserve sets the upper bound to numsb and keeps the earlier records, so calls
            ' with 0, 1, 2 grow the array one slot at a time.
            ReDim Preserve prb(numsb)
            prb(numsb) = New PayeeB()

            With prb(numsb)

                .RecordType = ("B").ToCharArray()
                ' The year is copied as typed on the transmitter form, and no width is enforced
                ' here.
                .PaymentYear = (FormTransmitter.PaymentYear.Text).ToCharArray()

                If FormTransmitter.CorrectedIndicator.Checked = True Then
                    .CorrectedReturnIndicator = ("G").ToCharArray()
                Else
                    .CorrectedReturnIndicator = (" ").ToCharArray()
                End If

                ' Only Rows(0) of this result is used below. If no form row matches, Rows(0)
                ' throws, and the error is logged and rethrown by the outer Catch.
                s = "select *from " & formName & " where idform = " & idf
                s = s & " and idfiler = " & idfiler
                dset = New DataSet
                con = conn.Connect()
                Try
                    con.Open()
                Catch ex As Exception

                End Try
                dset.Clear()
                da = New OleDb.OleDbDataAdapter
                cmdrecip = con.CreateCommand
                cmdrecip.CommandText = s
                da.SelectCommand = cmdrecip
                da.Fill(dset)

                ' The recipient is looked up on a second connection, using a positional parameter
                ' that takes its value from the form row's idrecipient.
                s = "select *from recipient where idrecipient = ?"
                dsrecip = New DataSet
                conrecip = New OleDb.OleDbConnection
                conrecip = conn.Connect()
                conrecip.Open()
                dsrecip.Clear()
                da = New OleDb.OleDbDataAdapter
                cmdrecip = conrecip.CreateCommand
                cmdrecip.CommandText = s
                cmdrecip.Parameters.AddWithValue("@idrecipient", dset.Tables(0).Rows(0)("idrecipient"))
                da.SelectCommand = cmdrecip
                da.Fill(dsrecip)

                .NameControl = (StrDup(4, " ")).ToCharArray

                ' A blank SSN gives type "1" with the identification number. Otherwise type "2"
                ' goes with the SSN.
                If dsrecip.Tables(0).Rows(0)("RecipientSocialSecurityNumber").ToString.Trim = "" Then
                    .TypeOfTIN = ("1".ToCharArray)
                    .PayeeOfTIN = dsrecip.Tables(0).Rows(0)("RecipientIdentificationNumber").ToString.ToCharArray


                Else
                    .TypeOfTIN = ("2".ToCharArray)
                    .PayeeOfTIN = dsrecip.Tables(0).Rows(0)("RecipientSocialSecurityNumber").ToString.ToCharArray
                End If
                .PayerOfAccountNumberForPayee = (StrDup(20, " ")).ToCharArray
                .PayerOfOfficeCode = (StrDup(4, " ")).ToCharArray
                .Blank = (StrDup(10, " ")).ToCharArray

                ' Amounts for record numsb are initialised before FindAmountCode reads the form
                ' row in dset, and this order is kept here.
                init_paymentAmount(numsb)
                FindAmountCode(numsb, formName, dset)

                .ForeignCountryIndicator = (" ").ToCharArray
                .FirstPayeeNameLine = (TEST_BLANK(dsrecip.Tables(0).Rows(0)("RecipientName").ToString, 40)).ToCharArray
                .SecondPayeeNameLine = (TEST_BLANK(dsrecip.Tables(0).Rows(0)("RecipientName1").ToString, 40)).ToCharArray
                .Blank1 = (StrDup(40, " ")).ToCharArray
                .PayeeMailingAddress = (TEST_BLANK(dsrecip.Tables(0).Rows(0)("RecipientStreetAddress").ToString, 40)).ToCharArray
                .Blank2 = (StrDup(40, " ")).ToCharArray
                .PayeeCity = (TEST_BLANK(dsrecip.Tables(0).Rows(0)("RecipientCity").ToString, 40)).ToCharArray
                .PayeeState = (TEST_BLANK(dsrecip.Tables(0).Rows(0)("RecipientState").ToString, 2)).ToCharArray
                ' The zip code and its extension are joined before the width of 9 is applied, so
                ' "12345" and "6789" give "123456789". An empty extension leaves only the five
                ' digits.
                .PayeeZipCode = (TEST_BLANK(dsrecip.Tables(0).Rows(0)("RecipientZipcode").ToString & dsrecip.Tables(0).Rows(0)("RecipientZipcodeext").ToString, 9)).ToCharArray
                .Blank3 = (" ").ToCharArray
                ' Left-pads CRecorNumber with zeros to eight characters, so 42 becomes "00000042".
                ' With more than eight characters, StrDup gets a negative count and throws
                ' ArgumentException.
                .RecordSequenceNumber = CType(StrDup(8 - Len(CRecorNumber.ToString), "0") & CRecorNumber, Char())
                .Blank4 = (StrDup(36, " ")).ToCharArray


                ' The second record receives the same dset, so it sees the same form row. It runs
                ' before the efile update, so if it throws, RE_FORMS is not changed.
                writeSBsecond(CsbSecond, formName, dset)
                ' OleDb binds "?" parameters by position, so efile must be added before codeform.
                ' If(..., "") sends an empty string in place of Nothing.
                s = "update  RE_FORMS  set efile = ? where idform = " & idf
                s = s & " and idfiler = " & idfiler
                s = s & " and codeform = ?"
                conop = New OleDb.OleDbConnection
                conop = conn.Connect()
                conop.Open()
                cmof = conop.CreateCommand
                cmof.CommandText = s
                cmof.Parameters.AddWithValue("@efile", If(SNAME, ""))
                cmof.Parameters.AddWithValue("@codeform", If(formName, ""))
                cmof.ExecuteNonQuery()

            End With
        Catch ex As Exception
            ' The message is logged with a timestamp, and Throw passes the original exception on
            ' with its stack trace intact.
            Write_Error(Now() & " DefineRecord;WriteSB() ; " & ex.Message)
            Throw
        Finally
            ' All three connections are closed here, including the module-level con. conrecip and
            ' conop are checked first because an early failure leaves them unassigned.
            If con IsNot Nothing Then con.Close()
            If conrecip IsNot Nothing Then conrecip.Close()
            If conop IsNot Nothing Then conop.Close()
        End Try
    End Sub
End Module
