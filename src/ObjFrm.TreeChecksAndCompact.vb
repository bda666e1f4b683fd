' Keeps a three-level checkbox tree consistent, compacts the application's Jet database file,
' screens identifier strings against repeated-digit patterns, and loads submission and recipient
' rows into a DataTable or ListView. The tree and list routines share module state: the clicked
' node in treenode, the filer id in IDFile, and the query string s and DataSet ds that FillData
' fills. Each routine that queries first takes a connection from conn.Connect and tries to open
' it, swallowing any open failure, so a connection that is already open passes through. The tree,
' load and list routines log exceptions through Write_Error with a timestamp and routine name
' rather than raising them, while CompactRepair reports them in message boxes.
Imports System.IO
Imports System.Data.OleDb
Imports DataAccessLayer
Imports JRO
Partial Module ObjFrm

    ''' <summary>
    ''' Spreads the checked state of the clicked node (the shared treenode, not a parameter) across
    ''' the fixed tree Tree.Nodes(0) &gt; second level &gt; third level. It also styles every node
    ''' it touches, using BoldRed for checked and Normal for unchecked. The node's ImageIndex picks
    ''' its level: 1 is the root, 2 is a second-level node and 3 is a leaf. Any other image index
    ''' changes nothing.
    ''' </summary>
    Sub checkontree_1099(ByVal Tree As TreeView)
        Try
            ' Root clicked: its new state is copied down to every child and grandchild, so
            ' checking the root checks the whole tree and unchecking clears it.
            If treenode.ImageIndex = 1 Then
                If Tree.Nodes(0).Checked = True Then
                    Tree.Nodes(0).Checked = True
                    BoldRed(Tree.Nodes(0))
                    For t = 0 To Tree.Nodes(0).Nodes.Count - 1
                        Tree.Nodes(0).Nodes(t).Checked = True
                        BoldRed(Tree.Nodes(0).Nodes(t))
                        For h = 0 To Tree.Nodes(0).Nodes(t).Nodes.Count - 1
                            Tree.Nodes(0).Nodes(t).Nodes(h).Checked = True
                            BoldRed(Tree.Nodes(0).Nodes(t).Nodes(h))
                        Next
                    Next
                Else
                    Tree.Nodes(0).Checked = False
                    Normal(Tree.Nodes(0))
                    For t = 0 To Tree.Nodes(0).Nodes.Count - 1
                        Tree.Nodes(0).Nodes(t).Checked = False
                        Normal(Tree.Nodes(0).Nodes(t))
                        For h = 0 To Tree.Nodes(0).Nodes(t).Nodes.Count - 1
                            Tree.Nodes(0).Nodes(t).Nodes(h).Checked = False
                            Normal(Tree.Nodes(0).Nodes(t).Nodes(h))
                        Next
                    Next
                End If

            ElseIf treenode.ImageIndex = 2 Then
                ' Second-level node clicked: checking it also checks and bolds the root, and
                ' cascades the check to all of its leaves.
                If Tree.Nodes(0).Nodes(treenode.Index).Checked = True Then
                    Tree.Nodes(0).Checked = True
                    Tree.Nodes(0).Nodes(treenode.Index).Checked = True
                    BoldRed(Tree.Nodes(0))
                    BoldRed(Tree.Nodes(0).Nodes(treenode.Index))

                    For h = 0 To Tree.Nodes(0).Nodes(treenode.Index).Nodes.Count - 1
                        Tree.Nodes(0).Nodes(treenode.Index).Nodes(h).Checked = True
                        BoldRed(Tree.Nodes(0).Nodes(treenode.Index).Nodes(h))
                    Next
                Else
                    ' Sets the shared checkEfile flag if any other second-level node is still
                    ' checked, so that unchecking this node can leave the root checked.
                    For t = 0 To Tree.Nodes(0).Nodes.Count - 1
                        If t <> treenode.Index And Tree.Nodes(0).Nodes(t).Checked = True Then
                            checkEfile = True
                            Exit For
                        End If
                    Next

                    ' If a sibling is still checked, only this node and its leaves are cleared and
                    ' the flag is reset so the next call starts false. Otherwise every sibling is
                    ' unchecked, and the ElseIf clears the root together with this node and its
                    ' leaves.
                    For t = 0 To Tree.Nodes(0).Nodes.Count - 1
                        If checkEfile = True Then
                            Tree.Nodes(0).Nodes(treenode.Index).Checked = False
                            Normal(Tree.Nodes(0).Nodes(treenode.Index))
                            For h = 0 To Tree.Nodes(0).Nodes(treenode.Index).Nodes.Count - 1
                                Tree.Nodes(0).Nodes(treenode.Index).Nodes(h).Checked = False
                                Normal(Tree.Nodes(0).Nodes(treenode.Index).Nodes(h))
                            Next
                            checkEfile = False
                            Exit For
                        ElseIf Tree.Nodes(0).Nodes(t).Checked = False Then
                            Tree.Nodes(0).Checked = False
                            Normal(Tree.Nodes(0))
                            Tree.Nodes(0).Nodes(treenode.Index).Checked = False
                            Normal(Tree.Nodes(0).Nodes(treenode.Index))
                            For h = 0 To Tree.Nodes(0).Nodes(treenode.Index).Nodes.Count - 1
                                Tree.Nodes(0).Nodes(treenode.Index).Nodes(h).Checked = False
                                Normal(Tree.Nodes(0).Nodes(treenode.Index).Nodes(h))
                            Next
                        End If
                    Next
                End If

            ElseIf treenode.ImageIndex = 3 Then
                ' Leaf clicked: checking it checks the whole path above it, the parent
                ' second-level node and the root.
                If Tree.Nodes(0).Nodes(treenode.Parent.Index).Nodes(treenode.Index).Checked = True Then
                    Tree.Nodes(0).Checked = True
                    BoldRed(Tree.Nodes(0))
                    Tree.Nodes(0).Nodes(treenode.Parent.Index).Checked = True
                    BoldRed(Tree.Nodes(0).Nodes(treenode.Parent.Index))
                    Tree.Nodes(0).Nodes(treenode.Parent.Index).Nodes(treenode.Index).Checked = True
                    BoldRed(Tree.Nodes(0).Nodes(treenode.Parent.Index).Nodes(treenode.Index))
                Else
                    ' checkEfile records whether another leaf under the same parent is still
                    ' checked.
                    For h = 0 To Tree.Nodes(0).Nodes(treenode.Parent.Index).Nodes.Count - 1
                        If h <> treenode.Index And Tree.Nodes(0).Nodes(treenode.Parent.Index).Nodes(h).Checked = True Then
                            checkEfile = True
                            Exit For
                        End If
                    Next

                    ' checkEfileForm records whether a different second-level node is still
                    ' checked. Together the two flags decide how far up the unchecking reaches.
                    For t = 0 To Tree.Nodes(0).Nodes.Count - 1
                        If t <> treenode.Parent.Index And Tree.Nodes(0).Nodes(t).Checked = True Then
                            checkEfileForm = True
                            Exit For
                        End If
                    Next

                    ' Three outcomes. A checked sibling leaf means only this leaf is cleared. No
                    ' checked sibling leaf but another checked second-level node means the parent
                    ' and leaf are cleared and the root is kept. Otherwise the parent, the leaf
                    ' and the root are all cleared.
                    For h = 0 To Tree.Nodes(0).Nodes(treenode.Parent.Index).Nodes.Count - 1
                        If checkEfile = True Then
                            Tree.Nodes(0).Nodes(treenode.Parent.Index).Nodes(treenode.Index).Checked = False
                            Normal(Tree.Nodes(0).Nodes(treenode.Parent.Index).Nodes(treenode.Index))
                            checkEfile = False
                            Exit For
                        ElseIf checkEfileForm = True And Tree.Nodes(0).Nodes(treenode.Parent.Index).Nodes(h).Checked = False Then
                            Tree.Nodes(0).Nodes(treenode.Parent.Index).Checked = False
                            Normal(Tree.Nodes(0).Nodes(treenode.Parent.Index))
                            Tree.Nodes(0).Nodes(treenode.Parent.Index).Nodes(treenode.Index).Checked = False
                            Normal(Tree.Nodes(0).Nodes(treenode.Parent.Index).Nodes(treenode.Index))
                        ElseIf checkEfileForm = False And Tree.Nodes(0).Nodes(treenode.Parent.Index).Nodes(h).Checked = False Then
                            Tree.Nodes(0).Checked = False
                            Normal(Tree.Nodes(0))
                            Tree.Nodes(0).Nodes(treenode.Parent.Index).Checked = False
                            Normal(Tree.Nodes(0).Nodes(treenode.Parent.Index))
                            Tree.Nodes(0).Nodes(treenode.Parent.Index).Nodes(treenode.Index).Checked = False
                            Normal(Tree.Nodes(0).Nodes(treenode.Parent.Index).Nodes(treenode.Index))
                        End If
                    Next
                    ' Resets the shared flag so a later leaf click does not see a stale value.
                    checkEfileForm = False
                End If
            End If

        Catch ex As Exception
            Write_Error(Now & " Objform;checkontree_1099() ; " & ex.Message)
        End Try

    End Sub


    ''' <summary>
    ''' Compacts the database file W21099s.dat in the startup folder using the JRO JetEngine. The
    ''' shared connection is closed first, because Jet cannot compact a file that is open.
    ''' </summary>
    Sub CompactRepair()
        Dim source_file, destination_file, strDBFileName As String
        Dim strWarnBeforeCompactRepair As String
        Dim boolWarnBeforeCompactRepair As Boolean

        ' Assigning True to a String stores "True", which CBool turns back into True, so the
        ' second branch, working through a temporary copy, is the one taken.
        strWarnBeforeCompactRepair = True
        boolWarnBeforeCompactRepair = CBool(strWarnBeforeCompactRepair)
        source_file = Application.StartupPath

        strDBFileName = "\W21099s.dat"

        destination_file = Application.StartupPath & "\W21099s1.dat"

        If con.State = ConnectionState.Open Then con.Close()
        If Not boolWarnBeforeCompactRepair Then

            ' Compacts from the live file into a separate output file and leaves the source
            ' untouched. The outcome, or the exception source and message, is shown in a message
            ' box.
            Dim dbe As JetEngine
            Try
                dbe = New JetEngine
                dbe.CompactDatabase("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & source_file & strDBFileName, "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & source_file & destination_file & ";Jet OLEDB:Engine Type=5")

                ' tell the user what happened
                MsgBox("Database succesfully compacted and repaired!" & vbLf & _
                " " & vbLf & _
                "The existing database has remained intact, the" & vbLf & _
                "compacted and repaired database has been saved " & vbLf & _
                "as:" & vbLf & _
                " " & vbLf & _
                source_file & destination_file, 0 + 0, _
                "Compact and Repair")
            Catch excError As Exception


                MsgBox("Error: " & excError.Source & ": " & excError.Message & vbLf & " " & vbLf & _
                "Delete the following file and try again: " & vbLf & " " & vbLf & _
                source_file & destination_file & vbLf & " " & vbLf & _
                "Or change the Compact and Repair settings " & _
                "in the Prefernces dialogue.", 0 + 0, _
                "Compact and Repair")

            End Try

        ElseIf boolWarnBeforeCompactRepair = True Then

            ' Works on a copy so the live file is not the compaction source. The copy goes to a
            ' .temp name and is then renamed to temp.dat. Any older temp.dat is deleted first,
            ' because Rename fails when the target already exists.
            Try
                ' create a temporary copy
                FileCopy(source_file & strDBFileName, source_file & strDBFileName & ".temp")

                If File.Exists(source_file & "\temp.dat") Then
                    Kill(source_file & "\temp.dat")
                    Rename(source_file & strDBFileName & ".temp", source_file & "\temp.dat")
                Else
                    Rename(source_file & strDBFileName & ".temp", source_file & "\temp.dat")
                End If
                Dim dbe As JetEngine
                dbe = New JetEngine

                ' CompactDatabase will not write over an existing file, so any earlier
                ' W21099s1.dat is removed before compacting temp.dat into it.
                If File.Exists(source_file & "\W21099s1.dat") Then
                    Kill(source_file & "\W21099s1.dat")

                    dbe.CompactDatabase("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & source_file & "\temp.dat", _
                    "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & source_file & "\W21099s1.dat ;Jet OLEDB:Engine Type=5")
                Else
                    dbe.CompactDatabase("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & source_file & "\temp.dat", _
                    "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & source_file & "\W21099s1.dat ;Jet OLEDB:Engine Type=5")
                End If

                If File.Exists(source_file & "\temp.dat") Then Kill(source_file & "\temp.dat")

                ' Copies the compacted result over the original only when the original is still
                ' present, then deletes the compacted copy, leaving just W21099s.dat. Any failure
                ' along the way skips the remaining steps and shows the exception in a message
                ' box.
                If File.Exists(source_file & "\W21099s.dat") Then
                    If con.State = ConnectionState.Open Then con.Close()
                    FileCopy(source_file & "\W21099s1.dat", source_file & "\W21099s.dat")
                    Kill(source_file & "\W21099s1.dat")
                End If
                MsgBox("Your database has been compacted and repaired " & _
                "successfully.", 0 + 0, "Compact and Repair Database")

            Catch excError As Exception

                MsgBox("Error on CompactRepair: " & excError.Source & _
                ": " & excError.Message, _
                MsgBoxStyle.OkOnly, "Compact and Repair Database")

            End Try
        End If
    End Sub

    ''' <summary>
    ''' Returns False only when the first two and last seven characters together form a blocked
    ''' pattern. For example, "12-3456789" becomes "12" &amp; "3456789" = "123456789" and is
    ''' rejected. An empty string stays empty and is accepted.
    ''' </summary>
    Function check_ein(ByVal ein As String) As Boolean
        ein = Microsoft.VisualBasic.Left(ein, 2) & Microsoft.VisualBasic.Right(ein, 7)
        Select Case ein
            Case ""
                Return True
            Case "000000000", "111111111", "222222222", "333333333", "444444444", "555555555", "666666666", "777777777", "888888888", "999999999", "123456789"
                Return False
            Case Else
                Return True
        End Select
    End Function
    ''' <summary>
    ''' Compares the whole string with no reshaping, so "111-11-1111" with dashes does not match
    ''' "111111111" and is accepted.
    ''' </summary>
    Function check_ssn(ByVal ssn As String) As Boolean
        Select Case ssn
            Case "000000000", "111111111", "222222222", "333333333", "444444444", "555555555", "666666666", "777777777", "888888888", "999999999", "123456789"
                Return False
            Case Else
                Return True
        End Select
    End Function
    ''' <summary>
    ''' Reloads every row of the aftersubmitted table into a new dtsubmit DataTable, replacing the
    ''' previous table object on each call.
    ''' </summary>
    Sub open_aftersubmit()
        Try
            con = conn.Connect
            Try
                con.Open()
            Catch ex As Exception

            End Try

            dtsubmit = New DataTable
            Dim da As New OleDbDataAdapter
            Dim cmd As OleDbCommand
            cmd = con.CreateCommand
            cmd.CommandText = "select * from aftersubmitted"


            da.SelectCommand = cmd
            da.Fill(dtsubmit)
        Catch ex As Exception
            Write_Error(Now & " Objform;open_aftersubmit() ; " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Rebuilds the list with one row per recipient linked to the current filer (IDFile) through
    ''' re_forms rows whose codeform is 'W2'.
    ''' </summary>
    Sub ShowListRecipient_IdFiler(ByVal ListRecipient As ListView)
        Try
            ListRecipient.Items.Clear()
            con = conn.Connect
            Try
                con.Open()
            Catch ex As Exception

            End Try
            Dim item As ListViewItem
            Dim colid, colname, colssn As String
            colid = "RecipientIdentificationNumber"
            colssn = "RecipientSocialSecurityNumber"
            colname = "RecipientName"

            s = "select idrecipient from re_forms where idfiler =" & IDFile & " and codeform='W2'"


            FillData(ds, s)

            ' Each linked id needs its own Recipient query, and only the first returned row is
            ' used. If an id has no Recipient row, Rows(0) throws, and the catch logs it, keeping
            ' the items already added.
            If ds.Tables(0).Rows.Count > 0 Then
                For i = 0 To ds.Tables(0).Rows.Count - 1
                    s = ""
                    Dim rs As New DataSet
                    s = "select * from Recipient where idRecipient=" & ds.Tables(0).Rows(i)(0)

                    FillData(rs, s)
                    item = New ListViewItem
                    ' The first column shows the identification number, falling back to the social
                    ' security number. When both are blank the item text stays empty.
                    If rs.Tables(0).Rows(0)(colid).ToString.Trim <> "" Then
                        item.Text = rs.Tables(0).Rows(0)(colid)
                    ElseIf rs.Tables(0).Rows(0)(colssn).ToString.Trim <> "" Then
                        item.Text = rs.Tables(0).Rows(0)(colssn)
                    End If
                    If rs.Tables(0).Rows(0)(colname).ToString.Trim <> "" Then
                        item.SubItems.Add(rs.Tables(0).Rows(0)(colname))
                    Else
                        item.SubItems.Add("")
                    End If
                    ' The hidden third column carries IdRecipient, so the id of a selected row can
                    ' be read back.
                    item.SubItems.Add(rs.Tables(0).Rows(0)("IdRecipient"))
                    ListRecipient.Items.Add(item)

                Next
            End If

        Catch ex As Exception
            Write_Error(Now & " Objform;ShowListRecipient_IdFiler() ; " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Fills the list for the recipient named by the clicked tree node. Val reads the node's Name
    ''' as a number, so "42abc" gives 42 and a non-numeric name gives 0.
    ''' </summary>
    Sub ShowListRecipient_IdRecipient(ByVal ListRecipient As ListView)
        Try
            ListRecipient.Items.Clear()
            con = conn.Connect
            Try
                con.Open()
            Catch ex As Exception

            End Try
            Dim item As ListViewItem
            Dim colid, colname, colssn As String
            colid = "RecipientIdentificationNumber"
            colssn = "RecipientSocialSecurityNumber"
            colname = "RecipientName"

            s = "select * from re_forms where idfiler =" & IDFile & " and idrecipient=" & Val(treenode.Name) & " and codeform='W2'"


            FillData(ds, s)

            If ds.Tables(0).Rows.Count > 0 Then
                ' Adds one list line per matching re_forms row. Every lookup uses the same
                ' recipient id, so a recipient with two 'W2' form rows for this filer appears
                ' twice with identical text.
                For i = 0 To ds.Tables(0).Rows.Count - 1
                    s = ""
                    Dim rs As New DataSet
                    s = "select * from Recipient where idRecipient=" & Val(treenode.Name)
                    FillData(rs, s)
                    item = New ListViewItem
                    If rs.Tables(0).Rows(0)(colid).ToString.Trim <> "" Then
                        item.Text = rs.Tables(0).Rows(0)(colid)
                    ElseIf rs.Tables(0).Rows(0)(colssn).ToString.Trim <> "" Then
                        item.Text = rs.Tables(0).Rows(0)(colssn)
                    End If
                    If rs.Tables(0).Rows(0)(colname).ToString.Trim <> "" Then
                        item.SubItems.Add(rs.Tables(0).Rows(0)(colname))
                    Else
                        item.SubItems.Add("")
                    End If
                    item.SubItems.Add(rs.Tables(0).Rows(0)("IdRecipient"))
                    ListRecipient.Items.Add(item)

                Next
            End If

        Catch ex As Exception
            Write_Error(Now & " Objform;ShowListRecipient_IdRecipient() ; " & ex.Message)
        End Try
    End Sub
End Module
