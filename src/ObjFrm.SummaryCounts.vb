' Keeps a filer's summary rows (1096, W3 and 8935T) in step with single forms. update_1096 takes
' one form's values back out of the 1096 row. countbox4 subtracts the form's withheld federal tax,
' and countbox5 subtracts each of its amount columns in turn. After that, the total form count and
' the per-form "C" count are each lowered by one. Insert_UpdateW3_1096 does the reverse for an
' added form: it raises the counts and creates any missing summary row. All of these share the
' module-level sql, con and IDFile, and they log failures through Write_Error instead of raising
' them.
Option Explicit On

Imports System.IO
Imports Microsoft.Office.Interop
Imports System.Data
Imports System.Data.OleDb
Imports System.Data.Common
Imports Microsoft.VisualBasic.PowerPacks

Partial Module ObjFrm

    ''' <summary>
    ''' dt is the form's own table, and Rows(0) is read as its values, so an empty dt throws and is
    ''' logged by the Catch below. The per-form count column is "C" &amp; sfrm, the same prefix that
    ''' Insert_UpdateW3_1096 raises.
    ''' </summary>
    Public Sub update_1096(ByVal sfrm As String, ByVal dt As DataTable)
        Try

            ' A W2 leaves the 1096 untouched; its count lives in the W3 row instead.
            If sfrm = "W2" Then
            Else

                ' Everything after this reads dtFrm1096.Rows(0) as this filer's current 1096
                ' totals.
                Recieve_1096(IDFile)

                ' These form types carry a FederalIncomeTaxWithheld column, so only they lower the
                ' 1096 withholding total.
                Select Case sfrm

                    Case "W2G", "1099R", "1099PATR", "1099OID", "1099MISC", "1099INT", "1099G", "1099DIV", "1099B"
                        ' countbox4 and countbox5 each catch and log their own errors, so a
                        ' failure there still lets the count update below run.
                        countbox4(sfrm, dt, dtFrm1096)

                End Select


                ' Each call subtracts one amount column and issues its own UPDATE. Example: a
                ' total of 1000 with Rents 200 and Royalties 50 gives 800 after the first call,
                ' then 750 after the second.
                Select Case sfrm
                    Case "W2G"
                        countbox5(sfrm, dt, dtFrm1096, "GrossWinnings")
                    Case "1098"
                        countbox5(sfrm, dt, dtFrm1096, "MortageInterestReceivedFromPayerOfBorrower") 'Mortgage Interest Received from Payer/Borrower
                        countbox5(sfrm, dt, dtFrm1096, "PointsPaidOnPurchaseOfPrincipalResidence") ' Points Paid on Purchase of Principal Residence
                    Case "1098C"
                        countbox5(sfrm, dt, dtFrm1096, "GrossProceeds")
                    Case "1098E"
                        countbox5(sfrm, dt, dtFrm1096, "StudentLoanInterestReceivedByLender")
                    Case "1098T"
                        countbox5(sfrm, dt, dtFrm1096, "PaymentsReceivedForQualifiedTuitionAndRelatedExpenses")
                        countbox5(sfrm, dt, dtFrm1096, "AmountsBilledForQualifiedTuitionAndRelatedExpenses")
                        countbox5(sfrm, dt, dtFrm1096, "AdjustmentsToScholarshipsOrGrantsForAPriorYear")
                        countbox5(sfrm, dt, dtFrm1096, "ScholarshipsOrGrants")
                        countbox5(sfrm, dt, dtFrm1096, "AmountsForAnAcademic")
                        countbox5(sfrm, dt, dtFrm1096, "ReimbRefund")

                    Case "1099B"
                        countbox5(sfrm, dt, dtFrm1096, "StockBonds")
                        countbox5(sfrm, dt, dtFrm1096, "Bartering")

                    Case "1099C"
                        countbox5(sfrm, dt, dtFrm1096, "AmountOfDebtCanceled") 'Amount of debt canceled

                    Case "1099CAP"
                        countbox5(sfrm, dt, dtFrm1096, "AggregateAmountReceived") 'Aggregate Amount Received

                    Case "1099DIV"
                        countbox5(sfrm, dt, dtFrm1096, "TotalOrdinaryDividends")
                        countbox5(sfrm, dt, dtFrm1096, "TotalCapitalGain")
                        countbox5(sfrm, dt, dtFrm1096, "NondividendsDistributions")
                        countbox5(sfrm, dt, dtFrm1096, "CashLiquidationDistr")
                        countbox5(sfrm, dt, dtFrm1096, "NoncashLiquidationDistr")

                    Case "1099H"
                        countbox5(sfrm, dt, dtFrm1096, "GrossAmountOfHealthInsuranceAdvancePayments") 'Gross amount of Health Insurance Advance Payments
                    Case "1099INT"
                        countbox5(sfrm, dt, dtFrm1096, "InterestIncomeNotIncludeInBox3")
                        countbox5(sfrm, dt, dtFrm1096, "InterestOnUSSavingsBondsAndTreasObligations")

                    Case "1099LTC"
                        countbox5(sfrm, dt, dtFrm1096, "GrossLongTermCareBenefitsPaid")
                        countbox5(sfrm, dt, dtFrm1096, "AcceleratedDeathBenefitsPaid")
                    Case "1099MISC"
                        countbox5(sfrm, dt, dtFrm1096, "Rents")
                        countbox5(sfrm, dt, dtFrm1096, "Royalties")
                        countbox5(sfrm, dt, dtFrm1096, "OtherIncome")
                        countbox5(sfrm, dt, dtFrm1096, "FishingBoatProceeds")
                        countbox5(sfrm, dt, dtFrm1096, "MedicalAndHealthCarePayments")
                        countbox5(sfrm, dt, dtFrm1096, "NonemployeeCompensation")
                        countbox5(sfrm, dt, dtFrm1096, "SubstitutePaymentsInLieuOfDividendsOrInterest")
                        countbox5(sfrm, dt, dtFrm1096, "CropInsuranceProceeds")
                        countbox5(sfrm, dt, dtFrm1096, "ExcessGoldenParachutePayments")
                        countbox5(sfrm, dt, dtFrm1096, "GrossProceedsPaidToAnAttorney")
                        countbox5(sfrm, dt, dtFrm1096, "Section409Aincome")
                    Case "1099OID"
                        countbox5(sfrm, dt, dtFrm1096, "OriginalIssueDiscount") 'Original issue discount
                        countbox5(sfrm, dt, dtFrm1096, "OtherPeriodicInterest") ' Other periodic interest
                        countbox5(sfrm, dt, dtFrm1096, "OrginalIssueDiscountOnUSTreasuryObligations")
                    Case "1099PATR"
                        countbox5(sfrm, dt, dtFrm1096, "PatronageDividends")
                        countbox5(sfrm, dt, dtFrm1096, "NonpatronageDistributions")
                        countbox5(sfrm, dt, dtFrm1096, "PerUnitRetainAllocations")
                        countbox5(sfrm, dt, dtFrm1096, "RedemptionOfNonqualifiedNoticesandRetainAllocations")
                    Case "1099Q"
                        countbox5(sfrm, dt, dtFrm1096, "GrossDistribution") '  Gross distribution
                    Case "1099R"
                        countbox5(sfrm, dt, dtFrm1096, "GrossDistribution") '  Gross distribution
                    Case "1099S"
                        countbox5(sfrm, dt, dtFrm1096, "GrossProceeds") '  Gross proceeds
                    Case "1099SA"
                        countbox5(sfrm, dt, dtFrm1096, "GrossDistribution") '  Gross distribution
                    Case "5498"
                        countbox5(sfrm, dt, dtFrm1096, "RothIraContributions")
                        countbox5(sfrm, dt, dtFrm1096, "SimpleContributions")
                        countbox5(sfrm, dt, dtFrm1096, "SepContributions")
                        countbox5(sfrm, dt, dtFrm1096, "FairMarketValueOfAccount")
                        countbox5(sfrm, dt, dtFrm1096, "RecharacterizedContributions")
                        countbox5(sfrm, dt, dtFrm1096, "RothIraConversionAmount")
                        countbox5(sfrm, dt, dtFrm1096, "RolloverContributions")
                        countbox5(sfrm, dt, dtFrm1096, "IraContributions")
                    Case "5498ESA"
                        countbox5(sfrm, dt, dtFrm1096, "RolloverContributions")
                        countbox5(sfrm, dt, dtFrm1096, "CoverdellEsaContributions")
                    Case "5498SA"
                        countbox5(sfrm, dt, dtFrm1096, "EmployeeSelfEmployed")
                End Select

                ' For example, sfrm "1099MISC" gives the count column "C1099MISC".
                Dim sField As Object = "C" & sfrm
                ' sql is shared, so it still holds the last countbox statement; clearing it makes
                ' the void case below skip execution instead of running that statement again.
                sql = ""

                If sfrm = "FormW2G" Then

                    ' Example: TotalNumberOfForms 5 and C1099MISC 2 are written back as '4' and
                    ' '1'. Val turns a blank or non-numeric cell into 0.
                    sql = "UPDATE 1096 SET TotalNumberOfForms ='" & Val(dtFrm1096.Rows(0).Item("TotalNumberOfForms")) - 1 & "'," & sField & "= '" & Val(dtFrm1096.Rows(0).Item(sField)) - 1 & "' WHERE IDFILER =" & IDFile
                Else
                    ' A form marked "X" in Void gets no count change, and sql stays empty.
                    If dt.Rows(0).Item("Void").ToString <> "X" Then
                        sql = "UPDATE 1096 SET TotalNumberOfForms ='" & Val(dtFrm1096.Rows(0).Item("TotalNumberOfForms")) - 1 & "'," & sField & "= '" & Val(dtFrm1096.Rows(0).Item(sField)) - 1 & "' WHERE IDFILER =" & IDFile
                    End If

                End If

                ' OleDbConnection.Open throws when the connection is already open; the empty Catch
                ' lets that case carry on to the command.
                Try
                    con.Open()
                Catch ex As Exception

                End Try

                If sql <> "" Then
                    Dim cmd As OleDbCommand = con.CreateCommand
                    cmd.CommandText = sql
                    cmd.ExecuteNonQuery()
                End If
                ' The connection is closed even when no statement was run.
                con.Close()

            End If

        Catch ex As Exception

            Write_Error(Now & " Objform;Update_1096() ; " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' snamecontrol names one amount column that appears both in the form row and as a subtraction
    ''' from the 1096 running total. The command runs on con as it stands, so con must already be
    ''' open for ExecuteNonQuery to succeed.
    ''' </summary>
    Private Sub countbox5(ByVal sfrm As String, ByVal dt As DataTable, ByVal dttemp1096 As DataTable, ByVal snamecontrol As String)

        Try

            Dim bCheck As Boolean = True

            If sfrm <> "FormW2G" Then
                If dt.Rows(0).Item("Void").ToString <> "X" Then
                    ' A null cell's ToString gives "", so null, "" and "0" all count as nothing to
                    ' subtract, and no UPDATE is built.
                    bCheck = dt.Rows(0).Item(snamecontrol).ToString = "0" Or IsDBNull(dt.Rows(0).Item(snamecontrol).ToString) Or dt.Rows(0).Item(snamecontrol).ToString = ""
                    If bCheck = True Then
                    Else
                        ' Example: total "1500" and Rents "200.50" give '1299.5'. Val reads only
                        ' the leading number, so text such as "abc" counts as 0. The cached total
                        ' is lowered as well, so the form's next amount column subtracts from it.
                        dttemp1096.Rows(0).Item("TotalAmounReportedWithThisForm1096") = Val(dttemp1096.Rows(0).Item("TotalAmounReportedWithThisForm1096").ToString) - Val(dt.Rows(0).Item(snamecontrol).ToString)
                        sql = "UPDATE 1096 SET TotalAmounReportedWithThisForm1096 ='" & dttemp1096.Rows(0).Item("TotalAmounReportedWithThisForm1096").ToString & "' WHERE IDFILER =" & IDFile

                    End If
                End If

            Else

                ' This path skips the Void test, so a form marked void is still subtracted.
                bCheck = dt.Rows(0).Item(snamecontrol).ToString = "0" Or IsDBNull(dt.Rows(0).Item(snamecontrol).Value) Or dt.Rows(0).Item(snamecontrol).ToString = ""

                If bCheck = True Then
                Else
                    ' Unlike the other branch, the cached total in dttemp1096 is not changed here,
                    ' so each column subtracts from the same starting total.
                    sql = "UPDATE 1096 SET TotalAmounReportedWithThisForm1096 ='" & Val(dttemp1096.Rows(0).Item("TotalAmounReportedWithThisForm1096")) - Val(dt.Rows(0).Item(snamecontrol).ToString) & "' WHERE IDFILER =" & IDFile

                End If

            End If

            ' bCheck is False only when an UPDATE was built above; a void form leaves it True, so
            ' nothing runs.
            If bCheck = False Then
                Dim cmd As OleDbCommand = con.CreateCommand
                cmd.CommandText = sql
                cmd.ExecuteNonQuery()
            End If
        Catch ex As Exception
            Write_Error(Now & " Objform;countbox5() ; " & ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' Works like countbox5 but on the single FederalIncomeTaxWithheld column. Example: a 1096
    ''' total of "300" and a form value of "45" write '255'.
    ''' </summary>
    Private Sub countbox4(ByVal sfrm As String, ByVal dt As DataTable, ByVal dttemp1096 As DataTable)

        Try
            Dim bCheck As Boolean = True

            If sfrm <> "FormW2G" Then
                If dt.Rows(0).Item("Void").ToString <> "X" Then
                    ' Null, "" and "0" withholding all leave bCheck True, so no statement runs.
                    bCheck = dt.Rows(0).Item("FederalIncomeTaxWithheld").ToString = "0" Or IsDBNull(dt.Rows(0).Item("FederalIncomeTaxWithheld").ToString) Or dt.Rows(0).Item("FederalIncomeTaxWithheld").ToString = ""
                    If bCheck = True Then
                    Else
                        ' The total cell is read through Val, so a null or non-numeric total
                        ' counts as 0.
                        sql = "UPDATE [1096] SET FederalIncomeTaxWithheld ='" & Val(dttemp1096.Rows(0).Item("FederalIncomeTaxWithheld").ToString) - Val(dt.Rows(0).Item("FederalIncomeTaxWithheld").ToString) & "' WHERE IDFILER =" & IDFile
                    End If

                End If
            Else

                ' As in countbox5, this path does not consult Void.
                bCheck = dt.Rows(0).Item("FederalIncomeTaxWithheld").ToString = "0" Or IsDBNull(dt.Rows(0).Item("FederalIncomeTaxWithheld").ToString) Or dt.Rows(0).Item("FederalIncomeTaxWithheld").ToString = ""
                If bCheck = True Then
                Else
                    sql = "UPDATE [1096] SET FederalIncomeTaxWithheld ='" & Val(dttemp1096.Rows(0).Item("FederalIncomeTaxWithheld") - Val(dt.Rows(0).Item("FederalIncomeTaxWithheld").ToString)) & "' WHERE IDFILER =" & IDFile
                End If

            End If

            If bCheck = False Then
                Dim cmd As OleDbCommand = con.CreateCommand
                cmd.CommandText = sql
                cmd.ExecuteNonQuery()
            End If
        Catch ex As Exception
            Write_Error(Now & " Objform;countbox4() ; " & ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' Called when a form of type table is added. It raises the matching summary counts: W3 for W2,
    ''' the 1096 counters for every type except W2 and 8935, and 8935T for 8935. A summary row is
    ''' created when it is missing. After each checkeixtForm call, the code reads
    ''' dsFrm.Tables(0).Rows(0) as that summary's row.
    ''' </summary>
    Public Sub Insert_UpdateW3_1096(ByVal table As String)
        ' Both are Strings, so the Integer sums below are turned into text before they go into the
        ' SQL.
        Dim sPartfix As String
        Dim stotal As String
        Try


            Dim bCheck As Boolean

            ' When the W3 row exists, only a W2 raises its count. Integer.Parse throws on a blank
            ' count, and the outer Catch then skips the 1096 and 8935T steps for this call.
            bCheck = checkeixtForm("W3")
            If bCheck = True Then
                If table = "W2" Then
                    sql = "UPDATE W3 SET TotalNumberOfFormsW2 ='" & Integer.Parse(dsFrm.Tables(0).Rows(0)("TotalNumberOfFormsW2")) + 1 & "' WHERE IDfiler =" & IDFile
                    executesql(sql)
                End If
            Else
                ' This branch only creates the W3 row; no W2 count is raised in this call.
                InsertNewForm("W3", IDFile, 0, new_idform())
            End If

            ' s is module-level and holds the per-form count column, for example "C1099INT" for
            ' table "1099INT".
            s = "C" & table
            bCheck = checkeixtForm("1096")
            If bCheck = True Then
                ' W2 and 8935 are counted in W3 and 8935T, so their 1096 counts are left alone.
                bCheck = s <> "CW2" And s <> "C8935"
                If bCheck = True Then

                    ' An empty total starts at 1, as does an empty per-form count below.
                    If dsFrm.Tables(0).Rows(0)("TotalNumberOfForms").ToString.Trim = "" Then
                        stotal = "1"
                    Else
                        ' Example: a stored "7" becomes 8, so stotal is "8".
                        stotal = Integer.Parse(dsFrm.Tables(0).Rows(0)("TotalNumberOfForms").ToString()) + 1
                    End If

                    sPartfix = 0
                    bCheck = dsFrm.Tables(0).Rows(0)(s).ToString.Trim = ""
                    If bCheck = True Then
                        sPartfix = 1
                    Else
                        'assume that ID FILE exist in table so count record
                        sPartfix = Integer.Parse(dsFrm.Tables(0).Rows(0)(s).ToString()) + 1
                    End If
                    ' One UPDATE writes both the total and the per-form count, each as quoted
                    ' text.
                    sql = "UPDATE 1096 SET TotalNumberOfForms ='" & stotal.ToString & "'," & s & "= '" & sPartfix.ToString & "' WHERE IDFILER =" & IDFile

                    ' This runs directly on con rather than through executesql, so con has to be
                    ' open at this point.
                    Dim cmd As OleDbCommand = con.CreateCommand
                    cmd.CommandText = sql
                    cmd.ExecuteNonQuery()
                End If

                dsFrm.Tables(0).Columns.Clear()
            Else
                ' The new 1096 row is reloaded into dsFrm below so its counts can be raised in the
                ' same call.
                InsertNewForm("1096", IDFile, 0, new_idform())

                bCheck = s <> "CW2" And s <> "C8935"
                If bCheck = True Then

                    sql = "select * From 1096 where idfiler = " & IDFile

                    FillData(dsFrm, sql)

                    ' If the reload finds no row, both counts stay "0" and the UPDATE writes '0'.
                    stotal = 0
                    bCheck = dsFrm.Tables(0).Rows.Count > 0
                    If bCheck = True Then
                        ' This path has no blank check, so Integer.Parse throws if the new row's
                        ' total is empty, and the Catch logs the failure.
                        stotal = Integer.Parse(dsFrm.Tables(0).Rows(0)("TotalNumberOfForms").ToString()) + 1
                    End If

                    sPartfix = 0
                    bCheck = dsFrm.Tables(0).Rows.Count > 0
                    If bCheck = True Then
                        If dsFrm.Tables(0).Rows(0)(s).ToString.Trim = "" Then
                            sPartfix = 1
                        Else
                            sPartfix = Integer.Parse(dsFrm.Tables(0).Rows(0)(s).ToString()) + 1
                        End If
                    End If
                    sql = "UPDATE 1096 SET TotalNumberOfForms ='" & stotal.ToString & "'," & s & "= '" & sPartfix.ToString & "' WHERE IDFILER =" & IDFile

                    executesql(sql)
                End If
            End If

            ' The existing-row lookup mirrors the W3 step: only table "8935" raises the count, and
            ' a blank count starts at 1.
            bCheck = checkeixtForm("8935T")
            If bCheck = True Then
                If table = "8935" Then
                    If dsFrm.Tables(0).Rows(0)("NumberofForms8935Transmitted").ToString.Trim = "" Then
                        stotal = "1"
                    Else
                        stotal = Integer.Parse(dsFrm.Tables(0).Rows(0)("NumberofForms8935Transmitted").ToString()) + 1
                    End If
                    sql = "UPDATE 8935T SET NumberofForms8935Transmitted ='" & stotal.ToString & "' WHERE IDFILER =" & IDFile
                    executesql(sql)
                End If
            Else
                ' As with W3, creating the 8935T row raises no count in this call.
                InsertNewForm("8935T", IDFile, 0, new_idform())
            End If
        Catch ex As Exception
            ' A failure at any step ends the method here, so the summaries after that step stay
            ' unchanged.
            Write_Error(Now & " Objform;Insert_UpdateW3_1096() ; " & ex.Message)
        End Try
    End Sub

End Module
