' Stand-in for the PDFView.PDFViewer control (a PDF renderer), which can't be had. It renders no
' pages: it shows which file it holds and how many pages that file has. It keeps no handle on the
' file, so the file can be deleted or rebuilt while it is shown.
Imports iTextSharp.text.pdf

Namespace Global.PDFView

    Public Class PDFViewer
        Inherits UserControl

        Private ReadOnly _label As New Label()

        Public Sub New()
            _label.Dock = DockStyle.Fill
            _label.TextAlign = ContentAlignment.MiddleCenter
            Controls.Add(_label)
            ShowFile()
        End Sub

        ''' <summary>
        ''' Shows the outline pane of the real viewer; this stand-in has none.
        ''' </summary>
        Public Property AllowBookmarks As Boolean

        ''' <summary>
        ''' Picks the real viewer's xpdf renderer; this stand-in renders nothing.
        ''' </summary>
        Public Property UseXPDF As Boolean

        ''' <summary>
        ''' The file shown, or Nothing.
        ''' </summary>
        Public Property FileName As String

        ''' <summary>
        ''' Shows the file; Nothing lets go of the file shown.
        ''' </summary>
        Public Sub SelectFile(ByVal path As String)
            FileName = path
            ShowFile()
        End Sub

        Private Sub ShowFile()
            If String.IsNullOrEmpty(FileName) Then
                _label.Text = "No document"
                Return
            End If
            Try
                Dim reader As New PdfReader(FileName)
                Dim pages As Integer = reader.NumberOfPages
                reader.Close()
                _label.Text = FileName & vbCrLf & pages & If(pages = 1, " page", " pages")
            Catch ex As Exception
                _label.Text = FileName & vbCrLf & "cannot be read: " & ex.Message
            End Try
        End Sub

    End Class

End Namespace
