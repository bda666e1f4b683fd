' Deletes filers, recipients and single forms from the OLE DB database, and supports the form
' screens: opening instruction PDFs, filling a country combo box, loading a recipient row and
' keeping tree check marks in step. Most methods share the module-level connection con taken from
' conn.Connect, and the module-level tree selection treenode and IDFile. The same connection may
' arrive already open, so most methods call Open inside an empty Try and carry on. Failures are
' written through Write_Error, except in DeleteForm and ViewInstruction, which show a message box.
Imports DataAccessLayer
Imports System.Data.OleDb


Partial Module ObjFrm


    ''' <summary>
    ''' Removes every row keyed by the filer id: first the fixed tables Re_Forms, Recipient, FILER,
    ''' W3 and 1096, then each table named in INFORM's FORMNAME column. No transaction wraps the
    ''' statements, so if one fails, the later deletes are skipped and the earlier ones stay done. A
    ''' non-numeric id makes CLng throw before anything is deleted, and the error is logged.
    ''' </summary>
    Public Sub DeleteFiler(ByVal id As String)
        Dim dt1 As New DataTable
        Dim da, da1 As New OleDbDataAdapter
        Dim cmd As OleDbCommand

        Try
            ' Any exception from Open is swallowed, so an already-open connection is reused. A
            ' connection that really failed to open only surfaces at the first ExecuteNonQuery,
            ' inside the outer Catch.
            con = conn.Connect
            Try
                con.Open()
            Catch ex As Exception
            End Try

            Dim cmdD As OleDbCommand = con.CreateCommand
            cmdD.CommandText = "Delete from  Re_Forms where IDFILER = ?"
            ' OLE DB binds ? placeholders by position, so the "?" name is not used for matching.
            ' For example, CLng("42") binds 42.
            cmdD.Parameters.AddWithValue("?", CLng(id))
            cmdD.ExecuteNonQuery()

            Dim cmdD1 As OleDbCommand = con.CreateCommand
            cmdD1.CommandText = "Delete from Recipient where IDFILER = ?"
            cmdD1.Parameters.AddWithValue("?", CLng(id))
            cmdD1.ExecuteNonQuery()

            Dim cmdDD As OleDbCommand = con.CreateCommand
            cmdDD.CommandText = "Delete from FILER where IDFILER= ?"
            cmdDD.Parameters.AddWithValue("?", CLng(id))
            cmdDD.ExecuteNonQuery()

            Dim cmdW3 As OleDbCommand = con.CreateCommand
            cmdW3.CommandText = "Delete from W3 where IDFILER= ?"
            cmdW3.Parameters.AddWithValue("?", CLng(id))
            cmdW3.ExecuteNonQuery()

            Dim cmd1096 As OleDbCommand = con.CreateCommand
            cmd1096.CommandText = "Delete from 1096 where IDFILER= ?"
            cmd1096.Parameters.AddWithValue("?", CLng(id))
            cmd1096.ExecuteNonQuery()

            Dim cmd1 As OleDbCommand = con.CreateCommand
            ' INFORM supplies the per-form table names, so adding a row there extends the delete
            ' without code changes.
            cmd1.CommandText = "select * from INFORM"
            da1.SelectCommand = cmd1
            da1.Fill(dt1)
            For i As Integer = 0 To dt1.Rows.Count - 1
                Dim cmdForm As OleDbCommand = con.CreateCommand
                ' Table names cannot be parameters, so the name is concatenated and only the id is
                ' bound. For example, a FORMNAME of W2 gives "Delete from W2 where IDFILER= ?".
                cmdForm.CommandText = "Delete from " & dt1.Rows(i).Item("FORMNAME") & " where IDFILER= ?"
                cmdForm.Parameters.AddWithValue("?", CLng(id))
                cmdForm.ExecuteNonQuery()
            Next
            con.Close()

        Catch ex As Exception
            Write_Error(Now & " " & "Objform;" & "DeleteFiler" & "() ; " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Deletes the recipient's Re_Forms rows before its Recipient row, using a local con that hides
    ''' the module-level one inside this method. The connection is closed and reopened between the
    ''' two statements.
    ''' </summary>
    Public Sub DeleteRecip(ByVal id As String)
        Try
            Dim con As OleDbConnection = New OleDbConnection
            Dim cmd As OleDbCommand

            con = conn.Connect
            con.Open()
            Dim da, da1 As New OleDbDataAdapter

            cmd = con.CreateCommand
            cmd.CommandText = "Delete from Re_Forms where IDRecipient = ?"
            cmd.Parameters.AddWithValue("?", CLng(id))
            cmd.ExecuteNonQuery()
            con.Close()

            ' The command is built while the connection is closed, which is allowed. It only has
            ' to be open at ExecuteNonQuery, hence the Open just before it.
            cmd = con.CreateCommand
            cmd.CommandText = "Delete from Recipient where IDRecipient = ?"
            cmd.Parameters.AddWithValue("?", CLng(id))
            con.Open()
            cmd.ExecuteNonQuery()
            con.Close()

        Catch ex As Exception
            Write_Error(Now & " " & "Objform;" & "DeleteRecip" & "() ; " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Removes the form shown by treenode for the recipient in treenode.Parent, after deleteReForm.
    ''' For W2 it either calls update_w3formw2 or deletes the filer's W3 rows. For other forms it
    ''' hands the rows about to go to update_1096, and only then deletes them. Errors appear in a
    ''' message box, not the log.
    ''' </summary>
    Public Sub DeleteForm(ByVal nameform As String)

        Dim dacount As New OleDbDataAdapter
        Dim cmdcount As OleDbCommand = con.CreateCommand
        Try

            ' CInt needs a numeric node name. Otherwise the Catch runs, and nothing after this
            ' line is deleted.
            deleteReForm(CInt(treenode.Name))
            If nameform = "W2" Then
                Call open_frScf(IDFile, "W2")
                ' The branch depends on whether open_frScf leaves any rows in dtrf. With none, the
                ' filer's W3 rows are removed outright rather than updated.
                If dtrf.Rows.Count >= 1 Then
                    Call update_w3formw2(IDFile)

                Else
                    s = "delete *from W3 where idfiler = " & IDFile
                    Try
                        con.Open()
                    Catch ex As Exception
                    End Try
                    Dim cmdW32 As OleDbCommand = con.CreateCommand
                    cmdW32.CommandText = s
                    cmdW32.ExecuteNonQuery()
                    con.Close()

                End If
            Else
                Call open_frDcf(IDFile, nameform)
                If dtrf.Rows.Count >= 1 Then
                    Dim dt As DataTable
                    ' The select runs before the final delete so that update_1096 still receives
                    ' the rows. For example, node name 15 under parent 7 gives "... where  idform
                    ' = 15 and idrecipient =7".
                    s = "select * from " & nameform & " where  idform = " & treenode.Name & " and idrecipient =" & treenode.Parent.Name
                    Dim da1 As New OleDbDataAdapter
                    Dim cmd1 As OleDbCommand
                    dt = New DataTable
                    Try
                        con.Open()
                    Catch ex As Exception
                    End Try
                    dt = New DataTable
                    cmd1 = con.CreateCommand
                    cmd1.CommandText = s
                    da1.SelectCommand = cmd1
                    da1.Fill(dt)
                    con.Close()
                    Call update_1096(nameform, dt)

                End If
            End If
            ' String-to-number comparison converts the node name. For a name of 0, the idform
            ' filter is left off and every row for that recipient in the table goes: "delete from
            ' W2 where idrecipient =7".
            s = "delete from " & nameform & " where idrecipient =" & treenode.Parent.Name
            If treenode.Name > 0 Then
                s = s & " and idform = " & treenode.Name
            End If

            Try
                con.Open()
            Catch ex As Exception
            End Try
            Dim cmdr As OleDbCommand = con.CreateCommand
            cmdr.CommandText = s
            cmdr.ExecuteNonQuery()
            con.Close()

        Catch ex As Exception
            MsgBox(Now & "; CLReForms.DeleteForm; " & ex.Message)
            GoTo end1
        End Try
end1:
    End Sub
    ''' <summary>
    ''' Dir returns a non-empty name only when a matching file exists. The missing-file message is
    ''' shown here, so callers only test the result.
    ''' </summary>
    Public Function DoesFileExist(ByVal FilePath As String) As Boolean
        If Len(Dir(FilePath)) > 0 Then
            DoesFileExist = True
        Else
            DoesFileExist = False
            MsgBox("This form does not have instruction or it is self-explanatory.")  'file does not exist
        End If
    End Function
    Public Sub ViewInstruction(ByVal frm As String)
        Dim frmPath As String
        Try
            ' For frm "W2", the path is StartupPath followed by \Instructions\InsW2.pdf.
            frmPath = Application.StartupPath & "\Instructions\Ins" & frm & ".pdf"
            If Len(frmPath) > 0 Then
                If DoesFileExist(frmPath) Then
                    ' Help.ShowHelp opens the PDF with FormMain as its parent. Any exception it
                    ' raises produces the Adobe Reader message, whatever its cause.
                    Help.ShowHelp(FormMain, frmPath)
                End If
            End If
        Catch ex As Exception
            MsgBox("To print a pdf document, you need to install Adobe Reader in your machine.")
        End Try

    End Sub

    ''' <summary>
    ''' Adds a placeholder at the first position, then one "code - country" entry per CODE_CTR row
    ''' in code order. Existing items are not cleared, so a second call appends a second copy.
    ''' </summary>
    Public Sub ListCountry_open(ByVal ctl As ComboBox)
        Dim ident As Integer
        Dim cmd As OleDbCommand
        Dim da As OleDbDataAdapter
        Dim ds As DataSet
        Try
            con = conn.Connect
            Try
                con.Open()
            Catch ex As Exception
            End Try
            cmd = New OleDbCommand
            da = New OleDbDataAdapter
            ds = New DataSet
            cmd = con.CreateCommand
            cmd.CommandText = "select * from CODE_CTR order by code"
            da.SelectCommand = cmd
            da.Fill(ds)
            ctl.Items.Add("Select State (XX)... ")
            ident = 0
            For i As Integer = 0 To ds.Tables(0).Rows.Count - 1
                ' For example, a row with code AB and country Name is added as "AB - Name".
                ctl.Items.Add(ds.Tables(0).Rows(i).Item("code").ToString & " - " & ds.Tables(0).Rows(i).Item("country").ToString & "")
            Next
        Catch ex As Exception
            Write_Error(Now & " " & "Objform;" & "ListCountry_Open" & "() ; " & ex.Message)
            GoTo end1
        End Try
end1:
    End Sub
    ''' <summary>
    ''' Empties the right-hand panel every time. anGroupCopies runs only when the selected node's
    ''' image index is not 3, which is the third-level index that checkontree_W2 handles.
    ''' </summary>
    Public Sub CloseCurrentForm()
        FormMain.SplitFrm.Panel2.Controls.Clear()
        If treenode.ImageIndex = 3 Then
            Exit Sub
        End If

        Call anGroupCopies()

    End Sub

    ''' <summary>
    ''' Replaces dtEMPLOYEE with a new table holding the Recipient rows whose idrecipient matches.
    ''' Earlier contents are dropped even if the fill then fails.
    ''' </summary>
    Public Sub open_EMPLOYEE_FO(ByVal keyEMPLOYEE As Integer)
        Try
            con = conn.Connect
            Try
                con.Open()
            Catch ex As Exception
            End Try
            s = "select * from Recipient where idrecipient = " & keyEMPLOYEE
            s = s & " order by RecipientSocialSecurityNumber"
            dtEMPLOYEE = New DataTable
            Dim cmd As OleDbCommand = con.CreateCommand
            cmd.CommandText = s
            da.SelectCommand = cmd
            da.Fill(dtEMPLOYEE)
        Catch ex As Exception
            Write_Error(Now & " " & "Objform;" & "open_EMPLOYEE_FO" & "() ; " & ex.Message)
            GoTo end1
        End Try
end1:
    End Sub
    ''' <summary>
    ''' Spreads treenode's check state through the three-level tree under Tree.Nodes(0). Checked
    ''' nodes are styled with BoldRed and unchecked ones with Normal. Image index 1 cascades from
    ''' the root to everything. Index 2 handles a recipient node and its children. Index 3 handles a
    ''' form node under a recipient. Checking a node marks its ancestors. Unchecking clears its
    ''' recipient branch, and the root too when no other recipient stays checked.
    ''' </summary>
    Public Sub checkontree_W2(ByVal Tree As TreeView)
        Dim j, i, ii, mm, k, b, a, d, x, index1 As Integer
        Try
            If treenode.ImageIndex = 1 Then
                ' The root's current state is read, then written onto every descendant, two levels
                ' deep.
                If Tree.Nodes(0).Checked = True Then
                    Tree.Nodes(0).Checked = True
                    BoldRed(Tree.Nodes(0))
                    For j = 0 To Tree.Nodes(0).Nodes.Count - 1
                        Tree.Nodes(0).Nodes(j).Checked = True
                        BoldRed(Tree.Nodes(0).Nodes(j))
                        For ii = 0 To Tree.Nodes(0).Nodes(j).Nodes.Count - 1
                            Tree.Nodes(0).Nodes(j).Nodes(ii).Checked = True
                            BoldRed(Tree.Nodes(0).Nodes(j).Nodes(ii))
                        Next
                    Next
                Else

                    Tree.Nodes(0).Checked = False
                    Normal(Tree.Nodes(0))
                    For j = 0 To Tree.Nodes(0).Nodes.Count - 1
                        Tree.Nodes(0).Nodes(j).Checked = False
                        Normal(Tree.Nodes(0).Nodes(j))
                        For ii = 0 To Tree.Nodes(0).Nodes(j).Nodes.Count - 1
                            Tree.Nodes(0).Nodes(j).Nodes(ii).Checked = False
                            Normal(Tree.Nodes(0).Nodes(j).Nodes(ii))
                        Next
                    Next
                End If
            ElseIf treenode.ImageIndex = 2 Then
                ' treenode.Index is used as a position under Nodes(0), so treenode must be a
                ' direct child of the root.
                If Tree.Nodes(0).Nodes(treenode.Index).Checked = True Then
                    Tree.Nodes(0).Checked = True
                    Tree.Nodes(0).Nodes(treenode.Index).Checked = True
                    BoldRed(Tree.Nodes(0))
                    BoldRed(Tree.Nodes(0).Nodes(treenode.Index))
                    For j = 0 To Tree.Nodes(0).Nodes(treenode.Index).Nodes.Count - 1
                        Tree.Nodes(0).Nodes(treenode.Index).Nodes(j).Checked = True
                        BoldRed(Tree.Nodes(0).Nodes(treenode.Index).Nodes(j))
                    Next
                Else
                    ' Sets the module-level checkEfile if any other recipient is still checked.
                    ' For example, with recipients 0–2, unchecking 1 while 2 is checked sets it.
                    For k = 0 To Tree.Nodes(0).Nodes.Count - 1
                        If k <> treenode.Index And Tree.Nodes(0).Nodes(k).Checked = True Then
                            checkEfile = True
                            Exit For

                        End If
                    Next
                    ' If another recipient is still checked, only this branch is cleared. Otherwise
                    ' (another recipient unchecked, or this is the only one) the root is cleared
                    ' too.
                    For k = 0 To Tree.Nodes(0).Nodes.Count - 1
                        ' checkEfile is reset to False so the next call starts clean; on the other
                        ' path it is already False. With two recipients both unchecked and index 0
                        ' cleared, k=0 is skipped and k=1 clears the root and branch.
                        If checkEfile Then
                            Tree.Nodes(0).Nodes(treenode.Index).Checked = False
                            Normal(Tree.Nodes(0).Nodes(treenode.Index))

                            For j = 0 To Tree.Nodes(0).Nodes(treenode.Index).Nodes.Count - 1
                                Tree.Nodes(0).Nodes(treenode.Index).Nodes(j).Checked = False
                                Normal(Tree.Nodes(0).Nodes(treenode.Index).Nodes(j))
                            Next

                            checkEfile = False
                            Exit For

                        Else
                            If Tree.Nodes(0).Nodes.Count = 1 Or (k <> treenode.Index And Tree.Nodes(0).Nodes(k).Checked = False) Then
                                Tree.Nodes(0).Checked = False
                                Normal(Tree.Nodes(0))
                                Tree.Nodes(0).Nodes(treenode.Index).Checked = False
                                Normal(Tree.Nodes(0).Nodes(treenode.Index))
                                For j = 0 To Tree.Nodes(0).Nodes(treenode.Index).Nodes.Count - 1
                                    Tree.Nodes(0).Nodes(treenode.Index).Nodes(j).Checked = False
                                    Normal(Tree.Nodes(0).Nodes(treenode.Index).Nodes(j))
                                Next

                            End If
                        End If
                    Next
                End If
            ElseIf treenode.ImageIndex = 3 Then
                ' A form node is found by its parent's position, then its own, so the parent must
                ' sit directly under the root.
                If Tree.Nodes(0).Nodes(treenode.Parent.Index).Nodes(treenode.Index).Checked = True Then
                    Tree.Nodes(0).Checked = True
                    BoldRed(Tree.Nodes(0))
                    Tree.Nodes(0).Nodes(treenode.Parent.Index).Checked = True
                    BoldRed(Tree.Nodes(0).Nodes(treenode.Parent.Index))
                    Tree.Nodes(0).Nodes(treenode.Parent.Index).Nodes(treenode.Index).Checked = True
                    BoldRed(Tree.Nodes(0).Nodes(treenode.Parent.Index).Nodes(treenode.Index))
                Else
                    For k = 0 To Tree.Nodes(0).Nodes.Count - 1
                        If k <> treenode.Parent.Index And Tree.Nodes(0).Nodes(k).Checked = True Then
                            checkEfile = True
                            Exit For

                        End If
                    Next
                    For k = 0 To Tree.Nodes(0).Nodes.Count - 1
                        If checkEfile Then
                            ' Unchecking one form clears its whole recipient, including sibling
                            ' forms, not just the node itself.
                            Tree.Nodes(0).Nodes(treenode.Parent.Index).Checked = False
                            Normal(Tree.Nodes(0).Nodes(treenode.Parent.Index))
                            For j = 0 To Tree.Nodes(0).Nodes(treenode.Parent.Index).Nodes.Count - 1
                                Tree.Nodes(0).Nodes(treenode.Parent.Index).Nodes(j).Checked = False
                                Normal(Tree.Nodes(0).Nodes(treenode.Parent.Index).Nodes(j))
                            Next

                            checkEfile = False
                            Exit For

                        Else
                            If Tree.Nodes(0).Nodes.Count = 1 Or (k <> treenode.Parent.Index And Tree.Nodes(0).Nodes(k).Checked = False) Then
                                Tree.Nodes(0).Checked = False
                                Normal(Tree.Nodes(0))
                                Tree.Nodes(0).Nodes(treenode.Parent.Index).Checked = False
                                Normal(Tree.Nodes(0).Nodes(treenode.Parent.Index))
                                For i = 0 To Tree.Nodes(0).Nodes(treenode.Parent.Index).Nodes.Count - 1
                                    Tree.Nodes(0).Nodes(treenode.Parent.Index).Nodes(i).Checked = False
                                    Normal(Tree.Nodes(0).Nodes(treenode.Parent.Index).Nodes(i))
                                Next

                            End If
                        End If
                    Next
                End If

            End If
        Catch ex As Exception
            ' Logged entries carry the time, module and method name before the exception text.
            Write_Error(Now & " " & "Objform;" & "checkontree_W2" & "() ; " & ex.Message)
            GoTo end1
        End Try
end1:
    End Sub

End Module
