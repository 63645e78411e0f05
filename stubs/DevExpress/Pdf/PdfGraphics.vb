' Stand-in for DevExpress.Pdf.PdfGraphics over PDFsharp: DrawString records the text, and
' AddToPageForeground draws it on the page. Points are world units of 1/96 inch from the page's
' top-left corner, each the text's top-left; line breaks start new lines. Every font is drawn
' with DejaVu Sans Mono, a monospace font found on Linux ("Lucida Console" is not).


Namespace DevExpress.Pdf

    Public Class PdfGraphics
        Implements IDisposable

        Private Structure Scritta
            Dim Testo As String
            Dim Dimensione As Double
            Dim Colore As Color
            Dim Punto As PointF
        End Structure

        Private ReadOnly Scritte As New List(Of Scritta)

        Shared Sub New()
            If GlobalFontSettings.FontResolver Is Nothing Then GlobalFontSettings.FontResolver = New CaratteriMonospazio
        End Sub

        ''' <summary>Nothing or "" draws nothing.</summary>
        Public Sub DrawString(ByVal text As String, ByVal font As Font, ByVal brush As SolidBrush, ByVal point As PointF)
            If String.IsNullOrEmpty(text) Then Exit Sub
            Scritte.Add(New Scritta With {.Testo = text, .Dimensione = font.SizeInPoints, .Colore = brush.Color, .Punto = point})
        End Sub

        Public Sub AddToPageForeground(ByVal page As PdfPage)
            Using G As XGraphics = XGraphics.FromPdfPage(page.Pagina, XGraphicsPdfPageOptions.Append)
                For Each S As Scritta In Scritte
                    Dim Carattere As New XFont(CaratteriMonospazio.FAMIGLIA, S.Dimensione)
                    Dim Pennello As New XSolidBrush(XColor.FromArgb(S.Colore.A, S.Colore.R, S.Colore.G, S.Colore.B))
                    Dim Y As Double = S.Punto.Y * 72 / 96
                    ' Line breaks in the text start new lines below the first.
                    For Each Riga As String In S.Testo.Replace(vbCr, "").Split(CChar(vbLf))
                        If Riga <> "" Then G.DrawString(Riga, Carattere, Pennello, S.Punto.X * 72 / 96, Y, XStringFormats.TopLeft)
                        Y += Carattere.GetHeight()
                    Next
                Next
            End Using
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            Scritte.Clear()
        End Sub

    End Class

    ''' <summary>Resolves every font family to DejaVu Sans Mono (Debian's fonts-dejavu-core).</summary>
    Friend Class CaratteriMonospazio
        Implements IFontResolver

        Friend Const FAMIGLIA As String = "DejaVu Sans Mono"
        Private Const FILE_CARATTERE As String = "/usr/share/fonts/truetype/dejavu/DejaVuSansMono.ttf"

        Public Function ResolveTypeface(familyName As String, bold As Boolean, italic As Boolean) As FontResolverInfo Implements IFontResolver.ResolveTypeface
            Return New FontResolverInfo("DejaVuSansMono")
        End Function

        Public Function GetFont(faceName As String) As Byte() Implements IFontResolver.GetFont
            Return File.ReadAllBytes(FILE_CARATTERE)
        End Function
    End Class

End Namespace
