' Shared helpers for the filer and recipient tree, form lookups, fixed-width text and amount
' fields. The Open_ and open_ loaders share the module-level connection con, command text s and
' adapter da, and each fills one shared DataTable that other code then reads. The tree helpers
' share treenode and node1, which SearchNode, goto_SSn and showlink read and repaint. The padding
' functions build fixed-width fields, and the control helpers keep amount boxes at two decimals
' and set focus colors.
Imports DataAccessLayer
Imports System
Imports SolleRex.Include
Imports PDFViewertype
Imports Excel = Microsoft.Office.Interop.Excel
Imports System.IO
Imports System.IO.FileStream
Imports System.IO.StreamWriter
Imports System.Drawing.Image
Imports System.Windows.Forms.ToolBarButton
Imports System.Drawing


Partial Module ObjFrm

    ''' <summary>
    ''' Inserts a top-level node at the given position with id as both key and Tag and image 1, the
    ''' image index showlink reads as a filer node; the node is kept in node1, which goto_SSn later
    ''' recolors.
    ''' </summary>
    Public Sub add_Employernode(ByVal Tree_View As TreeView, ByVal index As Integer, ByVal name As String, ByVal id As String)
        node1 = Tree_View.Nodes.Insert(index, id, name, 1, 1)
        node1.Tag = id
    End Sub
    ''' <summary>
    ''' Reloads dtW3 with every W3 row of the filer through the shared connection and adapter.
    ''' </summary>
    Public Sub Open_W3(ByVal idFILER As Integer)
        Try
            ' Open throws when the shared connection is already open, so that error is ignored and
            ' the existing connection is reused.
            con = conn.Connect
            Try
                con.Open()
            Catch ex As Exception

            End Try
            s = "select * from W3 where IDFILER =" & idFILER
            ' Rows and columns are both cleared so Fill rebuilds the schema for this table instead
            ' of merging into whatever the shared table last held.
            dtW3.Clear()
            dtW3.Columns.Clear()
            Dim d As OleDb.OleDbCommand = con.CreateCommand
            d.CommandText = s
            da.SelectCommand = d
            da.Fill(dtW3)
        Catch ex As Exception
            MsgBox(Now & ";Cw3.Open_W3; " & Err.Description)
        End Try
    End Sub
    ''' <summary>
    ''' Same pattern as Open_W3, loading the filer's 8935T rows into dt8935T.
    ''' </summary>
    Public Sub Open_8935T(ByVal idFILER As Integer)
        Try
            con = conn.Connect
            Try
                con.Open()
            Catch ex As Exception

            End Try
            s = "select * from 8935T where IDFILER =" & idFILER
            dt8935T.Clear()
            dt8935T.Columns.Clear()
            Dim d As OleDb.OleDbCommand = con.CreateCommand
            d.CommandText = s
            da.SelectCommand = d
            da.Fill(dt8935T)
        Catch ex As Exception
            MsgBox(Now & ";Cw3.Open_W3; " & Err.Description)
        End Try
    End Sub

    ''' <summary>
    ''' Loads the filer row into dtEmployer; unlike the other loaders, query errors are not caught
    ''' here and reach the caller.
    ''' </summary>
    Public Sub open_filer_FO(ByVal keyfiler As Integer)
        con = conn.Connect
        Try
            con.Open()
        Catch ex As Exception

        End Try
        s = "select *from Filer where IDFILER = " & keyfiler
        dtEmployer.Clear()
        dtEmployer.Columns.Clear()
        Dim d As OleDb.OleDbCommand = con.CreateCommand
        d.CommandText = s
        da.SelectCommand = d
        da.Fill(dtEmployer)
    End Sub
    ''' <summary>
    ''' Loads into dtReFi the filer's re_forms rows whose efile column is an empty string, leaving
    ''' out code W2; errors go to the error log, not a message box.
    ''' </summary>
    Public Sub open_REforms_filer_efile(ByVal keyfiler As Integer)
        Try
            con = conn.Connect
            Try
                con.Open()
            Catch ex As Exception

            End Try
            s = "select *from re_forms where idfiler = " & keyfiler
            s = s & " and efile ='' and codeform <> 'W2'"

            dtReFi.Clear()
            dtReFi.Columns.Clear()
            Dim d As OleDb.OleDbCommand = con.CreateCommand
            d.CommandText = s
            da.SelectCommand = d
            da.Fill(dtReFi)
        Catch ex As Exception
            Write_Error(Now & " ; ObjectForms;open_REforms_filer_efile() ; " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Left-aligns to a fixed width: "AB" with width 5 gives "AB   ", and "ABCDEFG" with width 5
    ''' gives "ABCDE".
    ''' </summary>
    Public Function TEST_BLANK(ByVal txt As String, ByVal LENNUM As Integer) As String
        If Len(txt) < LENNUM Then
            Return txt & StrDup(LENNUM - Len(txt), " ")
        ElseIf Len(txt) > LENNUM Then
            Return Left(txt, LENNUM)
        Else
            Return txt
        End If
    End Function
    Public Sub savetextfile(ByVal strFILENAME As String, ByVal s As String)
        ' An existing file is made writable before it is opened for append; a missing file is
        ' created by the append.
        If File.Exists(strFILENAME) Then SetAttr(strFILENAME, vbNormal)
        Dim fs As New FileStream(strFILENAME, FileMode.Append, FileAccess.Write)
        Dim sr As New StreamWriter(fs)
        Try
            sr.WriteLine(s)
        Catch ex As Exception

            Write_Error(Now & " ; ObjectForms;savetextfile() ; " & ex.Message)
            sr.Close()
        End Try
        sr.Close()
    End Sub
    ''' <summary>
    ''' Builds a zero-padded amount with two implied decimals and no point, LENNUM characters wide.
    ''' For "12.5" and 10, a is "12" and b is "5", giving "000000" &amp; "12" &amp; "5" &amp; "0" =
    ''' "0000001250". Without a point, "12" gives "0000001200". Digits past the second decimal are
    ''' dropped, not rounded.
    ''' </summary>
    Public Function TEST_ZERO(ByVal txt As Object, ByVal LENNUM As Integer) As String

        Dim svalue As String = ""
        If InStr(txt, ".") Then
            a = Left(txt, InStr(txt, ".") - 1)
            b = Left(Mid(txt, InStr(txt, ".") + 1, Len(txt) - InStr(txt, ".") + 1), 2)
            svalue = StrDup(LENNUM - 2 - Len(a), "0") & a & b & StrDup(2 - Len(b), "0")
        Else
            svalue = StrDup(LENNUM - 2 - Len(txt), "0") & txt & "00"
        End If
        TEST_ZERO = svalue
        Return TEST_ZERO
    End Function
   
    ''' <summary>
    ''' Right-aligns to a fixed width: "42" with width 5 gives "   42"; longer text is cut from the
    ''' right, keeping its first LENNUM characters.
    ''' </summary>
    Public Function TEST_Right_BLANK(ByVal txt As String, ByVal LENNUM As Integer) As String
        If Len(txt) < LENNUM Then
            Return StrDup(LENNUM - Len(txt), " ") & txt
        ElseIf Len(txt) > LENNUM Then
            Return Left(txt, LENNUM)
        Else
            Return txt
        End If
    End Function


    ''' <summary>
    ''' Creates the folder and returns True when it is missing. For an existing folder the user is
    ''' asked; Yes deletes it with all contents and recreates it (True), No returns False. The
    ''' startup Data folder is never deleted and returns False without asking.
    ''' </summary>
    Public Function Create_Folder(ByVal OrigFile As String) As Boolean
        Dim Msg, Ans As Object
        If Dir(OrigFile, vbDirectory) = "" Then
            MkDir(OrigFile)
            Return True
        End If
        If OrigFile = Application.StartupPath & "\Data" Then Exit Function
        Msg = "Folder is already existed.Do you want to OVERWIRTE ?"         ' Define message.
        Ans = MsgBox(Msg, vbQuestion + vbYesNo, "Message!!!")   ' Display message.
        If Ans = vbYes Then   ' User chose Yes.
            System.IO.Directory.Delete(OrigFile, True)
            MkDir(OrigFile)
            Return True
        Else   ' User chose No.
            Return False
        End If
    End Function
    Public Sub dropdownCombo(ByVal combo As ComboBox)
        If combo.Items.Count > 0 Then combo.DroppedDown = True
    End Sub
  
    ''' <summary>
    ''' Sets the main label for the view-copy form from the selected tree node, then shows that
    ''' form.
    ''' </summary>
    Public Sub showlink()
        FormViewCopy.openfilePDF()
        Dim filer_CorpName As String = ""
        Dim recipientcode As String = ""
        Dim empContractor As String = ""

        ' Image index marks tree depth: 1 is the filer node, 2 a recipient under it, 3 a node
        ' under a recipient, so the filer name is found one or two parents up.
        If treenode.ImageIndex = 1 Then
            filer_CorpName = treenode.Text

        ElseIf treenode.ImageIndex = 2 Then
            filer_CorpName = treenode.Parent.Text
            recipientcode = treenode.ToolTipText
            empContractor = treenode.Text

        ElseIf treenode.ImageIndex = 3 Then
            filer_CorpName = treenode.Parent.Parent.Text
            recipientcode = treenode.Parent.ToolTipText
            empContractor = treenode.Parent.Text
        End If
        ' W3, 1096 and 8935T are filer-level forms, so their label names only the filer and Copy
        ' A; other forms add the recipient and the copy held in PrintFrm.copy.
        If namefrm = "W3" Or namefrm = "1096" Or namefrm = "8935T" Then
            FormMain.lblForm.Text = "Filer:  " & filer_CorpName & " - Form " & namefrm & " (View Copy A " & ")"
        Else
            FormMain.lblForm.Text = "Filer:  " & filer_CorpName & "   Recipient:  " & recipientcode & " -  " & empContractor & " - Form " & namefrm & " (View " & PrintFrm.copy & " )"
        End If
        ShowForm(FormViewCopy)
    End Sub
    ''' <summary>
    ''' Removes every single quote, so "O'Neil" becomes "ONeil".
    ''' </summary>
    Public Function replace_text(ByVal text As String) As String
       
        If text.Contains("'") Then
            text = text.Replace("'", "")
        Else
            text = text
        End If
        Return text

    End Function
    Public Sub visibleobj()
        anGroupCopies()
    End Sub

    ''' <summary>
    ''' Selects the recipient node whose text equals userMsg, then opens the recipient entry form
    ''' for it and labels it with the filer from the tree's second root node.
    ''' </summary>
    Public Sub goto_SSn(ByVal userMsg As String)

        a = SearchNode(userMsg, FormMain.TreeView)
        If a = 1 Then
            node1.BackColor = Color.White
            ' treenode was set by SearchNode to the matched node; its Tag holds the recipient id.
            IDRecip = treenode.Tag
            anGroupCopies()
            ShowForm(FrmRecipientDataEntries)
            ShowInformationRecipient(treenode.Name)
            FormMain.lblForm.Text = "Filer:  " & FormMain.TreeView.Nodes(1).Text & "   Recipient:  " & FrmRecipientDataEntries.RecipientName.Text & " - " & FrmRecipientDataEntries.EIN_SSN.Text
        Else
            MsgBox("Not exsited")
        End If

    End Sub
    ''' <summary>
    ''' Fills the combo with a placeholder item followed by "abbreviation - State" entries in
    ''' abbreviation order; a local adapter is used, so the shared da keeps its last command.
    ''' </summary>
    Public Sub liststate_open(ByVal ctl As ComboBox)
        con = conn.Connect
        Try
            con.Open()
        Catch ex As Exception

        End Try
        Try
            Dim i As Integer
            If ctl.Items.Count > 0 Then ctl.Items.Clear()
            Dim myDA As New OleDb.OleDbCommand
            Dim da As New OleDb.OleDbDataAdapter
            Dim ds As New DataSet
            myDA = con.CreateCommand
            myDA.CommandText = "select * from usstate order by abbreviation"
            da.SelectCommand = myDA
            da.Fill(ds)
            ctl.Items.Add("XX_Select State... ")
            i = 0
            For i = 0 To ds.Tables(0).Rows.Count - 1
                ctl.Items.Add(ds.Tables(0).Rows(i)("abbreviation").ToString & " - " & ds.Tables(0).Rows(i)("State").ToString & "")
            Next
        Catch ex As Exception
            Write_Error(Now & " ; ObjectForms;liststate_open() ; " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Returns True when the number appears as an identification or social security number in
    ''' either the Filer or the Recipient table. The table named by Fil_Rec is searched first and
    ''' the other only when it has no match. Any error also returns True.
    ''' </summary>
    Public Function checkexitFilerORec(ByVal Fil_Rec As String, ByVal test As String) As Boolean
        Try
            con = conn.Connect
            Try
                con.Open()
            Catch ex As Exception

            End Try

            Dim myDA As New OleDb.OleDbCommand
            Dim da As New OleDb.OleDbDataAdapter
            Dim ds As New DataSet
            ds.Clear()
            myDA = con.CreateCommand
            If Fil_Rec = "FILER" Then
                myDA.CommandText = "select * from Filer where FilerIdentificationNumber = ? or FilerSocialSecurityNumber = ?"
            ElseIf Fil_Rec = "RECIPIENT" Then
                myDA.CommandText = "select * from Recipient where recipientIdentificationNumber = ? or RecipientSocialSecurityNumber = ?"
            End If
            ' If() turns a Nothing argument into an empty string; the same value fills both
            ' placeholders, which OleDb binds by position.
            myDA.Parameters.AddWithValue("@p1", If(test, ""))
            myDA.Parameters.AddWithValue("@p2", If(test, ""))

            da.SelectCommand = myDA
            da.Fill(ds)
            If ds.Tables(0).Rows.Count > 0 Then
                Return True
            End If
            If Fil_Rec = "FILER" Then
                ' The same command object and parameters are reused; only the table changes, and
                ' the first search returned no rows, so any row counted now comes from this
                ' search.
                myDA.CommandText = "select * from Recipient where recipientIdentificationNumber = ? or RecipientSocialSecurityNumber = ?"
            ElseIf Fil_Rec = "RECIPIENT" Then
                myDA.CommandText = "select * from Filer where FilerIdentificationNumber = ? or FilerSocialSecurityNumber = ?"
            End If
            da.SelectCommand = myDA
            da.Fill(ds)
            If ds.Tables(0).Rows.Count > 0 Then
                Return True
            Else
                Return False
            End If
        Catch ex As Exception
            Write_Error(Now & " ; ObjectForms;checkexitFilerORec() ; " & ex.Message)
            Return True

        End Try
    End Function
    ''' <summary>
    ''' Returns True when the table given by Name has rows for the current filer IDFile, leaving
    ''' those rows in dsFrm; on error it logs and the function returns False.
    ''' </summary>
    Public Function checkeixtForm(ByVal Name As String) As Boolean
        Try
            con = conn.Connect
            Try
                con.Open()
            Catch ex As Exception
            End Try
            Dim da As New OleDb.OleDbDataAdapter
            Dim myDA As OleDb.OleDbCommand = con.CreateCommand
            dsFrm.Clear()
            If dsFrm.Tables.Count > 0 Then dsFrm.Tables(0).Columns.Clear()
            sql = "select * From " & Name & " where idfiler = " & IDFile
            myDA.CommandText = sql
            da.SelectCommand = myDA
            da.Fill(dsFrm)
            If dsFrm.Tables(0).Rows.Count > 0 Then
                Return True
            Else
                Return False
            End If
        Catch ex As Exception
            Write_Error(Now & " ; ObjectForms;checkeixtForm() ; " & ex.Message)
        End Try
    End Function
    ''' <summary>
    ''' For W2 or 8935, checks RE_FORMS for that form code of the current filer; for 1096, checks
    ''' for any other code, the forms the 1096 summarises. Rows land in the shared dt; on error the
    ''' result is False.
    ''' </summary>
    Public Function checkHaveForm(ByVal Name As String) As Boolean
        Try

            If Name = "W2" Or Name = "8935" Then
                sql = "select * From RE_FORMS where idfiler = " & IDFile & " and codeform ='" & Name & "'"
            ElseIf Name = "1096" Then
                sql = "select * From RE_FORMS where (idfiler = " & IDFile & " and codeform <>'8935' and codeform <> 'W2')"
            End If
            FillDataDT(dt, sql)
            If dt.Rows.Count > 0 Then
                Return True
            Else
                Return False
            End If
        Catch ex As Exception
            Write_Error(Now & " ; ObjectForms;checkeixtForm() ; " & ex.Message)
        End Try
    End Function
    ''' <summary>
    ''' Draws a nine-digit id from 100000000 up to 999999998, since Random.Next excludes the upper
    ''' bound, and stores it in idfrm; uniqueness is not checked.
    ''' </summary>
    Public Function new_idform() As Integer
        idfrm = Ran.Next(100000000, 999999999)
        Return idfrm
    End Function
    ''' <summary>
    ''' Searches only the children of the tree's second root node for exact text. On a match the
    ''' last selected node goes back to AliceBlue, the match becomes treenode, is shaded LightGray
    ''' and selected, and 1 is returned; no match gives -1, and an error is logged and returns 0.
    ''' </summary>
    Public Function SearchNode(ByVal str As String, ByVal TV As TreeView) As Integer
        Dim i As Integer
        Try

            For i = 0 To TV.Nodes(1).Nodes.Count - 1
                If TV.Nodes(1).Nodes(i).Text = str Then
                    SearchNode = i
                    treenode.BackColor = Color.AliceBlue
                    treenode = TV.Nodes(1).Nodes(i)
                    treenode.BackColor = Color.LightGray
                    TV.SelectedNode = treenode
                    Return 1
                End If
            Next
            Return -1
        Catch ex As Exception
            Write_Error(Now & " Objform;SearchNode() ; " & ex.Message)
        End Try
    End Function

    ''' <summary>
    ''' Closes the form, then lets anGroupCopies refresh the copy controls.
    ''' </summary>
    Public Sub CloseCurrentForm(ByVal f As Form)
        f.Close()
        anGroupCopies()
    End Sub
    Public Sub change_number(ByVal text As TextBox)
        ' Text that is no number, such as a lone "." the key filters let through, is rejected.
        If Not IsNumeric(text.Text) Then text.Text = ""
        If IsDBNull(text) Or text.Text = " " Or text.Text.Trim = "" Then Exit Sub

        ' Two decimals with no digit grouping, so "1234.5" becomes "1234.50".
        text.Text = FormatNumber(text.Text, 2, TriState.UseDefault, TriState.UseDefault, TriState.False)
    End Sub
    ''' <summary>
    ''' Blank text is returned unchanged; other text gets two decimals with no grouping, so "1234.5"
    ''' gives "1234.50".
    ''' </summary>
    Public Function change_number_out(ByVal text As String)    '' only 2 number after point
        If IsDBNull(text) Or text.Trim = "" Then

        Else
            text = FormatNumber(text, 2, TriState.UseDefault, TriState.UseDefault, TriState.False)
        End If
        Return text
    End Function
    ''' <summary>
    ''' Toggles a check field between "X" and a single space.
    ''' </summary>
    Public Function mouse_click(ByVal str As String) As String
        If str = "X" Then Return " " Else Return "X"
    End Function
    ''' <summary>
    ''' Shows zero amounts as blank and formats other amounts to two decimals, so "0" becomes "" and
    ''' "7" becomes "7.00".
    ''' </summary>
    Public Sub ctrltoblank(ByVal ctl As Control)
        If ctl.Text.Trim = "0.00" Or ctl.Text.Trim = "0" Then
            ctl.Text = ""
        ElseIf ctl.Text.Trim <> "" Then
            ctl.Text = FormatNumber(ctl.Text, 2, TriState.UseDefault, TriState.UseDefault, TriState.False)
        End If
    End Sub
    ''' <summary>
    ''' The reverse of ctrltoblank: an empty box becomes "0.00" so the field always shows an amount.
    ''' </summary>
    Public Sub ctlZero(ByVal ctl As Control)
        If ctl.Text.Trim = "" Then
            ctl.Text = "0.00"
        Else
            ctl.Text = FormatNumber(ctl.Text, 2, TriState.UseDefault, TriState.UseDefault, TriState.False)
        End If
    End Sub
    'Control Sub
    Public Sub CTL_GOTFOCUS_COLOR(ByVal ctl) 'Colors the controls
        ' The parameter is untyped and late bound, so the control must have SelectionStart and
        ' TextLength, as a TextBox does; the caret moves to the end of the trimmed text.
        ctl.BackColor = Color.LightCyan
        ctl.Text = Trim(ctl.Text)
        ctl.SelectionStart = ctl.TextLength
    End Sub
    Public Sub CTL_LOSTFOCUS_COLOR(ByVal ctl As Control)
        ctl.BackColor = Color.White
    End Sub
    Public Sub CTL_LOSTFOCUS_COLOR_CHECKED(ByVal ctl As Control)
        ctl.BackColor = SystemColors.ControlLightLight
    End Sub
    Public Sub CTL_LOSTFOCUS_COLOR_FORM(ByVal ctl As Control)
        ctl.BackColor = Color.FromArgb(224, 224, 224)
    End Sub

End Module
