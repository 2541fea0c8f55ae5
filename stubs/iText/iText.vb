' Stand-in for iText 7 (itext7 is not served here): only the members that PDFUtilities calls.
' Each one hands its work on to PDFsharp, so the PDF written is real: Letter-size pages, images
' and text placed in points from the bottom-left of the page, fonts read from the path given.
Imports PdfSharp.Drawing
Imports PdfSharp.Fonts

Namespace iText.IO.Image

	Public Class ImageData
		Friend ReadOnly Path As String
		Friend ReadOnly Width As Single
		Friend ReadOnly Height As Single

		Friend Sub New(filename As String)
			Path = filename
			Using img As XImage = XImage.FromFile(filename)
				Width = img.PixelWidth
				Height = img.PixelHeight
			End Using
		End Sub

		Public Function GetWidth() As Single
			Return Width
		End Function
	End Class

	Public NotInheritable Class ImageDataFactory
		Public Shared Function Create(filename As String) As ImageData
			Return New ImageData(filename)
		End Function
	End Class

End Namespace

Namespace iText.Kernel.Geom

	Public Class PageSize
		Public Shared ReadOnly LETTER As New PageSize(612, 792)
		Friend ReadOnly Width As Double
		Friend ReadOnly Height As Double

		Friend Sub New(w As Double, h As Double)
			Width = w
			Height = h
		End Sub
	End Class

End Namespace

Namespace iText.Kernel.Font

	''' <summary>
	''' A TrueType font read from a file. The path is the family name under which PDFsharp finds it.
	''' </summary>
	Public Class PdfFont
		Friend ReadOnly FamilyName As String

		Friend Sub New(path As String)
			FamilyName = path
		End Sub
	End Class

	Public NotInheritable Class PdfFontFactory
		Public Shared Function CreateFont(fontProgram As String, encoding As String) As PdfFont
			FileFontResolver.Add(fontProgram)
			Return New PdfFont(fontProgram)
		End Function
	End Class

	''' <summary>
	''' PDFsharp takes one resolver for the whole process, so every font file read goes into it.
	''' </summary>
	Friend Class FileFontResolver
		Implements IFontResolver

		Private Shared ReadOnly Fonts As New Dictionary(Of String, Byte())

		Friend Shared Sub Add(path As String)
			SyncLock Fonts
				If Not TypeOf GlobalFontSettings.FontResolver Is FileFontResolver Then
					GlobalFontSettings.FontResolver = New FileFontResolver()
				End If
				If Not Fonts.ContainsKey(path) Then Fonts(path) = System.IO.File.ReadAllBytes(path)
			End SyncLock
		End Sub

		Public Function ResolveTypeface(familyName As String, isBold As Boolean, isItalic As Boolean) As FontResolverInfo Implements IFontResolver.ResolveTypeface
			Return New FontResolverInfo(familyName)
		End Function

		Public Function GetFont(faceName As String) As Byte() Implements IFontResolver.GetFont
			SyncLock Fonts
				Return Fonts(faceName)
			End SyncLock
		End Function
	End Class

End Namespace

