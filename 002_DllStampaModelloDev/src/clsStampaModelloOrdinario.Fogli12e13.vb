' Fills two pages of a printed form by writing text onto PDF templates with the DevExpress PDF
' processor. CreaFoglio12 and CreaFoglio13 follow the same path: load a template from PathModelli,
' draw on its last page, and write the tax code and a one- or two-character module number in the
' header. Each then places values from the Dato array at fixed positions, commits the drawing to
' the page and passes the processor to SalvaFile. CreaFoglio12 also reformats and blanks some Dato
' entries before drawing, and it reads the class-level Prova flag to force two check fields to
' "1". CreaFoglio13 draws entries 1 to 56 as they are, in three rows.
Imports DevExpress.Pdf

Partial Public Class clsStampaModelloOrdinario

    ''' <summary>
    ''' Dato must hold an index of at least 920. Arrays are reference types, so passing Dato ByVal
    ''' still shares the caller's array, and the reformatting and blanking below remain in the
    ''' caller's entries after the call. PROGRESSIVO is not read here.
    ''' </summary>
    Public Sub CreaFoglio12(ByVal Dato() As String, ByVal PROGRESSIVO As String, ByVal MODULO As String, ByVal CF As String)

        Dim i As Short = 0
        'Variabili
        Dim MODULO1 As String = ""
        Dim MODULO2 As String = ""
        Dim Y As Integer = 0

        Dim processor As New PdfDocumentProcessor()
        Dim graphics As PdfGraphics
        Dim CurrentPage As PdfPage
        Dim br As System.Drawing.SolidBrush 'Dichiaro il colore 'Dichiaro il font
        ' Lucida Console is a fixed-width font, so padded strings from FormattaADestra keep a
        ' predictable width in their boxes. The font is disposed at the end of the method.
        Dim font As New System.Drawing.Font("Lucida Console", 8, System.Drawing.FontStyle.Regular)
        Dim Pos1 As New System.Drawing.PointF
        Dim Pos2 As New System.Drawing.PointF

        ' The template name is built from PathModelli plus "\12.pdf", so PathModelli must have no
        ' trailing backslash.
        processor.LoadDocument(PathModelli & "\12.pdf")
        graphics = processor.CreateGraphics
        Dim Pagine As System.Collections.Generic.IList(Of DevExpress.Pdf.PdfPage) = processor.Document.Pages

        ' Only the last page of the template is drawn on. With a one-page template, that is its
        ' only page.
        CurrentPage = Pagine.Item(Pagine.Count - 1)
        br = System.Drawing.Brushes.Black

        'Stampo i due campi SEMPRE(Codice Fiscale uguale)
        Pos1 = New System.Drawing.PointF(128, 27)
        ' Every position in this method is written in layout units and passed through
        ' ConvertCoordinates with the current page and the pair 96, 96 before drawing. A new field
        ' needs the same call, or its text will land in a different place from its neighbours.
        Pos2 = BasCostanti.ConvertCoordinates(Pos1, CurrentPage, 96, 96)
        graphics.DrawString(CF, font, br, Pos2)

        ' The module number fills two cells from the right. For "12", "1" goes to x 544 and "2" to
        ' x 560. A single character such as "7" goes only to the right-hand cell at 560. An empty
        ' value, or one longer than two characters, draws nothing in the header.
        If Len(MODULO) = 2 Then
            MODULO1 = Mid(MODULO, 1, 1)
            MODULO2 = Mid(MODULO, 2, 1)
            Pos1 = New System.Drawing.PointF(544, 27)
            Pos2 = BasCostanti.ConvertCoordinates(Pos1, CurrentPage, 96, 96)
            graphics.DrawString(MODULO1, font, br, Pos2)

            Pos1 = New System.Drawing.PointF(560, 27)
            Pos2 = BasCostanti.ConvertCoordinates(Pos1, CurrentPage, 96, 96)
            graphics.DrawString(MODULO2, font, br, Pos2)
        ElseIf Len(MODULO) = 1 Then
            MODULO1 = Mid(MODULO, 1, 1)

            Pos1 = New System.Drawing.PointF(560, 27)
            Pos2 = BasCostanti.ConvertCoordinates(Pos1, CurrentPage, 96, 96)
            graphics.DrawString(MODULO1, font, br, Pos2)
        End If

        ' The amount fields are reformatted in place before any drawing, so the later DrawString
        ' calls print the padded values. Most use width 11 with 2 decimals. Dato(891) uses 7 and
        ' 3, and Dato(898) uses 20 and 2.
        Dato(876) = BasCostanti.FormattaADestra(Dato(876), 11, 2)
        Dato(878) = BasCostanti.FormattaADestra(Dato(878), 11, 2)
        Dato(882) = BasCostanti.FormattaADestra(Dato(882), 11, 2)
        Dato(884) = BasCostanti.FormattaADestra(Dato(884), 11, 2)
        Dato(886) = BasCostanti.FormattaADestra(Dato(886), 11, 2)
        Dato(888) = BasCostanti.FormattaADestra(Dato(888), 11, 2)
        Dato(890) = BasCostanti.FormattaADestra(Dato(890), 11, 2)
        Dato(891) = BasCostanti.FormattaADestra(Dato(891), 7, 3)
        Dato(892) = BasCostanti.FormattaADestra(Dato(892), 11, 2)
        Dato(893) = BasCostanti.FormattaADestra(Dato(893), 11, 2)
        Dato(898) = BasCostanti.FormattaADestra(Dato(898), 20, 2)

        ' In test mode, Prova forces Dato(895) to "1". This runs before the empty check lower
        ' down, so that check then leaves the value unchanged.
        If Prova = True Then Dato(895) = "1"

        'CANCELLO CAMPI CON ALL'INTERNO 0,00
        For i = 899 To 920
            ' The loop reformats 899 to 920 in place but skips 912, 915 and 916. Those three are
            ' drawn later exactly as the caller supplied them.
            If i <> 912 AndAlso i <> 915 AndAlso i <> 916 Then
                Dato(i) = BasCostanti.FormattaADestra(Dato(i), 11, 2)
            End If
        Next i

        ' A bare "0" in these two fields becomes an empty string, so nothing appears at x 132 on
        ' row 82 or at x 413 on row 112.
        If Dato(874) = "0" Then Dato(874) = ""
        If Dato(881) = "0" Then Dato(881) = ""

        ' Y holds the vertical layout position of the current row. It is set once per row, and
        ' each field on that row reuses it.
        Y = 82
        Pos1 = New System.Drawing.PointF(132, Y)
        Pos2 = BasCostanti.ConvertCoordinates(Pos1, CurrentPage, 96, 96)
        graphics.DrawString(Dato(874), font, br, Pos2)

        ' Dato(875) is split at its first dash into a left value at x 193 and a right value at x
        ' 217. For "3-15", i is 2, "3" prints on the left and "15" on the right. A value of just
        ' "-" skips both slots.
        If Dato(875) <> "-" Then
            i = InStr(1, Dato(875), "-")
            If i > 0 Then
                ' When the left part is "0", the whole entry is cleared before drawing. For
                ' "0-15", Mid of the empty string prints nothing. Len then becomes 0, so the
                ' right-part check below also fails and "15" is not printed.
                If Mid(Dato(875), 1, i - 1) = "0" Then Dato(875) = ""
                Pos1 = New System.Drawing.PointF(193, Y)
                Pos2 = BasCostanti.ConvertCoordinates(Pos1, CurrentPage, 96, 96)
                graphics.DrawString(Mid(Dato(875), 1, i - 1), font, br, Pos2)
            End If
            ' With no dash, i is 0, so the whole value up to 255 characters goes to the right
            ' slot. For example, "15" prints at x 217. After a clear, Len is 0 and this branch is
            ' skipped.
            If i < Len(Dato(875)) Then
                ' A right part of "0" clears the entry, and Mid of the empty string then draws
                ' nothing at x 217. For "3-0", the "3" has already been drawn on the left.
                If Trim(Mid(Dato(875), i + 1, 255)) = "0" Then Dato(875) = ""
                Pos1 = New System.Drawing.PointF(217, Y)
                Pos2 = BasCostanti.ConvertCoordinates(Pos1, CurrentPage, 96, 96)
                graphics.DrawString(Trim(Mid(Dato(875), i + 1, 255)), font, br, Pos2)
            End If
        End If

        Pos1 = New System.Drawing.PointF(284, Y)
        Pos2 = BasCostanti.ConvertCoordinates(Pos1, CurrentPage, 96, 96)
        graphics.DrawString(Dato(876), font, br, Pos2)

        Pos1 = New System.Drawing.PointF(413, Y)
        Pos2 = BasCostanti.ConvertCoordinates(Pos1, CurrentPage, 96, 96)
        graphics.DrawString(Dato(877), font, br, Pos2)

        Pos1 = New System.Drawing.PointF(471, Y)
        Pos2 = BasCostanti.ConvertCoordinates(Pos1, CurrentPage, 96, 96)
        graphics.DrawString(Dato(878), font, br, Pos2)

        Y = 112
        Pos1 = New System.Drawing.PointF(125, Y)
        Pos2 = BasCostanti.ConvertCoordinates(Pos1, CurrentPage, 96, 96)
        graphics.DrawString(Dato(879), font, br, Pos2)

        Pos1 = New System.Drawing.PointF(190, Y)
        Pos2 = BasCostanti.ConvertCoordinates(Pos1, CurrentPage, 96, 96)
        graphics.DrawString(Dato(880), font, br, Pos2)

        Pos1 = New System.Drawing.PointF(413, Y)
        Pos2 = BasCostanti.ConvertCoordinates(Pos1, CurrentPage, 96, 96)
        graphics.DrawString(Dato(881), font, br, Pos2)

        Pos1 = New System.Drawing.PointF(471, Y)
        Pos2 = BasCostanti.ConvertCoordinates(Pos1, CurrentPage, 96, 96)
        graphics.DrawString(Dato(882), font, br, Pos2)

        Y = 166
        ' Dato(883) follows the same dash-split and zero-blanking rules as Dato(875), but its left
        ' slot is at x 133 and its right slot at x 155 on row 166.
        If Dato(883) <> "-" Then
            i = InStr(1, Dato(883), "-")
            If i > 0 Then
                If Mid(Dato(883), 1, i - 1) = "0" Then Dato(883) = ""
                Pos1 = New System.Drawing.PointF(133, Y)
                Pos2 = BasCostanti.ConvertCoordinates(Pos1, CurrentPage, 96, 96)
                graphics.DrawString(Mid(Dato(883), 1, i - 1), font, br, Pos2)
            End If
            If i < Len(Dato(883)) Then
                If Trim(Mid(Dato(883), i + 1, 255)) = "0" Then Dato(883) = ""
                Pos1 = New System.Drawing.PointF(155, Y)
                Pos2 = BasCostanti.ConvertCoordinates(Pos1, CurrentPage, 96, 96)
                graphics.DrawString(Trim(Mid(Dato(883), i + 1, 255)), font, br, Pos2)
            End If
        End If

        Pos1 = New System.Drawing.PointF(175, Y)
        Pos2 = BasCostanti.ConvertCoordinates(Pos1, CurrentPage, 96, 96)
        graphics.DrawString(Dato(884), font, br, Pos2)

        Pos1 = New System.Drawing.PointF(278, Y)
        Pos2 = BasCostanti.ConvertCoordinates(Pos1, CurrentPage, 96, 96)
        graphics.DrawString(Dato(885), font, br, Pos2)

        Pos1 = New System.Drawing.PointF(305, Y)
        Pos2 = BasCostanti.ConvertCoordinates(Pos1, CurrentPage, 96, 96)
        graphics.DrawString(Dato(886), font, br, Pos2)

        Pos1 = New System.Drawing.PointF(399, Y)
        Pos2 = BasCostanti.ConvertCoordinates(Pos1, CurrentPage, 96, 96)
        graphics.DrawString(Dato(887), font, br, Pos2)

        Pos1 = New System.Drawing.PointF(442, Y)
        Pos2 = BasCostanti.ConvertCoordinates(Pos1, CurrentPage, 96, 96)
        graphics.DrawString(Dato(888), font, br, Pos2)

        ' Prova forces Dato(889) to "1" here, because this field has no empty check of its own.
        If Prova = True Then Dato(889) = "1"
        Pos1 = New System.Drawing.PointF(535, Y)
        Pos2 = BasCostanti.ConvertCoordinates(Pos1, CurrentPage, 96, 96)
        ' DaBooleanAX turns the stored flag string into the text printed in the check box at x
        ' 535.
        graphics.DrawString(BasCostanti.DaBooleanAX(Dato(889)), font, br, Pos2)

        Y = 220
        Pos1 = New System.Drawing.PointF(125, Y)
        Pos2 = BasCostanti.ConvertCoordinates(Pos1, CurrentPage, 96, 96)
        graphics.DrawString(Dato(890), font, br, Pos2)

        Pos1 = New System.Drawing.PointF(226, Y)
        Pos2 = BasCostanti.ConvertCoordinates(Pos1, CurrentPage, 96, 96)
        graphics.DrawString(Dato(891), font, br, Pos2)

        Pos1 = New System.Drawing.PointF(377, Y)
        Pos2 = BasCostanti.ConvertCoordinates(Pos1, CurrentPage, 96, 96)
        graphics.DrawString(Dato(892), font, br, Pos2)

        Pos1 = New System.Drawing.PointF(471, Y)
        Pos2 = BasCostanti.ConvertCoordinates(Pos1, CurrentPage, 96, 96)
        graphics.DrawString(Dato(893), font, br, Pos2)


        Y = 264
        Pos1 = New System.Drawing.PointF(137, Y)
        Pos2 = BasCostanti.ConvertCoordinates(Pos1, CurrentPage, 96, 96)
        ' Dato(894) is formatted only for drawing, with width 23 and 2 decimals. Unlike the
        ' amounts above, the stored array entry keeps its original value.
        graphics.DrawString(BasCostanti.FormattaADestra(Dato(894), 23, 2), font, br, Pos2)

        ' An empty Dato(895) becomes "0", so DaBooleanAX always receives a non-empty string for
        ' this box.
        If Len(Dato(895)) = 0 Then Dato(895) = "0"
        Pos1 = New System.Drawing.PointF(275, Y)
        Pos2 = BasCostanti.ConvertCoordinates(Pos1, CurrentPage, 96, 96)
        graphics.DrawString(BasCostanti.DaBooleanAX(Dato(895)), font, br, Pos2)

        ' Unlike 875 and 883, the left value here is always the first two characters, whatever the
        ' dash position, padded to width 4. For "12-345", i is 3, "12" prints at x 303 and "345"
        ' at x 333. No zero blanking applies.
        If Dato(896) <> "-" Then
            i = InStr(1, Dato(896), "-")
            If i > 0 Then
                Pos1 = New System.Drawing.PointF(303, Y)
                Pos2 = BasCostanti.ConvertCoordinates(Pos1, CurrentPage, 96, 96)
                graphics.DrawString(BasCostanti.FormattaADestra(Mid(Dato(896), 1, 2), 4, 2), font, br, Pos2)
            End If
            ' With no dash, i is 0, so the first two characters still print on the left and the
            ' full value also prints at x 333.
            If i < Len(Dato(896)) Then
                Pos1 = New System.Drawing.PointF(333, Y)
                Pos2 = BasCostanti.ConvertCoordinates(Pos1, CurrentPage, 96, 96)
                graphics.DrawString(Trim(Mid(Dato(896), i + 1, 255)), font, br, Pos2)
            End If
        End If
        ' Dato(897) uses the same two-character split as Dato(896), placed at x 368 and x 399 on
        ' the same row.
        If Dato(897) <> "-" Then
            i = InStr(1, Dato(897), "-")
            If i > 0 Then
                Pos1 = New System.Drawing.PointF(368, Y)
                Pos2 = BasCostanti.ConvertCoordinates(Pos1, CurrentPage, 96, 96)
                graphics.DrawString(BasCostanti.FormattaADestra(Mid(Dato(897), 1, 2), 4, 2), font, br, Pos2)
            End If
            If i < Len(Dato(897)) Then
                Pos1 = New System.Drawing.PointF(399, Y)
                Pos2 = BasCostanti.ConvertCoordinates(Pos1, CurrentPage, 96, 96)
                graphics.DrawString(Trim(Mid(Dato(897), i + 1, 255)), font, br, Pos2)
            End If
        End If

        Pos1 = New System.Drawing.PointF(435, Y)
        Pos2 = BasCostanti.ConvertCoordinates(Pos1, CurrentPage, 96, 96)
        ' Dato(898) was padded earlier to width 20, so it is drawn as stored.
        graphics.DrawString(Dato(898), font, br, Pos2)

        ' Rows 305 and 342 each hold five amounts in fixed columns at x 125, 212, 298, 384 and
        ' 471. They take Dato(899) to Dato(903) and Dato(904) to Dato(908), all reformatted by the
        ' loop.
        Y = 305
        Pos1 = New System.Drawing.PointF(125, Y)
        Pos2 = BasCostanti.ConvertCoordinates(Pos1, CurrentPage, 96, 96)
        graphics.DrawString(Dato(899), font, br, Pos2)

        Pos1 = New System.Drawing.PointF(212, Y)
        Pos2 = BasCostanti.ConvertCoordinates(Pos1, CurrentPage, 96, 96)
        graphics.DrawString(Dato(900), font, br, Pos2)

        Pos1 = New System.Drawing.PointF(298, Y)
        Pos2 = BasCostanti.ConvertCoordinates(Pos1, CurrentPage, 96, 96)
        graphics.DrawString(Dato(901), font, br, Pos2)

        Pos1 = New System.Drawing.PointF(384, Y)
        Pos2 = BasCostanti.ConvertCoordinates(Pos1, CurrentPage, 96, 96)
        graphics.DrawString(Dato(902), font, br, Pos2)

        Pos1 = New System.Drawing.PointF(471, Y)
        Pos2 = BasCostanti.ConvertCoordinates(Pos1, CurrentPage, 96, 96)
        graphics.DrawString(Dato(903), font, br, Pos2)

        Y = 342
        Pos1 = New System.Drawing.PointF(125, Y)
        Pos2 = BasCostanti.ConvertCoordinates(Pos1, CurrentPage, 96, 96)
        graphics.DrawString(Dato(904), font, br, Pos2)

        Pos1 = New System.Drawing.PointF(212, Y)
        Pos2 = BasCostanti.ConvertCoordinates(Pos1, CurrentPage, 96, 96)
        graphics.DrawString(Dato(905), font, br, Pos2)

        Pos1 = New System.Drawing.PointF(298, Y)
        Pos2 = BasCostanti.ConvertCoordinates(Pos1, CurrentPage, 96, 96)
        graphics.DrawString(Dato(906), font, br, Pos2)

        Pos1 = New System.Drawing.PointF(384, Y)
        Pos2 = BasCostanti.ConvertCoordinates(Pos1, CurrentPage, 96, 96)
        graphics.DrawString(Dato(907), font, br, Pos2)

        Pos1 = New System.Drawing.PointF(471, Y)
        Pos2 = BasCostanti.ConvertCoordinates(Pos1, CurrentPage, 96, 96)
        graphics.DrawString(Dato(908), font, br, Pos2)


        Y = 377
        Pos1 = New System.Drawing.PointF(125, Y)
        Pos2 = BasCostanti.ConvertCoordinates(Pos1, CurrentPage, 96, 96)
        graphics.DrawString(Dato(909), font, br, Pos2)

        Pos1 = New System.Drawing.PointF(211, Y)
        Pos2 = BasCostanti.ConvertCoordinates(Pos1, CurrentPage, 96, 96)
        graphics.DrawString(Dato(910), font, br, Pos2)

        Pos1 = New System.Drawing.PointF(298, Y)
        Pos2 = BasCostanti.ConvertCoordinates(Pos1, CurrentPage, 96, 96)
        graphics.DrawString(Dato(911), font, br, Pos2)

        ' Dato(912) sits in a narrow column between 911 and 913 and is drawn without the amount
        ' formatting, because the loop skips it.
        Pos1 = New System.Drawing.PointF(384, Y)
        Pos2 = BasCostanti.ConvertCoordinates(Pos1, CurrentPage, 96, 96)
        graphics.DrawString(Dato(912), font, br, Pos2)

        Pos1 = New System.Drawing.PointF(406, Y)
        Pos2 = BasCostanti.ConvertCoordinates(Pos1, CurrentPage, 96, 96)
        graphics.DrawString(Dato(913), font, br, Pos2)

        Pos1 = New System.Drawing.PointF(485, Y)
        Pos2 = BasCostanti.ConvertCoordinates(Pos1, CurrentPage, 96, 96)
        graphics.DrawString(Dato(914), font, br, Pos2)

        Y = 425
        ' On row 425, Dato(915) and Dato(916) are drawn unformatted because the loop skips them.
        ' Dato(917) uses the loop's formatting.
        Pos1 = New System.Drawing.PointF(125, Y)
        Pos2 = BasCostanti.ConvertCoordinates(Pos1, CurrentPage, 96, 96)
        graphics.DrawString(Dato(915), font, br, Pos2)

        Pos1 = New System.Drawing.PointF(298, Y)
        Pos2 = BasCostanti.ConvertCoordinates(Pos1, CurrentPage, 96, 96)
        graphics.DrawString(Dato(916), font, br, Pos2)

        Pos1 = New System.Drawing.PointF(464, Y)
        Pos2 = BasCostanti.ConvertCoordinates(Pos1, CurrentPage, 96, 96)
        graphics.DrawString(Dato(917), font, br, Pos2)

        Y = 460
        Pos1 = New System.Drawing.PointF(126, Y)
        Pos2 = BasCostanti.ConvertCoordinates(Pos1, CurrentPage, 96, 96)
        ' Row 460 holds only Dato(920). Entries 918 and 919 are reformatted by the loop but not
        ' placed on this page.
        graphics.DrawString(Dato(920), font, br, Pos2)

        ' Text drawn through PdfGraphics reaches the page only when it is added to the page
        ' foreground. This call must come before SalvaFile, or the saved document will not contain
        ' the drawn text.
        graphics.AddToPageForeground(CurrentPage)

        ' The graphics object is disposed only after SalvaFile has been given the processor.
        ' Changing this order could release the drawing before it is written out.
        SalvaFile(processor)
        graphics.Dispose()
        font.Dispose()

    End Sub

    ''' <summary>
    ''' Writes the tax code and module number the same way as sheet 12, then draws Dato(1) to
    ''' Dato(56) unchanged on template 13. Dato must therefore have an index of at least 56, and
    ''' this method does not change it. PROGRESSIVO is not read.
    ''' </summary>
    Public Sub CreaFoglio13(ByVal Dato() As String, ByVal PROGRESSIVO As String, ByVal MODULO As String, ByVal CF As String)

        Dim processor As New PdfDocumentProcessor()
        Dim graphics As PdfGraphics
        Dim CurrentPage As PdfPage
        Dim br As System.Drawing.SolidBrush 'Dichiaro il colore 'Dichiaro il font
        Dim font As New System.Drawing.Font("Lucida Console", 8, System.Drawing.FontStyle.Regular)
        Dim Pos1 As New System.Drawing.PointF
        Dim Pos2 As New System.Drawing.PointF
        Dim i As Short = 0
        'Variabili
        Dim MODULO1 As String = ""
        Dim MODULO2 As String = ""
        Dim Y As Integer = 0

        ' The second template comes from the same PathModelli folder as the first. Drawing again
        ' uses its last page.
        processor.LoadDocument(PathModelli & "\13.pdf")
        graphics = processor.CreateGraphics
        Dim Pagine As System.Collections.Generic.IList(Of DevExpress.Pdf.PdfPage) = processor.Document.Pages

        CurrentPage = Pagine.Item(Pagine.Count - 1)
        br = System.Drawing.Brushes.Black

        'Stampo i due campi SEMPRE(Codice Fiscale uguale)
        Pos1 = New System.Drawing.PointF(128, 27)
        Pos2 = BasCostanti.ConvertCoordinates(Pos1, CurrentPage, 96, 96)
        graphics.DrawString(CF, font, br, Pos2)

        ' This follows the same header rule as sheet 12: two characters fill x 544 and 560, one
        ' character goes to 560, and any other length prints nothing.
        If Len(MODULO) = 2 Then
            MODULO1 = Mid(MODULO, 1, 1)
            MODULO2 = Mid(MODULO, 2, 1)
            Pos1 = New System.Drawing.PointF(544, 27)
            Pos2 = BasCostanti.ConvertCoordinates(Pos1, CurrentPage, 96, 96)
            graphics.DrawString(MODULO1, font, br, Pos2)

            Pos1 = New System.Drawing.PointF(560, 27)
            Pos2 = BasCostanti.ConvertCoordinates(Pos1, CurrentPage, 96, 96)
            graphics.DrawString(MODULO2, font, br, Pos2)
        ElseIf Len(MODULO) = 1 Then
            MODULO1 = Mid(MODULO, 1, 1)

            Pos1 = New System.Drawing.PointF(560, 27)
            Pos2 = BasCostanti.ConvertCoordinates(Pos1, CurrentPage, 96, 96)
            graphics.DrawString(MODULO1, font, br, Pos2)
        End If

        ' The first row, at Y 58, holds 19 single cells for Dato(1) to Dato(19). They start at x
        ' 154 and end at x 544, roughly 20 to 24 units apart.
        Y = 58
        Pos1 = New System.Drawing.PointF(154, Y)
        Pos2 = BasCostanti.ConvertCoordinates(Pos1, CurrentPage, 96, 96)
        graphics.DrawString(Dato(1), font, br, Pos2)

        Pos1 = New System.Drawing.PointF(176, Y)
        Pos2 = BasCostanti.ConvertCoordinates(Pos1, CurrentPage, 96, 96)
        graphics.DrawString(Dato(2), font, br, Pos2)

        Pos1 = New System.Drawing.PointF(199, Y)
        Pos2 = BasCostanti.ConvertCoordinates(Pos1, CurrentPage, 96, 96)
        graphics.DrawString(Dato(3), font, br, Pos2)

        Pos1 = New System.Drawing.PointF(221, Y)
        Pos2 = BasCostanti.ConvertCoordinates(Pos1, CurrentPage, 96, 96)
        graphics.DrawString(Dato(4), font, br, Pos2)

        Pos1 = New System.Drawing.PointF(243, Y)
        Pos2 = BasCostanti.ConvertCoordinates(Pos1, CurrentPage, 96, 96)
        graphics.DrawString(Dato(5), font, br, Pos2)

        Pos1 = New System.Drawing.PointF(263, Y)
        Pos2 = BasCostanti.ConvertCoordinates(Pos1, CurrentPage, 96, 96)
        graphics.DrawString(Dato(6), font, br, Pos2)

        Pos1 = New System.Drawing.PointF(285, Y)
        Pos2 = BasCostanti.ConvertCoordinates(Pos1, CurrentPage, 96, 96)
        graphics.DrawString(Dato(7), font, br, Pos2)

        Pos1 = New System.Drawing.PointF(307, Y)
        Pos2 = BasCostanti.ConvertCoordinates(Pos1, CurrentPage, 96, 96)
        graphics.DrawString(Dato(8), font, br, Pos2)

        Pos1 = New System.Drawing.PointF(327, Y)
        Pos2 = BasCostanti.ConvertCoordinates(Pos1, CurrentPage, 96, 96)
        graphics.DrawString(Dato(9), font, br, Pos2)

        Pos1 = New System.Drawing.PointF(349, Y)
        Pos2 = BasCostanti.ConvertCoordinates(Pos1, CurrentPage, 96, 96)
        graphics.DrawString(Dato(10), font, br, Pos2)

        Pos1 = New System.Drawing.PointF(373, Y)
        Pos2 = BasCostanti.ConvertCoordinates(Pos1, CurrentPage, 96, 96)
        graphics.DrawString(Dato(11), font, br, Pos2)

        Pos1 = New System.Drawing.PointF(394, Y)
        Pos2 = BasCostanti.ConvertCoordinates(Pos1, CurrentPage, 96, 96)
        graphics.DrawString(Dato(12), font, br, Pos2)

        Pos1 = New System.Drawing.PointF(415, Y)
        Pos2 = BasCostanti.ConvertCoordinates(Pos1, CurrentPage, 96, 96)
        graphics.DrawString(Dato(13), font, br, Pos2)

        Pos1 = New System.Drawing.PointF(438, Y)
        Pos2 = BasCostanti.ConvertCoordinates(Pos1, CurrentPage, 96, 96)
        graphics.DrawString(Dato(14), font, br, Pos2)

        Pos1 = New System.Drawing.PointF(458, Y)
        Pos2 = BasCostanti.ConvertCoordinates(Pos1, CurrentPage, 96, 96)
        graphics.DrawString(Dato(15), font, br, Pos2)

        Pos1 = New System.Drawing.PointF(481, Y)
        Pos2 = BasCostanti.ConvertCoordinates(Pos1, CurrentPage, 96, 96)
        graphics.DrawString(Dato(16), font, br, Pos2)

        Pos1 = New System.Drawing.PointF(501, Y)
        Pos2 = BasCostanti.ConvertCoordinates(Pos1, CurrentPage, 96, 96)
        graphics.DrawString(Dato(17), font, br, Pos2)

        Pos1 = New System.Drawing.PointF(523, Y)
        Pos2 = BasCostanti.ConvertCoordinates(Pos1, CurrentPage, 96, 96)
        graphics.DrawString(Dato(18), font, br, Pos2)

        Pos1 = New System.Drawing.PointF(544, Y)
        Pos2 = BasCostanti.ConvertCoordinates(Pos1, CurrentPage, 96, 96)
        graphics.DrawString(Dato(19), font, br, Pos2)

        ' The second row, at Y 82, has an extra cell at x 130 before the same 19 columns, so it
        ' takes 20 values: Dato(20) to Dato(39).
        Y = 82
        Pos1 = New System.Drawing.PointF(130, Y)
        Pos2 = BasCostanti.ConvertCoordinates(Pos1, CurrentPage, 96, 96)
        graphics.DrawString(Dato(20), font, br, Pos2)

        Pos1 = New System.Drawing.PointF(154, Y)
        Pos2 = BasCostanti.ConvertCoordinates(Pos1, CurrentPage, 96, 96)
        graphics.DrawString(Dato(21), font, br, Pos2)

        Pos1 = New System.Drawing.PointF(176, Y)
        Pos2 = BasCostanti.ConvertCoordinates(Pos1, CurrentPage, 96, 96)
        graphics.DrawString(Dato(22), font, br, Pos2)

        Pos1 = New System.Drawing.PointF(199, Y)
        Pos2 = BasCostanti.ConvertCoordinates(Pos1, CurrentPage, 96, 96)
        graphics.DrawString(Dato(23), font, br, Pos2)

        Pos1 = New System.Drawing.PointF(221, Y)
        Pos2 = BasCostanti.ConvertCoordinates(Pos1, CurrentPage, 96, 96)
        graphics.DrawString(Dato(24), font, br, Pos2)

        Pos1 = New System.Drawing.PointF(243, Y)
        Pos2 = BasCostanti.ConvertCoordinates(Pos1, CurrentPage, 96, 96)
        graphics.DrawString(Dato(25), font, br, Pos2)

        Pos1 = New System.Drawing.PointF(263, Y)
        Pos2 = BasCostanti.ConvertCoordinates(Pos1, CurrentPage, 96, 96)
        graphics.DrawString(Dato(26), font, br, Pos2)

        Pos1 = New System.Drawing.PointF(285, Y)
        Pos2 = BasCostanti.ConvertCoordinates(Pos1, CurrentPage, 96, 96)
        graphics.DrawString(Dato(27), font, br, Pos2)

        Pos1 = New System.Drawing.PointF(307, Y)
        Pos2 = BasCostanti.ConvertCoordinates(Pos1, CurrentPage, 96, 96)
        graphics.DrawString(Dato(28), font, br, Pos2)

        Pos1 = New System.Drawing.PointF(327, Y)
        Pos2 = BasCostanti.ConvertCoordinates(Pos1, CurrentPage, 96, 96)
        graphics.DrawString(Dato(29), font, br, Pos2)

        Pos1 = New System.Drawing.PointF(349, Y)
        Pos2 = BasCostanti.ConvertCoordinates(Pos1, CurrentPage, 96, 96)
        graphics.DrawString(Dato(30), font, br, Pos2)

        Pos1 = New System.Drawing.PointF(373, Y)
        Pos2 = BasCostanti.ConvertCoordinates(Pos1, CurrentPage, 96, 96)
        graphics.DrawString(Dato(31), font, br, Pos2)

        Pos1 = New System.Drawing.PointF(394, Y)
        Pos2 = BasCostanti.ConvertCoordinates(Pos1, CurrentPage, 96, 96)
        graphics.DrawString(Dato(32), font, br, Pos2)

        Pos1 = New System.Drawing.PointF(415, Y)
        Pos2 = BasCostanti.ConvertCoordinates(Pos1, CurrentPage, 96, 96)
        graphics.DrawString(Dato(33), font, br, Pos2)

        Pos1 = New System.Drawing.PointF(438, Y)
        Pos2 = BasCostanti.ConvertCoordinates(Pos1, CurrentPage, 96, 96)
        graphics.DrawString(Dato(34), font, br, Pos2)

        Pos1 = New System.Drawing.PointF(458, Y)
        Pos2 = BasCostanti.ConvertCoordinates(Pos1, CurrentPage, 96, 96)
        graphics.DrawString(Dato(35), font, br, Pos2)

        Pos1 = New System.Drawing.PointF(481, Y)
        Pos2 = BasCostanti.ConvertCoordinates(Pos1, CurrentPage, 96, 96)
        graphics.DrawString(Dato(36), font, br, Pos2)

        Pos1 = New System.Drawing.PointF(501, Y)
        Pos2 = BasCostanti.ConvertCoordinates(Pos1, CurrentPage, 96, 96)
        graphics.DrawString(Dato(37), font, br, Pos2)

        Pos1 = New System.Drawing.PointF(523, Y)
        Pos2 = BasCostanti.ConvertCoordinates(Pos1, CurrentPage, 96, 96)
        graphics.DrawString(Dato(38), font, br, Pos2)

        Pos1 = New System.Drawing.PointF(544, Y)
        Pos2 = BasCostanti.ConvertCoordinates(Pos1, CurrentPage, 96, 96)
        graphics.DrawString(Dato(39), font, br, Pos2)

        ' The third row, at Y 106, also starts at x 130 but stops at x 481, so it takes 17 values:
        ' Dato(40) to Dato(56). Its fourth and fifth cells sit one unit left of the rows above.
        Y = 106
        Pos1 = New System.Drawing.PointF(130, Y)
        Pos2 = BasCostanti.ConvertCoordinates(Pos1, CurrentPage, 96, 96)
        graphics.DrawString(Dato(40), font, br, Pos2)

        Pos1 = New System.Drawing.PointF(154, Y)
        Pos2 = BasCostanti.ConvertCoordinates(Pos1, CurrentPage, 96, 96)
        graphics.DrawString(Dato(41), font, br, Pos2)

        Pos1 = New System.Drawing.PointF(176, Y)
        Pos2 = BasCostanti.ConvertCoordinates(Pos1, CurrentPage, 96, 96)
        graphics.DrawString(Dato(42), font, br, Pos2)

        Pos1 = New System.Drawing.PointF(198, Y)
        Pos2 = BasCostanti.ConvertCoordinates(Pos1, CurrentPage, 96, 96)
        graphics.DrawString(Dato(43), font, br, Pos2)

        Pos1 = New System.Drawing.PointF(220, Y)
        Pos2 = BasCostanti.ConvertCoordinates(Pos1, CurrentPage, 96, 96)
        graphics.DrawString(Dato(44), font, br, Pos2)

        Pos1 = New System.Drawing.PointF(243, Y)
        Pos2 = BasCostanti.ConvertCoordinates(Pos1, CurrentPage, 96, 96)
        graphics.DrawString(Dato(45), font, br, Pos2)

        Pos1 = New System.Drawing.PointF(263, Y)
        Pos2 = BasCostanti.ConvertCoordinates(Pos1, CurrentPage, 96, 96)
        graphics.DrawString(Dato(46), font, br, Pos2)

        Pos1 = New System.Drawing.PointF(285, Y)
        Pos2 = BasCostanti.ConvertCoordinates(Pos1, CurrentPage, 96, 96)
        graphics.DrawString(Dato(47), font, br, Pos2)

        Pos1 = New System.Drawing.PointF(307, Y)
        Pos2 = BasCostanti.ConvertCoordinates(Pos1, CurrentPage, 96, 96)
        graphics.DrawString(Dato(48), font, br, Pos2)

        Pos1 = New System.Drawing.PointF(327, Y)
        Pos2 = BasCostanti.ConvertCoordinates(Pos1, CurrentPage, 96, 96)
        graphics.DrawString(Dato(49), font, br, Pos2)

        Pos1 = New System.Drawing.PointF(349, Y)
        Pos2 = BasCostanti.ConvertCoordinates(Pos1, CurrentPage, 96, 96)
        graphics.DrawString(Dato(50), font, br, Pos2)

        Pos1 = New System.Drawing.PointF(373, Y)
        Pos2 = BasCostanti.ConvertCoordinates(Pos1, CurrentPage, 96, 96)
        graphics.DrawString(Dato(51), font, br, Pos2)

        Pos1 = New System.Drawing.PointF(394, Y)
        Pos2 = BasCostanti.ConvertCoordinates(Pos1, CurrentPage, 96, 96)
        graphics.DrawString(Dato(52), font, br, Pos2)

        Pos1 = New System.Drawing.PointF(415, Y)
        Pos2 = BasCostanti.ConvertCoordinates(Pos1, CurrentPage, 96, 96)
        graphics.DrawString(Dato(53), font, br, Pos2)

        Pos1 = New System.Drawing.PointF(438, Y)
        Pos2 = BasCostanti.ConvertCoordinates(Pos1, CurrentPage, 96, 96)
        graphics.DrawString(Dato(54), font, br, Pos2)

        Pos1 = New System.Drawing.PointF(458, Y)
        Pos2 = BasCostanti.ConvertCoordinates(Pos1, CurrentPage, 96, 96)
        graphics.DrawString(Dato(55), font, br, Pos2)

        Pos1 = New System.Drawing.PointF(481, Y)
        Pos2 = BasCostanti.ConvertCoordinates(Pos1, CurrentPage, 96, 96)
        graphics.DrawString(Dato(56), font, br, Pos2)

        ' As in sheet 12, the drawing is committed to the page foreground before the processor is
        ' passed to SalvaFile.
        graphics.AddToPageForeground(CurrentPage)

        SalvaFile(processor)
        graphics.Dispose()
        ' Only the graphics object and the font are disposed here. The brush is the shared system
        ' black brush, so this method does not own it.
        font.Dispose()
    End Sub
End Class
