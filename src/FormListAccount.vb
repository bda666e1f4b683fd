' Lists the rows of the Login table in a checked list view and lets the user delete the checked
' accounts. Loading the form fills the list. Delete first runs CheckSuperKey over every checked
' item. Only if none is flagged does it ask for confirmation, issue one delete per checked item
' through ObjFrm.executesql, and reload the list. The username field is scratch state written by
' both loops.
Imports System.Data.OleDb
Public Class FormListAccount
    Private con As New OleDbConnection
    Private username As String
    Public Sub ShowListAccount()
        ' Cleared first so a refresh does not duplicate rows. Any failure below is logged and
        ' reported to the user.
        ListAccount.Items.Clear()
        Dim scon As New OleDbConnection
        Dim scmd As New OleDbCommand
        Dim sdap As New OleDbDataAdapter
        Dim sdst As New DataSet
        Dim sdtb As New DataTable

        scon = ObjFrm.conn.Connect
        Try
            scon.Open()
        Catch ex As Exception
        End Try
        Try
            scmd = scon.CreateCommand
            scmd.CommandText = "select * from Login"
            sdap.SelectCommand = scmd

            sdap.Fill(sdst)
            Dim row As Integer
            ' Column order matters: the item text holds the username, subitem 1 the password and
            ' subitem 2 the SuperKey flag. DeleteUser and CheckSuperKey read them by these
            ' indexes, with SubItems(0) being the item text.
            For row = 0 To sdst.Tables(0).Rows.Count - 1
                Dim lst As New ListViewItem
                lst.Text = sdst.Tables(0).Rows(row)("Username")
                lst.SubItems.Add(sdst.Tables(0).Rows(row)("Password"))
                lst.SubItems.Add(sdst.Tables(0).Rows(row)("SuperKey"))
                ListAccount.Items.Add(lst)

            Next
        Catch ex As Exception
            ObjFrm.Write_Error(Now() & " ;FormListAccount.ShowListAccount() ; " & ex.Message)
            MsgBox("Account list can not be loaded!", MsgBoxStyle.OkOnly, "Warning!")
        End Try

    End Sub

    Private Sub FormListAccount_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ShowListAccount()
    End Sub

    Private Sub delete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles delete.Click
        ' Nothing is deleted, and no confirmation is asked, when any checked account carries the
        ' super key.
        If CheckSuperKey() = True Then DeleteUser()
    End Sub
    Public Sub DeleteUser()
        Dim a As String
        Dim b As String
        Try
            a = MsgBox("Do you want to delete this Account?", MsgBoxStyle.YesNo Or MsgBoxStyle.Information, "Message")
            ObjFrm.sql = ""
            Dim i As Integer
            If a = vbYes Then
                For i = 0 To ListAccount.CheckedItems.Count - 1
                    username = ListAccount.CheckedItems(i).SubItems(0).Text
                    b = Trim(ListAccount.CheckedItems(i).SubItems(1).Text)
                    ' Quotes are doubled so that, for example, O'Neil becomes O''Neil. The row is
                    ' matched on both the username and the trimmed password.
                    ObjFrm.s = "delete from Login where (UserName='" & Replace(username, "'", "''") & "' and Password='" & Replace(b, "'", "''") & "') "
                    ' A failed delete reports that account and moves on to the next checked one.
                    If ObjFrm.executesql(ObjFrm.s) = True Then
                    Else
                        MsgBox("Account " & username & " can not be deleted!", MsgBoxStyle.OkOnly, "Warning!")
                    End If
                Next
            End If
            ' The reload runs even after a No answer, rebuilding the list and clearing all checks.
            ShowListAccount()
        Catch ex As Exception
            ObjFrm.Write_Error(Now() & " ;FormListAccount.DeleteUser() ; " & ex.Message)
        End Try
        ListAccount.Update()

    End Sub
    ''' <summary>
    ''' Check Superkey:yes can not delete
    ''' </summary>
    ''' <remarks></remarks>
    Public Function CheckSuperKey() As Boolean
        Dim s As String
        Dim i As Integer
        For i = 0 To ListAccount.CheckedItems.Count - 1
            s = ListAccount.CheckedItems(i).SubItems(2).Text
            username = ListAccount.CheckedItems(i).SubItems(0).Text
            ' The flag must match "Yes" exactly. The first flagged account blocks the whole
            ' deletion. With nothing checked, the function returns True.
            If s = "Yes" Then
                MsgBox("Account " & username & " can not be deleted! Please contact with Administrator", MsgBoxStyle.OkOnly, "Warning!")
                Return False
            End If
        Next
        Return True

    End Function

    Private Sub cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cancel.Click
        Me.Close()
    End Sub

End Class
