''' <summary>
''' Shows the 8935T transmittal totals for the current filer, objfrm.IDFile, and keeps the stored
''' row in step with them. On load and on Recalculate, fillform8935t counts the filer's non-void
''' 8935 forms and sums their TotalPayments. It writes both figures to the [8935T] row and shows
''' them in the text boxes. Save passes the form to objfrm.UpdateForm under the 8935T code, Reset
''' blanks it through objfrm.BlankForm, and both close buttons also clear objfrm.W3_1096. The entry
''' boxes filter keystrokes and use objfrm's focus colouring.
''' </summary>
Public Class Frm8935T
   

    ''' <summary>
    ''' Lets the left mouse button drag the window by the picture: after mouse capture is released,
    ''' sending message &amp;HA1 with 2 makes Windows treat the press as a click on the title bar.
    ''' </summary>
    Private Sub PictureBox1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox1.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            ReleaseCapture()
            SendMessage(Me.Handle.ToInt32, &HA1, 2, 0)
        End If
    End Sub

    Private Sub Frm8935T_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Totals are recomputed and written back each time the form opens, before IDFORM is
        ' checked.
        Call fillform8935t()
        ' idfrm gets a Boolean, True only when IDFORM's text is numeric.
        idfrm = IsNumeric(IDFORM.Text)
    End Sub
    ''' <summary>
    ''' Recounts the filer's forms and stores the result. A re_forms row adds to the count only if a
    ''' matching non-void 8935 row exists, and only the first such row's TotalPayments is summed.
    ''' Example: two listed forms whose 8935 rows hold "100" and a blank, plus one with no 8935 row,
    ''' give 2 forms and a total of 100.00.
    ''' </summary>
    Public Sub fillform8935t()

        Dim conn As New OleDb.OleDbConnection
        Try
            Dim cntRows As Integer
            conn = objfrm.conn.Connect

            ' A failed Open is ignored here; the first query then throws and the outer handler
            ' shows the error and leaves every field as it was.
            Try
                conn.Open()
            Catch ex As Exception

            End Try

            Dim nbr As Object = 0, total As Object = 0
            Dim cmd1 As OleDb.OleDbCommand
            Dim da As New OleDb.OleDbDataAdapter
            Dim ds As New DataSet
            cmd1 = conn.CreateCommand
            cmd1.CommandText = "Select * from re_forms where codeform='8935' and idfiler=?"
            ' OleDb binds ? markers by position, so parameters must be added in the order the
            ' markers appear in the SQL.
            cmd1.Parameters.AddWithValue("?", objfrm.IDFile)
            da.SelectCommand = cmd1
            da.Fill(ds)
            If ds.Tables(0).Rows.Count > 0 Then

                For cntRows = 0 To ds.Tables(0).Rows.Count - 1

                    Dim da1 As New OleDb.OleDbDataAdapter
                    Dim ds1 As New DataSet
                    cmd1 = conn.CreateCommand
                    cmd1.CommandText = "Select * from 8935 where idrecipient=? and idform=? and void =''"
                    cmd1.Parameters.AddWithValue("?", ds.Tables(0).Rows(cntRows).Item("idrecipient"))
                    cmd1.Parameters.AddWithValue("?", ds.Tables(0).Rows(cntRows).Item("idform"))
                    da1.SelectCommand = cmd1
                    da1.Fill(ds1)

                    If ds1.Tables(0).Rows.Count > 0 Then
                        ' nbr and total start as Object holding 0, so these additions are
                        ' late-bound.
                        nbr += 1

                        ' Blank totals are skipped. Otherwise Val reads only the leading numeric
                        ' part, so "12.5" adds 12.5 and text with no leading digits adds 0.
                        If ds1.Tables(0).Rows(0).Item("TotalPayments").ToString.Trim = "" Then
                        Else
                            total += Val(ds1.Tables(0).Rows(0).Item("TotalPayments"))
                        End If
                        
                    End If


                Next
            End If
            Dim da11 As New OleDb.OleDbDataAdapter
            Dim ds11 As New DataSet
            Dim cmd11 As OleDb.OleDbCommand = conn.CreateCommand
            ' The update runs even when no forms were found, writing a count of 0 and a total of
            ' 0.00.
            cmd11.CommandText = "Update [8935T] set TotalAmountReported=?, NumberofForms8935Transmitted=? where idfiler=?"
            ' TriState.False turns off digit grouping, so 1234.5 is stored as 1234.50 with no
            ' thousands separator; the same string is shown in the box below.
            cmd11.Parameters.AddWithValue("?", FormatNumber(total, 2, , , TriState.False))
            cmd11.Parameters.AddWithValue("?", nbr.ToString)
            cmd11.Parameters.AddWithValue("?", objfrm.IDFile)
            cmd11.ExecuteNonQuery()
            TotalAmountReported.Text = FormatNumber(total, 2, , , TriState.False)
            NumberofForms8935Transmitted.Text = nbr

        Catch msg As Exception
            MessageBox.Show(msg.Message)
        Finally
            ' Runs after success and after the error message alike.
            conn.Close()
        End Try

    End Sub

    Public Sub Save_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Save.Click
        ' The message shown depends only on the Boolean that UpdateForm returns.
        If objfrm.UpdateForm("8935T", IDFORM.Text) = True Then
            MessageBox.Show("This record was updated successful !")
        Else
            MessageBox.Show("This record wasn't updated successful !")
        End If
    End Sub

  
    Private Sub NumberofForms8935Transmitted_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumberofForms8935Transmitted.GotFocus
        objfrm.CTL_GOTFOCUS_COLOR(NumberofForms8935Transmitted)
    End Sub

    Private Sub NumberofForms8935Transmitted_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles NumberofForms8935Transmitted.KeyPress
        ' Allows digits, backspace and character codes 19 and 27; everything else is blocked.
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or Asc(e.KeyChar) = 8 Then
            GoTo maintext
        ElseIf Asc(e.KeyChar) = 19 Or Asc(e.KeyChar) = 27 Then
            GoTo maintext
        Else
            e.KeyChar = Chr(0)
        End If
