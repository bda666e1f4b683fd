' Loads payer (filer) records from the Filer table into a ListView, sorts them ascending on the
' first column, and lets the user open or delete the chosen payer. Each selection path (click,
' Enter key, double-click, delete) reads the hidden IDFILER column and stores it in ObjFrm.IDFile,
' which the ObjFrm methods then use to show, rebuild or delete that filer. ShowListPayer runs on
' form load and again after each delete, taking its connection from ObjFrm.conn.Connect.
Imports System.Data.OleDb
Imports System.Windows.Forms

Public Class FormListPayer
    Dim con As New OleDbConnection

    Private m_SortingColumn As ColumnHeader
    Dim sortname As Boolean = False
    Dim sort_order As SortOrder
    Sub ShowListPayer()
        Try
            con = ObjFrm.conn.Connect
            Try
                ' An exception from Open is dropped, so a connection that is already open does not
                ' stop the load; other connection failures surface at Fill and reach the outer
                ' Catch.
                con.Open()
            Catch ex As Exception
            End Try
            ListPayer.Items.Clear()
            Dim cmd As New OleDbCommand
            Dim da As New OleDbDataAdapter
            Dim ds As New DataSet
            cmd = con.CreateCommand
            cmd.CommandText = "select * from Filer"
            da.SelectCommand = cmd
            da.Fill(ds)
            For i As Integer = 0 To ds.Tables(0).Rows.Count - 1
                Dim ltv1 As New ListViewItem
                ' The first column shows the identification number when it is non-empty, otherwise
                ' the social security number; if both are empty the item text stays empty.
                If ds.Tables(0).Rows(i).Item("FilerIdentificationNumber") <> "" Then
                    ltv1.Text = ds.Tables(0).Rows(i).Item("FilerIdentificationNumber")
                ElseIf ds.Tables(0).Rows(i).Item("FilerSocialSecurityNumber") <> "" Then
                    ltv1.Text = ds.Tables(0).Rows(i).Item("FilerSocialSecurityNumber")
                End If
                ltv1.SubItems.Add(ds.Tables(0).Rows(i).Item("FilerName"))
                ' IDFILER lands at SubItems index 2 because index 0 is the item text; the click,
                ' Enter and delete handlers read it from there.
                ltv1.SubItems.Add(ds.Tables(0).Rows(i).Item("IDFILER"))
                ListPayer.Items.Add(ltv1)
                ltv1.Tag = ds.Tables(0).Rows(i)
                ' Rows flagged showfiler = "1" are preselected and made current; if several rows
                ' carry the flag, the last one read sets IDFile.
                If ds.Tables(0).Rows(i).Item("showfiler").ToString = "1" Then
                    ltv1.Selected = True
                    ObjFrm.IDFile = ds.Tables(0).Rows(i).Item("IDFILER")
                End If
            Next

        Catch ex As Exception
            ObjFrm.Write_Error(Now() & " ;FormListPayer.ShowListPayer ; " & ex.Message)
            MsgBox("The payer list could not be loaded: " & ex.Message)
        End Try
        ' Sits outside the Try, so the list is sorted even when loading failed part way through.
        sort1(ListPayer)
    End Sub

    Sub sort1(ByVal listview As ListView)

        Try
            Dim new_sorting_column As ColumnHeader = listview.Columns(0)
            sort_order = SortOrder.Ascending '' 1
            m_SortingColumn = new_sorting_column
            ' Column 0 holds the EIN or SSN, so payers are ordered by that number.
            listview.ListViewItemSorter = New ListViewComparer(0, sort_order)
            listview.Sort()

        Catch ex As Exception
            ObjFrm.Write_Error(Now() & " ;FrmMain.sort1 ; " & ex.Message)

        End Try
    End Sub

    Private Sub FormListPayer_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' Enter runs the same path as an OK button would.
        If e.KeyCode = Keys.Enter Then
            ok_Click(sender, e)
        End If
    End Sub

    Private Sub FormListPayer_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ShowListPayer()
            FormMain.lblForm.Text = "Formview:  "
            ListPayer.Focus()
        Catch ex As Exception
        End Try
    End Sub

    Sub ListPayer_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListPayer.Click
        Try
            ' With nothing selected, SelectedItems.Item(0) throws and the swallowed error leaves
            ' IDFile and Filereinssn unchanged.
            ObjFrm.IDFile = ListPayer.SelectedItems.Item(0).SubItems(2).Text
            ObjFrm.Filereinssn = ListPayer.SelectedItems.Item(0).Text
        Catch ex As Exception
        End Try
    End Sub

    Private Sub ListPayer_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListPayer.DoubleClick
        Try
            ' the number goes in the plain box, shown as TreeView_Click shows it (Mono re-stacks the two boxes)
            FrmFilerDataEntries.EIN_SSN.Visible = True
            FrmFilerDataEntries.EIN_SSN1.Visible = False
            ' The form is shown, filled for the current IDFile, and the tree rebuilt before the
            ' label reads ObjFrm.treenode.
            ObjFrm.ShowForm(FrmFilerDataEntries)
            ObjFrm.ShowInformationFiler(FrmFilerDataEntries, ObjFrm.IDFile)
            ObjFrm.ShowTreeView()
            FormMain.lblForm.Text = "Filer:  " + ObjFrm.treenode.Text
            FormMain.lblTreeview.Visible = True
            Me.Hide()
            ObjFrm.update_showemployer()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub ok_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            ' Every selected item triggers the body, but each pass reads SelectedItems.Item(0), so
            ' with several items selected the first one is loaded once per selected item.
            For i As Integer = 0 To ListPayer.Items.Count - 1
                If ListPayer.Items(i).Selected Then
                    ObjFrm.IDFile = ListPayer.SelectedItems.Item(0).SubItems(2).Text
                    FrmFilerDataEntries.EIN_SSN.Visible = True
                    FrmFilerDataEntries.EIN_SSN1.Visible = False
                    ObjFrm.ShowForm(FrmFilerDataEntries)
                    ObjFrm.ShowInformationFiler(FrmFilerDataEntries, ObjFrm.IDFile)
                    ' Highlights the EIN/SSN box after the filer's data is loaded.
                    FrmFilerDataEntries.EIN_SSN.BackColor = Color.LightCyan
                    ObjFrm.ShowTreeView()
                End If
            Next
        Catch ex As Exception
        End Try
    End Sub

    Private Sub cancel_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            Me.Close()
        Catch ex As Exception
        End Try
    End Sub

    Sub delete_Click(ByVal sender As Object, ByVal e As System.EventArgs)

        Try
            ' With no selection the user is prompted and focus returns to the list instead.
            If ListPayer.SelectedItems.Count > 0 Then


                Dim msg As String = ""
                Dim res As String = ""

                msg = "WARNING : This action cannot be reversed!" & vbCrLf
                msg += "Filer and Recipient(s) with their corresponding tax form(s) of" & vbCrLf
                msg += "any kind will be PERMANENTLY removed!" & vbCrLf & vbCrLf
                msg += "IT is HIGHLY recommended that you back up your date files before doing this" & vbCrLf & vbCrLf
                msg += "Are REALLY save that you want to proceed right now? "

                res = MsgBox(msg, MsgBoxStyle.Information + MsgBoxStyle.YesNo, "Message")


                If res = vbYes Then
                    ObjFrm.IDFile = ListPayer.SelectedItems.Item(0).SubItems(2).Text
                    ' Deletes by the IDFILER value of the first selected item.
                    ObjFrm.DeleteFiler(ObjFrm.IDFile)


                    ' The tree reset and list reload run only when the deletion was confirmed.
                    Dim TN As New TreeNode
                    ' The tree is reset to a single welcome node and the list reloaded, so the
                    ' deleted payer no longer appears.
                    FormMain.TreeView.Nodes.Clear()
                    FormMain.TreeView.Nodes.Add("-1", "Welcome ! ", 0, 0)
                    ShowListPayer()
                End If

            Else
                MsgBox("Please select a Payer !")
                ListPayer.Focus()
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub bt_close_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt_close.Click
        ObjFrm.CloseCurrentForm()
    End Sub
