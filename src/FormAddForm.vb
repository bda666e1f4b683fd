''' <summary>
''' Shows checkboxes nested two group boxes deep and turns each checked one into a form entry for
''' the tree node currently selected in ObjFrm. AddForms first collects the cleaned checkbox texts
''' into FormN. For each one, it inserts records through ObjFrm, adds a child node to FormMain's
''' TreeView and calls Insert_UpdateW3_1096. It then closes and shows the recipient data-entry form.
''' AddForm_Click only lets AddForms run when the selected node has ImageIndex 2 or 3, and NoCheck
''' unchecks every checkbox at the same nesting depth.
''' </summary>
Public Class FormAddForm
    ''' <summary>
    ''' Has 29 slots, indexes 0 to 28; the local i in AddForms counts how many are filled.
    ''' </summary>
    Dim FormN(28) ' mang luu cac form đc add 
    Sub AddForms() 'chuyen thanh event add form 
        Dim i As Integer
        Dim k As Object
        Dim j As Object
        Dim vitri As Object
        i = 0
        Dim DS As New DataSet
        Try
            ' Only checkboxes sitting inside a GroupBox that is itself inside a top-level GroupBox
            ' are read; the exact type comparison skips subclasses.
            For Each ctl As Control In Controls
                If ctl.GetType.Equals(New GroupBox().GetType) Then
                    Dim gb As GroupBox = CType(ctl, GroupBox)
                    For Each ctln As Control In gb.Controls 'vet cac cb group box 2
                        If ctln.GetType.Equals(New GroupBox().GetType) Then
                            Dim gb2 As GroupBox = CType(ctln, GroupBox)
                            For Each ctln2 As Control In gb2.Controls 'vet cac cb trong group box 
                                If ctln2.GetType.Equals(New CheckBox().GetType) Then
                                    Dim chk As CheckBox = CType(ctln2, CheckBox) 'nhay  vao control cb
                                    If chk.Checked = True Then
                                        j = Trim(chk.Text)
                                        ' Drops the first five characters of the trimmed text;
                                        ' text shorter than five characters makes Right throw,
                                        ' which reaches the Catch below.
                                        j = Microsoft.VisualBasic.Right(j, Len(j) - 5)
                                        vitri = InStr(j, "-")
                                        ' Removes only the first hyphen, so "12345ab-c-d" becomes
                                        ' "ab-c-d" and then "abc-d".
                                        If vitri > 0 Then j = Microsoft.VisualBasic.Left(j, vitri - 1) & Microsoft.VisualBasic.Right(j, Len(j) - vitri)
                                        FormN(i) = j
                                        i = i + 1
                                    End If
                                End If
                            Next
                        End If
                    Next
                End If
            Next
            'insert 
            For l = 0 To i - 1
                k = FormN.GetValue(l)
                ' ImageIndex 3 means the records are keyed by the parent node's Name, while
                ' ImageIndex 2 uses the selected node's own Name.
                If ObjFrm.treenode.ImageIndex = 3 Then
                    ObjFrm.InsertNewRe_Form(k, ObjFrm.IDFile, ObjFrm.treenode.Parent.Name, ObjFrm.new_idform())
                    ObjFrm.InsertNewForm(k, ObjFrm.IDFile, ObjFrm.treenode.Parent.Name, ObjFrm.idfrm)
                Else
                    If ObjFrm.treenode.ImageIndex = 2 Then
                        ObjFrm.InsertNewRe_Form(k, ObjFrm.IDFile, ObjFrm.treenode.Name, ObjFrm.new_idform())
                        ObjFrm.InsertNewForm(k, ObjFrm.IDFile, ObjFrm.treenode.Name, ObjFrm.idfrm)
                    End If

                End If

                If ObjFrm.treenode.ImageIndex = 3 Then
                    ' Adds the child under root Nodes(1) at the parent's index, keyed by idfrm
                    ' with image 3 for both normal and selected states, and grays the parent.
                    FormMain.TreeView.Nodes(1).Nodes(ObjFrm.treenode.Parent.Index).Nodes.Add(ObjFrm.idfrm.ToString, k, 3, 3)
                    ObjFrm.treenode.Parent.BackColor = Color.LightGray
                Else
                    If ObjFrm.treenode.ImageIndex = 2 Then
                        FormMain.TreeView.Nodes(1).Nodes(ObjFrm.treenode.Index).Nodes.Add(ObjFrm.idfrm.ToString, k, 3, 3)
                        ObjFrm.treenode.BackColor = Color.LightGray
                    End If
                End If
                ' Runs for every collected form, whatever the node's ImageIndex.
                ObjFrm.Insert_UpdateW3_1096(k) ''check form theo ng nhan
            Next
            ' The dialog closes before the tree is expanded and the recipient form is shown.
            Me.Close()
            FormMain.TreeView.ExpandAll()
            ObjFrm.ShowForm(FrmRecipientDataEntries)
            ObjFrm.ShowInformationRecipient(ObjFrm.IDRecip)

        Catch ex As Exception
            ' Rethrows so AddForm_Click shows the message.
            Throw
        End Try

    End Sub
    Private Sub AddForm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddForm.Click
        Try
            ' Nodes with ImageIndex 0 or 1 only get a message, which depends on whether they have
            ' children; indexes other than 0 to 3 do nothing.
            If ObjFrm.treenode.ImageIndex = 1 Or ObjFrm.treenode.ImageIndex = 0 Then
                If ObjFrm.treenode.Nodes.Count < 1 Then
                    MsgBox("Please Create A Recipient!")
                Else
                    MsgBox("Please choose A Recipient you want to add!")
                End If
            Else
                If ObjFrm.treenode.ImageIndex = 2 Or ObjFrm.treenode.ImageIndex = 3 Then
                    AddForms()
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Uses the same two-level traversal as AddForms, so only those checkboxes are cleared.
    ''' </summary>
    Public Sub NoCheck()
        For Each ctl As Control In Controls
            If ctl.GetType.Equals(New GroupBox().GetType) Then
                Dim gb As GroupBox = CType(ctl, GroupBox)
                For Each ctln As Control In gb.Controls 'vet cac cb group box 2
                    If ctln.GetType.Equals(New GroupBox().GetType) Then
                        Dim gb2 As GroupBox = CType(ctln, GroupBox)
                        For Each ctln2 As Control In gb2.Controls 'vet cac cb trong group box 
                            If ctln2.GetType.Equals(New CheckBox().GetType) Then
                                Dim chk As CheckBox = CType(ctln2, CheckBox) 'nhay  vao control cb
                                chk.Checked = False
                            End If
                        Next
                    End If
                Next
            End If
        Next

    End Sub

    Private Sub FrmAddForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    ''' <summary>
    ''' Closes without inserting anything.
    ''' </summary>
    Private Sub Exitform_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Exitform.Click
        Me.Close()
    End Sub
End Class
