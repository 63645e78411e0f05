Imports System.Drawing

Partial Public Class clsStampaModelloOrdinario

    ''' <summary>
    ''' Fills the last page of the 5.pdf template from Dato, reading entries 261 to 403, so the
    ''' array must reach at least index 403. Dato is changed in place: an array passed ByVal still
    ''' shares its elements, so the caller's array holds the cleared and formatted strings
    ''' afterwards.
    ''' </summary>
    Public Sub CreaFoglio5(ByVal Dato() As String, ByVal PROGRESSIVO As String, ByVal MODULO As String, ByVal CF As String)

        ' The Using block disposes the processor when the method leaves, whether after SalvaFile
        ' or on an exception from loading, drawing or saving.
        Using MyPdf As New DevExpress.Pdf.PdfDocumentProcessor
        ' PathModelli must name the folder holding 5.pdf before this runs, because the separator
        ' and file name are appended here.
        MyPdf.LoadDocument(PathModelli & "\5.pdf")
        ' ModuloSx and ModuloDx hold the left and right characters split from MODULO. ModuloDx is
        ' set only when MODULO has two characters.
        Dim ModuloSx As String = ""
        Dim ModuloDx As String = ""

        Dim PAG_TMP As Long
        ' One graphics object collects every field for the page.
        Using gr As DevExpress.Pdf.PdfGraphics = MyPdf.CreateGraphics()

        ' Pages is the page list of the loaded template. It is used only to reach the last page,
        ' by Count minus one.
        Dim Pages As IList(Of DevExpress.Pdf.PdfPage)
        Pages = MyPdf.Document.Pages
        ' Only the last page of the template is written to; any other pages stay unchanged.
        Dim pdfPage As DevExpress.Pdf.PdfPage = Pages(Pages.Count - 1)

        ' myBrush is the shared black brush from Brushes. Unlike the font, graphics and processor,
        ' it is not wrapped in a Using block, because this method does not create it.
        Dim myBrush As SolidBrush = Brushes.Black
        ' Lucida Console is fixed-width, so the drawn width of a value depends only on its
        ' character count. The right alignment from FormattaADestra relies on that; with a
        ' proportional font the last digits would drift.
        Using TestFont As New System.Drawing.Font("Lucida Console", 8, System.Drawing.FontStyle.Regular)

        ' Point holds each position in the template's units, and pointConverted holds the value
        ' ConvertCoordinates returns for it. Both are overwritten before each DrawString, so their
        ' starting values are never drawn.
        Dim Point As New PointF
        Dim pointConverted As New PointF

        ' (128, 27) starts the top line, which it shares with the two module boxes at x 544 and
        ' 560.
        Point = New PointF(128, 27)
        ' Every position goes through ConvertCoordinates with the same 96, 96 arguments, so all
        ' coordinates in this method share one system. Giving one call other values would move
        ' that field alone.
        pointConverted = ConvertCoordinates(Point, pdfPage, 96, 96)
        ' The tax code is drawn exactly as passed, with no trimming or length check.
        gr.DrawString(CF, TestFont, myBrush, pointConverted)

        'MODULO
        If Len(MODULO) = 2 Then
            ' The form number has two boxes. A two-character MODULO fills both: "12" puts "1" at x
            ' 544 and "2" at x 560. A single character goes into the right box at 560. An empty or
            ' longer value draws nothing.
            ModuloSx = Mid(MODULO, 1, 1)
            ' Mid is one-based, so Mid(MODULO, 2, 1) is the second character: for "12" it is "2".
            ModuloDx = Mid(MODULO, 2, 1)
            Point = New PointF(544, 27)
            pointConverted = ConvertCoordinates(Point, pdfPage, 96, 96)
            gr.DrawString(ModuloSx, TestFont, myBrush, pointConverted)
            Point = New PointF(560, 27)
            pointConverted = ConvertCoordinates(Point, pdfPage, 96, 96)
            gr.DrawString(ModuloDx, TestFont, myBrush, pointConverted)
        Else
            If Len(MODULO) = 1 Then
                ' For MODULO "5" only ModuloSx is set, and it is drawn in the right box at x 560
                ' rather than at 544.
                ModuloSx = Mid(MODULO, 1, 1)
                Point = New PointF(560, 27)
                pointConverted = ConvertCoordinates(Point, pdfPage, 96, 96)
                gr.DrawString(ModuloSx, TestFont, myBrush, pointConverted)

            End If
        End If

        ' N_RIGA holds the y of one line at a time from the band at 341 onward. Before that band,
        ' each line's y is written straight into its PointF.
        Dim N_RIGA As Integer
        ' Only the exact string "0" is blanked, so "00" or "0,00" are printed as they are. These
        ' clearing steps must run before the FormattaADestra calls, which overwrite the same
        ' entries. A zero blanked here reaches the formatter as an empty string.
        For idx0 = 261 To 264
            If Dato(idx0) = "0" Then Dato(idx0) = ""
        Next

        ' The run 271 to 275 includes Dato(275), the fifth cell at (507, 112). It is blanked here
        ' but never passed to FormattaADestra, so it is drawn unpadded.
        For idx0 = 271 To 275
            If Dato(idx0) = "0" Then Dato(idx0) = ""
        Next

        ' Likewise, Dato(285) is blanked here and drawn unpadded at (507, 148), while Dato(281) to
        ' Dato(284) are formatted below.
        For idx0 = 281 To 285
            If Dato(idx0) = "0" Then Dato(idx0) = ""
        Next

        ' The line at y 183 has only four cells, so this run stops at 294.
        For idx0 = 291 To 294
            If Dato(idx0) = "0" Then Dato(idx0) = ""
        Next

        ' Dato(301), Dato(302), Dato(311) and Dato(312) share the line at y 220, and all of them
        ' get width 13 below.
        If Dato(301) = "0" Then Dato(301) = ""
        If Dato(302) = "0" Then Dato(302) = ""

        If Dato(311) = "0" Then Dato(311) = ""
        If Dato(312) = "0" Then Dato(312) = ""

        If Dato(321) = "0" Then Dato(321) = ""
        If Dato(322) = "0" Then Dato(322) = ""
        ' Entries 323 and 328 are not amounts. They go through DaBooleanAX instead of the zero
        ' check and are drawn without right alignment, at (290, 255) and (228, 292).
        Dato(323) = DaBooleanAX(Dato(323))
        If Dato(324) = "0" Then Dato(324) = ""

        ' Dato(325) is passed over between these checks. It is neither blanked nor formatted, and
        ' it is drawn as received at (412, 255).
        If Dato(326) = "0" Then Dato(326) = ""
        If Dato(327) = "0" Then Dato(327) = ""
        Dato(328) = DaBooleanAX(Dato(328))

        ' Dato(331) to Dato(333) are the last three cells of the line at y 293, after the flag
        ' Dato(328).
        For idx0 = 331 To 333
            If Dato(idx0) = "0" Then Dato(idx0) = ""
        Next

        ' This run covers both the odd narrow cells and the even amounts of the band at y 317 and
        ' 341. Only the even ones are formatted afterwards, so an odd entry of exactly "0" prints
        ' empty and any other odd value prints as received.
        For idx0 = 341 To 352
            If Dato(idx0) = "0" Then Dato(idx0) = ""
        Next

        ' Dato(361), Dato(362) and Dato(367) are zero-checked one by one. Dato(363) to Dato(366)
        ' and Dato(368) are not, so they reach FormattaADestra unchanged.
        If Dato(361) = "0" Then Dato(361) = ""
        If Dato(362) = "0" Then Dato(362) = ""
        If Dato(367) = "0" Then Dato(367) = ""

        ' The run 369 to 385 covers the next four lines of the width 16 band at once.
        For idx0 = 369 To 385
            If Dato(idx0) = "0" Then Dato(idx0) = ""
        Next

        ' The run 390 to 400 includes the narrow cells Dato(390) and Dato(397), which are drawn at
        ' x 124 without formatting. Dato(403), drawn at (399, 651), lies outside every run and is
        ' drawn exactly as received, "0" included.
        For idx0 = 390 To 400
            If Dato(idx0) = "0" Then Dato(idx0) = ""
        Next
        ' Each DrawString starts at a fixed left x, so the width passed here decides where a
        ' figure ends. Cells in one column share a width: x 125 and 212 take 11, and x 302 and 406
        ' take 13. Widening a field by one pushes its end one character to the right.
        Dato(261) = FormattaADestra(Dato(261), 11, 2)
        Dato(262) = FormattaADestra(Dato(262), 11, 2)
        Dato(263) = FormattaADestra(Dato(263), 13, 2)
        Dato(264) = FormattaADestra(Dato(264), 13, 2)

        ' The lines at y 111, 147 and 183 repeat the first line's pattern: two width 11 amounts at
        ' x 125 and 212, then two width 13 amounts at x 302 and 406.
        Dato(271) = FormattaADestra(Dato(271), 11, 2)
        Dato(272) = FormattaADestra(Dato(272), 11, 2)
        Dato(273) = FormattaADestra(Dato(273), 13, 2)
        Dato(274) = FormattaADestra(Dato(274), 13, 2)

        Dato(281) = FormattaADestra(Dato(281), 11, 2)
        Dato(282) = FormattaADestra(Dato(282), 11, 2)
        Dato(283) = FormattaADestra(Dato(283), 13, 2)
        Dato(284) = FormattaADestra(Dato(284), 13, 2)

        Dato(291) = FormattaADestra(Dato(291), 11, 2)
        Dato(292) = FormattaADestra(Dato(292), 11, 2)
        Dato(293) = FormattaADestra(Dato(293), 13, 2)
        Dato(294) = FormattaADestra(Dato(294), 13, 2)


        ' The line at y 220 spaces its four width 13 amounts at x 125, 229, 358 and 463, wider
        ' apart than on the lines above.
        Dato(301) = FormattaADestra(Dato(301), 13, 2)
        Dato(302) = FormattaADestra(Dato(302), 13, 2)

        Dato(311) = FormattaADestra(Dato(311), 13, 2)
        Dato(312) = FormattaADestra(Dato(312), 13, 2)

        ' The line at y 256 uses width 11 for every amount drawn on it: Dato(321), Dato(322),
        ' Dato(324) and Dato(326). Dato(327) shares that width but starts the next line at x 126.
        Dato(321) = FormattaADestra(Dato(321), 11, 2)
        Dato(322) = FormattaADestra(Dato(322), 11, 2)
        Dato(324) = FormattaADestra(Dato(324), 11, 2)
        Dato(326) = FormattaADestra(Dato(326), 11, 2)
        Dato(327) = FormattaADestra(Dato(327), 11, 2)

        Dato(331) = FormattaADestra(Dato(331), 11, 2)
        Dato(332) = FormattaADestra(Dato(332), 11, 2)
        Dato(333) = FormattaADestra(Dato(333), 11, 2)
        ' Only the even entries of the band at y 317 and 341 are formatted, at width 13. They go
        ' at x 157, 276 and 395.
        Dato(342) = FormattaADestra(Dato(342), 13, 2)
        Dato(344) = FormattaADestra(Dato(344), 13, 2)
        Dato(346) = FormattaADestra(Dato(346), 13, 2)
        Dato(348) = FormattaADestra(Dato(348), 13, 2)
        Dato(350) = FormattaADestra(Dato(350), 13, 2)
        Dato(352) = FormattaADestra(Dato(352), 13, 2)

        ' Every entry from 361 to 385 uses width 16. The ones drawn appear four to a line at x
        ' 125, about 238, about 350 and 464, except that the lines at y 520 and 555 hold only two
        ' and three cells.
        Dato(361) = FormattaADestra(Dato(361), 16, 2)
        Dato(362) = FormattaADestra(Dato(362), 16, 2)
        Dato(363) = FormattaADestra(Dato(363), 16, 2)
        Dato(364) = FormattaADestra(Dato(364), 16, 2)
        Dato(365) = FormattaADestra(Dato(365), 16, 2)
        Dato(366) = FormattaADestra(Dato(366), 16, 2)
        Dato(367) = FormattaADestra(Dato(367), 16, 2)
        Dato(368) = FormattaADestra(Dato(368), 16, 2)
        Dato(369) = FormattaADestra(Dato(369), 16, 2)
        Dato(370) = FormattaADestra(Dato(370), 16, 2)
        Dato(371) = FormattaADestra(Dato(371), 16, 2)
        Dato(372) = FormattaADestra(Dato(372), 16, 2)
        Dato(373) = FormattaADestra(Dato(373), 16, 2)
        Dato(374) = FormattaADestra(Dato(374), 16, 2)
        Dato(375) = FormattaADestra(Dato(375), 16, 2)
        Dato(376) = FormattaADestra(Dato(376), 16, 2)
        Dato(377) = FormattaADestra(Dato(377), 16, 2)
        Dato(378) = FormattaADestra(Dato(378), 16, 2)
        Dato(379) = FormattaADestra(Dato(379), 16, 2)
        Dato(380) = FormattaADestra(Dato(380), 16, 2)
        Dato(381) = FormattaADestra(Dato(381), 16, 2)
        Dato(382) = FormattaADestra(Dato(382), 16, 2)
        Dato(383) = FormattaADestra(Dato(383), 16, 2)
        Dato(384) = FormattaADestra(Dato(384), 16, 2)
        Dato(385) = FormattaADestra(Dato(385), 16, 2)
        '
        Dato(391) = FormattaADestra(Dato(391), 12, 2)
        Dato(392) = FormattaADestra(Dato(392), 12, 2)
        Dato(393) = FormattaADestra(Dato(393), 15, 2)
        Dato(394) = FormattaADestra(Dato(394), 11, 2)
        Dato(395) = FormattaADestra(Dato(395), 11, 2)
        Dato(396) = FormattaADestra(Dato(396), 11, 2)
        Dato(398) = FormattaADestra(Dato(398), 11, 2)
        Dato(399) = FormattaADestra(Dato(399), 11, 2)
        Dato(400) = FormattaADestra(Dato(400), 11, 2)
        Dato(401) = FormattaADestra(Dato(401), 11, 2)
        Dato(402) = FormattaADestra(Dato(402), 11, 2)

        ' Rows are about 36 units apart (75, 111, 147, 183). Within a row the right-hand cells sit
        ' one or two units lower (77 against 75) to match the template's boxes. Keep these offsets
        ' when moving a row.
        Point = New PointF(125, 75)
        pointConverted = ConvertCoordinates(Point, pdfPage, 96, 96)
        gr.DrawString(Dato(261), TestFont, myBrush, pointConverted)

        Point = New PointF(212, 75)
        pointConverted = ConvertCoordinates(Point, pdfPage, 96, 96)
        gr.DrawString(Dato(262), TestFont, myBrush, pointConverted)

        Point = New PointF(302, 77)
        pointConverted = ConvertCoordinates(Point, pdfPage, 96, 96)
        gr.DrawString(Dato(263), TestFont, myBrush, pointConverted)

        Point = New PointF(406, 77)
        pointConverted = ConvertCoordinates(Point, pdfPage, 96, 96)
        gr.DrawString(Dato(264), TestFont, myBrush, pointConverted)

        '**************************************************
        Point = New PointF(125, 111)
        pointConverted = ConvertCoordinates(Point, pdfPage, 96, 96)
        gr.DrawString(Dato(271), TestFont, myBrush, pointConverted)

        Point = New PointF(212, 111)
        pointConverted = ConvertCoordinates(Point, pdfPage, 96, 96)
        gr.DrawString(Dato(272), TestFont, myBrush, pointConverted)

        Point = New PointF(302, 113)
        pointConverted = ConvertCoordinates(Point, pdfPage, 96, 96)
        gr.DrawString(Dato(273), TestFont, myBrush, pointConverted)

        Point = New PointF(406, 113)
        pointConverted = ConvertCoordinates(Point, pdfPage, 96, 96)
        gr.DrawString(Dato(274), TestFont, myBrush, pointConverted)

        ' Dato(275) in the fifth cell at x 507 was blanked if it was "0" but not formatted, so it
        ' starts at the left edge of its box.
        Point = New PointF(507, 112)
        pointConverted = ConvertCoordinates(Point, pdfPage, 96, 96)
        gr.DrawString(Dato(275), TestFont, myBrush, pointConverted)

        '**************************************************
        Point = New PointF(125, 147)
        pointConverted = ConvertCoordinates(Point, pdfPage, 96, 96)
        gr.DrawString(Dato(281), TestFont, myBrush, pointConverted)

        Point = New PointF(212, 147)
        pointConverted = ConvertCoordinates(Point, pdfPage, 96, 96)
        gr.DrawString(Dato(282), TestFont, myBrush, pointConverted)

        Point = New PointF(302, 149)
        pointConverted = ConvertCoordinates(Point, pdfPage, 96, 96)
        gr.DrawString(Dato(283), TestFont, myBrush, pointConverted)

        Point = New PointF(406, 149)
        pointConverted = ConvertCoordinates(Point, pdfPage, 96, 96)
        gr.DrawString(Dato(284), TestFont, myBrush, pointConverted)

        Point = New PointF(507, 148)
        pointConverted = ConvertCoordinates(Point, pdfPage, 96, 96)
        gr.DrawString(Dato(285), TestFont, myBrush, pointConverted)
        '**************************************************
        Point = New PointF(125, 183)
        pointConverted = ConvertCoordinates(Point, pdfPage, 96, 96)
        gr.DrawString(Dato(291), TestFont, myBrush, pointConverted)

        Point = New PointF(212, 183)
        pointConverted = ConvertCoordinates(Point, pdfPage, 96, 96)
        gr.DrawString(Dato(292), TestFont, myBrush, pointConverted)

        ' The line at y 183 ends at x 406 and has no fifth cell at 507.
        Point = New PointF(302, 185)
        pointConverted = ConvertCoordinates(Point, pdfPage, 96, 96)
        gr.DrawString(Dato(293), TestFont, myBrush, pointConverted)

        Point = New PointF(406, 185)
        pointConverted = ConvertCoordinates(Point, pdfPage, 96, 96)
        gr.DrawString(Dato(294), TestFont, myBrush, pointConverted)

        '*********************************************************************
        '*********************************************************************
        Point = New PointF(125, 220)
        ' On the line at y 220, the left cells at x 125 and 229 hold Dato(301) and Dato(302), and
        ' the right cells at x 358 and 463 hold Dato(311) and Dato(312).
        pointConverted = ConvertCoordinates(Point, pdfPage, 96, 96)
        gr.DrawString(Dato(301), TestFont, myBrush, pointConverted)

        Point = New PointF(229, 220)
        pointConverted = ConvertCoordinates(Point, pdfPage, 96, 96)
        gr.DrawString(Dato(302), TestFont, myBrush, pointConverted)

        Point = New PointF(358, 220)
        pointConverted = ConvertCoordinates(Point, pdfPage, 96, 96)
        gr.DrawString(Dato(311), TestFont, myBrush, pointConverted)

        Point = New PointF(463, 220)
        pointConverted = ConvertCoordinates(Point, pdfPage, 96, 96)
        gr.DrawString(Dato(312), TestFont, myBrush, pointConverted)
        '*********************************************************************
        '*********************************************************************
        Point = New PointF(126, 256)
        pointConverted = ConvertCoordinates(Point, pdfPage, 96, 96)
        gr.DrawString(Dato(321), TestFont, myBrush, pointConverted)

        Point = New PointF(204, 256)
        pointConverted = ConvertCoordinates(Point, pdfPage, 96, 96)
        gr.DrawString(Dato(322), TestFont, myBrush, pointConverted)

        ' Dato(323) shows the text DaBooleanAX returned. It sits between the width 11 amounts at x
        ' 204 and 327.
        Point = New PointF(290, 255)
        pointConverted = ConvertCoordinates(Point, pdfPage, 96, 96)
        gr.DrawString(Dato(323), TestFont, myBrush, pointConverted)

        Point = New PointF(327, 256)
        pointConverted = ConvertCoordinates(Point, pdfPage, 96, 96)
        gr.DrawString(Dato(324), TestFont, myBrush, pointConverted)

        ' Dato(325) at x 412 had no zero check or formatting and appears exactly as received.
        Point = New PointF(412, 255)
        pointConverted = ConvertCoordinates(Point, pdfPage, 96, 96)
        gr.DrawString(Dato(325), TestFont, myBrush, pointConverted)

        Point = New PointF(484, 256)
        pointConverted = ConvertCoordinates(Point, pdfPage, 96, 96)
        gr.DrawString(Dato(326), TestFont, myBrush, pointConverted)

        ' Dato(327) moves down to y 293 and starts that line at x 126, like Dato(321) above it.
        Point = New PointF(126, 293)
        pointConverted = ConvertCoordinates(Point, pdfPage, 96, 96)
        gr.DrawString(Dato(327), TestFont, myBrush, pointConverted)

        Point = New PointF(228, 292)
        pointConverted = ConvertCoordinates(Point, pdfPage, 96, 96)
        gr.DrawString(Dato(328), TestFont, myBrush, pointConverted)

        ' Dato(331) to Dato(333) follow the flag Dato(328) on the line at y 293, at x 278, 382 and
        ' 486, about 104 apart.
        Point = New PointF(278, 293)
        pointConverted = ConvertCoordinates(Point, pdfPage, 96, 96)
        gr.DrawString(Dato(331), TestFont, myBrush, pointConverted)

        Point = New PointF(382, 293)
        pointConverted = ConvertCoordinates(Point, pdfPage, 96, 96)
        gr.DrawString(Dato(332), TestFont, myBrush, pointConverted)

        Point = New PointF(486, 293)
        pointConverted = ConvertCoordinates(Point, pdfPage, 96, 96)
        gr.DrawString(Dato(333), TestFont, myBrush, pointConverted)

        '****************************************************
        Point = New PointF(125, 317)
        ' This band pairs a narrow cell with an amount: x 125/157, 244/276 and 363/395, each 32
        ' units apart. The odd entries 341, 343 and 345 are drawn as they are, while the even ones
        ' were right-aligned to 13.
        pointConverted = ConvertCoordinates(Point, pdfPage, 96, 96)
        gr.DrawString(Dato(341), TestFont, myBrush, pointConverted)

        ' The amounts in this band sit at y 316, one unit above their narrow cells at 317.
        Point = New PointF(157, 316)
        pointConverted = ConvertCoordinates(Point, pdfPage, 96, 96)
        gr.DrawString(Dato(342), TestFont, myBrush, pointConverted)

        Point = New PointF(244, 317)
        pointConverted = ConvertCoordinates(Point, pdfPage, 96, 96)
        gr.DrawString(Dato(343), TestFont, myBrush, pointConverted)

        Point = New PointF(276, 316)
        pointConverted = ConvertCoordinates(Point, pdfPage, 96, 96)
        gr.DrawString(Dato(344), TestFont, myBrush, pointConverted)

        Point = New PointF(363, 317)
        pointConverted = ConvertCoordinates(Point, pdfPage, 96, 96)
        gr.DrawString(Dato(345), TestFont, myBrush, pointConverted)

        Point = New PointF(395, 316)
        pointConverted = ConvertCoordinates(Point, pdfPage, 96, 96)
        gr.DrawString(Dato(346), TestFont, myBrush, pointConverted)


        '****************************************************

        N_RIGA = 341
        ' N_RIGA holds the y shared by every cell of the row, so shifting the row means changing
        ' one assignment. This second line of the band is 24 units below the first, at 341 against
        ' 317.
        Point = New PointF(125, N_RIGA)
        pointConverted = ConvertCoordinates(Point, pdfPage, 96, 96)
        gr.DrawString(Dato(347), TestFont, myBrush, pointConverted)

        Point = New PointF(157, N_RIGA)
        pointConverted = ConvertCoordinates(Point, pdfPage, 96, 96)
        gr.DrawString(Dato(348), TestFont, myBrush, pointConverted)

        Point = New PointF(244, N_RIGA)
        pointConverted = ConvertCoordinates(Point, pdfPage, 96, 96)
        gr.DrawString(Dato(349), TestFont, myBrush, pointConverted)

        Point = New PointF(276, N_RIGA)
        pointConverted = ConvertCoordinates(Point, pdfPage, 96, 96)
        gr.DrawString(Dato(350), TestFont, myBrush, pointConverted)

        Point = New PointF(363, N_RIGA)
        pointConverted = ConvertCoordinates(Point, pdfPage, 96, 96)
        gr.DrawString(Dato(351), TestFont, myBrush, pointConverted)

        Point = New PointF(395, N_RIGA)
        pointConverted = ConvertCoordinates(Point, pdfPage, 96, 96)
        gr.DrawString(Dato(352), TestFont, myBrush, pointConverted)


        '****************************************************

        N_RIGA = 376
        ' The line at y 376 draws Dato(361), Dato(362), Dato(367) and Dato(368) in that order. The
        ' x positions 125, 238, 350 and 464 recur on the following lines of the width 16 band.
        Point = New PointF(125, N_RIGA)
        pointConverted = ConvertCoordinates(Point, pdfPage, 96, 96)
        gr.DrawString(Dato(361), TestFont, myBrush, pointConverted)

        Point = New PointF(238, N_RIGA)
        pointConverted = ConvertCoordinates(Point, pdfPage, 96, 96)
        gr.DrawString(Dato(362), TestFont, myBrush, pointConverted)

        Point = New PointF(350, N_RIGA)
        pointConverted = ConvertCoordinates(Point, pdfPage, 96, 96)
        gr.DrawString(Dato(367), TestFont, myBrush, pointConverted)

        Point = New PointF(464, N_RIGA)
        pointConverted = ConvertCoordinates(Point, pdfPage, 96, 96)
        gr.DrawString(Dato(368), TestFont, myBrush, pointConverted)

        '****************************************************

        N_RIGA = 411
        Point = New PointF(125, N_RIGA)
        pointConverted = ConvertCoordinates(Point, pdfPage, 96, 96)
        gr.DrawString(Dato(369), TestFont, myBrush, pointConverted)

        Point = New PointF(238, N_RIGA)
        pointConverted = ConvertCoordinates(Point, pdfPage, 96, 96)
        gr.DrawString(Dato(370), TestFont, myBrush, pointConverted)

        Point = New PointF(350, N_RIGA)
        pointConverted = ConvertCoordinates(Point, pdfPage, 96, 96)
        gr.DrawString(Dato(371), TestFont, myBrush, pointConverted)

        Point = New PointF(464, N_RIGA)
        pointConverted = ConvertCoordinates(Point, pdfPage, 96, 96)
        gr.DrawString(Dato(372), TestFont, myBrush, pointConverted)

        '****************************************************

        N_RIGA = 448
        Point = New PointF(125, N_RIGA)
        pointConverted = ConvertCoordinates(Point, pdfPage, 96, 96)
        gr.DrawString(Dato(373), TestFont, myBrush, pointConverted)

        ' From the line at y 448 on, the second and third columns move one unit right, to x 239
        ' and 351.
        Point = New PointF(239, N_RIGA)
        pointConverted = ConvertCoordinates(Point, pdfPage, 96, 96)
        gr.DrawString(Dato(374), TestFont, myBrush, pointConverted)

        Point = New PointF(351, N_RIGA)
        pointConverted = ConvertCoordinates(Point, pdfPage, 96, 96)
        gr.DrawString(Dato(375), TestFont, myBrush, pointConverted)

        Point = New PointF(464, N_RIGA)
        pointConverted = ConvertCoordinates(Point, pdfPage, 96, 96)
        gr.DrawString(Dato(376), TestFont, myBrush, pointConverted)

        '****************************************************

        N_RIGA = 483
        Point = New PointF(125, N_RIGA)
        pointConverted = ConvertCoordinates(Point, pdfPage, 96, 96)
        gr.DrawString(Dato(377), TestFont, myBrush, pointConverted)

        Point = New PointF(239, N_RIGA)
        pointConverted = ConvertCoordinates(Point, pdfPage, 96, 96)
        gr.DrawString(Dato(378), TestFont, myBrush, pointConverted)

        Point = New PointF(351, N_RIGA)
        pointConverted = ConvertCoordinates(Point, pdfPage, 96, 96)
        gr.DrawString(Dato(379), TestFont, myBrush, pointConverted)

        Point = New PointF(464, N_RIGA)
        pointConverted = ConvertCoordinates(Point, pdfPage, 96, 96)
        gr.DrawString(Dato(380), TestFont, myBrush, pointConverted)

        '****************************************************

        N_RIGA = 520
        ' The line at y 520 holds only two cells, Dato(381) and Dato(382).
        Point = New PointF(125, N_RIGA)
        pointConverted = ConvertCoordinates(Point, pdfPage, 96, 96)
        gr.DrawString(Dato(381), TestFont, myBrush, pointConverted)

        Point = New PointF(239, N_RIGA)
        pointConverted = ConvertCoordinates(Point, pdfPage, 96, 96)
        gr.DrawString(Dato(382), TestFont, myBrush, pointConverted)

        '****************************************************

        N_RIGA = 555
        Point = New PointF(125, N_RIGA)
        pointConverted = ConvertCoordinates(Point, pdfPage, 96, 96)
        gr.DrawString(Dato(383), TestFont, myBrush, pointConverted)

        ' The line at y 555 holds three cells, with the second one nudged to x 240.
        Point = New PointF(240, N_RIGA)
        pointConverted = ConvertCoordinates(Point, pdfPage, 96, 96)
        gr.DrawString(Dato(384), TestFont, myBrush, pointConverted)

        Point = New PointF(351, N_RIGA)
        pointConverted = ConvertCoordinates(Point, pdfPage, 96, 96)
        gr.DrawString(Dato(385), TestFont, myBrush, pointConverted)

        '****************************************************

        N_RIGA = 618
        ' Dato(390) goes in the narrow cell at x 124, 30 units left of the next cell, and is drawn
        ' without right alignment.
        Point = New PointF(124, N_RIGA)
        pointConverted = ConvertCoordinates(Point, pdfPage, 96, 96)
        gr.DrawString(Dato(390), TestFont, myBrush, pointConverted)

        Point = New PointF(154, N_RIGA)
        pointConverted = ConvertCoordinates(Point, pdfPage, 96, 96)
        gr.DrawString(Dato(391), TestFont, myBrush, pointConverted)

        Point = New PointF(233, N_RIGA)
        pointConverted = ConvertCoordinates(Point, pdfPage, 96, 96)
        gr.DrawString(Dato(392), TestFont, myBrush, pointConverted)

        Point = New PointF(312, N_RIGA)
        pointConverted = ConvertCoordinates(Point, pdfPage, 96, 96)
        gr.DrawString(Dato(393), TestFont, myBrush, pointConverted)

        Point = New PointF(399, N_RIGA)
        pointConverted = ConvertCoordinates(Point, pdfPage, 96, 96)
        gr.DrawString(Dato(394), TestFont, myBrush, pointConverted)

        Point = New PointF(485, N_RIGA)
        pointConverted = ConvertCoordinates(Point, pdfPage, 96, 96)
        gr.DrawString(Dato(395), TestFont, myBrush, pointConverted)

        '****************************************************

        N_RIGA = 651
        ' The line at y 651 repeats the x positions of the line at y 618 but stops at 399, where
        ' Dato(403) is drawn as received.
        Point = New PointF(124, N_RIGA)
        pointConverted = ConvertCoordinates(Point, pdfPage, 96, 96)
        gr.DrawString(Dato(397), TestFont, myBrush, pointConverted)

        Point = New PointF(154, N_RIGA)
        pointConverted = ConvertCoordinates(Point, pdfPage, 96, 96)
        gr.DrawString(Dato(398), TestFont, myBrush, pointConverted)

        Point = New PointF(233, N_RIGA)
        pointConverted = ConvertCoordinates(Point, pdfPage, 96, 96)
        gr.DrawString(Dato(399), TestFont, myBrush, pointConverted)

        Point = New PointF(312, N_RIGA)
        pointConverted = ConvertCoordinates(Point, pdfPage, 96, 96)
        gr.DrawString(Dato(400), TestFont, myBrush, pointConverted)

        Point = New PointF(399, N_RIGA)
        pointConverted = ConvertCoordinates(Point, pdfPage, 96, 96)
        gr.DrawString(Dato(403), TestFont, myBrush, pointConverted)
        '*****************************************************
        gr.AddToPageForeground(pdfPage)

        ' SalvaFile runs after the strings have been added to the page foreground, while the font,
        ' graphics and processor are still open. The three End Using statements release them,
        ' innermost first, only after SalvaFile returns.
        SalvaFile(MyPdf)
        End Using
        End Using
        End Using
    End Sub
End Class
