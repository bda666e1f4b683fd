Imports System
Imports System.IO
Imports Microsoft.VisualBasic
Imports System.Data
Imports System.Data.SqlTypes
Imports System.Data.SqlClient
Imports System.Data.OleDb
Imports System.Windows.Forms
Imports System.Data.OleDb.OleDbConnection
''' <summary>
''' Maps the columns of an Excel worksheet or a semicolon-delimited CSV file onto the Filer or
''' Recipient table and imports the data rows. ListView1 holds the source field names. ListView2
''' holds one row per target table column: the row's text receives a source field name, and its
''' check mark selects it for import. The mode flag ObjFrm.ImFromFile ("Ex", "CSV" or "DBF") decides
''' which branch each loader and importer takes.
''' </summary>
Public Class FormMapping
    Dim openex As Boolean
    Dim foxname, foxpath As String
    Dim textname, textpath As String
    ''' <summary>
    ''' Created with the form, so the closing handler has an instance to quit even if no workbook
    ''' was opened. Out_Combo1 releases it and starts a fresh instance for each workbook that is
    ''' picked.
    ''' </summary>
    Dim excel_app As Microsoft.Office.Interop.Excel.Application = New Microsoft.Office.Interop.Excel.ApplicationClass
    ''' <summary>
    ''' Late-bound, so Cells, UsedRange and NAME are resolved at run time. Out_List1 points it at
    ''' the worksheet chosen in ComboBox1, and both Excel importers read headers from its row 1 and
    ''' data from row 2 onward.
    ''' </summary>
    Public excel_sheet As Object = New Object
    ''' <summary>
    ''' Row and column counts of the chosen sheet's used range, set by Out_List1; max_row also
    ''' becomes the progress bar maximum.
    ''' </summary>
    Public max_row, max_col As Integer
    Public idcheckfiler As Integer
    Dim sort_col() As Integer
    ''' <summary>
    ''' Reopened by Open_txt_csv each time a CSV file is read, since the folder is part of its
    ''' connection string.
    ''' </summary>
    Dim CSVConnection As New OleDb.OleDbConnection
    Dim con As New OleDb.OleDbConnection
    ''' <summary>
    ''' Filer key written into IDFILER of every imported row and used to limit recipient duplicate
    ''' checks. It starts as the filer open in ObjFrm and is replaced by a new id when a filer is
    ''' imported.
    ''' </summary>
    Dim idFiler As Integer
    ''' <summary>
    ''' Recipient key written into IDRECIPIENT, taken from ObjFrm.new_idform before each recipient
    ''' row is added.
    ''' </summary>
    Dim idrecip As Integer
    ''' <summary>
    ''' Empties both mapping lists and the sheet list, so fields from a previously chosen file or
    ''' file type do not linger after the source type changes.
    ''' </summary>
    Private Sub FormLoad()
        ListView1.Items.Clear()
        ListView2.Items.Clear()
        ComboBox1.Items.Clear()
    End Sub
    ''' <summary>
    ''' Quit is wrapped because the instance may already have been released by Out_Combo1 or the
    ''' import handler; a failure here must not stop the form from closing.
    ''' </summary>
    Private Sub FormMapping_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try
            excel_app.Quit()
        Catch ex As Exception
        End Try
    End Sub
    Private Sub FormMapping_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Excel mode is the default, and its pattern also lists CSV files, which are then
            ' opened as workbooks like any other file.
            Me.rd_excelfile.Checked = True
            Me.FileListBox.Pattern = "*.xls;*.csv"
            ObjFrm.ImFromFile = "Ex"
            ' Recipients are imported into the open filer.
            idFiler = ObjFrm.IDFile
            FormLoad()
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Selecting a drive moves the folder list, whose own change handler then moves the file list,
    ''' so the three controls stay in step.
    ''' </summary>
    Private Sub Drives_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Drives.SelectedIndexChanged
        Try
            DirDrive.Path = Drives.Drive
        Catch ex As Exception
        End Try
    End Sub
    Private Sub DirDrive_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DirDrive.SelectedIndexChanged
        Try
            FileListBox.Path = DirDrive.Path
        Catch ex As Exception
        End Try
    End Sub
    Private Sub rd_excelfile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rd_excelfile.Click
        Try
            FileListBox.Pattern = "*.xls;*.csv"
            ObjFrm.ImFromFile = "Ex"
            FormLoad()
        Catch ex As Exception
        End Try
    End Sub
    Private Sub rd_CSVfile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rd_CSVfile.Click
        Try
            FileListBox.Pattern = "*.csv"
            ObjFrm.ImFromFile = "CSV"
            FormLoad()
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Sets the mode flag to "DBF"; in that mode Out_Combo1 only splits the chosen path into
    ''' foxname and foxpath and lists the file name.
    ''' </summary>
    Private Sub rd_DBFFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            FileListBox.Pattern = "*.dbf"
            ObjFrm.ImFromFile = "DBF"
            FormLoad()
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Picking a file resets both sides of the mapping. The target list is rebuilt for the table in
    ''' ComboBox2, and Out_Combo1 loads the sheets or file name, whose selection then fills
    ''' ListView1.
    ''' </summary>
    Private Sub FileListBox_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles FileListBox.Click
        Try
            ComboBox1.Text = ""
            ComboBox1.Items.Clear()
            ListView1.Items.Clear()
            ListView2.Items.Clear()
            ComboBox2.SelectedIndex = 0
            ' Refills the list just cleared when the index was 0 already.
            Combo2_Click()
            Out_Combo1()
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Loads the list of source tables for the chosen file. Selecting entry 0 in ComboBox1 raises
    ''' its SelectedIndexChanged handler, which runs Out_List1 to read the field names.
    ''' </summary>
    Private Sub Out_Combo1()
        If ObjFrm.ImFromFile = "Ex" Then
            Try
                ' Any earlier workbook instance is quit and released before a new one is created,
                ' so each chosen file gets its own application object. If Quit throws, the catch
                ' still releases the COM reference.
                excel_app.Quit()
                System.Runtime.InteropServices.Marshal.ReleaseComObject(excel_app)
            Catch ex As Exception
                If System.Runtime.InteropServices.Marshal.IsComObject(excel_app) Then System.Runtime.InteropServices.Marshal.ReleaseComObject(excel_app)
            End Try
            excel_app = CreateObject("Excel.Application")
            excel_app.Workbooks.Open(DirDrive.Path & "\" & FileListBox.FileName)
            ComboBox1.Items.Clear()
            ' Worksheets whose name contains "Sheet", such as an untouched "Sheet1", are left out.
            ' If every sheet is left out, the SelectedIndex assignment below throws,
            ' FileListBox_Click's handler swallows it, and the list stays empty.
            For Each wks In excel_app.Worksheets
                If Not wks.NAME.ToString.Contains("Sheet") Then
                    ComboBox1.Items.Add(wks.NAME)
                End If
            Next
            ComboBox1.SelectedIndex = 0
            openex = True
        ElseIf ObjFrm.ImFromFile = "DBF" Then
            ' The full path is rebuilt and split at its last backslash; for folder C:\data and
            ' file a.dbf this yields foxname "a.dbf" and foxpath "C:\data".
            foxname = Mid(DirDrive.Path & "\" & FileListBox.FileName, InStrRev(DirDrive.Path & "\" & FileListBox.FileName, "\") + 1)
            foxpath = Microsoft.VisualBasic.Left(DirDrive.Path & "\" & FileListBox.FileName, InStrRev(DirDrive.Path & "\" & FileListBox.FileName, "\") - 1)
            ComboBox1.Items.Clear()
            ComboBox1.Items.Add(foxname)
        ElseIf ObjFrm.ImFromFile = "CSV" Then
            ' The Jet text driver treats the folder as the database and each file in it as a
            ' table. The folder and the file name are therefore kept apart for Open_txt_csv and
            ' for the SELECT in Out_List1.
            textname = FileListBox.FileName
            textpath = DirDrive.Path
            ComboBox1.Items.Clear()
            ComboBox1.Items.Add(textname)
            ComboBox1.SelectedIndex = 0
        End If
    End Sub
    ''' <summary>
    ''' Rebuilds ListView2 from the column captions of the table named in ComboBox2. Each row's
    ''' subitem holds a target column name, and its text stays blank until a source field is dropped
    ''' on it or select-all fills it.
    ''' </summary>
    Private Sub Combo2_Click()
        Try
            ListView2.Items.Clear()
            ListView2.Columns.Clear()
            Dim lvt1 As New ListViewItem
            ListView2.Columns.Add("columnone", "From FieldsName ", 240)
            ListView2.Columns.Add("columntwo", "To FieldsName", 240)

            ' The SELECT is handed to ObjFrm.FillData together with ObjFrm.ds, and only the first
            ' table's columns are read back. If ComboBox2 holds any other text, the previous query
            ' text is reused.
            If Trim(ComboBox2.Text) = "Filer" Then
                ObjFrm.s = "select * from Filer"
            ElseIf Trim(ComboBox2.Text) = "Recipient" Then
                ObjFrm.s = "select * from Recipient"
            End If
            ObjFrm.FillData(ObjFrm.ds, ObjFrm.s)
            ' Leading columns are not offered for mapping: one for Filer and two for Recipient. A
            ' 10-column Recipient table therefore gives eight rows, for column indexes 2 to 9.
            Dim i As Integer = 0
            If (ComboBox2.Text.Trim = "Filer") Then
                i = 1
            ElseIf (ComboBox2.Text.Trim = "Recipient") Then
                i = 2
            End If
            For index As Integer = i To ObjFrm.ds.Tables(0).Columns.Count - 1
                lvt1 = New ListViewItem
                lvt1.Text = ""
                lvt1.SubItems.Add(ObjFrm.ds.Tables(0).Columns(index).Caption)
                ListView2.Items.Add(lvt1)
            Next
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Opens a Jet OLE DB connection over the folder given in textpath, reading files as
    ''' semicolon-delimited text whose first line holds the headers. Errors are swallowed, so a
    ''' failed open only shows up when Out_List1 queries the connection.
    ''' </summary>
    Public Sub Open_txt_csv(ByVal textpath As String)
        Try
            ' The connection string can't be changed while the connection is open, so an open
            ' connection is closed first.
            If CSVConnection.State = ConnectionState.Open Then CSVConnection.Close()
            CSVConnection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & textpath & ";Extended Properties='text;FMT=Delimited(;);HDR=YES'"
            CSVConnection.Open()
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Fills ListView1 with the field names of the chosen source. For Excel these are the row-1
    ''' cells of each used column. For CSV the whole file is loaded into ObjFrm.dt, whose captions
    ''' become the names and whose rows FilerCSV and RecipientCSV later read, so those importers
    ''' depend on this having run for the current file.
    ''' </summary>
    Private Sub Out_List1()
        Try
            ListView1.Items.Clear()
            ListView1.Columns.Clear()
            If ObjFrm.ImFromFile = "Ex" Then
                For Each wks In excel_app.Worksheets
                    ' The sheet is matched by trimmed name against the ComboBox1 text.
                    If Trim((wks.NAME)) = Trim(ComboBox1.Text) Then
                        ' For application version 8 or later the matched worksheet itself is used;
                        ' otherwise the application object stands in for it.
                        If Val(excel_app.Application.Version) >= 8 Then
                            excel_sheet = wks
                        Else
                            excel_sheet = excel_app
                        End If
                        ' Headers are read from row 1, columns 1 to max_col. A used range of 5
                        ' rows by 4 columns therefore gives four field names and four data rows,
                        ' rows 2 to 5.
                        max_row = excel_sheet.UsedRange.Rows.Count
                        max_col = excel_sheet.UsedRange.Columns.Count
                        Dim StrSheet As String = excel_sheet.NAME
                        ListView1.Columns.Add("Field names", 300)
                        Dim lvt1 As ListViewItem
                        For i = 1 To max_col
                            lvt1 = New ListViewItem
                            lvt1.Text = Trim(excel_sheet.Cells(1, i).Value)
                            ListView1.Items.Add(lvt1)
                        Next
                    End If
                Next
            ElseIf ObjFrm.ImFromFile = "CSV" Then
                Open_txt_csv(textpath)
                Dim csv As New OleDbDataAdapter
                ObjFrm.dt = New DataTable
                If ObjFrm.dt.Columns.Count > 0 Then ObjFrm.dt.Columns.Clear()
                Dim objCommand As OleDbCommand = CSVConnection.CreateCommand()
                ' The file name, for example "data.csv", is the table name the text driver
                ' expects.
                objCommand.CommandText = "Select * FROM " & textname
                csv.SelectCommand = objCommand
                csv.Fill(ObjFrm.dt)
                ListView1.Columns.Add("Field names", 300)
                Dim lvt1 As ListViewItem
                For i = 0 To ObjFrm.dt.Columns.Count - 1
                    lvt1 = New ListViewItem
                    lvt1.Text = Trim(ObjFrm.dt.Columns(i).Caption)
                    ListView1.Items.Add(lvt1)
                Next
            End If
        Catch ex As Exception
            ' Closing here leaves the shared connection ready to be reopened for the next file.
            CSVConnection.Close()
        End Try
    End Sub
    Private Sub ComboBox1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox1.Click
        ObjFrm.dropdownCombo(ComboBox1)
    End Sub
    ''' <summary>
    ''' Skips the rebuild when the list is empty, as happens while it is being cleared before new
    ''' entries are added.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        If ComboBox1.Items.Count > 0 Then
            Out_List1()
        End If
    End Sub
    ''' <summary>
    ''' Undoes every mapping. Target rows lose their source name and check mark, and source items
    ''' lose the bold font that select-all gives them.
    ''' </summary>
    Private Sub bt_clearallfield_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt_clearallfield.Click
        For i As Integer = 0 To ListView2.Items.Count - 1
            ListView2.Items(i).Text = ""
            ListView2.Items(i).Checked = False
        Next
        For i As Integer = 0 To ListView1.Items.Count - 1
            ListView1.Items(i).Checked = False
            ListView1.Items(i).Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Next
    End Sub
    ''' <summary>
    ''' Either list can start a drag; the dragged ListViewItem itself is the payload read back in
    ''' ListViewDragDrop.
    ''' </summary>
    Private Sub ListViewItemDrag(ByVal sender As Object, ByVal e As ItemDragEventArgs) Handles ListView2.ItemDrag, ListView1.ItemDrag
        Me.DoDragDrop(e.Item, System.Windows.Forms.DragDropEffects.Move)
    End Sub

    Private Sub ListViewDragEnter(ByVal sender As Object, ByVal e As DragEventArgs) Handles ListView1.DragEnter, ListView2.DragEnter
        e.Effect = System.Windows.Forms.DragDropEffects.Move
    End Sub

    ''' <summary>
    ''' Drop handler shared by both lists. The screen point is converted to client coordinates of
    ''' the list that received the drop, and the item under that point takes the dragged item's text
    ''' and is checked. Dropping a source field on a ListView2 row therefore maps it to that row's
    ''' target column. A drop on empty space finds no item, the null reference throws, and the catch
    ''' ignores the drop.
    ''' </summary>
    Private Sub ListViewDragDrop(ByVal sender As Object, ByVal e As DragEventArgs) Handles ListView1.DragDrop, ListView2.DragDrop
        Try
            Dim lvc As System.Windows.Forms.ListView = CType(sender, System.Windows.Forms.ListView)
            Dim x As Integer = lvc.PointToClient(New System.Drawing.Point(e.X, e.Y)).X
            Dim y As Integer = CType(sender, ListView).PointToClient(New System.Drawing.Point(e.X, e.Y)).Y
            If (e.Data.GetDataPresent("System.Windows.Forms.ListViewItem", False)) Then
                Dim lvi As ListViewItem = CType(e.Data.GetData("System.Windows.Forms.ListViewItem"), ListViewItem)
                Dim lvToItem As ListViewItem = CType(sender, ListView).GetItemAt(x, y)
                lvc.Items(lvToItem.Index).Checked = True
                lvc.Items(lvToItem.Index).Text = lvi.Text
            End If
        Catch ex As Exception
        End Try
    End Sub
    Private Sub ComboBox2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox2.Click
        ObjFrm.dropdownCombo(ComboBox2)
    End Sub
    ''' <summary>
    ''' Guard against rebuilding while the list has no entries.
    ''' </summary>
    Private Sub ComboBox2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox2.SelectedIndexChanged
        If ComboBox2.Items.Count > 0 Then
            Combo2_Click()
        End If
    End Sub
    ''' <summary>
    ''' Maps source fields to target rows by position, up to the length of the shorter list. With 5
    ''' source fields and 8 target rows, rows 0 to 4 receive fields 0 to 4 and are checked, while
    ''' rows 5 to 7 are untouched. Every source item is checked and bolded regardless.
    ''' </summary>
    Private Sub bt_selectallfield_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt_selectallfield.Click
        Dim recordCount As Integer
        If ListView2.Items.Count > ListView1.Items.Count Then
            recordCount = ListView1.Items.Count
        Else
            recordCount = ListView2.Items.Count
        End If
        For i As Integer = 0 To recordCount - 1
            ListView2.Items(i).Text = ListView1.Items(i).Text
            ListView2.Items(i).Checked = True
        Next
        For i As Integer = 0 To ListView1.Items.Count - 1
            ListView1.Items(i).Checked = True
            ListView1.Items(i).Font = New System.Drawing.Font(ListView1.Font.Name, ListView1.Font.Size, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Next
    End Sub
    ''' <summary>
    ''' Returns True as soon as one target row is checked, the same condition bt_import tests
    ''' through CheckedItems.
    ''' </summary>
    Public Function check() As Boolean
        For i As Integer = 0 To ListView2.Items.Count - 1
            If (ListView2.Items(i).Checked = True) Then Return True
        Next
        Return False
    End Function
    ''' <summary>
    ''' Dispatches on the file mode and on ComboBox2. "Filer" goes to the filer importer, which
    ''' reports its own result. Any other table text goes to the recipient importer, whose Boolean
    ''' result selects the message shown here.
    ''' </summary>
    Private Sub bt_import_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt_import.Click
        Try
            If ListView2.CheckedItems.Count = 0 Then
                MsgBox("Please check column you want to import data.")
                Exit Sub
            End If
            If ObjFrm.ImFromFile = "Ex" Then
                If (ComboBox2.Text.Trim = "Filer") Then
                    FilerXSL()
                ElseIf RecipientXSL() = True Then
                    MsgBox("Recipient(s) import is successful. Please refresh the treeview " & vbCrLf & " and open the Recipient you just imported to view the data!")
                    ProgressBarImEx.Visible = False
                    ' After a successful Excel recipient import the workbook instance is quit and
                    ' released; the next file pick creates a new one.
                    Try
                        excel_app.Quit()
                        System.Runtime.InteropServices.Marshal.ReleaseComObject(excel_app)
                    Catch ex As Exception
                        If System.Runtime.InteropServices.Marshal.IsComObject(excel_app) Then System.Runtime.InteropServices.Marshal.ReleaseComObject(excel_app)
                    End Try
                Else
                    MsgBox("Recipient(s) import isn't successful")
                    ProgressBarImEx.Visible = False
                    Exit Sub
                End If
            ElseIf ObjFrm.ImFromFile = "CSV" Then
                If (ComboBox2.Text.Trim = "Filer") Then
                    FilerCSV()
                ElseIf (RecipientCSV() = True) Then
                    MsgBox("Recipient(s) import is successful. Please refresh the treeview " & vbCrLf & " and open the Recipient you just imported to view the data!")
                    ProgressBarImEx.Visible = False
                Else
                    MsgBox("Recipient(s) import isn't successful")
                    ProgressBarImEx.Visible = False
                End If
            End If
        Catch ex As Exception
            ' Any unexpected error hides the progress bar and quits the workbook instance.
            ProgressBarImEx.Visible = False
            excel_app.Quit()
            Exit Sub
        End Try
    End Sub
    ''' <summary>
    ''' Imports one filer from the Excel sheet. It maps each checked target row to a sheet column
    ''' and builds a lookup on the filer identifier from the first data row. It then adds a new
    ''' filer or, on confirmation, deletes the existing one first; declining opens the existing
    ''' filer instead.
    ''' </summary>
    Public Sub FilerXSL()
        Dim cmd As OleDbCommand
        Dim dt As DataTable
        Dim idrow As Object = 0
        Dim sortcol(), sort_col() As Integer
        Dim count_temp, max_addcol As Integer
        Try
            ' Arrays are dimensioned with upper bound max_addcol, giving one slot more than there
            ' are target rows; for 8 rows the indexes run 0 to 8 and ImportXSL_Filer reads 0 to 7.
            max_addcol = ListView2.Items.Count
            dt = New DataTable
            ReDim sortcol(max_addcol)
            ReDim sort_col(max_addcol)
            ' For each checked target row, the row-1 sheet header that equals the row's source
            ' field name gives its column number; unchecked rows keep 0.
            For chuan As Integer = 0 To max_addcol - 1
                count_temp = 1
                Do
                    If (ListView2.Items(chuan).Checked = True) Then
                        If ListView2.Items(chuan).Text = excel_sheet.Cells(1, count_temp).Value Then
                            sortcol(chuan) = count_temp
                            Exit Do
                        End If
                    End If
                    count_temp += 1
                Loop While count_temp <> max_col + 1
            Next
            ObjFrm.s = "select * from " & ComboBox2.Text.Trim & " where "
            Dim str As String = ""

            ' The key comes from the column mapped to target row 1: its row-2 value, or the value
            ' of the column to its right when that cell is blank. If that header sits in column 3
            ' and C2 is empty, D2 and D1 are used. The bracketed header text becomes the filter's
            ' column name, so it has to equal a Filer column name; quotes in the value are
            ' doubled.
            If ListView2.Items(1).Checked = True Then
                For count_temp = 1 To max_col
                    If Trim(excel_sheet.Cells(1, count_temp).Value) = Trim(ListView2.Items(1).Text) Then
                        If Trim(excel_sheet.Cells(2, count_temp).Value).Equals("") Then
                            idrow = Trim(excel_sheet.Cells(2, count_temp + 1).Value)
                            str = Trim(excel_sheet.Cells(1, count_temp + 1).Value)
                            ObjFrm.s = ObjFrm.s & QuoteColumnName(str) & " = '" & Replace(idrow, "'", "''") & "'"
                            Exit For
                        Else
                            idrow = Trim(excel_sheet.Cells(2, count_temp).Value)
                            str = Trim(excel_sheet.Cells(1, count_temp).Value)
                            ObjFrm.s = ObjFrm.s & QuoteColumnName(str) & " = '" & Replace(idrow, "'", "''") & "'"
                            Exit For
                        End If
                    End If
                Next count_temp
            End If
            If (idrow = "") Then
                MsgBox("EIN of Filer is empty! Data cannot be imported.")
                Exit Sub
            End If

            ' ObjFrm.dt receives the matching filers, and the command builder is tied to
            ' ObjFrm.da. The later Update therefore writes through the same adapter that filled
            ' the table.
            ObjFrm.dt = New DataTable
            con = ObjFrm.conn.Connect()
            con.Open()
            ObjFrm.da = New OleDbDataAdapter
            cmd = con.CreateCommand
            cmd.CommandText = ObjFrm.s
            ObjFrm.da.SelectCommand = cmd
            ObjFrm.da.Fill(ObjFrm.dt)
            con.Close()
            Dim obd As OleDbCommandBuilder = New OleDbCommandBuilder(ObjFrm.da)
            ' The form's currency manager over ObjFrm.dt is kept in ObjFrm.List; AddNew creates
            ' the row that ImportXSL_Filer edits through List.Current.
            ObjFrm.List = Me.BindingContext(ObjFrm.dt)
            If ObjFrm.dt.Rows.Count <= 0 Then
                ObjFrm.List.AddNew()
                idFiler = ObjFrm.new_idform()
                If (ImportXSL_Filer(ObjFrm.dt, sortcol, obd) = True) Then
                    MsgBox("Filer import is successful !!!")
                    ObjFrm.IDFile = idFiler
                    ObjFrm.ShowTreeView()
                Else
                    MsgBox("Filer import isn't successful !!!")
                End If
            Else
                ' A match means the filer already exists. Yes deletes it through
                ' ObjFrm.DeleteFiler and imports under a new id; No makes the existing filer the
                ' open one.
                Dim traloi As Object = MsgBox("EIN of Filer is existed. Do you want to OVERWIRTE ?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Message!!!")
                If (traloi = MsgBoxResult.Yes) Then
                    ObjFrm.DeleteFiler(ObjFrm.dt.Rows(0).Item("IDFILER").ToString)
                    ObjFrm.List.AddNew()
                    idFiler = ObjFrm.new_idform()
                    If (ImportXSL_Filer(ObjFrm.dt, sortcol, obd) = True) Then
                        MsgBox("Filer import is successful !!!")
                        ObjFrm.IDFile = idFiler
                        ObjFrm.ShowTreeView()
                    Else
                        MsgBox("Filer import isn't successful !!!")
                    End If
                Else
                    ObjFrm.IDFile = ObjFrm.dt.Rows(0).Item("IDFILER").ToString
                    ObjFrm.ShowTreeView()
                    Exit Sub
                End If
            End If
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Writes sheet data into the row current in ObjFrm.List for each data row from 2 to max_row.
    ''' Each target column, named by ListView2's subitem, takes the trimmed cell from the sheet
    ''' column in excel_col, and empty cells become an empty string. Each pass commits the edit and
    ''' sends the table's changes through ObjFrm.da, so earlier passes stay saved if a later one
    ''' fails and the function returns False.
    ''' </summary>
    Function ImportXSL_Filer(ByVal dt As DataTable, ByVal excel_col() As Integer, ByVal oledbCB As OleDbCommandBuilder) As Boolean
        Try
            Dim col_name
            Dim col_value As String
            Dim str_temp As String
            Dim j As Integer
            For i As Integer = 2 To max_row
                Dim rowView As Object = ObjFrm.List.Current
                rowView.Row("IDFILER") = idFiler
                For j = LBound(excel_col) To UBound(excel_col) - 1
                    col_name = ListView2.Items(j).SubItems(1).Text
                    col_name = ListView2.Items(j).SubItems(1).Text
                    col_value = excel_sheet.Cells(1, excel_col(j)).Value
                    If excel_sheet.Cells(i, excel_col(j)).Value Is Nothing Then
                        str_temp = ""
                    Else
                        str_temp = Trim(excel_sheet.Cells(i, excel_col(j)).Value)
                    End If
                    ' Identifier columns are left-padded with zeros to nine characters by
                    ' AddFields, so "1234567" is stored as "001234567".
                    Select Case col_name
                        Case "FilerSocialSecurityNumber"
                            rowView.Row(col_name) = AddFields(9, str_temp)
                        Case "FilerIdentificationNumber"
                            rowView.Row(col_name) = AddFields(9, str_temp)
                        Case Else
                            rowView.Row(col_name) = str_temp
                    End Select

                Next
                ObjFrm.List.EndCurrentEdit()
                oledbCB.GetUpdateCommand()
                ObjFrm.da.Update(dt)
                dt.AcceptChanges()
                rowView = Nothing
            Next
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Shows the progress bar with its maximum at max_row; DoEvents lets it paint before the long
    ''' loop starts. Incrementing past the maximum throws, and the callers catch that and raise the
    ''' maximum by 5.
    ''' </summary>
    Sub Init_Progressbar()
        ProgressBarImEx.Size = New System.Drawing.Point(400, 20)
        ProgressBarImEx.Location = New System.Drawing.Point(300, 230)
        ProgressBarImEx.Value = 0
        ProgressBarImEx.Maximum = max_row
        ProgressBarImEx.Visible = True
        Application.DoEvents()
    End Sub
    ''' <summary>
    ''' Imports every sheet data row as a recipient of the open filer, one row at a time. Each row
    ''' is looked up by identifier within idFiler, then added when new or replaced after
    ''' confirmation. An empty or wrongly sized identifier, or a declined overwrite, leaves through
    ''' Exit Function, which returns False; rows already handled stay imported.
    ''' </summary>
    Function RecipientXSL() As Boolean
        Try
            Dim cmd As OleDbCommand
            Dim dt As DataTable
            Dim max_addcol As Integer
            Dim str As String = ""
            Dim sortcol(), idrow() As Integer
            max_addcol = ListView2.Items.Count
            dt = New DataTable
            ReDim sortcol(max_addcol)
            ReDim idrow(max_addcol)
            Call Init_Progressbar()
            For row As Integer = 2 To max_row
                Try
                    ProgressBarImEx.Value += 1
                Catch ex As Exception
                    ProgressBarImEx.Maximum += 5
                End Try
                ' Same header matching as FilerXSL, redone for every data row.
                For chuan As Integer = 0 To max_addcol - 1
                    Dim count_temp As Integer = 1
                    Do
                        If (ListView2.Items(chuan).Checked = True) Then
                            If ListView2.Items(chuan).Text = excel_sheet.Cells(1, count_temp).Value Then
                                sortcol(chuan) = count_temp
                                Exit Do
                            End If
                        End If
                        count_temp += 1
                    Loop While Not (count_temp = max_col + 1)
                Next
                ObjFrm.s = "select * from " & ComboBox2.Text.Trim & " where "
                Dim strFD As String = ""
                ' When target row 2 is checked, the current sheet row is read in the column whose
                ' header equals row 0's source name. If that cell is blank, the value to its right
                ' is used with target row 1's column name in the filter; otherwise row 0's column
                ' name is used. Unlike FilerXSL, the filter uses database column names from the
                ' subitems.
                If ListView2.Items(2).Checked = True Then
                    For i As Integer = 1 To max_col
                        If Trim(excel_sheet.Cells(1, i).Value) = Trim(ListView2.Items(0).Text) Then
                            If Trim(excel_sheet.Cells(row, i).Value).Equals("") Then
                                str = Trim(excel_sheet.Cells(row, i + 1).Value)
                                strFD = Trim(ListView2.Items(1).SubItems(1).Text)
                                ObjFrm.s = ObjFrm.s & strFD & " = '" & Replace(str, "'", "''") & "'"
                                Exit For
                            Else
                                str = Trim(excel_sheet.Cells(row, i).Value)
                                strFD = Trim(ListView2.Items(0).SubItems(1).Text)
                                ObjFrm.s = ObjFrm.s & strFD & " = '" & Replace(str, "'", "''") & "'"
                                Exit For
                            End If
                        End If
                    Next
                End If
                If (str.ToString = "") Then
                    MsgBox("EIN of Recipient is empty! Data cannot be imported.")
                    Exit Function
                End If
                ' The identifier must be exactly nine characters before padding: "12345678" is
                ' rejected here even though AddFields would pad it when stored.
                If Len(str) <> 9 Then
                    MsgBox("SSN/EIN " & str & " of Recipient is an invalid EIN/SSN.  Data cannot be imported!")
                    Exit Function
                End If
                ' Restricting the lookup to idFiler means the same identifier under another filer
                ' counts as new.
                ObjFrm.s = ObjFrm.s & " and idfiler = " & idFiler
                ObjFrm.dt = New DataTable
                con = ObjFrm.conn.Connect()
                con.Open()
                ObjFrm.da = New OleDbDataAdapter
                cmd = con.CreateCommand
                cmd.CommandText = ObjFrm.s
                ObjFrm.da.SelectCommand = cmd
                ObjFrm.da.Fill(ObjFrm.dt)
                con.Close()
                Dim obd As OleDbCommandBuilder = New OleDbCommandBuilder(ObjFrm.da)
                ObjFrm.List = Me.BindingContext(ObjFrm.dt)
                If ObjFrm.dt.Rows.Count <= 0 Then
                    ObjFrm.List.AddNew()
                    idrecip = ObjFrm.new_idform()
                    Call ImportXSL_Recipient(ObjFrm.dt, sortcol, row, obd)
                Else
                    Dim tl As Object = MsgBox("EIN/SSN of Recipient is existed. Do you want to OVERWIRTE ?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Message!!!")
                    ' On overwrite, every matching recipient is deleted by IDRECIPIENT before a
                    ' new row with a fresh id is written; the importer's result is not checked.
                    If tl = MsgBoxResult.Yes Then
                        For i As Integer = 0 To ObjFrm.dt.Rows.Count - 1
                            Call ObjFrm.DeleteRecip(ObjFrm.dt.Rows(i).Item("IDRECIPIENT").ToString)
                        Next
                        ObjFrm.List.AddNew()
                        idrecip = ObjFrm.new_idform()
                        Call ImportXSL_Recipient(ObjFrm.dt, sortcol, row, obd)
                    Else
                        Exit Function
                    End If
                End If
            Next
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Fills the current row of ObjFrm.List for one sheet row, setting IDFILER and IDRECIPIENT and
    ''' copying each mapped cell into its target column. Errors while copying are swallowed, and the
    ''' partly filled row is still committed. A commit that fails with the "currently locked"
    ''' message is tried once more; any other failure falls out of the handler, and the function
    ''' returns False by default.
    ''' </summary>
    Function ImportXSL_Recipient(ByVal dt As DataTable, ByVal excel_col() As Integer, ByVal row As Integer, ByVal ocb As OleDbCommandBuilder) As Boolean
        Try
            Dim col_name As String
            Dim Cont As Boolean
            Try
                Dim rowView As Object = ObjFrm.List.Current
                rowView.Row("IDFILER") = idFiler
                rowView.Row("IDRECIPIENT") = idrecip
                Dim str_temp As String
                Dim j As Integer
                For j = LBound(excel_col) To UBound(excel_col) - 1
                    col_name = ListView2.Items(j).SubItems(1).Text
                    If excel_sheet.Cells(row, excel_col(j)).Value Is Nothing Then
                        str_temp = ""
                    Else
                        str_temp = Trim(excel_sheet.Cells(row, excel_col(j)).Value)
                    End If
                    Select Case col_name
                        Case "RecipientSocialSecurityNumber"
                            rowView.Row(col_name) = AddFields(9, str_temp)
                        Case "RecipientIdentificationNumber"
                            rowView.Row(col_name) = AddFields(9, str_temp)
                        Case "RecipientPhone", "RecipientFax"
                            Cont = col_name.Contains("(")
                            If Cont = True Then
                                rowView.Row(col_name) = ObjFrm.changphone_in(str_temp)
                            Else
                                rowView.Row(col_name) = str_temp
                            End If
                        Case Else
                            rowView.Row(col_name) = str_temp
                    End Select
                Next
                rowView = Nothing
            Catch ex As Exception
            End Try
            ' EndCurrentEdit moves the edit into the table before the adapter's Update sends it,
            ' and AcceptChanges then marks it saved.
            ObjFrm.List.EndCurrentEdit()
            ocb.GetUpdateCommand()
            ObjFrm.da.Update(dt)
            dt.AcceptChanges()
            Return True
        Catch ex As Exception
            If ex.Message = "Could not update; currently locked." Then
                Try
                    ObjFrm.List.EndCurrentEdit()
                    ocb.GetUpdateCommand()
                    ObjFrm.da.Update(dt)
                    dt.AcceptChanges()
                    Return True
                Catch ex1 As Exception
                    Return False
                End Try
            End If
        End Try
    End Function
    ''' <summary>
    ''' Wraps a column name in brackets for SQL text after removing any closing bracket. "Filer EIN"
    ''' becomes "[Filer EIN]", "a]b" becomes "[ab]", and Nothing yields "[]".
    ''' </summary>
    Private Function QuoteColumnName(ByVal name As String) As String
        If name Is Nothing Then name = ""
        Return "[" & name.Replace("]", "") & "]"
    End Function
    ''' <summary>
    ''' Left-pads a non-empty value with zeros up to NUM characters: (9, "12345") gives "000012345".
    ''' Empty values, and values already NUM or more characters long, are returned unchanged.
    ''' </summary>
    Function AddFields(ByVal NUM As Integer, ByVal dField As String) As String
        If Len(dField) < NUM And dField <> "" Then
            dField = StrDup((NUM - Len(dField)), "0") & dField
        End If
        Return dField
    End Function
    ''' <summary>
    ''' Imports one filer from the CSV rows that Out_List1 loaded into ObjFrm.dt, and the first CSV
    ''' row's identifier decides whether the filer exists. The lookup uses a local table and
    ''' adapter, so ObjFrm.dt keeps the CSV data that ImportCSV_Filer copies from.
    ''' </summary>
    Sub FilerCSV()
        Try
            Dim ssn As Object = ""
            Dim idn As Object = ""
            Dim count As Integer = ListView2.Items.Count
            Dim sort_col(count) As Integer
            ' Target rows are matched on their target column name against the CSV captions from
            ' index 1 onward, stopping before the last caption.
            For chuan As Integer = 0 To count - 1
                Dim dem As Integer = 1
                Do
                    If (ListView2.Items(chuan).Checked = True) Then
                        If ListView2.Items(chuan).SubItems(1).Text = ObjFrm.dt.Columns(dem).Caption Then
                            sort_col(chuan) = dem
                            Exit Do
                        End If
                    End If
                    dem += 1
                Loop While dem <> ObjFrm.dt.Columns.Count - 1
            Next
            If ObjFrm.dt.Rows.Count > 0 Then
                If ComboBox2.Text = "Filer" Then
                    ObjFrm.s = "select * from " & ComboBox2.Text & " where "
                End If
                ' FilerIdentificationNumber is preferred, and FilerSocialSecurityNumber is used
                ' when it is empty. Both names must be CSV headers, or the lookup throws and the
                ' import ends silently.
                If (ObjFrm.dt.Rows(0).Item("FilerIdentificationNumber").ToString = "") Then
                    idn = Trim(ObjFrm.dt.Rows(0).Item("FilerSocialSecurityNumber").ToString)
                    ObjFrm.s = ObjFrm.s & " FilerSocialSecurityNumber = '" & Replace(idn, "'", "''") & "'"
                Else
                    idn = Trim(ObjFrm.dt.Rows(0).Item("FilerIdentificationNumber").ToString)
                    ObjFrm.s = ObjFrm.s & " FilerIdentificationNumber = '" & Replace(idn, "'", "''") & "'"
                End If
                ' The import stops when the chosen identifier is empty.
                If (ssn = "" Or IsDBNull(ssn)) And (idn = "" Or IsDBNull(idn)) Then
                    MsgBox("EIN or SSN of Filer is empty! Data cannot be imported.")
                    Exit Sub
                End If
                Dim dt As New DataTable, da As New OleDbDataAdapter, con As New OleDbConnection
                con = ObjFrm.conn.Connect()
                con.Open()
                Dim cmd As New OleDbCommand
                cmd = con.CreateCommand
                cmd.CommandText = ObjFrm.s
                da.SelectCommand = cmd
                da.Fill(dt)
                con.Close()
                Dim obd As OleDbCommandBuilder = New OleDbCommandBuilder(da)
                If dt.Rows.Count <= 0 Then
                    idFiler = ObjFrm.new_idform()
                    If (ImportCSV_Filer(dt, da, obd, sort_col) = True) Then
                        MsgBox("Filer import is successful !!!")
                        ObjFrm.IDFile = idFiler
                        ObjFrm.ShowTreeView()
                    Else
                        MsgBox("Filer import isn't successful !!!")
                    End If
                Else
                    Dim tl As Object = MsgBox("EIN of Filer is existed. Do you want to OVERWIRTE ?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Message!!!")
                    If tl = MsgBoxResult.Yes Then
                        Call ObjFrm.DeleteFiler(dt.Rows(0).Item("IDFILER").ToString)
                        ' Clear removes the fetched rows instead of marking them deleted, so the
                        ' adapter writes only the new row; DeleteFiler has already removed the old
                        ' filer.
                        dt.Clear()
                        idFiler = ObjFrm.new_idform()
                        If (ImportCSV_Filer(dt, da, obd, sort_col) = True) Then
                            MsgBox("Filer import is successful !!!")
                            ObjFrm.IDFile = idFiler
                            ObjFrm.ShowTreeView()
                        Else
                            MsgBox("Filer import isn't successful !!!")
                        End If
                    Else
                        ObjFrm.IDFile = dt.Rows(0).Item("IDFILER").ToString
                        ObjFrm.ShowTreeView()
                        Exit Sub
                    End If
                End If
            End If
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Adds one filer row through a DataView over the fetched table. IDFILER gets idFiler, and a
    ''' column whose position and name match a ListView2 row is set to an empty string. Every other
    ''' column is copied by name from the first CSV row, so CSV headers must equal the table's
    ''' column names. The view is copied with ToTable, and that copy is sent through the adapter.
    ''' </summary>
    Function ImportCSV_Filer(ByVal dtFR As DataTable, ByVal daFR As OleDbDataAdapter, ByVal obd As OleDbCommandBuilder, ByVal sort_col() As Integer) As Boolean
        Try
            Dim dv As New DataView(dtFR), rv As DataRowView
            rv = dv.AddNew
            Dim count As Integer = ListView2.Items.Count
            For i As Integer = 0 To dtFR.Columns.Count - 1
                Dim fname As String = dtFR.Columns(i).Caption
                If fname = "IDFILER" Then
                    rv(fname) = idFiler
                ElseIf i < count AndAlso Trim(ListView2.Items(i).SubItems(1).Text) = fname Then
                    rv(fname) = ""
                Else
                    rv(fname) = Trim(ObjFrm.dt.Rows(0)(fname).ToString)
                End If
            Next
            rv.EndEdit()
            dtFR = dv.ToTable
            obd.GetUpdateCommand()
            daFR.Update(dtFR)
            dtFR.AcceptChanges()
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Imports every CSV row, in order, as a recipient of the open filer. Each row is looked up by
    ''' identifier within idFiler using its own table, adapter and builder, then added when new or
    ''' replaced after confirmation. An empty identifier or a declined overwrite returns False, and
    ''' earlier rows stay imported.
    ''' </summary>
    Function RecipientCSV() As Boolean

        Try
            Dim msg, ssnF, ssnR As Object
            Dim OK As Boolean
            ssnF = ""
            ssnR = ""
            Dim count As Integer = ListView2.Items.Count
            Dim sort_col(count) As Integer
            Init_Progressbar()
            ' The maximum is reset to the CSV row count, since Init_Progressbar set it from
            ' max_row, which comes from an Excel sheet.
            ProgressBarImEx.Maximum = ObjFrm.dt.Rows.Count
            For chuan As Integer = 0 To count - 1
                Dim dem As Integer = 1
                Do
                    If (ListView2.Items(chuan).Checked = True) Then
                        If ListView2.Items(chuan).Text = ObjFrm.dt.Columns(dem).Caption Then
                            sort_col(chuan) = dem
                            Exit Do
                        End If
                    End If
                    dem += 1
                Loop While Not (dem = ObjFrm.dt.Columns.Count - 1)
            Next
            If ObjFrm.dt.Rows.Count > 0 Then
                Dim new_idrecip As String
                For i As Integer = 0 To ObjFrm.dt.Rows.Count - 1
                    Try
                        ProgressBarImEx.Value += 1
                    Catch ex As Exception
                        ProgressBarImEx.Maximum += 5
                    End Try
                    If ComboBox2.Text = "Recipient" Then
                        ObjFrm.s = "select * from " & ComboBox2.Text & " where "
                    End If
                    ' RecipientIdentificationNumber is preferred, and
                    ' RecipientSocialSecurityNumber is used when it is empty.
                    If (ObjFrm.dt.Rows(i).Item("RecipientIdentificationNumber").ToString = "") Then
                        ssnR = Trim(ObjFrm.dt.Rows(i).Item("RecipientSocialSecurityNumber").ToString)
                        ObjFrm.s = ObjFrm.s & " RecipientSocialSecurityNumber = '" & Replace(ssnR, "'", "''") & "'"
                    Else
                        ssnR = Trim(ObjFrm.dt.Rows(i).Item("RecipientIdentificationNumber").ToString)
                        ObjFrm.s = ObjFrm.s & " RecipientIdentificationNumber = '" & Replace(ssnR, "'", "''") & "'"
                    End If
                    If ssnR = "" Or IsDBNull(ssnR) Then
                        MsgBox("EIN or SSN of Recipient is empty! Data cannot be imported.")
                        Exit Function
                    End If
                    ObjFrm.s = ObjFrm.s & " and idfiler = " & idFiler
                    Dim dt As New DataTable, da As New OleDbDataAdapter, con As New OleDbConnection
                    con = ObjFrm.conn.Connect()
                    con.Open()
                    Dim cmd As New OleDbCommand
                    cmd = con.CreateCommand
                    cmd.CommandText = ObjFrm.s
                    da.SelectCommand = cmd
                    da.Fill(dt)
                    con.Close()
                    Dim obd As OleDbCommandBuilder = New OleDbCommandBuilder(da)
                    ' The list of ids written for this CSV row starts empty; an overwritten
                    ' recipient's new id is appended with a trailing comma, such as "57,".
                    new_idrecip = ""
                    If dt.Rows.Count <= 0 Then
                        idrecip = ObjFrm.new_idform()
                        Call ImportCSV_Recipient(dt, da, obd, sort_col, i)
                    Else
                        msg = MsgBox("EIN of current Recipient is existed. Do you want to OVERWIRTE ?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Message!!!")
                        If (msg = MsgBoxResult.Yes) Then
                            For Index As Integer = 0 To dt.Rows.Count - 1
                                ObjFrm.DeleteRecip(dt.Rows(Index).Item("IDRECIPIENT").ToString)
                            Next
                            dt.Clear()
                            idrecip = ObjFrm.new_idform()
                            new_idrecip = new_idrecip & idrecip & ","
                            If (ImportCSV_Recipient(dt, da, obd, sort_col, i) = False) Then
                                ' OK is True when the user answers No. The trailing comma is then
                                ' cut off, the list is split on commas, and each listed recipient
                                ' is deleted before returning False. Answering Yes continues with
                                ' the next CSV row.
                                OK = MsgBox("Can not import the current recipient !!!." & vbCrLf & " Click Yes if you want to continue import without the current recipient." & vbCrLf & "Click No if you want stop importing data and Data have just been imported will be deleted! ", MsgBoxStyle.YesNo) = MsgBoxResult.No
                                If OK = True Then
                                    new_idrecip = new_idrecip.Substring(0, new_idrecip.LastIndexOf(","))
                                    Dim mang() As String = new_idrecip.Split(",")
                                    For idx As Integer = 0 To mang.Length - 1
                                        ObjFrm.DeleteRecip(mang(idx))
                                    Next
                                    Return False
                                End If
                            End If
                        Else
                            Exit Function
                        End If
                    End If
                Next
            End If
            ProgressBarImEx.Visible = False
            Return True

        Catch ex As Exception
            ProgressBarImEx.Visible = False
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Adds one recipient row from CSV row number row through a DataView over the fetched table.
    ''' IDFILER and IDRECIPIENT take idFiler and idrecip. Other columns are copied by name from that
    ''' CSV row until the first column whose position and name match a ListView2 row; that column is
    ''' set to an empty string and ends the loop.
    ''' </summary>
    Function ImportCSV_Recipient(ByVal dtFR As DataTable, ByVal daFR As OleDbDataAdapter, ByVal obd As OleDbCommandBuilder, ByVal sort_col() As Integer, ByVal row As Integer) As Boolean
        Try
            Dim dv As New DataView(dtFR), rv As DataRowView
            rv = dv.AddNew
            Dim count As Integer = ListView2.Items.Count
            For i As Integer = 0 To dtFR.Columns.Count - 1
                Dim fname As String = dtFR.Columns(i).Caption
                If fname = "IDFILER" Then
                    rv(fname) = idFiler
                ElseIf fname = "IDRECIPIENT" Then
                    rv(fname) = idrecip
                ElseIf i < count AndAlso Trim(ListView2.Items(i).SubItems(1).Text) = fname Then
                    rv(fname) = ""
                    Exit For
                Else
                    rv(fname) = Trim(ObjFrm.dt.Rows(row)(fname).ToString)
                End If
            Next
            rv.EndEdit()
            dtFR = dv.ToTable
            obd.GetUpdateCommand()
            daFR.Update(dtFR)
            dtFR.AcceptChanges()
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function
End Class
