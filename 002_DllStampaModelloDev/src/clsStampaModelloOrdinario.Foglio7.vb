' Stamps the values of one record onto the last page of the PDF template "7.pdf" and hands the
' filled document on for saving. CreaFoglio7 first writes the CF and MODULO header strings, then
' rewrites selected entries of the Dato array in place: zeros become blanks, five flags go through
' DaBooleanAX, and many amounts go through FormattaADestra. Only after that does it draw each
' entry at a fixed point, converted page by page through ConvertCoordinates. The drawn text is
' committed with AddToPageForeground before SalvaFile receives the processor. All of this runs
' inside Using blocks, so the processor, the graphics and the font are disposed only after saving
' has returned.
Imports DllStampaModelloDev.Istanza
Imports MondoAbacoGestioneErrore
Imports DevExpress.Docs
Imports DevExpress.Pdf
Imports DevExpress.Docs.Model.Utils
Imports DevExpress.Pdf.Xmp
Imports DevExpress.XtraEditors
Imports DevExpress.Pdf.Xfa
Imports System.Windows.Forms
Imports DevExpress.Utils
Imports DevExpress.Pdf.ContentGeneration
Imports DevExpress.Pdf.Drawing

Partial Public Class clsStampaModelloOrdinario
    ''' <summary>
    ''' Dato is read by fixed index up to 683, so it needs at least 684 elements or an
    ''' IndexOutOfRangeException is thrown partway through. Because an array is passed as a
    ''' reference even ByVal, the caller sees every blanking, conversion and formatting this method
    ''' writes back into Dato. PROGRESSIVO is not read in this body.
    ''' </summary>
    Public Sub CreaFoglio7(ByVal Dato() As String, ByVal PROGRESSIVO As String, ByVal MODULO As String, ByVal CF As String)
        ' The processor is disposed when the outermost Using ends, which is after SalvaFile has
        ' used it. If LoadDocument throws, for example because the template file is missing, the
        ' exception leaves this method and nothing is drawn.
        Using Proc As DevExpress.Pdf.PdfDocumentProcessor = New DevExpress.Pdf.PdfDocumentProcessor()
        ' The template path is PathModelli followed by "\7.pdf", so PathModelli is expected
        ' without a trailing separator.
        Proc.LoadDocument(PathModelli & "\7.pdf")
        ' Passing the coordinates to the DrawString method, draw text on the page. 
        Using graphics As DevExpress.Pdf.PdfGraphics = Proc.CreateGraphics()
        ' The page list comes from the loaded document, and one graphics object serves every
        ' string drawn below.
        Dim ElencoPdfPage As System.Collections.Generic.IList(Of DevExpress.Pdf.PdfPage) = Proc.Document.Pages
        ' The last page is the target. For a one-page template that is the only page, and an empty
        ' document would give index -1 and fail here.
        Dim pagina As DevExpress.Pdf.PdfPage = ElencoPdfPage(ElencoPdfPage.Count - 1)
        ' Brushes.Black is a shared system brush, so it is deliberately not wrapped in a Using
        ' like the font.
        Dim _brush As SolidBrush = Brushes.Black
        ' Lucida Console is monospaced, so padded strings of equal length occupy equal widths on
        ' the page.
        Using _font As New Font("Lucida Console", 8, FontStyle.Regular)
        Dim point As New PointF()
        Dim Pos As New PointF

        ' These hold the two characters split out of MODULO for the header boxes.
        Dim MODULONew As String, MODULOVecchio As String
        Dim A As Integer
        MODULONew = "" : MODULOVecchio = ""

        ' CF is drawn exactly as passed, with no formatting or length check.
        point = New PointF(128, 27)
        ' Every position in this method is an X,Y pair passed with the page and the two values 96
        ' to ConvertCoordinates, whose result is what DrawString receives.
        Pos = ConvertCoordinates(point, pagina, 96, 96)
        graphics.DrawString(CF, _font, _brush, Pos)

        'STAMPO MODELLO
        If Len(MODULO) = 2 Then
            ' A two-character MODULO such as "12" gives MODULONew "1", drawn at X 544, and
            ' MODULOVecchio "2", drawn at X 560.
            MODULONew = Mid(MODULO, 1, 1) : MODULOVecchio = Mid(MODULO, 2, 1)
            point = New PointF(544, 27)
            Pos = ConvertCoordinates(point, pagina, 96, 96)
            graphics.DrawString(MODULONew, _font, _brush, Pos)

            point = New PointF(560, 27)
            Pos = ConvertCoordinates(point, pagina, 96, 96)
            graphics.DrawString(MODULOVecchio, _font, _brush, Pos)
        Else
            If Len(MODULO) = 1 Then
                ' A single character such as "5" is drawn at X 560, the same place as the second
                ' character of the two-character case. Any other length, including an empty or
                ' Nothing string (Len returns 0), draws nothing in the header.
                MODULONew = Mid(MODULO, 1, 1)
                point = New PointF(560, 27)
                Pos = ConvertCoordinates(point, pagina, 96, 96)
                graphics.DrawString(MODULONew, _font, _brush, Pos)
            End If
        End If

        ' A literal "0" in these four entries is replaced by a blank so that the box prints empty.
        ' Dato(551) is blanked before it reaches FormattaADestra below, so the formatter receives
        ' "" rather than "0". Dato(553), 571 and 614 are drawn without further formatting.
        If Dato(551) = "0" Then Dato(551) = ""
        If Dato(553) = "0" Then Dato(553) = ""
        If Dato(571) = "0" Then Dato(571) = ""
        If Dato(614) = "0" Then Dato(614) = ""

        ' In Prova mode three entries are forced to "1". This must come before the DaBooleanAX
        ' line, which then converts the forced values exactly as it would real input.
        If Prova = True Then
            Dato(537) = "1" : Dato(682) = "1" : Dato(683) = "1"
        End If

        ' DaBooleanAX's result replaces each of these five entries. Dato(537), 682 and 683 are
        ' later drawn as returned, with no further formatting.
        Dato(642) = DaBooleanAX(Dato(642)) : Dato(643) = DaBooleanAX(Dato(643)) : Dato(537) = DaBooleanAX(Dato(537)) : Dato(682) = DaBooleanAX(Dato(682)) : Dato(683) = DaBooleanAX(Dato(683))

        ' Every amount drawn below is first passed through FormattaADestra and written back into
        ' the same slot, so the drawing section only reads prepared strings. The second argument
        ' is 11 for most entries and 13 for others. Keep each entry's width when moving an index,
        ' because the monospaced output length sets where text ends inside its box.
        Dato(531) = FormattaADestra(Dato(531), 11, 2)
        Dato(532) = FormattaADestra(Dato(532), 11, 2)
        Dato(533) = FormattaADestra(Dato(533), 11, 2)
        Dato(534) = FormattaADestra(Dato(534), 11, 2)
        Dato(535) = FormattaADestra(Dato(535), 11, 2)
        Dato(536) = FormattaADestra(Dato(536), 11, 2)
        Dato(539) = FormattaADestra(Dato(539), 11, 2)
        Dato(540) = FormattaADestra(Dato(540), 11, 2)
        Dato(541) = FormattaADestra(Dato(541), 11, 2)
        Dato(542) = FormattaADestra(Dato(542), 11, 2)
        Dato(543) = FormattaADestra(Dato(543), 11, 2)
        Dato(544) = FormattaADestra(Dato(544), 11, 2)
        Dato(545) = FormattaADestra(Dato(545), 11, 2)
        Dato(546) = FormattaADestra(Dato(546), 11, 2)
        Dato(547) = FormattaADestra(Dato(547), 11, 2)
        Dato(548) = FormattaADestra(Dato(548), 11, 2)
        Dato(549) = FormattaADestra(Dato(549), 11, 2)
        Dato(550) = FormattaADestra(Dato(550), 11, 2)
        Dato(551) = FormattaADestra(Dato(551), 11, 2)
        Dato(552) = FormattaADestra(Dato(552), 11, 2)
        Dato(554) = FormattaADestra(Dato(554), 11, 2)
        Dato(556) = FormattaADestra(Dato(556), 11, 2)
        Dato(557) = FormattaADestra(Dato(557), 11, 2)
        Dato(558) = FormattaADestra(Dato(558), 11, 2)
        Dato(559) = FormattaADestra(Dato(559), 11, 2)
        ' Dato(560) takes width 13 although its neighbours take 11. It is drawn in the row at A =
        ' 269.
        Dato(560) = FormattaADestra(Dato(560), 13, 2)
        Dato(565) = FormattaADestra(Dato(565), 11, 2)
        Dato(566) = FormattaADestra(Dato(566), 11, 2)
        Dato(567) = FormattaADestra(Dato(567), 11, 2)
        Dato(568) = FormattaADestra(Dato(568), 11, 2)
        Dato(569) = FormattaADestra(Dato(569), 11, 2)
        Dato(570) = FormattaADestra(Dato(570), 11, 2)
        Dato(572) = FormattaADestra(Dato(572), 11, 2)
        Dato(573) = FormattaADestra(Dato(573), 11, 2)
        ' Entries 574 to 576 and 580 to 582 take width 13, while 572, 573 and 577 to 579 take 11.
        ' They are the wider right-hand columns of the rows at A = 365 and A = 400.
        Dato(574) = FormattaADestra(Dato(574), 13, 2)
        Dato(575) = FormattaADestra(Dato(575), 13, 2)
        Dato(576) = FormattaADestra(Dato(576), 13, 2)
        Dato(577) = FormattaADestra(Dato(577), 11, 2)
        Dato(578) = FormattaADestra(Dato(578), 11, 2)
        Dato(579) = FormattaADestra(Dato(579), 11, 2)
        Dato(580) = FormattaADestra(Dato(580), 13, 2)
        Dato(581) = FormattaADestra(Dato(581), 13, 2)
        Dato(582) = FormattaADestra(Dato(582), 13, 2)
        ' Dato(591) is not in this list, so the first column of the row at A = 437 is drawn
        ' unformatted while 592 to 602 are formatted.
        Dato(592) = FormattaADestra(Dato(592), 11, 2)
        Dato(593) = FormattaADestra(Dato(593), 11, 2)
        Dato(594) = FormattaADestra(Dato(594), 13, 2)
        Dato(595) = FormattaADestra(Dato(595), 13, 2)
        Dato(596) = FormattaADestra(Dato(596), 13, 2)
        Dato(597) = FormattaADestra(Dato(597), 11, 2)
        Dato(598) = FormattaADestra(Dato(598), 11, 2)
        Dato(599) = FormattaADestra(Dato(599), 11, 2)
        Dato(600) = FormattaADestra(Dato(600), 13, 2)
        Dato(601) = FormattaADestra(Dato(601), 13, 2)
        Dato(602) = FormattaADestra(Dato(602), 13, 2)
        ' From here on the 13-wide entries are 611, 612, 615 to 620, 631, 632, 656 and 657.
        ' Entries 613 and 658 are drawn raw.
        Dato(611) = FormattaADestra(Dato(611), 13, 2)
        Dato(612) = FormattaADestra(Dato(612), 13, 2)
        Dato(615) = FormattaADestra(Dato(615), 13, 2)
        Dato(616) = FormattaADestra(Dato(616), 13, 2)
        Dato(617) = FormattaADestra(Dato(617), 13, 2)
        Dato(618) = FormattaADestra(Dato(618), 13, 2)
        Dato(619) = FormattaADestra(Dato(619), 13, 2)
        Dato(620) = FormattaADestra(Dato(620), 13, 2)
        Dato(631) = FormattaADestra(Dato(631), 13, 2)
        Dato(632) = FormattaADestra(Dato(632), 13, 2)
        ' Entries 651 to 655, 659 to 663 and 671 to 676 all take width 11 and fill the lower rows
        ' of the page.
        Dato(651) = FormattaADestra(Dato(651), 11, 2)
        Dato(652) = FormattaADestra(Dato(652), 11, 2)
        Dato(653) = FormattaADestra(Dato(653), 11, 2)
        Dato(654) = FormattaADestra(Dato(654), 11, 2)
        Dato(655) = FormattaADestra(Dato(655), 11, 2)
        Dato(656) = FormattaADestra(Dato(656), 13, 2)
        Dato(657) = FormattaADestra(Dato(657), 13, 2)
        Dato(659) = FormattaADestra(Dato(659), 11, 2)
        Dato(660) = FormattaADestra(Dato(660), 11, 2)
        Dato(661) = FormattaADestra(Dato(661), 11, 2)
        Dato(662) = FormattaADestra(Dato(662), 11, 2)
        Dato(663) = FormattaADestra(Dato(663), 11, 2)
        Dato(671) = FormattaADestra(Dato(671), 11, 2)
        Dato(672) = FormattaADestra(Dato(672), 11, 2)
        Dato(673) = FormattaADestra(Dato(673), 11, 2)
        Dato(674) = FormattaADestra(Dato(674), 11, 2)
        Dato(675) = FormattaADestra(Dato(675), 11, 2)
        Dato(676) = FormattaADestra(Dato(676), 11, 2)

        ' A holds the Y of the current row, and each block below sets A once and then draws that
        ' row's columns from left to right. For example, the row at A = 89 places Dato(531) to
        ' Dato(535) at X 125, 214, 302, 390 and 479.
        A = 89
        point = New PointF(125, A)
        Pos = ConvertCoordinates(point, pagina, 96, 96)
        graphics.DrawString(Dato(531), _font, _brush, Pos)

        point = New PointF(214, A)
        Pos = ConvertCoordinates(point, pagina, 96, 96)
        graphics.DrawString(Dato(532), _font, _brush, Pos)

        point = New PointF(302, A)
        Pos = ConvertCoordinates(point, pagina, 96, 96)
        graphics.DrawString(Dato(533), _font, _brush, Pos)

        point = New PointF(390, A)
        Pos = ConvertCoordinates(point, pagina, 96, 96)
        graphics.DrawString(Dato(534), _font, _brush, Pos)

        point = New PointF(479, A)
        Pos = ConvertCoordinates(point, pagina, 96, 96)
        graphics.DrawString(Dato(535), _font, _brush, Pos)

        ' This row draws the converted flag Dato(537) at X 218 and the unformatted Dato(538) at X
        ' 483, a few units right of the 214 and 479 columns used by the amount rows.
        A = 113
        point = New PointF(125, A)
        Pos = ConvertCoordinates(point, pagina, 96, 96)
        graphics.DrawString(Dato(536), _font, _brush, Pos)

        point = New PointF(218, A)
        Pos = ConvertCoordinates(point, pagina, 96, 96)
        graphics.DrawString(Dato(537), _font, _brush, Pos)

        point = New PointF(483, A)
        Pos = ConvertCoordinates(point, pagina, 96, 96)
        graphics.DrawString(Dato(538), _font, _brush, Pos)

        ' The rows at A = 137 and A = 161 reuse the five-column grid of the first row for entries
        ' 539 to 548.
        A = 137
        point = New PointF(125, A)
        Pos = ConvertCoordinates(point, pagina, 96, 96)
        graphics.DrawString(Dato(539), _font, _brush, Pos)

        point = New PointF(214, A)
        Pos = ConvertCoordinates(point, pagina, 96, 96)
        graphics.DrawString(Dato(540), _font, _brush, Pos)

        point = New PointF(302, A)
        Pos = ConvertCoordinates(point, pagina, 96, 96)
        graphics.DrawString(Dato(541), _font, _brush, Pos)

        point = New PointF(390, A)
        Pos = ConvertCoordinates(point, pagina, 96, 96)
        graphics.DrawString(Dato(542), _font, _brush, Pos)

        point = New PointF(479, A)
        Pos = ConvertCoordinates(point, pagina, 96, 96)
        graphics.DrawString(Dato(543), _font, _brush, Pos)

        A = 161
        point = New PointF(125, A)
        Pos = ConvertCoordinates(point, pagina, 96, 96)
        graphics.DrawString(Dato(544), _font, _brush, Pos)

        point = New PointF(214, A)
        Pos = ConvertCoordinates(point, pagina, 96, 96)
        graphics.DrawString(Dato(545), _font, _brush, Pos)

        point = New PointF(302, A)
        Pos = ConvertCoordinates(point, pagina, 96, 96)
        graphics.DrawString(Dato(546), _font, _brush, Pos)

        point = New PointF(390, A)
        Pos = ConvertCoordinates(point, pagina, 96, 96)
        graphics.DrawString(Dato(547), _font, _brush, Pos)

        point = New PointF(479, A)
        Pos = ConvertCoordinates(point, pagina, 96, 96)
        graphics.DrawString(Dato(548), _font, _brush, Pos)

        ' Only four columns are filled here, so the X 479 position used by the rows above stays
        ' empty.
        A = 184
        point = New PointF(125, A)
        Pos = ConvertCoordinates(point, pagina, 96, 96)
        graphics.DrawString(Dato(549), _font, _brush, Pos)

        point = New PointF(214, A)
        Pos = ConvertCoordinates(point, pagina, 96, 96)
        graphics.DrawString(Dato(550), _font, _brush, Pos)

        point = New PointF(302, A)
        Pos = ConvertCoordinates(point, pagina, 96, 96)
        graphics.DrawString(Dato(551), _font, _brush, Pos)

        point = New PointF(390, A)
        Pos = ConvertCoordinates(point, pagina, 96, 96)
        graphics.DrawString(Dato(552), _font, _brush, Pos)

        ' This row mixes prepared and raw values. Dato(553) may be blank after the zero check,
        ' Dato(555) is drawn unformatted, and 554, 556, 557 and 558 are formatted.
        A = 220
        point = New PointF(125, A)
        Pos = ConvertCoordinates(point, pagina, 96, 96)
        graphics.DrawString(Dato(553), _font, _brush, Pos)

        point = New PointF(160, A)
        Pos = ConvertCoordinates(point, pagina, 96, 96)
        graphics.DrawString(Dato(554), _font, _brush, Pos)

        point = New PointF(252, A)
        Pos = ConvertCoordinates(point, pagina, 96, 96)
        graphics.DrawString(Dato(555), _font, _brush, Pos)

        point = New PointF(282, A)
        Pos = ConvertCoordinates(point, pagina, 96, 96)
        graphics.DrawString(Dato(556), _font, _brush, Pos)

        point = New PointF(390, A)
        Pos = ConvertCoordinates(point, pagina, 96, 96)
        graphics.DrawString(Dato(557), _font, _brush, Pos)

        point = New PointF(479, A)
        Pos = ConvertCoordinates(point, pagina, 96, 96)
        graphics.DrawString(Dato(558), _font, _brush, Pos)

        ' Six columns share this row. Dato(560) is the 13-wide amount, and entries 561 to 564 are
        ' drawn as passed.
        A = 269
        point = New PointF(125, A)
        Pos = ConvertCoordinates(point, pagina, 96, 96)
        graphics.DrawString(Dato(559), _font, _brush, Pos)

        point = New PointF(225, A)
        Pos = ConvertCoordinates(point, pagina, 96, 96)
        graphics.DrawString(Dato(560), _font, _brush, Pos)

        point = New PointF(324, A)
        Pos = ConvertCoordinates(point, pagina, 96, 96)
        graphics.DrawString(Dato(561), _font, _brush, Pos)

        point = New PointF(357, A)
        Pos = ConvertCoordinates(point, pagina, 96, 96)
        graphics.DrawString(Dato(562), _font, _brush, Pos)

        point = New PointF(444, A)
        Pos = ConvertCoordinates(point, pagina, 96, 96)
        graphics.DrawString(Dato(563), _font, _brush, Pos)

        point = New PointF(538, A)
        Pos = ConvertCoordinates(point, pagina, 96, 96)
        graphics.DrawString(Dato(564), _font, _brush, Pos)

        ' Four formatted amounts are spread over wider gaps here: X 125, 242, 362 and 471.
        A = 306
        point = New PointF(125, A)
        Pos = ConvertCoordinates(point, pagina, 96, 96)
        graphics.DrawString(Dato(565), _font, _brush, Pos)

        point = New PointF(242, A)
        Pos = ConvertCoordinates(point, pagina, 96, 96)
        graphics.DrawString(Dato(566), _font, _brush, Pos)

        point = New PointF(362, A)
        Pos = ConvertCoordinates(point, pagina, 96, 96)
        graphics.DrawString(Dato(567), _font, _brush, Pos)

        point = New PointF(471, A)
        Pos = ConvertCoordinates(point, pagina, 96, 96)
        graphics.DrawString(Dato(568), _font, _brush, Pos)

        ' Dato(569) is drawn at X 214 before Dato(570) at X 177. Each position is absolute, so the
        ' order of the calls does not change where text lands.
        A = 328
        point = New PointF(214, A)
        Pos = ConvertCoordinates(point, pagina, 96, 96)
        graphics.DrawString(Dato(569), _font, _brush, Pos)

        point = New PointF(177, A)
        Pos = ConvertCoordinates(point, pagina, 96, 96)
        graphics.DrawString(Dato(570), _font, _brush, Pos)

        ' The rows at A = 365 and A = 437 share the columns 125, 175, 260, 340, 419 and 498. The
        ' rows at A = 400, 472 and 629 use 125, 203, 275, 346, 419 and 498, or the first five of
        ' them. Dato(571) may print blank after its zero check.
        A = 365
        point = New PointF(125, A)
        Pos = ConvertCoordinates(point, pagina, 96, 96)
        graphics.DrawString(Dato(571), _font, _brush, Pos)

        point = New PointF(175, A)
        Pos = ConvertCoordinates(point, pagina, 96, 96)
        graphics.DrawString(Dato(572), _font, _brush, Pos)

        point = New PointF(260, A)
        Pos = ConvertCoordinates(point, pagina, 96, 96)
        graphics.DrawString(Dato(573), _font, _brush, Pos)

        point = New PointF(340, A)
        Pos = ConvertCoordinates(point, pagina, 96, 96)
        graphics.DrawString(Dato(574), _font, _brush, Pos)

        point = New PointF(419, A)
        Pos = ConvertCoordinates(point, pagina, 96, 96)
        graphics.DrawString(Dato(575), _font, _brush, Pos)

        point = New PointF(498, A)
        Pos = ConvertCoordinates(point, pagina, 96, 96)
        graphics.DrawString(Dato(576), _font, _brush, Pos)

        A = 400
        point = New PointF(125, A)
        Pos = ConvertCoordinates(point, pagina, 96, 96)
        graphics.DrawString(Dato(577), _font, _brush, Pos)

        point = New PointF(203, A)
        Pos = ConvertCoordinates(point, pagina, 96, 96)
        graphics.DrawString(Dato(578), _font, _brush, Pos)

        point = New PointF(275, A)
        Pos = ConvertCoordinates(point, pagina, 96, 96)
        graphics.DrawString(Dato(579), _font, _brush, Pos)

        point = New PointF(346, A)
        Pos = ConvertCoordinates(point, pagina, 96, 96)
        graphics.DrawString(Dato(580), _font, _brush, Pos)

        point = New PointF(419, A)
        Pos = ConvertCoordinates(point, pagina, 96, 96)
        graphics.DrawString(Dato(581), _font, _brush, Pos)

        point = New PointF(498, A)
        Pos = ConvertCoordinates(point, pagina, 96, 96)
        graphics.DrawString(Dato(582), _font, _brush, Pos)

        ' This row jumps from Dato(582) to Dato(591), and its first column is drawn without
        ' formatting.
        A = 437
        point = New PointF(125, A)
        Pos = ConvertCoordinates(point, pagina, 96, 96)
        graphics.DrawString(Dato(591), _font, _brush, Pos)

        point = New PointF(175, A)
        Pos = ConvertCoordinates(point, pagina, 96, 96)
        graphics.DrawString(Dato(592), _font, _brush, Pos)

        point = New PointF(260, A)
        Pos = ConvertCoordinates(point, pagina, 96, 96)
        graphics.DrawString(Dato(593), _font, _brush, Pos)

        point = New PointF(340, A)
        Pos = ConvertCoordinates(point, pagina, 96, 96)
        graphics.DrawString(Dato(594), _font, _brush, Pos)

        point = New PointF(419, A)
        Pos = ConvertCoordinates(point, pagina, 96, 96)
        graphics.DrawString(Dato(595), _font, _brush, Pos)

        point = New PointF(498, A)
        Pos = ConvertCoordinates(point, pagina, 96, 96)
        graphics.DrawString(Dato(596), _font, _brush, Pos)

        A = 472
        point = New PointF(125, A)
        Pos = ConvertCoordinates(point, pagina, 96, 96)
        graphics.DrawString(Dato(597), _font, _brush, Pos)

        point = New PointF(203, A)
        Pos = ConvertCoordinates(point, pagina, 96, 96)
        graphics.DrawString(Dato(598), _font, _brush, Pos)

        point = New PointF(275, A)
        Pos = ConvertCoordinates(point, pagina, 96, 96)
        graphics.DrawString(Dato(599), _font, _brush, Pos)

        point = New PointF(346, A)
        Pos = ConvertCoordinates(point, pagina, 96, 96)
        graphics.DrawString(Dato(600), _font, _brush, Pos)

        point = New PointF(419, A)
        Pos = ConvertCoordinates(point, pagina, 96, 96)
        graphics.DrawString(Dato(601), _font, _brush, Pos)

        point = New PointF(498, A)
        Pos = ConvertCoordinates(point, pagina, 96, 96)
        graphics.DrawString(Dato(602), _font, _brush, Pos)

        ' Dato(613) is drawn as passed, and Dato(614) is drawn unformatted, blank if it was "0".
        A = 522
        point = New PointF(125, A)
        Pos = ConvertCoordinates(point, pagina, 96, 96)
        graphics.DrawString(Dato(611), _font, _brush, Pos)

        point = New PointF(238, A)
        Pos = ConvertCoordinates(point, pagina, 96, 96)
        graphics.DrawString(Dato(612), _font, _brush, Pos)

        point = New PointF(348, A)
        Pos = ConvertCoordinates(point, pagina, 96, 96)
        graphics.DrawString(Dato(613), _font, _brush, Pos)

        point = New PointF(534, A)
        Pos = ConvertCoordinates(point, pagina, 96, 96)
        graphics.DrawString(Dato(614), _font, _brush, Pos)

        A = 557
        point = New PointF(125, A)
        Pos = ConvertCoordinates(point, pagina, 96, 96)
        graphics.DrawString(Dato(615), _font, _brush, Pos)

        point = New PointF(238, A)
        Pos = ConvertCoordinates(point, pagina, 96, 96)
        graphics.DrawString(Dato(616), _font, _brush, Pos)

        point = New PointF(348, A)
        Pos = ConvertCoordinates(point, pagina, 96, 96)
        graphics.DrawString(Dato(617), _font, _brush, Pos)

        point = New PointF(454, A)
        Pos = ConvertCoordinates(point, pagina, 96, 96)
        graphics.DrawString(Dato(618), _font, _brush, Pos)


        ' After Dato(620) this row continues with Dato(631) and Dato(632), both 13 wide, at X 348
        ' and 472.
        A = 593
        point = New PointF(125, A)
        Pos = ConvertCoordinates(point, pagina, 96, 96)
        graphics.DrawString(Dato(619), _font, _brush, Pos)

        point = New PointF(238, A)
        Pos = ConvertCoordinates(point, pagina, 96, 96)
        graphics.DrawString(Dato(620), _font, _brush, Pos)

        point = New PointF(348, A)
        Pos = ConvertCoordinates(point, pagina, 96, 96)
        graphics.DrawString(Dato(631), _font, _brush, Pos)

        point = New PointF(472, A)
        Pos = ConvertCoordinates(point, pagina, 96, 96)
        graphics.DrawString(Dato(632), _font, _brush, Pos)

        ' Five formatted amounts sit here, on the 125/203/275/346/419 grid of the rows at A = 400
        ' and A = 472.
        A = 629
        point = New PointF(125, A)
        Pos = ConvertCoordinates(point, pagina, 96, 96)
        graphics.DrawString(Dato(651), _font, _brush, Pos)

        point = New PointF(203, A)
        Pos = ConvertCoordinates(point, pagina, 96, 96)
        graphics.DrawString(Dato(652), _font, _brush, Pos)

        point = New PointF(275, A)
        Pos = ConvertCoordinates(point, pagina, 96, 96)
        graphics.DrawString(Dato(653), _font, _brush, Pos)

        point = New PointF(346, A)
        Pos = ConvertCoordinates(point, pagina, 96, 96)
        graphics.DrawString(Dato(654), _font, _brush, Pos)

        point = New PointF(419, A)
        Pos = ConvertCoordinates(point, pagina, 96, 96)
        graphics.DrawString(Dato(655), _font, _brush, Pos)

        ' Dato(658) at X 348 is drawn unformatted, after the two 13-wide amounts 656 and 657.
        A = 678
        point = New PointF(125, A)
        Pos = ConvertCoordinates(point, pagina, 96, 96)
        graphics.DrawString(Dato(656), _font, _brush, Pos)

        point = New PointF(238, A)
        Pos = ConvertCoordinates(point, pagina, 96, 96)
        graphics.DrawString(Dato(657), _font, _brush, Pos)

        point = New PointF(348, A)
        Pos = ConvertCoordinates(point, pagina, 96, 96)
        graphics.DrawString(Dato(658), _font, _brush, Pos)

        ' This row uses X 348 and 420 where the row at A = 629 uses 346 and 419.
        A = 713
        point = New PointF(125, A)
        Pos = ConvertCoordinates(point, pagina, 96, 96)
        graphics.DrawString(Dato(659), _font, _brush, Pos)

        point = New PointF(203, A)
        Pos = ConvertCoordinates(point, pagina, 96, 96)
        graphics.DrawString(Dato(660), _font, _brush, Pos)

        point = New PointF(275, A)
        Pos = ConvertCoordinates(point, pagina, 96, 96)
        graphics.DrawString(Dato(661), _font, _brush, Pos)

        point = New PointF(348, A)
        Pos = ConvertCoordinates(point, pagina, 96, 96)
        graphics.DrawString(Dato(662), _font, _brush, Pos)

        point = New PointF(420, A)
        Pos = ConvertCoordinates(point, pagina, 96, 96)
        graphics.DrawString(Dato(663), _font, _brush, Pos)

        ' The rows at A = 737 and A = 762 share the columns 125, 240 and 350 for entries 671 to
        ' 676.
        A = 737
        point = New PointF(125, A)
        Pos = ConvertCoordinates(point, pagina, 96, 96)
        graphics.DrawString(Dato(671), _font, _brush, Pos)

        point = New PointF(240, A)
        Pos = ConvertCoordinates(point, pagina, 96, 96)
        graphics.DrawString(Dato(672), _font, _brush, Pos)

        point = New PointF(350, A)
        Pos = ConvertCoordinates(point, pagina, 96, 96)
        graphics.DrawString(Dato(673), _font, _brush, Pos)

        A = 762
        point = New PointF(125, A)
        Pos = ConvertCoordinates(point, pagina, 96, 96)
        graphics.DrawString(Dato(674), _font, _brush, Pos)

        point = New PointF(240, A)
        Pos = ConvertCoordinates(point, pagina, 96, 96)
        graphics.DrawString(Dato(675), _font, _brush, Pos)

        point = New PointF(350, A)
        Pos = ConvertCoordinates(point, pagina, 96, 96)
        graphics.DrawString(Dato(676), _font, _brush, Pos)
        ' In the last row Dato(681) is drawn as passed, while Dato(682) and Dato(683) show the
        ' DaBooleanAX results, including the forced "1" input when Prova is True.
        A = 797
        point = New PointF(125, A)
        Pos = ConvertCoordinates(point, pagina, 96, 96)
        graphics.DrawString(Dato(681), _font, _brush, Pos)

        point = New PointF(380, A)
        Pos = ConvertCoordinates(point, pagina, 96, 96)
        graphics.DrawString(Dato(682), _font, _brush, Pos)

        point = New PointF(467, A)
        Pos = ConvertCoordinates(point, pagina, 96, 96)
        graphics.DrawString(Dato(683), _font, _brush, Pos)
        ' Text drawn through PdfGraphics is only placed into the document when committed here.
        ' Skipping this call or moving it after SalvaFile would save the template without the
        ' stamped values.
        graphics.AddToPageForeground(pagina)

        ' SalvaFile must run inside the Using blocks, while the processor still holds the loaded
        ' and stamped document. The processor is disposed right after it returns.
        SalvaFile(Proc)
        End Using
        End Using
        End Using
    End Sub
End Class
