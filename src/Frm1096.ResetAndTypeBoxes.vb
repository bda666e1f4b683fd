' Clears the stored 1096 values for a filer and gives a set of mark-style box controls the same
' focus, key and mouse behaviour. reset1096 reloads ObjFrm.dtFrm1096 through ObjFrm.Recieve_1096.
' It then sets each column from the third onward in the first row to blank or zero, and writes
' each column back with its own UPDATE. Each box has up to four handlers, and all of them go
' through the shared ObjFrm object. Focus colours are set on entry and on exit, and a left
' mouse-up or most key presses replace the box text with ObjFrm.mouse_click's result. C1099OID and
' C3921 use a different key rule that rewrites the key without calling mouse_click.
Imports System.Drawing.Printing
Imports Microsoft.Office.Interop

Partial Public Class Frm1096
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Resets every data column of the loaded row and saves each reset as soon as it is made.
    ''' Starting the loop at 2 skips columns 0 and 1, so their values are never changed or written.
    ''' Any exception, whether from loading, opening or executing, lands in the outer empty Catch.
    ''' The method then returns silently, and columns updated before the failure keep their new
    ''' values.
    ''' </summary>
    Sub reset1096(ByVal idf As Integer)
        Try
            ' After this call the method reads only ObjFrm.dtFrm1096 and never uses idf again.
            ObjFrm.Recieve_1096(idf)
            Dim a As Integer
            ' With no rows, no UPDATE is sent. Only Rows(0) is ever changed, so any further rows
            ' are left as they are.
            If ObjFrm.dtFrm1096.Rows.Count > 0 Then
                ' The upper bound is Columns.Count - 1. With 6 columns, a takes 2, 3, 4 and 5, so
                ' four UPDATE statements run, one per column.
                For a = 2 To ObjFrm.dtFrm1096.Columns.Count - 1
                    Dim cnt1096 As New Data.OleDb.OleDbConnection
                    ' A connection is taken from ObjFrm.conn.Connect on each pass and closed in
                    ' the Finally below, so each column gets its own open and close.
                    cnt1096 = ObjFrm.conn.Connect
                    Try
                        ' A failed Open is swallowed here, so the loop still changes the row and
                        ' calls executesql for this column.
                        cnt1096.Open()
                    Catch ex As Exception
                    End Try
                    ' Matching is by exact Caption. These four get an empty string and every other
                    ' column gets the string "0", so a column with any other caption falls into
                    ' the zero branch.
                    If ObjFrm.dtFrm1096.Columns(a).Caption = "IsThisYourFinalReturn" Or ObjFrm.dtFrm1096.Columns(a).Caption = "Signature" Or ObjFrm.dtFrm1096.Columns(a).Caption = "Title" Or ObjFrm.dtFrm1096.Columns(a).Caption = "DateOfPrepare" Then
                        ObjFrm.dtFrm1096.Rows(0)(a) = ""
                    Else
                        ObjFrm.dtFrm1096.Rows(0)(a) = "0"
                    End If
                    ' The caption and the value are joined straight into the SQL text, and the
                    ' value is quoted even when it is "0". With IDFile at 7 and the Title column,
                    ' this gives UPDATE 1096 SET Title= '' WHERE IDFILER =7. The filter is
                    ' ObjFrm.IDFile rather than idf, so the rows written are those of whichever
                    ' filer IDFile holds at this moment.
                    Dim strq As Object = "UPDATE 1096 SET " & ObjFrm.dtFrm1096.Columns(a).Caption & "= '" & ObjFrm.dtFrm1096.Rows(0)(a).ToString & "' " & "WHERE IDFILER =" & ObjFrm.IDFile

                    Try
                        ' If executesql throws, the Finally still closes this pass's connection,
                        ' and the exception then reaches the outer Catch and ends the loop.
                        ObjFrm.executesql(strq)
                    Finally
                        cnt1096.Close()
                    End Try
                Next
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Focus colouring is handed to ObjFrm together with the control itself. Each box's GotFocus
    ''' and LostFocus pair is what marks the active box as the user moves between boxes.
    ''' </summary>
    Private Sub C1098_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles C1098.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(C1098)
    End Sub

    ''' <summary>
    ''' The key rule for this box works in three ways. The X key (code 88) has its KeyChar
    ''' overwritten and nothing else happens. Ctrl+S (19), Escape (27), Backspace (8) and Enter (13)
    ''' pass through untouched. Any other key becomes X, and the box text is run through
    ''' mouse_click, the same call the left mouse-up makes.
    ''' </summary>
    Private Sub C1098_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles C1098.KeyPress
        ' Only uppercase X is caught here. Lowercase x (120) is not tested, so it goes to the else
        ' branch like any other key.
        If Asc(e.KeyChar) = 88 Then
            e.KeyChar = ""
        Else
            ' Returning early leaves e.KeyChar exactly as typed for these four codes.
            If Asc(e.KeyChar) = 19 Or Asc(e.KeyChar) = 27 Or Asc(e.KeyChar) = 8 Or Asc(e.KeyChar) = 13 Then
                Exit Sub
            End If
            ' Whatever the user typed, the character passed on from this handler is X.
            e.KeyChar = "X"
            ' The text is replaced by mouse_click's result, so pressing a letter changes the text
            ' in the same way as a left click.
            C1098.Text = ObjFrm.mouse_click(C1098.Text)
        End If
    End Sub

    ''' <summary>
    ''' Only a left-button release calls mouse_click. Right and middle releases leave the text
    ''' unchanged.
    ''' </summary>
    Private Sub C1098_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles C1098.MouseUp
        If e.Button = Windows.Forms.MouseButtons.Left Then
            C1098.Text = ObjFrm.mouse_click(C1098.Text)
        End If
    End Sub

    ''' <summary>
    ''' This pairs with the GotFocus handler above, so ObjFrm gets the same control when focus
    ''' leaves.
    ''' </summary>
    Private Sub C1098_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles C1098.LostFocus
        ObjFrm.CTL_LOSTFOCUS_COLOR(C1098)
    End Sub

    Private Sub C1098C_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles C1098C.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(C1098C)
    End Sub

    ''' <summary>
    ''' Same rule as C1098. Pressing 5 gives Asc 53, which is neither 88 nor on the pass list, so
    ''' KeyChar becomes X and C1098C's text goes through mouse_click.
    ''' </summary>
    Private Sub C1098C_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles C1098C.KeyPress
        If Asc(e.KeyChar) = 88 Then
            e.KeyChar = ""
        Else
            If Asc(e.KeyChar) = 19 Or Asc(e.KeyChar) = 27 Or Asc(e.KeyChar) = 8 Or Asc(e.KeyChar) = 13 Then
                Exit Sub
            End If
            e.KeyChar = "X"
            C1098C.Text = ObjFrm.mouse_click(C1098C.Text)
        End If
    End Sub

    Private Sub C1098C_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles C1098C.LostFocus
        ObjFrm.CTL_LOSTFOCUS_COLOR(C1098C)
    End Sub

    ''' <summary>
    ''' A left release here and a non-X key press in C1098C_KeyPress both end in mouse_click, so
    ''' either input path changes the text in the same way.
    ''' </summary>
    Private Sub C1098C_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles C1098C.MouseUp
        If e.Button = Windows.Forms.MouseButtons.Left Then
            C1098C.Text = ObjFrm.mouse_click(C1098C.Text)
        End If
    End Sub

    Private Sub C1098E_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles C1098E.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(C1098E)
    End Sub

    Private Sub C1098E_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles C1098E.KeyPress
        If Asc(e.KeyChar) = 88 Then
            e.KeyChar = ""
        Else
            ' Enter (13) exits before the rewrite, so pressing Enter in C1098E neither becomes X
            ' nor calls mouse_click.
            If Asc(e.KeyChar) = 19 Or Asc(e.KeyChar) = 27 Or Asc(e.KeyChar) = 8 Or Asc(e.KeyChar) = 13 Then
                Exit Sub
            End If
            e.KeyChar = "X"
            C1098E.Text = ObjFrm.mouse_click(C1098E.Text)
        End If
    End Sub

    Private Sub C1098E_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles C1098E.LostFocus
        ObjFrm.CTL_LOSTFOCUS_COLOR(C1098E)
    End Sub

    Private Sub C1098E_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles C1098E.MouseUp
        If e.Button = Windows.Forms.MouseButtons.Left Then
            C1098E.Text = ObjFrm.mouse_click(C1098E.Text)
        End If
    End Sub

    Private Sub C1098T_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles C1098T.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(C1098T)
    End Sub

    Private Sub C1098T_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles C1098T.KeyPress
        If Asc(e.KeyChar) = 88 Then
            e.KeyChar = ""
        Else
            ' Backspace (8) is on the pass list for this box, so it is delivered unchanged and
            ' mouse_click is not called.
            If Asc(e.KeyChar) = 19 Or Asc(e.KeyChar) = 27 Or Asc(e.KeyChar) = 8 Or Asc(e.KeyChar) = 13 Then
                Exit Sub
            End If
            e.KeyChar = "X"
            C1098T.Text = ObjFrm.mouse_click(C1098T.Text)
        End If
    End Sub

    Private Sub C1098T_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles C1098T.LostFocus
        ObjFrm.CTL_LOSTFOCUS_COLOR(C1098T)
    End Sub

    Private Sub C1098T_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles C1098T.MouseUp
        If e.Button = Windows.Forms.MouseButtons.Left Then
            C1098T.Text = ObjFrm.mouse_click(C1098T.Text)
        End If
    End Sub
    ''' <summary>
    ''' Each box's handlers name the box directly instead of using sender, so a handler only ever
    ''' updates its own control.
    ''' </summary>
    Private Sub C1099A_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles C1099A.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(C1099A)
    End Sub

    Private Sub C1099A_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles C1099A.KeyPress
        ' Shift+X delivers code 88 and is caught here, so typing the mark itself skips mouse_click
        ' while any other letter calls it.
        If Asc(e.KeyChar) = 88 Then
            e.KeyChar = ""
        Else
            If Asc(e.KeyChar) = 19 Or Asc(e.KeyChar) = 27 Or Asc(e.KeyChar) = 8 Or Asc(e.KeyChar) = 13 Then
                Exit Sub
            End If
            e.KeyChar = "X"
            C1099A.Text = ObjFrm.mouse_click(C1099A.Text)
        End If
    End Sub

    Private Sub C1099A_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles C1099A.LostFocus
        ObjFrm.CTL_LOSTFOCUS_COLOR(C1099A)
    End Sub

    Private Sub C1099A_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles C1099A.MouseUp
        If e.Button = Windows.Forms.MouseButtons.Left Then
            C1099A.Text = ObjFrm.mouse_click(C1099A.Text)
        End If
    End Sub
    Private Sub C1099B_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles C1099B.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(C1099B)
    End Sub

    Private Sub C1099B_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles C1099B.KeyPress
        If Asc(e.KeyChar) = 88 Then
            e.KeyChar = ""
        Else
            ' Escape (27) reaches Exit Sub before KeyChar is rewritten, so it is not turned into
            ' X.
            If Asc(e.KeyChar) = 19 Or Asc(e.KeyChar) = 27 Or Asc(e.KeyChar) = 8 Or Asc(e.KeyChar) = 13 Then
                Exit Sub
            End If
            e.KeyChar = "X"
            C1099B.Text = ObjFrm.mouse_click(C1099B.Text)
        End If
    End Sub

    Private Sub C1099B_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles C1099B.LostFocus
        ObjFrm.CTL_LOSTFOCUS_COLOR(C1099B)
    End Sub

    Private Sub C1099B_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles C1099B.MouseUp
        If e.Button = Windows.Forms.MouseButtons.Left Then
            C1099B.Text = ObjFrm.mouse_click(C1099B.Text)
        End If
    End Sub
    Private Sub C1099C_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles C1099C.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(C1099C)
    End Sub

    Private Sub C1099C_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles C1099C.KeyPress
        ' Lowercase x (120) is not tested here, unlike in C1099OID's handler, so x is rewritten to
        ' X and mouse_click runs.
        If Asc(e.KeyChar) = 88 Then
            e.KeyChar = ""
        Else
            If Asc(e.KeyChar) = 19 Or Asc(e.KeyChar) = 27 Or Asc(e.KeyChar) = 8 Or Asc(e.KeyChar) = 13 Then
                Exit Sub
            End If
            e.KeyChar = "X"
            C1099C.Text = ObjFrm.mouse_click(C1099C.Text)
        End If
    End Sub

    Private Sub C1099C_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles C1099C.LostFocus
        ObjFrm.CTL_LOSTFOCUS_COLOR(C1099C)
    End Sub

    Private Sub C1099C_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles C1099C.MouseUp
        If e.Button = Windows.Forms.MouseButtons.Left Then
            C1099C.Text = ObjFrm.mouse_click(C1099C.Text)
        End If
    End Sub
    Private Sub C1099CAP_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles C1099CAP.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(C1099CAP)
    End Sub

    Private Sub C1099CAP_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles C1099CAP.KeyPress
        If Asc(e.KeyChar) = 88 Then
            e.KeyChar = ""
        Else
            ' Ctrl+S arrives as code 19 and is passed through, so that keystroke is never
            ' converted to X in this box.
            If Asc(e.KeyChar) = 19 Or Asc(e.KeyChar) = 27 Or Asc(e.KeyChar) = 8 Or Asc(e.KeyChar) = 13 Then
                Exit Sub
            End If
            e.KeyChar = "X"
            C1099CAP.Text = ObjFrm.mouse_click(C1099CAP.Text)
        End If
    End Sub

    Private Sub C1099CAP_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles C1099CAP.LostFocus
        ObjFrm.CTL_LOSTFOCUS_COLOR(C1099CAP)
    End Sub

    Private Sub C1099CAP_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles C1099CAP.MouseUp
        If e.Button = Windows.Forms.MouseButtons.Left Then
            C1099CAP.Text = ObjFrm.mouse_click(C1099CAP.Text)
        End If
    End Sub
    Private Sub C1099DIV_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles C1099DIV.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(C1099DIV)
    End Sub

    Private Sub C1099DIV_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles C1099DIV.KeyPress
        If Asc(e.KeyChar) = 88 Then
            e.KeyChar = ""
        Else
            If Asc(e.KeyChar) = 19 Or Asc(e.KeyChar) = 27 Or Asc(e.KeyChar) = 8 Or Asc(e.KeyChar) = 13 Then
                Exit Sub
            End If
            e.KeyChar = "X"
            ' mouse_click receives the current text and its return value replaces it. After a key
            ' press, the box holds whatever mouse_click derives from the text it had before.
            C1099DIV.Text = ObjFrm.mouse_click(C1099DIV.Text)
        End If
    End Sub

    Private Sub C1099DIV_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles C1099DIV.LostFocus
        ObjFrm.CTL_LOSTFOCUS_COLOR(C1099DIV)
    End Sub

    ''' <summary>
    ''' This handles MouseUp, so the text changes when the left button is released over the box.
    ''' </summary>
    Private Sub C1099DIV_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles C1099DIV.MouseUp
        If e.Button = Windows.Forms.MouseButtons.Left Then
            C1099DIV.Text = ObjFrm.mouse_click(C1099DIV.Text)
        End If
    End Sub
    Private Sub C1099G_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles C1099G.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(C1099G)
    End Sub

    Private Sub C1099G_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles C1099G.KeyPress
        If Asc(e.KeyChar) = 88 Then
            e.KeyChar = ""
        Else
            ' A space (32) is neither 88 nor on the pass list, so it too becomes X and triggers
            ' mouse_click.
            If Asc(e.KeyChar) = 19 Or Asc(e.KeyChar) = 27 Or Asc(e.KeyChar) = 8 Or Asc(e.KeyChar) = 13 Then
                Exit Sub
            End If
            e.KeyChar = "X"
            C1099G.Text = ObjFrm.mouse_click(C1099G.Text)
        End If
    End Sub

    Private Sub C1099G_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles C1099G.LostFocus
        ObjFrm.CTL_LOSTFOCUS_COLOR(C1099G)
    End Sub

    Private Sub C1099G_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles C1099G.MouseUp
        If e.Button = Windows.Forms.MouseButtons.Left Then
            C1099G.Text = ObjFrm.mouse_click(C1099G.Text)
        End If
    End Sub
    Private Sub C1099H_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles C1099H.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(C1099H)
    End Sub

    Private Sub C1099H_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles C1099H.KeyPress
        If Asc(e.KeyChar) = 88 Then
            e.KeyChar = ""
        Else
            ' Digits, letters and punctuation all take the else path. Only the five codes tested
            ' in this handler, 88, 19, 27, 8 and 13, avoid the rewrite.
            If Asc(e.KeyChar) = 19 Or Asc(e.KeyChar) = 27 Or Asc(e.KeyChar) = 8 Or Asc(e.KeyChar) = 13 Then
                Exit Sub
            End If
            e.KeyChar = "X"
            C1099H.Text = ObjFrm.mouse_click(C1099H.Text)
        End If
    End Sub

    Private Sub C1099H_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles C1099H.LostFocus
        ObjFrm.CTL_LOSTFOCUS_COLOR(C1099H)
    End Sub

    Private Sub C1099H_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles C1099H.MouseUp
        If e.Button = Windows.Forms.MouseButtons.Left Then
            C1099H.Text = ObjFrm.mouse_click(C1099H.Text)
        End If
    End Sub
    Private Sub C1099INT_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles C1099INT.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(C1099INT)
    End Sub

    ''' <summary>
    ''' Each box has its own copy of this rule, so editing the pass list here does not change the
    ''' behaviour of any other box.
    ''' </summary>
    Private Sub C1099INT_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles C1099INT.KeyPress
        If Asc(e.KeyChar) = 88 Then
            e.KeyChar = ""
        Else
            If Asc(e.KeyChar) = 19 Or Asc(e.KeyChar) = 27 Or Asc(e.KeyChar) = 8 Or Asc(e.KeyChar) = 13 Then
                Exit Sub
            End If
            e.KeyChar = "X"
            C1099INT.Text = ObjFrm.mouse_click(C1099INT.Text)
        End If
    End Sub

    Private Sub C1099INT_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles C1099INT.LostFocus
        ObjFrm.CTL_LOSTFOCUS_COLOR(C1099INT)
    End Sub

    Private Sub C1099INT_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles C1099INT.MouseUp
        If e.Button = Windows.Forms.MouseButtons.Left Then
            C1099INT.Text = ObjFrm.mouse_click(C1099INT.Text)
        End If
    End Sub
    Private Sub C1099LTC_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles C1099LTC.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(C1099LTC)
    End Sub

    Private Sub C1099LTC_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles C1099LTC.KeyPress
        If Asc(e.KeyChar) = 88 Then
            e.KeyChar = ""
        Else
            If Asc(e.KeyChar) = 19 Or Asc(e.KeyChar) = 27 Or Asc(e.KeyChar) = 8 Or Asc(e.KeyChar) = 13 Then
                Exit Sub
            End If
            e.KeyChar = "X"
            C1099LTC.Text = ObjFrm.mouse_click(C1099LTC.Text)
        End If
    End Sub

    Private Sub C1099LTC_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles C1099LTC.LostFocus
        ObjFrm.CTL_LOSTFOCUS_COLOR(C1099LTC)
    End Sub

    Private Sub C1099LTC_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles C1099LTC.MouseUp
        If e.Button = Windows.Forms.MouseButtons.Left Then
            C1099LTC.Text = ObjFrm.mouse_click(C1099LTC.Text)
        End If
    End Sub
    Private Sub C1099MISC_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles C1099MISC.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(C1099MISC)
    End Sub

    Private Sub C1099MISC_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles C1099MISC.KeyPress
        If Asc(e.KeyChar) = 88 Then
            e.KeyChar = ""
        Else
            ' Same common rule as the boxes above: uppercase X is swallowed, the four control
            ' codes pass, and anything else becomes X and runs mouse_click.
            If Asc(e.KeyChar) = 19 Or Asc(e.KeyChar) = 27 Or Asc(e.KeyChar) = 8 Or Asc(e.KeyChar) = 13 Then
                Exit Sub
            End If
            e.KeyChar = "X"
            C1099MISC.Text = ObjFrm.mouse_click(C1099MISC.Text)
        End If
    End Sub

    Private Sub C1099MISC_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles C1099MISC.LostFocus
        ObjFrm.CTL_LOSTFOCUS_COLOR(C1099MISC)
    End Sub

    Private Sub C1099MISC_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles C1099MISC.MouseUp
        If e.Button = Windows.Forms.MouseButtons.Left Then
            C1099MISC.Text = ObjFrm.mouse_click(C1099MISC.Text)
        End If
    End Sub

    Private Sub C1099OID_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles C1099OID.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(C1099OID)
    End Sub

    Private Sub C1099OID_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles C1099OID.KeyPress
        ' This box uses a different rule from most. Both X (88) and x (120) are swallowed.
        ' Backspace (8) is missing from the pass list below, so it is turned into X. No key calls
        ' mouse_click.
        If Asc(e.KeyChar) = 120 Or Asc(e.KeyChar) = 88 Then
            e.KeyChar = ""
        Else
            If Asc(e.KeyChar) = 19 Or Asc(e.KeyChar) = 27 Or Asc(e.KeyChar) = 13 Then
                Exit Sub
            End If
            ' Only KeyChar is rewritten here. A key press in this box never runs the text through
            ' mouse_click.
            e.KeyChar = "X"
        End If
    End Sub

    Private Sub C1099OID_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles C1099OID.LostFocus
        ObjFrm.CTL_LOSTFOCUS_COLOR(C1099OID)
    End Sub

    ''' <summary>
    ''' In this box, the left mouse-up is the only path that runs the text through mouse_click.
    ''' </summary>
    Private Sub C1099OID_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles C1099OID.MouseUp
        If e.Button = Windows.Forms.MouseButtons.Left Then
            C1099OID.Text = ObjFrm.mouse_click(C1099OID.Text)
        End If
    End Sub
    Private Sub C1099PATR_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles C1099PATR.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(C1099PATR)
    End Sub

    Private Sub C1099PATR_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles C1099PATR.KeyPress
        ' This box returns to the common rule: only uppercase X is caught, Backspace passes, and
        ' other keys call mouse_click.
        If Asc(e.KeyChar) = 88 Then
            e.KeyChar = ""
        Else
            If Asc(e.KeyChar) = 19 Or Asc(e.KeyChar) = 27 Or Asc(e.KeyChar) = 8 Or Asc(e.KeyChar) = 13 Then
                Exit Sub
            End If
            e.KeyChar = "X"
            C1099PATR.Text = ObjFrm.mouse_click(C1099PATR.Text)
        End If
    End Sub

    Private Sub C1099PATR_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles C1099PATR.LostFocus
        ObjFrm.CTL_LOSTFOCUS_COLOR(C1099PATR)
    End Sub

    Private Sub C1099PATR_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles C1099PATR.MouseUp
        If e.Button = Windows.Forms.MouseButtons.Left Then
            C1099PATR.Text = ObjFrm.mouse_click(C1099PATR.Text)
        End If
    End Sub
    Private Sub C1099Q_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles C1099Q.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(C1099Q)
    End Sub

    Private Sub C1099Q_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles C1099Q.KeyPress
        If Asc(e.KeyChar) = 88 Then
            e.KeyChar = ""
        Else
            If Asc(e.KeyChar) = 19 Or Asc(e.KeyChar) = 27 Or Asc(e.KeyChar) = 8 Or Asc(e.KeyChar) = 13 Then
                Exit Sub
            End If
            e.KeyChar = "X"
            C1099Q.Text = ObjFrm.mouse_click(C1099Q.Text)
        End If
    End Sub

    Private Sub C1099Q_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles C1099Q.LostFocus
        ObjFrm.CTL_LOSTFOCUS_COLOR(C1099Q)
    End Sub

    Private Sub C1099Q_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles C1099Q.MouseUp
        If e.Button = Windows.Forms.MouseButtons.Left Then
            C1099Q.Text = ObjFrm.mouse_click(C1099Q.Text)
        End If
    End Sub
    Private Sub C1099R_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles C1099R.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(C1099R)
    End Sub

    Private Sub C1099R_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles C1099R.KeyPress
        If Asc(e.KeyChar) = 88 Then
            e.KeyChar = ""
        Else
            If Asc(e.KeyChar) = 19 Or Asc(e.KeyChar) = 27 Or Asc(e.KeyChar) = 8 Or Asc(e.KeyChar) = 13 Then
                Exit Sub
            End If
            e.KeyChar = "X"
            C1099R.Text = ObjFrm.mouse_click(C1099R.Text)
        End If
    End Sub

    ''' <summary>
    ''' ObjFrm receives the control itself, so one helper serves the LostFocus of every box.
    ''' </summary>
    Private Sub C1099R_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles C1099R.LostFocus
        ObjFrm.CTL_LOSTFOCUS_COLOR(C1099R)
    End Sub

    Private Sub C1099R_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles C1099R.MouseUp
        If e.Button = Windows.Forms.MouseButtons.Left Then
            C1099R.Text = ObjFrm.mouse_click(C1099R.Text)
        End If
    End Sub
    Private Sub C1099S_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles C1099S.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(C1099S)
    End Sub

    Private Sub C1099S_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles C1099S.KeyPress
        If Asc(e.KeyChar) = 88 Then
            e.KeyChar = ""
        Else
            ' Enter (13) and Escape (27) return untouched here as in the other common-rule boxes,
            ' so neither changes C1099S's text.
            If Asc(e.KeyChar) = 19 Or Asc(e.KeyChar) = 27 Or Asc(e.KeyChar) = 8 Or Asc(e.KeyChar) = 13 Then
                Exit Sub
            End If
            e.KeyChar = "X"
            C1099S.Text = ObjFrm.mouse_click(C1099S.Text)
        End If
    End Sub

    Private Sub C1099S_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles C1099S.LostFocus
        ObjFrm.CTL_LOSTFOCUS_COLOR(C1099S)
    End Sub

    Private Sub C1099S_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles C1099S.MouseUp
        If e.Button = Windows.Forms.MouseButtons.Left Then
            C1099S.Text = ObjFrm.mouse_click(C1099S.Text)
        End If
    End Sub
    Private Sub C1099SA_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles C1099SA.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(C1099SA)
    End Sub

    Private Sub C1099SA_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles C1099SA.KeyPress
        If Asc(e.KeyChar) = 88 Then
            e.KeyChar = ""
        Else
            If Asc(e.KeyChar) = 19 Or Asc(e.KeyChar) = 27 Or Asc(e.KeyChar) = 8 Or Asc(e.KeyChar) = 13 Then
                Exit Sub
            End If
            e.KeyChar = "X"
            C1099SA.Text = ObjFrm.mouse_click(C1099SA.Text)
        End If
    End Sub

    Private Sub C1099SA_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles C1099SA.LostFocus
        ObjFrm.CTL_LOSTFOCUS_COLOR(C1099SA)
    End Sub

    Private Sub C1099SA_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles C1099SA.MouseUp
        If e.Button = Windows.Forms.MouseButtons.Left Then
            C1099SA.Text = ObjFrm.mouse_click(C1099SA.Text)
        End If
    End Sub

    Private Sub C3921_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles C3921.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(C3921)
    End Sub

    Private Sub C3921_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles C3921.KeyPress
        ' Same rule as C1099OID. X and x are swallowed, Backspace is converted to X, and
        ' mouse_click is never called from the keyboard.
        If Asc(e.KeyChar) = 120 Or Asc(e.KeyChar) = 88 Then
            e.KeyChar = ""
        Else
            If Asc(e.KeyChar) = 19 Or Asc(e.KeyChar) = 27 Or Asc(e.KeyChar) = 13 Then
                Exit Sub
            End If
            e.KeyChar = "X"
        End If
    End Sub

    Private Sub C3921_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles C3921.LostFocus
        ObjFrm.CTL_LOSTFOCUS_COLOR(C3921)
    End Sub

    ''' <summary>
    ''' For C3921, this left-button release is the only route to mouse_click.
    ''' </summary>
    Private Sub C3921_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles C3921.MouseUp
        If e.Button = Windows.Forms.MouseButtons.Left Then
            C3921.Text = ObjFrm.mouse_click(C3921.Text)
        End If
    End Sub
    Private Sub C3922_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles C3922.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(C3922)
    End Sub

    Private Sub C3922_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles C3922.KeyPress
        ' Unlike C3921 just above, this box uses the common rule, so Backspace passes through and
        ' other keys also call mouse_click.
        If Asc(e.KeyChar) = 88 Then
            e.KeyChar = ""
        Else
            If Asc(e.KeyChar) = 19 Or Asc(e.KeyChar) = 27 Or Asc(e.KeyChar) = 8 Or Asc(e.KeyChar) = 13 Then
                Exit Sub
            End If
            e.KeyChar = "X"
            C3922.Text = ObjFrm.mouse_click(C3922.Text)
        End If
    End Sub

    Private Sub C3922_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles C3922.LostFocus
        ObjFrm.CTL_LOSTFOCUS_COLOR(C3922)
    End Sub

    Private Sub C3922_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles C3922.MouseUp
        If e.Button = Windows.Forms.MouseButtons.Left Then
            C3922.Text = ObjFrm.mouse_click(C3922.Text)
        End If
    End Sub
    Private Sub C5498_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles C5498.GotFocus
        ObjFrm.CTL_GOTFOCUS_COLOR(C5498)
    End Sub

    ''' <summary>
    ''' Common rule: X is swallowed, the four control codes are passed through, and anything else is
    ''' turned into X with the text run through mouse_click.
    ''' </summary>
    Private Sub C5498_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles C5498.KeyPress
        If Asc(e.KeyChar) = 88 Then
            e.KeyChar = ""
        Else
            If Asc(e.KeyChar) = 19 Or Asc(e.KeyChar) = 27 Or Asc(e.KeyChar) = 8 Or Asc(e.KeyChar) = 13 Then
                Exit Sub
            End If
            e.KeyChar = "X"
            C5498.Text = ObjFrm.mouse_click(C5498.Text)
        End If
    End Sub

End Class
