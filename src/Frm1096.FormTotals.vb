' Maintains the summary totals of a 1096 transmittal form for the current filer, both in the
' database and on this form's controls. fillout1096 walks every return recorded in re_forms for
' the filer and looks up each return's form type. It counts non-voided returns into per-type
' columns of the 1096 table and adds each return's amounts through countbox5. It also sums federal
' withholding for a fixed set of form types and writes the grand totals once the loop ends.
' checkFormUsed, check and change_value each set one or more per-type marker textboxes, which are
' named "C" plus the form code.
Partial Public Class Frm1096
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Sums the amount columns that feed the 1096 total for one return, keyed by "C" plus the form
    ''' code (the same string as the marker textbox name). Only row 0 of dt is read, so an empty
    ''' table throws, and a missing column also throws, to the caller. Val reads leading digits, so
    ''' a blank cell adds 0. Any key not listed, such as "C1099A", returns 0. Example: for
    ''' "C1099INT" with 100, 20 and 5 in its three columns, the result is 125.
    ''' </summary>
    Public Function countbox5(ByVal s As String, ByVal dt As DataTable) As Double
        Dim tongtiendongin As Double = 0
        Select Case s
            Case "CW2G"
                tongtiendongin = Val(dt.Rows(0)("GrossWinnings").ToString)
            Case "C1098"
                tongtiendongin = Val(dt.Rows(0)("MortageInterestReceivedFromPayerOfBorrower").ToString)
                tongtiendongin += Val(dt.Rows(0)("PointsPaidOnPurchaseOfPrincipalResidence").ToString)
            Case "C1098C"
                tongtiendongin = Val(dt.Rows(0)("GrossProceeds").ToString)
            Case "C1098E"
                tongtiendongin = Val(dt.Rows(0)("StudentLoanInterestReceivedByLender").ToString)
            Case "C1098T"
                tongtiendongin = Val(dt.Rows(0)("PaymentsReceivedForQualifiedTuitionAndRelatedExpenses").ToString)
                tongtiendongin += Val(dt.Rows(0)("AmountsBilledForQualifiedTuitionAndRelatedExpenses").ToString)
                tongtiendongin += Val(dt.Rows(0)("AdjustmentsToScholarshipsOrGrantsForAPriorYear").ToString)
                tongtiendongin += Val(dt.Rows(0)("ScholarshipsOrGrants").ToString)
                tongtiendongin += Val(dt.Rows(0)("AmountsForAnAcademic").ToString)
                tongtiendongin += Val(dt.Rows(0)("ReimbRefund").ToString)
            Case "C1099B"
                tongtiendongin = Val(dt.Rows(0)("StockBonds").ToString)
                tongtiendongin += Val(dt.Rows(0)("Bartering").ToString)
            Case "C1099C"
                tongtiendongin = Val(dt.Rows(0)("AmountOfDebtCanceled").ToString)
            Case "C1099CAP"
                tongtiendongin = Val(dt.Rows(0)("AggregateAmountReceived").ToString)
            Case "C1099DIV"
                tongtiendongin = Val(dt.Rows(0)("TotalOrdinaryDividends").ToString)
                tongtiendongin += Val(dt.Rows(0)("TotalCapitalGain").ToString)
                tongtiendongin += Val(dt.Rows(0)("NondividendsDistributions").ToString)
                tongtiendongin += Val(dt.Rows(0)("CashLiquidationDistr").ToString)
                tongtiendongin += Val(dt.Rows(0)("NoncashLiquidationDistr").ToString)
            Case "C1099G"
                tongtiendongin = Val(dt.Rows(0)("UnemploymentCompensation").ToString)
                tongtiendongin += Val(dt.Rows(0)("StateOrLocalIncomeTaxRefundsCreditsOrOffsets").ToString)
                tongtiendongin += Val(dt.Rows(0)("ATAAPayments").ToString)
                tongtiendongin += Val(dt.Rows(0)("TaxableGrants").ToString)
                tongtiendongin += Val(dt.Rows(0)("AgriculturePayments").ToString)
                tongtiendongin += Val(dt.Rows(0)("MarketGain").ToString)
            Case "C1099H"
                tongtiendongin = Val(dt.Rows(0)("GrossAmountOfHealthInsuranceAdvancePayments").ToString)
            Case "C1099INT"
                tongtiendongin = Val(dt.Rows(0)("InterestIncomeNotIncludeInBox3").ToString)
                tongtiendongin += Val(dt.Rows(0)("InterestOnUSSavingsBondsAndTreasObligations").ToString)
                tongtiendongin += Val(dt.Rows(0)("TaxExemptInterest").ToString)
            Case "C1099LTC"
                tongtiendongin = Val(dt.Rows(0)("GrossLongTermCareBenefitsPaid").ToString)
                tongtiendongin += Val(dt.Rows(0)("AcceleratedDeathBenefitsPaid").ToString)
            Case "C1099MISC"
                tongtiendongin = Val(dt.Rows(0)("Rents").ToString)
                tongtiendongin += Val(dt.Rows(0)("Royalties").ToString)
                tongtiendongin += Val(dt.Rows(0)("OtherIncome").ToString)
                tongtiendongin += Val(dt.Rows(0)("FishingBoatProceeds").ToString)
                tongtiendongin += Val(dt.Rows(0)("MedicalAndHealthCarePayments").ToString)
                tongtiendongin += Val(dt.Rows(0)("NonemployeeCompensation").ToString)
                tongtiendongin += Val(dt.Rows(0)("SubstitutePaymentsInLieuOfDividendsOrInterest").ToString)
                tongtiendongin += Val(dt.Rows(0)("CropInsuranceProceeds").ToString)
                tongtiendongin += Val(dt.Rows(0)("ExcessGoldenParachutePayments").ToString)
                tongtiendongin += Val(dt.Rows(0)("GrossProceedsPaidToAnAttorney").ToString)
            Case "C1099OID"
                tongtiendongin = Val(dt.Rows(0)("OriginalIssueDiscount").ToString)
                tongtiendongin += Val(dt.Rows(0)("OtherPeriodicInterest").ToString)
                tongtiendongin += Val(dt.Rows(0)("OrginalIssueDiscountOnUSTreasuryObligations").ToString)
            Case "C1099PATR"
                tongtiendongin = Val(dt.Rows(0)("PatronageDividends").ToString)
                tongtiendongin += Val(dt.Rows(0)("NonpatronageDistributions").ToString)
                tongtiendongin += Val(dt.Rows(0)("PerUnitRetainAllocations").ToString)
                tongtiendongin += Val(dt.Rows(0)("RedemptionOfNonqualifiedNoticesandRetainAllocations").ToString)
            Case "C1099Q"
                tongtiendongin = Val(dt.Rows(0)("GrossDistribution").ToString)
            Case "C1099R"
                tongtiendongin = Val(dt.Rows(0)("GrossDistribution").ToString)
            Case "C1099S"
                tongtiendongin = Val(dt.Rows(0)("GrossProceeds").ToString)
            Case "C1099SA"
                tongtiendongin = Val(dt.Rows(0)("GrossDistribution").ToString)
            Case "C5498"
                tongtiendongin = Val(dt.Rows(0)("IraContributions").ToString)
                tongtiendongin += Val(dt.Rows(0)("RolloverContributions").ToString)
                tongtiendongin += Val(dt.Rows(0)("RothIraConversionAmount").ToString)
                tongtiendongin += Val(dt.Rows(0)("RecharacterizedContributions").ToString)
                tongtiendongin += Val(dt.Rows(0)("FairMarketValueOfAccount").ToString)
                tongtiendongin += Val(dt.Rows(0)("SepContributions").ToString)
                tongtiendongin += Val(dt.Rows(0)("SimpleContributions").ToString)
                tongtiendongin += Val(dt.Rows(0)("RothIraContributions").ToString)
            Case "C5498ESA"
                tongtiendongin = Val(dt.Rows(0)("CoverdellEsaContributions").ToString)
                tongtiendongin += Val(dt.Rows(0)("RolloverContributions").ToString)
            Case "C5498SA"
                tongtiendongin = Val(dt.Rows(0)("EmployeeSelfEmployed").ToString)
        End Select
        Return tongtiendongin
    End Function
    ''' <summary>
    ''' Normalises a marker textbox: any text other than empty or a single space becomes "X", and
    ''' everything else becomes empty.
    ''' </summary>
    Public Sub check(ByVal name As TextBox)
        If name.Text <> "" And name.Text <> " " Then
            name.Text = "X"
        Else
            name.Text = ""
        End If
    End Sub
    ''' <summary>
    ''' Copies 24 stored per-form values into the marker textboxes of the same code, one assignment
    ''' per form type.
    ''' </summary>
    Public Sub change_value()

        C1098.Text = C_1098
        C1098C.Text = C_1098C
        C1098E.Text = C_1098E
        C1098T.Text = C_1098T
        C1099A.Text = C_1099A
        C1099B.Text = C_1099B
        C1099C.Text = C_1099C
        C1099CAP.Text = C_1099CAP
        C1099DIV.Text = C_1099DIV
        C1099G.Text = C_1099G
        C1099H.Text = C_1099H
        C1099INT.Text = C_1099INT
        C1099LTC.Text = C_1099LTC
        C1099MISC.Text = C_1099MISC
        C1099OID.Text = C_1099OID
        C1099PATR.Text = C_1099PATR
        C1099Q.Text = C_1099Q
        C1099R.Text = C_1099R
        C1099S.Text = C_1099S
        C1099SA.Text = C_1099SA
        C5498.Text = C_5498
        C5498ESA.Text = C_5498ESA
        C5498SA.Text = C_5498SA
        CW2G.Text = C_W2G
    End Sub
    ''' <summary>
    ''' Marks tb with "X" when the filer has at least one row in the table that tb names. Any
    ''' failure is swallowed, which leaves tb.Text unchanged.
    ''' </summary>
    Public Sub checkFormUsed(ByVal tb As TextBox)

        Try
            ' Open failures are ignored here, so a connection that is already open is reused as
            ' is.
            con = ObjFrm.conn.Connect
            Try
                con.Open()
            Catch ex As Exception
            End Try

            Dim cmd As OleDb.OleDbCommand = con.CreateCommand
            ' Both rows and columns are cleared because dtfrm is shared across calls for different
            ' tables, and columns from an earlier table would otherwise remain.
            dtfrm.Clear()
            dtfrm.Columns.Clear()
            ' The table name is tb.Name minus its first character, for example "C1099INT" gives
            ' table 1099INT. Every table except 1098C and W2G counts only rows whose void is an
            ' empty string.
            If tb.Name <> "C1098C" And tb.Name <> "CW2G" Then
                sql = "select * From " + tb.Name.Substring(1, tb.Name.Length - 1) & " where void='' and idfiler = " & ObjFrm.IDFile
                cmd.CommandText = sql
                daFrm.SelectCommand = cmd
                daFrm.Fill(dtfrm)
                If dtfrm.Rows.Count > 0 Then

                    tb.Text = "X"
                Else
                    tb.Text = ""
                End If
            ElseIf tb.Name = "C1098C" Or tb.Name = ("CW2G") Then
                ' For 1098C and W2G, every row for the filer counts, with no void filter.
                sql = "select * From " + tb.Name.Substring(1, tb.Name.Length - 1) & " where idfiler = " & ObjFrm.IDFile
                cmd.CommandText = sql
                daFrm.SelectCommand = cmd
                daFrm.Fill(dtfrm)
                If dtfrm.Rows.Count > 0 Then

                    tb.Text = "X"
                Else
                    tb.Text = ""
                End If
            End If

        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Rebuilds the 1096 summary for ObjFrm.IDFile. Any exception aborts the remaining returns and
    ''' the final totals update, and is then logged.
    ''' </summary>
    Public Sub fillout1096()
        Dim conn As New OleDb.OleDbConnection
        Dim dt_form As New DataTable
        Dim dt_w2gdata As New DataTable
        Dim dtW2g As New DataTable
        Dim dtCheck As New DataTable
        Dim da As New OleDb.OleDbDataAdapter
        ' Both accumulators are Object, so += is late-bound; they start as Integer 0.
        Dim numberform As Object = 0
        Dim totalfTaxWidthheld As Object = 0
        Dim totalForm As Double = 0
        Dim sql As String
        Dim formname, tencot, sqlupdate
        Try
            ' reset1096 runs first, so the per-type increments below build on whatever state it
            ' leaves in the 1096 table.
            reset1096(ObjFrm.IDFile)
            sql = "select * from re_forms where idfiler = " & ObjFrm.IDFile
            conn = ObjFrm.conn.Connect
            Try
                conn.Open()
            Catch ex As Exception

            End Try
            ObjFrm.FillDataDT(dtCheck, sql)

            If dtCheck.Rows.Count > 0 Then
                For i As Integer = 0 To dtCheck.Rows.Count - 1
                    ' Quotes are doubled so a form code containing an apostrophe stays a valid
                    ' string literal. Only row 0 of the matching inform row is used.
                    sql = "select *from inform where formName = '" + dtCheck.Rows(i)("codeform").ToString.Replace("'", "''") + "'"
                    ObjFrm.FillDataDT(dt_form, sql)
                    ' tencot serves three purposes with one value: it is the 1096 column name, the
                    ' marker textbox name and the countbox5 key.
                    tencot = "C" & dt_form.Rows(0)("formName")
                    formname = dt_form.Rows(0)("formName")

                    ' These form types skip the generic counting and go straight to NEXTFORM. Only
                    ' W2G is handled there; the other skipped types match no case. For these types
                    ' dt_w2gdata is not cleared, so it still holds the previous return's rows.
                    If formname = "W2G" Or formname = "W2" Or formname = "1096" Then
                        GoTo NEXTFORM
                    ElseIf formname = "8935" Or formname = "W3" Or formname = "8935T" Or formname = "1097BTC" Then
                        GoTo NEXTFORM
                    ElseIf formname = "1098C" Then
                        ' 1098C returns are matched without a void filter.
                        sql = "select *from " & formname & " where "
                        sql += " idfiler = " & dtCheck.Rows(i)("idfiler").ToString
                        sql += " and idrecipient = " & dtCheck.Rows(i)("idrecipient").ToString
                        sql += " and idform = " & dtCheck.Rows(i)("idform").ToString
                    Else
                        ' Other returns count only when void is empty or null, matched on filer,
                        ' recipient and form id.
                        sql = "select *from " & formname & " where  (void = '' or void is null)"
                        sql += " and idfiler = " & dtCheck.Rows(i)("idfiler").ToString
                        sql += " and idrecipient = " & dtCheck.Rows(i)("idrecipient").ToString
                        sql += " and idform = " & dtCheck.Rows(i)("idform").ToString
                    End If
                    ' Errors are swallowed; rows from the previous return are cleared first, so
                    ' a failed query leaves the return uncounted.
                    dt_w2gdata.Clear()
                    Try
                        ObjFrm.FillDataDT(dt_w2gdata, sql)
                        ' Recieve_1096 runs in the same Try as the fill, before dtFrm1096 is read
                        ' for the increment below.
                        ObjFrm.Recieve_1096(ObjFrm.IDFile)

                    Catch ex As Exception

                    End Try


                    If dt_w2gdata.Rows.Count > 0 Then
                        numberform += 1
                        ' Increments this form type's counter by one from the value currently held
                        ' in ObjFrm.dtFrm1096. For example, a stored "2" is written back as '3'.
                        sqlupdate = "UPDATE [1096] SET " & tencot & "= '" & Val(ObjFrm.dtFrm1096.Rows(0).Item(tencot).ToString) + 1 & "' WHERE IDFILER =" & ObjFrm.IDFile
                        ObjFrm.executesql(sqlupdate)
                        totalForm = totalForm + countbox5(tencot, dt_w2gdata)
                        ' The loop sets the first control in Frame1 whose name equals tencot to
                        ' "X".
                        For Each d In Frame1.Controls
                            If d.NAME = tencot Then
                                d.text = "X"
                                Exit For
                            End If
                        Next
                    End If
NEXTFORM:
                    ' Runs for every return, including those skipped with GoTo. Federal
                    ' withholding is summed only for the eight listed types, and a blank value is
                    ' skipped.
                    Select Case formname
                        Case "1099B", "1099DIV", "1099G", "1099INT", "1099MISC", "1099OID", "1099PATR", "1099R"
                            If dt_w2gdata.Rows.Count > 0 Then
                                If dt_w2gdata.Rows(0)("FederalIncomeTaxWithheld").ToString.Trim = "" Then
                                Else
                                    totalfTaxWidthheld += Val(dt_w2gdata.Rows(0)("FederalIncomeTaxWithheld").ToString)
                                End If

                            End If
                        Case "W2G"
                            ' W2G returns are counted here rather than above. They use their own
                            ' table query with no void filter, and their amount comes from
                            ' countbox5("CW2G"), which reads GrossWinnings.
                            sql = "select * from " & formname
                            sql += " where idfiler = " & dtCheck.Rows(i)("idfiler").ToString
                            sql += " and idrecipient = " & dtCheck.Rows(i)("idrecipient").ToString
                            sql += " and idform = " & dtCheck.Rows(i)("idform").ToString
                            ObjFrm.FillDataDT(dtW2g, sql)
                            If dtW2g.Rows.Count > 0 Then
                                numberform += 1
                                Me.CW2G.Text = "X"
                                totalForm += countbox5(tencot, dtW2g)
                                If IsDBNull(dtW2g.Rows(0)("FederalIncomeTaxWithheld").ToString) Then
                                Else
                                    totalfTaxWidthheld += Val(dtW2g.Rows(0)("FederalIncomeTaxWithheld").ToString)
                                End If
                            End If
                    End Select
                Next

                ' Totals are written only when the filer has at least one re_forms row; otherwise
                ' the 1096 totals are left as they were. FormatNumber with GroupDigits off gives
                ' two decimals and no thousands separator, so 1234.5 becomes "1234.50".
                sqlupdate = "UPDATE [1096] SET TotalNumberOfForms ='" & numberform.ToString & "' , FederalIncomeTaxWithheld = '" & FormatNumber(totalfTaxWidthheld, 2, , , TriState.False) & "' , TotalAmounReportedWithThisForm1096 = '" & FormatNumber(totalForm, 2, , , TriState.False) & "' WHERE IDFILER =" & ObjFrm.IDFile
                ObjFrm.executesql(sqlupdate)
                TotalNumberOfForms.Text = numberform
                FederalIncomeTaxWithheld.Text = FormatNumber(totalfTaxWidthheld, 2, , , TriState.False)
                TotalAmounReportedWithThisForm1096.Text = FormatNumber(totalForm, 2, , , TriState.False)
            End If
            conn.Close()
        Catch ex As Exception
            ' The log entry is tagged with a timestamp and the procedure name, followed by the
            ' exception message.
            ObjFrm.Write_Error(Now & "; fillout_1096; " & ex.Message)
        End Try
    End Sub

End Class
