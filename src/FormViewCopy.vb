' Builds a PDF copy of the selected form from database rows, shows it in an embedded viewer and
' prints it to a chosen printer. openfilePDF clears the viewer and the folder, then calls
' showcopy, and loads the file only if showcopy set copyBuilt. The printer list fills on load, and
' picking an entry stores it in nameprinter, which btnOK_Click passes with namePDFcopy to
' PrintFormPDF. Closing the form disposes the viewer and may call anGroupCopies.
Imports System.Drawing.Printing
Public Class FormViewCopy
    Dim ExecuteAdobe As String = "AcroRd32.exe"
    ''' <summary>
    ''' Set False when showcopy starts and True only after the PDF has been written and closed, so
    ''' openfilePDF never loads a file from a failed build.
    ''' </summary>
    Dim copyBuilt As Boolean = False

    Public Sub openfilePDF()
        Try
            Dim nameFull As String
            Try
                formprinting = ""
                countarr = 0
                ' Wrapped in its own Try so a failure while clearing the viewer doesn't stop the
                ' new copy from being built.
                PdfViewer1.SelectFile(Nothing)
            Catch ex As Exception
            End Try
            CreateFolderifNone()
            DeleteFileInFolder()
            FormMain.pbTaskProgress.Maximum = 100
            showcopy()
            ' With namePDFcopy "W2_3UP" this opens Databases\W2_3UP.pdf under the startup folder.
            nameFull = Application.StartupPath & "\Databases\" & namePDFcopy & ".pdf"

            If copyBuilt Then
                PdfViewer1.SelectFile(nameFull)
            End If
        Catch ex As Exception
            Write_Error(Now & " ;" & "FormViewCopy.openfilePDF() ; " & ex.Message)
        End Try
    End Sub

    Public Sub showcopy()
        ' True only between NewSimplePDF and ClosePdf, so the Catch closes a document only when
        ' one is still open.
        Dim pdfOpen As Boolean = False
        copyBuilt = False
        Try
            CreateFolderifNone()
            Dim DS1 As New DataSet
            Dim numbrecep As Integer
            ' These three forms are found by filer alone; any other form takes the copy index from
            ' the tree node's Name, the recipient from its parent's Name and the form table from
            ' its Text.
            If namefrm = "1096" Or namefrm = "W3" Or namefrm = "8935T" Then
                sql = "Select * From Filer As F, [" & namefrm & "] Where F.IDFILER=[" & namefrm & "].IDFILER And [" & namefrm & "].IDFILER=" & IDFile
            Else
                'trvform - to get answer of "numbrecep" that is index of recipient's group copy
                numbrecep = treenode.Name
                IDRecip = treenode.Parent.Name
                namefrm = treenode.Text
                sql = "Select * From Filer As F, Recipient As R, [" & namefrm & "] Where F.IDFILER=R.IDFILER And F.IDFILER=[" & namefrm & "].IDFILER And [" & namefrm & "].IDFORM=" & numbrecep & " And R.IDRECIPIENT=" & IDRecip
            End If
            FormMain.SplitFrm.Panel2.Controls.Clear()
            FillData(DS1, sql)
            NewSimplePDF(namePDFcopy)
            pdfOpen = True
            ' W2 in the 3UP or 4UP layout goes to PDF_34UP, any other W2 to PDF_W2, and every
            ' other form to PDF_FromDB.
            If namefrm = "W2" Then
                If namePDFcopy = "W2_3UP" Or namePDFcopy = "W2_4UP" Then
                    PDF_34UP(DS1)
                Else
                    PDF_W2(DS1, 0)
                End If
            Else
                PDF_FromDB(DS1, 0)
            End If
            ' Cleared before ClosePdf, so an error inside ClosePdf does not close the document
            ' again in the Catch.
            pdfOpen = False
            ClosePdf()
            copyBuilt = True
        Catch ex As Exception
            Write_Error(Now & " ;" & "FormViewCopy.showcopy() ; " & ex.Message)
            If pdfOpen Then ClosePdf()
        End Try
    End Sub

    Private Sub FormViewCopy_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' anGroupCopies runs only when the panel holds more than two controls.
        If FormMain.SplitFrm.Panel2.Controls.Count > 2 Then
            anGroupCopies()
        End If
    End Sub
    Private Sub FormViewCopy_ParentChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ParentChanged
        ' Under Mono a form put into the panel again gets its windows rebuilt, the viewer last and
        ' so over the Printer box; this puts the viewer back under it, as the designer has it.
        PdfViewer1.SendToBack()
    End Sub
    Private Sub FormViewCopy_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' The viewer is disposed while the form is closing, before FormClosed runs.
        PdfViewer1.Dispose()
    End Sub

    Private Sub FormViewCopy_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        For Each NamePrinting As String In PrinterSettings.InstalledPrinters
            Try
                ComboName.Items.Add(NamePrinting)
            Catch
            End Try
        Next NamePrinting
        If ComboName.Items.Count > 0 Then
            ' Setting the index also sets nameprinter through SelectedIndexChanged: the second
            ' printer, or the only one. With no printer, nameprinter keeps its earlier value.
            ComboName.SelectedIndex = Math.Min(1, ComboName.Items.Count - 1)
        End If
    End Sub
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Try
            PrintFormPDF(namePDFcopy, nameprinter)
        Catch ex As Exception
            Write_Error(Now & " ;" & "FormViewCopy.btnOK_Click() ; " & ex.Message)
        End Try
    End Sub

    Private Sub ComboName_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboName.SelectedIndexChanged
        ' The selected printer name is kept for btnOK_Click to use.
        nameprinter = ComboName.Text
    End Sub
End Class
