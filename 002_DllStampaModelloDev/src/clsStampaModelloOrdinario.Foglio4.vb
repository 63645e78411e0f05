Imports System.Drawing
Imports DevExpress.XtraEditors
Imports ADODB
Imports DevExpress.Pdf
Imports DllStampaModelloDev.BasCostanti
Partial Public Class clsStampaModelloOrdinario

    ''' <summary>
    ''' Fills the last page of template 4.pdf and saves it. Dato is read by index up to 166, so it
    ''' needs at least 167 elements. Several entries are rewritten in place (zero blanking, test
    ''' values, flags and formatting), and the caller sees them changed afterwards.
    ''' </summary>
    Public Sub CreaFoglio4(Dato() As String, PROGRESSIVO As String, MODULO As String, CF As String)
        ' Mod1 and Mod2 hold the single characters split from MODULO. They start empty, and Mod2
        ' is filled only in the two-character branch, so in the one-character case it stays empty
        ' and is never drawn.
        Dim Mod1 As String = ""
        Dim Mod2 As String = ""
        Dim i As Short

        ' pdfGraphics and fonte start as Nothing so the Finally block can tell whether they were
        ' created before a failure. The processor is built before Try, so it always exists by the
        ' time Finally disposes it.
        Dim pdfDocumentProcessor As PdfDocumentProcessor
        Dim pdfGraphics As PdfGraphics = Nothing
        Dim fonte As Font = Nothing
        pdfDocumentProcessor = New PdfDocumentProcessor()
        Try
        ' The template path is PathModelli followed by a backslash and 4.pdf. If loading raises,
        ' control jumps to Finally while fonte and pdfGraphics are still Nothing, and the Nothing
        ' checks there skip their Dispose calls.
        pdfDocumentProcessor.LoadDocument(PathModelli & "\4.pdf")

        ' One graphics object gathers every string for the page. It is created from the loaded
        ' document, so it must come after LoadDocument. It is disposed in Finally before the
        ' processor that produced it.
        pdfGraphics = pdfDocumentProcessor.CreateGraphics()

        Dim pdfPage As PdfPage
        Dim pdfPages As IList(Of PdfPage)
        ' pdfPages is the page list of the loaded document. It is read here only to pick the last
        ' page, using Count minus one as the index.
        pdfPages = pdfDocumentProcessor.Document.Pages
        ' Text goes onto the last page of the template. If 4.pdf gains extra pages, the fields
        ' land on whichever page is last.
        pdfPage = pdfPages(pdfPages.Count - 1)


        ' The brush is the shared black brush from Brushes. This method does not create it, so the
        ' Finally block leaves it alone and disposes only the font and graphics made here.
        Dim solidBrush As SolidBrush
        solidBrush = Brushes.Black

        ' Lucida Console is a fixed-width font. The right-aligned strings built by FormattaADestra
        ' line up in their boxes only because every character has the same width. A proportional
        ' font would push digits out of the columns.
        fonte = New Font("Lucida Console", 8, FontStyle.Regular)

        ' Punto carries each position in the template's own units, and puntoPdf holds the value
        ' ConvertCoordinates returns for it. Both are reassigned before every DrawString, so their
        ' starting values are never drawn.
        Dim Punto As PointF = Nothing
        Punto = New PointF

        Dim puntoPdf As PointF = Nothing
        puntoPdf = New PointF

        Punto = New PointF(128, 27)
        ' Every position on this page uses the same 96 by 96 pair passed to ConvertCoordinates.
        ' The coordinates below only match the template while that pair stays the same for all
        ' calls.
        puntoPdf = ConvertCoordinates(Punto, pdfPage, 96, 96)
        ' CF goes on the top line at y 27, the same line as the module boxes, with no trimming or
        ' length check.
        pdfGraphics.DrawString(CF, fonte, solidBrush, puntoPdf)

        ' A two-character module fills both boxes. A single character goes in the right box at
        ' 560, so "7" sits where the units digit of "17" would. Any other length, including empty,
        ' draws nothing.
        If Len(MODULO) = 2 Then
            ' Mid is one-based. For MODULO "12", Mid(MODULO, 1, 1) is "1" and Mid(MODULO, 2, 1) is
            ' "2", drawn at x 544 and 560, 16 units apart.
            Mod1 = Mid(MODULO, 1, 1)
            Mod2 = Mid(MODULO, 2, 1)

            Punto = New PointF(544, 27)
            puntoPdf = ConvertCoordinates(Punto, pdfPage, 96, 96)
            pdfGraphics.DrawString(Mod1, fonte, solidBrush, puntoPdf)

            Punto = New PointF(560, 27)
            puntoPdf = ConvertCoordinates(Punto, pdfPage, 96, 96)
            pdfGraphics.DrawString(Mod2, fonte, solidBrush, puntoPdf)
        ElseIf Len(MODULO) = 1 Then
            ' For MODULO "7" only Mod1 is set, and it goes to x 560, leaving the left box at 544
            ' empty.
            Mod1 = Mid(MODULO, 1, 1)
            Punto = New PointF(560, 27)
            puntoPdf = ConvertCoordinates(Punto, pdfPage, 96, 96)
            pdfGraphics.DrawString(Mod1, fonte, solidBrush, puntoPdf)
        End If

        ' A value of exactly "0" is blanked so the box prints empty. For 151 to 153 this must stay
        ' ahead of FormattaADestra, which then gets an empty string instead of "0". Other zero
        ' forms such as "0.00" are not caught.
        If Dato(6) = "0" Then Dato(6) = ""
        If Dato(7) = "0" Then Dato(7) = ""
        ' Dato(6), Dato(7) and Dato(11) are blanked here but never passed to FormattaADestra. Any
        ' other value is drawn as received at x 233, 284 and 536 on the line at y 143.
        If Dato(11) = "0" Then Dato(11) = ""
        ' Dato(75) is likewise only blanked and then drawn as received, in the fifth cell of the
        ' line at y 424, x 507.
        If Dato(75) = "0" Then Dato(75) = ""
        If Dato(151) = "0" Then Dato(151) = ""
        If Dato(152) = "0" Then Dato(152) = ""
        If Dato(153) = "0" Then Dato(153) = ""

        ' Test mode overwrites entries in the caller's array, because Dato is changed in place. It
        ' runs before DaBooleanAX so the sample "1" flags go through the same conversion as real
        ' data. The sample dates use equal day and month, so they read the same whether the
        ' culture puts the day or the month first.
        If Prova = True Then
            Dato(8) = "08/08/2008"
            Dato(9) = "09/09/2009"
            ' Only the two dates and six flags are replaced. Amounts and the other entries keep
            ' the caller's values, so a test print mixes sample flags and dates with real figures.
            Dato(10) = "1"
            Dato(52) = "1"
            Dato(54) = "1"
            Dato(55) = "1"
            Dato(123) = "1"
            Dato(128) = "1"
        End If

        'dato10 sesso femminile
        'dato52 tipo tutela volontaria tutela volontaria
        'dato54 eventi protetti malattia
        'dato55 eventi protetti disoccupazione
        'dato123 età pensionabile
        'dato128 limite reddito

        Dato(10) = DaBooleanAX(Dato(10))
        ' Each flag listed above is replaced by what DaBooleanAX returns, and that result is what
        ' gets drawn.
        Dato(52) = DaBooleanAX(Dato(52))
        Dato(54) = DaBooleanAX(Dato(54))
        Dato(55) = DaBooleanAX(Dato(55))
        Dato(123) = DaBooleanAX(Dato(123))
        Dato(128) = DaBooleanAX(Dato(128))

        ' Widths follow the box sizes: 18 for 1 to 5, 11 for 121 to 133, and 13 elsewhere. Each
        ' string is drawn from a fixed left point, so changing a width moves the right edge of the
        ' digits.
        Dato(1) = FormattaADestra(Dato(1), 18, 2)
        ' Each call passes the entry's current text and writes the result back into the same slot.
        ' Every index appears once in this list, so nothing is formatted twice. The last argument
        ' is 2 in every call.
        Dato(2) = FormattaADestra(Dato(2), 18, 2)
        Dato(3) = FormattaADestra(Dato(3), 18, 2)
        Dato(4) = FormattaADestra(Dato(4), 18, 2)
        Dato(5) = FormattaADestra(Dato(5), 18, 2)
        ' Dato(12) and Dato(13) are the only amounts on the line at y 185. They are drawn at x 125
        ' and 236, the same x positions as Dato(1) and Dato(2) at y 101, but with width 13 instead
        ' of 18.
        Dato(12) = FormattaADestra(Dato(12), 13, 2)
        Dato(13) = FormattaADestra(Dato(13), 13, 2)
        Dato(21) = FormattaADestra(Dato(21), 13, 2)
        Dato(22) = FormattaADestra(Dato(22), 13, 2)
        Dato(23) = FormattaADestra(Dato(23), 13, 2)
        Dato(24) = FormattaADestra(Dato(24), 13, 2)
        Dato(25) = FormattaADestra(Dato(25), 13, 2)
        Dato(26) = FormattaADestra(Dato(26), 13, 2)
        Dato(27) = FormattaADestra(Dato(27), 13, 2)
        Dato(28) = FormattaADestra(Dato(28), 13, 2)
        Dato(29) = FormattaADestra(Dato(29), 13, 2)
        Dato(30) = FormattaADestra(Dato(30), 13, 2)
        Dato(31) = FormattaADestra(Dato(31), 13, 2)
        Dato(32) = FormattaADestra(Dato(32), 13, 2)
        Dato(33) = FormattaADestra(Dato(33), 13, 2)
        Dato(34) = FormattaADestra(Dato(34), 13, 2)
        Dato(35) = FormattaADestra(Dato(35), 13, 2)
        Dato(36) = FormattaADestra(Dato(36), 13, 2)
        ' Entries 61 to 64, 71 to 74, 81 to 84 and 91 to 94 form four rows of four amounts at x
        ' 125, 212, 302 and 406, between y 387 and 497. The rows at y 424 and 460 carry a fifth
        ' cell, Dato(75) and Dato(85), which is not formatted.
        Dato(61) = FormattaADestra(Dato(61), 13, 2)
        Dato(62) = FormattaADestra(Dato(62), 13, 2)
        Dato(63) = FormattaADestra(Dato(63), 13, 2)
        Dato(64) = FormattaADestra(Dato(64), 13, 2)
        Dato(71) = FormattaADestra(Dato(71), 13, 2)
        Dato(72) = FormattaADestra(Dato(72), 13, 2)
        Dato(73) = FormattaADestra(Dato(73), 13, 2)
        Dato(74) = FormattaADestra(Dato(74), 13, 2)
        Dato(81) = FormattaADestra(Dato(81), 13, 2)
        Dato(82) = FormattaADestra(Dato(82), 13, 2)
        Dato(83) = FormattaADestra(Dato(83), 13, 2)
        Dato(84) = FormattaADestra(Dato(84), 13, 2)
        Dato(91) = FormattaADestra(Dato(91), 13, 2)
        Dato(92) = FormattaADestra(Dato(92), 13, 2)
        Dato(93) = FormattaADestra(Dato(93), 13, 2)
        Dato(94) = FormattaADestra(Dato(94), 13, 2)
        Dato(101) = FormattaADestra(Dato(101), 13, 2)
        Dato(102) = FormattaADestra(Dato(102), 13, 2)
        Dato(111) = FormattaADestra(Dato(111), 13, 2)
        Dato(112) = FormattaADestra(Dato(112), 13, 2)
        ' The width 11 entries share the lines at y 568 and 605 with the flag cells Dato(123) at x
        ' 290 and Dato(128) at x 228, and with Dato(125) at x 412. Those three keep their own text
        ' and are not padded.
        Dato(121) = FormattaADestra(Dato(121), 11, 2)
        Dato(122) = FormattaADestra(Dato(122), 11, 2)
        Dato(124) = FormattaADestra(Dato(124), 11, 2)
        Dato(126) = FormattaADestra(Dato(126), 11, 2)
        Dato(127) = FormattaADestra(Dato(127), 11, 2)
        Dato(131) = FormattaADestra(Dato(131), 11, 2)
        Dato(132) = FormattaADestra(Dato(132), 11, 2)
        Dato(133) = FormattaADestra(Dato(133), 11, 2)
        Dato(141) = FormattaADestra(Dato(141), 13, 2)
        Dato(142) = FormattaADestra(Dato(142), 13, 2)
        Dato(143) = FormattaADestra(Dato(143), 13, 2)
        Dato(151) = FormattaADestra(Dato(151), 13, 2)
        Dato(152) = FormattaADestra(Dato(152), 13, 2)
        Dato(153) = FormattaADestra(Dato(153), 13, 2)
        ' Dato(161) to Dato(165) fill the line at y 699 from x 124 to 475. Dato(166) sits alone on
        ' the next line at y 724, x 124.
        Dato(161) = FormattaADestra(Dato(161), 13, 2)
        Dato(162) = FormattaADestra(Dato(162), 13, 2)
        Dato(163) = FormattaADestra(Dato(163), 13, 2)
        Dato(164) = FormattaADestra(Dato(164), 13, 2)
        Dato(165) = FormattaADestra(Dato(165), 13, 2)
        Dato(166) = FormattaADestra(Dato(166), 13, 2)

        ' The line at y 101 holds the four widest amounts, 18 characters each, at x 125, 236, 346
        ' and 456, about 110 units apart. A fifth width 18 amount, Dato(5), starts the next line.
        Punto = New PointF(125, 101)
        puntoPdf = ConvertCoordinates(Punto, pdfPage, 96, 96)
        pdfGraphics.DrawString(Dato(1), fonte, solidBrush, puntoPdf)

        Punto = New PointF(236, 101)
        puntoPdf = ConvertCoordinates(Punto, pdfPage, 96, 96)
        pdfGraphics.DrawString(Dato(2), fonte, solidBrush, puntoPdf)

        Punto = New PointF(346, 101)
        puntoPdf = ConvertCoordinates(Punto, pdfPage, 96, 96)
        pdfGraphics.DrawString(Dato(3), fonte, solidBrush, puntoPdf)

        Punto = New PointF(456, 101)
        puntoPdf = ConvertCoordinates(Punto, pdfPage, 96, 96)
        pdfGraphics.DrawString(Dato(4), fonte, solidBrush, puntoPdf)

        ' The line at y 143 is the busiest. From left to right it carries Dato(5), Dato(6),
        ' Dato(7), the two date groups, the flag Dato(10) and Dato(11).
        Punto = New PointF(125, 143)
        puntoPdf = ConvertCoordinates(Punto, pdfPage, 96, 96)
        pdfGraphics.DrawString(Dato(5), fonte, solidBrush, puntoPdf)

        Punto = New PointF(233, 143)
        puntoPdf = ConvertCoordinates(Punto, pdfPage, 96, 96)
        pdfGraphics.DrawString(Dato(6), fonte, solidBrush, puntoPdf)

        Punto = New PointF(284, 143)
        puntoPdf = ConvertCoordinates(Punto, pdfPage, 96, 96)
        pdfGraphics.DrawString(Dato(7), fonte, solidBrush, puntoPdf)

        ' Both dates share row 143 with the other fields of that line, held in i.
        i = 143
        ' Len gives 0 for a Nothing string. Both an empty date and a missing date therefore skip
        ' the whole block without calling IsDate.
        If Len(Dato(8)) > 0 Then

            ' IsDate and the CType to Date both follow the current culture, so the same string can
            ' give a different day and month on another machine. Empty or unparseable values leave
            ' the three boxes blank.
            If IsDate(CType(Dato(8), String)) Then
                ' Dato(8) is converted again for each part rather than once. The test value
                ' "08/08/2008" gives "08" at x 342, "08" at x 366 and "2008" at x 380.
                Punto = New PointF(342, i)
                puntoPdf = ConvertCoordinates(Punto, pdfPage, 96, 96)
                pdfGraphics.DrawString(Format(CType(Dato(8), Date).Day, "00"), fonte, solidBrush, puntoPdf)

                Punto = New PointF(366, i)
                puntoPdf = ConvertCoordinates(Punto, pdfPage, 96, 96)
                pdfGraphics.DrawString(Format(CType(Dato(8), Date).Month, "00"), fonte, solidBrush, puntoPdf)

                Punto = New PointF(380, i)
                puntoPdf = ConvertCoordinates(Punto, pdfPage, 96, 96)
                ' The "00" pattern sets a minimum of two digits, not a maximum. A year of 2008 is
                ' drawn as "2008", while day 8 becomes "08", so the year box gets four characters.
                pdfGraphics.DrawString(Format(CType(Dato(8), Date).Year, "00"), fonte, solidBrush, puntoPdf)
            End If
        End If

        If Len(Dato(9)) > 0 Then
            If IsDate(CType(Dato(9), String)) Then
                ' The second date uses the same checks and conversions as Dato(8), drawn at x 428,
                ' 450 and 476. The test value "09/09/2009" gives "09", "09" and "2009".
                Punto = New PointF(428, i)
                puntoPdf = ConvertCoordinates(Punto, pdfPage, 96, 96)
                pdfGraphics.DrawString(Format(CType(Dato(9), Date).Day, "00"), fonte, solidBrush, puntoPdf)

                Punto = New PointF(450, i)
                puntoPdf = ConvertCoordinates(Punto, pdfPage, 96, 96)
                pdfGraphics.DrawString(Format(CType(Dato(9), Date).Month, "00"), fonte, solidBrush, puntoPdf)

                Punto = New PointF(476, i)
                puntoPdf = ConvertCoordinates(Punto, pdfPage, 96, 96)
                pdfGraphics.DrawString(Format(CType(Dato(9), Date).Year, "00"), fonte, solidBrush, puntoPdf)
            End If
        End If

        ' Dato(10) holds the text DaBooleanAX returned earlier, not the raw input. It goes in the
        ' box at x 507 on the line at y 143.
        Punto = New PointF(507, 143)
        puntoPdf = ConvertCoordinates(Punto, pdfPage, 96, 96)
        pdfGraphics.DrawString(Dato(10), fonte, solidBrush, puntoPdf)

        Punto = New PointF(536, 143)
        puntoPdf = ConvertCoordinates(Punto, pdfPage, 96, 96)
        pdfGraphics.DrawString(Dato(11), fonte, solidBrush, puntoPdf)

        Punto = New PointF(125, 185)
        puntoPdf = ConvertCoordinates(Punto, pdfPage, 96, 96)
        pdfGraphics.DrawString(Dato(12), fonte, solidBrush, puntoPdf)

        Punto = New PointF(236, 185)
        puntoPdf = ConvertCoordinates(Punto, pdfPage, 96, 96)
        pdfGraphics.DrawString(Dato(13), fonte, solidBrush, puntoPdf)

        ' The lines from y 220 to 328 hold amounts 21 to 36 in columns about 88 units apart (125
        ' or 126, 213, 301, 389, 478). The line at y 220 has four cells and the one at y 255 has
        ' five.
        Punto = New PointF(126, 220)
        puntoPdf = ConvertCoordinates(Punto, pdfPage, 96, 96)
        pdfGraphics.DrawString(Dato(21), fonte, solidBrush, puntoPdf)

        Punto = New PointF(213, 220)
        puntoPdf = ConvertCoordinates(Punto, pdfPage, 96, 96)
        pdfGraphics.DrawString(Dato(22), fonte, solidBrush, puntoPdf)

        Punto = New PointF(301, 220)
        puntoPdf = ConvertCoordinates(Punto, pdfPage, 96, 96)
        pdfGraphics.DrawString(Dato(23), fonte, solidBrush, puntoPdf)

        Punto = New PointF(389, 220)
        puntoPdf = ConvertCoordinates(Punto, pdfPage, 96, 96)
        pdfGraphics.DrawString(Dato(24), fonte, solidBrush, puntoPdf)

        ' The y values 255 and 256 alternate within this line. Keep each one-unit offset if the
        ' line is moved.
        Punto = New PointF(125, 255)
        puntoPdf = ConvertCoordinates(Punto, pdfPage, 96, 96)
        pdfGraphics.DrawString(Dato(25), fonte, solidBrush, puntoPdf)

        Punto = New PointF(213, 256)
        puntoPdf = ConvertCoordinates(Punto, pdfPage, 96, 96)
        pdfGraphics.DrawString(Dato(26), fonte, solidBrush, puntoPdf)

        Punto = New PointF(301, 256)
        puntoPdf = ConvertCoordinates(Punto, pdfPage, 96, 96)
        pdfGraphics.DrawString(Dato(27), fonte, solidBrush, puntoPdf)

        Punto = New PointF(389, 255)
        puntoPdf = ConvertCoordinates(Punto, pdfPage, 96, 96)
        pdfGraphics.DrawString(Dato(28), fonte, solidBrush, puntoPdf)

        Punto = New PointF(478, 256)
        puntoPdf = ConvertCoordinates(Punto, pdfPage, 96, 96)
        pdfGraphics.DrawString(Dato(29), fonte, solidBrush, puntoPdf)

        ' The line at y 292 has three amounts and the one at y 328 has four. The last of those
        ' sits at x 406 rather than 389, the column also used by Dato(64), Dato(74), Dato(84) and
        ' Dato(94) further down.
        Punto = New PointF(125, 292)
        puntoPdf = ConvertCoordinates(Punto, pdfPage, 96, 96)
        pdfGraphics.DrawString(Dato(30), fonte, solidBrush, puntoPdf)

        Punto = New PointF(213, 292)
        puntoPdf = ConvertCoordinates(Punto, pdfPage, 96, 96)
        pdfGraphics.DrawString(Dato(31), fonte, solidBrush, puntoPdf)

        Punto = New PointF(301, 292)
        puntoPdf = ConvertCoordinates(Punto, pdfPage, 96, 96)
        pdfGraphics.DrawString(Dato(32), fonte, solidBrush, puntoPdf)

        Punto = New PointF(125, 328)
        puntoPdf = ConvertCoordinates(Punto, pdfPage, 96, 96)
        pdfGraphics.DrawString(Dato(33), fonte, solidBrush, puntoPdf)

        Punto = New PointF(213, 328)
        puntoPdf = ConvertCoordinates(Punto, pdfPage, 96, 96)
        pdfGraphics.DrawString(Dato(34), fonte, solidBrush, puntoPdf)

        Punto = New PointF(301, 328)
        puntoPdf = ConvertCoordinates(Punto, pdfPage, 96, 96)
        pdfGraphics.DrawString(Dato(35), fonte, solidBrush, puntoPdf)

        Punto = New PointF(406, 328)
        puntoPdf = ConvertCoordinates(Punto, pdfPage, 96, 96)
        pdfGraphics.DrawString(Dato(36), fonte, solidBrush, puntoPdf)

        ' Dato(51), Dato(85) and Dato(125) are drawn as received, with no blanking or formatting.
        Punto = New PointF(125, 352)
        puntoPdf = ConvertCoordinates(Punto, pdfPage, 96, 96)
        pdfGraphics.DrawString(Dato(51), fonte, solidBrush, puntoPdf)

        ' The flags Dato(52), Dato(54) and Dato(55) sit at y 352 or 353, x 185, 248 and 305. Each
        ' shows the text DaBooleanAX returned.
        Punto = New PointF(185, 352)
        puntoPdf = ConvertCoordinates(Punto, pdfPage, 96, 96)
        pdfGraphics.DrawString(Dato(52), fonte, solidBrush, puntoPdf)

        Punto = New PointF(248, 353)
        puntoPdf = ConvertCoordinates(Punto, pdfPage, 96, 96)
        pdfGraphics.DrawString(Dato(54), fonte, solidBrush, puntoPdf)

        Punto = New PointF(305, 353)
        puntoPdf = ConvertCoordinates(Punto, pdfPage, 96, 96)
        pdfGraphics.DrawString(Dato(55), fonte, solidBrush, puntoPdf)

        Punto = New PointF(125, 387)
        puntoPdf = ConvertCoordinates(Punto, pdfPage, 96, 96)
        pdfGraphics.DrawString(Dato(61), fonte, solidBrush, puntoPdf)

        Punto = New PointF(212, 387)
        puntoPdf = ConvertCoordinates(Punto, pdfPage, 96, 96)
        pdfGraphics.DrawString(Dato(62), fonte, solidBrush, puntoPdf)

        Punto = New PointF(302, 389)
        puntoPdf = ConvertCoordinates(Punto, pdfPage, 96, 96)
        pdfGraphics.DrawString(Dato(63), fonte, solidBrush, puntoPdf)

        Punto = New PointF(406, 389)
        puntoPdf = ConvertCoordinates(Punto, pdfPage, 96, 96)
        pdfGraphics.DrawString(Dato(64), fonte, solidBrush, puntoPdf)

        Punto = New PointF(125, 423)
        puntoPdf = ConvertCoordinates(Punto, pdfPage, 96, 96)
        pdfGraphics.DrawString(Dato(71), fonte, solidBrush, puntoPdf)

        Punto = New PointF(212, 423)
        puntoPdf = ConvertCoordinates(Punto, pdfPage, 96, 96)
        pdfGraphics.DrawString(Dato(72), fonte, solidBrush, puntoPdf)

        Punto = New PointF(302, 425)
        puntoPdf = ConvertCoordinates(Punto, pdfPage, 96, 96)
        pdfGraphics.DrawString(Dato(73), fonte, solidBrush, puntoPdf)

        Punto = New PointF(406, 425)
        puntoPdf = ConvertCoordinates(Punto, pdfPage, 96, 96)
        pdfGraphics.DrawString(Dato(74), fonte, solidBrush, puntoPdf)

        ' Dato(75) is blanked when it is exactly "0" but has no FormattaADestra width, so it
        ' starts at x 507 without padding.
        Punto = New PointF(507, 424)
        puntoPdf = ConvertCoordinates(Punto, pdfPage, 96, 96)
        pdfGraphics.DrawString(Dato(75), fonte, solidBrush, puntoPdf)

        Punto = New PointF(125, 459)
        puntoPdf = ConvertCoordinates(Punto, pdfPage, 96, 96)
        pdfGraphics.DrawString(Dato(81), fonte, solidBrush, puntoPdf)

        Punto = New PointF(212, 459)
        puntoPdf = ConvertCoordinates(Punto, pdfPage, 96, 96)
        pdfGraphics.DrawString(Dato(82), fonte, solidBrush, puntoPdf)

        Punto = New PointF(302, 461)
        puntoPdf = ConvertCoordinates(Punto, pdfPage, 96, 96)
        pdfGraphics.DrawString(Dato(83), fonte, solidBrush, puntoPdf)

        Punto = New PointF(406, 461)
        puntoPdf = ConvertCoordinates(Punto, pdfPage, 96, 96)
        pdfGraphics.DrawString(Dato(84), fonte, solidBrush, puntoPdf)

        Punto = New PointF(507, 460)
        puntoPdf = ConvertCoordinates(Punto, pdfPage, 96, 96)
        pdfGraphics.DrawString(Dato(85), fonte, solidBrush, puntoPdf)

        Punto = New PointF(125, 495)
        puntoPdf = ConvertCoordinates(Punto, pdfPage, 96, 96)
        pdfGraphics.DrawString(Dato(91), fonte, solidBrush, puntoPdf)

        Punto = New PointF(212, 495)
        puntoPdf = ConvertCoordinates(Punto, pdfPage, 96, 96)
        pdfGraphics.DrawString(Dato(92), fonte, solidBrush, puntoPdf)

        Punto = New PointF(302, 497)
        puntoPdf = ConvertCoordinates(Punto, pdfPage, 96, 96)
        pdfGraphics.DrawString(Dato(93), fonte, solidBrush, puntoPdf)

        Punto = New PointF(406, 497)
        puntoPdf = ConvertCoordinates(Punto, pdfPage, 96, 96)
        pdfGraphics.DrawString(Dato(94), fonte, solidBrush, puntoPdf)

        ' The line at y 532 uses wider spacing, x 125, 229, 358 and 463, for the four width 13
        ' amounts Dato(101), Dato(102), Dato(111) and Dato(112).
        Punto = New PointF(125, 532)
        puntoPdf = ConvertCoordinates(Punto, pdfPage, 96, 96)
        pdfGraphics.DrawString(Dato(101), fonte, solidBrush, puntoPdf)

        Punto = New PointF(229, 532)
        puntoPdf = ConvertCoordinates(Punto, pdfPage, 96, 96)
        pdfGraphics.DrawString(Dato(102), fonte, solidBrush, puntoPdf)

        Punto = New PointF(358, 532)
        puntoPdf = ConvertCoordinates(Punto, pdfPage, 96, 96)
        pdfGraphics.DrawString(Dato(111), fonte, solidBrush, puntoPdf)

        Punto = New PointF(463, 532)
        puntoPdf = ConvertCoordinates(Punto, pdfPage, 96, 96)
        pdfGraphics.DrawString(Dato(112), fonte, solidBrush, puntoPdf)

        Punto = New PointF(126, 568)
        puntoPdf = ConvertCoordinates(Punto, pdfPage, 96, 96)
        pdfGraphics.DrawString(Dato(121), fonte, solidBrush, puntoPdf)

        Punto = New PointF(204, 568)
        puntoPdf = ConvertCoordinates(Punto, pdfPage, 96, 96)
        pdfGraphics.DrawString(Dato(122), fonte, solidBrush, puntoPdf)

        ' Dato(123) at x 290 is a flag converted by DaBooleanAX, and Dato(125) at x 412 is raw
        ' text. Both sit between width 11 amounts on this line.
        Punto = New PointF(290, 567)
        puntoPdf = ConvertCoordinates(Punto, pdfPage, 96, 96)
        pdfGraphics.DrawString(Dato(123), fonte, solidBrush, puntoPdf)

        Punto = New PointF(327, 568)
        puntoPdf = ConvertCoordinates(Punto, pdfPage, 96, 96)
        pdfGraphics.DrawString(Dato(124), fonte, solidBrush, puntoPdf)

        Punto = New PointF(412, 567)
        puntoPdf = ConvertCoordinates(Punto, pdfPage, 96, 96)
        pdfGraphics.DrawString(Dato(125), fonte, solidBrush, puntoPdf)

        Punto = New PointF(484, 568)
        puntoPdf = ConvertCoordinates(Punto, pdfPage, 96, 96)
        pdfGraphics.DrawString(Dato(126), fonte, solidBrush, puntoPdf)

        Punto = New PointF(126, 605)
        puntoPdf = ConvertCoordinates(Punto, pdfPage, 96, 96)
        pdfGraphics.DrawString(Dato(127), fonte, solidBrush, puntoPdf)

        ' Dato(128) is the second flag in this area, converted by DaBooleanAX and placed at x 228
        ' between Dato(127) and Dato(131).
        Punto = New PointF(228, 604)
        puntoPdf = ConvertCoordinates(Punto, pdfPage, 96, 96)
        pdfGraphics.DrawString(Dato(128), fonte, solidBrush, puntoPdf)

        Punto = New PointF(278, 605)
        puntoPdf = ConvertCoordinates(Punto, pdfPage, 96, 96)
        pdfGraphics.DrawString(Dato(131), fonte, solidBrush, puntoPdf)

        Punto = New PointF(382, 605)
        puntoPdf = ConvertCoordinates(Punto, pdfPage, 96, 96)
        pdfGraphics.DrawString(Dato(132), fonte, solidBrush, puntoPdf)

        Punto = New PointF(486, 605)
        puntoPdf = ConvertCoordinates(Punto, pdfPage, 96, 96)
        pdfGraphics.DrawString(Dato(133), fonte, solidBrush, puntoPdf)

        ' The lines at y 639 and 675 each carry three width 13 amounts at x 125, 212 and 301. On
        ' the line at y 675, an exact "0" was blanked before formatting.
        Punto = New PointF(125, 639)
        puntoPdf = ConvertCoordinates(Punto, pdfPage, 96, 96)
        pdfGraphics.DrawString(Dato(141), fonte, solidBrush, puntoPdf)

        Punto = New PointF(212, 639)
        puntoPdf = ConvertCoordinates(Punto, pdfPage, 96, 96)
        pdfGraphics.DrawString(Dato(142), fonte, solidBrush, puntoPdf)

        Punto = New PointF(301, 640)
        puntoPdf = ConvertCoordinates(Punto, pdfPage, 96, 96)
        pdfGraphics.DrawString(Dato(143), fonte, solidBrush, puntoPdf)

        Punto = New PointF(125, 675)
        puntoPdf = ConvertCoordinates(Punto, pdfPage, 96, 96)
        pdfGraphics.DrawString(Dato(151), fonte, solidBrush, puntoPdf)

        Punto = New PointF(212, 675)
        puntoPdf = ConvertCoordinates(Punto, pdfPage, 96, 96)
        pdfGraphics.DrawString(Dato(152), fonte, solidBrush, puntoPdf)

        Punto = New PointF(301, 676)
        puntoPdf = ConvertCoordinates(Punto, pdfPage, 96, 96)
        pdfGraphics.DrawString(Dato(153), fonte, solidBrush, puntoPdf)

        ' Dato(161) to Dato(165) step along y 699 about 88 units at a time, starting one unit
        ' further left, at x 124.
        Punto = New PointF(124, 699)
        puntoPdf = ConvertCoordinates(Punto, pdfPage, 96, 96)
        pdfGraphics.DrawString(Dato(161), fonte, solidBrush, puntoPdf)

        Punto = New PointF(213, 699)
        puntoPdf = ConvertCoordinates(Punto, pdfPage, 96, 96)
        pdfGraphics.DrawString(Dato(162), fonte, solidBrush, puntoPdf)

        Punto = New PointF(301, 699)
        puntoPdf = ConvertCoordinates(Punto, pdfPage, 96, 96)
        pdfGraphics.DrawString(Dato(163), fonte, solidBrush, puntoPdf)

        Punto = New PointF(389, 699)
        puntoPdf = ConvertCoordinates(Punto, pdfPage, 96, 96)
        pdfGraphics.DrawString(Dato(164), fonte, solidBrush, puntoPdf)

        Punto = New PointF(475, 699)
        puntoPdf = ConvertCoordinates(Punto, pdfPage, 96, 96)
        pdfGraphics.DrawString(Dato(165), fonte, solidBrush, puntoPdf)

        Punto = New PointF(124, 724)
        puntoPdf = ConvertCoordinates(Punto, pdfPage, 96, 96)
        pdfGraphics.DrawString(Dato(166), fonte, solidBrush, puntoPdf)

        ' Nothing drawn above reaches the document until this call. It must follow the last
        ' DrawString and come before SalvaFile.
        pdfGraphics.AddToPageForeground(pdfPage)

        ' SalvaFile gets the processor while it is still open. The Finally block disposes it only
        ' after SalvaFile returns, so any saving must finish within that call.
        SalvaFile(pdfDocumentProcessor)
        Finally
            ' Finally runs after a normal save and also after any exception from loading, drawing
            ' or saving. The font and graphics are released first, then the processor that holds
            ' the document.
            If fonte IsNot Nothing Then fonte.Dispose()
            If pdfGraphics IsNot Nothing Then pdfGraphics.Dispose()
            pdfDocumentProcessor.Dispose()
        End Try
    End Sub


End Class