maintext:
    End Sub

    Private Sub NumberofForms8935Transmitted_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumberofForms8935Transmitted.LostFocus
        objfrm.CTL_LOSTFOCUS_COLOR_FORM(NumberofForms8935Transmitted)
    End Sub

    Private Sub PaymentDate_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles PaymentDate.GotFocus
        objfrm.CTL_GOTFOCUS_COLOR(PaymentDate)
    End Sub

    ''' <summary>
    ''' Allows digits, the period (46) and backspace (8); any other key is replaced by Chr(0) so it
    ''' never reaches the box.
    ''' </summary>
    Private Sub PaymentDate_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles PaymentDate.KeyPress
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 8 Then
            GoTo maintext
        Else
            e.KeyChar = Chr(0)
        End If
maintext:
    End Sub

    Private Sub PaymentDate_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles PaymentDate.LostFocus
        objfrm.CTL_LOSTFOCUS_COLOR_FORM(PaymentDate)
    End Sub

    Private Sub TotalAmountReported_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TotalAmountReported.GotFocus
        objfrm.CTL_GOTFOCUS_COLOR(TotalAmountReported)
    End Sub

    Private Sub TotalAmountReported_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TotalAmountReported.KeyPress
        ' Uses the same filter as PaymentDate: digits, period and backspace only.
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 8 Then
            GoTo maintext
        Else
            e.KeyChar = Chr(0)
        End If
maintext:
    End Sub

    Private Sub TotalAmountReported_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TotalAmountReported.LostFocus
        objfrm.CTL_LOSTFOCUS_COLOR_FORM(TotalAmountReported)
        ' The colour is restored before the box is passed on to objfrm.change_number.
        objfrm.change_number(TotalAmountReported)
    End Sub

    
    Private Sub bt_close_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt_close.Click
        ' Clearing objfrm.W3_1096 still runs after Close, because the handler carries on to its
        ' end.
        Me.Close()
        objfrm.W3_1096 = ""
    End Sub

    Private Sub closeform_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles closeform.Click
        Me.Close()
        objfrm.W3_1096 = ""
    End Sub

    Public Sub recalculate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles recalculate.Click
        ' Overwrites anything typed into the total and count boxes with freshly computed figures,
        ' and saves those figures to [8935T].
        fillform8935t()
    End Sub

    Private Sub Reset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Reset.Click
        objfrm.BlankForm(Me)
    End Sub
End Class
