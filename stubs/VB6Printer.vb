' Stand-in for the VB6 Printer object and the Printers collection of the PowerPacks printing
' compatibility library (Microsoft.VisualBasic.PowerPacks.Printing.Compatibility.VB6), which
' can't be had. Only the members the program calls are here. Text is laid out in twips on the
' printable area of a US Letter page; EndDoc hands the pages to System.Drawing.Printing on the
' printer named by DeviceName.
Imports System.Drawing.Printing

Namespace Global.Microsoft.VisualBasic.PowerPacks.Printing.Compatibility.VB6

    ''' <summary>
    ''' The Printers collection: one Printer for each installed printer.
    ''' </summary>
    Public Module PrinterCollectionModule

        Public ReadOnly Property Printers As List(Of Printer)
            Get
                Dim list As New List(Of Printer)
                For Each name As String In PrinterSettings.InstalledPrinters
                    list.Add(New Printer(name))
                Next
                Return list
            End Get
        End Property

    End Module

    ''' <summary>
    ''' A VB6-style printer: Print writes at (CurrentX, CurrentY) and moves down a line, NewPage
    ''' ends a page, EndDoc sends the document.
    ''' </summary>
    Public Class Printer

        Private Class TextItem
            Public X As Single
            Public Y As Single
            Public Text As String
            Public Font As Font
            Public Color As Color
        End Class

        Private ReadOnly _device As String
        ' The forms are laid out on US Letter paper: 8.5 x 11 inches, in twips.
        Private Const _width As Integer = 12240
        Private Const _height As Integer = 15840
        ' The printer's hard margins, in twips.
        Private _marginX As Integer
        Private _marginY As Integer

        Private _pages As New List(Of List(Of TextItem))
        Private _page As New List(Of TextItem)

        Private _scaleMode As Integer = 1
        Private _fontName As String = "Arial"
        Private _fontSize As Single = 10
        Private _fontStyle As FontStyle = FontStyle.Regular
        Private _font As Font

        Public Property DocumentName As String = "document"
        Public Property CurrentX As Single
        Public Property CurrentY As Single
        Public Property ScaleLeft As Single
        Public Property ScaleTop As Single
        ''' <summary>
        ''' The text color as a VB6 color number (&amp;HBBGGRR).
        ''' </summary>
        Public Property ForeColor As Integer

        ''' <summary>
        ''' The default printer.
        ''' </summary>
        Public Sub New()
            Me.New(DefaultPrinterName())
        End Sub

        Friend Sub New(ByVal deviceName As String)
            _device = deviceName
            Try
                Dim ps As New PrinterSettings()
                If deviceName <> "" Then ps.PrinterName = deviceName
                Dim page As PageSettings = ps.DefaultPageSettings
                ' PageSettings are in hundredths of an inch; a twip is 1/1440 inch.
                _marginX = CInt(page.HardMarginX * 14.4)
                _marginY = CInt(page.HardMarginY * 14.4)
            Catch ex As Exception
                ' No printer system: no hard margins.
            End Try
        End Sub

        Private Shared Function DefaultPrinterName() As String
            Try
                Return New PrinterSettings().PrinterName
            Catch ex As Exception
                Return ""
            End Try
        End Function

        Public ReadOnly Property DeviceName As String
            Get
                Return _device
            End Get
        End Property

        ''' <summary>
        ''' The page width in twips.
        ''' </summary>
        Public ReadOnly Property Width As Integer
            Get
                Return _width
            End Get
        End Property

        ''' <summary>
        ''' The page height in twips.
        ''' </summary>
        Public ReadOnly Property Height As Integer
            Get
                Return _height
            End Get
        End Property

        ''' <summary>
        ''' The printable width, in ScaleMode units.
        ''' </summary>
        Public ReadOnly Property ScaleWidth As Single
            Get
                Return (_width - 2 * _marginX) / UnitTwips()
            End Get
        End Property

        ''' <summary>
        ''' The printable height, in ScaleMode units.
        ''' </summary>
        Public ReadOnly Property ScaleHeight As Single
            Get
                Return (_height - 2 * _marginY) / UnitTwips()
            End Get
        End Property

        ''' <summary>
        ''' 1 twips, 2 points, 3 pixels, 5 inches, 6 millimeters, 7 centimeters. Setting it puts the
        ''' origin back at the printable area's corner.
        ''' </summary>
        Public Property ScaleMode As Integer
            Get
                Return _scaleMode
            End Get
            Set(ByVal value As Integer)
                _scaleMode = value
                ScaleLeft = 0
                ScaleTop = 0
            End Set
        End Property

        Private Function UnitTwips() As Single
            Select Case _scaleMode
                Case 2 : Return 20
                Case 3 : Return 15
                Case 5 : Return 1440
                Case 6 : Return 1440 / 25.4F
                Case 7 : Return 1440 / 2.54F
                Case Else : Return 1
            End Select
        End Function

        Public Property FontName As String
            Get
                Return _fontName
            End Get
            Set(ByVal value As String)
                _fontName = value
                _font = Nothing
            End Set
        End Property

        Public Property FontSize As Single
            Get
                Return _fontSize
            End Get
            Set(ByVal value As Single)
                _fontSize = value
                _font = Nothing
            End Set
        End Property

        Public Property FontBold As Boolean
            Get
                Return (_fontStyle And FontStyle.Bold) <> 0
            End Get
            Set(ByVal value As Boolean)
                SetStyle(FontStyle.Bold, value)
            End Set
        End Property

        Public Property FontItalic As Boolean
            Get
                Return (_fontStyle And FontStyle.Italic) <> 0
            End Get
            Set(ByVal value As Boolean)
                SetStyle(FontStyle.Italic, value)
            End Set
        End Property

        Public Property FontUnderline As Boolean
            Get
                Return (_fontStyle And FontStyle.Underline) <> 0
            End Get
            Set(ByVal value As Boolean)
                SetStyle(FontStyle.Underline, value)
            End Set
        End Property

        Private Sub SetStyle(ByVal bit As FontStyle, ByVal value As Boolean)
            If value Then _fontStyle = _fontStyle Or bit Else _fontStyle = _fontStyle And Not bit
            _font = Nothing
        End Sub

        Private Function CurrentFont() As Font
            If _font Is Nothing Then _font = New Font(_fontName, _fontSize, _fontStyle, GraphicsUnit.Point)
            Return _font
        End Function

        ''' <summary>
        ''' Writes the text at (CurrentX, CurrentY), the top of the line, then moves to the start of
        ''' the next line.
        ''' </summary>
        Public Sub Print(ByVal ParamArray args() As Object)
            Dim text As String = String.Concat(args)
            Dim f As Font = CurrentFont()
            Dim unit As Single = UnitTwips()
            If text <> "" Then
                Dim c As Integer = ForeColor
                _page.Add(New TextItem With {
                    .X = (CurrentX - ScaleLeft) * unit,
                    .Y = (CurrentY - ScaleTop) * unit,
                    .Text = text,
                    .Font = f,
                    .Color = Color.FromArgb(c And &HFF, (c >> 8) And &HFF, (c >> 16) And &HFF)})
            End If
            CurrentX = ScaleLeft
            ' Font.GetHeight at 1440 dots per inch gives the line height in twips.
            CurrentY += f.GetHeight(1440) / unit
        End Sub

        ''' <summary>
        ''' The width of the text in the current font, in ScaleMode units.
        ''' </summary>
        Public Function TextWidth(ByVal text As String) As Single
            Using bmp As New Bitmap(1, 1), g As Graphics = Graphics.FromImage(bmp)
                g.PageUnit = GraphicsUnit.Point
                Dim size As SizeF = g.MeasureString(text, CurrentFont(), PointF.Empty, StringFormat.GenericTypographic)
                Return size.Width * 20 / UnitTwips()
            End Using
        End Function

        ''' <summary>
        ''' Ends the page; what is printed next goes on a new one.
        ''' </summary>
        Public Sub NewPage()
            _pages.Add(_page)
            _page = New List(Of TextItem)
            CurrentX = 0
            CurrentY = 0
        End Sub

        ''' <summary>
        ''' Sends the pages to the printer. A page left empty after the last NewPage is not sent.
        ''' </summary>
        Public Sub EndDoc()
            If _page.Count > 0 Then _pages.Add(_page)
            Dim pages As List(Of List(Of TextItem)) = _pages
            _pages = New List(Of List(Of TextItem))
            _page = New List(Of TextItem)
            CurrentX = 0
            CurrentY = 0
            If pages.Count = 0 Then Return

            Using doc As New PrintDocument()
                doc.PrinterSettings.PrinterName = _device
                doc.DefaultPageSettings.PaperSize = New PaperSize("Letter", 850, 1100)
                doc.DocumentName = DocumentName
                doc.PrintController = New StandardPrintController()
                Dim n As Integer = 0
                AddHandler doc.PrintPage,
                    Sub(sender As Object, e As PrintPageEventArgs)
                        e.Graphics.PageUnit = GraphicsUnit.Point
                        For Each item As TextItem In pages(n)
                            Using b As New SolidBrush(item.Color)
                                e.Graphics.DrawString(item.Text, item.Font, b, item.X / 20, item.Y / 20, StringFormat.GenericTypographic)
                            End Using
                        Next
                        n += 1
                        e.HasMorePages = n < pages.Count
                    End Sub
                doc.Print()
            End Using
        End Sub

        ''' <summary>
        ''' Drops the pages not yet sent. After EndDoc there are none, so it does nothing.
        ''' </summary>
        Public Sub KillDoc()
            _pages = New List(Of List(Of TextItem))
            _page = New List(Of TextItem)
            CurrentX = 0
            CurrentY = 0
        End Sub

    End Class

End Namespace
