' Fills the template 14.pdf, loaded from PathModelli, with one record's values and then passes the
' processor to SalvaFile. CreaFoglio14 draws CF, the MODULO characters and selected entries of
' Dato as black 8-point Lucida Console text at fixed positions, all on the last page of the
' template. Before each draw, the point goes through ConvertCoordinates with that page and 96, 96.
' Most amounts go through FormattaADestra, the two flags go through DaBooleanAX, and a few codes
' are drawn exactly as received. Nothing reaches the page until AddToPageForeground runs, and
' SalvaFile must run before the Using blocks dispose the processor.
Imports System.Drawing


Partial Public Class clsStampaModelloOrdinario

    ''' <summary>
    ''' Dato is read at fixed indices up to 138, so the array needs at least 139 elements or an
    ''' IndexOutOfRangeException stops the method before anything is saved. Arrays are passed by
    ''' reference even with ByVal, so the changes made here to Dato(6) and Dato(36) are visible to
    ''' the caller afterwards.
    ''' </summary>
    Public Sub CreaFoglio14(ByVal Dato() As String, ByVal PROGRESSIVO As String, ByVal MODULO As String, ByVal CF As String)


        Dim Pagina As Short = 0

        Dim Mod1 As String = ""
        Dim Mod2 As String = ""

        Dim riga As Integer = 0

        ' The three Using blocks are disposed in reverse order (font, then graphics, then
        ' processor) when the method ends, including when an exception is thrown. That is why
        ' SalvaFile has to be called inside them.
        Using processor As DevExpress.Pdf.PdfDocumentProcessor = New DevExpress.Pdf.PdfDocumentProcessor()

        ' The path is built by appending a backslash and the file name to PathModelli. If the load
        ' fails, the exception leaves the method and only the processor needs disposing.
        processor.LoadDocument(PathModelli & "\14.pdf")

        ' The PdfGraphics object only records drawing commands. They become page content when
        ' AddToPageForeground is called at the end.
        Using g As DevExpress.Pdf.PdfGraphics = processor.CreateGraphics()

        Dim Pagine As IList(Of DevExpress.Pdf.PdfPage) = processor.Document.Pages
        ' Only the last page is filled. For a one-page template this is also the first page. A
        ' template with no pages would make the index -1 and throw.
        Dim pgs As DevExpress.Pdf.PdfPage = Pagine(Pagine.Count - 1)
        ' Brushes.Black is a shared stock brush, so it is not placed in a Using block and is never
        ' disposed here.
        Dim BrushStringa As SolidBrush = Brushes.Black
        ' Lucida Console is fixed-pitch, so strings with the same number of characters take the
        ' same width. Text drawn from the same x therefore ends at the same point, which keeps the
        ' formatted columns in line.
        Using Carattere As New Font("Lucida Console", 8, FontStyle.Regular)

        Dim CoordinateScritta As PointF
        Dim puntoconvertito As PointF

        ' CF is drawn unchanged at y 27, the same line that holds the MODULO characters further
        ' right.
        CoordinateScritta = New PointF(128, 27)
        puntoconvertito = ConvertCoordinates(CoordinateScritta, pgs, 96, 96)
        g.DrawString(CF, Carattere, BrushStringa, puntoconvertito)

        ' MODULO fills two adjacent character boxes at x 544 and 560. With two characters, for
        ' example "12", the "1" goes at 544 and the "2" at 560.
        If Len(MODULO) = 2 Then
            Mod1 = Mid(MODULO, 1, 1)
            Mod2 = Mid(MODULO, 2, 1)

            CoordinateScritta = New PointF(544, 27)
            puntoconvertito = ConvertCoordinates(CoordinateScritta, pgs, 96, 96)
            g.DrawString(Mod1, Carattere, BrushStringa, puntoconvertito)

            CoordinateScritta = New PointF(560, 27)
            puntoconvertito = ConvertCoordinates(CoordinateScritta, pgs, 96, 96)
            g.DrawString(Mod2, Carattere, BrushStringa, puntoconvertito)
        ElseIf Len(MODULO) = 1 Then
            ' A single character goes in the right-hand box at 560, so "7" appears as if
            ' right-aligned and 544 stays blank. Any other length, including an empty string or
            ' Nothing (Len returns 0 for both), draws nothing at all.
            Mod1 = Mid(MODULO, 1, 1)

            CoordinateScritta = New PointF(560, 27)
            puntoconvertito = ConvertCoordinates(CoordinateScritta, pgs, 96, 96)
            g.DrawString(Mod1, Carattere, BrushStringa, puntoconvertito)
        End If


        ' riga holds the y of the current row and only changes between rows, while x picks the
        ' column. From 95 to 418 the rows are 36 units apart, except 131 to 167 is also 36, and
        ' the lower rows are spaced more tightly.
        riga = 95
        CoordinateScritta = New PointF(131, riga)
        puntoconvertito = ConvertCoordinates(CoordinateScritta, pgs, 96, 96)
        g.DrawString(Dato(1), Carattere, BrushStringa, puntoconvertito)

        riga = 131
        CoordinateScritta = New PointF(168, riga)
        puntoconvertito = ConvertCoordinates(CoordinateScritta, pgs, 96, 96)
        g.DrawString(Dato(2), Carattere, BrushStringa, puntoconvertito)

        CoordinateScritta = New PointF(225, riga)
        puntoconvertito = ConvertCoordinates(CoordinateScritta, pgs, 96, 96)
        ' Dato(3) is passed through DaBooleanAX rather than drawn raw. Dato(36) gets the same
        ' treatment further down.
        g.DrawString(DaBooleanAX(Dato(3)), Carattere, BrushStringa, puntoconvertito)


        CoordinateScritta = New PointF(312, riga)
        puntoconvertito = ConvertCoordinates(CoordinateScritta, pgs, 96, 96)
        ' Amounts in the three-column rows use FormattaADestra with 18 and 2. The columns start at
        ' x 168 (or 131), 312 and 466, so one row places its three values about 144 to 154 units
        ' apart.
        g.DrawString(FormattaADestra(Dato(4), 18, 2), Carattere, BrushStringa, puntoconvertito)

        CoordinateScritta = New PointF(466, riga)
        puntoconvertito = ConvertCoordinates(CoordinateScritta, pgs, 96, 96)
        g.DrawString(FormattaADestra(Dato(5), 18, 2), Carattere, BrushStringa, puntoconvertito)

        riga = 167

        ' A value of exactly "0" is turned into an empty string, so this field is left blank
        ' instead of showing a zero. Any other value, such as "00", is drawn as it is. The blank
        ' replaces the element in the caller's array.
        If Dato(6) = "0" Then
            Dato(6) = ""
        End If

        CoordinateScritta = New PointF(131, riga)
        puntoconvertito = ConvertCoordinates(CoordinateScritta, pgs, 96, 96)
        g.DrawString(Dato(6), Carattere, BrushStringa, puntoconvertito)

        CoordinateScritta = New PointF(168, riga)
        puntoconvertito = ConvertCoordinates(CoordinateScritta, pgs, 96, 96)
        g.DrawString(FormattaADestra(Dato(7), 18, 2), Carattere, BrushStringa, puntoconvertito)

        CoordinateScritta = New PointF(312, riga)
        puntoconvertito = ConvertCoordinates(CoordinateScritta, pgs, 96, 96)
        g.DrawString(FormattaADestra(Dato(8), 18, 2), Carattere, BrushStringa, puntoconvertito)

        CoordinateScritta = New PointF(466, riga)
        puntoconvertito = ConvertCoordinates(CoordinateScritta, pgs, 96, 96)
        g.DrawString(FormattaADestra(Dato(9), 18, 2), Carattere, BrushStringa, puntoconvertito)


        riga = 203

        CoordinateScritta = New PointF(168, riga)
        puntoconvertito = ConvertCoordinates(CoordinateScritta, pgs, 96, 96)
        g.DrawString(FormattaADestra(Dato(10), 18, 2), Carattere, BrushStringa, puntoconvertito)

        CoordinateScritta = New PointF(312, riga)
        puntoconvertito = ConvertCoordinates(CoordinateScritta, pgs, 96, 96)
        g.DrawString(FormattaADestra(Dato(11), 18, 2), Carattere, BrushStringa, puntoconvertito)

        CoordinateScritta = New PointF(466, riga)
        puntoconvertito = ConvertCoordinates(CoordinateScritta, pgs, 96, 96)
        g.DrawString(FormattaADestra(Dato(12), 18, 2), Carattere, BrushStringa, puntoconvertito)


        riga = 239

        CoordinateScritta = New PointF(168, riga)
        puntoconvertito = ConvertCoordinates(CoordinateScritta, pgs, 96, 96)
        g.DrawString(FormattaADestra(Dato(13), 18, 2), Carattere, BrushStringa, puntoconvertito)

        CoordinateScritta = New PointF(312, riga)
        puntoconvertito = ConvertCoordinates(CoordinateScritta, pgs, 96, 96)
        g.DrawString(FormattaADestra(Dato(14), 18, 2), Carattere, BrushStringa, puntoconvertito)

        CoordinateScritta = New PointF(466, riga)
        puntoconvertito = ConvertCoordinates(CoordinateScritta, pgs, 96, 96)
        g.DrawString(FormattaADestra(Dato(15), 18, 2), Carattere, BrushStringa, puntoconvertito)


        riga = 275

        CoordinateScritta = New PointF(168, riga)
        puntoconvertito = ConvertCoordinates(CoordinateScritta, pgs, 96, 96)
        g.DrawString(FormattaADestra(Dato(16), 18, 2), Carattere, BrushStringa, puntoconvertito)

        CoordinateScritta = New PointF(312, riga)
        puntoconvertito = ConvertCoordinates(CoordinateScritta, pgs, 96, 96)
        g.DrawString(FormattaADestra(Dato(17), 18, 2), Carattere, BrushStringa, puntoconvertito)

        CoordinateScritta = New PointF(466, riga)
        puntoconvertito = ConvertCoordinates(CoordinateScritta, pgs, 96, 96)
        g.DrawString(FormattaADestra(Dato(18), 18, 2), Carattere, BrushStringa, puntoconvertito)


        riga = 311

        CoordinateScritta = New PointF(168, riga)
        puntoconvertito = ConvertCoordinates(CoordinateScritta, pgs, 96, 96)
        g.DrawString(FormattaADestra(Dato(19), 18, 2), Carattere, BrushStringa, puntoconvertito)

        CoordinateScritta = New PointF(312, riga)
        puntoconvertito = ConvertCoordinates(CoordinateScritta, pgs, 96, 96)
        g.DrawString(FormattaADestra(Dato(20), 18, 2), Carattere, BrushStringa, puntoconvertito)

        CoordinateScritta = New PointF(466, riga)
        puntoconvertito = ConvertCoordinates(CoordinateScritta, pgs, 96, 96)
        ' This row reads Dato(19), Dato(20) and then Dato(22). Index 21 is not drawn anywhere in
        ' this method.
        g.DrawString(FormattaADestra(Dato(22), 18, 2), Carattere, BrushStringa, puntoconvertito)

        riga = 346

        CoordinateScritta = New PointF(168, riga)
        puntoconvertito = ConvertCoordinates(CoordinateScritta, pgs, 96, 96)
        ' Dato(29) to Dato(33) on the rows at 346 and 382 are drawn without FormattaADestra, so
        ' they appear exactly as stored in the array.
        g.DrawString(Dato(29), Carattere, BrushStringa, puntoconvertito)

        CoordinateScritta = New PointF(312, riga)
        puntoconvertito = ConvertCoordinates(CoordinateScritta, pgs, 96, 96)
        g.DrawString(Dato(30), Carattere, BrushStringa, puntoconvertito)

        riga = 382

        CoordinateScritta = New PointF(168, riga)
        puntoconvertito = ConvertCoordinates(CoordinateScritta, pgs, 96, 96)
        g.DrawString(Dato(31), Carattere, BrushStringa, puntoconvertito)

        CoordinateScritta = New PointF(312, riga)
        puntoconvertito = ConvertCoordinates(CoordinateScritta, pgs, 96, 96)
        g.DrawString(Dato(32), Carattere, BrushStringa, puntoconvertito)

        CoordinateScritta = New PointF(450, riga)
        puntoconvertito = ConvertCoordinates(CoordinateScritta, pgs, 96, 96)
        g.DrawString(Dato(33), Carattere, BrushStringa, puntoconvertito)

        riga = 418

        CoordinateScritta = New PointF(168, riga)
        puntoconvertito = ConvertCoordinates(CoordinateScritta, pgs, 96, 96)
        g.DrawString(FormattaADestra(Dato(34), 18, 2), Carattere, BrushStringa, puntoconvertito)

        CoordinateScritta = New PointF(312, riga)
        puntoconvertito = ConvertCoordinates(CoordinateScritta, pgs, 96, 96)
        g.DrawString(FormattaADestra(Dato(35), 18, 2), Carattere, BrushStringa, puntoconvertito)

        ' When Prova is set, Dato(36) is overwritten with "1" before it goes through DaBooleanAX.
        ' The overwrite also stays in the caller's array after the method returns.
        If Prova Then
            Dato(36) = "1"
        End If

        CoordinateScritta = New PointF(464, riga)
        puntoconvertito = ConvertCoordinates(CoordinateScritta, pgs, 96, 96)
        g.DrawString(DaBooleanAX(Dato(36)), Carattere, BrushStringa, puntoconvertito)

        riga = 455

        CoordinateScritta = New PointF(168, riga)
        puntoconvertito = ConvertCoordinates(CoordinateScritta, pgs, 96, 96)
        ' This row has four columns at 168, 262, 370 and 478, which are closer together than in
        ' the three-column rows. The width argument therefore drops from 18 to 13.
        g.DrawString(FormattaADestra(Dato(37), 13, 2), Carattere, BrushStringa, puntoconvertito)

        CoordinateScritta = New PointF(262, riga)
        puntoconvertito = ConvertCoordinates(CoordinateScritta, pgs, 96, 96)
        g.DrawString(FormattaADestra(Dato(38), 13, 2), Carattere, BrushStringa, puntoconvertito)

        CoordinateScritta = New PointF(370, riga)
        puntoconvertito = ConvertCoordinates(CoordinateScritta, pgs, 96, 96)
        g.DrawString(FormattaADestra(Dato(39), 13, 2), Carattere, BrushStringa, puntoconvertito)

        CoordinateScritta = New PointF(478, riga)
        puntoconvertito = ConvertCoordinates(CoordinateScritta, pgs, 96, 96)
        g.DrawString(FormattaADestra(Dato(40), 13, 2), Carattere, BrushStringa, puntoconvertito)

        riga = 496

        CoordinateScritta = New PointF(168, riga)
        puntoconvertito = ConvertCoordinates(CoordinateScritta, pgs, 96, 96)
        ' The row at 496 fills only the first two columns. Indices 43 to 51 are skipped before the
        ' next row.
        g.DrawString(FormattaADestra(Dato(41), 18, 2), Carattere, BrushStringa, puntoconvertito)

        CoordinateScritta = New PointF(312, riga)
        puntoconvertito = ConvertCoordinates(CoordinateScritta, pgs, 96, 96)
        g.DrawString(FormattaADestra(Dato(42), 18, 2), Carattere, BrushStringa, puntoconvertito)

        riga = 520

        CoordinateScritta = New PointF(312, riga)
        puntoconvertito = ConvertCoordinates(CoordinateScritta, pgs, 96, 96)
        ' Dato(52) is drawn raw, and this row starts at the middle column, 312. Dato(53) then goes
        ' through FormattaADestra in the right column.
        g.DrawString(Dato(52), Carattere, BrushStringa, puntoconvertito)

        CoordinateScritta = New PointF(466, riga)
        puntoconvertito = ConvertCoordinates(CoordinateScritta, pgs, 96, 96)
        g.DrawString(FormattaADestra(Dato(53), 18, 2), Carattere, BrushStringa, puntoconvertito)

        riga = 543

        CoordinateScritta = New PointF(168, riga)
        puntoconvertito = ConvertCoordinates(CoordinateScritta, pgs, 96, 96)
        g.DrawString(FormattaADestra(Dato(54), 18, 2), Carattere, BrushStringa, puntoconvertito)

        CoordinateScritta = New PointF(312, riga)
        puntoconvertito = ConvertCoordinates(CoordinateScritta, pgs, 96, 96)
        g.DrawString(FormattaADestra(Dato(55), 18, 2), Carattere, BrushStringa, puntoconvertito)

        CoordinateScritta = New PointF(466, riga)
        puntoconvertito = ConvertCoordinates(CoordinateScritta, pgs, 96, 96)
        g.DrawString(FormattaADestra(Dato(56), 18, 2), Carattere, BrushStringa, puntoconvertito)

        riga = 568

        CoordinateScritta = New PointF(168, riga)
        puntoconvertito = ConvertCoordinates(CoordinateScritta, pgs, 96, 96)
        g.DrawString(FormattaADestra(Dato(57), 18, 2), Carattere, BrushStringa, puntoconvertito)

        CoordinateScritta = New PointF(312, riga)
        puntoconvertito = ConvertCoordinates(CoordinateScritta, pgs, 96, 96)
        g.DrawString(FormattaADestra(Dato(58), 18, 2), Carattere, BrushStringa, puntoconvertito)

        CoordinateScritta = New PointF(466, riga)
        puntoconvertito = ConvertCoordinates(CoordinateScritta, pgs, 96, 96)
        g.DrawString(FormattaADestra(Dato(59), 18, 2), Carattere, BrushStringa, puntoconvertito)

        riga = 592

        CoordinateScritta = New PointF(168, riga)
        puntoconvertito = ConvertCoordinates(CoordinateScritta, pgs, 96, 96)
        g.DrawString(FormattaADestra(Dato(60), 18, 2), Carattere, BrushStringa, puntoconvertito)

        CoordinateScritta = New PointF(312, riga)
        puntoconvertito = ConvertCoordinates(CoordinateScritta, pgs, 96, 96)
        g.DrawString(FormattaADestra(Dato(61), 18, 2), Carattere, BrushStringa, puntoconvertito)

        CoordinateScritta = New PointF(466, riga)
        puntoconvertito = ConvertCoordinates(CoordinateScritta, pgs, 96, 96)
        g.DrawString(FormattaADestra(Dato(62), 18, 2), Carattere, BrushStringa, puntoconvertito)

        riga = 622

        ' The three values of the row at 622 are drawn raw at 140, 291 and 444, which differ from
        ' the 168/312/466 grid used above.
        CoordinateScritta = New PointF(140, riga)
        puntoconvertito = ConvertCoordinates(CoordinateScritta, pgs, 96, 96)
        g.DrawString(Dato(71), Carattere, BrushStringa, puntoconvertito)

        CoordinateScritta = New PointF(291, riga)
        puntoconvertito = ConvertCoordinates(CoordinateScritta, pgs, 96, 96)
        g.DrawString(Dato(72), Carattere, BrushStringa, puntoconvertito)

        CoordinateScritta = New PointF(444, riga)
        puntoconvertito = ConvertCoordinates(CoordinateScritta, pgs, 96, 96)
        g.DrawString(Dato(73), Carattere, BrushStringa, puntoconvertito)


        '2° RIGO RIPETUTO

        riga = 659

        ' The repeated rows at 659 and 683 share one layout. The first value of each is drawn raw
        ' at 140, and the next three go through FormattaADestra with width 13 at 291, 377 and 477.
        ' The second row reads the indices 4 higher: 105 to 108 instead of 101 to 104.
        CoordinateScritta = New PointF(140, riga)
        puntoconvertito = ConvertCoordinates(CoordinateScritta, pgs, 96, 96)
        g.DrawString(Dato(101), Carattere, BrushStringa, puntoconvertito)

        CoordinateScritta = New PointF(291, riga)
        puntoconvertito = ConvertCoordinates(CoordinateScritta, pgs, 96, 96)
        g.DrawString(FormattaADestra(Dato(102), 13, 2), Carattere, BrushStringa, puntoconvertito)

        CoordinateScritta = New PointF(377, riga)
        puntoconvertito = ConvertCoordinates(CoordinateScritta, pgs, 96, 96)
        g.DrawString(FormattaADestra(Dato(103), 13, 2), Carattere, BrushStringa, puntoconvertito)

        CoordinateScritta = New PointF(477, riga)
        puntoconvertito = ConvertCoordinates(CoordinateScritta, pgs, 96, 96)
        g.DrawString(FormattaADestra(Dato(104), 13, 2), Carattere, BrushStringa, puntoconvertito)

        riga = 683

        CoordinateScritta = New PointF(140, riga)
        puntoconvertito = ConvertCoordinates(CoordinateScritta, pgs, 96, 96)
        g.DrawString(Dato(105), Carattere, BrushStringa, puntoconvertito)

        CoordinateScritta = New PointF(291, riga)
        puntoconvertito = ConvertCoordinates(CoordinateScritta, pgs, 96, 96)
        g.DrawString(FormattaADestra(Dato(106), 13, 2), Carattere, BrushStringa, puntoconvertito)

        CoordinateScritta = New PointF(377, riga)
        puntoconvertito = ConvertCoordinates(CoordinateScritta, pgs, 96, 96)
        g.DrawString(FormattaADestra(Dato(107), 13, 2), Carattere, BrushStringa, puntoconvertito)

        CoordinateScritta = New PointF(477, riga)
        puntoconvertito = ConvertCoordinates(CoordinateScritta, pgs, 96, 96)
        g.DrawString(FormattaADestra(Dato(108), 13, 2), Carattere, BrushStringa, puntoconvertito)

        riga = 737

        CoordinateScritta = New PointF(157, riga)
        puntoconvertito = ConvertCoordinates(CoordinateScritta, pgs, 96, 96)
        ' The last two rows use width 11 at x 157, 257, 396 and 490. Row 737 reads Dato(131) to
        ' Dato(134) and row 773 reads Dato(135) to Dato(138). Dato(138) is the highest index the
        ' method touches.
        g.DrawString(FormattaADestra(Dato(131), 11, 2), Carattere, BrushStringa, puntoconvertito)

        CoordinateScritta = New PointF(257, riga)
        puntoconvertito = ConvertCoordinates(CoordinateScritta, pgs, 96, 96)
        g.DrawString(FormattaADestra(Dato(132), 11, 2), Carattere, BrushStringa, puntoconvertito)

        CoordinateScritta = New PointF(396, riga)
        puntoconvertito = ConvertCoordinates(CoordinateScritta, pgs, 96, 96)
        g.DrawString(FormattaADestra(Dato(133), 11, 2), Carattere, BrushStringa, puntoconvertito)

        CoordinateScritta = New PointF(490, riga)
        puntoconvertito = ConvertCoordinates(CoordinateScritta, pgs, 96, 96)
        g.DrawString(FormattaADestra(Dato(134), 11, 2), Carattere, BrushStringa, puntoconvertito)

        riga = 773

        CoordinateScritta = New PointF(157, riga)
        puntoconvertito = ConvertCoordinates(CoordinateScritta, pgs, 96, 96)
        g.DrawString(FormattaADestra(Dato(135), 11, 2), Carattere, BrushStringa, puntoconvertito)

        CoordinateScritta = New PointF(257, riga)
        puntoconvertito = ConvertCoordinates(CoordinateScritta, pgs, 96, 96)
        g.DrawString(FormattaADestra(Dato(136), 11, 2), Carattere, BrushStringa, puntoconvertito)

        CoordinateScritta = New PointF(396, riga)
        puntoconvertito = ConvertCoordinates(CoordinateScritta, pgs, 96, 96)
        g.DrawString(FormattaADestra(Dato(137), 11, 2), Carattere, BrushStringa, puntoconvertito)

        CoordinateScritta = New PointF(490, riga)
        puntoconvertito = ConvertCoordinates(CoordinateScritta, pgs, 96, 96)
        g.DrawString(FormattaADestra(Dato(138), 11, 2), Carattere, BrushStringa, puntoconvertito)

        ' This call turns every recorded DrawString into foreground content of the last page. It
        ' must come after the final draw, because anything drawn later would not be part of this
        ' call.
        g.AddToPageForeground(pgs)
        ' SalvaFile receives the processor while it is still open, because the enclosing Using
        ' blocks only dispose it after this line.
        SalvaFile(processor)

        End Using
        End Using
        End Using

    End Sub


End Class
