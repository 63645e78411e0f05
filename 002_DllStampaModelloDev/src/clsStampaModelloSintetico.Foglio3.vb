Imports DevExpress.Pdf
Imports System.Drawing

Partial Public Class clsStampaModelloSintetico

    ''' <summary>
    ''' Fills the last page of template 3.pdf with CF, the module number and Dato values from index
    ''' 411 to 568, then hands the processor to SalvaFile. Dato must hold at least 569 entries, or
    ''' the first missing index throws IndexOutOfRangeException. Some entries are changed in place
    ''' by test mode and by the zero blanking below.
    ''' </summary>
    Public Sub CreaFoglio3(ByVal Dato() As String, ByVal PROGRESSIVO As String, ByVal MODULO As String, ByVal CF As String)
        ' modulo1 and modulo2 start empty and are assigned only inside the length checks below, so
        ' for a MODULO of any other length they stay empty and nothing is drawn with them.
        Dim modulo1 As String = ""
        Dim modulo2 As String = ""
        ' row holds the y value of the line being filled. It is reassigned before each block of
        ' boxes, from 77 at the top to 785 at the bottom, and as a Short it widens to Single when
        ' passed to the PointF constructor.
        Dim row As Short
        ' This one processor holds the loaded template for the whole method. The graphics object,
        ' the last page and SalvaFile all work on this instance, so the page drawn on is the page
        ' that gets saved.
        Dim pdfProcessor As PdfDocumentProcessor = New PdfDocumentProcessor()

        ' The path is built by appending "\3.pdf" to the PathModelli field, the same field
        ' CreaFoglio2 uses for 2.pdf, so PathModelli must already name the folder holding both
        ' templates before either method runs.
        pdfProcessor.LoadDocument(PathModelli & "\3.pdf")
        ' gfx comes from the same processor that owns the page, and its Using block disposes it
        ' only at End Using, after SalvaFile has run. If an exception is thrown anywhere inside,
        ' both Using blocks still dispose gfx and the font.
        Using gfx As PdfGraphics = pdfProcessor.CreateGraphics()
        ' Taking Pages.Count - 1 means a template with several pages gets only its final page
        ' filled. A template with no pages would give an index of -1, so nothing is drawn.
        Dim pages As IList(Of PdfPage) = pdfProcessor.Document.Pages
        ' Only the last page of the loaded template is filled, and every coordinate below assumes
        ' that page's layout.
        Dim page As PdfPage = pages(pages.Count - 1)

        ' Brushes.Black is a shared System.Drawing brush and must not be disposed here.
        Dim br As SolidBrush = Brushes.Black
        ' Lucida Console is monospaced, so strings padded by FormattaADestra keep their characters
        ' in fixed columns inside each box.
        Using font As New Font("Lucida Console", 8, FontStyle.Regular)
        ' posizione holds a point in this method's own form coordinates, and textLayoutPosition
        ' holds what ConvertCoordinates returns for it. Every DrawString call below is given the
        ' converted point, never posizione itself.
        Dim posizione As PointF = New PointF

        Dim textLayoutPosition As PointF = New System.Drawing.PointF
        '''''''''''''''''''''''''''''''''''MODULO''''''''''''''''''''''''''''''
        posizione = New PointF(128, 27)
        ' Every position on this page is converted with the same 96, 96 arguments, so all
        ' coordinates here are read on one shared scale. Keep that pair when adding a field.
        textLayoutPosition = ConvertCoordinates(posizione, page, 96, 96)
        ' CF is drawn exactly as passed, with no padding or blanking, at (128, 27), the same point
        ' CreaFoglio2 uses for it, so the code appears in the same place on both pages.
        gfx.DrawString(CF, font, br, textLayoutPosition)
        ' A two-character module is split across the boxes at x 544 and 560. A single character
        ' goes only in the right box at 560, so a one-digit module lines up with the units digit
        ' of a two-digit one. A length of 0 or more than 2 leaves both boxes empty.
        If Len(MODULO) = 2 Then
            ' Worked example: MODULO "12" gives modulo1 "1" drawn at x 544 and modulo2 "2" drawn
            ' at x 560. MODULO "7" takes the single-character branch and puts "7" at x 560, the
            ' box that holds the "2" in the first case.
            modulo1 = Mid(MODULO, 1, 1)
            modulo2 = Mid(MODULO, 2, 1)
            posizione = New PointF(544, 27)
            textLayoutPosition = ConvertCoordinates(posizione, page, 96, 96)
            gfx.DrawString(modulo1, font, br, textLayoutPosition)
            posizione = New PointF(560, 27)
            textLayoutPosition = ConvertCoordinates(posizione, page, 96, 96)
            gfx.DrawString(modulo2, font, br, textLayoutPosition)
        ElseIf Len(MODULO) = 1 Then
            modulo1 = Mid(MODULO, 1, 1)
            posizione = New PointF(560, 27)
            textLayoutPosition = ConvertCoordinates(posizione, page, 96, 96)
            gfx.DrawString(modulo1, font, br, textLayoutPosition)
        End If

        '''''''''''''''forzaori indici forse''''''''
        If Prova = True Then
            ' These overrides run before the zero blanking and before any drawing, so the page
            ' shows them. Because Dato is the caller's array, the caller still sees these values
            ' after the call. Dato(444) and Dato(472) feed the DaBooleanAX boxes at y 232 and y
            ' 352.
            Dato(444) = "1"
            Dato(472) = "1"
            ' Both test dates are 01/01/2026, where day and month are the same number. The boxes
            ' therefore read 01, 01 and 2026 whichever day and month order the current culture
            ' applies when IsDate and CDate parse the string.
            Dato(562) = "01/01/2026"
            Dato(563) = "01/01/2026"
            ' Dato(564) is the flag drawn through DaBooleanAX at x 345, on the same y 736 line as
            ' the two dates it follows.
            Dato(564) = "1"
        End If

        ' Only the exact string "0" is blanked, so "0.00" or " 0" still prints. These indices are
        ' drawn as raw text rather than through FormattaADestra, so without this step a zero would
        ' print literally in its box. The change is written back into the caller's array.
        If Dato(420) = "0" Then Dato(420) = ""
        ' The seven blanked indices are 411, 420, 432, 434, 436, 462 and 464. Each step touches a
        ' different entry, so their order among themselves does not matter, but all must run
        ' before the drawing. Dato(443), 473, 537 and 561 are also drawn raw but are not in this
        ' list, so their text prints exactly as given.
        If Dato(411) = "0" Then Dato(411) = ""
        If Dato(432) = "0" Then Dato(432) = ""
        If Dato(434) = "0" Then Dato(434) = ""
        If Dato(436) = "0" Then Dato(436) = ""
        If Dato(462) = "0" Then Dato(462) = ""
        If Dato(464) = "0" Then Dato(464) = ""

        '''''''''''RIQUADRO 411'''''''
        row = 77
        ' row holds the y coordinate shared by every box on one printed line. Moving a whole line
        ' means changing only row; each box sets its own x.
        posizione = New PointF(134, row)
        ' Dato(411) is the only raw box on this line. After the blanking above, a "0" here draws
        ' an empty string.
        textLayoutPosition = ConvertCoordinates(posizione, page, 96, 96)
        gfx.DrawString(Dato(411), font, br, textLayoutPosition)

        posizione = New PointF(188, row)
        textLayoutPosition = ConvertCoordinates(posizione, page, 96, 96)
        gfx.DrawString(FormattaADestra(Dato(412), 10, 2), font, br, textLayoutPosition)

        posizione = New PointF(288, row)
        textLayoutPosition = ConvertCoordinates(posizione, page, 96, 96)
        gfx.DrawString(FormattaADestra(Dato(413), 10, 2), font, br, textLayoutPosition)

        ' In test mode the three date boxes get "XX", "XX" and "XXXX" placeholders, and Dato(415)
        ' is not read at all.
        If Prova = True Then
            ' The placeholders have the same lengths as real output: two characters for the day
            ' and month and four for the year. The test page therefore shows how filled boxes line
            ' up at x 487, 509 and 529.
            posizione = New PointF(487, row)
            textLayoutPosition = ConvertCoordinates(posizione, page, 96, 96)
            gfx.DrawString("XX", font, br, textLayoutPosition)

            posizione = New PointF(509, row)
            textLayoutPosition = ConvertCoordinates(posizione, page, 96, 96)
            gfx.DrawString("XX", font, br, textLayoutPosition)

            posizione = New PointF(529, row)
            textLayoutPosition = ConvertCoordinates(posizione, page, 96, 96)
            gfx.DrawString("XXXX", font, br, textLayoutPosition)
        ElseIf Len(Dato(415)) > 0 Then
            ' IsDate is checked before any CDate call, so CDate is never reached with text it
            ' cannot convert. CDate then parses the same string three times, once per box, and
            ' each parse yields the same date. For example, a string the current culture reads as
            ' 15 March 2024 prints "15", "03" and "2024".
            If IsDate(Dato(415)) Then
                posizione = New PointF(487, row)
                textLayoutPosition = ConvertCoordinates(posizione, page, 96, 96)
                ' Day and month are padded to two digits, so the 5th prints as "05" and May as
                ' "05".
                gfx.DrawString(Format(CDate(Dato(415)).Day, "00"), font, br, textLayoutPosition)

                posizione = New PointF(509, row)
                textLayoutPosition = ConvertCoordinates(posizione, page, 96, 96)
                gfx.DrawString(Format(CDate(Dato(415)).Month, "00"), font, br, textLayoutPosition)

                posizione = New PointF(529, row)
                textLayoutPosition = ConvertCoordinates(posizione, page, 96, 96)
                gfx.DrawString(CStr(CDate(Dato(415)).Year), font, br, textLayoutPosition)
            End If
        End If

        ' This line has five boxes. The first four are amounts formatted with 13, and the fifth,
        ' at x 544, is the raw Dato(420), which was blanked above when it was "0".
        row = 125
        posizione = New PointF(142, row)
        textLayoutPosition = ConvertCoordinates(posizione, page, 96, 96)
        ' The second argument to FormattaADestra varies from box to box: 13 on this row, 10 on the
        ' row above, and 8 and 4 further down. It belongs to the box, so carry it along when
        ' moving a field to another row.
        gfx.DrawString(FormattaADestra(Dato(416), 13, 2), font, br, textLayoutPosition)

        posizione = New PointF(244, row)
        textLayoutPosition = ConvertCoordinates(posizione, page, 96, 96)
        gfx.DrawString(FormattaADestra(Dato(417), 13, 2), font, br, textLayoutPosition)

        posizione = New PointF(344, row)
        textLayoutPosition = ConvertCoordinates(posizione, page, 96, 96)
        gfx.DrawString(FormattaADestra(Dato(418), 13, 2), font, br, textLayoutPosition)

        posizione = New PointF(448, row)
        textLayoutPosition = ConvertCoordinates(posizione, page, 96, 96)
        gfx.DrawString(FormattaADestra(Dato(419), 13, 2), font, br, textLayoutPosition)

        posizione = New PointF(544, row)
        textLayoutPosition = ConvertCoordinates(posizione, page, 96, 96)
        gfx.DrawString(Dato(420), font, br, textLayoutPosition)

        ' This line fills only 421 to 423. Indices 424 to 430 are not drawn anywhere on this page,
        ' and the next line starts at 431.
        row = 160
        posizione = New PointF(142, row)
        textLayoutPosition = ConvertCoordinates(posizione, page, 96, 96)
        gfx.DrawString(FormattaADestra(Dato(421), 13, 2), font, br, textLayoutPosition)

        posizione = New PointF(244, row)
        textLayoutPosition = ConvertCoordinates(posizione, page, 96, 96)
        gfx.DrawString(FormattaADestra(Dato(422), 13, 2), font, br, textLayoutPosition)

        posizione = New PointF(344, row)
        textLayoutPosition = ConvertCoordinates(posizione, page, 96, 96)
        gfx.DrawString(FormattaADestra(Dato(423), 13, 2), font, br, textLayoutPosition)

        row = 198
        posizione = New PointF(142, row)
        textLayoutPosition = ConvertCoordinates(posizione, page, 96, 96)
        gfx.DrawString(FormattaADestra(Dato(431), 13, 2), font, br, textLayoutPosition)

        ' This line alternates raw entries with amounts. Dato(432), 434 and 436 are raw and
        ' blanked when "0", and each is followed 37 to 39 units further right by a formatted
        ' amount using 10 (433, 435 and 437).
        posizione = New PointF(231, row)
        textLayoutPosition = ConvertCoordinates(posizione, page, 96, 96)
        gfx.DrawString(Dato(432), font, br, textLayoutPosition)

        posizione = New PointF(268, row)
        textLayoutPosition = ConvertCoordinates(posizione, page, 96, 96)
        gfx.DrawString(FormattaADestra(Dato(433), 10, 2), font, br, textLayoutPosition)

        posizione = New PointF(347, row)
        textLayoutPosition = ConvertCoordinates(posizione, page, 96, 96)
        gfx.DrawString(Dato(434), font, br, textLayoutPosition)

        posizione = New PointF(386, row)
        textLayoutPosition = ConvertCoordinates(posizione, page, 96, 96)
        gfx.DrawString(FormattaADestra(Dato(435), 10, 2), font, br, textLayoutPosition)

        posizione = New PointF(463, row)
        textLayoutPosition = ConvertCoordinates(posizione, page, 96, 96)
        gfx.DrawString(Dato(436), font, br, textLayoutPosition)

        posizione = New PointF(500, row)
        textLayoutPosition = ConvertCoordinates(posizione, page, 96, 96)
        gfx.DrawString(FormattaADestra(Dato(437), 10, 2), font, br, textLayoutPosition)

        ' This line ends with two entries that skip FormattaADestra: Dato(443), printed raw, and
        ' Dato(444), passed through DaBooleanAX, which receives "1" in test mode.
        row = 232
        posizione = New PointF(142, row)
        textLayoutPosition = ConvertCoordinates(posizione, page, 96, 96)
        gfx.DrawString(FormattaADestra(Dato(440), 13, 2), font, br, textLayoutPosition)

        posizione = New PointF(235, row)
        textLayoutPosition = ConvertCoordinates(posizione, page, 96, 96)
        gfx.DrawString(FormattaADestra(Dato(441), 13, 2), font, br, textLayoutPosition)

        posizione = New PointF(332, row)
        textLayoutPosition = ConvertCoordinates(posizione, page, 96, 96)
        gfx.DrawString(FormattaADestra(Dato(442), 13, 2), font, br, textLayoutPosition)

        posizione = New PointF(433, row)
        textLayoutPosition = ConvertCoordinates(posizione, page, 96, 96)
        gfx.DrawString(Dato(443), font, br, textLayoutPosition)

        posizione = New PointF(536, row)
        textLayoutPosition = ConvertCoordinates(posizione, page, 96, 96)
        gfx.DrawString(DaBooleanAX(Dato(444)), font, br, textLayoutPosition)

        '''''''''''RIQUADRO 450'''''''

        row = 280
        ' All six boxes on this line pass 8. Apart from the 4 on the next line, this is the
        ' narrowest width used for amounts on this page. The gap between x 327 and x 443 is wider
        ' than the gaps between the other neighbours.
        posizione = New PointF(125, row)
        textLayoutPosition = ConvertCoordinates(posizione, page, 96, 96)
        gfx.DrawString(FormattaADestra(Dato(451), 8, 2), font, br, textLayoutPosition)

        posizione = New PointF(190, row)
        textLayoutPosition = ConvertCoordinates(posizione, page, 96, 96)
        gfx.DrawString(FormattaADestra(Dato(452), 8, 2), font, br, textLayoutPosition)

        posizione = New PointF(262, row)
        textLayoutPosition = ConvertCoordinates(posizione, page, 96, 96)
        gfx.DrawString(FormattaADestra(Dato(453), 8, 2), font, br, textLayoutPosition)

        posizione = New PointF(327, row)
        textLayoutPosition = ConvertCoordinates(posizione, page, 96, 96)
        gfx.DrawString(FormattaADestra(Dato(454), 8, 2), font, br, textLayoutPosition)

        posizione = New PointF(443, row)
        textLayoutPosition = ConvertCoordinates(posizione, page, 96, 96)
        gfx.DrawString(FormattaADestra(Dato(455), 8, 2), font, br, textLayoutPosition)

        posizione = New PointF(507, row)
        textLayoutPosition = ConvertCoordinates(posizione, page, 96, 96)
        gfx.DrawString(FormattaADestra(Dato(456), 8, 2), font, br, textLayoutPosition)

        ' This line mixes widths. Dato(457) uses 8. The raw Dato(462) and Dato(464) sit just left
        ' of the amounts 463 and 465, which use 4. Dato(469) at x 384 uses 10. Indices 458 to 461
        ' and 466 to 468 are skipped.
        row = 316
        posizione = New PointF(125, row)
        textLayoutPosition = ConvertCoordinates(posizione, page, 96, 96)
        gfx.DrawString(FormattaADestra(Dato(457), 8, 2), font, br, textLayoutPosition)

        posizione = New PointF(204, row)
        textLayoutPosition = ConvertCoordinates(posizione, page, 96, 96)
        gfx.DrawString(Dato(462), font, br, textLayoutPosition)

        posizione = New PointF(230, row)
        textLayoutPosition = ConvertCoordinates(posizione, page, 96, 96)
        gfx.DrawString(FormattaADestra(Dato(463), 4, 2), font, br, textLayoutPosition)

        posizione = New PointF(285, row)
        textLayoutPosition = ConvertCoordinates(posizione, page, 96, 96)
        gfx.DrawString(Dato(464), font, br, textLayoutPosition)

        posizione = New PointF(312, row)
        textLayoutPosition = ConvertCoordinates(posizione, page, 96, 96)
        gfx.DrawString(FormattaADestra(Dato(465), 4, 2), font, br, textLayoutPosition)

        posizione = New PointF(384, row)
        textLayoutPosition = ConvertCoordinates(posizione, page, 96, 96)
        gfx.DrawString(FormattaADestra(Dato(469), 10, 2), font, br, textLayoutPosition)

        ' This line carries the DaBooleanAX flag Dato(472) at x 218 and the raw Dato(473) at x
        ' 262, between amounts that use 10. Indices 476 to 478 are skipped before Dato(479) at x
        ' 493.
        row = 352
        posizione = New PointF(125, row)
        textLayoutPosition = ConvertCoordinates(posizione, page, 96, 96)
        gfx.DrawString(FormattaADestra(Dato(471), 10, 2), font, br, textLayoutPosition)

        posizione = New PointF(218, row)
        textLayoutPosition = ConvertCoordinates(posizione, page, 96, 96)
        gfx.DrawString(DaBooleanAX(Dato(472)), font, br, textLayoutPosition)

        posizione = New PointF(262, row)
        textLayoutPosition = ConvertCoordinates(posizione, page, 96, 96)
        gfx.DrawString(Dato(473), font, br, textLayoutPosition)

        posizione = New PointF(312, row)
        textLayoutPosition = ConvertCoordinates(posizione, page, 96, 96)
        gfx.DrawString(FormattaADestra(Dato(474), 10, 2), font, br, textLayoutPosition)

        posizione = New PointF(384, row)
        textLayoutPosition = ConvertCoordinates(posizione, page, 96, 96)
        gfx.DrawString(FormattaADestra(Dato(475), 10, 2), font, br, textLayoutPosition)

        posizione = New PointF(493, row)
        textLayoutPosition = ConvertCoordinates(posizione, page, 96, 96)
        gfx.DrawString(FormattaADestra(Dato(479), 10, 2), font, br, textLayoutPosition)

        '''''''''''RIQUADRO 480'''''''

        row = 388
        ' The banner labels are only labels; the indices in the code decide what is drawn. This
        ' line fills 481 to 483, and the following lines fill 496 to 499, then 500 to 501, then
        ' 511 to 514, then 515 to 516, whatever number the banner above each one shows.
        posizione = New PointF(125, row)
        textLayoutPosition = ConvertCoordinates(posizione, page, 96, 96)
        gfx.DrawString(FormattaADestra(Dato(481), 10, 2), font, br, textLayoutPosition)

        posizione = New PointF(240, row)
        textLayoutPosition = ConvertCoordinates(posizione, page, 96, 96)
        gfx.DrawString(FormattaADestra(Dato(482), 10, 2), font, br, textLayoutPosition)

        posizione = New PointF(362, row)
        textLayoutPosition = ConvertCoordinates(posizione, page, 96, 96)
        gfx.DrawString(FormattaADestra(Dato(483), 10, 2), font, br, textLayoutPosition)

        '''''''''''RIQUADRO 495'''''''

        row = 424
        posizione = New PointF(125, row)
        textLayoutPosition = ConvertCoordinates(posizione, page, 96, 96)
        gfx.DrawString(FormattaADestra(Dato(496), 10, 2), font, br, textLayoutPosition)

        posizione = New PointF(240, row)
        textLayoutPosition = ConvertCoordinates(posizione, page, 96, 96)
        gfx.DrawString(FormattaADestra(Dato(497), 10, 2), font, br, textLayoutPosition)

        posizione = New PointF(362, row)
        textLayoutPosition = ConvertCoordinates(posizione, page, 96, 96)
        gfx.DrawString(FormattaADestra(Dato(498), 10, 2), font, br, textLayoutPosition)

        posizione = New PointF(464, row)
        textLayoutPosition = ConvertCoordinates(posizione, page, 96, 96)
        gfx.DrawString(FormattaADestra(Dato(499), 10, 2), font, br, textLayoutPosition)

        '''''''''''RIQUADRO 505'''''''

        row = 448
        ' This line holds only two amounts, Dato(500) and Dato(501), at the same x 125 and 240 as
        ' the lines above it. Indices 502 to 510 are not drawn.
        posizione = New PointF(125, row)
        textLayoutPosition = ConvertCoordinates(posizione, page, 96, 96)
        gfx.DrawString(FormattaADestra(Dato(500), 10, 2), font, br, textLayoutPosition)

        posizione = New PointF(240, row)
        textLayoutPosition = ConvertCoordinates(posizione, page, 96, 96)
        gfx.DrawString(FormattaADestra(Dato(501), 10, 2), font, br, textLayoutPosition)

        '''''''''''RIQUADRO 510'''''''

        row = 484
        posizione = New PointF(125, row)
        textLayoutPosition = ConvertCoordinates(posizione, page, 96, 96)
        gfx.DrawString(FormattaADestra(Dato(511), 10, 2), font, br, textLayoutPosition)

        posizione = New PointF(240, row)
        textLayoutPosition = ConvertCoordinates(posizione, page, 96, 96)
        gfx.DrawString(FormattaADestra(Dato(512), 10, 2), font, br, textLayoutPosition)

        posizione = New PointF(362, row)
        textLayoutPosition = ConvertCoordinates(posizione, page, 96, 96)
        gfx.DrawString(FormattaADestra(Dato(513), 10, 2), font, br, textLayoutPosition)

        posizione = New PointF(464, row)
        textLayoutPosition = ConvertCoordinates(posizione, page, 96, 96)
        gfx.DrawString(FormattaADestra(Dato(514), 10, 2), font, br, textLayoutPosition)

        '''''''''''RIQUADRO 516'''''''

        row = 520
        ' Dato(515) and Dato(516) share this line, but the second box sits at x 212 rather than
        ' the 240 used on the lines above.
        posizione = New PointF(125, row)
        textLayoutPosition = ConvertCoordinates(posizione, page, 96, 96)
        gfx.DrawString(FormattaADestra(Dato(515), 10, 2), font, br, textLayoutPosition)

        posizione = New PointF(212, row)
        textLayoutPosition = ConvertCoordinates(posizione, page, 96, 96)
        gfx.DrawString(FormattaADestra(Dato(516), 10, 2), font, br, textLayoutPosition)

        '''''''''''RIQUADRO 521'''''''

        row = 569
        ' The lines at y 569, 617 and 641 share the columns 219, 305, 391 and 477, plus a left
        ' box. That left box is at x 125 here and at x 130 on the two later lines, so copy the x
        ' from the line being edited. Indices 517 to 530 are not drawn.
        posizione = New PointF(125, row)
        textLayoutPosition = ConvertCoordinates(posizione, page, 96, 96)
        gfx.DrawString(FormattaADestra(Dato(531), 10, 2), font, br, textLayoutPosition)

        posizione = New PointF(219, row)
        textLayoutPosition = ConvertCoordinates(posizione, page, 96, 96)
        gfx.DrawString(FormattaADestra(Dato(532), 10, 2), font, br, textLayoutPosition)

        posizione = New PointF(305, row)
        textLayoutPosition = ConvertCoordinates(posizione, page, 96, 96)
        gfx.DrawString(FormattaADestra(Dato(533), 10, 2), font, br, textLayoutPosition)

        posizione = New PointF(391, row)
        textLayoutPosition = ConvertCoordinates(posizione, page, 96, 96)
        gfx.DrawString(FormattaADestra(Dato(534), 10, 2), font, br, textLayoutPosition)

        posizione = New PointF(477, row)
        textLayoutPosition = ConvertCoordinates(posizione, page, 96, 96)
        gfx.DrawString(FormattaADestra(Dato(535), 10, 2), font, br, textLayoutPosition)

        row = 594
        posizione = New PointF(130, row)
        textLayoutPosition = ConvertCoordinates(posizione, page, 96, 96)
        gfx.DrawString(FormattaADestra(Dato(536), 10, 2), font, br, textLayoutPosition)

        posizione = New PointF(219, row)
        textLayoutPosition = ConvertCoordinates(posizione, page, 96, 96)
        ' This line has only two entries. Dato(537) at x 219 is raw text and is not in the
        ' blanking list, and 538 is skipped.
        gfx.DrawString(Dato(537), font, br, textLayoutPosition)

        row = 617
        posizione = New PointF(130, row)
        textLayoutPosition = ConvertCoordinates(posizione, page, 96, 96)
        gfx.DrawString(FormattaADestra(Dato(539), 10, 2), font, br, textLayoutPosition)

        posizione = New PointF(219, row)
        textLayoutPosition = ConvertCoordinates(posizione, page, 96, 96)
        gfx.DrawString(FormattaADestra(Dato(540), 10, 2), font, br, textLayoutPosition)

        posizione = New PointF(305, row)
        textLayoutPosition = ConvertCoordinates(posizione, page, 96, 96)
        gfx.DrawString(FormattaADestra(Dato(541), 10, 2), font, br, textLayoutPosition)

        posizione = New PointF(391, row)
        textLayoutPosition = ConvertCoordinates(posizione, page, 96, 96)
        gfx.DrawString(FormattaADestra(Dato(542), 10, 2), font, br, textLayoutPosition)

        posizione = New PointF(477, row)
        textLayoutPosition = ConvertCoordinates(posizione, page, 96, 96)
        gfx.DrawString(FormattaADestra(Dato(543), 10, 2), font, br, textLayoutPosition)

        '''''''''''RIQUADRO 549'''''''

        row = 641
        ' This line draws 544 to 548 at the same five x positions as the line at y 617. Indices
        ' 549 to 556 are not drawn, and the next line begins at 557.
        posizione = New PointF(130, row)
        textLayoutPosition = ConvertCoordinates(posizione, page, 96, 96)
        gfx.DrawString(FormattaADestra(Dato(544), 10, 2), font, br, textLayoutPosition)

        posizione = New PointF(219, row)
        textLayoutPosition = ConvertCoordinates(posizione, page, 96, 96)
        gfx.DrawString(FormattaADestra(Dato(545), 10, 2), font, br, textLayoutPosition)

        posizione = New PointF(305, row)
        textLayoutPosition = ConvertCoordinates(posizione, page, 96, 96)
        gfx.DrawString(FormattaADestra(Dato(546), 10, 2), font, br, textLayoutPosition)

        posizione = New PointF(391, row)
        textLayoutPosition = ConvertCoordinates(posizione, page, 96, 96)
        gfx.DrawString(FormattaADestra(Dato(547), 10, 2), font, br, textLayoutPosition)

        posizione = New PointF(477, row)
        textLayoutPosition = ConvertCoordinates(posizione, page, 96, 96)
        gfx.DrawString(FormattaADestra(Dato(548), 10, 2), font, br, textLayoutPosition)

        '''''''''''RIQUADRO 556/557'''''''

        row = 688
        posizione = New PointF(130, row)
        textLayoutPosition = ConvertCoordinates(posizione, page, 96, 96)
        gfx.DrawString(FormattaADestra(Dato(557), 10, 2), font, br, textLayoutPosition)

        posizione = New PointF(219, row)
        textLayoutPosition = ConvertCoordinates(posizione, page, 96, 96)
        gfx.DrawString(FormattaADestra(Dato(558), 10, 2), font, br, textLayoutPosition)

        ' On this line the boxes after the second sit at x 327 and 424, not at the 305 and 391
        ' used by the lines above.
        posizione = New PointF(327, row)
        textLayoutPosition = ConvertCoordinates(posizione, page, 96, 96)
        gfx.DrawString(FormattaADestra(Dato(559), 10, 2), font, br, textLayoutPosition)

        posizione = New PointF(424, row)
        textLayoutPosition = ConvertCoordinates(posizione, page, 96, 96)
        gfx.DrawString(FormattaADestra(Dato(560), 10, 2), font, br, textLayoutPosition)

        row = 736
        posizione = New PointF(130, row)
        textLayoutPosition = ConvertCoordinates(posizione, page, 96, 96)
        ' Dato(561) is raw and not blanked. It sits left of the first date, whose day, month and
        ' year boxes follow at x 166, 189 and 213.
        gfx.DrawString(Dato(561), font, br, textLayoutPosition)

        ' This uses the same empty-then-IsDate guard as Dato(415). Format with "00" only sets a
        ' minimum of two digits, so a year such as 2026 still prints all four.
        If Len(Dato(562)) > 0 Then
            If IsDate(Dato(562)) Then
                posizione = New PointF(166, row)
                textLayoutPosition = ConvertCoordinates(posizione, page, 96, 96)
                gfx.DrawString(Format(CDate(Dato(562)).Day, "00"), font, br, textLayoutPosition)

                posizione = New PointF(189, row)
                textLayoutPosition = ConvertCoordinates(posizione, page, 96, 96)
                gfx.DrawString(Format(CDate(Dato(562)).Month, "00"), font, br, textLayoutPosition)

                posizione = New PointF(213, row)
                textLayoutPosition = ConvertCoordinates(posizione, page, 96, 96)
                gfx.DrawString(Format(CDate(Dato(562)).Year, "00"), font, br, textLayoutPosition)
            End If
        End If
        ' This is checked independently of Dato(562), so either date can be printed without the
        ' other.
        If Len(Dato(563)) > 0 Then
            ' The second date uses the same guard and the same day, month and year layout as the
            ' first, shifted right to x 252, 276 and 296.
            If IsDate(Dato(563)) Then
                posizione = New PointF(252, row)
                textLayoutPosition = ConvertCoordinates(posizione, page, 96, 96)
                gfx.DrawString(Format(CDate(Dato(563)).Day, "00"), font, br, textLayoutPosition)

                posizione = New PointF(276, row)
                textLayoutPosition = ConvertCoordinates(posizione, page, 96, 96)
                gfx.DrawString(Format(CDate(Dato(563)).Month, "00"), font, br, textLayoutPosition)

                posizione = New PointF(296, row)
                textLayoutPosition = ConvertCoordinates(posizione, page, 96, 96)
                gfx.DrawString(Format(CDate(Dato(563)).Year, "00"), font, br, textLayoutPosition)
            End If
        End If
        posizione = New PointF(345, row)
        textLayoutPosition = ConvertCoordinates(posizione, page, 96, 96)
        ' The flag box is drawn whether or not either date printed, so Dato(564) is read on every
        ' call.
        gfx.DrawString(DaBooleanAX(Dato(564)), font, br, textLayoutPosition)

        '''''''''''RIQUADRO 565'''''''

        row = 785
        ' This is the last filled line, and Dato(568) in its last box is the highest index read,
        ' which is why the array must hold at least 569 entries. Its x positions 130, 243, 362 and
        ' 470 differ from those on the line at y 688.
        posizione = New PointF(130, row)
        textLayoutPosition = ConvertCoordinates(posizione, page, 96, 96)
        gfx.DrawString(FormattaADestra(Dato(565), 10, 2), font, br, textLayoutPosition)

        posizione = New PointF(243, row)
        textLayoutPosition = ConvertCoordinates(posizione, page, 96, 96)
        gfx.DrawString(FormattaADestra(Dato(566), 10, 2), font, br, textLayoutPosition)

        posizione = New PointF(362, row)
        textLayoutPosition = ConvertCoordinates(posizione, page, 96, 96)
        gfx.DrawString(FormattaADestra(Dato(567), 10, 2), font, br, textLayoutPosition)

        posizione = New PointF(470, row)
        textLayoutPosition = ConvertCoordinates(posizione, page, 96, 96)
        gfx.DrawString(FormattaADestra(Dato(568), 10, 2), font, br, textLayoutPosition)
        ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        gfx.AddToPageForeground(page)

        ' SalvaFile receives the processor only after the drawn text has been added to the page
        ' foreground.
        SalvaFile(pdfProcessor)
        End Using
        End Using

    End Sub

End Class
