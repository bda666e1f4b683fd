Partial Public Class FormMain
    Inherits System.Windows.Forms.Form

    Private Sub Transmittal1099s_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Transmittal1099s.Click
        Try
            ObjFrm.anGroupCopies()
            ObjFrm.ShowForm(FormTransmitter)
        Catch ex As Exception
            ' Failures are logged as "time ;method name ; message" and not shown to the user; the
            ' other two Try blocks here log the same way.
            Call ObjFrm.Write_Error(Now() & " ;" & "FormMain.Transmittal1099s_Click()" & " ; " & ex.Message)
        End Try
    End Sub

    Private Sub TransmittalW2s_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TransmittalW2s.Click
        Try
            ObjFrm.anGroupCopies()
            ' W2s use FormTransmitter2, while 1099s use FormTransmitter.
            ObjFrm.ShowForm(FormTransmitter2)
        Catch ex As Exception
            Call ObjFrm.Write_Error(Now() & " ;" & "FormMain.TransmittalW2s_Click()" & " ; " & ex.Message)
        End Try
    End Sub

    Private Sub W2ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles W2ToolStripMenuItem.Click
        ' The two status items differ only in the kind string, "W2" here and "1099s" below.
        ShowClearEfileStatus("W2")
    End Sub

    Private Sub SToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SToolStripMenuItem.Click
        ShowClearEfileStatus("1099s")
    End Sub

    ' View or Clear Efiled File(s) for W2 or 1099s: lists the filers, then a filer's e-file batches.
    Private Sub ShowClearEfileStatus(ByVal kind As String)
        Try
            ObjFrm.anGroupCopies()
            ' The kind is stored before the form is shown and its list loaded, so both steps run
            ' with it already set.
            ObjFrm.showCancel = kind
            ObjFrm.ShowForm(FormClearEfileStatus)
            ' Runs after ShowForm on every menu choice, so the filer list is reloaded each time
            ' the screen opens.
            FormClearEfileStatus.LoadListEmployer()
        Catch ex As Exception
            Call ObjFrm.Write_Error(Now() & " ;" & "FormMain.ShowClearEfileStatus()" & " ; " & ex.Message)
        End Try
    End Sub

End Class
