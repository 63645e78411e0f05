' Fills three PDF templates by drawing text onto the last page of each and handing the result to
' SalvaFile. Each method loads a template from the PathModelli folder and creates one PdfGraphics
' for it. It maps every layout point through BasCostanti.ConvertCoordinates and draws each value
' in 8-point Lucida Console. It then adds the drawing to the page foreground and saves while the
' processor is still open. CreaFoglio9 reads a Dato array laid out in five blocks of one hundred
' indices and cleans some values first, CreaFoglio10 reads scattered Dato indices, and
' CreaFoglio11 writes sixteen single array entries across one row.
Imports ADODB
Imports DevExpress.Pdf
Imports System.Drawing
Imports MondoAbacoGestioneErrore

Partial Public Class clsStampaModelloSintetico
    ''' <summary>
    ''' Class-level array; CreaFoglio11 declares a parameter with the same name, which hides this
    ''' field inside that method.
    ''' </summary>
    Private CFSPEZZATO() As String
    ''' <summary>
    ''' Draws CF and MODULO in the header, then five identical blocks of fields. The blocks use Dato
    ''' offsets 0, 100, 200, 300 and 400, and each sits 108 units lower than the one before (y 94,
    ''' 202, 310, 418, 526). Dato must reach at least index 422. Arrays are reference types, so the
    ''' blanking and Prova overrides below also change the caller's array even though it is passed
    ''' ByVal.
    ''' </summary>
    Public Sub CreaFoglio9(ByVal Dato() As String, ByVal PROGRESSIVO As String, ByVal MODULO As String, ByVal CF As String)
        ' CIN and HH stay empty unless MODULO has exactly one or two characters.
        Dim CIN As String = ""
        Dim HH As String = ""
        ' Processor, graphics and font are nested in Using blocks so they are disposed only after
        ' SalvaFile has run on the loaded document.
        Using PdfProcessor As New PdfDocumentProcessor
        ' The template name is appended to PathModelli after a backslash, so PathModelli must name
        ' the folder holding the numbered templates.
        PdfProcessor.LoadDocument(PathModelli & "\9.pdf")
        Using pdfGraphics As PdfGraphics = PdfProcessor.CreateGraphics()
        Dim pages As IList(Of PdfPage) = PdfProcessor.Document.Pages
        ' Text goes onto the last page of the template; a template with no pages would make this
        ' index -1 and throw.
        Dim page As PdfPage = pages(pages.Count - 1)
        Dim brush As SolidBrush = Brushes.Black
        ' Lucida Console is monospaced, so every character of a value takes the same width on the
        ' form.
        Using font As New Font("Lucida Console", 8, FontStyle.Regular)
        Dim pointF As PointF = New PointF
        Dim pointL As PointF = New PointF

        ' Each position is written in layout units and mapped to page coordinates by
        ' BasCostanti.ConvertCoordinates, always with the same two arguments 96, 96.
        pointF = New PointF(128, 27)
        pointL = BasCostanti.ConvertCoordinates(pointF, page, 96, 96)
        pdfGraphics.DrawString(CF, font, brush, pointL)
        ' A two-character MODULO is split into two boxes at x 544 and 560, while a single
        ' character goes into the right-hand box at 560. For example, "12" prints "1" at 544 and
        ' "2" at 560, and "7" prints "7" at 560. Any other length, including empty, draws nothing
        ' here.
        If Len(MODULO) = 2 Then
            CIN = Mid(MODULO, 1, 1)
            HH = Mid(MODULO, 2, 1)
            pointF = New PointF(544, 27)
            pointL = BasCostanti.ConvertCoordinates(pointF, page, 96, 96)
            pdfGraphics.DrawString(CIN, font, brush, pointL)
            pointF = New PointF(560, 27)
            pointL = BasCostanti.ConvertCoordinates(pointF, page, 96, 96)
            pdfGraphics.DrawString(HH, font, brush, pointL)
        ElseIf Len(MODULO) = 1 Then
            CIN = Mid(MODULO, 1, 1)
            pointF = New PointF(560, 27)
            pointL = BasCostanti.ConvertCoordinates(pointF, page, 96, 96)
            pdfGraphics.DrawString(CIN, font, brush, pointL)
        End If

        ' A value of exactly "0" at offsets 1, 4, 5, 19 and 20 of every block becomes an empty
        ' string so the field prints blank. The test is exact string equality, so forms like "00"
        ' or " 0" are kept as they are.
        If Dato(1) = "0" Then Dato(1) = ""
        If Dato(4) = "0" Then Dato(4) = ""
        If Dato(5) = "0" Then Dato(5) = ""

        If Dato(19) = "0" Then Dato(19) = ""
        If Dato(20) = "0" Then Dato(20) = ""

        If Dato(101) = "0" Then Dato(101) = ""
        If Dato(104) = "0" Then Dato(104) = ""
        If Dato(105) = "0" Then Dato(105) = ""

        If Dato(119) = "0" Then Dato(119) = ""
        If Dato(120) = "0" Then Dato(120) = ""

        If Dato(201) = "0" Then Dato(201) = ""
        If Dato(204) = "0" Then Dato(204) = ""
        If Dato(205) = "0" Then Dato(205) = ""

        If Dato(219) = "0" Then Dato(219) = ""
        If Dato(220) = "0" Then Dato(220) = ""

        If Dato(301) = "0" Then Dato(301) = ""
        If Dato(304) = "0" Then Dato(304) = ""
        If Dato(305) = "0" Then Dato(305) = ""

        If Dato(319) = "0" Then Dato(319) = ""
        If Dato(320) = "0" Then Dato(320) = ""

        If Dato(401) = "0" Then Dato(401) = ""
        If Dato(404) = "0" Then Dato(404) = ""
        If Dato(405) = "0" Then Dato(405) = ""

        If Dato(419) = "0" Then Dato(419) = ""
        If Dato(420) = "0" Then Dato(420) = ""

        ' When Prova is True, offsets 2, 3 and 21 of each block are forced to "1" before drawing,
        ' whatever the caller passed; these are exactly the values later rendered through
        ' DaBooleanAX.
        If Prova = True Then Dato(2) = "1"
        If Prova = True Then Dato(3) = "1"

        If Prova = True Then Dato(21) = "1"

        If Prova = True Then Dato(102) = "1"
        If Prova = True Then Dato(103) = "1"

        If Prova = True Then Dato(121) = "1"

        If Prova = True Then Dato(202) = "1"
        If Prova = True Then Dato(203) = "1"

        If Prova = True Then Dato(221) = "1"

        If Prova = True Then Dato(302) = "1"
        If Prova = True Then Dato(303) = "1"

        If Prova = True Then Dato(321) = "1"

        If Prova = True Then Dato(402) = "1"
        If Prova = True Then Dato(403) = "1"

        If Prova = True Then Dato(421) = "1"



        ' Block at offset 0. The first row at y 94 holds offsets 1 to 5, with 2 and 3 passed
        ' through BasCostanti.DaBooleanAX instead of being drawn raw.
        pointF = New PointF(118, 94)
        pointL = BasCostanti.ConvertCoordinates(pointF, page, 96, 96)
        pdfGraphics.DrawString(Dato(1), font, brush, pointL)
        pointF = New PointF(190, 94)
        pointL = BasCostanti.ConvertCoordinates(pointF, page, 96, 96)
        pdfGraphics.DrawString(BasCostanti.DaBooleanAX(Dato(2)), font, brush, pointL)
        pointF = New PointF(247, 94)
        pointL = BasCostanti.ConvertCoordinates(pointF, page, 96, 96)
        pdfGraphics.DrawString(BasCostanti.DaBooleanAX(Dato(3)), font, brush, pointL)
        pointF = New PointF(305, 94)
        pointL = BasCostanti.ConvertCoordinates(pointF, page, 96, 96)
        pdfGraphics.DrawString(Dato(4), font, brush, pointL)
        pointF = New PointF(384, 94)
        pointL = BasCostanti.ConvertCoordinates(pointF, page, 96, 96)
        pdfGraphics.DrawString(Dato(5), font, brush, pointL)

        ' Second row (y 118) draws offsets 6, 7 and 8. Offsets 14 to 18 of any block are not read
        ' by this method.
        pointF = New PointF(118, 118)
        pointL = BasCostanti.ConvertCoordinates(pointF, page, 96, 96)
        pdfGraphics.DrawString(Dato(6), font, brush, pointL)
        pointF = New PointF(449, 118)
        pointL = BasCostanti.ConvertCoordinates(pointF, page, 96, 96)
        pdfGraphics.DrawString(Dato(7), font, brush, pointL)
        pointF = New PointF(492, 118)
        pointL = BasCostanti.ConvertCoordinates(pointF, page, 96, 96)
        pdfGraphics.DrawString(Dato(8), font, brush, pointL)

        ' Third row (y 142) draws offsets 9 to 13, the last three in narrow columns 29 units apart
        ' (x 485, 514, 543).
        pointF = New PointF(118, 142)
        pointL = BasCostanti.ConvertCoordinates(pointF, page, 96, 96)
        pdfGraphics.DrawString(Dato(9), font, brush, pointL)
        pointF = New PointF(197, 142)
        pointL = BasCostanti.ConvertCoordinates(pointF, page, 96, 96)
        pdfGraphics.DrawString(Dato(10), font, brush, pointL)
        pointF = New PointF(485, 142)
        pointL = BasCostanti.ConvertCoordinates(pointF, page, 96, 96)
        pdfGraphics.DrawString(Dato(11), font, brush, pointL)
        pointF = New PointF(514, 142)
        pointL = BasCostanti.ConvertCoordinates(pointF, page, 96, 96)
        pdfGraphics.DrawString(Dato(12), font, brush, pointL)
        pointF = New PointF(543, 142)
        pointL = BasCostanti.ConvertCoordinates(pointF, page, 96, 96)
        pdfGraphics.DrawString(Dato(13), font, brush, pointL)

        ' Fourth row (y 165): offsets 19 and 20 go through BasCostanti.FormattaADestra with 11 and
        ' 2, which receives an empty string when the value was "0". Offset 21 goes through
        ' DaBooleanAX and offset 22 is drawn as is.
        pointF = New PointF(118, 165)
        pointL = BasCostanti.ConvertCoordinates(pointF, page, 96, 96)
        pdfGraphics.DrawString(BasCostanti.FormattaADestra(Dato(19), 11, 2), font, brush, pointL)
        pointF = New PointF(213, 165)
        pointL = BasCostanti.ConvertCoordinates(pointF, page, 96, 96)
        pdfGraphics.DrawString(BasCostanti.FormattaADestra(Dato(20), 11, 2), font, brush, pointL)
        pointF = New PointF(281, 165)
        pointL = BasCostanti.ConvertCoordinates(pointF, page, 96, 96)
        pdfGraphics.DrawString(BasCostanti.DaBooleanAX(Dato(21)), font, brush, pointL)
        pointF = New PointF(305, 165)
        pointL = BasCostanti.ConvertCoordinates(pointF, page, 96, 96)
        pdfGraphics.DrawString(Dato(22), font, brush, pointL)

        ' Block at offset 100 repeats the same four rows 108 units lower (y 202, 226, 250, 273);
        ' some x positions differ by a few units from the first block, such as 120 instead of 118
        ' here.
        pointF = New PointF(120, 202)
        pointL = BasCostanti.ConvertCoordinates(pointF, page, 96, 96)
        pdfGraphics.DrawString(Dato(101), font, brush, pointL)
        pointF = New PointF(190, 202)
        pointL = BasCostanti.ConvertCoordinates(pointF, page, 96, 96)
        pdfGraphics.DrawString(BasCostanti.DaBooleanAX(Dato(102)), font, brush, pointL)
        pointF = New PointF(247, 202)
        pointL = BasCostanti.ConvertCoordinates(pointF, page, 96, 96)
        pdfGraphics.DrawString(BasCostanti.DaBooleanAX(Dato(103)), font, brush, pointL)
        pointF = New PointF(305, 202)
        pointL = BasCostanti.ConvertCoordinates(pointF, page, 96, 96)
        pdfGraphics.DrawString(Dato(104), font, brush, pointL)
        pointF = New PointF(384, 202)
        pointL = BasCostanti.ConvertCoordinates(pointF, page, 96, 96)
        pdfGraphics.DrawString(Dato(105), font, brush, pointL)

        pointF = New PointF(118, 226)
        pointL = BasCostanti.ConvertCoordinates(pointF, page, 96, 96)
        pdfGraphics.DrawString(Dato(106), font, brush, pointL)
        pointF = New PointF(449, 226)
        pointL = BasCostanti.ConvertCoordinates(pointF, page, 96, 96)
        pdfGraphics.DrawString(Dato(107), font, brush, pointL)
        pointF = New PointF(492, 226)
        pointL = BasCostanti.ConvertCoordinates(pointF, page, 96, 96)
        pdfGraphics.DrawString(Dato(108), font, brush, pointL)

        pointF = New PointF(118, 250)
        pointL = BasCostanti.ConvertCoordinates(pointF, page, 96, 96)
        pdfGraphics.DrawString(Dato(109), font, brush, pointL)
        pointF = New PointF(197, 250)
        pointL = BasCostanti.ConvertCoordinates(pointF, page, 96, 96)
        pdfGraphics.DrawString(Dato(110), font, brush, pointL)
        pointF = New PointF(485, 250)
        pointL = BasCostanti.ConvertCoordinates(pointF, page, 96, 96)
        pdfGraphics.DrawString(Dato(111), font, brush, pointL)
        pointF = New PointF(514, 250)
        pointL = BasCostanti.ConvertCoordinates(pointF, page, 96, 96)
        pdfGraphics.DrawString(Dato(112), font, brush, pointL)
        pointF = New PointF(543, 250)
        pointL = BasCostanti.ConvertCoordinates(pointF, page, 96, 96)
        pdfGraphics.DrawString(Dato(113), font, brush, pointL)

        pointF = New PointF(118, 273)
        pointL = BasCostanti.ConvertCoordinates(pointF, page, 96, 96)
        pdfGraphics.DrawString(BasCostanti.FormattaADestra(Dato(119), 11, 2), font, brush, pointL)
        ' In this block offset 120 is drawn at x 198, whereas the matching field in the other
        ' blocks sits at x 213.
        pointF = New PointF(198, 273)
        pointL = BasCostanti.ConvertCoordinates(pointF, page, 96, 96)
        pdfGraphics.DrawString(BasCostanti.FormattaADestra(Dato(120), 11, 2), font, brush, pointL)
        pointF = New PointF(281, 273)
        pointL = BasCostanti.ConvertCoordinates(pointF, page, 96, 96)
        pdfGraphics.DrawString(BasCostanti.DaBooleanAX(Dato(121)), font, brush, pointL)
        pointF = New PointF(305, 273)
        pointL = BasCostanti.ConvertCoordinates(pointF, page, 96, 96)
        pdfGraphics.DrawString(Dato(122), font, brush, pointL)

        ' Block at offset 200, with rows at y 310, 334, 358 and 381.
        pointF = New PointF(120, 310)
        pointL = BasCostanti.ConvertCoordinates(pointF, page, 96, 96)
        pdfGraphics.DrawString(Dato(201), font, brush, pointL)
        pointF = New PointF(190, 310)
        pointL = BasCostanti.ConvertCoordinates(pointF, page, 96, 96)
        pdfGraphics.DrawString(BasCostanti.DaBooleanAX(Dato(202)), font, brush, pointL)
        pointF = New PointF(247, 310)
        pointL = BasCostanti.ConvertCoordinates(pointF, page, 96, 96)
        pdfGraphics.DrawString(BasCostanti.DaBooleanAX(Dato(203)), font, brush, pointL)
        pointF = New PointF(305, 310)
        pointL = BasCostanti.ConvertCoordinates(pointF, page, 96, 96)
        pdfGraphics.DrawString(Dato(204), font, brush, pointL)
        pointF = New PointF(384, 310)
        pointL = BasCostanti.ConvertCoordinates(pointF, page, 96, 96)
        pdfGraphics.DrawString(Dato(205), font, brush, pointL)

        pointF = New PointF(120, 334)
        pointL = BasCostanti.ConvertCoordinates(pointF, page, 96, 96)
        pdfGraphics.DrawString(Dato(206), font, brush, pointL)
        pointF = New PointF(451, 334)
        pointL = BasCostanti.ConvertCoordinates(pointF, page, 96, 96)
        pdfGraphics.DrawString(Dato(207), font, brush, pointL)
        pointF = New PointF(492, 334)
        pointL = BasCostanti.ConvertCoordinates(pointF, page, 96, 96)
        pdfGraphics.DrawString(Dato(208), font, brush, pointL)

        pointF = New PointF(120, 358)
        pointL = BasCostanti.ConvertCoordinates(pointF, page, 96, 96)
        pdfGraphics.DrawString(Dato(209), font, brush, pointL)
        pointF = New PointF(200, 358)
        pointL = BasCostanti.ConvertCoordinates(pointF, page, 96, 96)
        pdfGraphics.DrawString(Dato(210), font, brush, pointL)
        pointF = New PointF(485, 358)
        pointL = BasCostanti.ConvertCoordinates(pointF, page, 96, 96)
        pdfGraphics.DrawString(Dato(211), font, brush, pointL)
        pointF = New PointF(514, 358)
        pointL = BasCostanti.ConvertCoordinates(pointF, page, 96, 96)
        pdfGraphics.DrawString(Dato(212), font, brush, pointL)
        pointF = New PointF(543, 358)
        pointL = BasCostanti.ConvertCoordinates(pointF, page, 96, 96)
        pdfGraphics.DrawString(Dato(213), font, brush, pointL)

        pointF = New PointF(118, 381)
        pointL = BasCostanti.ConvertCoordinates(pointF, page, 96, 96)
        pdfGraphics.DrawString(BasCostanti.FormattaADestra(Dato(219), 11, 2), font, brush, pointL)
        pointF = New PointF(213, 381)
        pointL = BasCostanti.ConvertCoordinates(pointF, page, 96, 96)
        pdfGraphics.DrawString(BasCostanti.FormattaADestra(Dato(220), 11, 2), font, brush, pointL)
        pointF = New PointF(281, 381)
        pointL = BasCostanti.ConvertCoordinates(pointF, page, 96, 96)
        pdfGraphics.DrawString(BasCostanti.DaBooleanAX(Dato(221)), font, brush, pointL)
        pointF = New PointF(305, 381)
        pointL = BasCostanti.ConvertCoordinates(pointF, page, 96, 96)
        pdfGraphics.DrawString(Dato(222), font, brush, pointL)

        ' Block at offset 300, with rows at y 418, 442, 466 and 489.
        pointF = New PointF(120, 418)
        pointL = BasCostanti.ConvertCoordinates(pointF, page, 96, 96)
        pdfGraphics.DrawString(Dato(301), font, brush, pointL)
        pointF = New PointF(190, 418)
        pointL = BasCostanti.ConvertCoordinates(pointF, page, 96, 96)
        pdfGraphics.DrawString(BasCostanti.DaBooleanAX(Dato(302)), font, brush, pointL)
        pointF = New PointF(247, 418)
        pointL = BasCostanti.ConvertCoordinates(pointF, page, 96, 96)
        pdfGraphics.DrawString(BasCostanti.DaBooleanAX(Dato(303)), font, brush, pointL)
        pointF = New PointF(305, 418)
        pointL = BasCostanti.ConvertCoordinates(pointF, page, 96, 96)
        pdfGraphics.DrawString(Dato(304), font, brush, pointL)
        pointF = New PointF(386, 418)
        pointL = BasCostanti.ConvertCoordinates(pointF, page, 96, 96)
        pdfGraphics.DrawString(Dato(305), font, brush, pointL)

        pointF = New PointF(120, 442)
        pointL = BasCostanti.ConvertCoordinates(pointF, page, 96, 96)
        pdfGraphics.DrawString(Dato(306), font, brush, pointL)
        pointF = New PointF(451, 442)
        pointL = BasCostanti.ConvertCoordinates(pointF, page, 96, 96)
        pdfGraphics.DrawString(Dato(307), font, brush, pointL)
        pointF = New PointF(494, 442)
        pointL = BasCostanti.ConvertCoordinates(pointF, page, 96, 96)
        pdfGraphics.DrawString(Dato(308), font, brush, pointL)

        pointF = New PointF(118, 466)
        pointL = BasCostanti.ConvertCoordinates(pointF, page, 96, 96)
        pdfGraphics.DrawString(Dato(309), font, brush, pointL)
        pointF = New PointF(197, 466)
        pointL = BasCostanti.ConvertCoordinates(pointF, page, 96, 96)
        pdfGraphics.DrawString(Dato(310), font, brush, pointL)
        pointF = New PointF(485, 466)
        pointL = BasCostanti.ConvertCoordinates(pointF, page, 96, 96)
        pdfGraphics.DrawString(Dato(311), font, brush, pointL)
        pointF = New PointF(514, 466)
        pointL = BasCostanti.ConvertCoordinates(pointF, page, 96, 96)
        pdfGraphics.DrawString(Dato(312), font, brush, pointL)
        pointF = New PointF(543, 466)
        pointL = BasCostanti.ConvertCoordinates(pointF, page, 96, 96)
        pdfGraphics.DrawString(Dato(313), font, brush, pointL)

        pointF = New PointF(118, 489)
        pointL = BasCostanti.ConvertCoordinates(pointF, page, 96, 96)
        pdfGraphics.DrawString(BasCostanti.FormattaADestra(Dato(319), 11, 2), font, brush, pointL)
        pointF = New PointF(213, 489)
        pointL = BasCostanti.ConvertCoordinates(pointF, page, 96, 96)
        pdfGraphics.DrawString(BasCostanti.FormattaADestra(Dato(320), 11, 2), font, brush, pointL)
        pointF = New PointF(281, 489)
        pointL = BasCostanti.ConvertCoordinates(pointF, page, 96, 96)
        pdfGraphics.DrawString(BasCostanti.DaBooleanAX(Dato(321)), font, brush, pointL)
        pointF = New PointF(305, 489)
        pointL = BasCostanti.ConvertCoordinates(pointF, page, 96, 96)
        pdfGraphics.DrawString(Dato(322), font, brush, pointL)

        ' Block at offset 400, with rows at y 526, 550, 574 and 597; offset 422 in its last row is
        ' the highest index this method reads.
        pointF = New PointF(120, 526)
        pointL = BasCostanti.ConvertCoordinates(pointF, page, 96, 96)
        pdfGraphics.DrawString(Dato(401), font, brush, pointL)
        pointF = New PointF(190, 526)
        pointL = BasCostanti.ConvertCoordinates(pointF, page, 96, 96)
        pdfGraphics.DrawString(BasCostanti.DaBooleanAX(Dato(402)), font, brush, pointL)
        pointF = New PointF(247, 526)
        pointL = BasCostanti.ConvertCoordinates(pointF, page, 96, 96)
        pdfGraphics.DrawString(BasCostanti.DaBooleanAX(Dato(403)), font, brush, pointL)
        pointF = New PointF(305, 526)
        pointL = BasCostanti.ConvertCoordinates(pointF, page, 96, 96)
        pdfGraphics.DrawString(Dato(404), font, brush, pointL)
        pointF = New PointF(384, 526)
        pointL = BasCostanti.ConvertCoordinates(pointF, page, 96, 96)
        pdfGraphics.DrawString(Dato(405), font, brush, pointL)

        pointF = New PointF(118, 550)
        pointL = BasCostanti.ConvertCoordinates(pointF, page, 96, 96)
        pdfGraphics.DrawString(Dato(406), font, brush, pointL)
        pointF = New PointF(454, 550)
        pointL = BasCostanti.ConvertCoordinates(pointF, page, 96, 96)
        pdfGraphics.DrawString(Dato(407), font, brush, pointL)
        pointF = New PointF(494, 550)
        pointL = BasCostanti.ConvertCoordinates(pointF, page, 96, 96)
        pdfGraphics.DrawString(Dato(408), font, brush, pointL)

        pointF = New PointF(118, 574)
        pointL = BasCostanti.ConvertCoordinates(pointF, page, 96, 96)
        pdfGraphics.DrawString(Dato(409), font, brush, pointL)
        pointF = New PointF(197, 574)
        pointL = BasCostanti.ConvertCoordinates(pointF, page, 96, 96)
        pdfGraphics.DrawString(Dato(410), font, brush, pointL)
        pointF = New PointF(485, 574)
        pointL = BasCostanti.ConvertCoordinates(pointF, page, 96, 96)
        pdfGraphics.DrawString(Dato(411), font, brush, pointL)
        pointF = New PointF(514, 574)
        pointL = BasCostanti.ConvertCoordinates(pointF, page, 96, 96)
        pdfGraphics.DrawString(Dato(412), font, brush, pointL)
        pointF = New PointF(543, 574)
        pointL = BasCostanti.ConvertCoordinates(pointF, page, 96, 96)
        pdfGraphics.DrawString(Dato(413), font, brush, pointL)

        pointF = New PointF(118, 597)
        pointL = BasCostanti.ConvertCoordinates(pointF, page, 96, 96)
        pdfGraphics.DrawString(BasCostanti.FormattaADestra(Dato(419), 11, 2), font, brush, pointL)
        pointF = New PointF(213, 597)
        pointL = BasCostanti.ConvertCoordinates(pointF, page, 96, 96)
        pdfGraphics.DrawString(BasCostanti.FormattaADestra(Dato(420), 11, 2), font, brush, pointL)
        pointF = New PointF(281, 597)
        pointL = BasCostanti.ConvertCoordinates(pointF, page, 96, 96)
        pdfGraphics.DrawString(BasCostanti.DaBooleanAX(Dato(421)), font, brush, pointL)
        pointF = New PointF(305, 597)
        pointL = BasCostanti.ConvertCoordinates(pointF, page, 96, 96)
        pdfGraphics.DrawString(Dato(422), font, brush, pointL)

        ' DrawString calls are collected in pdfGraphics and reach the page only when added to its
        ' foreground, so this call must come after the last draw and before SalvaFile.
        pdfGraphics.AddToPageForeground(page)

        ' Saving happens inside the Using blocks, while the processor still holds the loaded
        ' template with the drawn content.
        SalvaFile(PdfProcessor)
        End Using
        End Using
        End Using

    End Sub
    ''' <summary>
    ''' Draws Dato indices 1 and 12 to 20 onto the last page of 10.pdf, so Dato needs an upper bound
    ''' of at least 20. Values are drawn as given, with no blanking, Prova override or formatting,
    ''' and the array is not modified.
    ''' </summary>
    Public Sub CreaFoglio10(ByVal Dato() As String)

        Using PdfProcessor As New PdfDocumentProcessor
        PdfProcessor.LoadDocument(PathModelli & "\10.pdf")
        Using pdfGraphics As PdfGraphics = PdfProcessor.CreateGraphics()
        Dim pages As IList(Of PdfPage) = PdfProcessor.Document.Pages
        ' Same last-page target as in CreaFoglio9; a template without pages would throw here.
        Dim page As PdfPage = pages(pages.Count - 1)
        Dim brush As SolidBrush = Brushes.Black
        Using font As New Font("Lucida Console", 8, FontStyle.Regular)
        Dim pointF As PointF = New PointF
        Dim pointL As PointF = New PointF

        ' Rows sit at y 158, 230, 280 and 330. The last row packs indices 16 to 19 close together
        ' (x 108, 151, 180, 223) and puts index 20 far right at x 519.
        pointF = New PointF(108, 158)
        pointL = BasCostanti.ConvertCoordinates(pointF, page, 96, 96)
        pdfGraphics.DrawString(Dato(1), font, brush, pointL)

        pointF = New PointF(108, 230)
        pointL = BasCostanti.ConvertCoordinates(pointF, page, 96, 96)
        pdfGraphics.DrawString(Dato(12), font, brush, pointL)

        pointF = New PointF(108, 280)
        pointL = BasCostanti.ConvertCoordinates(pointF, page, 96, 96)
        pdfGraphics.DrawString(Dato(13), font, brush, pointL)
        pointF = New PointF(320, 280)
        pointL = BasCostanti.ConvertCoordinates(pointF, page, 96, 96)
        pdfGraphics.DrawString(Dato(14), font, brush, pointL)
        pointF = New PointF(542, 280)
        pointL = BasCostanti.ConvertCoordinates(pointF, page, 96, 96)
        pdfGraphics.DrawString(Dato(15), font, brush, pointL)

        pointF = New PointF(108, 330)
        pointL = BasCostanti.ConvertCoordinates(pointF, page, 96, 96)
        pdfGraphics.DrawString(Dato(16), font, brush, pointL)
        pointF = New PointF(151, 330)
        pointL = BasCostanti.ConvertCoordinates(pointF, page, 96, 96)
        pdfGraphics.DrawString(Dato(17), font, brush, pointL)
        pointF = New PointF(180, 330)
        pointL = BasCostanti.ConvertCoordinates(pointF, page, 96, 96)
        pdfGraphics.DrawString(Dato(18), font, brush, pointL)
        pointF = New PointF(223, 330)
        pointL = BasCostanti.ConvertCoordinates(pointF, page, 96, 96)
        pdfGraphics.DrawString(Dato(19), font, brush, pointL)
        pointF = New PointF(519, 330)
        pointL = BasCostanti.ConvertCoordinates(pointF, page, 96, 96)
        pdfGraphics.DrawString(Dato(20), font, brush, pointL)

        pdfGraphics.AddToPageForeground(page)

        SalvaFile(PdfProcessor)
        End Using
        End Using
        End Using

    End Sub
    ''' <summary>
    ''' Writes entries 1 to 16 of the argument, one per box along the row at y 31 of 11.pdf. Entry 0
    ''' is ignored and the array must have an upper bound of at least 16. This parameter, not the
    ''' class field of the same name, is what the loop reads.
    ''' </summary>
    Public Sub CreaFoglio11(ByVal CFSPEZZATO() As String)

        Using PdfProcessor As New PdfDocumentProcessor
        PdfProcessor.LoadDocument(PathModelli & "\11.pdf")
        Using pdfGraphics As PdfGraphics = PdfProcessor.CreateGraphics()
        Dim pages As IList(Of PdfPage) = PdfProcessor.Document.Pages
        Dim page As PdfPage = pages(pages.Count - 1)
        Dim brush As SolidBrush = Brushes.Black
        Using font As New Font("Lucida Console", 8, FontStyle.Regular)
        Dim pointF As PointF = New PointF
        Dim pointL As PointF = New PointF

        Dim i As Integer
        ' Despite its name, Y holds the horizontal position. It starts at 92 and grows by 14 per
        ' entry, so entry 1 sits at x 92, entry 2 at x 106, and entry 16 at 92 + 15 × 14 = 302.
        Dim Y As Short
        Y = 92
        For i = 1 To 16
            pointF = New PointF(Y, 31)
            pointL = BasCostanti.ConvertCoordinates(pointF, page, 96, 96)
            pdfGraphics.DrawString(CFSPEZZATO(i), font, brush, pointL)
            Y = Y + 14
        Next

        ' The sixteen strings become part of the page only here, after the loop and before saving.
        pdfGraphics.AddToPageForeground(page)

        SalvaFile(PdfProcessor)
        End Using
        End Using
        End Using

    End Sub

End Class
