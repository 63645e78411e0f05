' Fills in page 9 of a PDF form template by drawing text at fixed positions on the template's last
' page, then hands the document to SalvaFile. It first writes the CF and MODULO header. It then
' normalizes Dato in place: zero-like values are blanked, the flag entries go through DaBooleanAX,
' and amount entries go through FormattaADestra. Next it draws each Dato entry at its own
' hard-coded point, with the seven DatoG arrays drawn as runs of twelve evenly spaced cells. All
' text goes through one PdfGraphics, which is added to the page foreground before saving, so the
' caller's Dato array holds the normalized values afterwards.
Imports System.Drawing
Imports DevExpress.Pdf

Partial Public Class clsStampaModelloOrdinario

    ''' <summary>
    ''' Dato is read at indexes 1 to 75 and each DatoG array at indexes 1 to 12; index 0 is never
    ''' read. Shorter arrays raise IndexOutOfRangeException partway through drawing. Dato is passed
    ''' ByVal, but the array itself is shared, so every blanking and formatting step below also
    ''' changes the caller's copy.
    ''' </summary>
    Public Sub CreaFoglio9(Dato() As String, PROGRESSIVO As String, MODULO As String, CF As String, DatoG1() As String, DatoG2() As String, DatoG3() As String, DatoG4() As String, DatoG5() As String, DatoG6() As String, DatoG7() As String)

        Dim Modulo1 As String = ""
        Dim Modulo2 As String = ""
        Dim i As Short
        Dim x As Short
        Dim Documento As New PdfDocumentProcessor
        ' The template is always the file named 9.pdf inside PathModelli; LoadDocument throws if
        ' it is missing, before anything is drawn.
        Documento.LoadDocument(Me.PathModelli & "\9.pdf")
        ' This single graphics object collects every string below; none of it reaches the page
        ' until AddToPageForeground runs at the end.
        Dim g As PdfGraphics = Documento.CreateGraphics

        ' Drawing targets the last page, which is the only page when the template has a single
        ' page.
        Dim page As PdfPage = Documento.Document.Pages(Documento.Document.Pages.Count - 1)
        Dim BW As SolidBrush = Brushes.Black
        ' Lucida Console is fixed-pitch, so values built to a fixed character count take a
        ' predictable width inside their boxes.
        Dim font As Font = New Font("Lucida Console", 8, FontStyle.Regular)

        Dim ptStart As PointF = New PointF()
        Dim ptEnd As PointF = New PointF()

        ptStart = New PointF(128, 27)
        ' Every position is written in 96-dpi units and converted with the page, so moving a field
        ' only means editing its PointF.
        ptEnd = ConvertCoordinates(ptStart, page, 96, 96)
        g.DrawString(CF, font, BW, ptEnd)

        ' A two-character MODULO is split across two cells 16 units apart; for "12", "1" goes at x
        ' 544 and "2" at x 560.
        If Len(MODULO) = 2 Then
            Modulo1 = Mid(MODULO, 1, 1)
            Modulo2 = Mid(MODULO, 2, 1)
            ptStart = New PointF(544, 27)
            ptEnd = ConvertCoordinates(ptStart, page, 96, 96)
            g.DrawString(Modulo1, font, BW, ptEnd)
            ptStart = New PointF(560, 27)
            ptEnd = ConvertCoordinates(ptStart, page, 96, 96)
            g.DrawString(Modulo2, font, BW, ptEnd)
        ElseIf Len(MODULO) = 1 Then
            Modulo1 = Mid(MODULO, 1, 1)
            ptStart = New PointF(560, 27)
            ptEnd = ConvertCoordinates(ptStart, page, 96, 96)
            g.DrawString(Modulo1, font, BW, ptEnd)
        End If

        ' Zero-like values are blanked so their boxes stay empty. Index 13 is checked for both "0"
        ' and "00", index 14 for both forms, and index 12 only for "0".
        If Dato(13) = "0" Then Dato(13) = ""
        If Dato(13) = "00" Then Dato(13) = ""

        If Dato(12) = "0" Then Dato(12) = ""
        If Dato(14) = "00" Then Dato(14) = ""
        If Dato(14) = "0" Then Dato(14) = ""
        If Dato(15) = "0" Then Dato(15) = ""
        If Dato(16) = "0" Then Dato(16) = ""

        ' Dato(55) is blanked here, before FormattaADestra receives it below, so the formatter
        ' sees an empty string rather than "0". Dato(62) is never drawn.
        If Dato(55) = "0" Then Dato(55) = ""
        If Dato(62) = "0" Then Dato(62) = ""

        ' In test mode every flag entry is forced to "1" so all tick boxes print. This must come
        ' before the DaBooleanAX calls so the forced values are converted like real ones.
        If Prova = True Then
            Dato(2) = "1"
            Dato(3) = "1"
            Dato(7) = "1"
            Dato(37) = "1"
            Dato(49) = "1"
            Dato(61) = "1"
            Dato(64) = "1"
            Dato(71) = "1"
            Dato(73) = "1"
        End If

        ' These are the same nine indexes Prova sets; each is replaced by the DaBooleanAX result
        ' of its own value.
        Dato(2) = DaBooleanAX(Dato(2))
        Dato(3) = DaBooleanAX(Dato(3))
        Dato(7) = DaBooleanAX(Dato(7))
        Dato(37) = DaBooleanAX(Dato(37))
        Dato(49) = DaBooleanAX(Dato(49))
        Dato(61) = DaBooleanAX(Dato(61))
        Dato(64) = DaBooleanAX(Dato(64))
        Dato(71) = DaBooleanAX(Dato(71))
        Dato(73) = DaBooleanAX(Dato(73))

        ' Indexes 4 to 6 are formatted with width argument 13 and all the other amounts below with
        ' 11; Dato(17) is drawn as received.
        Dato(4) = FormattaADestra(Dato(4), 13, 2)
        Dato(5) = FormattaADestra(Dato(5), 13, 2)
        Dato(6) = FormattaADestra(Dato(6), 13, 2)
        ' This loop covers the nineteen values drawn in the four amount rows at y 198 to 306.
        For n = 18 To 36
            Dato(n) = FormattaADestra(Dato(n), 11, 2)
        Next n
        Dato(42) = FormattaADestra(Dato(42), 11, 2)
        Dato(45) = FormattaADestra(Dato(45), 11, 2)
        Dato(46) = FormattaADestra(Dato(46), 11, 2)
        Dato(47) = FormattaADestra(Dato(47), 11, 2)
        Dato(48) = FormattaADestra(Dato(48), 11, 2)

        Dato(53) = FormattaADestra(Dato(53), 11, 2)
        Dato(54) = FormattaADestra(Dato(54), 11, 2)
        Dato(55) = FormattaADestra(Dato(55), 11, 2)
        Dato(56) = FormattaADestra(Dato(56), 11, 2)
        Dato(57) = FormattaADestra(Dato(57), 11, 2)
        Dato(58) = FormattaADestra(Dato(58), 11, 2)
        Dato(59) = FormattaADestra(Dato(59), 11, 2)
        Dato(60) = FormattaADestra(Dato(60), 11, 2)
        For n = 65 To 70
            Dato(n) = FormattaADestra(Dato(n), 11, 2)
        Next n

        ' A ten-zero value is treated as empty, so only an exact "0000000000" is suppressed.
        If Dato(1) = "0000000000" Then Dato(1) = ""

        ' First data row at y 78: Dato(1) to Dato(6) spread left to right.
        ptStart = New PointF(125, 78)
        ptEnd = ConvertCoordinates(ptStart, page, 96, 96)
        g.DrawString(Dato(1), font, BW, ptEnd)

        ptStart = New PointF(226, 78)
        ptEnd = ConvertCoordinates(ptStart, page, 96, 96)
        g.DrawString(Dato(2), font, BW, ptEnd)

        ptStart = New PointF(262, 78)
        ptEnd = ConvertCoordinates(ptStart, page, 96, 96)
        g.DrawString(Dato(3), font, BW, ptEnd)

        ptStart = New PointF(298, 78)
        ptEnd = ConvertCoordinates(ptStart, page, 96, 96)
        g.DrawString(Dato(4), font, BW, ptEnd)

        ptStart = New PointF(399, 78)
        ptEnd = ConvertCoordinates(ptStart, page, 96, 96)
        g.DrawString(Dato(5), font, BW, ptEnd)

        ptStart = New PointF(485, 78)
        ptEnd = ConvertCoordinates(ptStart, page, 96, 96)
        g.DrawString(Dato(6), font, BW, ptEnd)

        ptStart = New PointF(125, 110)
        ptEnd = ConvertCoordinates(ptStart, page, 96, 96)
        g.DrawString(Dato(7), font, BW, ptEnd)

        ' DatoG1 elements 1 to 12 are drawn one per cell, 14 units apart: x runs 150, 164, ... up
        ' to 150 + 11 × 14 = 304 on row y 110.
        i = 110
        x = 150
        For k = 1 To 12
            ptStart = New PointF(x, i)
            ptEnd = ConvertCoordinates(ptStart, page, 96, 96)
            g.DrawString(DatoG1(k), font, BW, ptEnd)
            x += 14
        Next k

        ' Row y 162 holds Dato(9) to Dato(17); the cells at 403, 418, 461, 475 and 490 are narrow,
        ' which fits the short values blanked above.
        ptStart = New PointF(125, 162)
        ptEnd = ConvertCoordinates(ptStart, page, 96, 96)
        g.DrawString(Dato(9), font, BW, ptEnd)

        ptStart = New PointF(241, 162)
        ptEnd = ConvertCoordinates(ptStart, page, 96, 96)
        g.DrawString(Dato(10), font, BW, ptEnd)

        ptStart = New PointF(334, 162)
        ptEnd = ConvertCoordinates(ptStart, page, 96, 96)
        g.DrawString(Dato(11), font, BW, ptEnd)

        ptStart = New PointF(403, 162)
        ptEnd = ConvertCoordinates(ptStart, page, 96, 96)
        g.DrawString(Dato(12), font, BW, ptEnd)

        ptStart = New PointF(418, 162)
        ptEnd = ConvertCoordinates(ptStart, page, 96, 96)
        g.DrawString(Dato(13), font, BW, ptEnd)

        ptStart = New PointF(461, 162)
        ptEnd = ConvertCoordinates(ptStart, page, 96, 96)
        g.DrawString(Dato(14), font, BW, ptEnd)

        ptStart = New PointF(475, 162)
        ptEnd = ConvertCoordinates(ptStart, page, 96, 96)
        g.DrawString(Dato(15), font, BW, ptEnd)

        ptStart = New PointF(490, 162)
        ptEnd = ConvertCoordinates(ptStart, page, 96, 96)
        g.DrawString(Dato(16), font, BW, ptEnd)

        ptStart = New PointF(514, 162)
        ptEnd = ConvertCoordinates(ptStart, page, 96, 96)
        g.DrawString(Dato(17), font, BW, ptEnd)

        ' Amount grid: five columns at x 125, 215, 305, 395 and 485, rows stepping 36 units from y
        ' 198; the last row at y 306 has only four entries (33 to 36).
        ptStart = New PointF(125, 198)
        ptEnd = ConvertCoordinates(ptStart, page, 96, 96)
        g.DrawString(Dato(18), font, BW, ptEnd)

        ptStart = New PointF(215, 198)
        ptEnd = ConvertCoordinates(ptStart, page, 96, 96)
        g.DrawString(Dato(19), font, BW, ptEnd)

        ptStart = New PointF(305, 198)
        ptEnd = ConvertCoordinates(ptStart, page, 96, 96)
        g.DrawString(Dato(20), font, BW, ptEnd)

        ptStart = New PointF(395, 198)
        ptEnd = ConvertCoordinates(ptStart, page, 96, 96)
        g.DrawString(Dato(21), font, BW, ptEnd)

        ptStart = New PointF(485, 198)
        ptEnd = ConvertCoordinates(ptStart, page, 96, 96)
        g.DrawString(Dato(22), font, BW, ptEnd)

        ptStart = New PointF(125, 234)
        ptEnd = ConvertCoordinates(ptStart, page, 96, 96)
        g.DrawString(Dato(23), font, BW, ptEnd)

        ptStart = New PointF(215, 234)
        ptEnd = ConvertCoordinates(ptStart, page, 96, 96)
        g.DrawString(Dato(24), font, BW, ptEnd)

        ptStart = New PointF(305, 234)
        ptEnd = ConvertCoordinates(ptStart, page, 96, 96)
        g.DrawString(Dato(25), font, BW, ptEnd)

        ptStart = New PointF(395, 234)
        ptEnd = ConvertCoordinates(ptStart, page, 96, 96)
        g.DrawString(Dato(26), font, BW, ptEnd)

        ptStart = New PointF(485, 234)
        ptEnd = ConvertCoordinates(ptStart, page, 96, 96)
        g.DrawString(Dato(27), font, BW, ptEnd)

        ptStart = New PointF(125, 270)
        ptEnd = ConvertCoordinates(ptStart, page, 96, 96)
        g.DrawString(Dato(28), font, BW, ptEnd)

        ptStart = New PointF(215, 270)
        ptEnd = ConvertCoordinates(ptStart, page, 96, 96)
        g.DrawString(Dato(29), font, BW, ptEnd)

        ptStart = New PointF(305, 270)
        ptEnd = ConvertCoordinates(ptStart, page, 96, 96)
        g.DrawString(Dato(30), font, BW, ptEnd)

        ptStart = New PointF(395, 270)
        ptEnd = ConvertCoordinates(ptStart, page, 96, 96)
        g.DrawString(Dato(31), font, BW, ptEnd)

        ptStart = New PointF(485, 270)
        ptEnd = ConvertCoordinates(ptStart, page, 96, 96)
        g.DrawString(Dato(32), font, BW, ptEnd)

        ptStart = New PointF(125, 306)
        ptEnd = ConvertCoordinates(ptStart, page, 96, 96)
        g.DrawString(Dato(33), font, BW, ptEnd)

        ptStart = New PointF(215, 306)
        ptEnd = ConvertCoordinates(ptStart, page, 96, 96)
        g.DrawString(Dato(34), font, BW, ptEnd)

        ptStart = New PointF(305, 306)
        ptEnd = ConvertCoordinates(ptStart, page, 96, 96)
        g.DrawString(Dato(35), font, BW, ptEnd)

        ptStart = New PointF(395, 306)
        ptEnd = ConvertCoordinates(ptStart, page, 96, 96)
        g.DrawString(Dato(36), font, BW, ptEnd)

        ptStart = New PointF(126, 335)
        ptEnd = ConvertCoordinates(ptStart, page, 96, 96)
        g.DrawString(Dato(37), font, BW, ptEnd)

        ' DatoG2 uses the same 150-to-304 cell run as DatoG1, here on y 338, after the Dato(37)
        ' flag at x 126.
        i = 338
        x = 150
        For k = 1 To 12
            ptStart = New PointF(x, i)
            ptEnd = ConvertCoordinates(ptStart, page, 96, 96)
            g.DrawString(DatoG2(k), font, BW, ptEnd)
            x += 14
        Next k

        ptStart = New PointF(341, 341)
        ptEnd = ConvertCoordinates(ptStart, page, 96, 96)
        g.DrawString(Dato(39), font, BW, ptEnd)

        ' DatoG3 starts further left, at x 127, so its twelve cells end at x 281, before Dato(41)
        ' at x 342.
        i = 375
        x = 127
        For k = 1 To 12
            ptStart = New PointF(x, i)
            ptEnd = ConvertCoordinates(ptStart, page, 96, 96)
            g.DrawString(DatoG3(k), font, BW, ptEnd)
            x += 14
        Next k

        ptStart = New PointF(342, 377)
        ptEnd = ConvertCoordinates(ptStart, page, 96, 96)
        g.DrawString(Dato(41), font, BW, ptEnd)

        ptStart = New PointF(125, 413)
        ptEnd = ConvertCoordinates(ptStart, page, 96, 96)
        g.DrawString(Dato(42), font, BW, ptEnd)

        ptStart = New PointF(212, 413)
        ptEnd = ConvertCoordinates(ptStart, page, 96, 96)
        g.DrawString(Dato(43), font, BW, ptEnd)

        ' DatoG4 follows Dato(42) and Dato(43) on the same row; its cells run from x 329 to 483 on
        ' y 411.
        x = 329
        i = 411
        For k = 1 To 12
            ptStart = New PointF(x, i)
            ptEnd = ConvertCoordinates(ptStart, page, 96, 96)
            g.DrawString(DatoG4(k), font, BW, ptEnd)
            x += 14
        Next k

        ' Four evenly spaced amounts, 115 or 116 units apart, on y 449.
        ptStart = New PointF(125, 449)
        ptEnd = ConvertCoordinates(ptStart, page, 96, 96)
        g.DrawString(Dato(45), font, BW, ptEnd)

        ptStart = New PointF(241, 449)
        ptEnd = ConvertCoordinates(ptStart, page, 96, 96)
        g.DrawString(Dato(46), font, BW, ptEnd)

        ptStart = New PointF(356, 449)
        ptEnd = ConvertCoordinates(ptStart, page, 96, 96)
        g.DrawString(Dato(47), font, BW, ptEnd)

        ptStart = New PointF(471, 449)
        ptEnd = ConvertCoordinates(ptStart, page, 96, 96)
        g.DrawString(Dato(48), font, BW, ptEnd)

        ' From here on, i is reused as the row's y so that the flag, the DatoG5 cells and Dato(51)
        ' and Dato(52) share one line.
        i = 482
        ptStart = New PointF(129, i)
        ptEnd = ConvertCoordinates(ptStart, page, 96, 96)
        g.DrawString(Dato(49), font, BW, ptEnd)

        x = 150
        For k = 1 To 12
            ptStart = New PointF(x, i)
            ptEnd = ConvertCoordinates(ptStart, page, 96, 96)
            g.DrawString(DatoG5(k), font, BW, ptEnd)
            x += 14
        Next k

        ptStart = New PointF(340, i)
        ptEnd = ConvertCoordinates(ptStart, page, 96, 96)
        g.DrawString(Dato(51), font, BW, ptEnd)

        ptStart = New PointF(380, i)
        ptEnd = ConvertCoordinates(ptStart, page, 96, 96)
        g.DrawString(Dato(52), font, BW, ptEnd)

        ' Two rows of four amounts (53 to 56, then 57 to 60) share the columns x 130, 230, 316 and
        ' 402.
        i = 532
        ptStart = New PointF(130, i)
        ptEnd = ConvertCoordinates(ptStart, page, 96, 96)
        g.DrawString(Dato(53), font, BW, ptEnd)

        ptStart = New PointF(230, i)
        ptEnd = ConvertCoordinates(ptStart, page, 96, 96)
        g.DrawString(Dato(54), font, BW, ptEnd)

        ptStart = New PointF(316, i)
        ptEnd = ConvertCoordinates(ptStart, page, 96, 96)
        g.DrawString(Dato(55), font, BW, ptEnd)

        ptStart = New PointF(402, i)
        ptEnd = ConvertCoordinates(ptStart, page, 96, 96)
        g.DrawString(Dato(56), font, BW, ptEnd)

        i = 569
        ptStart = New PointF(130, i)
        ptEnd = ConvertCoordinates(ptStart, page, 96, 96)
        g.DrawString(Dato(57), font, BW, ptEnd)

        ptStart = New PointF(230, i)
        ptEnd = ConvertCoordinates(ptStart, page, 96, 96)
        g.DrawString(Dato(58), font, BW, ptEnd)

        ptStart = New PointF(316, i)
        ptEnd = ConvertCoordinates(ptStart, page, 96, 96)
        g.DrawString(Dato(59), font, BW, ptEnd)

        ptStart = New PointF(402, i)
        ptEnd = ConvertCoordinates(ptStart, page, 96, 96)
        g.DrawString(Dato(60), font, BW, ptEnd)

        ' Same layout as the y 482 row: a flag, twelve DatoG6 cells from x 150, then two fields at
        ' x 340 and 385.
        i = 606
        ptStart = New PointF(126, i)
        ptEnd = ConvertCoordinates(ptStart, page, 96, 96)
        g.DrawString(Dato(61), font, BW, ptEnd)

        x = 150
        For k = 1 To 12
            ptStart = New PointF(x, i)
            ptEnd = ConvertCoordinates(ptStart, page, 96, 96)
            g.DrawString(DatoG6(k), font, BW, ptEnd)
            x += 14
        Next k

        ptStart = New PointF(340, i)
        ptEnd = ConvertCoordinates(ptStart, page, 96, 96)
        g.DrawString(Dato(63), font, BW, ptEnd)

        ptStart = New PointF(385, i)
        ptEnd = ConvertCoordinates(ptStart, page, 96, 96)
        g.DrawString(Dato(64), font, BW, ptEnd)

        ' A five-column amount row (65 to 69); the fifth column at x 485 matches the upper amount
        ' grid.
        i = 654
        ptStart = New PointF(130, i)
        ptEnd = ConvertCoordinates(ptStart, page, 96, 96)
        g.DrawString(Dato(65), font, BW, ptEnd)

        ptStart = New PointF(230, i)
        ptEnd = ConvertCoordinates(ptStart, page, 96, 96)
        g.DrawString(Dato(66), font, BW, ptEnd)

        ptStart = New PointF(316, i)
        ptEnd = ConvertCoordinates(ptStart, page, 96, 96)
        g.DrawString(Dato(67), font, BW, ptEnd)

        ptStart = New PointF(402, i)
        ptEnd = ConvertCoordinates(ptStart, page, 96, 96)
        g.DrawString(Dato(68), font, BW, ptEnd)

        ptStart = New PointF(485, i)
        ptEnd = ConvertCoordinates(ptStart, page, 96, 96)
        g.DrawString(Dato(69), font, BW, ptEnd)

        i = 690
        ptStart = New PointF(130, i)
        ptEnd = ConvertCoordinates(ptStart, page, 96, 96)
        g.DrawString(Dato(70), font, BW, ptEnd)

        ptStart = New PointF(220, i)
        ptEnd = ConvertCoordinates(ptStart, page, 96, 96)
        g.DrawString(Dato(71), font, BW, ptEnd)

        ' DatoG7 cells run from x 243 to 397, between the Dato(71) flag at x 220 and Dato(73) at x
        ' 426.
        x = 243
        For k = 1 To 12
            ptStart = New PointF(x, i)
            ptEnd = ConvertCoordinates(ptStart, page, 96, 96)
            g.DrawString(DatoG7(k), font, BW, ptEnd)
            x += 14
        Next k

        ptStart = New PointF(426, i)
        ptEnd = ConvertCoordinates(ptStart, page, 96, 96)
        g.DrawString(Dato(73), font, BW, ptEnd)

        ptStart = New PointF(526, i)
        ptEnd = ConvertCoordinates(ptStart, page, 96, 96)
        g.DrawString(Dato(74), font, BW, ptEnd)

        ' Dato(75) is the last and lowest field, alone on y 725.
        i = 725
        ptStart = New PointF(130, i)
        ptEnd = ConvertCoordinates(ptStart, page, 96, 96)
        g.DrawString(Dato(75), font, BW, ptEnd)

        ' Committing the graphics to the page must come before SalvaFile; if it is moved after,
        ' the saved file holds the blank template.
        g.AddToPageForeground(page)

        SalvaFile(Documento)
        ' The graphics object and font are released only after saving. BW refers to the shared
        ' system black brush, so it is not disposed here.
        g.Dispose()
        font.Dispose()

    End Sub

End Class
