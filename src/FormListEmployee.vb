' Shows the recipients that belong to the current filer in a list view, lets the user narrow them
' by SSN/EIN or by name, and passes the chosen recipient on to ObjFrm. On load, ShowListRecipient
' fills the list with its own query. After that, each key release in the search box reloads the
' rows through ObjFrm.FillData and filters them with a DataView RowFilter. OK and double-click
' both read the selected item's columns back by index, so the column order set when the list is
' filled must stay the same.
Imports DataAccessLayer
Imports System.Data.OleDb
Imports System.Resources
Public Class FormListEmployee
    Inherits System.Windows.Forms.Form
    Dim con As New OleDbConnection()
    ''' <summary>
    ''' Set by btnOK_Click from the third column's text; text that does not convert to Integer
    ''' raises an error, which is shown by that handler's Catch.
    ''' </summary>
    Public RecipientID As Integer
    Public RecipientName As String
    Public SSNRe As String

    ''' <summary>
    ''' Clears the list, then reloads every Recipient row for ObjFrm.IDFile. A failed Open is
    ''' ignored here, so its effect appears as the "Connection Error" message from the second Try.
    ''' </summary>
    Sub ShowListRecipient()
        ListRecipient.Items.Clear()
        Dim objcmd As New OleDb.OleDbCommand
        Dim objDataAd As New OleDbDataAdapter
        Dim objDs As New DataSet
        Dim objDt As New DataTable
        Dim objRecip As New Reci
        con = CType(ObjFrm.conn.Connect(), OleDbConnection)
        Try
            con.Open()
        Catch ex As Exception
        End Try
        Try
            objcmd = con.CreateCommand()
            objcmd.CommandText = "select * from Recipient where IDFiler = " & ObjFrm.IDFile
            objDataAd.SelectCommand = objcmd
            objDataAd.Fill(objDs)
            Dim i As Integer
            For i = 0 To objDs.Tables(0).Rows.Count - 1
                Dim itmX As New ListViewItem()
                ' The identification number is preferred over the SSN for column 0; when both are
                ' empty the item text stays empty.
                If (objDs.Tables(0).Rows(i)("RecipientIdentificationNumber").ToString()) <> "" Then
                    itmX.Text = objDs.Tables(0).Rows(i)("RecipientIdentificationNumber").ToString()
                Else
                    If objDs.Tables(0).Rows(i)("RecipientSocialSecurityNumber").ToString() <> "" Then
                        itmX.Text = objDs.Tables(0).Rows(i)("RecipientSocialSecurityNumber").ToString()
                    End If
                End If
                itmX.SubItems.Add(objDs.Tables(0).Rows(i)("RecipientName").ToString())
                ' Column 2 holds IDRecipient, which btnOK_Click reads as SubItems(2).
                itmX.SubItems.Add(objDs.Tables(0).Rows(i)("IDRecipient"))
                Me.ListRecipient.Items.Add(itmX)


            Next
        Catch ex As Exception
            MsgBox("Error: " & ex.Source & ": " & ex.Message, , "Connection Error !!")
        End Try

    End Sub

    Private Sub FrmListEmployee_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call ShowListRecipient()
    End Sub

    Private Sub btExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btExit.Click
        Me.Close()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Try
            ' This check guarantees that SelectedItems(0) exists before the columns are indexed.
            If selected_row() Then
                RecipientID = ListRecipient.SelectedItems(0).SubItems(2).Text
                SSNRe = ListRecipient.SelectedItems(0).SubItems(0).Text
                ' The steps run in order: the form is hidden, the recipient's information is
                ' loaded and its entry form shown, and then the tree node found from the converted
                ' SSN is located.
                Me.Hide()
                Call ObjFrm.ShowInformationRecipient(RecipientID)
                Call ObjFrm.ShowForm(FrmRecipientDataEntries)
                ObjFrm.treenode.BackColor = System.Drawing.Color.AliceBlue
                ObjFrm.SearchNode(ObjFrm.changeSSN_out(SSNRe), FormMain.TreeView)
            Else
                MsgBox("Please select a Employee to work on !")
                ListRecipient.Focus()
            End If
        Catch ex As Exception
            MsgBox("Error: " & ex.Source & ": " & ex.Message, , "Error !!")
        End Try

    End Sub
    ''' <summary>
    ''' Escapes a value for a DataView LIKE pattern. The characters [, ], * and % are bracketed so
    ''' they match literally, and a single quote is doubled so it stays inside the quoted literal.
    ''' For example, "50%" becomes "50[%]" and "O'Neil" becomes "O''Neil".
    ''' </summary>
    Private Function EscapeLike(ByVal value As String) As String
        Dim sb As New System.Text.StringBuilder()
        For Each c As Char In value
            Select Case c
                Case "["c, "]"c, "*"c, "%"c
                    sb.Append("[").Append(c).Append("]")
                Case "'"c
                    sb.Append("''")
                Case Else
                    sb.Append(c)
            End Select
        Next
        Return sb.ToString()
    End Function

    ''' <summary>
    ''' Returns True at the first selected item and False when no item is selected or the list is
    ''' empty.
    ''' </summary>
    Function selected_row() As Boolean
        Dim i As Integer
        selected_row = False
        For i = 0 To ListRecipient.Items.Count - 1
            If ListRecipient.Items(i).Selected = True Then
                selected_row = True
                Exit For
            End If
        Next
    End Function

    Private Sub rd_ssnein_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rd_ssnein.CheckedChanged
        If rd_ssnein.Checked = True Then
            tb_search.Text = ""
            tb_search.Focus()
            lb_type.Visible = True
        End If
    End Sub

    Private Sub rd_name_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rd_name.CheckedChanged
        If rd_name.Checked = True Then
            lb_type.Visible = False
            tb_search.Text = ""
            tb_search.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Both modes load the same query. Only the filter differs: SSN/EIN mode matches either number
    ''' column, and name mode matches RecipientName, each as a substring of the trimmed text. When
    ''' the box is empty, no new filter is assigned.
    ''' </summary>
    Private Sub tb_search_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles tb_search.KeyUp
        Dim s_Filte As String = ""
        If rd_ssnein.Checked = True Then
            ObjFrm.s = "select * from Recipient where IDFILER = " & ObjFrm.IDFile & " order by RecipientName"
            If tb_search.Text <> String.Empty Then
                s_Filte = "RecipientSocialSecurityNumber LIKE '%" & EscapeLike(Trim(tb_search.Text)) & "%' or RecipientIdentificationNumber like '%" & EscapeLike(Trim(tb_search.Text)) & "%'   "
            End If
        Else
            ObjFrm.s = "select * from Recipient where IDFILER = " & ObjFrm.IDFile & " order by RecipientName"
            If tb_search.Text <> String.Empty Then
                s_Filte = "RecipientName LIKE '%" & EscapeLike(tb_search.Text.Trim) & "%'"
            End If
        End If
        Call ObjFrm.FillData(ObjFrm.ds, ObjFrm.s)
        ' When the query returns no rows, the list is left showing its previous contents.
        If ObjFrm.ds.Tables(0).Rows.Count > 0 Then
            If s_Filte <> "" Then
                ObjFrm.ds.Tables(0).DefaultView.RowFilter = s_Filte
            End If
            ObjFrm.ShowListRecipient_IdRecipient_Dataview(ListRecipient, ObjFrm.ds.Tables(0).DefaultView)
        End If
    End Sub

    Private Sub ListRecipient_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListRecipient.DoubleClick
        ' A double-click runs the same selection path as the OK button.
        btnOK_Click(sender, e)
    End Sub
End Class