Namespace iText.Kernel.Pdf

	Public Class PdfWriter
		Friend ReadOnly Filename As String

		Public Sub New(filename As String)
			Me.Filename = filename
		End Sub

		Public Sub Close()
		End Sub
	End Class

	Public Class PdfPage
		Friend ReadOnly Page As PdfSharp.Pdf.PdfPage

		Friend Sub New(page As PdfSharp.Pdf.PdfPage)
			Me.Page = page
		End Sub
	End Class

	''' <summary>
	''' Written to the writer's file on the first Close; later calls do nothing.
	''' </summary>
	Public Class PdfDocument
		Friend ReadOnly Pdf As New PdfSharp.Pdf.PdfDocument()
		Friend Size As Geom.PageSize = Geom.PageSize.LETTER
		Private ReadOnly writer As PdfWriter
		Private closed As Boolean

		Public Sub New(writer As PdfWriter)
			Me.writer = writer
			' PDFsharp deflates an empty content stream into an invalid one, so they stay plain.
			Pdf.Options.CompressContentStreams = False
		End Sub

		Public Function AddNewPage() As PdfPage
			Dim page As PdfSharp.Pdf.PdfPage = Pdf.AddPage()
			page.Width = XUnit.FromPoint(Size.Width)
			page.Height = XUnit.FromPoint(Size.Height)
			Return New PdfPage(page)
		End Function

		Public Function GetFirstPage() As PdfPage
			Return New PdfPage(Pdf.Pages(0))
		End Function

		Public Sub Close()
			If closed Then Return
			closed = True
			Pdf.Save(writer.Filename)
		End Sub
	End Class

End Namespace

Namespace iText.Kernel.Pdf.Canvas

	''' <summary>
	''' Draws on one page, with the origin at its bottom-left as in PDF itself.
	''' </summary>
	Public Class PdfCanvas
		Private ReadOnly page As PdfSharp.Pdf.PdfPage
		Private font As XFont
		Private x, y As Double

		Public Sub New(page As PdfPage)
			Me.page = page.Page
		End Sub

		Public Function BeginText() As PdfCanvas
			x = 0
			y = 0
			Return Me
		End Function

		Public Function SetFontAndSize(font As iText.Kernel.Font.PdfFont, size As Single) As PdfCanvas
			Me.font = New XFont(font.FamilyName, size, XFontStyleEx.Regular, New XPdfFontOptions(PdfSharp.Pdf.PdfFontEncoding.Unicode))
			Return Me
		End Function

		''' <summary>
		''' Moves from the start of the current line, as PDF's Td does.
		''' </summary>
		Public Function MoveText(tx As Double, ty As Double) As PdfCanvas
			x += tx
			y += ty
			Return Me
		End Function

		Public Function ShowText(text As String) As PdfCanvas
			Using gfx As XGraphics = XGraphics.FromPdfPage(page, XGraphicsPdfPageOptions.Append)
				gfx.DrawString(text, font, XBrushes.Black, x, page.Height.Point - y, XStringFormats.BaseLineLeft)
			End Using
			Return Me
		End Function

		Public Function EndText() As PdfCanvas
			Return Me
		End Function

		''' <summary>
		''' Places the image with its bottom-left corner at (x, y), scaled to the width given and
		''' keeping its aspect ratio.
		''' </summary>
		Public Sub AddImage(image As iText.IO.Image.ImageData, x As Single, y As Single, width As Single, asInline As Boolean)
			Dim height As Double = width * image.Height / image.Width
			DrawImage(page, image.Path, x, page.Height.Point - y - height, width, height)
		End Sub

		Friend Shared Sub DrawImage(page As PdfSharp.Pdf.PdfPage, path As String, left As Double, top As Double, width As Double, height As Double)
			Using gfx As XGraphics = XGraphics.FromPdfPage(page, XGraphicsPdfPageOptions.Append), img As XImage = XImage.FromFile(path)
				gfx.DrawImage(img, left, top, width, height)
			End Using
		End Sub
	End Class

End Namespace

Namespace iText.Layout

	''' <summary>
	''' Lays elements out from the top-left inside 36-point margins; the first Add makes the page.
	''' </summary>
	Public Class Document
		Private Const Margin As Double = 36
		Private ReadOnly pdf As iText.Kernel.Pdf.PdfDocument

		Public Sub New(pdf As iText.Kernel.Pdf.PdfDocument, pageSize As iText.Kernel.Geom.PageSize)
			Me.pdf = pdf
			pdf.Size = pageSize
		End Sub

		Public Function Add(image As Element.Image) As Document
			If pdf.Pdf.PageCount = 0 Then pdf.AddNewPage()
			Dim data As iText.IO.Image.ImageData = image.Data
			iText.Kernel.Pdf.Canvas.PdfCanvas.DrawImage(pdf.Pdf.Pages(0), data.Path, Margin, Margin, data.Width, data.Height)
			Return Me
		End Function

		Public Sub Close()
			pdf.Close()
		End Sub
	End Class

End Namespace

Namespace iText.Layout.Element

	Public Class Image
		Friend ReadOnly Data As iText.IO.Image.ImageData

		Public Sub New(data As iText.IO.Image.ImageData)
			Me.Data = data
		End Sub
	End Class

End Namespace
