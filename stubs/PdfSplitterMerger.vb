' Stand-in for the PDFSplitterAndMerger library (PdfSplitterMerger, ProjectPart), which can't be
' had. Only the members MergePdfFiles1 calls are here. The pages are copied with iTextSharp's
' PdfCopy.
Imports System.IO
Imports iTextSharp.text
Imports iTextSharp.text.pdf

Namespace Global.PDFSplitterAndMerger

    ''' <summary>
    ''' Writes the pages of the added PDFs, in order, into one PDF on the output stream.
    ''' </summary>
    Public Class PdfSplitterMerger

        Private ReadOnly _doc As Document
        Private ReadOnly _copy As PdfCopy

        Public Sub New(ByVal output As Stream)
            _doc = New Document()
            _copy = New PdfCopy(_doc, output)
            _doc.Open()
        End Sub

        ''' <summary>
        ''' Appends pages of the input PDF: the page numbers above 0 in pages, or every page when
        ''' there are none. The input is read whole, so it may be closed afterwards.
        ''' </summary>
        Public Sub Add(ByVal input As Stream, ByVal pages() As Integer)
            Dim reader As New PdfReader(input)
            Dim chosen As New List(Of Integer)
            If pages IsNot Nothing Then chosen.AddRange(pages.Where(Function(p) p > 0))
            If chosen.Count = 0 Then chosen.AddRange(Enumerable.Range(1, reader.NumberOfPages))
            For Each p As Integer In chosen
                _copy.AddPage(_copy.GetImportedPage(reader, p))
            Next
            _copy.FreeReader(reader)
            reader.Close()
        End Sub

        ''' <summary>
        ''' Finishes the output PDF.
        ''' </summary>
        Public Sub Finish()
            _doc.Close()
        End Sub

    End Class

    ''' <summary>
    ''' One input PDF: its path and page count.
    ''' </summary>
    Public Class ProjectPart

        Public path As String
        Public MaxPage As Integer

        Public Sub Load(ByVal fileName As String)
            Dim reader As New PdfReader(fileName)
            MaxPage = reader.NumberOfPages
            reader.Close()
            path = fileName
        End Sub

    End Class

End Namespace
