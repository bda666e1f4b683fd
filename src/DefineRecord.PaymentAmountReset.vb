' Resets the sixteen payment amount fields of the prb entry at index numb, setting each to what
' TEST_ZERO returns for an empty string and 12.
Partial Module DefineRecord

  Private Sub init_paymentAmount(ByVal numb As Int32)
    Try

      With prb(numb)
        .PaymentAmount1 = TEST_ZERO("", 12)
        .PaymentAmount2 = TEST_ZERO("", 12)
        .PaymentAmount3 = TEST_ZERO("", 12)
        .PaymentAmount4 = TEST_ZERO("", 12)
        .PaymentAmount5 = TEST_ZERO("", 12)
        .PaymentAmount6 = TEST_ZERO("", 12)
        .PaymentAmount7 = TEST_ZERO("", 12)
        .PaymentAmount8 = TEST_ZERO("", 12)
        .PaymentAmount9 = TEST_ZERO("", 12)
        .PaymentAmountA = TEST_ZERO("", 12)
        .PaymentAmountB = TEST_ZERO("", 12)
        .PaymentAmountC = TEST_ZERO("", 12)
        .PaymentAmountD = TEST_ZERO("", 12)
        .PaymentAmountE = TEST_ZERO("", 12)
        .PaymentAmountF = TEST_ZERO("", 12)
        .PaymentAmountG = TEST_ZERO("", 12)
      End With

    Catch ex As Exception
      ' Failures are logged with the current time and not rethrown, so the caller gets no signal
      ' and any fields set before the failure keep their new values.
      Write_Error(Now() & " DefineRecord;Init_paymentAMount() ; " & ex.Message)
    End Try
  End Sub

End Module
