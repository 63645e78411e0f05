' Fills the template page 11.pdf: it loads the file from PathModelli, then draws the tax code, the
' module number and the entries Dato(801) to Dato(873) at fixed positions on the template's last
' page. It then stamps the text onto the page foreground and passes the processor to SalvaFile.
' Before drawing, values are normalized in place: some literal "0" entries become empty, many
' amounts go through FormattaADestra, and, when Prova is set, three entries take fixed sample
' values. Each position is built as a PointF, passed with the page and 96, 96 through
' ConvertCoordinates, and drawn with one 8-point Lucida Console font and a black brush. Fields of
' the form "a-b" are split at the dash into two boxes, date fields into day, month and year boxes,
' and the font, graphics and processor are released in a Finally block whether or not drawing
' succeeds.
Imports System.Drawing

Partial Public Class clsStampaModelloOrdinario

    ''' <summary>
    ''' Creazione del foglio 11 - scorporo
    ''' </summary>
    Public Sub CreaFoglio11(ByVal Dato() As String, ByVal PROGRESSIVO As String, ByVal MODULO As String, ByVal CF As String)

        ' i serves twice: first as the loop index over 801 to 813, later as the 1-based dash
        ' position returned by InStr for the split fields; each split block reassigns it before
        ' reading it.
        Dim i As Short
        ' Only the MODULO step uses these two; going by the code, RigaDestra holds the first
        ' character and RigaSinistra the second.
        Dim RigaDestra, RigaSinistra As String
        ' Blocchi carries the Y value shared by every field of the current printed row; each row
        ' block sets it before its first PointF.
        Dim Blocchi As Integer
        RigaDestra = ""
        RigaSinistra = ""
        Blocchi = 0

        'STAMPA IN DA XY
        Dim processor As New DevExpress.Pdf.PdfDocumentProcessor()
        ' graphics and Carattere start as Nothing so the Finally block can tell whether they were
        ' created before an exception; the processor is built outside Try, so it always exists
        ' there.
        Dim graphics As DevExpress.Pdf.PdfGraphics = Nothing
        Dim Carattere As Font = Nothing
        Try
        ' The template path is PathModelli followed by \11.pdf; if loading throws, Finally still
        ' disposes the processor, while graphics and Carattere are still Nothing and are skipped.
        processor.LoadDocument(PathModelli & "\11.pdf")

        ' Drawing done on this graphics object reaches a page only when AddToPageForeground is
        ' called near the end, so every DrawString below must come before that call.
        graphics = processor.CreateGraphics()
        Dim Pagine As IList(Of DevExpress.Pdf.PdfPage) = processor.Document.Pages
        ' All fields go onto the last page of the loaded template; a document with no pages would
        ' make the index -1 and throw.
        Dim Pagina As DevExpress.Pdf.PdfPage = Pagine((Pagine.Count - 1))

        ' Brushes.Black returns a shared system brush; it is cast here, not created, and so is
        ' left out of the Finally disposal.
        Dim b As SolidBrush = CType(Brushes.Black, SolidBrush)
        ' One 8-point Lucida Console font is reused for every string in the method and disposed in
        ' Finally.
        Carattere = New Font("Lucida Console", 8, FontStyle.Regular)

        ' Dichiarare i valori X e Y che vengono presi direttamente dal PDF
        Dim pdfpoint As New PointF
        ' Dichiarare le variabili dove vengono convertite i valori presi in formato cm.
        Dim pdfPointConvertito As New PointF

        'Etichetta
        pdfpoint = New PointF(128, 27)
        ' Every position in this method follows this pattern: a PointF with fixed template values,
        ' passed with Pagina and 96, 96 to ConvertCoordinates, and the result used as the
        ' DrawString origin; moving a field means changing only its PointF values.
        pdfPointConvertito = ConvertCoordinates(pdfpoint, Pagina, 96, 96)
        ' CF is drawn exactly as received, with no trimming or length check.
        graphics.DrawString(CF, Carattere, b, pdfPointConvertito)

        'MODULO
        If Len(MODULO) = 2 Then
            ' A two-character MODULO fills both boxes, first character at X 544 and second at 560;
            ' a single character goes only into the box at 560, so "7" lands in the right-hand
            ' box. Any other length, including empty, draws nothing.
            RigaDestra = Mid(MODULO, 1, 1)
            RigaSinistra = Mid(MODULO, 2, 1)
            pdfpoint = New PointF(544, 27)
            pdfPointConvertito = ConvertCoordinates(pdfpoint, Pagina, 96, 96)
            graphics.DrawString(RigaDestra, Carattere, b, pdfPointConvertito)

            pdfpoint = New PointF(560, 27)
            pdfPointConvertito = ConvertCoordinates(pdfpoint, Pagina, 96, 96)
            graphics.DrawString(RigaSinistra, Carattere, b, pdfPointConvertito)

        ElseIf Len(MODULO) = 1 Then
            RigaDestra = Mid(MODULO, 1, 1)
            pdfpoint = New PointF(560, 27)
            pdfPointConvertito = ConvertCoordinates(pdfpoint, Pagina, 96, 96)
            graphics.DrawString(RigaDestra, Carattere, b, pdfPointConvertito)

        End If

        ' These literal "0" values are blanked before any formatting, so the test compares raw
        ' text: "0" is cleared, but "0,00" or " 0" is not. Dato is an array, so the caller's
        ' entries change too despite ByVal. Dato must reach index 873 or indexing throws before
        ' anything is saved.
        If Dato(864) = "0" Then Dato(864) = ""
        If Dato(865) = "0" Then Dato(865) = ""
        If Dato(860) = "0" Then Dato(860) = ""
        If Dato(847) = "0" Then Dato(847) = ""
        If Dato(843) = "0" Then Dato(843) = ""
        If Dato(842) = "0" Then Dato(842) = ""
        If Dato(823) = "0" Then Dato(823) = ""
        If Dato(838) = "0" Then Dato(838) = ""
        If Dato(861) = "0" Then Dato(861) = ""
        If Dato(862) = "0" Then Dato(862) = ""
        If Dato(826) = "0" Then Dato(826) = ""
        If Dato(827) = "0" Then Dato(827) = ""

        ' When Prova is set, entries 814, 815 and 818 are overwritten with fixed sample values
        ' before formatting and drawing, so both date groups and the value passed to DaBooleanAX
        ' at X 435 are always filled.
        If Prova Then
            Dato(814) = "08/08/2014"
            Dato(815) = "08/08/2015"
            Dato(818) = "1"
        End If

        ' Entries 801 to 813 all take FormattaADestra with (11, 2) and are drawn below as three
        ' rows of five, five and three columns.
        For i = 801 To 813
            Dato(i) = FormattaADestra(Dato(i), 11, 2)
        Next

        Dato(816) = FormattaADestra(Dato(816), 11, 2)

        ' Three argument pairs are used: (11, 2) and (13, 2) for amounts, (4, 3) for 823, 838, 847
        ' and 860 to 862. Those (4, 3) entries were already blanked when equal to "0", so
        ' FormattaADestra receives an empty string for them in that case.
        Dato(823) = FormattaADestra(Dato(823), 4, 3)

        Dato(824) = FormattaADestra(Dato(824), 11, 2)
        Dato(828) = FormattaADestra(Dato(828), 11, 2)
        Dato(830) = FormattaADestra(Dato(830), 11, 2)
        Dato(832) = FormattaADestra(Dato(832), 11, 2)

        Dato(838) = FormattaADestra(Dato(838), 4, 3)

        Dato(839) = FormattaADestra(Dato(839), 11, 2)
        Dato(840) = FormattaADestra(Dato(840), 11, 2)

        ' Entries 844, 846 and 848 are the only ones passed 13 as the second argument.
        Dato(844) = FormattaADestra(Dato(844), 13, 2)
        Dato(846) = FormattaADestra(Dato(846), 13, 2)

        Dato(847) = FormattaADestra(Dato(847), 4, 3)

        Dato(848) = FormattaADestra(Dato(848), 13, 2)
        Dato(849) = FormattaADestra(Dato(849), 11, 2)
        Dato(851) = FormattaADestra(Dato(851), 11, 2)


        Dato(860) = FormattaADestra(Dato(860), 4, 3)
        Dato(861) = FormattaADestra(Dato(861), 4, 3)
        Dato(862) = FormattaADestra(Dato(862), 4, 3)


        ' 868 is formatted before 866 and 869; the order has no effect because each call reads and
        ' writes only its own entry.
        Dato(868) = FormattaADestra(Dato(868), 11, 2)

        Dato(866) = FormattaADestra(Dato(866), 11, 2)
        Dato(869) = FormattaADestra(Dato(869), 11, 2)
        Dato(871) = FormattaADestra(Dato(871), 11, 2)


        '-------------
        Blocchi = 100

        ' First row at Y 100: entries 801 to 805 at X 125, 212, 298, 385 and 471; the rows at 125
        ' and 150 reuse the same X values, so the three rows form one grid.
        pdfpoint = New PointF(125, Blocchi)
        pdfPointConvertito = ConvertCoordinates(pdfpoint, Pagina, 96, 96)
        graphics.DrawString(Dato(801), Carattere, b, pdfPointConvertito)

        pdfpoint = New PointF(212, Blocchi)
        pdfPointConvertito = ConvertCoordinates(pdfpoint, Pagina, 96, 96)
        graphics.DrawString(Dato(802), Carattere, b, pdfPointConvertito)

        pdfpoint = New PointF(298, Blocchi)
        pdfPointConvertito = ConvertCoordinates(pdfpoint, Pagina, 96, 96)
        graphics.DrawString(Dato(803), Carattere, b, pdfPointConvertito)

        pdfpoint = New PointF(385, Blocchi)
        pdfPointConvertito = ConvertCoordinates(pdfpoint, Pagina, 96, 96)
        graphics.DrawString(Dato(804), Carattere, b, pdfPointConvertito)

        pdfpoint = New PointF(471, Blocchi)
        pdfPointConvertito = ConvertCoordinates(pdfpoint, Pagina, 96, 96)
        graphics.DrawString(Dato(805), Carattere, b, pdfPointConvertito)

        Blocchi = 125
        pdfpoint = New PointF(125, Blocchi)
        pdfPointConvertito = ConvertCoordinates(pdfpoint, Pagina, 96, 96)
        graphics.DrawString(Dato(806), Carattere, b, pdfPointConvertito)

        pdfpoint = New PointF(212, Blocchi)
        pdfPointConvertito = ConvertCoordinates(pdfpoint, Pagina, 96, 96)
        graphics.DrawString(Dato(807), Carattere, b, pdfPointConvertito)

        pdfpoint = New PointF(298, Blocchi)
        pdfPointConvertito = ConvertCoordinates(pdfpoint, Pagina, 96, 96)
        graphics.DrawString(Dato(808), Carattere, b, pdfPointConvertito)

        pdfpoint = New PointF(385, Blocchi)
        pdfPointConvertito = ConvertCoordinates(pdfpoint, Pagina, 96, 96)
        graphics.DrawString(Dato(809), Carattere, b, pdfPointConvertito)

        pdfpoint = New PointF(471, Blocchi)
        pdfPointConvertito = ConvertCoordinates(pdfpoint, Pagina, 96, 96)
        graphics.DrawString(Dato(810), Carattere, b, pdfPointConvertito)


        Blocchi = 150
        pdfpoint = New PointF(125, Blocchi)
        pdfPointConvertito = ConvertCoordinates(pdfpoint, Pagina, 96, 96)
        graphics.DrawString(Dato(811), Carattere, b, pdfPointConvertito)

        pdfpoint = New PointF(212, Blocchi)
        pdfPointConvertito = ConvertCoordinates(pdfpoint, Pagina, 96, 96)
        graphics.DrawString(Dato(812), Carattere, b, pdfPointConvertito)

        pdfpoint = New PointF(298, Blocchi)
        pdfPointConvertito = ConvertCoordinates(pdfpoint, Pagina, 96, 96)
        graphics.DrawString(Dato(813), Carattere, b, pdfPointConvertito)

        ' Row 194 begins with two date groups, each drawn only when the entry is non-empty and
        ' IsDate accepts it; an empty or unparsable value leaves all three boxes blank. CDate
        ' parses with the current culture, so how day and month are read from ambiguous text
        ' depends on the machine's settings.
        Blocchi = 194
        If Len(Dato(814)) > 0 Then
            If IsDate(Dato(814)) Then
                pdfpoint = New PointF(135, Blocchi)
                pdfPointConvertito = ConvertCoordinates(pdfpoint, Pagina, 96, 96)
                ' Day and month are formatted with "00", so 5 prints as 05; the year is written
                ' with CStr and no padding. The string is parsed again by CDate for each of the
                ' three boxes.
                graphics.DrawString(Format(CDate(Dato(814)).Day, "00"), Carattere, b, pdfPointConvertito)

                pdfpoint = New PointF(157, Blocchi)
                pdfPointConvertito = ConvertCoordinates(pdfpoint, Pagina, 96, 96)
                graphics.DrawString(Format(CDate(Dato(814)).Month, "00"), Carattere, b, pdfPointConvertito)

                pdfpoint = New PointF(176, Blocchi)
                pdfPointConvertito = ConvertCoordinates(pdfpoint, Pagina, 96, 96)
                graphics.DrawString(CStr(CDate(Dato(814)).Year), Carattere, b, pdfPointConvertito)
            End If
        End If

        If Len(Dato(815)) > 0 Then
            If IsDate(Dato(815)) Then
                ' Second date group, same rules as 814, with boxes at X 218, 241 and 263.
                pdfpoint = New PointF(218, Blocchi)
                pdfPointConvertito = ConvertCoordinates(pdfpoint, Pagina, 96, 96)
                graphics.DrawString(Format(CDate(Dato(815)).Day, "00"), Carattere, b, pdfPointConvertito)

                pdfpoint = New PointF(241, Blocchi)
                pdfPointConvertito = ConvertCoordinates(pdfpoint, Pagina, 96, 96)
                graphics.DrawString(Format(CDate(Dato(815)).Month, "00"), Carattere, b, pdfPointConvertito)

                pdfpoint = New PointF(263, Blocchi)
                pdfPointConvertito = ConvertCoordinates(pdfpoint, Pagina, 96, 96)
                graphics.DrawString(CStr(CDate(Dato(815)).Year), Carattere, b, pdfPointConvertito)
            End If
        End If

        pdfpoint = New PointF(298, Blocchi)
        pdfPointConvertito = ConvertCoordinates(pdfpoint, Pagina, 96, 96)
        graphics.DrawString(Dato(816), Carattere, b, pdfPointConvertito)

        ' 817 is blanked here, just before drawing, since it is not in the earlier clearing list.
        If Dato(817) = "0" Then Dato(817) = ""
        pdfpoint = New PointF(384, Blocchi)
        pdfPointConvertito = ConvertCoordinates(pdfpoint, Pagina, 96, 96)
        graphics.DrawString(Dato(817), Carattere, b, pdfPointConvertito)

        pdfpoint = New PointF(435, Blocchi)
        pdfPointConvertito = ConvertCoordinates(pdfpoint, Pagina, 96, 96)
        ' 818, and later 854 and 855, are drawn through DaBooleanAX rather than as received.
        graphics.DrawString(DaBooleanAX(Dato(818)), Carattere, b, pdfPointConvertito)

        pdfpoint = New PointF(456, Blocchi)
        pdfPointConvertito = ConvertCoordinates(pdfpoint, Pagina, 96, 96)
        graphics.DrawString(Dato(819), Carattere, b, pdfPointConvertito)

        '---------
        Blocchi = 245

        ' Entries 820 to 822 are "a-b" pairs drawn into two boxes; a value that is exactly "-" is
        ' skipped. For "3-12", i = 2, "3" goes to X 131 and "12", trimmed, to X 153. Without a
        ' dash, i = 0, the first box is skipped and the whole trimmed value goes into the second
        ' box; an empty string draws nothing.
        If Dato(820) <> "-" Then
            i = InStr(1, Dato(820), "-")
            If i > 0 Then
                ' A "0" before the dash clears the whole entry, so the first box gets an empty
                ' string and, with Len now 0, the second test fails as well: "0-5" prints nothing
                ' in either box.
                If Mid(Dato(820), 1, i - 1) = "0" Then Dato(820) = ""
                pdfpoint = New PointF(131, Blocchi)
                pdfPointConvertito = ConvertCoordinates(pdfpoint, Pagina, 96, 96)
                graphics.DrawString(Mid(Dato(820), 1, i - 1), Carattere, b, pdfPointConvertito)
            End If

            ' Only text after the first dash is taken, up to 255 characters; if it trims to "0",
            ' as in "3-0", the entry is cleared and an empty string is drawn, so only "3" shows. A
            ' trailing dash, as in "3-", makes i equal Len, so the second box is skipped.
            If i < Len(Dato(820)) Then
                If Trim(Mid(Dato(820), i + 1, 255)) = "0" Then Dato(820) = ""
                pdfpoint = New PointF(153, Blocchi)
                pdfPointConvertito = ConvertCoordinates(pdfpoint, Pagina, 96, 96)
                graphics.DrawString(Trim(Mid(Dato(820), i + 1, 255)), Carattere, b, pdfPointConvertito)
            End If

        End If

        ' Same split as 820, with boxes at X 176 and 204.
        If Dato(821) <> "-" Then
            i = InStr(1, Dato(821), "-")
            If i > 0 Then
                If Mid(Dato(821), 1, i - 1) = "0" Then Dato(821) = ""
                pdfpoint = New PointF(176, Blocchi)
                pdfPointConvertito = ConvertCoordinates(pdfpoint, Pagina, 96, 96)
                graphics.DrawString(Mid(Dato(821), 1, i - 1), Carattere, b, pdfPointConvertito)
            End If
            If i < Len(Dato(821)) Then
                If Trim(Mid(Dato(821), i + 1, 255)) = "0" Then Dato(821) = ""
                pdfpoint = New PointF(204, Blocchi)
                pdfPointConvertito = ConvertCoordinates(pdfpoint, Pagina, 96, 96)
                graphics.DrawString(Trim(Mid(Dato(821), i + 1, 255)), Carattere, b, pdfPointConvertito)
            End If
        End If

        ' Same split again, with boxes at X 227 and 254.
        If Dato(822) <> "-" Then
            i = InStr(1, Dato(822), "-")
            If i > 0 Then
                If Mid(Dato(822), 1, i - 1) = "0" Then Dato(822) = ""
                pdfpoint = New PointF(227, Blocchi)
                pdfPointConvertito = ConvertCoordinates(pdfpoint, Pagina, 96, 96)
                graphics.DrawString(Mid(Dato(822), 1, i - 1), Carattere, b, pdfPointConvertito)
            End If

            If i < Len(Dato(822)) Then
                If Trim(Mid(Dato(822), i + 1, 255)) = "0" Then Dato(822) = ""
                pdfpoint = New PointF(254, Blocchi)
                pdfPointConvertito = ConvertCoordinates(pdfpoint, Pagina, 96, 96)
                graphics.DrawString(Trim(Mid(Dato(822), i + 1, 255)), Carattere, b, pdfPointConvertito)
            End If

        End If


        pdfpoint = New PointF(276, Blocchi)
        pdfPointConvertito = ConvertCoordinates(pdfpoint, Pagina, 96, 96)
        ' 823 reaches this box after being blanked when "0" and then formatted with (4, 3).
        graphics.DrawString(Dato(823), Carattere, b, pdfPointConvertito)

        pdfpoint = New PointF(319, Blocchi)
        pdfPointConvertito = ConvertCoordinates(pdfpoint, Pagina, 96, 96)
        graphics.DrawString(Dato(824), Carattere, b, pdfPointConvertito)

        pdfpoint = New PointF(413, Blocchi)
        pdfPointConvertito = ConvertCoordinates(pdfpoint, Pagina, 96, 96)
        graphics.DrawString(Dato(825), Carattere, b, pdfPointConvertito)

        pdfpoint = New PointF(438, Blocchi)
        pdfPointConvertito = ConvertCoordinates(pdfpoint, Pagina, 96, 96)
        ' 826 and 827 were blanked when "0" and are drawn without formatting; 825 is drawn as
        ' received.
        graphics.DrawString(Dato(826), Carattere, b, pdfPointConvertito)

        pdfpoint = New PointF(457, Blocchi)
        pdfPointConvertito = ConvertCoordinates(pdfpoint, Pagina, 96, 96)
        graphics.DrawString(Dato(827), Carattere, b, pdfPointConvertito)

        pdfpoint = New PointF(478, Blocchi)
        pdfPointConvertito = ConvertCoordinates(pdfpoint, Pagina, 96, 96)
        graphics.DrawString(Dato(828), Carattere, b, pdfPointConvertito)

        'sesta riga
        Blocchi = 294
        ' Row 294 mixes formatted amounts 830 and 832 with entries 829, 831, 833 and 834, which
        ' are drawn exactly as received.
        pdfpoint = New PointF(125, Blocchi)
        pdfPointConvertito = ConvertCoordinates(pdfpoint, Pagina, 96, 96)
        graphics.DrawString(Dato(829), Carattere, b, pdfPointConvertito)

        pdfpoint = New PointF(166, Blocchi)
        pdfPointConvertito = ConvertCoordinates(pdfpoint, Pagina, 96, 96)
        graphics.DrawString(Dato(830), Carattere, b, pdfPointConvertito)

        pdfpoint = New PointF(258, Blocchi)
        pdfPointConvertito = ConvertCoordinates(pdfpoint, Pagina, 96, 96)
        graphics.DrawString(Dato(831), Carattere, b, pdfPointConvertito)

        pdfpoint = New PointF(283, Blocchi)
        pdfPointConvertito = ConvertCoordinates(pdfpoint, Pagina, 96, 96)
        graphics.DrawString(Dato(832), Carattere, b, pdfPointConvertito)

        pdfpoint = New PointF(377, Blocchi)
        pdfPointConvertito = ConvertCoordinates(pdfpoint, Pagina, 96, 96)
        graphics.DrawString(Dato(833), Carattere, b, pdfPointConvertito)

        pdfpoint = New PointF(420, Blocchi)
        pdfPointConvertito = ConvertCoordinates(pdfpoint, Pagina, 96, 96)
        graphics.DrawString(Dato(834), Carattere, b, pdfPointConvertito)

        'settima riga
        Blocchi = 350
        ' Row 350 repeats the dash split for 835 to 837, with box pairs at 135/157, 178/212 and
        ' 238/261; the same clearing rules apply, so a "0" before the dash hides both parts.
        If Dato(835) <> "-" Then
            i = InStr(1, Dato(835), "-")
            If i > 0 Then
                If Mid(Dato(835), 1, i - 1) = "0" Then Dato(835) = ""
                pdfpoint = New PointF(135, Blocchi)
                pdfPointConvertito = ConvertCoordinates(pdfpoint, Pagina, 96, 96)
                graphics.DrawString(Mid(Dato(835), 1, i - 1), Carattere, b, pdfPointConvertito)
            End If

            If i < Len(Dato(835)) Then
                If Trim(Mid(Dato(835), i + 1, 255)) = "0" Then Dato(835) = ""
                pdfpoint = New PointF(157, Blocchi)
                pdfPointConvertito = ConvertCoordinates(pdfpoint, Pagina, 96, 96)
                graphics.DrawString(Trim(Mid(Dato(835), i + 1, 255)), Carattere, b, pdfPointConvertito)
            End If

        End If

        If Dato(836) <> "-" Then
            i = InStr(1, Dato(836), "-")
            If i > 0 Then
                If Mid(Dato(836), 1, i - 1) = "0" Then Dato(836) = ""
                pdfpoint = New PointF(178, Blocchi)
                pdfPointConvertito = ConvertCoordinates(pdfpoint, Pagina, 96, 96)
                graphics.DrawString(Mid(Dato(836), 1, i - 1), Carattere, b, pdfPointConvertito)
            End If

            If i < Len(Dato(836)) Then
                If Trim(Mid(Dato(836), i + 1, 255)) = "0" Then Dato(836) = ""
                pdfpoint = New PointF(212, Blocchi)
                pdfPointConvertito = ConvertCoordinates(pdfpoint, Pagina, 96, 96)
                graphics.DrawString(Trim(Mid(Dato(836), i + 1, 255)), Carattere, b, pdfPointConvertito)
            End If

        End If

        If Dato(837) <> "-" Then
            i = InStr(1, Dato(837), "-")
            If i > 0 Then
                If Mid(Dato(837), 1, i - 1) = "0" Then Dato(837) = ""
                pdfpoint = New PointF(238, Blocchi)
                pdfPointConvertito = ConvertCoordinates(pdfpoint, Pagina, 96, 96)
                graphics.DrawString(Mid(Dato(837), 1, i - 1), Carattere, b, pdfPointConvertito)
            End If

            If i < Len(Dato(837)) Then
                If Trim(Mid(Dato(837), i + 1, 255)) = "0" Then Dato(837) = ""
                pdfpoint = New PointF(261, Blocchi)
                pdfPointConvertito = ConvertCoordinates(pdfpoint, Pagina, 96, 96)
                graphics.DrawString(Trim(Mid(Dato(837), i + 1, 255)), Carattere, b, pdfPointConvertito)
            End If

        End If

        pdfpoint = New PointF(283, Blocchi)
        pdfPointConvertito = ConvertCoordinates(pdfpoint, Pagina, 96, 96)
        graphics.DrawString(Dato(838), Carattere, b, pdfPointConvertito)

        pdfpoint = New PointF(327, Blocchi)
        pdfPointConvertito = ConvertCoordinates(pdfpoint, Pagina, 96, 96)
        graphics.DrawString(Dato(839), Carattere, b, pdfPointConvertito)

        pdfpoint = New PointF(413, Blocchi)
        pdfPointConvertito = ConvertCoordinates(pdfpoint, Pagina, 96, 96)
        graphics.DrawString(Dato(840), Carattere, b, pdfPointConvertito)

        pdfpoint = New PointF(498, Blocchi)
        pdfPointConvertito = ConvertCoordinates(pdfpoint, Pagina, 96, 96)
        ' 841 is drawn unchanged, while 842 and 843 beside it were only blanked when "0".
        graphics.DrawString(Dato(841), Carattere, b, pdfPointConvertito)

        pdfpoint = New PointF(520, Blocchi)
        pdfPointConvertito = ConvertCoordinates(pdfpoint, Pagina, 96, 96)
        graphics.DrawString(Dato(842), Carattere, b, pdfPointConvertito)

        pdfpoint = New PointF(540, Blocchi)
        pdfPointConvertito = ConvertCoordinates(pdfpoint, Pagina, 96, 96)
        graphics.DrawString(Dato(843), Carattere, b, pdfPointConvertito)

        'ottava riga
        Blocchi = 390
        pdfpoint = New PointF(125, Blocchi)
        pdfPointConvertito = ConvertCoordinates(pdfpoint, Pagina, 96, 96)
        ' Row 390 holds the three width-13 amounts 844, 846 and 848, together with raw 845 and the
        ' (4, 3) entry 847.
        graphics.DrawString(Dato(844), Carattere, b, pdfPointConvertito)

        pdfpoint = New PointF(232, Blocchi)
        pdfPointConvertito = ConvertCoordinates(pdfpoint, Pagina, 96, 96)
        graphics.DrawString(Dato(845), Carattere, b, pdfPointConvertito)

        pdfpoint = New PointF(275, Blocchi)
        pdfPointConvertito = ConvertCoordinates(pdfpoint, Pagina, 96, 96)
        graphics.DrawString(Dato(846), Carattere, b, pdfPointConvertito)

        pdfpoint = New PointF(376, Blocchi)
        pdfPointConvertito = ConvertCoordinates(pdfpoint, Pagina, 96, 96)
        graphics.DrawString(Dato(847), Carattere, b, pdfPointConvertito)

        pdfpoint = New PointF(422, Blocchi)
        pdfPointConvertito = ConvertCoordinates(pdfpoint, Pagina, 96, 96)
        graphics.DrawString(Dato(848), Carattere, b, pdfPointConvertito)


        Blocchi = 438
        pdfpoint = New PointF(125, Blocchi)
        pdfPointConvertito = ConvertCoordinates(pdfpoint, Pagina, 96, 96)
        ' Row 438 alternates formatted amounts 849 and 851 with raw entries 850, 852 and 853.
        graphics.DrawString(Dato(849), Carattere, b, pdfPointConvertito)

        pdfpoint = New PointF(213, Blocchi)
        pdfPointConvertito = ConvertCoordinates(pdfpoint, Pagina, 96, 96)
        graphics.DrawString(Dato(850), Carattere, b, pdfPointConvertito)

        pdfpoint = New PointF(240, Blocchi)
        pdfPointConvertito = ConvertCoordinates(pdfpoint, Pagina, 96, 96)
        graphics.DrawString(Dato(851), Carattere, b, pdfPointConvertito)

        pdfpoint = New PointF(329, Blocchi)
        pdfPointConvertito = ConvertCoordinates(pdfpoint, Pagina, 96, 96)
        graphics.DrawString(Dato(852), Carattere, b, pdfPointConvertito)

        pdfpoint = New PointF(374, Blocchi)
        pdfPointConvertito = ConvertCoordinates(pdfpoint, Pagina, 96, 96)
        graphics.DrawString(Dato(853), Carattere, b, pdfPointConvertito)


        Blocchi = 498
        pdfpoint = New PointF(125, Blocchi)
        pdfPointConvertito = ConvertCoordinates(pdfpoint, Pagina, 96, 96)
        ' Row 498: 854 and 855 pass through DaBooleanAX; 856 is drawn as received.
        graphics.DrawString(DaBooleanAX(Dato(854)), Carattere, b, pdfPointConvertito)


        pdfpoint = New PointF(175, Blocchi)
        pdfPointConvertito = ConvertCoordinates(pdfpoint, Pagina, 96, 96)
        graphics.DrawString(DaBooleanAX(Dato(855)), Carattere, b, pdfPointConvertito)

        pdfpoint = New PointF(226, Blocchi)
        pdfPointConvertito = ConvertCoordinates(pdfpoint, Pagina, 96, 96)
        graphics.DrawString(Dato(856), Carattere, b, pdfPointConvertito)

        '----nona riga
        Blocchi = 530

        ' Row 530 uses the same dash split for 857 to 859 at 135/157, 211/231 and 291/310,
        ' followed by the three (4, 3) entries 860 to 862.
        If Dato(857) <> "-" Then
            i = InStr(1, Dato(857), "-")
            If i > 0 Then
                If Mid(Dato(857), 1, i - 1) = "0" Then Dato(857) = ""
                pdfpoint = New PointF(135, Blocchi)
                pdfPointConvertito = ConvertCoordinates(pdfpoint, Pagina, 96, 96)
                graphics.DrawString(Mid(Dato(857), 1, i - 1), Carattere, b, pdfPointConvertito)
            End If

            If i < Len(Dato(857)) Then
                If Trim(Mid(Dato(857), i + 1, 255)) = "0" Then Dato(857) = ""
                pdfpoint = New PointF(157, Blocchi)
                pdfPointConvertito = ConvertCoordinates(pdfpoint, Pagina, 96, 96)
                graphics.DrawString(Trim(Mid(Dato(857), i + 1, 255)), Carattere, b, pdfPointConvertito)
            End If

        End If


        If Dato(858) <> "-" Then
            i = InStr(1, Dato(858), "-")
            If i > 0 Then
                If Mid(Dato(858), 1, i - 1) = "0" Then Dato(858) = ""
                pdfpoint = New PointF(211, Blocchi)
                pdfPointConvertito = ConvertCoordinates(pdfpoint, Pagina, 96, 96)
                graphics.DrawString(Mid(Dato(858), 1, i - 1), Carattere, b, pdfPointConvertito)
            End If

            If i < Len(Dato(858)) Then
                If Trim(Mid(Dato(858), i + 1, 255)) = "0" Then Dato(858) = ""
                pdfpoint = New PointF(231, Blocchi)
                pdfPointConvertito = ConvertCoordinates(pdfpoint, Pagina, 96, 96)
                graphics.DrawString(Trim(Mid(Dato(858), i + 1, 255)), Carattere, b, pdfPointConvertito)
            End If

        End If

        If Dato(859) <> "-" Then
            i = InStr(1, Dato(859), "-")
            If i > 0 Then
                If Mid(Dato(859), 1, i - 1) = "0" Then Dato(859) = ""
                pdfpoint = New PointF(291, Blocchi)
                pdfPointConvertito = ConvertCoordinates(pdfpoint, Pagina, 96, 96)
                graphics.DrawString(Mid(Dato(859), 1, i - 1), Carattere, b, pdfPointConvertito)
            End If

            If i < Len(Dato(859)) Then
                If Trim(Mid(Dato(859), i + 1, 255)) = "0" Then Dato(859) = ""
                pdfpoint = New PointF(310, Blocchi)
                pdfPointConvertito = ConvertCoordinates(pdfpoint, Pagina, 96, 96)
                graphics.DrawString(Trim(Mid(Dato(859), i + 1, 255)), Carattere, b, pdfPointConvertito)
            End If

        End If

        pdfpoint = New PointF(334, Blocchi)
        pdfPointConvertito = ConvertCoordinates(pdfpoint, Pagina, 96, 96)
        graphics.DrawString(Dato(860), Carattere, b, pdfPointConvertito)

        pdfpoint = New PointF(406, Blocchi)
        pdfPointConvertito = ConvertCoordinates(pdfpoint, Pagina, 96, 96)
        graphics.DrawString(Dato(861), Carattere, b, pdfPointConvertito)

        pdfpoint = New PointF(484, Blocchi)
        pdfPointConvertito = ConvertCoordinates(pdfpoint, Pagina, 96, 96)
        graphics.DrawString(Dato(862), Carattere, b, pdfPointConvertito)

        '----------
        Blocchi = 566

        pdfpoint = New PointF(125, Blocchi)
        pdfPointConvertito = ConvertCoordinates(pdfpoint, Pagina, 96, 96)
        ' 863 is drawn raw, 864 and 865 only had "0" blanked, and 866 and 868 are formatted
        ' amounts; 867 is drawn as received.
        graphics.DrawString(Dato(863), Carattere, b, pdfPointConvertito)


        pdfpoint = New PointF(147, Blocchi)
        pdfPointConvertito = ConvertCoordinates(pdfpoint, Pagina, 96, 96)
        graphics.DrawString(Dato(864), Carattere, b, pdfPointConvertito)


        pdfpoint = New PointF(166, Blocchi)
        pdfPointConvertito = ConvertCoordinates(pdfpoint, Pagina, 96, 96)
        graphics.DrawString(Dato(865), Carattere, b, pdfPointConvertito)

        pdfpoint = New PointF(204, Blocchi)
        pdfPointConvertito = ConvertCoordinates(pdfpoint, Pagina, 96, 96)
        graphics.DrawString(Dato(866), Carattere, b, pdfPointConvertito)

        pdfpoint = New PointF(406, Blocchi)
        pdfPointConvertito = ConvertCoordinates(pdfpoint, Pagina, 96, 96)
        graphics.DrawString(Dato(867), Carattere, b, pdfPointConvertito)

        pdfpoint = New PointF(463, Blocchi)
        pdfPointConvertito = ConvertCoordinates(pdfpoint, Pagina, 96, 96)
        graphics.DrawString(Dato(868), Carattere, b, pdfPointConvertito)

        '-----
        Blocchi = 617
        ' Last row, Y 617: 869 and 871 are formatted, while 870, 872 and 873 are drawn as
        ' received; 873 is the highest index read.
        pdfpoint = New PointF(125, Blocchi)
        pdfPointConvertito = ConvertCoordinates(pdfpoint, Pagina, 96, 96)
        graphics.DrawString(Dato(869), Carattere, b, pdfPointConvertito)

        pdfpoint = New PointF(215, Blocchi)
        pdfPointConvertito = ConvertCoordinates(pdfpoint, Pagina, 96, 96)
        graphics.DrawString(Dato(870), Carattere, b, pdfPointConvertito)

        pdfpoint = New PointF(244, Blocchi)
        pdfPointConvertito = ConvertCoordinates(pdfpoint, Pagina, 96, 96)
        graphics.DrawString(Dato(871), Carattere, b, pdfPointConvertito)

        pdfpoint = New PointF(330, Blocchi)
        pdfPointConvertito = ConvertCoordinates(pdfpoint, Pagina, 96, 96)
        graphics.DrawString(Dato(872), Carattere, b, pdfPointConvertito)

        pdfpoint = New PointF(406, Blocchi)
        pdfPointConvertito = ConvertCoordinates(pdfpoint, Pagina, 96, 96)
        graphics.DrawString(Dato(873), Carattere, b, pdfPointConvertito)

        ' Commits everything drawn on graphics to the foreground of the last page; it must run
        ' after the final DrawString and before SalvaFile, or the saved document would not carry
        ' the text.
        graphics.AddToPageForeground(Pagina)

        ' SalvaFile receives the processor while it is still open; anything that needs the
        ' document must happen before Finally disposes it.
        Call SalvaFile(processor)

        Finally
            ' Each object is disposed only if it was created; any exception still propagates to
            ' the caller after this cleanup.
            If Carattere IsNot Nothing Then Carattere.Dispose()
            If graphics IsNot Nothing Then graphics.Dispose()
            processor.Dispose()
        End Try

    End Sub


End Class
