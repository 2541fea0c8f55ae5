' Draws member documents as PDFs with iText 7, then opens each finished file with OpenDocument
' from Module1. Both methods follow the same order: create the writer, PdfDocument and Document,
' make sure a first page exists, and draw text and images on it through a PdfCanvas at fixed point
' positions. They then close the document, PDF and writer, in that order, before opening the file.
' Background and signature images are loaded by bare file name, so they must be in the process's
' current directory, and fonts come from fixed paths under C:/Windows/Fonts.
Imports System.Drawing.Drawing2D
Imports System.IO
Imports System.Windows.Forms
Imports iText.IO.Font.Constants
Imports iText.IO.Image
Imports iText.Kernel.Font
Imports iText.Kernel.Geom
Imports iText.Kernel.Pdf
Imports iText.Kernel.Pdf.Canvas
Imports iText.Layout
Imports iText.Layout.Element

' add from NuGet: itext7

Public Class PDFUtilities
	''' <summary>
	''' Draws line1 and line2 at fixed positions on a certificate background and places the
	''' signature image from DefaultSignature.jpg. line1 drops from 16 to 12 points when it is
	''' longer than 27 characters, while line2 is always 16 points.
	''' </summary>
	Public Shared Sub Certificate(ByVal filename As String, ByVal line1 As String, ByVal line2 As String, signature As Bitmap)
		Dim writer As New PdfWriter(filename)
		Dim pdf As New PdfDocument(writer)
		Dim document As New Document(pdf, PageSize.LETTER)
		Dim img = New iText.Layout.Element.Image(iText.IO.Image.ImageDataFactory.Create("MemberCert.jpg"))
		Dim sig As ImageData = iText.IO.Image.ImageDataFactory.Create("DefaultSignature.jpg")
		Dim pointsize As Integer = 16
		If line1.Length > 27 Then
			pointsize = 12
		End If

		' Adding the image creates the first page, and the PdfCanvas below needs that page, so
		' this must come before GetFirstPage.
		document.Add(img)

		Dim pdfCanvas As New PdfCanvas(pdf.GetFirstPage)
		pdfCanvas.BeginText().SetFontAndSize(PdfFontFactory.CreateFont("C:/Windows/Fonts/Consolab.ttf", "Identity-H"), pointsize).MoveText(185, 182.5).ShowText(line1).EndText()
		pdfCanvas.BeginText().SetFontAndSize(PdfFontFactory.CreateFont("C:/Windows/Fonts/Consolab.ttf", "Identity-H"), 16).MoveText(475, 137).ShowText(line2).EndText()
		' Drawn at its own width, with its lower-left corner at (400, 90) in points from the
		' page's bottom-left.
		pdfCanvas.AddImage(sig, 400, 90, sig.GetWidth, False)

		' Closing before OpenDocument leaves the file complete and unlocked for the viewer.
		document.Close()
		pdf.Close()
		writer.Close()
		OpenDocument(filename)

	End Sub

	''' <summary>
	''' Lays out a membership card near the top-left of a letter page: the card image is 241 points
	''' wide at x = 10, and the three lines are centred horizontally. All three lines use 10-point
	''' text when line1 is longer than 28 characters, and 12-point text otherwise.
	''' </summary>
	Public Shared Sub Card(ByVal filename As String, ByVal line1 As String, ByVal line2 As String, ByVal line3 As String)

		Dim writer As New PdfWriter(filename)
		Dim pointsize As Single

		If line1.Length > 28 Then
			pointsize = 10
		Else
			pointsize = 12
		End If
		Dim font As System.Drawing.Font

		Dim pdf As New PdfDocument(writer)
		Dim document As New Document(pdf, PageSize.LETTER)
		Dim NormalFont As PdfFont = PdfFontFactory.CreateFont("C:/Windows/Fonts/Arialbd.ttf", "Identity-H")
		font = New System.Drawing.Font("Arial", pointsize, System.Drawing.FontStyle.Bold)
		Dim size As System.Drawing.Size = TextRenderer.MeasureText(line1, font)
		Dim start As Single = 10 + (241 - (size.Width / 1.33333)) / 2
		Dim size2 As System.Drawing.Size = TextRenderer.MeasureText(line3, font)
		Dim start2 As Single = 10 + (311 - (size2.Width / 1.33333)) / 2

		Dim size3 As System.Drawing.Size = TextRenderer.MeasureText(line2, font)
		Dim start3 As Single = 10 + (311 - (size3.Width / 1.33333)) / 2
		font.Dispose()

		' Nothing has been added through the Document, so a page must be created here before
		' GetFirstPage can return one.
		pdf.AddNewPage()

		Dim img = iText.IO.Image.ImageDataFactory.Create("BrabeZa_Membercard.jpg")
		Dim sig As ImageData = iText.IO.Image.ImageDataFactory.Create("DefaultSignature.jpg")

		Dim pdfCanvas As New PdfCanvas(pdf.GetFirstPage)
		pdfCanvas.AddImage(img, 10, 632, 241, False)
		pdfCanvas.BeginText().SetFontAndSize(NormalFont, pointsize).MoveText(start, 723).ShowText(line1).EndText()
		pdfCanvas.BeginText().SetFontAndSize(NormalFont, pointsize).MoveText(start3, 681).ShowText(line2).EndText()
		pdfCanvas.BeginText().SetFontAndSize(NormalFont, pointsize).MoveText(start2, 670).ShowText(line3).EndText()

		' The signature is scaled to 115 points wide.
		pdfCanvas.AddImage(sig, 120, 633, 115, False)

		document.Close()
		pdf.Close()
		writer.Close()
		OpenDocument(filename)


	End Sub


End Class
