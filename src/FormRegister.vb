Imports System.Data.OleDb


Public Class FormRegister
    Dim con As New OleDbConnection

    Private Sub ok_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ok.Click
        Try
            ' A name or password consisting only of a single apostrophe is treated the same as a
            ' blank field. Errors thrown anywhere below, including failed inserts, end in the
            ' Catch block as a critical message box.
            If UserName.Text = "" Or UserName.Text = "'" Then
                MsgBox("Please type UserName")
                UserName.Focus()
            ElseIf UserName.Text <> "" And checkUserName() = True Then
                MsgBox("This Account is already exist", MsgBoxStyle.Information, "Warning!!!")
                UserName.Focus()
            ElseIf Password.Text = "" Or Password.Text = "'" Then
                MsgBox("Please type Password", MsgBoxStyle.Information, "Message")
                Password.Focus()
            ElseIf Repassword.Text = "" Or Repassword.Text = "'" Then
                MsgBox("Please type Retype Password")
                Repassword.Focus()
            ElseIf Password.Text <> Repassword.Text Then
                MsgBox("Please Retype Repassword")
                Repassword.Focus()
            Else
                Call createUserAccount()
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Error")
        End Try
    End Sub

    Function checkUserName() As Boolean
        ' Doubling each apostrophe keeps the typed name inside the SQL string literal. The lookup
        ' matches on the trimmed name.
        ObjFrm.s = "select * from Login where (UserName='" & UserName.Text.Trim.Replace("'", "''") & "') "
        ObjFrm.FillDataDT(ObjFrm.dt, ObjFrm.s)
        ' Any matching row counts as a duplicate.
        If ObjFrm.dt.Rows.Count > 0 Then
            con.Close()
            Return True
        Else : Return False
        End If
    End Function

    Sub createUserAccount()
        ObjFrm.s = "select * from Login"
        ObjFrm.FillDataDT(ObjFrm.dt, ObjFrm.s)
        ' With no rows in Login, the account is stored with "Yes" as its third value; every later
        ' account gets "No". For example, the first registration of "Admin" inserts ('Admin',
        ' password, 'Yes').
        If ObjFrm.dt.Rows.Count <= 0 Then
            ObjFrm.s = "insert into Login values ('" & UserName.Text.Replace("'", "''") & "', '" & Password.Text.Replace("'", "''") & "', '" & "Yes" & "')"
            ' A False result from executesql becomes an exception, which ok_Click reports.
            If Not ObjFrm.executesql(ObjFrm.s) Then Throw New Exception("The account could not be saved.")
            MsgBox("Registration is Ok. Please remember your login info to access the software later.", MsgBoxStyle.Information, "Message!!!")
            Me.Hide()
            ' After the first account is saved, the form is hidden rather than closed, and
            ' FormMain's second split panel is emptied.
            FormMain.SplitFrm.Panel2.Controls.Clear()
        Else
            ObjFrm.s = "insert into Login values ('" & UserName.Text.Replace("'", "''") & "', '" & Password.Text.Replace("'", "''") & "', '" & "No" & "')"
            If Not ObjFrm.executesql(ObjFrm.s) Then Throw New Exception("The account could not be saved.")
            MsgBox("Create Account is sucessfully!")
            ' The fields are cleared so that another account can be entered without reopening the
            ' form.
            UserName.Text = ""
            Password.Text = ""
            Repassword.Text = ""
        End If
    End Sub

    Private Sub FormRegister_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
        Select Case Asc(e.KeyChar)
            ' Character code 27 is Escape.
            Case 27
                Me.Close()
        End Select
    End Sub

    Private Sub FormRegister_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Me.UserName.Focus()

        ' A disabled ToolEasy control selects the first-registration mode, which prefills "Admin"
        ' and sets the registration title.
        If FormMain.ToolEasy.Enabled = False Then
            UserName.Text = "Admin"
            UserName.Focus()
            Password.Text = ""
            Me.Text = "Please register to login SolleRexs software"
        Else
            UserName.Text = ""
            UserName.Focus()
            Password.Text = ""
            Me.Text = "Create Account"
        End If
    End Sub

    Private Sub cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cancel.Click
        Me.Close()
    End Sub
End Class
