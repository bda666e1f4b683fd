' Lets the user pick a filer and one or more efile names recorded on its forms, then blanks the
' efile column on those forms. LoadListEmployer fills ListPayer from ObjFrm.dtEmployer after
' calling ObjFrm.open_allfiler, but only when ObjFrm.showCancel is "W2" or "1099s". MouseDown
' stores the row under the cursor in ObjFrm.indexcheck, and SelectedIndexChanged sets
' ObjFrm.selectindexchange. The Click handler reads both to check that row, keep its filer id and
' list that filer's distinct efile names. The clear button runs one update per checked name
' against that kept id, then refreshes the tree view and reloads the lists.
Imports System.Data.OleDb
Public Class FormClearEfileStatus
    ''' <summary>
    ''' txtidfiler is set only by ListPayer_Click and reused by btClearEfile_Click, so updates
    ''' target the filer last clicked.
    ''' </summary>
    Dim txtidfiler, itemcheck As Integer
    ''' <summary>
    ''' Form-level connection used only by the clear handler; the list loaders open their own local
    ''' connections.
    ''' </summary>
    Dim con As New OleDbConnection
    '---loadlistEmployer---
    Sub LoadListEmployer()
        Try
            ListW2.Items.Clear()
            Label19.Text = "Click on Employer Box to view its Efile file for" & " " & ObjFrm.showCancel

            ListPayer.Items.Clear()
            Dim con As New OleDbConnection
            Dim cmd As New OleDbCommand
            Dim da As New OleDbDataAdapter
            Dim ds As New DataSet
            Dim dt As New DataTable
            con = ObjFrm.conn.Connect
            Try
                ' An error from Open is ignored; if the connection is unusable, Fill throws and
                ' the outer Catch drops it silently, leaving the filer list empty.
                con.Open()
            Catch ex As Exception

            End Try

            cmd = con.CreateCommand
            cmd.CommandText = "select * from" & " " & ObjFrm.showCancel
            da.SelectCommand = cmd
            da.Fill(ds)
            ' Any other showCancel value leaves ListPayer empty.
            Select Case ObjFrm.showCancel
                Case "W2", "1099s"
                    Call ObjFrm.open_allfiler()
                    Dim i As Integer
                    For i = 0 To ObjFrm.dtEmployer.Rows.Count - 1
                        Dim itemx As New ListViewItem()
                        itemx.Text = ObjFrm.dtEmployer.Rows(i)("FilerName")
                        ' The IDFILER value sits in the second column so ListPayer_Click can read
                        ' it back through SubItems(1).
                        itemx.SubItems.Add(ObjFrm.dtEmployer.Rows(i)("IDFILER"))
                        ListPayer.Items.Add(itemx)
                    Next
            End Select
        Catch ex As Exception
        End Try
    End Sub
    '--ListPayer_Click--
    Private Sub ListPayer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListPayer.Click
        Try
            '-uncheck all
            For i As Integer = 0 To ListPayer.Items.Count - 1
                ' Clearing every check first keeps at most one filer checked.
                ListPayer.Items(i).Checked = False
            Next
            '-check index 
            If ObjFrm.selectindexchange = True Then
                ' A click that does not change the selection leaves every row unchecked, so the
                ' clear button then asks for a filer again.
                ListPayer.Items(ObjFrm.indexcheck).Checked = True
                ListPayer.Update()
            End If
            ' Reset so the next click checks a row only if the selection changes again.
            ObjFrm.selectindexchange = False
            ' For example, a mouse-down on the third row sets indexcheck to 2, and this reads that
            ' row's IDFILER into the Integer field.
            txtidfiler = ListPayer.Items(ObjFrm.indexcheck).SubItems(1).Text

            ListW2.Items.Clear()
            Dim con As New OleDbConnection
            Dim cmd As New OleDbCommand
            Dim da As New OleDbDataAdapter
            Dim ds As New DataSet
            Dim dt As New DataTable
            con = ObjFrm.conn.Connect
            Try
                con.Open()
            Catch ex As Exception

            End Try

            Select Case ObjFrm.showCancel
                Case "W2"
                    ' W2 lists only codeform 'W2', while 1099s takes every other codeform; rows
                    ' with an empty efile are left out.
                    ObjFrm.s = "select distinct(EFILE)from re_forms where idFiler = " & txtidfiler & " and efile <> '' and codeform = 'W2'"
                Case "1099s"
                    ObjFrm.s = "select distinct(EFILE) from re_forms where idFiler =" & txtidfiler & " and efile <>'' and codeform <> 'W2'"
            End Select

            cmd = con.CreateCommand
            cmd.CommandText = ObjFrm.s
            da.SelectCommand = cmd
            da.Fill(ds)
            Dim j As Integer
            For j = 0 To ds.Tables(0).Rows.Count - 1
                Dim itemX As New ListViewItem()
                itemX.Text = ds.Tables(0).Rows(j)("EFILE")
                ListW2.Items.Add(itemX)
            Next
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    '-- ListPayer_MouseDown---
    Private Sub ListPayer_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ListPayer.MouseDown
        Dim listPoint As New Point(e.X, e.Y)
        Dim item = ListPayer.GetItemAt(e.X, e.Y)
        ' GetItemAt returns Nothing over empty space, so indexcheck keeps the previously pressed
        ' row.
        If item Is Nothing Then
        Else
            Try
                ObjFrm.indexcheck = item.Index
            Catch ex As Exception

            End Try
        End If

    End Sub
    '--ListPayer_SelectedIndexChanged-
    Private Sub ListPayer_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListPayer.SelectedIndexChanged
        ' Read and reset by ListPayer_Click, which runs after this on a mouse click.
        ObjFrm.selectindexchange = True
    End Sub

    '----btClearEfile_Click----
    Private Sub btClearEfile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btClearEfile.Click
        '--ValidControl--
        If ListPayer.CheckedItems.Count <= 0 Then
            ' Both a checked filer and at least one checked efile name are required before any
            ' update runs.
            MsgBox("Please choose a Filer on List")
            ListPayer.Focus()
            Return
        End If
        If ListW2.CheckedItems.Count <= 0 Then
            MsgBox("Please choose a efile name on List")
            ListW2.Focus()
            Return
        End If
        '-----
        con = ObjFrm.conn.Connect
        Try
            con.Open()
        Catch ex As Exception

        End Try

        Try
            '---ClearEfile---
            Select Case ObjFrm.showCancel
                Case "W2"
                    For i As Integer = 0 To ListW2.CheckedItems.Count - 1
                        If ListW2.CheckedItems(i).Checked Then
                            ' The efile name goes in as a positional ? parameter, so the "@efile"
                            ' name has no effect; every matching W2 row for the filer is blanked.
                            ObjFrm.s = "update re_forms set efile = '' where efile = ? and codeform = 'W2' and idfiler = " & _
                                               txtidfiler
                            Dim cmd As New OleDbCommand
                            cmd = con.CreateCommand
                            cmd.CommandText = ObjFrm.s
                            cmd.Parameters.AddWithValue("@efile", ListW2.CheckedItems(i).Text)
                            cmd.ExecuteNonQuery()
                        End If
                    Next
                Case "1099s"
                    For j As Integer = 0 To ListW2.CheckedItems.Count - 1
                        If ListW2.CheckedItems(j).Checked Then
                            ' Same update as the W2 branch but for all non-W2 codeforms, matching
                            ' the 1099s listing query.
                            ObjFrm.s = "update re_forms set efile = '' where efile = ? and codeform <> 'W2' and idfiler = " & _
                                               txtidfiler
                            Dim cmd As New OleDbCommand
                            cmd = con.CreateCommand
                            cmd.CommandText = ObjFrm.s
                            cmd.Parameters.AddWithValue("@efile", ListW2.CheckedItems(j).Text)
                            cmd.ExecuteNonQuery()

                        End If
                    Next
            End Select
            If con.State = ConnectionState.Open Then
                con.Close()

            End If
            '--Update TreeView---
            If ObjFrm.IDFile = txtidfiler Then
                ObjFrm.ShowTreeView()
            End If
            ObjFrm.colorchoose = Color.AliceBlue
            FormMain.lblForm.Text = "Filer: " & " " & ObjFrm.treenode.Text
            ' Reloading clears ListW2 and rebuilds ListPayer, so all checks are dropped after a
            ' clear.
            LoadListEmployer()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    '---Cancel----
    Private Sub Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel.Click
        ' Closing is left to ObjFrm rather than done by this form.
        ObjFrm.CloseCurrentForm()
    End Sub

End Class
