Partial Public Class clsStampaModelloSintetico

    ''' <summary>
    ''' Fills the last page of template 1.pdf with the company and recipient data of BLANK, as set
    ''' in IniziaStampa: 0 year, 1-11 company, 12-37 and 41-44 recipient, 38-40 signature date.
    ''' </summary>
    Public Sub CreaFoglio1(ByVal Dato() As String)
        ' Dato is read at indices 0 to 26, 28 to 41, 43 and 44, so it must have at least 45
        ' entries. Indices 27, 31 and 42 are never drawn on this page.
        Dim PdfProcessor As New PdfDocumentProcessor
        ' This method has no Try block, so any exception from loading the template or from drawing
        ' goes back to the caller.
        PdfProcessor.LoadDocument(PathModelli & "\1.pdf")
        Dim g As PdfGraphics = PdfProcessor.CreateGraphics()
        Dim pages As IList(Of PdfPage) = PdfProcessor.Document.Pages
        ' Only the last page of the template is written to. With a two-page template the text
        ' lands on page index 1, and an empty template would make the index -1.
        Dim page As PdfPage = pages(pages.Count - 1)
        ' Brushes.Black is the shared system brush, so only the font is disposed at the end.
        Dim brush As SolidBrush = Brushes.Black
        ' Lucida Console is fixed-width, so character positions on the page depend only on string
        ' length.
        Dim font As New Font("Lucida Console", 8, FontStyle.Regular)

        'ANNO
        g.DrawString(Dato(0), font, brush, BasCostanti.ConvertCoordinates(New PointF(477, 73), page, 96, 96))
        'SOSTITUTO: CF, DENOMINAZIONE, NOME
        g.DrawString(Dato(1), font, brush, BasCostanti.ConvertCoordinates(New PointF(125, 155), page, 96, 96))
        ' Every point goes through BasCostanti.ConvertCoordinates with 96 and 96, so all positions
        ' here share one scale. Fields with the same y, here 155, sit on one row.
        g.DrawString(Dato(2), font, brush, BasCostanti.ConvertCoordinates(New PointF(269, 155), page, 96, 96))
        g.DrawString(Dato(3), font, brush, BasCostanti.ConvertCoordinates(New PointF(442, 155), page, 96, 96))
        'COMUNE, PROV, CAP, INDIRIZZO
        g.DrawString(Dato(4), font, brush, BasCostanti.ConvertCoordinates(New PointF(125, 191), page, 96, 96))
        ' Dato(5) starts only 35 units before Dato(6), and DrawString at a point does not clip. A
        ' long value therefore runs over the next field.
        g.DrawString(Dato(5), font, brush, BasCostanti.ConvertCoordinates(New PointF(320, 191), page, 96, 96))
        g.DrawString(Dato(6), font, brush, BasCostanti.ConvertCoordinates(New PointF(355, 191), page, 96, 96))
        g.DrawString(Dato(7), font, brush, BasCostanti.ConvertCoordinates(New PointF(399, 191), page, 96, 96))
        'TELEFONO, EMAIL, CODICE ATTIVITA, CODICE SEDE
        g.DrawString(Dato(8), font, brush, BasCostanti.ConvertCoordinates(New PointF(125, 227), page, 96, 96))
        g.DrawString(Dato(9), font, brush, BasCostanti.ConvertCoordinates(New PointF(269, 227), page, 96, 96))
        g.DrawString(Dato(10), font, brush, BasCostanti.ConvertCoordinates(New PointF(442, 227), page, 96, 96))
        g.DrawString(Dato(11), font, brush, BasCostanti.ConvertCoordinates(New PointF(521, 227), page, 96, 96))

        'PERCIPIENTE: CF, COGNOME, NOME
        g.DrawString(Dato(12), font, brush, BasCostanti.ConvertCoordinates(New PointF(125, 299), page, 96, 96))
        g.DrawString(Dato(13), font, brush, BasCostanti.ConvertCoordinates(New PointF(269, 299), page, 96, 96))
        g.DrawString(Dato(14), font, brush, BasCostanti.ConvertCoordinates(New PointF(442, 299), page, 96, 96))
        'SESSO, NASCITA (GIORNO, MESE, ANNO, COMUNE, PROV), CATEGORIE PARTICOLARI, EVENTI ECCEZIONALI
        g.DrawString(Dato(15), font, brush, BasCostanti.ConvertCoordinates(New PointF(125, 335), page, 96, 96))
        ' The x steps 125, 147, 172 and 197 put the sex and the three birth-date parts in adjacent
        ' boxes. Dato(19) at 239 has room up to 442.
        g.DrawString(Dato(16), font, brush, BasCostanti.ConvertCoordinates(New PointF(147, 335), page, 96, 96))
        g.DrawString(Dato(17), font, brush, BasCostanti.ConvertCoordinates(New PointF(172, 335), page, 96, 96))
        g.DrawString(Dato(18), font, brush, BasCostanti.ConvertCoordinates(New PointF(197, 335), page, 96, 96))
        g.DrawString(Dato(19), font, brush, BasCostanti.ConvertCoordinates(New PointF(239, 335), page, 96, 96))
        ' Dato(20) to Dato(22) are drawn as given, without DaBooleanAX, so their entries must
        ' already hold the mark to show.
        g.DrawString(Dato(20), font, brush, BasCostanti.ConvertCoordinates(New PointF(442, 335), page, 96, 96))
        g.DrawString(Dato(21), font, brush, BasCostanti.ConvertCoordinates(New PointF(485, 335), page, 96, 96))
        g.DrawString(Dato(22), font, brush, BasCostanti.ConvertCoordinates(New PointF(521, 335), page, 96, 96))
        'CASI DI ESCLUSIONE, STATO ESTERO
        g.DrawString(Dato(23), font, brush, BasCostanti.ConvertCoordinates(New PointF(125, 371), page, 96, 96))
        ' Dato(41) is drawn out of index order on the row of Dato(23), at y = 371. The array order
        ' does not follow the page layout.
        g.DrawString(Dato(41), font, brush, BasCostanti.ConvertCoordinates(New PointF(269, 371), page, 96, 96))
        'DOMICILIO FISCALE 2025 E 2026: COMUNE, PROV, CODICE COMUNE
        g.DrawString(Dato(24), font, brush, BasCostanti.ConvertCoordinates(New PointF(125, 407), page, 96, 96))
        g.DrawString(Dato(25), font, brush, BasCostanti.ConvertCoordinates(New PointF(363, 407), page, 96, 96))
        g.DrawString(Dato(26), font, brush, BasCostanti.ConvertCoordinates(New PointF(442, 407), page, 96, 96))
        ' The second domicile row repeats the x positions of the first, 125, 363 and 442, 36 units
        ' lower.
        g.DrawString(Dato(28), font, brush, BasCostanti.ConvertCoordinates(New PointF(125, 443), page, 96, 96))
        g.DrawString(Dato(29), font, brush, BasCostanti.ConvertCoordinates(New PointF(363, 443), page, 96, 96))
        g.DrawString(Dato(30), font, brush, BasCostanti.ConvertCoordinates(New PointF(442, 443), page, 96, 96))
        'RAPPRESENTANTE
        g.DrawString(Dato(32), font, brush, BasCostanti.ConvertCoordinates(New PointF(125, 479), page, 96, 96))
        'ESTERO: CF, LOCALITA, INDIRIZZO
        g.DrawString(Dato(33), font, brush, BasCostanti.ConvertCoordinates(New PointF(125, 515), page, 96, 96))
        g.DrawString(Dato(34), font, brush, BasCostanti.ConvertCoordinates(New PointF(269, 515), page, 96, 96))
        g.DrawString(Dato(35), font, brush, BasCostanti.ConvertCoordinates(New PointF(399, 515), page, 96, 96))
        'NON RESIDENTI SCHUMACKER, CODICE STATO, LUOGO DI ATTINENZA, FRONTALIERE
        g.DrawString(BasCostanti.DaBooleanAX(Dato(36)), font, brush, BasCostanti.ConvertCoordinates(New PointF(125, 551), page, 96, 96))
        ' Flags 36, 43 and 44 go through BasCostanti.DaBooleanAX, while the code in Dato(37)
        ' prints as stored.
        g.DrawString(Dato(37), font, brush, BasCostanti.ConvertCoordinates(New PointF(147, 551), page, 96, 96))
        g.DrawString(BasCostanti.DaBooleanAX(Dato(43)), font, brush, BasCostanti.ConvertCoordinates(New PointF(199, 551), page, 96, 96))
        g.DrawString(BasCostanti.DaBooleanAX(Dato(44)), font, brush, BasCostanti.ConvertCoordinates(New PointF(239, 551), page, 96, 96))
        'DATA (GIORNO, MESE, ANNO) E FIRMA
        g.DrawString(Dato(38), font, brush, BasCostanti.ConvertCoordinates(New PointF(125, 600), page, 96, 96))
        g.DrawString(Dato(39), font, brush, BasCostanti.ConvertCoordinates(New PointF(147, 600), page, 96, 96))
        g.DrawString(Dato(40), font, brush, BasCostanti.ConvertCoordinates(New PointF(172, 600), page, 96, 96))
        ' The signature comes from the FIRMA field of the instance, not from Dato, so it must be
        ' set before this call.
        g.DrawString(FIRMA, font, brush, BasCostanti.ConvertCoordinates(New PointF(239, 600), page, 96, 96))

        ' Until this call the text exists only in g. Passing the processor to SalvaFile earlier
        ' would hand over the bare template.
        g.AddToPageForeground(page)

        SalvaFile(PdfProcessor)
        ' g and font are released only after SalvaFile returns, so they stay valid while the page
        ' is saved.
        g.Dispose()
        font.Dispose()
    End Sub

    ''' <summary>
    ''' Fills the last page of template 6.pdf with CASE8 from G3: DC001 76-88 and 91-96
    ''' (pignoramenti, somme erogate, vecchi importi) and DF001 801-813 and 920. The amounts are
    ''' formatted in place, so the caller sees them changed.
    ''' </summary>
    Public Sub CreaFoglio6(ByVal Dato() As String, ByVal PROGRESSIVO As String, ByVal MODULO As String, ByVal CF As String)
        Dim PdfProcessor As New PdfDocumentProcessor
        PdfProcessor.LoadDocument(PathModelli & "\6.pdf")
        Dim g As PdfGraphics = PdfProcessor.CreateGraphics()
        Dim pages As IList(Of PdfPage) = PdfProcessor.Document.Pages
        Dim page As PdfPage = pages(pages.Count - 1)
        Dim brush As SolidBrush = Brushes.Black
        Dim font As New Font("Lucida Console", 8, FontStyle.Regular)
        Dim X As Integer
        Dim I As Integer

        ' The header is drawn through the same g, so the header and the body join one foreground
        ' layer.
        IntestaPagina(g, page, font, brush, MODULO, CF)

        ' All amount entries are formatted with the same arguments, 11 and 2, before any drawing.
        ' Dato must reach index 920, so it needs at least 921 entries.
        Dato(78) = BasCostanti.FormattaADestra(Dato(78), 11, 2)
        For I = 83 To 86
            Dato(I) = BasCostanti.FormattaADestra(Dato(I), 11, 2)
        Next
        Dato(88) = BasCostanti.FormattaADestra(Dato(88), 11, 2)
        Dato(92) = BasCostanti.FormattaADestra(Dato(92), 11, 2)
        For I = 801 To 813
            Dato(I) = BasCostanti.FormattaADestra(Dato(I), 11, 2)
        Next
        Dato(920) = BasCostanti.FormattaADestra(Dato(920), 11, 2)

        ' Dates "mm/yyyy" and "dd/mm" go in two boxes each, once the slash is taken out.
        Dato(76) = Replace(Dato(76), "/", "")
        Dato(77) = Replace(Dato(77), "/", "")
        Dato(93) = Replace(Dato(93), "/", "")
        Dato(94) = Replace(Dato(94), "/", "")

        'SEZIONE I: ESTREMI DI NOTIFICA, IMPORTO
        g.DrawString(Mid(Dato(76), 1, 2), font, brush, BasCostanti.ConvertCoordinates(New PointF(124, 76), page, 96, 96))
        ' The split is after the second character. "03/2025" becomes "032025", drawn as "03" at x
        ' 124 and "2025" at x 147. An empty entry gives two empty strings, because Mid returns ""
        ' when the start is past the end.
        g.DrawString(Mid(Dato(76), 3), font, brush, BasCostanti.ConvertCoordinates(New PointF(147, 76), page, 96, 96))
        g.DrawString(Mid(Dato(77), 1, 2), font, brush, BasCostanti.ConvertCoordinates(New PointF(197, 76), page, 96, 96))
        g.DrawString(Mid(Dato(77), 3), font, brush, BasCostanti.ConvertCoordinates(New PointF(220, 76), page, 96, 96))
        g.DrawString(Dato(78), font, brush, BasCostanti.ConvertCoordinates(New PointF(277, 76), page, 96, 96))
        'SEZIONE II
        g.DrawString(Dato(79), font, brush, BasCostanti.ConvertCoordinates(New PointF(135, 113), page, 96, 96))
        g.DrawString(Dato(80), font, brush, BasCostanti.ConvertCoordinates(New PointF(250, 113), page, 96, 96))
        g.DrawString(Dato(81), font, brush, BasCostanti.ConvertCoordinates(New PointF(135, 139), page, 96, 96))
        g.DrawString(Dato(82), font, brush, BasCostanti.ConvertCoordinates(New PointF(231, 139), page, 96, 96))
        g.DrawString(Dato(83), font, brush, BasCostanti.ConvertCoordinates(New PointF(292, 139), page, 96, 96))
        g.DrawString(Dato(84), font, brush, BasCostanti.ConvertCoordinates(New PointF(386, 139), page, 96, 96))
        g.DrawString(Dato(85), font, brush, BasCostanti.ConvertCoordinates(New PointF(135, 161), page, 96, 96))
        g.DrawString(Dato(86), font, brush, BasCostanti.ConvertCoordinates(New PointF(232, 161), page, 96, 96))
        g.DrawString(BasCostanti.DaBooleanAX(Dato(87)), font, brush, BasCostanti.ConvertCoordinates(New PointF(335, 161), page, 96, 96))
        g.DrawString(Dato(88), font, brush, BasCostanti.ConvertCoordinates(New PointF(386, 161), page, 96, 96))
        'SEZIONE III: CODICE, IMPORTO, DATE, ANNO, FLAG
        g.DrawString(Dato(91), font, brush, BasCostanti.ConvertCoordinates(New PointF(125, 205), page, 96, 96))
        ' Indices 89 and 90 are not read here, so section III draws 91 to 96 only.
        g.DrawString(Dato(92), font, brush, BasCostanti.ConvertCoordinates(New PointF(161, 205), page, 96, 96))
        ' The two parts of Dato(93) are only 19 units apart, against 23 in section I.
        g.DrawString(Mid(Dato(93), 1, 2), font, brush, BasCostanti.ConvertCoordinates(New PointF(335, 205), page, 96, 96))
        g.DrawString(Mid(Dato(93), 3), font, brush, BasCostanti.ConvertCoordinates(New PointF(354, 205), page, 96, 96))
        g.DrawString(Mid(Dato(94), 1, 2), font, brush, BasCostanti.ConvertCoordinates(New PointF(407, 205), page, 96, 96))
        g.DrawString(Mid(Dato(94), 3), font, brush, BasCostanti.ConvertCoordinates(New PointF(426, 205), page, 96, 96))
        g.DrawString(Dato(95), font, brush, BasCostanti.ConvertCoordinates(New PointF(478, 205), page, 96, 96))
        g.DrawString(BasCostanti.DaBooleanAX(Dato(96)), font, brush, BasCostanti.ConvertCoordinates(New PointF(545, 205), page, 96, 96))

        'DF001 801-813: five amounts a row at X 125, 212, 298, 385 and 471
        For I = 801 To 813
            ' X is an Integer, so 86.5 times the column is rounded to even on assignment. Columns
            ' 0 to 4 give 125, 211.5 to 212, 298, 384.5 to 384, and 471.
            X = 125 + 86.5 * ((I - 801) Mod 5)
            ' Integer division picks the row. 801 to 805 go at y 260, 806 to 810 at 296, and 811
            ' to 813 at 332. For I = 812: 11 Mod 5 = 1 gives X 212, and 11 \ 5 = 2 gives y 332.
            g.DrawString(Dato(I), font, brush, BasCostanti.ConvertCoordinates(New PointF(X, 260 + 36 * ((I - 801) \ 5)), page, 96, 96))
        Next
        ' y 368 is one row step, 36 units, below the last amount row at 332.
        g.DrawString(Dato(920), font, brush, BasCostanti.ConvertCoordinates(New PointF(125, 368), page, 96, 96))

        ' The same order as on the other pages applies: text first goes to the foreground, then
        ' the processor goes to SalvaFile.
        g.AddToPageForeground(page)

        SalvaFile(PdfProcessor)
        g.Dispose()
        font.Dispose()
    End Sub

    ''' <summary>
    ''' Fills the last page of template 7.pdf with the annotations of the module, one line of the
    ''' text under the other.
    ''' </summary>
    Public Sub CreaFoglio7(ByVal Annotazioni As String, ByVal PROGRESSIVO As String, ByVal MODULO As String, ByVal CF As String)
        Dim PdfProcessor As New PdfDocumentProcessor
        PdfProcessor.LoadDocument(PathModelli & "\7.pdf")
        Dim g As PdfGraphics = PdfProcessor.CreateGraphics()
        Dim pages As IList(Of PdfPage) = PdfProcessor.Document.Pages
        Dim page As PdfPage = pages(pages.Count - 1)
        Dim brush As SolidBrush = Brushes.Black
        Dim font As New Font("Lucida Console", 8, FontStyle.Regular)

        ' PROGRESSIVO is taken but not drawn. Only MODULO and CF reach the header.
        IntestaPagina(g, page, font, brush, MODULO, CF)

        'ANNOTAZIONI
        g.DrawString(Annotazioni, font, brush, BasCostanti.ConvertCoordinates(New PointF(58, 76), page, 96, 96))

        g.AddToPageForeground(page)

        SalvaFile(PdfProcessor)
        g.Dispose()
        font.Dispose()
    End Sub

    ''' <summary>
    ''' The header of a module page: the recipient's CF at (128, 27) and the module number, one
    ''' character a box at 544 and 560 (a single character goes in the right box).
    ''' </summary>
    Private Sub IntestaPagina(ByVal g As PdfGraphics, ByVal page As PdfPage, ByVal font As Font, ByVal brush As SolidBrush, ByVal MODULO As String, ByVal CF As String)
        ' CF is drawn as one string from x 128, not one character per box like the module number.
        g.DrawString(CF, font, brush, BasCostanti.ConvertCoordinates(New PointF(128, 27), page, 96, 96))
        ' For MODULO "12", "1" goes at 544 and "2" at 560, and for "7" only 560 is used. An empty
        ' MODULO, including Nothing, since Len gives 0 for it, draws no module number. So does one
        ' of three or more characters.
        If Len(MODULO) = 2 Then
            g.DrawString(Mid(MODULO, 1, 1), font, brush, BasCostanti.ConvertCoordinates(New PointF(544, 27), page, 96, 96))
            g.DrawString(Mid(MODULO, 2, 1), font, brush, BasCostanti.ConvertCoordinates(New PointF(560, 27), page, 96, 96))
        ElseIf Len(MODULO) = 1 Then
            g.DrawString(MODULO, font, brush, BasCostanti.ConvertCoordinates(New PointF(560, 27), page, 96, 96))
        End If
    End Sub

End Class
