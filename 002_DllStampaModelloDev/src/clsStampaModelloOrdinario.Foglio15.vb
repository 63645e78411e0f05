' Fills page 15 of a PDF form template: it loads the template, draws the tax code, the module
' number and up to five repeated groups of values from Dato onto the last page, then hands the
' processor to SalvaFile. Values go through fixed steps in order: zeros in ordinary fields are
' blanked, a set of flag fields is forced to "1" when Prova is on, those flags pass through
' BasCostanti.DaBooleanAX, and only then is each value placed. Each placement builds a point in
' layout units and converts it with BasCostanti.ConvertCoordinates before drawing. Drawn text
' reaches the page only through AddToPageForeground, which runs before SalvaFile.
Imports DevExpress.Pdf
Imports System.Drawing
Imports System.Windows.Forms
Imports DevExpress.XtraEditors
Imports MondoAbacoGestioneErrore
Imports DevExpress.Docs
Imports System.Drawing.Printing

Partial Public Class clsStampaModelloOrdinario

    ''' <summary>
    ''' Dato is read from index 1 to 422, so its upper bound must be at least 422 or indexing
    ''' throws; index 0 is never read. Arrays are reference types, so the blanking and flag
    ''' conversion below change the caller's array elements, not a copy. CF is drawn as given, and
    ''' MODULO must be one or two characters long to appear at all.
    ''' </summary>
    Public Sub CreaFoglio15(ByVal Dato() As String, ByVal PROGRESSIVO As String, ByVal MODULO As String, ByVal CF As String)
        ' Short is wide enough to hold the 1 to 422 loop counter.
        Dim i As Short

        ' These hold the single characters of MODULO so that each one sits in its own box
        ' position.
        Dim Modulo1 As String = ""
        Dim Modulo2 As String = ""

        ' This is the vertical coordinate of the row being drawn; all fields of a row share it.
        Dim Diff As Integer = 0

        ' The processor owns the loaded template and is disposed only after SalvaFile has used it,
        ' so the save must stay inside this block.
        Using processor As New DevExpress.Pdf.PdfDocumentProcessor
        ' PathModelli is the template folder and the file name is fixed, so a missing template
        ' fails here before anything is drawn.
        processor.LoadDocument(PathModelli & "\15.pdf")
        ' One graphics object collects every string; nothing appears in the document until it is
        ' added to a page at the end.
        Using graphics As DevExpress.Pdf.PdfGraphics = processor.CreateGraphics()

        Dim pages As IList(Of PdfPage) = processor.Document.Pages
        ' All text goes on the last page of the template; if the template had more pages, only its
        ' final page would be filled.
        Dim page As PdfPage = pages(pages.Count - 1)

        ' Draw text into the graphics and align the text with the viewer page size
        Dim brush As SolidBrush = Brushes.Black
        ' Lucida Console is monospaced, so each character has the same width; changing the font or
        ' size moves where text ends relative to the fixed x positions. Brushes.Black, above, is a
        ' shared system brush and stays outside the Using blocks, since disposing a system brush
        ' raises an exception.
        Using font1 As New System.Drawing.Font("Lucida Console", 8, FontStyle.Regular)

        ' PuntoNEW holds a position in the layout units used throughout, and PuntoCOOR holds that
        ' position after conversion for the target page; both are reused for every field.
        Dim PuntoNEW As PointF = Nothing
        Dim PuntoCOOR As PointF = Nothing

        'inserimento codice fiscali
        PuntoNEW = New PointF(128.0F, 27.0F)
        ' ConvertCoordinates gets 96 for both resolution arguments everywhere in this method, so
        ' all hard-coded positions share one unit system; changing the arguments in one call only
        ' would shift just that field.
        PuntoCOOR = BasCostanti.ConvertCoordinates(PuntoNEW, page, 96.0F, 96.0F)
        ' CF is drawn before any Dato processing, so the zero blanking does not affect it.
        graphics.DrawString(CF, font1, brush, PuntoCOOR)

        ' A two-character MODULO is split across two positions: "12" puts "1" at x 544 and "2" at
        ' x 560. An empty or longer string draws nothing.
        If Len(MODULO) = 2 Then
            Modulo1 = Mid(MODULO, 1, 1)
            Modulo2 = Mid(MODULO, 2, 1)

            PuntoNEW = New PointF(544.0F, 27.0F)
            PuntoCOOR = BasCostanti.ConvertCoordinates(PuntoNEW, page, 96.0F, 96.0F)
            graphics.DrawString(Modulo1, font1, brush, PuntoCOOR)

            PuntoNEW = New PointF(560.0F, 27.0F)
            PuntoCOOR = BasCostanti.ConvertCoordinates(PuntoNEW, page, 96.0F, 96.0F)
            graphics.DrawString(Modulo2, font1, brush, PuntoCOOR)
        ElseIf Len(MODULO) = 1 Then
            ' A single character goes to the right-hand position at x 560, so "7" lines up with
            ' the second digit of a two-character value.
            Modulo1 = Mid(MODULO, 1, 1)

            PuntoNEW = New PointF(560.0F, 27.0F)
            PuntoCOOR = BasCostanti.ConvertCoordinates(PuntoNEW, page, 96.0F, 96.0F)
            graphics.DrawString(Modulo1, font1, brush, PuntoCOOR)
        End If


        ' Any ordinary field equal to exactly "0" becomes empty, so the form shows a blank box
        ' instead of 0. Example: Dato(4) = "0" becomes "", while "0,00" or " 0" stay as they are
        ' because the comparison is exact.
        For i = 1 To 422
            ' The excluded indices are positions 2, 3, 21 and 22 of each group of one hundred (the
            ' groups start at 1, 101, 201, 301, 401). They keep their raw value here, so a "0" in
            ' Dato(2) still reaches DaBooleanAX below.
            If i <> 2 AndAlso i <> 3 AndAlso i <> 21 AndAlso i <> 22 AndAlso i <> 102 AndAlso i <> 103 AndAlso i <> 121 AndAlso i <> 122 AndAlso i <> 202 AndAlso i <> 203 AndAlso i <> 221 AndAlso i <> 222 AndAlso i <> 302 AndAlso i <> 303 AndAlso i <> 321 AndAlso i <> 322 AndAlso i <> 402 AndAlso i <> 403 AndAlso i <> 421 AndAlso i <> 422 Then
                If Dato(i) = "0" Then
                    Dato(i) = ""
                End If
            End If
        Next i

        ' When Prova is set, the flag fields are forced to "1" before conversion, overwriting
        ' whatever the caller passed; positions 22, 122, 222, 322 and 422 are not forced.
        If Prova = True Then
            Dato(2) = "1"
            Dato(3) = "1"

            Dato(21) = "1"

            Dato(102) = "1"
            Dato(103) = "1"

            Dato(121) = "1"
            Dato(202) = "1"
            Dato(203) = "1"

            Dato(221) = "1"
            Dato(302) = "1"
            Dato(303) = "1"
            Dato(321) = "1"

            Dato(402) = "1"
            Dato(403) = "1"

            Dato(421) = "1"
        End If

        ' Each of these fifteen indices is replaced by the result of BasCostanti.DaBooleanAX. This
        ' must run after the Prova block so that forced values are converted too, and before
        ' drawing so that the converted value is what prints.
        Dato(2) = BasCostanti.DaBooleanAX(Dato(2))
        Dato(3) = BasCostanti.DaBooleanAX(Dato(3))
        Dato(21) = BasCostanti.DaBooleanAX(Dato(21))
        Dato(102) = BasCostanti.DaBooleanAX(Dato(102))
        Dato(103) = BasCostanti.DaBooleanAX(Dato(103))
        Dato(121) = BasCostanti.DaBooleanAX(Dato(121))
        Dato(202) = BasCostanti.DaBooleanAX(Dato(202))
        Dato(203) = BasCostanti.DaBooleanAX(Dato(203))
        Dato(221) = BasCostanti.DaBooleanAX(Dato(221))
        Dato(302) = BasCostanti.DaBooleanAX(Dato(302))
        Dato(303) = BasCostanti.DaBooleanAX(Dato(303))
        Dato(321) = BasCostanti.DaBooleanAX(Dato(321))
        Dato(402) = BasCostanti.DaBooleanAX(Dato(402))
        Dato(403) = BasCostanti.DaBooleanAX(Dato(403))
        Dato(421) = BasCostanti.DaBooleanAX(Dato(421))


        ' The first group's first row is at y 95: indices 1 to 5 at x 118, 190, 248, 305 and 385.
        ' Each later group repeats these x positions with indices offset by 100; for example, the
        ' second group draws 101 to 105 at y 208.
        Diff = 95
        PuntoNEW = New PointF(118.0F, Diff)
        PuntoCOOR = BasCostanti.ConvertCoordinates(PuntoNEW, page, 96.0F, 96.0F)
        graphics.DrawString(Dato(1), font1, brush, PuntoCOOR)

        PuntoNEW = New PointF(190.0F, Diff)
        PuntoCOOR = BasCostanti.ConvertCoordinates(PuntoNEW, page, 96.0F, 96.0F)
        ' Dato(2) here is the converted flag value, not the raw input.
        graphics.DrawString(Dato(2), font1, brush, PuntoCOOR)

        PuntoNEW = New PointF(248.0F, Diff)
        PuntoCOOR = BasCostanti.ConvertCoordinates(PuntoNEW, page, 96.0F, 96.0F)
        graphics.DrawString(Dato(3), font1, brush, PuntoCOOR)

        PuntoNEW = New PointF(305.0F, Diff)
        PuntoCOOR = BasCostanti.ConvertCoordinates(PuntoNEW, page, 96.0F, 96.0F)
        graphics.DrawString(Dato(4), font1, brush, PuntoCOOR)

        PuntoNEW = New PointF(385.0F, Diff)
        PuntoCOOR = BasCostanti.ConvertCoordinates(PuntoNEW, page, 96.0F, 96.0F)
        graphics.DrawString(Dato(5), font1, brush, PuntoCOOR)

        '119
        '--------------------------------------------------------------------------------------------
        Diff = 119
        ' In the second row, index 6 sits at the left margin and 7 and 8 at x 450 and 493; the row
        ' is 24 units below the first (95 to 119).
        PuntoNEW = New PointF(119.0F, Diff)
        PuntoCOOR = BasCostanti.ConvertCoordinates(PuntoNEW, page, 96.0F, 96.0F)
        graphics.DrawString(Dato(6), font1, brush, PuntoCOOR)

        PuntoNEW = New PointF(450.0F, Diff)
        PuntoCOOR = BasCostanti.ConvertCoordinates(PuntoNEW, page, 96.0F, 96.0F)
        graphics.DrawString(Dato(7), font1, brush, PuntoCOOR)

        PuntoNEW = New PointF(493.0F, Diff)
        PuntoCOOR = BasCostanti.ConvertCoordinates(PuntoNEW, page, 96.0F, 96.0F)
        graphics.DrawString(Dato(8), font1, brush, PuntoCOOR)
        '--------------------------------------------------------------------------------------------


        '143
        '--------------------------------------------------------------------------------------------
        Diff = 143
        ' In the third row, 9 and 10 are on the left and 11, 12 and 13 at x 486, 515 and 543,
        ' about 28 to 29 units apart.
        PuntoNEW = New PointF(119.0F, Diff)
        PuntoCOOR = BasCostanti.ConvertCoordinates(PuntoNEW, page, 96.0F, 96.0F)
        graphics.DrawString(Dato(9), font1, brush, PuntoCOOR)

        PuntoNEW = New PointF(198.0F, Diff)
        PuntoCOOR = BasCostanti.ConvertCoordinates(PuntoNEW, page, 96.0F, 96.0F)
        graphics.DrawString(Dato(10), font1, brush, PuntoCOOR)

        PuntoNEW = New PointF(486.0F, Diff)
        PuntoCOOR = BasCostanti.ConvertCoordinates(PuntoNEW, page, 96.0F, 96.0F)
        graphics.DrawString(Dato(11), font1, brush, PuntoCOOR)

        PuntoNEW = New PointF(515.0F, Diff)
        PuntoCOOR = BasCostanti.ConvertCoordinates(PuntoNEW, page, 96.0F, 96.0F)
        graphics.DrawString(Dato(12), font1, brush, PuntoCOOR)

        PuntoNEW = New PointF(543.0F, Diff)
        PuntoCOOR = BasCostanti.ConvertCoordinates(PuntoNEW, page, 96.0F, 96.0F)
        graphics.DrawString(Dato(13), font1, brush, PuntoCOOR)
        '--------------------------------------------------------------------------------------------


        '170
        '--------------------------------------------------------------------------------------------
        Diff = 170
        ' The fourth row draws indices 19 to 22 at x 119, 198, 284 and 308, 27 units below the
        ' third row.
        PuntoNEW = New PointF(119.0F, Diff)
        PuntoCOOR = BasCostanti.ConvertCoordinates(PuntoNEW, page, 96.0F, 96.0F)
        graphics.DrawString(Dato(19), font1, brush, PuntoCOOR)

        PuntoNEW = New PointF(198.0F, Diff)
        PuntoCOOR = BasCostanti.ConvertCoordinates(PuntoNEW, page, 96.0F, 96.0F)
        graphics.DrawString(Dato(20), font1, brush, PuntoCOOR)

        PuntoNEW = New PointF(284.0F, Diff)
        PuntoCOOR = BasCostanti.ConvertCoordinates(PuntoNEW, page, 96.0F, 96.0F)
        ' Dato(21) prints its DaBooleanAX result, while Dato(22) beside it prints its raw value,
        ' because index 22 is neither blanked nor converted.
        graphics.DrawString(Dato(21), font1, brush, PuntoCOOR)

        PuntoNEW = New PointF(308.0F, Diff)
        PuntoCOOR = BasCostanti.ConvertCoordinates(PuntoNEW, page, 96.0F, 96.0F)
        graphics.DrawString(Dato(22), font1, brush, PuntoCOOR)
        '--------------------------------------------------------------------------------------------




        Diff = 208
        ' The second group starts at y 208, 113 units below the first group's top row, and repeats
        ' the four-row pattern with indices 101 to 122. Group tops are 95, 208, 316, 423 and 532,
        ' so each group's y values are set one by one rather than computed from a common step.
        PuntoNEW = New PointF(118.0F, Diff)
        PuntoCOOR = BasCostanti.ConvertCoordinates(PuntoNEW, page, 96.0F, 96.0F)
        graphics.DrawString(Dato(101), font1, brush, PuntoCOOR)

        PuntoNEW = New PointF(190.0F, Diff)
        PuntoCOOR = BasCostanti.ConvertCoordinates(PuntoNEW, page, 96.0F, 96.0F)
        graphics.DrawString(Dato(102), font1, brush, PuntoCOOR)

        PuntoNEW = New PointF(248.0F, Diff)
        PuntoCOOR = BasCostanti.ConvertCoordinates(PuntoNEW, page, 96.0F, 96.0F)
        graphics.DrawString(Dato(103), font1, brush, PuntoCOOR)

        PuntoNEW = New PointF(305.0F, Diff)
        PuntoCOOR = BasCostanti.ConvertCoordinates(PuntoNEW, page, 96.0F, 96.0F)
        graphics.DrawString(Dato(104), font1, brush, PuntoCOOR)

        PuntoNEW = New PointF(385.0F, Diff)
        PuntoCOOR = BasCostanti.ConvertCoordinates(PuntoNEW, page, 96.0F, 96.0F)
        graphics.DrawString(Dato(105), font1, brush, PuntoCOOR)

        '230
        '--------------------------------------------------------------------------------------------
        Diff = 230
        ' Rows in this group sit at 208, 230, 255 and 280, so the gaps (22, 25, 25) differ from
        ' the first group's (24, 24, 27). When aligning, adjust each row's Diff on its own.
        PuntoNEW = New PointF(119.0F, Diff)
        PuntoCOOR = BasCostanti.ConvertCoordinates(PuntoNEW, page, 96.0F, 96.0F)
        graphics.DrawString(Dato(106), font1, brush, PuntoCOOR)

        PuntoNEW = New PointF(450.0F, Diff)
        PuntoCOOR = BasCostanti.ConvertCoordinates(PuntoNEW, page, 96.0F, 96.0F)
        graphics.DrawString(Dato(107), font1, brush, PuntoCOOR)

        PuntoNEW = New PointF(493.0F, Diff)
        PuntoCOOR = BasCostanti.ConvertCoordinates(PuntoNEW, page, 96.0F, 96.0F)
        graphics.DrawString(Dato(108), font1, brush, PuntoCOOR)
        '--------------------------------------------------------------------------------------------


        '255
        '--------------------------------------------------------------------------------------------
        Diff = 255
        ' The third row of the second group draws indices 109 to 113 at the same x positions as 9
        ' to 13.
        PuntoNEW = New PointF(119.0F, Diff)
        PuntoCOOR = BasCostanti.ConvertCoordinates(PuntoNEW, page, 96.0F, 96.0F)
        graphics.DrawString(Dato(109), font1, brush, PuntoCOOR)

        PuntoNEW = New PointF(198.0F, Diff)
        PuntoCOOR = BasCostanti.ConvertCoordinates(PuntoNEW, page, 96.0F, 96.0F)
        graphics.DrawString(Dato(110), font1, brush, PuntoCOOR)

        PuntoNEW = New PointF(486.0F, Diff)
        PuntoCOOR = BasCostanti.ConvertCoordinates(PuntoNEW, page, 96.0F, 96.0F)
        graphics.DrawString(Dato(111), font1, brush, PuntoCOOR)

        PuntoNEW = New PointF(515.0F, Diff)
        PuntoCOOR = BasCostanti.ConvertCoordinates(PuntoNEW, page, 96.0F, 96.0F)
        graphics.DrawString(Dato(112), font1, brush, PuntoCOOR)

        PuntoNEW = New PointF(543.0F, Diff)
        PuntoCOOR = BasCostanti.ConvertCoordinates(PuntoNEW, page, 96.0F, 96.0F)
        graphics.DrawString(Dato(113), font1, brush, PuntoCOOR)
        '--------------------------------------------------------------------------------------------


        '280
        '--------------------------------------------------------------------------------------------
        Diff = 280
        ' The fourth row draws indices 119 to 122; 121 is a converted flag and 122 is drawn as
        ' passed.
        PuntoNEW = New PointF(119.0F, Diff)
        PuntoCOOR = BasCostanti.ConvertCoordinates(PuntoNEW, page, 96.0F, 96.0F)
        graphics.DrawString(Dato(119), font1, brush, PuntoCOOR)

        PuntoNEW = New PointF(198.0F, Diff)
        PuntoCOOR = BasCostanti.ConvertCoordinates(PuntoNEW, page, 96.0F, 96.0F)
        graphics.DrawString(Dato(120), font1, brush, PuntoCOOR)

        PuntoNEW = New PointF(284.0F, Diff)
        PuntoCOOR = BasCostanti.ConvertCoordinates(PuntoNEW, page, 96.0F, 96.0F)
        graphics.DrawString(Dato(121), font1, brush, PuntoCOOR)

        PuntoNEW = New PointF(308.0F, Diff)
        PuntoCOOR = BasCostanti.ConvertCoordinates(PuntoNEW, page, 96.0F, 96.0F)
        graphics.DrawString(Dato(122), font1, brush, PuntoCOOR)
        '--------------------------------------------------------------------------------------------




        Diff = 316
        ' The third group starts at y 316 with indices 201 to 205; 202 and 203 print converted
        ' flag values.
        PuntoNEW = New PointF(118.0F, Diff)
        PuntoCOOR = BasCostanti.ConvertCoordinates(PuntoNEW, page, 96.0F, 96.0F)
        graphics.DrawString(Dato(201), font1, brush, PuntoCOOR)

        PuntoNEW = New PointF(190.0F, Diff)
        PuntoCOOR = BasCostanti.ConvertCoordinates(PuntoNEW, page, 96.0F, 96.0F)
        graphics.DrawString(Dato(202), font1, brush, PuntoCOOR)

        PuntoNEW = New PointF(248.0F, Diff)
        PuntoCOOR = BasCostanti.ConvertCoordinates(PuntoNEW, page, 96.0F, 96.0F)
        graphics.DrawString(Dato(203), font1, brush, PuntoCOOR)

        PuntoNEW = New PointF(305.0F, Diff)
        PuntoCOOR = BasCostanti.ConvertCoordinates(PuntoNEW, page, 96.0F, 96.0F)
        graphics.DrawString(Dato(204), font1, brush, PuntoCOOR)

        PuntoNEW = New PointF(385.0F, Diff)
        PuntoCOOR = BasCostanti.ConvertCoordinates(PuntoNEW, page, 96.0F, 96.0F)
        graphics.DrawString(Dato(205), font1, brush, PuntoCOOR)

        '340
        '--------------------------------------------------------------------------------------------
        Diff = 340
        ' This row is at y 340, 24 below the group's first row, and draws indices 206 to 208.
        PuntoNEW = New PointF(119.0F, Diff)
        PuntoCOOR = BasCostanti.ConvertCoordinates(PuntoNEW, page, 96.0F, 96.0F)
        graphics.DrawString(Dato(206), font1, brush, PuntoCOOR)

        PuntoNEW = New PointF(450.0F, Diff)
        PuntoCOOR = BasCostanti.ConvertCoordinates(PuntoNEW, page, 96.0F, 96.0F)
        graphics.DrawString(Dato(207), font1, brush, PuntoCOOR)

        PuntoNEW = New PointF(493.0F, Diff)
        PuntoCOOR = BasCostanti.ConvertCoordinates(PuntoNEW, page, 96.0F, 96.0F)
        graphics.DrawString(Dato(208), font1, brush, PuntoCOOR)
        '--------------------------------------------------------------------------------------------

        '364
        '--------------------------------------------------------------------------------------------
        Diff = 364
        ' Indices 209 to 213 go on y 364, using the same five x positions as the other third rows.
        PuntoNEW = New PointF(119.0F, Diff)
        PuntoCOOR = BasCostanti.ConvertCoordinates(PuntoNEW, page, 96.0F, 96.0F)
        graphics.DrawString(Dato(209), font1, brush, PuntoCOOR)

        PuntoNEW = New PointF(198.0F, Diff)
        PuntoCOOR = BasCostanti.ConvertCoordinates(PuntoNEW, page, 96.0F, 96.0F)
        graphics.DrawString(Dato(210), font1, brush, PuntoCOOR)

        PuntoNEW = New PointF(486.0F, Diff)
        PuntoCOOR = BasCostanti.ConvertCoordinates(PuntoNEW, page, 96.0F, 96.0F)
        graphics.DrawString(Dato(211), font1, brush, PuntoCOOR)

        PuntoNEW = New PointF(515.0F, Diff)
        PuntoCOOR = BasCostanti.ConvertCoordinates(PuntoNEW, page, 96.0F, 96.0F)
        graphics.DrawString(Dato(212), font1, brush, PuntoCOOR)

        PuntoNEW = New PointF(543.0F, Diff)
        PuntoCOOR = BasCostanti.ConvertCoordinates(PuntoNEW, page, 96.0F, 96.0F)
        graphics.DrawString(Dato(213), font1, brush, PuntoCOOR)
        '--------------------------------------------------------------------------------------------

        '387
        '--------------------------------------------------------------------------------------------
        Diff = 387
        ' Indices 219 to 222 go on y 387, only 23 below the previous row; 221 is converted and 222
        ' is raw.
        PuntoNEW = New PointF(119.0F, Diff)
        PuntoCOOR = BasCostanti.ConvertCoordinates(PuntoNEW, page, 96.0F, 96.0F)
        graphics.DrawString(Dato(219), font1, brush, PuntoCOOR)

        PuntoNEW = New PointF(198.0F, Diff)
        PuntoCOOR = BasCostanti.ConvertCoordinates(PuntoNEW, page, 96.0F, 96.0F)
        graphics.DrawString(Dato(220), font1, brush, PuntoCOOR)

        PuntoNEW = New PointF(284.0F, Diff)
        PuntoCOOR = BasCostanti.ConvertCoordinates(PuntoNEW, page, 96.0F, 96.0F)
        graphics.DrawString(Dato(221), font1, brush, PuntoCOOR)

        PuntoNEW = New PointF(308.0F, Diff)
        PuntoCOOR = BasCostanti.ConvertCoordinates(PuntoNEW, page, 96.0F, 96.0F)
        graphics.DrawString(Dato(222), font1, brush, PuntoCOOR)
        '--------------------------------------------------------------------------------------------


        Diff = 423
        ' The fourth group starts at y 423, 107 below the third group's first row; 302 and 303 are
        ' converted flags.
        PuntoNEW = New PointF(118.0F, Diff)
        PuntoCOOR = BasCostanti.ConvertCoordinates(PuntoNEW, page, 96.0F, 96.0F)
        graphics.DrawString(Dato(301), font1, brush, PuntoCOOR)

        PuntoNEW = New PointF(190.0F, Diff)
        PuntoCOOR = BasCostanti.ConvertCoordinates(PuntoNEW, page, 96.0F, 96.0F)
        graphics.DrawString(Dato(302), font1, brush, PuntoCOOR)

        PuntoNEW = New PointF(248.0F, Diff)
        PuntoCOOR = BasCostanti.ConvertCoordinates(PuntoNEW, page, 96.0F, 96.0F)
        graphics.DrawString(Dato(303), font1, brush, PuntoCOOR)

        PuntoNEW = New PointF(305.0F, Diff)
        PuntoCOOR = BasCostanti.ConvertCoordinates(PuntoNEW, page, 96.0F, 96.0F)
        graphics.DrawString(Dato(304), font1, brush, PuntoCOOR)

        PuntoNEW = New PointF(385.0F, Diff)
        PuntoCOOR = BasCostanti.ConvertCoordinates(PuntoNEW, page, 96.0F, 96.0F)
        graphics.DrawString(Dato(305), font1, brush, PuntoCOOR)

        '447
        '--------------------------------------------------------------------------------------------
        Diff = 447
        ' Indices 306 to 308 go on y 447, 24 below the group's first row.
        PuntoNEW = New PointF(119.0F, Diff)
        PuntoCOOR = BasCostanti.ConvertCoordinates(PuntoNEW, page, 96.0F, 96.0F)
        graphics.DrawString(Dato(306), font1, brush, PuntoCOOR)

        PuntoNEW = New PointF(450.0F, Diff)
        PuntoCOOR = BasCostanti.ConvertCoordinates(PuntoNEW, page, 96.0F, 96.0F)
        graphics.DrawString(Dato(307), font1, brush, PuntoCOOR)

        PuntoNEW = New PointF(493.0F, Diff)
        PuntoCOOR = BasCostanti.ConvertCoordinates(PuntoNEW, page, 96.0F, 96.0F)
        graphics.DrawString(Dato(308), font1, brush, PuntoCOOR)
        '--------------------------------------------------------------------------------------------


        '470
        '--------------------------------------------------------------------------------------------
        Diff = 470
        ' Indices 309 to 313 go on y 470, 23 below the previous row.
        PuntoNEW = New PointF(119.0F, Diff)
        PuntoCOOR = BasCostanti.ConvertCoordinates(PuntoNEW, page, 96.0F, 96.0F)
        graphics.DrawString(Dato(309), font1, brush, PuntoCOOR)

        PuntoNEW = New PointF(198.0F, Diff)
        PuntoCOOR = BasCostanti.ConvertCoordinates(PuntoNEW, page, 96.0F, 96.0F)
        graphics.DrawString(Dato(310), font1, brush, PuntoCOOR)

        PuntoNEW = New PointF(486.0F, Diff)
        PuntoCOOR = BasCostanti.ConvertCoordinates(PuntoNEW, page, 96.0F, 96.0F)
        graphics.DrawString(Dato(311), font1, brush, PuntoCOOR)

        PuntoNEW = New PointF(515.0F, Diff)
        PuntoCOOR = BasCostanti.ConvertCoordinates(PuntoNEW, page, 96.0F, 96.0F)
        graphics.DrawString(Dato(312), font1, brush, PuntoCOOR)

        PuntoNEW = New PointF(543.0F, Diff)
        PuntoCOOR = BasCostanti.ConvertCoordinates(PuntoNEW, page, 96.0F, 96.0F)
        graphics.DrawString(Dato(313), font1, brush, PuntoCOOR)
        '--------------------------------------------------------------------------------------------


        '495
        '--------------------------------------------------------------------------------------------
        Diff = 495
        ' Indices 319 to 322 go on y 495; 321 is converted and 322 is drawn as passed.
        PuntoNEW = New PointF(119.0F, Diff)
        PuntoCOOR = BasCostanti.ConvertCoordinates(PuntoNEW, page, 96.0F, 96.0F)
        graphics.DrawString(Dato(319), font1, brush, PuntoCOOR)

        PuntoNEW = New PointF(198.0F, Diff)
        PuntoCOOR = BasCostanti.ConvertCoordinates(PuntoNEW, page, 96.0F, 96.0F)
        graphics.DrawString(Dato(320), font1, brush, PuntoCOOR)

        PuntoNEW = New PointF(284.0F, Diff)
        PuntoCOOR = BasCostanti.ConvertCoordinates(PuntoNEW, page, 96.0F, 96.0F)
        graphics.DrawString(Dato(321), font1, brush, PuntoCOOR)

        PuntoNEW = New PointF(308.0F, Diff)
        PuntoCOOR = BasCostanti.ConvertCoordinates(PuntoNEW, page, 96.0F, 96.0F)
        graphics.DrawString(Dato(322), font1, brush, PuntoCOOR)
        '--------------------------------------------------------------------------------------------

        Diff = 532
        ' The fifth and last group starts at y 532 and uses the highest Dato indices, 401 to 422;
        ' the loop bound of 422 and the required array size come from this group.
        PuntoNEW = New PointF(118.0F, Diff)
        PuntoCOOR = BasCostanti.ConvertCoordinates(PuntoNEW, page, 96.0F, 96.0F)
        graphics.DrawString(Dato(401), font1, brush, PuntoCOOR)

        PuntoNEW = New PointF(190.0F, Diff)
        PuntoCOOR = BasCostanti.ConvertCoordinates(PuntoNEW, page, 96.0F, 96.0F)
        graphics.DrawString(Dato(402), font1, brush, PuntoCOOR)

        PuntoNEW = New PointF(248.0F, Diff)
        PuntoCOOR = BasCostanti.ConvertCoordinates(PuntoNEW, page, 96.0F, 96.0F)
        graphics.DrawString(Dato(403), font1, brush, PuntoCOOR)

        PuntoNEW = New PointF(305.0F, Diff)
        PuntoCOOR = BasCostanti.ConvertCoordinates(PuntoNEW, page, 96.0F, 96.0F)
        graphics.DrawString(Dato(404), font1, brush, PuntoCOOR)

        PuntoNEW = New PointF(385.0F, Diff)
        PuntoCOOR = BasCostanti.ConvertCoordinates(PuntoNEW, page, 96.0F, 96.0F)
        graphics.DrawString(Dato(405), font1, brush, PuntoCOOR)

        ' Rows of this group step by 23 (532, 555, 578), then by 24 to 602.
        Diff = 555
        PuntoNEW = New PointF(119.0F, Diff)
        PuntoCOOR = BasCostanti.ConvertCoordinates(PuntoNEW, page, 96.0F, 96.0F)
        graphics.DrawString(Dato(406), font1, brush, PuntoCOOR)

        PuntoNEW = New PointF(450.0F, Diff)
        PuntoCOOR = BasCostanti.ConvertCoordinates(PuntoNEW, page, 96.0F, 96.0F)
        graphics.DrawString(Dato(407), font1, brush, PuntoCOOR)

        PuntoNEW = New PointF(493.0F, Diff)
        PuntoCOOR = BasCostanti.ConvertCoordinates(PuntoNEW, page, 96.0F, 96.0F)
        graphics.DrawString(Dato(408), font1, brush, PuntoCOOR)

        ' Indices 409 to 413 go on y 578, with 411 to 413 at the right-hand positions 486, 515 and
        ' 543.
        Diff = 578
        PuntoNEW = New PointF(119.0F, Diff)
        PuntoCOOR = BasCostanti.ConvertCoordinates(PuntoNEW, page, 96.0F, 96.0F)
        graphics.DrawString(Dato(409), font1, brush, PuntoCOOR)

        PuntoNEW = New PointF(198.0F, Diff)
        PuntoCOOR = BasCostanti.ConvertCoordinates(PuntoNEW, page, 96.0F, 96.0F)
        graphics.DrawString(Dato(410), font1, brush, PuntoCOOR)

        PuntoNEW = New PointF(486.0F, Diff)
        PuntoCOOR = BasCostanti.ConvertCoordinates(PuntoNEW, page, 96.0F, 96.0F)
        graphics.DrawString(Dato(411), font1, brush, PuntoCOOR)

        PuntoNEW = New PointF(515.0F, Diff)
        PuntoCOOR = BasCostanti.ConvertCoordinates(PuntoNEW, page, 96.0F, 96.0F)
        graphics.DrawString(Dato(412), font1, brush, PuntoCOOR)

        PuntoNEW = New PointF(543.0F, Diff)
        PuntoCOOR = BasCostanti.ConvertCoordinates(PuntoNEW, page, 96.0F, 96.0F)
        graphics.DrawString(Dato(413), font1, brush, PuntoCOOR)

        '602
        '--------------------------------------------------------------------------------------------
        Diff = 602
        ' Indices 419 to 422 go on y 602, the lowest row drawn on the page; 421 is converted and
        ' 422 is raw.
        PuntoNEW = New PointF(119.0F, Diff)
        PuntoCOOR = BasCostanti.ConvertCoordinates(PuntoNEW, page, 96.0F, 96.0F)
        graphics.DrawString(Dato(419), font1, brush, PuntoCOOR)

        PuntoNEW = New PointF(198.0F, Diff)
        PuntoCOOR = BasCostanti.ConvertCoordinates(PuntoNEW, page, 96.0F, 96.0F)
        graphics.DrawString(Dato(420), font1, brush, PuntoCOOR)

        PuntoNEW = New PointF(284.0F, Diff)
        PuntoCOOR = BasCostanti.ConvertCoordinates(PuntoNEW, page, 96.0F, 96.0F)
        ' Dato(421) is the last flag that goes through DaBooleanAX and, when Prova is set, the
        ' last one forced to "1".
        graphics.DrawString(Dato(421), font1, brush, PuntoCOOR)

        PuntoNEW = New PointF(308.0F, Diff)
        PuntoCOOR = BasCostanti.ConvertCoordinates(PuntoNEW, page, 96.0F, 96.0F)
        graphics.DrawString(Dato(422), font1, brush, PuntoCOOR)
        '--------------------------------------------------------------------------------------------

        graphics.AddToPageForeground(page)
        ' AddToPageForeground, just above, merges everything drawn into the last page's
        ' foreground; calling SalvaFile before it would save the unfilled template. SalvaFile runs
        ' while the processor, graphics and font are still open, because the Using blocks close
        ' only after it returns.
        SalvaFile(processor)
        End Using
        End Using
        End Using

    End Sub

End Class
