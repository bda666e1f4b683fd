''' <summary>
''' Builds the fixed-width 512-character lines of a W2 electronic file from the transmitter form and
''' the filer, employee and form tables, and writes each line to the file named by FILENAME. The
''' record types are RA for the submitter, RE for the employer, RW with its optional RO and RS lines
''' for each employee, RT and RU totals, and RV and RF lines. WRITE_RA has to run first: it creates
''' the file, resets the RW and RO counters, and fills rcra, whose preparer code WRITE_RE reads to
''' choose the agent indicator. WRITE_RW keeps each employee record in RCRW and calls WRITE_RO and
''' WRITE_RS right after writing it; WRITE_RO keeps only the RO records it writes in RCRO. WRITE_RT
''' and WRITE_RU later reread those two arrays to total the same ranges, and each WRITE_ method
''' catches its own exceptions and passes the message to Write_Error instead of raising it.
''' </summary>
Module DefineRecord2
    ''' <summary>
    ''' Employee records are kept after writing so WRITE_RT can total them. The bound gives slots 0
    ''' to 2000. WRITE_RW fills slots nw2 to nw2_max − 1 and WRITE_RT reads back the same range, so
    ''' both must get the same bounds. An index past 2000 throws inside WRITE_RW, whose catch logs
    ''' it and ends the loop.
    ''' </summary>
    Public RCRW(2000) As RW
    ''' <summary>
    ''' Holds the RO records that WRITE_RO actually wrote, packed from slot 0 upward, with TEMP_CNO
    ''' as the next free slot. Only WRITE_RO fills it, and WRITE_RU totals the slots from TEMP_I to
    ''' TEMP_CNO − 1.
    ''' </summary>
    Private RCRO(2000) As RO
    Public einString(2000) As String
    ''' <summary>
    ''' Running sums for WRITE_RT, each field divided by 100 as it is added. As module fields they
    ''' keep their values between calls, so WRITE_RT zeroes them before every total.
    ''' </summary>
    Dim wt, fe, sw, st, mw, mt, ss, ae, db, dc401, dc403, dc408, dc457, dc501, _
        mb, nq, nq1, ec, pg, ife As Double
    ''' <summary>
    ''' TEMP_CNO is both the count of RO lines written since WRITE_RA and the next free RCRO slot.
    ''' TEMP_I is where the current RU batch starts. Both are Object, so the arithmetic on them is
    ''' late-bound, and WRITE_RA sets both to 0.
    ''' </summary>
    Dim TEMP_I, TEMP_CNO As Object
    ''' <summary>
    ''' WRITE_RA zeroes both, and WRITE_RF writes nw2_max as its record count. WRITE_RT and WRITE_RW
    ''' take parameters with these same names, which hide these fields inside those two methods.
    ''' </summary>
    Public nw2, nw2_max As Integer
    Private RECORD_IDENTIFIER(2) As Char
    ''' <summary>
    ''' Sets every coded amount field of RCRW(I), plus the MEBQS field and both nonqualified-plan
    ''' fields, to eleven zeros, so a code missing from the form still gives a zero amount. Without
    ''' this, the fields of the freshly created RW keep their declared arrays of null characters.
    ''' Those characters would then be written into the line by WRITE_RW and read by WRITE_RT.
    ''' </summary>
    Private Sub init_12(ByVal I As Integer)
        With RCRW(I)
            .DCCS401 = StrDup(11, "0")
            .DCCS403 = StrDup(11, "0")
            .DCCS408 = StrDup(11, "0")
            .DCCS457 = StrDup(11, "0")
            .DCCS501 = StrDup(11, "0")
            .MEBQS_AND_CP = StrDup(11, "0")
            .NON_QUALIFIED_PLAN_SECTION_457 = StrDup(11, "0")
            .EMPLOYER_CONTRIBUTE_HEALTH_SAVINGS_ACCOUNT = StrDup(11, "0")
            .NON_QUALIFIED_PLAN_SECTION_4571 = StrDup(11, "0")
            .Nontaxable_Combat_Pay = StrDup(11, "0")
            .PREMIUMS_GROUP_TERM_LIFE_INSURANCE = StrDup(11, "0")
            .INCOME_FROM_EXERCISE_OF_NONSTATUTORY = StrDup(11, "0")
            .Deferrals_Under_a_Section_409A = StrDup(11, "0")
            .Designated_Roth_Contributions_401k = StrDup(11, "0")
            .Designated_Roth_Contributions_403b = StrDup(11, "0")
        End With
    End Sub
    ''' <summary>
    ''' Stores one box 12 amount in RCRW(I): str is the code read from the box, and the Select picks
    ''' the field that code fills. A code not listed here, an empty one included, leaves the record
    ''' unchanged, so the field keeps the zeros from init_12. When two boxes carry the same code,
    ''' the later call wins. For example, code D in C12a and again in C12c leaves DCCS401 holding
    ''' the C12c1 amount, because WRITE_RW checks boxes a to d in that order.
    ''' </summary>
    Public Sub check_12(ByVal str As String, ByVal I As Integer, ByVal sfield As String, ByVal dt As DataTable, ByVal j As Integer)
        Dim nr As String
        ' The amount column is sfield with "1" appended, so "C12a" reads column "C12a1". The value
        ' is taken from row j of dt, the current employee's form.
        nr = TEST_ZERO(dt.Rows(j)(sfield & 1).ToString, 11)
        With RCRW(I)
            ' Codes are matched as whole strings, so AA and BB are separate cases from A and B,
            ' and a code with stray spaces matches no case.
            Select Case str
                Case "D"
                    .DCCS401 = nr
                Case "E"
                    .DCCS403 = nr
                Case "F"
                    .DCCS408 = nr
                Case "G"
                    .DCCS457 = nr
                Case "H"
                    .DCCS501 = nr
                Case "W"
                    .EMPLOYER_CONTRIBUTE_HEALTH_SAVINGS_ACCOUNT = nr
                Case "Q"
                    .Nontaxable_Combat_Pay = nr
                Case "C"
                    .PREMIUMS_GROUP_TERM_LIFE_INSURANCE = nr
                Case "V"
                    .INCOME_FROM_EXERCISE_OF_NONSTATUTORY = nr
                Case "Y"
                    .Deferrals_Under_a_Section_409A = nr
                Case "AA"
                    .Designated_Roth_Contributions_401k = nr
                Case "BB"
                    .Designated_Roth_Contributions_403b = nr
            End Select
        End With
    End Sub
    ''' <summary>
    ''' This builds one RO line for the current employee from row j of dt. The widths used add up to
    ''' 512: 2 + 9 + 8×11 + 175 + 7×11 + 11 + 2×11 + 128.
    ''' </summary>
    Public Sub WRITE_RO(ByVal dt As DataTable, ByVal FILENAME As String, ByVal j As Integer)
        Dim temp As String
        Try
            ' A new RO is placed at slot TEMP_CNO on each call. The counter moves on only after a
            ' line is written, so a skipped record is overwritten by the next call and RCRO keeps
            ' only written records.
            RCRO(TEMP_CNO) = New RO
            With RCRO(TEMP_CNO)
                .RECORD_IDENTIFIER = "RO"
                .Blank = StrDup(9, " ")
                ' Allocated tips is the only value taken from dt. Every other amount is eleven
                ' zeros and every other field is blanks, so whether the line is written depends on
                ' this field alone.
                .ALLOCATED_TIPS = TEST_ZERO(dt.Rows(j)("AllocatedTips"), 11)
                .UNCOLLECTED_EMPLOYEE = StrDup(11, "0")
                .USSRTCGTLIO = StrDup(11, "0")
                .UMTCGTLIO = StrDup(11, "0")
                .QUALIFIED_ADOPTION_EXPENSES = StrDup(11, "0")
                .MEDICAl_SAVING_ACCOUNT = StrDup(11, "0")
                .SIMPLE_RETIREMENT_ACCOUNT = StrDup(11, "0")
                .Income_Under_Section_409A = StrDup(11, "0")
                .Blank1 = StrDup(175, " ")
                .WAGES_SUBJECT_PUERTO_RICO_TAX = StrDup(11, "0")
                .COMMISSION_SUBJECT_PUERTO_RICO_TAX = StrDup(11, "0")
                .A_SUBJECT_PUERTO_RICO_TAX = StrDup(11, "0")
                .TIPS_SUBJECT_PUERTO_RICO_TAX = StrDup(11, "0")
                .TWCT_AND_AS_PUERTO_RICO_TAX = StrDup(11, "0")
                .PUERTO_RICO_TAX_WITHHELD = StrDup(11, "0")
                .RETIREMENT_FUND_ANNUAL_CONTRIBUTIONS = StrDup(11, "0")
                .Blank2 = StrDup(11, " ")
                .TWT_AND_OCSVIGASNMIIT = StrDup(11, "0")
                .VIGASNMIITW = StrDup(11, "0")
                .Blank3 = StrDup(128, " ")
                ' The column order of the line is set by this concatenation, not by the order of
                ' the assignments above. For instance, the medical-savings field comes right after
                ' the uncollected-employee field, though it is assigned four lines later.
                s = "" & New String((.RECORD_IDENTIFIER)) & New String((.Blank)) & New String((.ALLOCATED_TIPS)) & New String((.UNCOLLECTED_EMPLOYEE)) & ""
                s = s & New String((.MEDICAl_SAVING_ACCOUNT)) & New String((.SIMPLE_RETIREMENT_ACCOUNT)) & New String((.QUALIFIED_ADOPTION_EXPENSES)) & ""
                s = s & New String((.USSRTCGTLIO)) & New String((.UMTCGTLIO)) & New String((.Income_Under_Section_409A)) & New String((.Blank1)) & New String((.WAGES_SUBJECT_PUERTO_RICO_TAX)) & ""
                s = s & New String((.COMMISSION_SUBJECT_PUERTO_RICO_TAX)) & New String((.A_SUBJECT_PUERTO_RICO_TAX)) & ""
                s = s & New String((.TIPS_SUBJECT_PUERTO_RICO_TAX)) & New String((.TWCT_AND_AS_PUERTO_RICO_TAX)) & New String((.PUERTO_RICO_TAX_WITHHELD)) & ""
                s = s & New String((.RETIREMENT_FUND_ANNUAL_CONTRIBUTIONS)) & New String((.Blank2)) & New String((.TWT_AND_OCSVIGASNMIIT)) & ""
                s = s & New String((.VIGASNMIITW)) & New String((.Blank3)) & ""
                ' With a 512-character line, Right(s, 500) leaves out the first 12 characters: the
                ' two-letter identifier, the nine blanks and the first character of the
                ' allocated-tips field. Spaces are then turned into "0", so blank and zero-filled
                ' fields both count as zero.
                temp = Replace(Right(s, 500), " ", 0)
                ' An all-zero tail means the sub leaves without writing and without advancing
                ' TEMP_CNO. WRITE_RU therefore counts only the RO lines that reached the file.
                If temp = StrDup(500, "0") Then Exit Sub
                savetextfile(FILENAME, s)
                ' The increment runs only after savetextfile returns, so an exception there leaves
                ' the slot free to be reused.
                TEMP_CNO = TEMP_CNO + 1
            End With
        Catch ex As Exception
            Write_Error(Now & "; DefineRecord2.WRITE_RO; " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Starts a file. It writes the RA line with FileMode.Create and resets TEMP_CNO, TEMP_I, nw2
    ''' and nw2_max, so it must run before the other writers. It also fills the module's rcra, which
    ''' WRITE_RE reads afterwards.
    ''' </summary>
    Public Sub WRITE_RA(ByVal FILENAME As String)
        Dim stream As System.IO.FileStream
        Dim streamVar As System.IO.StreamWriter
        Try
            TEMP_CNO = 0
            TEMP_I = 0
            nw2 = 0 : nw2_max = 0
            ' rcra is created once at module level, so any field not assigned on this call keeps
            ' the value from the previous call.
            With rcra
                .RECORD_IDENTIFIER = "RA"
                ' The EIN goes through changeEIN_in. Most other text fields go through TEST_BLANK,
                ' with the column width as the second argument.
                .sein = changeEIN_in(FormTransmitter2.EmployerIdentificationNumber.Text)
                .PIN = TEST_BLANK(FormTransmitter2.TextBox12.Text, 8)
                .Softwarevendorcode = "1244"
                .Blank = StrDup(5, " ")
                ' An X in the resubmission box gives indicator 1 and the WFID fitted to six
                ' characters. Anything else gives 0 and six blanks.
                If FormTransmitter2.ResubIndicator.Text = "X" Then
                    .RESUB_INDICATOR = "1"
                    .RESUB_WFID = TEST_BLANK(FormTransmitter2.WFID.Text, 6)
                Else
                    .RESUB_INDICATOR = "0"
                    .RESUB_WFID = StrDup(6, " ")
                End If
                .SOFTWARE_CODE = "99"
                ' Each width passed to TEST_BLANK equals the declared bound of the RA field it
                ' fills, which is what keeps every later column in place.
                .COMPANY_NAME = TEST_BLANK(FormTransmitter2.CompanyName1.Text, 57)
                .LOCATION_ADDRESS = TEST_BLANK(FormTransmitter2.ComLocationAddress.Text, 22)
                .DELIVERY_ADDRESS = TEST_BLANK(FormTransmitter2.ComDeliveryAddress.Text, 22)
                .CITY = TEST_BLANK(FormTransmitter2.Comcity.Text, 22)
                ' The text Se yields two blanks. Any other state text is passed to TEST_BLANK at
                ' width 2.
                If FormTransmitter2.CState.Text = "Se" Then
                    .STATE_ABBREVIATION = StrDup(2, " ")
                Else
                    .STATE_ABBREVIATION = TEST_BLANK(FormTransmitter2.CState.Text, 2)
                End If
                ' Only the exact placeholder text, trailing space included, gives blanks.
                ' Otherwise Left keeps the first two characters of the selected text before
                ' fitting it to two.
                If FormTransmitter2.ComCountryCode1.Text = "Select State (XX)... " Then
                    .COUNTRY_CODE = StrDup(2, " ")
                Else
                    .COUNTRY_CODE = TEST_BLANK(Left(FormTransmitter2.ComCountryCode1.Text, 2), 2)
                End If
                .ZIP_CODE = TEST_BLANK(FormTransmitter2.ComZipcode.Text, 5)
                .ZIP_CODE_EXTENSION = TEST_BLANK(FormTransmitter2.ComZipcode1.Text, 4)
                .BLANK0 = StrDup(5, " ")
                .FOREIGN_STATE = TEST_BLANK(FormTransmitter2.ComForeignState.Text, 23)
                .FOREIGN_POSTAL_CODE = TEST_BLANK(FormTransmitter2.ComPostalCode.Text, 15)
                .SUBMITTER_NAME = TEST_BLANK(FormTransmitter2.SubmitterName.Text, 57)
                .LOCATION_ADDRESS1 = TEST_BLANK(FormTransmitter2.LocationAddress.Text, 22)
                .DELIVERY_ADDRESS1 = TEST_BLANK(FormTransmitter2.DeliveryAddress.Text, 22)
                .CITY1 = TEST_BLANK(FormTransmitter2.City.Text, 22)
                .Blank1 = StrDup(5, " ")
                .FOREIGN_STATE1 = TEST_BLANK(FormTransmitter2.ForeignState.Text, 23)
                .FOREIGN_POSTAL_CODE1 = TEST_BLANK(FormTransmitter2.PostalCode.Text, 15)
                ' Same rule as for the company state above, applied to the submitter's state box.
                If FormTransmitter2.State.Text = "Se" Then
                    .STATE_ABBREVIATION1 = StrDup(2, " ")
                Else
                    .STATE_ABBREVIATION1 = TEST_BLANK(FormTransmitter2.State.Text, 2)
                End If
                If FormTransmitter2.CountryCode1.Text = "Select State (XX)... " Then
                    .COUNTRY_CODE1 = StrDup(2, " ")
                Else
                    .COUNTRY_CODE1 = TEST_BLANK(FormTransmitter2.CountryCode1.Text, 2)
                End If
                .ZIP_CODE1 = TEST_BLANK(FormTransmitter2.Zipcode.Text, 5)
                .ZIP_CODE_EXTENSION1 = TEST_BLANK(FormTransmitter2.ZIPCODE1.Text, 4)
                .CONTACT_NAME = TEST_BLANK(FormTransmitter2.CONTACTNAME.Text, 27)
                ' The phone text is passed through changphone_in before being fitted to 15
                ' characters.
                .CONTACT_PHONE_NUMBER = TEST_BLANK(changphone_in(FormTransmitter2.Telephone.Text), 15)
                .CONTACT_PHONE_EXTENSION = TEST_BLANK(FormTransmitter2.Telephone1.Text, 5)
                .Blank2 = StrDup(3, " ")
                .Blank3 = StrDup(3, " ")
                .CONTACT_FAX = TEST_BLANK(FormTransmitter2.ContactFax.Text, 10)
                ' E-Mail/Internet gives code 1 with the e-mail fitted to 40 characters, and U.S.
                ' Postal Service gives code 2 with 40 blanks. Any other text assigns neither
                ' field, so both keep what rcra held from an earlier call, or their declared
                ' null-character arrays on the first call.
                If FormTransmitter2.Combo1.Text = "E-Mail/Internet" Then
                    .PMPNCODE = "1"
                    .CONTACT_EMAIL = TEST_BLANK(FormTransmitter2.Email.Text, 40)
                ElseIf FormTransmitter2.Combo1.Text = "U.S. Postal Service" Then
                    .PMPNCODE = "2"
                    .CONTACT_EMAIL = StrDup(40, " ")
                End If
                ' Each listed choice maps to one letter, and anything else, an empty choice
                ' included, gives O. WRITE_RE later turns L or S into agent indicator 1, A or P
                ' into 2, and O into a blank.
                If FormTransmitter2.Combo2.Text = "Accounting Firm" Then
                    .PERPARER_CODE = "A"
                ElseIf FormTransmitter2.Combo2.Text = "Self-Prepared" Then
                    .PERPARER_CODE = "L"
                ElseIf FormTransmitter2.Combo2.Text = "Service Bureau" Then
                    .PERPARER_CODE = "S"
                ElseIf FormTransmitter2.Combo2.Text = "Parent Company" Then
                    .PERPARER_CODE = "P"
                Else
                    .PERPARER_CODE = "O"
                End If
                .Blank4 = StrDup(12, " ")
                ' The RA fields are joined in record order. With every field at its assigned width
                ' the line comes to 512 characters: 2 + 9 + 8 + 4 + 5 + 1 + 6 + 2 + 57, then two
                ' address blocks and the contact fields up to the final 12 blanks.
                s = "" & New String((.RECORD_IDENTIFIER)) & New String((.sein)) & New String((.PIN)) & New String((.Softwarevendorcode)) & New String((.Blank)) & New String((.RESUB_INDICATOR)) & ""
                s = s & New String((.RESUB_WFID)) & New String((.SOFTWARE_CODE)) & New String((.COMPANY_NAME)) & ""
                s = s & New String((.LOCATION_ADDRESS)) & New String((.DELIVERY_ADDRESS)) & New String((.CITY)) & ""
                s = s & New String((.STATE_ABBREVIATION)) & New String((.ZIP_CODE)) & New String((.ZIP_CODE_EXTENSION)) & ""
                s = s & New String((.BLANK0)) & New String((.FOREIGN_STATE)) & New String((.FOREIGN_POSTAL_CODE)) & New String((.COUNTRY_CODE)) & ""
                s = s & New String((.SUBMITTER_NAME)) & New String((.LOCATION_ADDRESS1)) & New String((.DELIVERY_ADDRESS1)) & ""
                s = s & New String((.CITY1)) & New String((.STATE_ABBREVIATION1)) & New String((.ZIP_CODE1)) & New String((.ZIP_CODE_EXTENSION1)) & ""
                s = s & New String((.Blank1)) & New String((.FOREIGN_STATE1)) & New String((.FOREIGN_POSTAL_CODE1)) & New String((.COUNTRY_CODE1)) & ""
                s = s & New String((.CONTACT_NAME)) & New String((.CONTACT_PHONE_NUMBER)) & New String((.CONTACT_PHONE_EXTENSION)) & ""
                s = s & New String((.Blank2)) & New String((.CONTACT_EMAIL)) & New String((.Blank3)) & New String((.CONTACT_FAX)) & New String((.PMPNCODE)) & New String((.PERPARER_CODE)) & New String((.Blank4)) & ""
            End With
            ' A read-only attribute on an existing file would make the FileStream open below fail,
            ' so the attributes are set to Normal first.
            If IO.File.Exists(FILENAME) = True Then
                SetAttr(FILENAME, FileAttribute.Normal)
            End If
            ' FileMode.Create empties an existing file, so the RA line becomes the first line and
            ' anything written there before is lost.
            stream = New IO.FileStream(FILENAME, IO.FileMode.Create, IO.FileAccess.Write)
            streamVar = New IO.StreamWriter(stream)
            Try
                streamVar.WriteLine(s)
                streamVar.Close()
            Catch ex As Exception
                streamVar.Close()
            End Try
        Catch ex As Exception
            Write_Error(Now & "; DefineRecord2.WRITE_RA; " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Writes the RT total line for the RW records in RCRW from nw2 to nw2_max − 1, the same range
    ''' WRITE_RW filled. The parameters hide the module's nw2 and nw2_max inside this method.
    ''' </summary>
    Public Sub WRITE_RT(ByVal nw2 As Integer, ByVal nw2_max As Integer, ByVal FILENAME As String)
        Dim a, b, c, d As Double
        Try
            Dim RT As New RT
            ' The totals live at module level and keep the previous call's sums, so all of them,
            ' and the locals, are zeroed before the loop.
            wt = 0 : fe = 0 : wt = 0 : fe = 0 : sw = 0 : st = 0 : mw = 0 : mt = 0 : ss = 0 : ae = 0 : db = 0 : dc401 = 0 : dc403 = 0 : dc408 = 0 : dc457 = 0
            dc501 = 0 : a = 0 : b = 0 : mb = 0 : nq = 0 : nq1 = 0 : ec = 0 : pg = 0 : ife = 0 : c = 0 : d = 0
            Dim tstr As String
            ' The difference is turned into text so its digits can be counted. With nw2 = 3 and
            ' nw2_max = 8 the count is "5", padded to "0000005".
            tstr = nw2_max - nw2
            With RT
                .RECORD_IDENTIFIER = "RT"
                ' A count of eight or more digits skips the assignment, so NUMBER_RW_RECORD keeps
                ' its declared eight-element array of null characters.
                If Len(tstr) <= 7 Then
                    .NUMBER_RW_RECORD = StrDup(7 - Len(tstr), "0") & tstr
                End If
                ' Reads back the RW fields WRITE_RW stored. Val takes the number at the start of
                ' each text field, and the division by 100 scales it, so "00000012550" adds 125.5.
                For i As Integer = nw2 To nw2_max - 1
                    With RCRW(i)
                        ' Worked example: two records with 00000012550 and 00000001000 add 125.5
                        ' and 10 to wt, giving 135.5.
                        wt = wt + Val(New String((.WAGES_TIPS_AND_OTHER_COMPENSATION))) / 100
                        fe = fe + Val(New String((.FEDERAL_INCOME_TAX_WITHHELD))) / 100
                        sw = sw + Val(New String((.SOCIAL_SECURITY_WAGES))) / 100
                        st = st + Val(New String((.SOCIAL_SECURITY_TAX_WITHHELD))) / 100
                        mw = mw + Val(New String((.MEDICARE_WAGES_AND_TIPS))) / 100
                        mt = mt + Val(New String((.MEDICARE_TAX_WITHELD))) / 100
                        ss = ss + Val(New String((.SOCIAL_SECURITY_TIPS))) / 100
                        ae = ae + Val(New String((.ADVANCE_EARNED_INCOME_CREDIT))) / 100
                        db = db + Val(New String((.DEPENDENT_CARE_BENEFITS))) / 100
                        dc401 = dc401 + Val(New String((.DCCS401))) / 100
                        dc403 = dc403 + Val(New String((.DCCS403))) / 100
                        dc408 = dc408 + Val(New String((.DCCS408))) / 100
                        dc457 = dc457 + Val(New String((.DCCS457))) / 100
                        dc501 = dc501 + Val(New String((.DCCS501))) / 100
                        ' a, b, c and d are local sums for the two Roth fields, the 409A deferrals
                        ' and combat pay. The other sums use the module-level totals.
                        a = a + Val(New String((.Designated_Roth_Contributions_401k))) / 100
                        b = b + Val(New String((.Designated_Roth_Contributions_403b))) / 100
                        ' Within this module, MEBQS_AND_CP and NON_QUALIFIED_PLAN_SECTION_4571 are
                        ' set only by init_12, to eleven zeros, so mb and nq1 come out 0 unless
                        ' other code changes those fields.
                        mb = mb + Val(New String((.MEBQS_AND_CP))) / 100
                        nq = nq + Val(New String((.NON_QUALIFIED_PLAN_SECTION_457))) / 100
                        nq1 = nq1 + Val(New String((.NON_QUALIFIED_PLAN_SECTION_4571))) / 100
                        ec = ec + Val(New String((.EMPLOYER_CONTRIBUTE_HEALTH_SAVINGS_ACCOUNT))) / 100
                        pg = pg + Val(New String((.PREMIUMS_GROUP_TERM_LIFE_INSURANCE))) / 100
                        ife = ife + Val(New String((.INCOME_FROM_EXERCISE_OF_NONSTATUTORY))) / 100
                        c = c + Val(New String((.Deferrals_Under_a_Section_409A))) / 100
                        d = d + Val(New String((.Nontaxable_Combat_Pay))) / 100
                    End With
                Next


                ' Trim turns the Double into text in the current culture, so 135.5 becomes "135.5"
                ' before TEST_ZERO fits it to 15 characters. A whole sum such as 10 becomes "10",
                ' with no decimals.
                .WAGES_TIPS_OTHER_COMPENSATION = TEST_ZERO(Trim(wt), 15)
                .FEDERAL_INCOME_TAX_WITHHELD = TEST_ZERO(Trim(fe), 15)
                .SOCIAL_SECURITY_WAGES = TEST_ZERO(Trim(sw), 15)
                .SOCIAL_SECURITY_TAX_WITHHELD = TEST_ZERO(Trim(st), 15)
                .MEDICARE_WAGES_AND_TIP = TEST_ZERO(Trim(mw), 15)
                .MEDICARE_TAX_WITHHELD = TEST_ZERO(Trim(mt), 15)
                .SOCIAL_SECURITY_TIPS = TEST_ZERO(Trim(ss), 15)
                .ADVANCE_EARNED_INCOME_CREDIT = TEST_ZERO(Trim(ae), 15)
                .DEPENDENT_CARE_BENEFITS = TEST_ZERO(Trim(db), 15)
                .DCC_SECTION_401 = TEST_ZERO(Trim(dc401), 15)
                .DCC_SECTION_403 = TEST_ZERO(Trim(dc403), 15)
                .DCC_SECTION_408 = TEST_ZERO(Trim(dc408), 15)
                .DCC_SECTION_457 = TEST_ZERO(Trim(dc457), 15)
                .DCC_SECTION_501 = TEST_ZERO(Trim(dc501), 15)
                .MEBQSC_PAY = TEST_ZERO(Trim(mb), 15)
                .NON_QUALIFIED_PLAN_SECTION_457 = TEST_ZERO(Trim(nq), 15)
                .EMPLOYER_CONTRIBUTIONS_HEALTH_SAVING_ACCOUNT = TEST_ZERO(Trim(ec), 15)
                .NON_QUALIFIED_PLAN_SECTION_4571 = TEST_ZERO(Trim(nq1), 15)
                .Nontaxable_Combat_Pay = TEST_ZERO(Trim(d), 15)
                .Blank = StrDup(15, " ")
                .EMPLOYER_COST_PREMIUMS_GROUP_TERM_LIFE_INSURANCE = TEST_ZERO(Trim(pg), 15)
                ' Income tax withheld by a third-party payer has no RW field to total.
                .INCOME_TAX_WITHHELD = StrDup(15, "0")
                .INCOME_EXERCISE_NONSTATUTORY_STOCK_OPTION = TEST_ZERO(Trim(ife), 15)
                .Deferrals_Under_a_Section_409A = TEST_ZERO(Trim(c), 15)
                .Designated_Roth_401k = TEST_ZERO(Trim(a), 15)
                .Designated_Roth_403b = TEST_ZERO(Trim(b), 15)
                ' 113 blanks finish the line: 2 + 7 + 26 × 15 + 113 = 512.
                .Blank1 = StrDup(113, " ")

                ' Field order in the line follows this concatenation. The blank 15-character field
                ' sits between combat pay and the group-term life premiums.
                s = "" & New String((.RECORD_IDENTIFIER)) & New String((.NUMBER_RW_RECORD)) & New String((.WAGES_TIPS_OTHER_COMPENSATION)) & ""
                s = s & New String((.FEDERAL_INCOME_TAX_WITHHELD)) & New String((.SOCIAL_SECURITY_WAGES)) & New String((.SOCIAL_SECURITY_TAX_WITHHELD)) & ""
                s = s & New String((.MEDICARE_WAGES_AND_TIP)) & New String((.MEDICARE_TAX_WITHHELD)) & New String((.SOCIAL_SECURITY_TIPS)) & ""
                s = s & New String((.ADVANCE_EARNED_INCOME_CREDIT)) & New String((.DEPENDENT_CARE_BENEFITS)) & New String((.DCC_SECTION_401)) & ""
                s = s & New String((.DCC_SECTION_403)) & New String((.DCC_SECTION_408)) & New String((.DCC_SECTION_457)) & New String((.DCC_SECTION_501)) & ""
                s = s & New String((.MEBQSC_PAY)) & New String((.NON_QUALIFIED_PLAN_SECTION_457)) & New String((.EMPLOYER_CONTRIBUTIONS_HEALTH_SAVING_ACCOUNT)) & ""
                s = s & New String((.NON_QUALIFIED_PLAN_SECTION_4571)) & New String((.Nontaxable_Combat_Pay)) & New String((.Blank)) & New String((.EMPLOYER_COST_PREMIUMS_GROUP_TERM_LIFE_INSURANCE)) & ""
                s = s & New String((.INCOME_TAX_WITHHELD)) & New String((.INCOME_EXERCISE_NONSTATUTORY_STOCK_OPTION)) & New String((.Deferrals_Under_a_Section_409A))
                s = s & New String((.Designated_Roth_401k)) & New String((.Designated_Roth_403b)) & New String((.Blank1)) & ""
            End With
            savetextfile(FILENAME, s)
        Catch ex As Exception
            Write_Error(Now & "; DefineRecord2.WRITE_RT; " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Writes the RU total line for the RO records in RCRO from TEMP_I to TEMP_CNO − 1, the ones
    ''' written since the last RU, and then marks them as counted.
    ''' </summary>
    Public Sub WRITE_RU(ByVal FILENAME As String)
        Dim tstr As String
        Dim A, B, C1, D1, E1, F1 As Double
        Try
            Dim i As Integer
            Dim RU As New RU
            With RU
                .RECORD_IDENTIFIER = "RU"
                ' tstr holds the count as text, and comparing it with 0 converts it back to a
                ' number. A zero count writes no RU line and leaves TEMP_I unchanged.
                tstr = TEMP_CNO - TEMP_I
                If tstr = 0 Then Exit Sub
                ' The count is padded to seven digits: TEMP_I = 2 and TEMP_CNO = 5 give "3",
                ' written as "0000003". A longer count leaves the field's declared array in place.
                If Len(tstr) <= 7 Then
                    .NUMBER_RO = StrDup(7 - Len(tstr), "0") & tstr
                End If
                For i = TEMP_I To TEMP_CNO - 1
                    With RCRO(i)
                        ' Allocated tips and uncollected tax are divided by 100 like the RT sums,
                        ' so 00000004000 adds 40.
                        A = A + Val(New String((.ALLOCATED_TIPS))) / 100
                        D1 = D1 + Val(New String((.UNCOLLECTED_EMPLOYEE))) / 100
                        ' These four are summed without the division. WRITE_RO sets each of these
                        ' fields to eleven zeros on every call, so each sum is 0, and of all six
                        ' totals only the tips total can differ from zero.
                        F1 = F1 + Val(New String((.USSRTCGTLIO)))
                        E1 = E1 + Val(New String((.UMTCGTLIO)))
                        C1 = C1 + Val(New String((.QUALIFIED_ADOPTION_EXPENSES)))
                        B = B + Val(New String((.Income_Under_Section_409A)))
                    End With
                Next

                .ALLOCATED_TIPS = TEST_ZERO(Trim(A), 15)
                .UNCOLLECTED_EMPLOYEE_TAX = TEST_ZERO(Trim(D1), 15)
                .MEDICAL_SAVINGS_ACCOUNT = StrDup(15, "0")
                .SIMPLE_RETIREMENT_ACCOUNT = StrDup(15, "0")
                .QUALIFIED_ADOPTION_EXPENSES = TEST_ZERO(Trim(C1), 15)
                .USS_RRTA_TAX_COST_OF_GROUP_TERM = TEST_ZERO(Trim(F1), 15)
                .U_MEDICARE_TAX_COST_GROUP_TERM = TEST_ZERO(Trim(E1), 15)
                .Income_Under_Section_409A = TEST_ZERO(Trim(B), 15)
                ' 225 blanks follow the eight amounts. The line adds up as 2 + 7 + 8 × 15 + 225 +
                ' 9 × 15 + 23 = 512.
                .Blank = StrDup(225, " ")
                .WAGES_SUBJECT_TO_PUERTO_RICO = StrDup(15, "0")
                .COMMISSIONS_SUBJECT_PUERTO_RICO = StrDup(15, "0")
                .ALLOWANCES_SUBJECT_PUERTO_RICO = StrDup(15, "0")
                .TIP_SUBJECT_PUERTO_RICO = StrDup(15, "0")
                .TOTAL_WAGES_COMMISSIONS_TIPS_ALLOWANCES_SUBJECT_PUERTO_RICO = StrDup(15, "0")
                .PUERTO_RICO_TAX_WITHHELD = StrDup(15, "0")
                .RETIREMENT_FUND_ANNUAL_CONTRIBUTIONS = StrDup(15, "0")
                .TWT_AND_OCSVIGASNMIIT = StrDup(15, "0")
                .VIGASNMIITW = StrDup(15, "0")
                .Blank1 = StrDup(23, "0")
                s = "" & New String((.RECORD_IDENTIFIER)) & New String((.NUMBER_RO)) & New String((.ALLOCATED_TIPS)) & ""
                s = s & New String((.UNCOLLECTED_EMPLOYEE_TAX)) & New String((.MEDICAL_SAVINGS_ACCOUNT)) & New String((.SIMPLE_RETIREMENT_ACCOUNT)) & ""
                s = s & New String((.QUALIFIED_ADOPTION_EXPENSES)) & New String((.USS_RRTA_TAX_COST_OF_GROUP_TERM)) & ""
                s = s & New String((.U_MEDICARE_TAX_COST_GROUP_TERM)) & New String((.Income_Under_Section_409A)) & New String((.Blank))
                s = s & New String((.WAGES_SUBJECT_TO_PUERTO_RICO)) & ""
                s = s & New String((.COMMISSIONS_SUBJECT_PUERTO_RICO)) & New String((.ALLOWANCES_SUBJECT_PUERTO_RICO)) & ""
                s = s & New String((.TIP_SUBJECT_PUERTO_RICO)) & New String((.TOTAL_WAGES_COMMISSIONS_TIPS_ALLOWANCES_SUBJECT_PUERTO_RICO)) & ""
                s = s & New String((.PUERTO_RICO_TAX_WITHHELD)) & New String((.RETIREMENT_FUND_ANNUAL_CONTRIBUTIONS)) & ""
                s = s & New String((.TWT_AND_OCSVIGASNMIIT)) & New String((.VIGASNMIITW)) & New String((.Blank1)) & ""
                savetextfile(FILENAME, s)
                ' Moving TEMP_I to TEMP_CNO makes the next RU count only RO lines written after
                ' this one. An exception before this line leaves TEMP_I where it was, so the next
                ' RU counts those RO records again.
                TEMP_I = TEMP_CNO
            End With
        Catch ex As Exception
            Write_Error(Now & "; DefineRecord2.WRITE_RU; " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Writes the RE employer line. It reads rcra.PERPARER_CODE, so WRITE_RA must have run first,
    ''' and it takes the employer data from row 0 of dtEmployer and dtW3.
    ''' </summary>
    Public Sub WRITE_RE(ByVal frm As Form, ByVal FILENAME As String, ByVal idfiler As Integer, ByVal idrecipient As Integer)
        Dim st As String
        Try
            With rcre
                .RECORD_INDENTIFIER = "RE"
                ' The year text is used as typed, so the columns after it stay in place only if it
                ' is exactly four characters.
                .TAX_YEAR = FormTransmitter2.Year.Text
                ' rcra.PERPARER_CODE is a Char array compared as a string. L or S gives 1, A or P
                ' gives 2, and O or anything else gives a blank.
                If rcra.PERPARER_CODE = "L" Or rcra.PERPARER_CODE = "S" Then
                    .AGENT_INDICATOR = "1"
                ElseIf rcra.PERPARER_CODE = "A" Or rcra.PERPARER_CODE = "P" Then
                    .AGENT_INDICATOR = "2"
                Else : .AGENT_INDICATOR = " "
                End If
                ' open_filer_FO(IDFile) is called before dtEmployer is read below, both in the
                ' blank-indicator branch and for the name and address.
                open_filer_FO(IDFile)
                ' With an agent indicator, the EIN comes from the transmitter form through
                ' changeEIN_in. Without one, it comes from the filer row: the social security
                ' number when that column is non-empty, the filer identification number otherwise,
                ' with no width fitting.
                If .AGENT_INDICATOR <> " " Then
                    .EIN = changeEIN_in(FormTransmitter2.EmployerIdentificationNumber.Text)
                    st = FormTransmitter2.EmployerIdentificationNumber.Text
                Else
                    If dtEmployer.Rows(0)("FilerSocialSecurityNumber").ToString = "" Then
                        .EIN = dtEmployer.Rows(0)("FilerIdentificationNumber")
                        st = dtEmployer.Rows(0)("FilerIdentificationNumber")
                    Else
                        .EIN = dtEmployer.Rows(0)("FilerSocialSecurityNumber")
                        st = dtEmployer.Rows(0)("FilerSocialSecurityNumber")
                    End If
                End If
                ' Only indicator 1 repeats the EIN in the agent-for field. Indicator 2 and a blank
                ' give nine blanks.
                If .AGENT_INDICATOR = "1" Then
                    .AGENT_FOR_EIN = .EIN
                Else
                    .AGENT_FOR_EIN = StrDup(9, " ")
                End If
                ' Any TBD text other than 1, empty text included, gives 0.
                If FormTransmitter2.TBD.Text <> "1" Then
                    .TERMINATING_BUSINESS_INDICATOR = "0"
                Else
                    .TERMINATING_BUSINESS_INDICATOR = "1"
                End If
                ' Open_W3(IDFile) is called before row 0 of dtW3 supplies the establishment number
                ' and the other EIN.
                Open_W3(IDFile)
                .ESTABLISHMENT_NUMBER = TEST_BLANK(dtW3.Rows(0)("EstablishmentNumber"), 4)
                ' A trimmed value of 0 is written as nine blanks. Anything else is fitted to nine
                ' characters.
                If dtW3.Rows(0)("OtherEINUsedThisYear").ToString.Trim = "0" Then
                    .OTHER_EIN = StrDup(9, " ")
                Else
                    .OTHER_EIN = TEST_BLANK(dtW3.Rows(0)("OtherEINUsedThisYear"), 9)
                End If
                .EMPLOYER_NAME = TEST_BLANK(dtEmployer.Rows(0)("FilerName"), 57)
                .LOCATION_ADDRESS = TEST_BLANK(dtEmployer.Rows(0)("FilerName"), 22)
                .DELIVERY_ADDRESS = TEST_BLANK(dtEmployer.Rows(0)("FilerStreetAddress"), 22)
                .CITY = TEST_BLANK(dtEmployer.Rows(0)("FilerCITY"), 22)
                .STATE_ABBREVIATION = TEST_BLANK(dtEmployer.Rows(0)("STATE"), 2)
                .ZIP_CODE = TEST_BLANK(dtEmployer.Rows(0)("FilerZIPCODE"), 5)
                .ZIP_CODE_EXTENSION = TEST_BLANK(dtEmployer.Rows(0)("FilerZipcodeExt"), 4)
                .Blank = StrDup(5, " ")
                .FOREIGN_STATE = StrDup(23, " ")
                .FOREIGN_POSTAL_CODE = StrDup(15, " ")
                .COUNTRY_CODE = StrDup(2, " ")
                ' Employment code R and a blank tax jurisdiction are fixed. The foreign state,
                ' postal code and country fields above are always blanks, so no foreign address is
                ' taken from the filer row.
                .EMPLOYMENT_CODE = "R"
                .TAX_JURISDICTION_CODE = " "
                ' X in the filer's third-party sick pay column gives 1. Any other value gives 0.
                If dtEmployer.Rows(0)("FilerThirdPartySickPay").ToString.Trim = "X" Then
                    .THIRD_PARTY_SICK_PAY_INDICATOR = "1"
                Else
                    .THIRD_PARTY_SICK_PAY_INDICATOR = "0"
                End If
                ' 291 blanks bring the line to 512 characters: 2 + 4 + 1 + 9 + 9 + 1 + 4 + 9 + 57
                ' + 3 × 22 + 2 + 5 + 4 + 5 + 23 + 15 + 2 + 3 × 1 + 291.
                .Blank1 = StrDup(291, " ")
                s = "" & New String((.RECORD_INDENTIFIER)) & New String((.TAX_YEAR)) & New String((.AGENT_INDICATOR)) & ""
                s = s & New String((.EIN)) & New String((.AGENT_FOR_EIN)) & New String((.TERMINATING_BUSINESS_INDICATOR)) & ""
                s = s & New String((.ESTABLISHMENT_NUMBER)) & New String((.OTHER_EIN)) & New String((.EMPLOYER_NAME)) & ""
                s = s & New String((.LOCATION_ADDRESS)) & New String((.DELIVERY_ADDRESS)) & New String((.CITY)) & New String((.STATE_ABBREVIATION)) & ""
                s = s & New String((.ZIP_CODE)) & New String((.ZIP_CODE_EXTENSION)) & New String((.Blank)) & New String((.FOREIGN_STATE)) & ""
                s = s & New String((.FOREIGN_POSTAL_CODE)) & New String((.COUNTRY_CODE)) & New String((.EMPLOYMENT_CODE)) & ""
                s = s & New String((.TAX_JURISDICTION_CODE)) & New String((.THIRD_PARTY_SICK_PAY_INDICATOR)) & New String((.Blank1)) & ""
                savetextfile(FILENAME, s)
            End With
        Catch ex As Exception
            Write_Error(Now & "; DefineRecord2.WRITE_RE; " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' The RV line carries only its identifier and 510 blanks, 512 in all, and takes nothing from
    ''' the other data.
    ''' </summary>
    Public Sub WRITE_RV(ByVal FILENAME As String)
        Try
            Dim rv As New RV
            With rv
                .RECORD_IDENTIFIER = "RV"
                .SupplementalData = StrDup(510, " ")
                s = "" & New String((.RECORD_IDENTIFIER)) & New String((.SupplementalData)) & ""
            End With
            savetextfile(FILENAME, s)
        Catch ex As Exception
            Write_Error(Now & "; DefineRecord2.WRITE_Rv; " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Writes the final RF line with its count taken from the module's nw2_max. WRITE_RT, by
    ''' contrast, counts nw2_max − nw2 from its parameters.
    ''' </summary>
    Public Sub WRITE_RF(ByVal FILENAME As String)
        Dim temp As String
        Try
            Dim rf As New RF
            With rf
                .RECORD_IDENTIFIER = "RF"
                .Blank = StrDup(5, " ")
                temp = nw2_max
                ' nw2_max is turned into text to count its digits and padded to nine, so 37
                ' becomes "000000037". A count longer than nine digits leaves the field's declared
                ' array of null characters.
                If Len(temp) <= 9 Then
                    .NUMBER_OF_RW = StrDup(9 - Len(temp), "0") & temp
                End If
                .Blank1 = StrDup(496, " ")
                ' The line is 2 + 5 + 9 + 496 = 512 characters.
                s = "" & New String((.RECORD_IDENTIFIER)) & New String((.Blank)) & New String((.NUMBER_OF_RW)) & New String((.Blank1)) & ""
            End With
            savetextfile(FILENAME, s)
        Catch ex As Exception
            Write_Error(Now & "; DefineRecord2.WRITE_RF; " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Builds the RS state line for one employee. Inside this method, RW and RE are the DataTable
    ''' parameters, not the record classes of those names. WRITE_RW passes its form table as RW,
    ''' read at row j, and dtEMPLOYEE as RE, read at row 0.
    ''' </summary>
    Public Sub WRITE_RS(ByVal RW As DataTable, ByVal RE As DataTable, ByVal FILENAME As String, ByVal j As Integer)
        Try
            Dim ERS As New ERS
            With ERS
                .RECORD_IDENTIFIER = "RS"
                .TAXING_ENTITY_CODE = StrDup(5, " ")
                ' The social security number is used when non-empty, and the identification number
                ' otherwise. Either is taken as text with no width fitting.
                If RE.Rows(0)("RecipientSocialSecurityNumber").ToString = "" Then
                    .ssn = RE.Rows(0)("RecipientIdentificationNumber").ToString
                Else
                    .ssn = RE.Rows(0)("RecipientSocialSecurityNumber").ToString
                End If
                .EMPLOYEE_FIRST_NAME = TEST_BLANK(RE.Rows(0)("RecipientFirstName"), 15)
                .EMPLOYEE_MIDDLE_NAME = TEST_BLANK(RE.Rows(0)("RecipientMiddleName"), 15)
                .EMPLOYEE_LAST_NAME = TEST_BLANK(RE.Rows(0)("RecipientLastName"), 20)
                .SUFFIX = TEST_BLANK(RE.Rows(0)("RecipientSuff"), 4)
                .LOCATION_ADDRESS = TEST_BLANK(RE.Rows(0)("RecipientStreetAddress"), 22)
                .DELIVERY_ADDRESS = TEST_BLANK(RE.Rows(0)("RecipientStreetAddress1"), 22)
                .CITY = TEST_BLANK(RE.Rows(0)("RecipientCITY"), 22)
                .STATE_ABBREVIATION = TEST_BLANK(RE.Rows(0)("RecipientSTATE"), 2)
                .ZIP_CODE = TEST_BLANK(RE.Rows(0)("RecipientZIPCODE").ToString, 5)
                .ZIP_CODE_EXTENSION = TEST_BLANK(RE.Rows(0)("RecipientZipcodeExt").ToString, 4)
                .Blank = StrDup(5, " ")
                .FOREIGN_STATE = StrDup(23, " ")
                .FOREIGN_POSTAL_CODE = StrDup(15, " ")
                .COUNTRY_CODE = StrDup(2, " ")
                ' From the optional code through the separation date, every field is filled with
                ' blanks.
                .OPTIONAL_CODE = StrDup(2, " ")
                .REPORTING_PERIOD = StrDup(6, " ")
                .SQUITW = StrDup(11, " ")
                .SQUITTW = StrDup(11, " ")
                .NUMBER_OF_WEEKS_WORKED = StrDup(2, " ")
                .DATE_FIRST_EMPLOYED = StrDup(8, " ")
                .DATE_OF_SEPARATION = StrDup(8, " ")
                .Blank2 = StrDup(5, " ")
                ' open_filer_FO(IDFile) is called before the filer row is read for the state codes
                ' and the state employer account number.
                open_filer_FO(IDFile)
                ' STATE_CODE, read from the filer's State column, goes right after the identifier
                ' and decides below whether the line is written. STATE_CODE1 comes from the
                ' FilerState column instead.
                .STATE_CODE = TEST_BLANK(dtEmployer.Rows(0)("State"), 2)
                .STATE_EMPLOYER_ACCOUNT_NUMBER = TEST_BLANK(dtEmployer.Rows(0)("FilerStateID"), 20)
                .Blank3 = StrDup(6, " ")
                .STATE_CODE1 = TEST_BLANK(dtEmployer.Rows(0)("FilerState"), 2)
                ' State and local amounts come from the employee's form row j, each passed to
                ' TEST_ZERO with width 11.
                .STATE_TAXABLE_WAGES = TEST_ZERO(RW.Rows(j)("StateWagesTips"), 11)
                .STATE_INCOME_TAX_WITHHELD = TEST_ZERO(RW.Rows(j)("StateIncomeTax"), 11)
                .OTHER_STATE_DATA = StrDup(10, " ")
                .TAX_TYPE_CODE = " "
                .LOCAL_TAXABLE_WAGES = TEST_ZERO(RW.Rows(j)("LocalWagesTips"), 11)
                .LOCAL_INCOME_TAX_WITHHELD = TEST_ZERO(RW.Rows(j)("LocalIncometax"), 11)
                .STATE_CONTROL_NUMBER = StrDup(7, " ")
                .SUPPLEMENTAL_DATA1 = StrDup(75, " ")
                .SUPPLEMENTAL_DATA2 = StrDup(75, " ")
                .Blank4 = StrDup(25, " ")
                s = "" & New String((.RECORD_IDENTIFIER)) & New String((.STATE_CODE)) & New String((.TAXING_ENTITY_CODE)) & ""
                s = s & New String((.ssn)) & New String((.EMPLOYEE_FIRST_NAME)) & New String((.EMPLOYEE_MIDDLE_NAME)) & New String((.EMPLOYEE_LAST_NAME)) & ""
                s = s & New String((.SUFFIX)) & New String((.LOCATION_ADDRESS)) & New String((.DELIVERY_ADDRESS)) & New String((.CITY)) & New String((.STATE_ABBREVIATION)) & ""
                s = s & New String((.ZIP_CODE)) & New String((.ZIP_CODE_EXTENSION)) & New String((.Blank)) & New String((.FOREIGN_STATE)) & New String((.FOREIGN_POSTAL_CODE)) & ""
                s = s & New String((.COUNTRY_CODE)) & New String((.OPTIONAL_CODE)) & New String((.REPORTING_PERIOD)) & New String((.SQUITW)) & New String((.SQUITTW)) & ""
                s = s & New String((.NUMBER_OF_WEEKS_WORKED)) & New String((.DATE_FIRST_EMPLOYED)) & New String((.DATE_OF_SEPARATION)) & ""
                s = s & New String((.Blank2)) & New String((.STATE_EMPLOYER_ACCOUNT_NUMBER)) & New String((.Blank3)) & New String((.STATE_CODE1)) & ""
                s = s & New String((.STATE_TAXABLE_WAGES)) & New String((.STATE_INCOME_TAX_WITHHELD)) & New String((.OTHER_STATE_DATA)) & ""
                s = s & New String((.TAX_TYPE_CODE)) & New String((.LOCAL_TAXABLE_WAGES)) & New String((.LOCAL_INCOME_TAX_WITHHELD)) & ""
                s = s & New String((.STATE_CONTROL_NUMBER)) & New String((.SUPPLEMENTAL_DATA1)) & New String((.SUPPLEMENTAL_DATA2)) & New String((.Blank4)) & ""
                ' Characters 3 and 4 of the line are STATE_CODE. When they are two spaces, the sub
                ' returns before writing and the ERS flag is not set.
                If Mid(s, 3, 2) = "  " Then Exit Sub
                ' FormTransmitter2.ERS becomes True once any RS line is written, and nothing in
                ' this module sets it back.
                FormTransmitter2.ERS = True
                savetextfile(FILENAME, s)
            End With
        Catch ex As Exception
            Write_Error(Now & "; DefineRecord2.WRITE_RS; " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Runs the loop for each employee. For each slot from nw2 to nw2_max − 1, it builds an RW
    ''' record from form row j and the employee table and writes it. It then writes the employee's
    ''' RO and RS lines and stores the file name on the form's database row.
    ''' </summary>
    Public Sub WRITE_RW(ByVal nw2 As Integer, ByVal nw2_max As Integer, ByVal dt As DataTable, ByVal FILENAME As String)
        Try
            Dim STR, STR1 As Object
            Dim I, j As Integer
            j = 0
            For I = nw2 To nw2_max - 1
                ' A new RW replaces whatever the slot held, so WRITE_RT has to run after this call
                ' to total these records.
                RCRW(I) = New RW
                With RCRW(I)
                    .RECORD_IDENTIFIER = "RW"
                    ' open_EMPLOYEE_FO is called with the form's IDRECIPIENT before row 0 of
                    ' dtEMPLOYEE is read for the name, address and number.
                    open_EMPLOYEE_FO(dt.Rows(j)("IDRECIPIENT").ToString())
                    ' Here the identification number is used when non-empty, and the social
                    ' security number otherwise. The value is taken without width fitting.
                    If dtEMPLOYEE.Rows(0)("RecipientIdentificationNumber").ToString = "" Then
                        .ssn = dtEMPLOYEE.Rows(0)("RecipientSocialSecurityNumber").ToString
                    Else
                        .ssn = dtEMPLOYEE.Rows(0)("RecipientIdentificationNumber").ToString
                    End If
                    .EMPLOYEE_FIRST_NAME = TEST_BLANK(dtEMPLOYEE.Rows(0)("RecipientFirstName").ToString, 15)
                    .INITIAL_NAME = TEST_BLANK(dtEMPLOYEE.Rows(0)("RecipientMiddleName").ToString, 15)
                    .EMPLOYEE_LST_NAME = TEST_BLANK(dtEMPLOYEE.Rows(0)("RecipientLastName").ToString, 20)
                    ' The suffix is always four blanks, and the foreign state, postal code and
                    ' country fields below are always blanks.
                    .SUFFIX = StrDup(4, " ")
                    .LOCATION_ADDRESS = TEST_BLANK(dtEMPLOYEE.Rows(0)("RecipientStreetAddress").ToString, 22)
                    .DELIVERY_ADDRESS = TEST_BLANK(dtEMPLOYEE.Rows(0)("RecipientStreetAddress1").ToString, 22)
                    .CITY = TEST_BLANK(dtEMPLOYEE.Rows(0)("RecipientCITY").ToString, 22)
                    .STATE_ABBREVIATION = TEST_BLANK(dtEMPLOYEE.Rows(0)("RecipientSTATE").ToString, 2)
                    .ZIP_CODE = TEST_BLANK(dtEMPLOYEE.Rows(0)("RecipientZIPCODE").ToString, 5)
                    .ZIP_CODE_EXTENSION = TEST_BLANK(dtEMPLOYEE.Rows(0)("RecipientZipcodeExt").ToString, 4)
                    .Blank = StrDup(5, " ")
                    .FOREIGN_STATE = StrDup(23, " ")
                    .FOREIGN_POSTAL_CODE = StrDup(15, " ")
                    .COUNTRY_CODE = StrDup(2, " ")
                    ' The nine box amounts come straight from form row j, each passed as text to
                    ' TEST_ZERO with width 11.
                    .WAGES_TIPS_AND_OTHER_COMPENSATION = TEST_ZERO(dt.Rows(j)("WagesTipsOtherCompensation").ToString, 11)
                    .FEDERAL_INCOME_TAX_WITHHELD = TEST_ZERO(dt.Rows(j)("FederalIncometaxWithheld").ToString, 11)
                    .SOCIAL_SECURITY_WAGES = TEST_ZERO(dt.Rows(j)("SocialSecurityWages").ToString, 11)
                    .SOCIAL_SECURITY_TAX_WITHHELD = TEST_ZERO(dt.Rows(j)("SocialSecurityTaxWithheld").ToString, 11)
                    .MEDICARE_WAGES_AND_TIPS = TEST_ZERO(dt.Rows(j)("MedicareWagesAndTips").ToString, 11)
                    .MEDICARE_TAX_WITHELD = TEST_ZERO(dt.Rows(j)("MedicareTaxWithheld").ToString, 11)
                    .SOCIAL_SECURITY_TIPS = TEST_ZERO(dt.Rows(j)("SocialSecurityTips").ToString, 11)
                    .ADVANCE_EARNED_INCOME_CREDIT = TEST_ZERO(dt.Rows(j)("AdvanceEICPayment").ToString, 11)
                    .DEPENDENT_CARE_BENEFITS = TEST_ZERO(dt.Rows(j)("DependentCareBenefits").ToString, 11)
                    ' init_12 must run before the check_12 calls. Box 12 fields without a matching
                    ' code then hold zeros, and each matched code overwrites only its own field.
                    ' Boxes a to d are checked in that order, so a repeated code keeps the last
                    ' box's amount.
                    init_12(I)
                    check_12(dt.Rows(j)("C12a").ToString, I, "C12a", dt, j)
                    check_12(dt.Rows(j)("C12b").ToString, I, "C12b", dt, j)
                    check_12(dt.Rows(j)("C12c").ToString, I, "C12c", dt, j)
                    check_12(dt.Rows(j)("C12d").ToString, I, "C12d", dt, j)
                    ' Box 11 is read for every employee, code G or not. The form keeps one box 11
                    ' amount, so it goes in the section 457 field and the non-457 field stays zero.
                    .NON_QUALIFIED_PLAN_SECTION_457 = TEST_ZERO(dt.Rows(j)("NonqualifiedPlans").ToString, 11)
                    .Blank1 = StrDup(11, " ")
                    .Blank2 = StrDup(23, " ")
                    ' Each indicator is 1 only when its form column, trimmed, is X, and 0
                    ' otherwise.
                    If dt.Rows(j)("StatutoryEmployee").ToString.Trim = "X" Then
                        .STATUTORY_EMPLOYEE_INDICATOR = "1"
                    Else
                        .STATUTORY_EMPLOYEE_INDICATOR = "0"
                    End If
                    .Blank3 = " "
                    If dt.Rows(j)("RetirementPlan").ToString.Trim = "X" Then
                        .RETIREMENT_PLAN_INDICATOR = "1"
                    Else
                        .RETIREMENT_PLAN_INDICATOR = "0"
                    End If
                    If dt.Rows(j)("ThirdPartySickPay").ToString.Trim = "X" Then
                        .THIRD_PARTY_SICK_PAY_INDICATOR = "1"
                    Else
                        .THIRD_PARTY_SICK_PAY_INDICATOR = "0"
                    End If
                    .Blank4 = StrDup(23, " ")
                    ' Line order here sets the columns. 2 + 9 + 15 + 15 + 20 + 4 + 3 × 22 + 2 + 5
                    ' + 4 + 5 + 23 + 15 + 2 = 187. Then come 25 amounts of 11 characters, then 23
                    ' blanks, four one-character fields and 23 blanks, giving 512.
                    s = "" & New String((.RECORD_IDENTIFIER)) & New String((.ssn)) & New String((.EMPLOYEE_FIRST_NAME)) & ""
                    s = s & New String((.INITIAL_NAME)) & New String((.EMPLOYEE_LST_NAME)) & New String((.SUFFIX)) & ""
                    s = s & New String((.LOCATION_ADDRESS)) & New String((.DELIVERY_ADDRESS)) & New String((.CITY)) & ""
                    s = s & New String((.STATE_ABBREVIATION)) & New String((.ZIP_CODE)) & New String((.ZIP_CODE_EXTENSION)) & ""
                    s = s & New String((.Blank)) & New String((.FOREIGN_STATE)) & New String((.FOREIGN_POSTAL_CODE)) & ""
                    s = s & New String((.COUNTRY_CODE)) & New String((.WAGES_TIPS_AND_OTHER_COMPENSATION)) & ""
                    s = s & New String((.FEDERAL_INCOME_TAX_WITHHELD)) & New String((.SOCIAL_SECURITY_WAGES)) & ""
                    s = s & New String((.SOCIAL_SECURITY_TAX_WITHHELD)) & New String((.MEDICARE_WAGES_AND_TIPS)) & ""
                    s = s & New String((.MEDICARE_TAX_WITHELD)) & New String((.SOCIAL_SECURITY_TIPS)) & ""
                    s = s & New String((.ADVANCE_EARNED_INCOME_CREDIT)) & New String((.DEPENDENT_CARE_BENEFITS)) & ""
                    s = s & New String((.DCCS401)) & New String((.DCCS403)) & New String((.DCCS408)) & New String((.DCCS457)) & ""
                    s = s & New String((.DCCS501)) & New String((.MEBQS_AND_CP)) & New String((.NON_QUALIFIED_PLAN_SECTION_457)) & ""
                    s = s & New String((.EMPLOYER_CONTRIBUTE_HEALTH_SAVINGS_ACCOUNT)) & ""
                    s = s & New String((.NON_QUALIFIED_PLAN_SECTION_4571)) & New String((.Nontaxable_Combat_Pay)) & New String((.Blank1)) & ""
                    s = s & New String((.PREMIUMS_GROUP_TERM_LIFE_INSURANCE)) & New String((.INCOME_FROM_EXERCISE_OF_NONSTATUTORY)) & ""
                    s = s & New String((.Deferrals_Under_a_Section_409A)) & New String((.Designated_Roth_Contributions_401k)) & New String((.Designated_Roth_Contributions_403b)) & ""
                    s = s & New String((.Blank2)) & New String((.STATUTORY_EMPLOYEE_INDICATOR)) & New String((.Blank3)) & ""
                    s = s & New String((.RETIREMENT_PLAN_INDICATOR)) & New String((.THIRD_PARTY_SICK_PAY_INDICATOR)) & ""
                    s = s & New String((.Blank4)) & ""
                    ' The RW line is written first, so the employee's RO and RS lines, written by
                    ' the two calls below, follow it in the file.
                    savetextfile(FILENAME, s)
                    STR1 = FILENAME

                    ' The loop keeps the part after each backslash, leaving the bare file name.
                    ' C:\out\w2.txt becomes out\w2.txt and then w2.txt. A name with no backslash
                    ' is left as it is.
                    STR = InStr(STR1, "\")
                    Do While STR <> 0
                        STR1 = Mid(STR1, STR + 1, Len(STR1) - STR)
                        STR = InStr(STR1, "\")
                    Loop
                    ' Both calls use row j. The RO line is skipped when the allocated tips are all
                    ' zero, and the RS line when the filer's state code is blank.
                    WRITE_RO(dt, FILENAME, j)
                    WRITE_RS(dt, dtEMPLOYEE, FILENAME, j)
                    ' WRITE_RO and WRITE_RS assign s as well, so the SQL text is built only after
                    ' them. Single quotes in the file name are doubled so the name stays inside
                    ' its SQL string literal. idform and IDFile are appended as they are.
                    s = ("update  RE_FORMS  set efile = '") & Replace(CStr(STR1), "'", "''") & ("' where idform = ") & dt.Rows(j)("idform")
                    s = s & " and idfiler = " & IDFile
                    s = s & " and codeform = 'W2'"
                    ' The update changes only the row whose idform, idfiler and codeform W2 all
                    ' match.
                    executesql(s)
                    ' j advances only at the end of a full pass. An exception in any step ends the
                    ' whole loop through the outer catch, so later employees are not written.
                    j = j + 1
                End With

            Next
        Catch ex As Exception
            Write_Error(Now & "; DefineRecord2.WriteRW; " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Submitter record, held in rcra. Each field's declared bound equals the width WRITE_RA
    ''' assigns, and those widths add up to 512. Assigning a string replaces the array, so the
    ''' written width is that of the assigned string, not the bound.
    ''' </summary>
    Class RA
        Friend RECORD_IDENTIFIER(2) As Char
        Friend sein(9) As Char
        Friend PIN(8) As Char
        Friend Softwarevendorcode(4) As Char
        Friend Blank(5) As Char
        Friend RESUB_INDICATOR(1) As Char
        Friend RESUB_WFID(6) As Char
        Friend SOFTWARE_CODE(2) As Char
        Friend COMPANY_NAME(57) As Char
        Friend LOCATION_ADDRESS(22) As Char
        Friend DELIVERY_ADDRESS(22) As Char
        Friend CITY(22) As Char
        Friend STATE_ABBREVIATION(2) As Char
        Friend ZIP_CODE(5) As Char
        Friend ZIP_CODE_EXTENSION(4) As Char
        Friend BLANK0(5) As Char
        Friend FOREIGN_STATE(23) As Char
        Friend FOREIGN_POSTAL_CODE(15) As Char
        Friend COUNTRY_CODE(2) As Char
        Friend SUBMITTER_NAME(57) As Char
        Friend LOCATION_ADDRESS1(22) As Char
        Friend DELIVERY_ADDRESS1(22) As Char
        Friend CITY1(22) As Char
        Friend STATE_ABBREVIATION1(2) As Char
        Friend ZIP_CODE1(5) As Char
        Friend ZIP_CODE_EXTENSION1(4) As Char
        Friend Blank1(5) As Char
        Friend FOREIGN_STATE1(23) As Char
        Friend FOREIGN_POSTAL_CODE1(15) As Char
        Friend COUNTRY_CODE1(2) As Char
        Friend CONTACT_NAME(27) As Char
        Friend CONTACT_PHONE_NUMBER(15) As Char
        Friend CONTACT_PHONE_EXTENSION(5) As Char
        Friend Blank2(3) As Char
        Friend CONTACT_EMAIL(40) As Char
        Friend Blank3(3) As Char
        Friend CONTACT_FAX(10) As Char
        Friend PMPNCODE(1) As Char
        Friend PERPARER_CODE(1) As Char
        Friend Blank4(12) As Char
    End Class
    ''' <summary>
    ''' A single RA instance is shared by WRITE_RA and WRITE_RE. It is never recreated here, so its
    ''' values last until they are reassigned.
    ''' </summary>
    Public rcra As New RA
    ''' <summary>
    ''' Employer record, filled into rcre by WRITE_RE. Its bounds again equal the assigned widths,
    ''' 512 in all.
    ''' </summary>
    Class RE
        Friend RECORD_INDENTIFIER(2) As Char
        Friend TAX_YEAR(4) As Char
        Friend AGENT_INDICATOR(1) As Char
        Friend EIN(9) As Char
        Friend AGENT_FOR_EIN(9) As Char
        Friend TERMINATING_BUSINESS_INDICATOR(1) As Char
        Friend ESTABLISHMENT_NUMBER(4) As Char
        Friend OTHER_EIN(9) As Char
        Friend EMPLOYER_NAME(57) As Char
        Friend LOCATION_ADDRESS(22) As Char
        Friend DELIVERY_ADDRESS(22) As Char
        Friend CITY(22) As Char
        Friend STATE_ABBREVIATION(2) As Char
        Friend ZIP_CODE(5) As Char
        Friend ZIP_CODE_EXTENSION(4) As Char
        Friend Blank(5) As Char
        Friend FOREIGN_STATE(23) As Char
        Friend FOREIGN_POSTAL_CODE(15) As Char
        Friend COUNTRY_CODE(2) As Char
        Friend EMPLOYMENT_CODE(1) As Char
        Friend TAX_JURISDICTION_CODE(1) As Char
        Friend THIRD_PARTY_SICK_PAY_INDICATOR(1) As Char
        Friend Blank1(291) As Char
    End Class
    ''' <summary>
    ''' A single RE instance is reused by each WRITE_RE call, and each call assigns every one of its
    ''' fields.
    ''' </summary>
    Public rcre As New RE
    ''' <summary>
    ''' Employee record. One instance per employee is kept in RCRW so WRITE_RT can total its amount
    ''' fields, and its widths add up to 512.
    ''' </summary>
    Class RW
        Friend RECORD_IDENTIFIER(2) As Char
        Friend ssn(9) As Char
        Friend EMPLOYEE_FIRST_NAME(15) As Char
        Friend INITIAL_NAME(15) As Char
        Friend EMPLOYEE_LST_NAME(20) As Char
        Friend SUFFIX(4) As Char
        Friend LOCATION_ADDRESS(22) As Char
        Friend DELIVERY_ADDRESS(22) As Char
        Friend CITY(22) As Char
        Friend STATE_ABBREVIATION(2) As Char
        Friend ZIP_CODE(5) As Char
        Friend ZIP_CODE_EXTENSION(4) As Char
        Friend Blank(5) As Char
        Friend FOREIGN_STATE(23) As Char
        Friend FOREIGN_POSTAL_CODE(15) As Char
        Friend COUNTRY_CODE(2) As Char
        Friend WAGES_TIPS_AND_OTHER_COMPENSATION(11) As Char
        Friend FEDERAL_INCOME_TAX_WITHHELD(11) As Char
        Friend SOCIAL_SECURITY_WAGES(11) As Char
        Friend SOCIAL_SECURITY_TAX_WITHHELD(11) As Char
        Friend MEDICARE_WAGES_AND_TIPS(11) As Char
        Friend MEDICARE_TAX_WITHELD(11) As Char
        Friend SOCIAL_SECURITY_TIPS(11) As Char
        Friend ADVANCE_EARNED_INCOME_CREDIT(11) As Char
        Friend DEPENDENT_CARE_BENEFITS(11) As Char
        Friend DCCS401(11) As Char
        Friend DCCS403(11) As Char
        Friend DCCS408(11) As Char
        Friend DCCS457(11) As Char
        Friend DCCS501(11) As Char
        Friend MEBQS_AND_CP(11) As Char
        Friend NON_QUALIFIED_PLAN_SECTION_457(11) As Char
        Friend EMPLOYER_CONTRIBUTE_HEALTH_SAVINGS_ACCOUNT(11) As Char
        Friend NON_QUALIFIED_PLAN_SECTION_4571(11) As Char
        Friend Nontaxable_Combat_Pay(11) As Char
        Friend Blank1(11) As Char
        Friend PREMIUMS_GROUP_TERM_LIFE_INSURANCE(11) As Char
        Friend INCOME_FROM_EXERCISE_OF_NONSTATUTORY(11) As Char
        Friend Deferrals_Under_a_Section_409A(11) As Char
        Friend Designated_Roth_Contributions_401k(11) As Char
        Friend Designated_Roth_Contributions_403b(11) As Char
        Friend Blank2(23) As Char
        Friend STATUTORY_EMPLOYEE_INDICATOR(1) As Char
        Friend Blank3(1) As Char
        Friend RETIREMENT_PLAN_INDICATOR(1) As Char
        Friend THIRD_PARTY_SICK_PAY_INDICATOR(1) As Char
        Friend Blank4(23) As Char
    End Class
    ''' <summary>
    ''' State record used by WRITE_RS, built anew for each employee. Its widths add up to 512.
    ''' </summary>
    Class ERS
        Friend RECORD_IDENTIFIER(2) As Char
        Friend STATE_CODE(2) As Char
        Friend TAXING_ENTITY_CODE(5) As Char
        Friend ssn(9) As Char
        Friend EMPLOYEE_FIRST_NAME(15) As Char
        Friend EMPLOYEE_MIDDLE_NAME(15) As Char
        Friend EMPLOYEE_LAST_NAME(20) As Char
        Friend SUFFIX(4) As Char
        Friend LOCATION_ADDRESS(22) As Char
        Friend DELIVERY_ADDRESS(22) As Char
        Friend CITY(22) As Char
        Friend STATE_ABBREVIATION(2) As Char
        Friend ZIP_CODE(5) As Char
        Friend ZIP_CODE_EXTENSION(4) As Char
        Friend Blank(5) As Char
        Friend FOREIGN_STATE(23) As Char
        Friend FOREIGN_POSTAL_CODE(15) As Char
        Friend COUNTRY_CODE(2) As Char
        Friend OPTIONAL_CODE(2) As Char
        Friend REPORTING_PERIOD(6) As Char
        Friend SQUITW(11) As Char
        Friend SQUITTW(11) As Char
        Friend NUMBER_OF_WEEKS_WORKED(2) As Char
        Friend DATE_FIRST_EMPLOYED(8) As Char
        Friend DATE_OF_SEPARATION(8) As Char
        Friend Blank2(5) As Char
        Friend STATE_EMPLOYER_ACCOUNT_NUMBER(20) As Char
        Friend Blank3(6) As Char
        Friend STATE_CODE1(2) As Char
        Friend STATE_TAXABLE_WAGES(11) As Char
        Friend STATE_INCOME_TAX_WITHHELD(11) As Char
        Friend OTHER_STATE_DATA(10) As Char
        Friend TAX_TYPE_CODE(1) As Char
        Friend LOCAL_TAXABLE_WAGES(11) As Char
        Friend LOCAL_INCOME_TAX_WITHHELD(11) As Char
        Friend STATE_CONTROL_NUMBER(7) As Char
        Friend SUPPLEMENTAL_DATA1(75) As Char
        Friend SUPPLEMENTAL_DATA2(75) As Char
        Friend Blank4(25) As Char
    End Class
    Class RS
        Friend RECORD_IDENTIFIER(2) As Char
        Friend STATE_CODE(2) As Char
        Friend TAXING_ENTITY_CODE(5) As Char
        Friend ssn(9) As Char
        Friend EMPLOYEE_FIRST_NAME(15) As Char
        Friend EMPLOYEE_MIDDLE_NAME(15) As Char
        Friend EMPLOYEE_LAST_NAME(20) As Char
        Friend SUFFIX(4) As Char
        Friend LOCATION_ADDRESS(22) As Char
        Friend DELIVERY_ADDRESS(22) As Char
        Friend CITY(22) As Char
        Friend STATE_ABBREVIATION(2) As Char
        Friend ZIP_CODE(5) As String
        Friend ZIP_CODE_EXTENSION(4) As Char
        Friend Blank(5) As Char
        Friend FOREIGN_STATE(23) As Char
        Friend FOREIGN_POSTAL_CODE(15) As Char
        Friend COUNTRY_CODE(2) As Char
        Friend OPTIONAL_CODE(2) As Char
        Friend REPORTING_PERIOD(6) As Char
        Friend SQUITW(11) As Char
        Friend SQUITTW(11) As Char
        Friend NUMBER_OF_WEEKS_WORKED(2) As Char
        Friend DATE_FIRST_EMPLOYED(8) As Char
        Friend DATE_OF_SEPARATION(8) As Char
        Friend Blank2(5) As Char
        Friend STATE_EMPLOYER_ACCOUNT_NUMBER(20) As Char
        Friend Blank3(6) As Char
        Friend STATE_CODE1(2) As Char
        Friend STATE_TAXABLE_WAGES(11) As Char
        Friend STATE_INCOME_TAX_WITHHELD(11) As Char
        Friend OTHER_STATE_DATA(10) As Char
        Friend TAX_TYPE_CODE(1) As Char
        Friend LOCAL_TAXABLE_WAGES(11) As Char
        Friend LOCAL_INCOME_TAX_WITHHELD(11) As Char
        Friend STATE_CONTROL_NUMBER(7) As Char
        Friend SUPPLEMENTAL_DATA1(75) As Char
        Friend SUPPLEMENTAL_DATA2(75) As Char
        Friend Blank4(25) As Char
    End Class
    ''' <summary>
    ''' Total record for the RW lines. Its amount fields are 15 characters wide where RW uses 11.
    ''' </summary>
    Class RT
        Friend RECORD_IDENTIFIER(2) As Char
        Friend NUMBER_RW_RECORD(7) As Char
        Friend WAGES_TIPS_OTHER_COMPENSATION(15) As Char
        Friend FEDERAL_INCOME_TAX_WITHHELD(15) As Char
        Friend SOCIAL_SECURITY_WAGES(15) As Char
        Friend SOCIAL_SECURITY_TAX_WITHHELD(15) As Char
        Friend MEDICARE_WAGES_AND_TIP(15) As Char
        Friend MEDICARE_TAX_WITHHELD(15) As Char
        Friend SOCIAL_SECURITY_TIPS(15) As Char
        Friend ADVANCE_EARNED_INCOME_CREDIT(15) As Char
        Friend DEPENDENT_CARE_BENEFITS(15) As Char
        Friend DCC_SECTION_401(15) As Char
        Friend DCC_SECTION_403(15) As Char
        Friend DCC_SECTION_408(15) As Char
        Friend DCC_SECTION_457(15) As Char
        Friend DCC_SECTION_501(15) As Char
        Friend MEBQSC_PAY(15) As Char
        Friend NON_QUALIFIED_PLAN_SECTION_457(15) As Char
        Friend EMPLOYER_CONTRIBUTIONS_HEALTH_SAVING_ACCOUNT(15) As Char
        Friend NON_QUALIFIED_PLAN_SECTION_4571(15) As Char
        Friend Nontaxable_Combat_Pay(15) As Char
        Friend Blank(15) As Char
        Friend EMPLOYER_COST_PREMIUMS_GROUP_TERM_LIFE_INSURANCE(15) As Char
        Friend INCOME_TAX_WITHHELD(15) As Char
        Friend INCOME_EXERCISE_NONSTATUTORY_STOCK_OPTION(15) As Char
        Friend Deferrals_Under_a_Section_409A(15) As Char
        Friend Designated_Roth_401k(15) As Char
        Friend Designated_Roth_403b(15) As Char
        Friend Blank1(113) As Char
    End Class
    ''' <summary>
    ''' Total record for the RO lines. Its amount fields are 15 characters wide where RO uses 11.
    ''' </summary>
    Class RU
        Friend RECORD_IDENTIFIER(2) As Char
        Friend NUMBER_RO(7) As Char
        Friend ALLOCATED_TIPS(15) As Char
        Friend UNCOLLECTED_EMPLOYEE_TAX(15) As Char
        Friend MEDICAL_SAVINGS_ACCOUNT(15) As Char
        Friend SIMPLE_RETIREMENT_ACCOUNT(15) As Char
        Friend QUALIFIED_ADOPTION_EXPENSES(15) As Char
        Friend USS_RRTA_TAX_COST_OF_GROUP_TERM(15) As Char
        Friend U_MEDICARE_TAX_COST_GROUP_TERM(15) As Char
        Friend Income_Under_Section_409A(15) As Char
        Friend Blank(225) As Char
        Friend WAGES_SUBJECT_TO_PUERTO_RICO(15) As Char
        Friend COMMISSIONS_SUBJECT_PUERTO_RICO(15) As Char
        Friend ALLOWANCES_SUBJECT_PUERTO_RICO(15) As Char
        Friend TIP_SUBJECT_PUERTO_RICO(15) As Char
        Friend TOTAL_WAGES_COMMISSIONS_TIPS_ALLOWANCES_SUBJECT_PUERTO_RICO(15) As Char
        Friend PUERTO_RICO_TAX_WITHHELD(15) As Char
        Friend RETIREMENT_FUND_ANNUAL_CONTRIBUTIONS(15) As Char
        Friend TWT_AND_OCSVIGASNMIIT(15) As Char
        Friend VIGASNMIITW(15) As Char
        Friend Blank1(23) As Char
    End Class
    ''' <summary>
    ''' Optional employee record. The instances that WRITE_RO writes stay in RCRO for WRITE_RU to
    ''' total.
    ''' </summary>
    Class RO
        Friend RECORD_IDENTIFIER(2) As Char
        Friend Blank(9) As Char
        Friend ALLOCATED_TIPS(11) As Char
        Friend UNCOLLECTED_EMPLOYEE(11) As Char
        Friend MEDICAl_SAVING_ACCOUNT(11) As Char
        Friend SIMPLE_RETIREMENT_ACCOUNT(11) As Char
        Friend QUALIFIED_ADOPTION_EXPENSES(11) As Char
        Friend USSRTCGTLIO(11) As Char
        Friend UMTCGTLIO(11) As Char
        Friend Income_Under_Section_409A(11) As Char
        Friend Blank1(175) As Char
        Friend WAGES_SUBJECT_PUERTO_RICO_TAX(11) As Char
        Friend COMMISSION_SUBJECT_PUERTO_RICO_TAX(11) As Char
        Friend A_SUBJECT_PUERTO_RICO_TAX(11) As Char
        Friend TIPS_SUBJECT_PUERTO_RICO_TAX(11) As Char
        Friend TWCT_AND_AS_PUERTO_RICO_TAX(11) As Char
        Friend PUERTO_RICO_TAX_WITHHELD(11) As Char
        Friend RETIREMENT_FUND_ANNUAL_CONTRIBUTIONS(11) As Char
        Friend Blank2(11) As Char
        Friend TWT_AND_OCSVIGASNMIIT(11) As Char
        Friend VIGASNMIITW(11) As Char
        Friend Blank3(128) As Char
    End Class
    ''' <summary>
    ''' An identifier plus 510 characters, 512 in all.
    ''' </summary>
    Class RV
        Friend RECORD_IDENTIFIER(2) As Char
        Friend SupplementalData(510) As Char
    End Class
    ''' <summary>
    ''' The identifier, 5 blanks, a nine-digit count and 496 blanks, 512 in all.
    ''' </summary>
    Class RF
        Friend RECORD_IDENTIFIER(2) As Char
        Friend Blank(5) As Char
        Friend NUMBER_OF_RW(9) As Char
        Friend Blank1(496) As Char
    End Class
End Module
