Imports System.Data.OleDb

Public Class FormLogin

    ''' <summary>
    ''' Runs the login. On a match it records the trimmed user name, unlocks the main form's
    ''' functions and shows the payer list. On a miss it clears only the password. Errors are only
    ''' logged, with a timestamp and the method name.
    ''' </summary>
    Private Sub ok_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ok.Click
        Try
            ' The user name is trimmed, but the password is passed as typed, so spaces in a
            ' password count.
            If checkLogin(UserName.Text.Trim, Password.Text) = True Then
                ObjFrm.LoginSucceeded = True
                ObjFrm.SUser = UserName.Text.Trim
                Call FormMain.LockFunc(True)
                FormMain.ToolEasy.Enabled = True
                Me.Hide()
                ObjFrm.ShowForm(FormListPayer)
                FormListPayer.ShowListPayer()
            Else
                MsgBox("User Name or Password is not correct", MsgBoxStyle.Information, "Message")
                Password.Text = ""
                Password.Focus()
            End If
        Catch ex As Exception
            ObjFrm.Write_Error(Now() & " ;FormLogin.ok_Click() ; " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' True when Login holds this user name with this password.
    ''' </summary>
    Function checkLogin(ByVal user As String, ByVal pass As String) As Boolean
        Dim scon As OleDbConnection = ObjFrm.conn.Connect
        Dim scmd As OleDbCommand
        Dim sdap As New OleDbDataAdapter
        Dim sdtb As New DataTable
        Try
            scon.Open()
            scmd = scon.CreateCommand
            ' OleDb binds the '?' markers by position, so the two AddWithValue calls must stay in
            ' this order; their names are not matched.
            scmd.CommandText = "select * from Login where [UserName] = ? and [Password] = ?"
            scmd.Parameters.AddWithValue("@username", user)
            scmd.Parameters.AddWithValue("@password", pass)
            sdap.SelectCommand = scmd
            sdap.Fill(sdtb)
        Finally
            scon.Close()
        End Try
        ' Any matching row gives True. If Open or Fill throws, the connection is still closed and
        ' the exception reaches ok_Click, which logs it.
        Return sdtb.Rows.Count > 0
    End Function

    Private Sub cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cancel.Click
        FormMain.Close()
    End Sub

    Private Sub FormLogin_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        If Me.Visible = True Then
            UserName.Focus()
        End If
    End Sub
End Class
