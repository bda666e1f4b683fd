Imports System.Data.OleDb

Partial Public Class FormMain

    ''' <summary>
    ''' LockFunc leaves the Setup menu enabled on the login screen, so the account screens are
    ''' open only to a signed-in user, or while Login has no account yet.
    ''' </summary>
    Private Function LoginNeeded() As Boolean
        ' A signed-in user passes without touching the database.
        If ObjFrm.LoginSucceeded = True Then Return False
        ' The whole Login table is read only to count its rows. An empty table lets the first
        ' account be created without signing in.
        ObjFrm.sql = "select * from Login"
        ObjFrm.FillData(ObjFrm.ds, ObjFrm.sql)
        If ObjFrm.ds.Tables(0).Rows.Count > 0 Then
            MsgBox("Please login first", MsgBoxStyle.Information, "Message")
            ' True tells the caller to stop.
            Return True
        End If
        Return False
    End Function

    Private Sub LoginToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LoginToolStripMenuItem.Click
        Try
            ObjFrm.sql = "select * from Login"
            ObjFrm.FillData(ObjFrm.ds, ObjFrm.sql)
            ' Logging out is refused when no account exists, since no one could sign back in.
            If ObjFrm.ds.Tables(0).Rows.Count = 0 Then
                MsgBox("There is no user account. Please create one first", MsgBoxStyle.Information, "Message")
                Exit Sub
            End If

            ' Log out, then the login screen as at start.
            ObjFrm.LoginSucceeded = False
            ' The user and the filer id 0 are cleared, so nothing from the previous session stays
            ' selected.
            ObjFrm.SUser = ""
            ObjFrm.IDFile = 0
            ' Whatever form was hosted in the right panel is removed before the login screen takes
            ' its place.
            SplitFrm.Panel2.Controls.Clear()
            TreeView.Nodes.Clear()
            ' The key "-1" marks this placeholder, which PrintCurrentFormToolStrip_Click refuses
            ' to print.
            TreeView.Nodes.Add("-1", "Welcome ! ", 0, 0)
            ' treenode is pointed at the placeholder, so later handlers that read its ImageIndex
            ' or Name have a live node.
            ObjFrm.treenode = TreeView.Nodes(0)
            lblForm.Text = "Form:  "
            Call LockFunc(False)
            ToolEasy.Enabled = False
            Call ObjFrm.anGroupCopies()

            ' TopLevel must be False before Parent is set. Windows Forms does not allow a
            ' top-level form to be added to a control.
            FormLogin.TopLevel = False
            FormLogin.Parent = SplitFrm.Panel2
            FormLogin.UserName.Text = ""
            FormLogin.Password.Text = ""
            CenterInParent(SplitFrm.Panel2, FormLogin)
            FormLogin.Show()
        Catch ex As Exception
            Call ObjFrm.Write_Error(Now() & " ;" & "FormMain.LoginToolStripMenuItem_Click()" & " ; " & ex.Message)
        End Try
    End Sub

    Private Sub CreateUserAcountToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CreateUserAcountToolStripMenuItem.Click
        Try
            If LoginNeeded() = True Then Exit Sub
            ObjFrm.ShowForm(FormRegister)
        Catch ex As Exception
            Call ObjFrm.Write_Error(Now() & " ;" & "FormMain.CreateUserAcountToolStripMenuItem_Click()" & " ; " & ex.Message)
        End Try
    End Sub

    Private Sub ChangeUserAccountToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChangeUserAccountToolStripMenuItem.Click
        Try
            ' Changing a password needs a real sign-in, unlike creating or listing accounts, which
            ' are allowed while Login is empty.
            If ObjFrm.LoginSucceeded = False Then
                MsgBox("Please login first", MsgBoxStyle.Information, "Message")
                Exit Sub
            End If

            Dim frm As New Form
            Dim OldPassword As New TextBox
            Dim NewPassword As New TextBox
            Dim Repassword As New TextBox
            Dim ok As New Button
            Dim cancel As New Button
            ' y is the vertical cursor for the rows. The rows sit at 20, 50 and 80, y ends at 110,
            ' and the buttons go at 115. Labels are offset 3 pixels to line up with the boxes.
            Dim y As Integer = 20
            frm.Text = "Change Password: " & ObjFrm.SUser
            frm.FormBorderStyle = FormBorderStyle.FixedDialog
            frm.MaximizeBox = False
            frm.MinimizeBox = False
            frm.StartPosition = FormStartPosition.CenterParent
            frm.ClientSize = New Size(320, 150)
            Dim captions() As String = {"Old Password:", "New Password:", "Retype Password:"}
            Dim boxes() As TextBox = {OldPassword, NewPassword, Repassword}
            For i As Integer = 0 To 2
                Dim lb As New Label
                lb.Text = captions(i)
                lb.AutoSize = True
                lb.Location = New Point(20, y + 3)
                boxes(i).UseSystemPasswordChar = True
                boxes(i).Location = New Point(130, y)
                boxes(i).Size = New Size(170, 20)
                frm.Controls.Add(lb)
                frm.Controls.Add(boxes(i))
                y += 30
            Next
            ok.Text = "OK"
            ' Setting DialogResult on the buttons closes the dialog with that result, with no
            ' click handlers needed.
            ok.DialogResult = DialogResult.OK
            ok.Location = New Point(130, y + 5)
            cancel.Text = "Cancel"
            cancel.DialogResult = DialogResult.Cancel
            cancel.Location = New Point(225, y + 5)
            frm.Controls.Add(ok)
            frm.Controls.Add(cancel)
            frm.AcceptButton = ok
            frm.CancelButton = cancel

            ' The same form is shown again after a failed attempt, so the typed text stays. Cancel
            ' or closing the window ends the loop.
            Do While frm.ShowDialog(Me) = DialogResult.OK
                If NewPassword.Text = "" Or NewPassword.Text <> Repassword.Text Then
                    MsgBox("Please type the New Password and Retype it", MsgBoxStyle.Information, "Message")
                ElseIf ChangePassword(ObjFrm.SUser, OldPassword.Text, NewPassword.Text) = False Then
                    MsgBox("Old Password is not correct", MsgBoxStyle.Information, "Message")
                Else
                    MsgBox("Password is changed", MsgBoxStyle.Information, "Message")
                    Exit Do
                End If
            Loop
            ' ShowDialog does not dispose the form when it closes, so it is disposed here.
            frm.Dispose()
        Catch ex As Exception
            Call ObjFrm.Write_Error(Now() & " ;" & "FormMain.ChangeUserAccountToolStripMenuItem_Click()" & " ; " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Sets the new password of user when oldPass is the current one; False when it is not.
    ''' </summary>
    Friend Function ChangePassword(ByVal user As String, ByVal oldPass As String, ByVal newPass As String) As Boolean
        Dim scon As OleDbConnection = ObjFrm.conn.Connect
        Dim scmd As OleDbCommand
        Try
            scon.Open()
            scmd = scon.CreateCommand
            ' OleDb binds ? placeholders by position, not by name. The three AddWithValue calls
            ' must stay in the order new password, user name, old password.
            scmd.CommandText = "update Login set [Password] = ? where [UserName] = ? and [Password] = ?"
            scmd.Parameters.AddWithValue("@newpassword", newPass)
            scmd.Parameters.AddWithValue("@username", user)
            scmd.Parameters.AddWithValue("@password", oldPass)
            ' The result is the count of affected rows. Zero when the old password is wrong gives
            ' False. Any matching row gives True.
            Return scmd.ExecuteNonQuery() > 0
        Finally
            ' There is no Catch, so exceptions reach the caller's handler. The connection is
            ' closed either way.
            scon.Close()
        End Try
    End Function

    Private Sub ListUserAccountToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListUserAccountToolStripMenuItem.Click
        Try
            If LoginNeeded() = True Then Exit Sub
            ' The form is shown first, then its account list is filled.
            ObjFrm.ShowForm(FormListAccount)
            FormListAccount.ShowListAccount()
        Catch ex As Exception
            Call ObjFrm.Write_Error(Now() & " ;" & "FormMain.ListUserAccountToolStripMenuItem_Click()" & " ; " & ex.Message)
        End Try
    End Sub

    Private Sub RegisterToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RegisterToolStripMenuItem.Click
        ' This opens with no login check and no error handling.
        ObjFrm.frmRe.ShowDialog()
    End Sub

End Class
