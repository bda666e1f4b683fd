Imports System.IO
Imports System.Data.OleDb

Partial Public Class FormMain
    Inherits System.Windows.Forms.Form

    Private Sub FormDBFXLSCSVToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FormDBFXLSCSVToolStripMenuItem.Click
        Try
            ' A new instance each time, so its Load takes the open filer again.
            Dim frm As New FormMapping
            frm.ShowDialog()
            ' FormMapping's messages ask for the tree to be refreshed.
            FrefeshTreeviewToolStrip_Click(sender, e)
            ' Reloads the payer list only when it is the form docked first in Panel2; the Count
            ' check keeps an empty panel from raising an index error.
            If SplitFrm.Panel2.Controls.Count > 0 AndAlso SplitFrm.Panel2.Controls(0).Name = FormListPayer.Name Then
                FormListPayer.ShowListPayer()
            End If
        Catch ex As Exception
            Call ObjFrm.Write_Error(Now() & " ;" & "FormMain.FormDBFXLSCSVToolStripMenuItem_Click()" & " ; " & ex.Message)
        End Try
    End Sub

    Private Sub ExportExcelToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExportExcelToolStripMenuItem.Click
        Try
            ' Both exports select rows by ObjFrm.IDFile, so they stop here when FilerOpen returns
            ' False.
            If Not FilerOpen() Then Exit Sub
            SaveFileDialog1.Title = "Export Excel"
            SaveFileDialog1.Filter = "Excel File (*.xls)|*.xls"
            ' Cleared so the dialog does not offer the name chosen for an earlier export.
            SaveFileDialog1.FileName = ""
            If SaveFileDialog1.ShowDialog() <> Windows.Forms.DialogResult.OK Then Exit Sub
            ' Export_XLS gets two queries for the same IDFILER and reports success as a Boolean,
            ' which picks the message.
            If ObjFrm.Export_XLS(SaveFileDialog1.FileName, "select * from Filer where IDFILER = " & ObjFrm.IDFile, "select * from Recipient where IDFILER = " & ObjFrm.IDFile) Then
                MsgBox("Export Excel is successful !!!")
            Else
                MsgBox("Export Excel isn't successful !!!")
            End If
        Catch ex As Exception
            Call ObjFrm.Write_Error(Now() & " ;" & "FormMain.ExportExcelToolStripMenuItem_Click()" & " ; " & ex.Message)
        End Try
    End Sub

    Private Sub ExportCVSelToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExportCVSelToolStripMenuItem.Click
        Try
            If Not FilerOpen() Then Exit Sub
            ' One save dialog per table, Filer first. Cancelling the second dialog leaves Filer's
            ' file written and skips the success message.
            For Each table As String In New String() {"Filer", "Recipient"}
                SaveFileDialog1.Title = "Export CSV: " & table
                SaveFileDialog1.Filter = "CSV File (*.csv)|*.csv"
                SaveFileDialog1.FileName = table & ".csv"
                If SaveFileDialog1.ShowDialog() <> Windows.Forms.DialogResult.OK Then Exit Sub
                ExportCSV(SaveFileDialog1.FileName, table, ObjFrm.IDFile)
            Next
            MsgBox("Export CSV is successful !!!")
        Catch ex As Exception
            ' Any failure, including one after Filer's file was written, is logged and shown as a
            ' single failure message.
            Call ObjFrm.Write_Error(Now() & " ;" & "FormMain.ExportCVSelToolStripMenuItem_Click()" & " ; " & ex.Message)
            MsgBox("Export CSV isn't successful !!!")
        End Try
    End Sub

    ''' <summary>
    ''' Writes the filer's rows of table Filer or Recipient as the CSV import reads them: a header
    ''' row of column names, ';' between fields, without the key columns (as Export_XLS leaves
    ''' them out). A field holding ';', '"' or a line break is quoted.
    ''' </summary>
    Friend Sub ExportCSV(ByVal fileName As String, ByVal table As String, ByVal idFiler As Long)
        Dim con As OleDbConnection = ObjFrm.conn.Connect()
        Dim dt As New DataTable
        Try
            con.Open()
            Dim cmd As OleDbCommand = con.CreateCommand
            ' The table name is joined into the SQL text, while the filer key goes in as a '?'
            ' parameter; the caller here passes only Filer or Recipient.
            cmd.CommandText = "select * from " & table & " where IDFILER = ?"
            cmd.Parameters.AddWithValue("@IDFILER", idFiler)
            Dim da As New OleDbDataAdapter
            da.SelectCommand = cmd
            da.Fill(dt)
        Finally
            ' All rows are in dt before the connection closes, so the file is built without it.
            con.Close()
        End Try
        ' Skips the first column of Filer and the first two of Recipient; if Filer's columns were
        ' IDFILER, Name, City, the header would be Name;City.
        Dim startindex As Integer = If(table = "Filer", 1, 2)
        Dim lines As New List(Of String)
        Dim fields As New List(Of String)
        For k As Integer = startindex To dt.Columns.Count - 1
            ' Caption is written; unless it has been set, it equals the column name.
            fields.Add(dt.Columns(k).Caption)
        Next
        lines.Add(String.Join(";", fields))
        For Each row As DataRow In dt.Rows
            fields.Clear()
            For k As Integer = startindex To dt.Columns.Count - 1
                Dim v As String = row(k).ToString
                ' Example: the value a"b;c becomes "a""b;c", with inner quotes doubled and the
                ' whole field quoted. Values without these characters are written as they are, and
                ' DBNull gives an empty field.
                If v.IndexOfAny(New Char() {";"c, """"c, ControlChars.Cr, ControlChars.Lf}) >= 0 Then v = """" & v.Replace("""", """""") & """"
                fields.Add(v)
            Next
            lines.Add(String.Join(";", fields))
        Next
        ' Overwrites any existing file with the header and one line per row; with no rows, only
        ' the header is written.
        File.WriteAllLines(fileName, lines)
    End Sub

    Private Sub BackupToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BackupToolStripMenuItem.Click
        Try
            ' One FormRestoredBackup serves both backup and restore. Which button is visible sets
            ' the mode, and the list is filled before the dialog shows.
            FormRestoredBackup.Text = "Backup Database"
            FormRestoredBackup.bt_Backup.Visible = True
            FormRestoredBackup.bt_restore.Visible = False
            FormRestoredBackup.ShowListBackup()
            FormRestoredBackup.ShowDialog()
        Catch ex As Exception
            Call ObjFrm.Write_Error(Now() & " ;" & "FormMain.BackupToolStripMenuItem_Click()" & " ; " & ex.Message)
        End Try
    End Sub

    Private Sub RestoreClientsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RestoreClientsToolStripMenuItem.Click
        Try
            FormRestoredBackup.Text = "Restore Database"
            FormRestoredBackup.bt_restore.Visible = True
            FormRestoredBackup.bt_Backup.Visible = False
            ' Restore fills its list with output_ListRestore, not with ShowListBackup as the
            ' backup path does.
            FormRestoredBackup.output_ListRestore()
            FormRestoredBackup.ShowDialog()
        Catch ex As Exception
            Call ObjFrm.Write_Error(Now() & " ;" & "FormMain.RestoreClientsToolStripMenuItem_Click()" & " ; " & ex.Message)
        End Try
    End Sub

    Private Sub CompactAndRepairDatabaseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CompactAndRepairDatabaseToolStripMenuItem.Click
        Try
            ' The screens that hold the data file open are closed first.
            ObjFrm.W3_1096 = ""
            ObjFrm.CloseCurrentForm()
            ' The tree is reset to a single root node keyed "-1" with image 0 before CompactRepair
            ' runs.
            TreeView.Nodes.Clear()
            ObjFrm.treenode = TreeView.Nodes.Add("-1", "Welcome ! ", 0, 0)
            ObjFrm.CompactRepair()
            ' Afterwards the payer list is reloaded and shown again, because the current form was
            ' closed.
            FormListPayer.ShowListPayer()
            ObjFrm.ShowForm(FormListPayer)
        Catch ex As Exception
            Call ObjFrm.Write_Error(Now() & " ;" & "FormMain.CompactAndRepairDatabaseToolStripMenuItem_Click()" & " ; " & ex.Message)
        End Try
    End Sub

    Private Sub RollForwardFromLastYearDatabaseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RollForwardFromLastYearDatabaseToolStripMenuItem.Click
        Try
            OpenFileDialog1.Title = "Roll Forward from last year database"
            OpenFileDialog1.Filter = "Data File (*.dat)|*.dat"
            If OpenFileDialog1.ShowDialog() <> Windows.Forms.DialogResult.OK Then Exit Sub
            ' The count covers Filer and Recipient rows together.
            Dim count As Integer = RollForward(OpenFileDialog1.FileName)
            MsgBox(count & " filer and recipient record(s) are brought forward.", MsgBoxStyle.Information, "Roll Forward")
            FormListPayer.ShowListPayer()
            ObjFrm.ShowForm(FormListPayer)
        Catch ex As Exception
            Call ObjFrm.Write_Error(Now() & " ;" & "FormMain.RollForwardFromLastYearDatabaseToolStripMenuItem_Click()" & " ; " & ex.Message)
            ' Unlike most handlers here, this one also shows the error text to the user.
            MsgBox("Roll Forward isn't successful: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Copies the Filer and Recipient rows of another data file that this one lacks (by IDFILER
    ''' and IDRECIPIENT), without forms or e-file marks. Returns the number of rows copied.
    ''' </summary>
    Friend Function RollForward(ByVal lastYearFile As String) As Integer
        Dim count As Integer = 0
        ' The source is a separate connection built on the chosen file; the target is the
        ' program's usual connection.
        Dim source As OleDbConnection = New DataAccessLayer.ConnectDatabase(lastYearFile).Connect()
        Dim target As OleDbConnection = ObjFrm.conn.Connect()
        Try
            source.Open()
            target.Open()
            ' Filer rows are copied before Recipient rows.
            For Each table As String In New String() {"Filer", "Recipient"}
                Dim key As String = If(table = "Filer", "IDFILER", "IDRECIPIENT")
                Dim last As DataTable = ReadTable(source, table)
                Dim current As DataTable = ReadTable(target, table)
                Dim have As New List(Of String)
                ' Keys already in the target are collected as strings, so IDs are compared by
                ' their text.
                For Each row As DataRow In current.Rows
                    have.Add(row(key).ToString)
                Next
                Dim cols As New List(Of String), marks As New List(Of String)
                ' The insert lists the target's columns, so a column that only the source has is
                ' dropped.
                For Each col As DataColumn In current.Columns
                    cols.Add("[" & col.ColumnName & "]")
                    marks.Add("?")
                Next
                For Each row As DataRow In last.Rows
                    ' Example: if the target holds IDFILER 1 and 2 and the source holds 1, 2 and
                    ' 3, only row 3 is inserted and count grows by 1.
                    If have.Contains(row(key).ToString) Then Continue For
                    Dim cmd As OleDbCommand = target.CreateCommand
                    ' Each '?' is filled by position; the names @p0, @p1 and so on only keep the
                    ' parameters distinct.
                    cmd.CommandText = "insert into " & table & " (" & String.Join(",", cols) & ") values (" & String.Join(",", marks) & ")"
                    For Each col As DataColumn In current.Columns
                        Dim v As Object = ""
                        ' A column missing from the source, or DBNull in it, is written as an
                        ' empty string.
                        If last.Columns.Contains(col.ColumnName) AndAlso Not IsDBNull(row(col.ColumnName)) Then v = row(col.ColumnName)
                        cmd.Parameters.AddWithValue("@p" & cmd.Parameters.Count, v)
                    Next
                    ' Each row is inserted at once. Rows inserted before a failure stay in the
                    ' target, and the exception reaches the caller after both connections close.
                    cmd.ExecuteNonQuery()
                    count += 1
                Next
            Next
        Finally
            source.Close()
            target.Close()
        End Try
        Return count
    End Function

    ''' <summary>
    ''' Reads every row of the table over the connection given; RollForward calls it on connections
    ''' it has already opened.
    ''' </summary>
    Private Function ReadTable(ByVal con As OleDbConnection, ByVal table As String) As DataTable
        Dim dt As New DataTable
        Dim cmd As OleDbCommand = con.CreateCommand
        cmd.CommandText = "select * from " & table
        Dim da As New OleDbDataAdapter
        da.SelectCommand = cmd
        da.Fill(dt)
        Return dt
    End Function

End Class