End Class

''' <summary>
''' Orders ListView items by the text of one column, numerically when both values are numeric and as
''' plain strings otherwise.
''' </summary>
Friend Class ListViewComparer
    Implements IComparer

    Private m_ColumnNumber As Integer
    Private m_SortOrder As SortOrder

    Public Sub New(ByVal column_number As Integer, _
    ByVal sort_order As SortOrder)
        m_ColumnNumber = column_number
        m_SortOrder = sort_order
    End Sub

    ' Compare the items in the appropriate column
    ' for objects x and y.
    Public Function Compare(ByVal x As Object, ByVal y As Object) _
     As Integer Implements System.Collections.IComparer.Compare
        Dim item_x As ListViewItem = CType(x, ListViewItem)
        Dim item_y As ListViewItem = CType(y, ListViewItem)

        ' Get the sub - item values.
        Dim string_x As String
        ' An item with too few sub-items compares as an empty string instead of failing on the
        ' index.
        If item_x.SubItems.Count <= m_ColumnNumber Then
            string_x = ""
        Else
            string_x = item_x.SubItems(m_ColumnNumber).Text
        End If

        Dim string_y As String
        If item_y.SubItems.Count <= m_ColumnNumber Then
            string_y = ""
        Else
            string_y = item_y.SubItems(m_ColumnNumber).Text
        End If

        ' Compare them.
        If m_SortOrder = SortOrder.Ascending Then
            ' Both texts must be numeric: "100" vs "25" compares 100 to 25, so "25" sorts first,
            ' whereas a string compare would put "100" first; one numeric and one non-numeric
            ' value fall back to the string compare.
            If IsNumeric(string_x) And IsNumeric(string_y) Then
                Return Val(string_x).CompareTo(Val(string_y))
            Else
                Return String.Compare(string_x, string_y)
            End If
        Else
            If IsNumeric(string_x) And IsNumeric(string_y) Then
                ' Descending order swaps the operands instead of negating the result.
                Return Val(string_y).CompareTo(Val(string_x))
            Else
                Return String.Compare(string_y, string_x)
            End If
        End If
    End Function
End Class
