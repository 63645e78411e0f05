' Fills one page of a printed form by overlaying text from string arrays onto a PDF template
' loaded from PathModelli. CreaFoglio5 opens 5.pdf, takes its last page and draws every value at
' fixed layout coordinates. Each point goes through BasCostanti.ConvertCoordinates with the page
' and 96, 96 before PdfGraphics.DrawString uses it. Before drawing, it rewrites several Dato
' elements in place: zero-like codes are blanked, empty flags default to "0", and the class-level
' Prova flag forces some flags to set values. The text is committed with AddToPageForeground, the
' document is handed to SalvaFile, and the Finally block releases the font, graphics and processor
' whatever happens.
Option Strict Off
Option Explicit On


Imports System.Drawing ' Add a reference to System.Drawing.dll in your project.
Imports DevExpress.Pdf

Imports ADODB
Imports MondoAbacoGestioneErrore
Imports DevExpress.Docs
Imports DevExpress.XtraEditors.TextEdit
Imports DevExpress.Utils.Drawing

Partial Public Class clsStampaModelloSintetico

    ''' <summary>
    ''' Dato is read by index from 1 to 75 and each DatoG array from 1 to 12, so callers must size
    ''' them to at least 76 and 13 elements; element 0 is never read. Arrays are reference types, so
    ''' the blanking and defaulting below also change the caller's Dato, even though it is passed
    ''' ByVal. Exceptions from loading, drawing or saving are not caught here and reach the caller
    ''' after cleanup.
    ''' </summary>
    Public Sub CreaFoglio5(ByVal Dato() As String, ByVal PROGRESSIVO As String, ByVal MODULO As String, ByVal CF As String, ByVal DatoG1() As String,
                           ByVal DatoG2() As String, ByVal DatoG3() As String, ByVal DatoG4() As String, ByVal DatoG5() As String,
                           ByVal DatoG6() As String, ByVal DatoG7() As String)

        ' These hold the one or two characters of MODULO, each drawn in its own box.
        Dim MODULO1 As String = ""
        Dim MODULO2 As String = ""

        ' Riga is the vertical position of the current form row and Colonna the horizontal
        ' position of the next box in a 12-box grid, both in the layout units fed to
        ' ConvertCoordinates.
        Dim Colonna As Short, Riga As Short
        Dim appo As String



        ' The processor is created outside Try so the Finally block can dispose it
        ' unconditionally. G and aFont start as Nothing so Finally can tell whether they were ever
        ' created.
        Dim PdfProcessor As New PdfDocumentProcessor()
        Dim G As PdfGraphics = Nothing
        Dim aFont As Font = Nothing
        Try
        ' A missing template throws here; Finally then disposes only the processor, since G and
        ' aFont are still Nothing.
        PdfProcessor.LoadDocument(PathModelli & "\5.pdf")
        G = PdfProcessor.CreateGraphics()
        Dim pages As IList(Of PdfPage) = PdfProcessor.Document.Pages
        ' Only the last page of the template is written; with a one-page template this is its
        ' single page.
        Dim Pagina As PdfPage = pages(pages.Count - 1)

        ' Brushes.Black is a shared system brush, so it is not part of the Finally disposal and
        ' must not be added to it.
        Dim brush As System.Drawing.SolidBrush = Brushes.Black
        ' Lucida Console is monospaced, so every character has the same width, which keeps
        ' character-per-box fields and fixed-width strings aligned.
        aFont = New Font("Lucida Console", 8, FontStyle.Regular)
        Dim pp As New PointF()

        Dim point As New PointF()

        ' CF is drawn as given, with no length check or trimming.
        pp = New PointF(128, 27)
        point = BasCostanti.ConvertCoordinates(pp, Pagina, 96, 96)
        G.DrawString(CF, aFont, brush, point)

        ' MODULO fills two boxes 16 units apart. "12" puts "1" at x 544 and "2" at 560, while "7"
        ' goes only to 560, so a single digit sits in the right-hand box. Any other length,
        ' including empty, draws nothing.
        If Len(MODULO) = 2 Then
            MODULO1 = Mid(MODULO, 1, 1)
            MODULO2 = Mid(MODULO, 2, 1)

            pp = New PointF(544, 27)
            point = BasCostanti.ConvertCoordinates(pp, Pagina, 96, 96)
            G.DrawString(MODULO1, aFont, brush, point)

            pp = New PointF(560, 27)
            point = BasCostanti.ConvertCoordinates(pp, Pagina, 96, 96)
            G.DrawString(MODULO2, aFont, brush, point)
        ElseIf Len(MODULO) = 1 Then
            MODULO1 = Mid(MODULO, 1, 1)

            pp = New PointF(560, 27)
            point = BasCostanti.ConvertCoordinates(pp, Pagina, 96, 96)
            G.DrawString(MODULO1, aFont, brush, point)
        End If

        ' An all-zero ten-character code or a lone "0" is blanked, so the field prints empty
        ' instead of zeros.
        If Dato(1) = "0000000000" Then
            Dato(1) = ""
        End If
        If Dato(1) = "0" Then
            Dato(1) = ""
        End If

        ' When Prova is True, Dato(2) and Dato(3) are set to "1" before the defaulting below, so
        ' they never fall into the empty case.
        If Prova = True Then Dato(2) = "1"
        If Prova = True Then Dato(3) = "1"

        ' Len returns 0 for both "" and Nothing, so a missing flag becomes "0" before it is passed
        ' to DaBooleanAX.
        If Len(Dato(2)) = 0 Then
            Dato(2) = "0"
        End If


        If Len(Dato(3)) = 0 Then
            Dato(3) = "0"
        End If

        If Len(Dato(7)) = 0 Then
            Dato(7) = "0"
        End If

        ' Dato(12) through Dato(16) are blanked when they hold only zeros. Dato(13) and Dato(14)
        ' are checked against both "00" and "0", so either form prints as an empty field.
        If Dato(12) = "0" Then
            Dato(12) = ""
        End If

        If Dato(13) = "00" Then
            Dato(13) = ""
        End If
        If Dato(13) = "0" Then
            Dato(13) = ""
        End If

        If Dato(14) = "00" Then
            Dato(14) = ""
        End If
        If Dato(14) = "0" Then
            Dato(14) = ""
        End If

        If Dato(15) = "0" Then
            Dato(15) = ""
        End If
        If Dato(16) = "0" Then
            Dato(16) = ""
        End If

        ' Dato(37) and Dato(49) get the same empty-to-"0" default as the other flags drawn with
        ' DaBooleanAX.
        If Len(Dato(37)) = 0 Then
            Dato(37) = "0"
        End If
        If Len(Dato(49)) = 0 Then
            Dato(49) = "0"
        End If

        ' The Prova overrides are applied again after defaulting, now including Dato(7). With
        ' Prova True, these three flags are "1" whatever the caller passed.
        If Prova = True Then Dato(2) = "1"
        If Prova = True Then Dato(3) = "1"
        If Prova = True Then Dato(7) = "1"


        ' Each block sets Riga once and draws every field of that form row at the same vertical
        ' position, with only x changing.
        Riga = 73
        pp = New PointF(125, Riga)
        point = BasCostanti.ConvertCoordinates(pp, Pagina, 96, 96)
        G.DrawString(Dato(1), aFont, brush, point)


        ' The flag is drawn as the string DaBooleanAX returns for it, not as the raw Dato value.
        pp = New PointF(228, Riga)
        point = BasCostanti.ConvertCoordinates(pp, Pagina, 96, 96)
        G.DrawString(BasCostanti.DaBooleanAX(Dato(2)), aFont, brush, point)

        pp = New PointF(270, Riga)
        point = BasCostanti.ConvertCoordinates(pp, Pagina, 96, 96)
        G.DrawString(BasCostanti.DaBooleanAX(Dato(3)), aFont, brush, point)

        ' The three amounts on this row pass width 13 to FormattaADestra, while the amount rows
        ' further down pass 11; the last argument is 2 throughout.
        pp = New PointF(303, Riga)
        point = BasCostanti.ConvertCoordinates(pp, Pagina, 96, 96)
        G.DrawString(BasCostanti.FormattaADestra(Dato(4), 13, 2), aFont, brush, point)

        pp = New PointF(404, Riga)
        point = BasCostanti.ConvertCoordinates(pp, Pagina, 96, 96)
        G.DrawString(BasCostanti.FormattaADestra(Dato(5), 13, 2), aFont, brush, point)

        pp = New PointF(490, Riga)
        point = BasCostanti.ConvertCoordinates(pp, Pagina, 96, 96)
        G.DrawString(BasCostanti.FormattaADestra(Dato(6), 13, 2), aFont, brush, point)

        Riga = 112
        pp = New PointF(130, Riga)
        point = BasCostanti.ConvertCoordinates(pp, Pagina, 96, 96)
        G.DrawString(BasCostanti.DaBooleanAX(Dato(7)), aFont, brush, point)

        ' Each DatoG array fills a row of 12 single boxes spaced 14 units apart. Starting at 150,
        ' box 1 is at x 150 and box 12 at 150 + 11 × 14 = 304. Values are drawn as given, with no
        ' length check.
        Colonna = 150
        For ind As Integer = 1 To 12
            pp = New PointF(Colonna, Riga)
            point = BasCostanti.ConvertCoordinates(pp, Pagina, 96, 96)
            G.DrawString(DatoG1(ind), aFont, brush, point)
            Colonna = Colonna + 14
        Next

        ' Dato(9) to Dato(17) are drawn unformatted, so the earlier blanking decides whether
        ' Dato(12) to Dato(16) appear at all.
        Riga = 161
        pp = New PointF(126, Riga)
        point = BasCostanti.ConvertCoordinates(pp, Pagina, 96, 96)
        G.DrawString(Dato(9), aFont, brush, point)

        pp = New PointF(248, Riga)
        point = BasCostanti.ConvertCoordinates(pp, Pagina, 96, 96)
        G.DrawString(Dato(10), aFont, brush, point)

        pp = New PointF(342, Riga)
        point = BasCostanti.ConvertCoordinates(pp, Pagina, 96, 96)
        G.DrawString(Dato(11), aFont, brush, point)

        pp = New PointF(403, Riga)
        point = BasCostanti.ConvertCoordinates(pp, Pagina, 96, 96)
        G.DrawString(Dato(12), aFont, brush, point)

        pp = New PointF(430, Riga)
        point = BasCostanti.ConvertCoordinates(pp, Pagina, 96, 96)
        G.DrawString(Dato(13), aFont, brush, point)

        pp = New PointF(459, Riga)
        point = BasCostanti.ConvertCoordinates(pp, Pagina, 96, 96)
        G.DrawString(Dato(14), aFont, brush, point)

        pp = New PointF(471, Riga)
        point = BasCostanti.ConvertCoordinates(pp, Pagina, 96, 96)
        G.DrawString(Dato(15), aFont, brush, point)

        pp = New PointF(485, Riga)
        point = BasCostanti.ConvertCoordinates(pp, Pagina, 96, 96)
        G.DrawString(Dato(16), aFont, brush, point)

        pp = New PointF(521, Riga)
        point = BasCostanti.ConvertCoordinates(pp, Pagina, 96, 96)
        G.DrawString(Dato(17), aFont, brush, point)

        ' Four rows of five amounts, Dato(18) to Dato(32), share the x positions 126, 223, 313,
        ' 402 and 493, spaced about 35 units apart vertically.
        Riga = 197
        pp = New PointF(126, Riga)
        point = BasCostanti.ConvertCoordinates(pp, Pagina, 96, 96)
        G.DrawString(BasCostanti.FormattaADestra(Dato(18), 11, 2), aFont, brush, point)

        pp = New PointF(223, Riga)
        point = BasCostanti.ConvertCoordinates(pp, Pagina, 96, 96)
        G.DrawString(BasCostanti.FormattaADestra(Dato(19), 11, 2), aFont, brush, point)

        pp = New PointF(313, Riga)
        point = BasCostanti.ConvertCoordinates(pp, Pagina, 96, 96)
        G.DrawString(BasCostanti.FormattaADestra(Dato(20), 11, 2), aFont, brush, point)

        pp = New PointF(402, Riga)
        point = BasCostanti.ConvertCoordinates(pp, Pagina, 96, 96)
        G.DrawString(BasCostanti.FormattaADestra(Dato(21), 11, 2), aFont, brush, point)

        pp = New PointF(493, Riga)
        point = BasCostanti.ConvertCoordinates(pp, Pagina, 96, 96)
        G.DrawString(BasCostanti.FormattaADestra(Dato(22), 11, 2), aFont, brush, point)

        Riga = 232
        pp = New PointF(126, Riga)
        point = BasCostanti.ConvertCoordinates(pp, Pagina, 96, 96)
        G.DrawString(BasCostanti.FormattaADestra(Dato(23), 11, 2), aFont, brush, point)

        pp = New PointF(223, Riga)
        point = BasCostanti.ConvertCoordinates(pp, Pagina, 96, 96)
        G.DrawString(BasCostanti.FormattaADestra(Dato(24), 11, 2), aFont, brush, point)

        pp = New PointF(313, Riga)
        point = BasCostanti.ConvertCoordinates(pp, Pagina, 96, 96)
        G.DrawString(BasCostanti.FormattaADestra(Dato(25), 11, 2), aFont, brush, point)

        pp = New PointF(402, Riga)
        point = BasCostanti.ConvertCoordinates(pp, Pagina, 96, 96)
        G.DrawString(BasCostanti.FormattaADestra(Dato(26), 11, 2), aFont, brush, point)

        pp = New PointF(493, Riga)
        point = BasCostanti.ConvertCoordinates(pp, Pagina, 96, 96)
        G.DrawString(BasCostanti.FormattaADestra(Dato(27), 11, 2), aFont, brush, point)

        Riga = 269
        pp = New PointF(126, Riga)
        point = BasCostanti.ConvertCoordinates(pp, Pagina, 96, 96)
        G.DrawString(BasCostanti.FormattaADestra(Dato(28), 11, 2), aFont, brush, point)

        pp = New PointF(223, Riga)
        point = BasCostanti.ConvertCoordinates(pp, Pagina, 96, 96)
        G.DrawString(BasCostanti.FormattaADestra(Dato(29), 11, 2), aFont, brush, point)

        pp = New PointF(313, Riga)
        point = BasCostanti.ConvertCoordinates(pp, Pagina, 96, 96)
        G.DrawString(BasCostanti.FormattaADestra(Dato(30), 11, 2), aFont, brush, point)

        pp = New PointF(402, Riga)
        point = BasCostanti.ConvertCoordinates(pp, Pagina, 96, 96)
        G.DrawString(BasCostanti.FormattaADestra(Dato(31), 11, 2), aFont, brush, point)

        pp = New PointF(493, Riga)
        point = BasCostanti.ConvertCoordinates(pp, Pagina, 96, 96)
        G.DrawString(BasCostanti.FormattaADestra(Dato(32), 11, 2), aFont, brush, point)

        ' This row has only four amounts. Its third and fourth columns sit at 311 and 403 rather
        ' than 313 and 402.
        Riga = 304
        pp = New PointF(126, Riga)
        point = BasCostanti.ConvertCoordinates(pp, Pagina, 96, 96)
        G.DrawString(BasCostanti.FormattaADestra(Dato(33), 11, 2), aFont, brush, point)

        pp = New PointF(223, Riga)
        point = BasCostanti.ConvertCoordinates(pp, Pagina, 96, 96)
        G.DrawString(BasCostanti.FormattaADestra(Dato(34), 11, 2), aFont, brush, point)

        pp = New PointF(311, Riga)
        point = BasCostanti.ConvertCoordinates(pp, Pagina, 96, 96)
        G.DrawString(BasCostanti.FormattaADestra(Dato(35), 11, 2), aFont, brush, point)

        pp = New PointF(403, Riga)
        point = BasCostanti.ConvertCoordinates(pp, Pagina, 96, 96)
        G.DrawString(BasCostanti.FormattaADestra(Dato(36), 11, 2), aFont, brush, point)

        ' Dato(37) was defaulted to "0" above; Prova sets it to "1" here, just before it is drawn.
        Riga = 338
        If Prova = True Then Dato(37) = "1"
        pp = New PointF(128, Riga)
        point = BasCostanti.ConvertCoordinates(pp, Pagina, 96, 96)
        G.DrawString(BasCostanti.DaBooleanAX(Dato(37)), aFont, brush, point)

        ' DatoG2 follows the flag on the same row, so its grid starts at 150 like the DatoG1 grid
        ' and ends at 304. Dato(39) at 348 sits clear of the last box.
        Colonna = 150
        For ind As Integer = 1 To 12
            pp = New PointF(Colonna, Riga)
            point = BasCostanti.ConvertCoordinates(pp, Pagina, 96, 96)
            G.DrawString(DatoG2(ind), aFont, brush, point)
            Colonna = Colonna + 14
        Next

        pp = New PointF(348, Riga)
        point = BasCostanti.ConvertCoordinates(pp, Pagina, 96, 96)
        G.DrawString(Dato(39), aFont, brush, point)

        ' The DatoG3 grid has no flag in front of it and starts further left at 128, so its 12
        ' boxes run from 128 to 282.
        Riga = 375
        Colonna = 128
        For ind As Integer = 1 To 12
            pp = New PointF(Colonna, Riga)
            point = BasCostanti.ConvertCoordinates(pp, Pagina, 96, 96)
            G.DrawString(DatoG3(ind), aFont, brush, point)
            Colonna = Colonna + 14
        Next

        pp = New PointF(348, Riga)
        point = BasCostanti.ConvertCoordinates(pp, Pagina, 96, 96)
        G.DrawString(Dato(41), aFont, brush, point)

        ' Dato(42) is the only formatted amount on this row. Dato(43) is drawn as given at 215,
        ' and the DatoG4 grid runs from x 328 to 482.
        Riga = 411
        pp = New PointF(126, Riga)
        point = BasCostanti.ConvertCoordinates(pp, Pagina, 96, 96)
        G.DrawString(BasCostanti.FormattaADestra(Dato(42), 11, 2), aFont, brush, point)


        pp = New PointF(215, Riga)
        point = BasCostanti.ConvertCoordinates(pp, Pagina, 96, 96)
        G.DrawString(Dato(43), aFont, brush, point)

        Colonna = 328
        For ind As Integer = 1 To 12
            pp = New PointF(Colonna, Riga)
            point = BasCostanti.ConvertCoordinates(pp, Pagina, 96, 96)
            G.DrawString(DatoG4(ind), aFont, brush, point)
            Colonna = Colonna + 14
        Next

        Riga = 447
        pp = New PointF(126, Riga)
        point = BasCostanti.ConvertCoordinates(pp, Pagina, 96, 96)
        G.DrawString(BasCostanti.FormattaADestra(Dato(45), 11, 2), aFont, brush, point)

        pp = New PointF(240, Riga)
        point = BasCostanti.ConvertCoordinates(pp, Pagina, 96, 96)
        G.DrawString(BasCostanti.FormattaADestra(Dato(46), 11, 2), aFont, brush, point)

        pp = New PointF(355, Riga)
        point = BasCostanti.ConvertCoordinates(pp, Pagina, 96, 96)
        G.DrawString(BasCostanti.FormattaADestra(Dato(47), 11, 2), aFont, brush, point)

        pp = New PointF(471, Riga)
        point = BasCostanti.ConvertCoordinates(pp, Pagina, 96, 96)
        G.DrawString(BasCostanti.FormattaADestra(Dato(48), 11, 2), aFont, brush, point)

        ' This row follows the Dato(37) pattern: default, optional Prova override, flag at the
        ' left, then the DatoG5 grid with two plain values after it at 340 and 378.
        Riga = 483
        If Prova = True Then Dato(49) = "1"
        pp = New PointF(129, Riga)
        point = BasCostanti.ConvertCoordinates(pp, Pagina, 96, 96)

        G.DrawString(BasCostanti.DaBooleanAX(Dato(49)), aFont, brush, point)
        Colonna = 150
        For ind As Integer = 1 To 12
            pp = New PointF(Colonna, Riga)
            point = BasCostanti.ConvertCoordinates(pp, Pagina, 96, 96)
            G.DrawString(DatoG5(ind), aFont, brush, point)
            Colonna = Colonna + 14
        Next

        pp = New PointF(340, Riga)
        point = BasCostanti.ConvertCoordinates(pp, Pagina, 96, 96)
        G.DrawString(Dato(51), aFont, brush, point)

        pp = New PointF(378, Riga)
        point = BasCostanti.ConvertCoordinates(pp, Pagina, 96, 96)
        G.DrawString(Dato(52), aFont, brush, point)


        ' Two rows of four amounts, Dato(53) to Dato(60), use the x positions 130, 230, 316 and
        ' 402.
        Riga = 533
        pp = New PointF(130, Riga)
        point = BasCostanti.ConvertCoordinates(pp, Pagina, 96, 96)
        G.DrawString(BasCostanti.FormattaADestra(Dato(53), 11, 2), aFont, brush, point)

        pp = New PointF(230, Riga)
        point = BasCostanti.ConvertCoordinates(pp, Pagina, 96, 96)
        G.DrawString(BasCostanti.FormattaADestra(Dato(54), 11, 2), aFont, brush, point)

        pp = New PointF(316, Riga)
        point = BasCostanti.ConvertCoordinates(pp, Pagina, 96, 96)
        G.DrawString(BasCostanti.FormattaADestra(Dato(55), 11, 2), aFont, brush, point)

        pp = New PointF(402, Riga)
        point = BasCostanti.ConvertCoordinates(pp, Pagina, 96, 96)
        G.DrawString(BasCostanti.FormattaADestra(Dato(56), 11, 2), aFont, brush, point)

        Riga = 569
        pp = New PointF(130, Riga)
        point = BasCostanti.ConvertCoordinates(pp, Pagina, 96, 96)
        G.DrawString(BasCostanti.FormattaADestra(Dato(57), 11, 2), aFont, brush, point)

        pp = New PointF(230, Riga)
        point = BasCostanti.ConvertCoordinates(pp, Pagina, 96, 96)
        G.DrawString(BasCostanti.FormattaADestra(Dato(58), 11, 2), aFont, brush, point)

        pp = New PointF(316, Riga)
        point = BasCostanti.ConvertCoordinates(pp, Pagina, 96, 96)
        G.DrawString(BasCostanti.FormattaADestra(Dato(59), 11, 2), aFont, brush, point)

        pp = New PointF(402, Riga)
        point = BasCostanti.ConvertCoordinates(pp, Pagina, 96, 96)
        G.DrawString(BasCostanti.FormattaADestra(Dato(60), 11, 2), aFont, brush, point)

        Riga = 606
        ' Dato is a String array, so with Option Strict Off the Boolean True is stored as the
        ' string "True" rather than "1". Unlike Dato(37) and Dato(49), Dato(61) gets no
        ' empty-to-"0" default before DaBooleanAX sees it.
        If Prova = True Then Dato(61) = True
        pp = New PointF(130, Riga)
        point = BasCostanti.ConvertCoordinates(pp, Pagina, 96, 96)
        G.DrawString(BasCostanti.DaBooleanAX(Dato(61)), aFont, brush, point)

        Colonna = 150
        For ind As Integer = 1 To 12
            pp = New PointF(Colonna, Riga)
            point = BasCostanti.ConvertCoordinates(pp, Pagina, 96, 96)
            G.DrawString(DatoG6(ind), aFont, brush, point)
            Colonna = Colonna + 14
        Next


        pp = New PointF(342, Riga)
        point = BasCostanti.ConvertCoordinates(pp, Pagina, 96, 96)
        G.DrawString(Dato(63), aFont, brush, point)

        pp = New PointF(384, Riga)
        point = BasCostanti.ConvertCoordinates(pp, Pagina, 96, 96)
        G.DrawString(Dato(64), aFont, brush, point)

        ' This is a five-column amount row, Dato(65) to Dato(69), with the fifth amount at x 488.
        Riga = 653
        pp = New PointF(130, Riga)
        point = BasCostanti.ConvertCoordinates(pp, Pagina, 96, 96)
        G.DrawString(BasCostanti.FormattaADestra(Dato(65), 11, 2), aFont, brush, point)

        pp = New PointF(230, Riga)
        point = BasCostanti.ConvertCoordinates(pp, Pagina, 96, 96)
        G.DrawString(BasCostanti.FormattaADestra(Dato(66), 11, 2), aFont, brush, point)

        pp = New PointF(316, Riga)
        point = BasCostanti.ConvertCoordinates(pp, Pagina, 96, 96)
        G.DrawString(BasCostanti.FormattaADestra(Dato(67), 11, 2), aFont, brush, point)

        pp = New PointF(402, Riga)
        point = BasCostanti.ConvertCoordinates(pp, Pagina, 96, 96)
        G.DrawString(BasCostanti.FormattaADestra(Dato(68), 11, 2), aFont, brush, point)

        pp = New PointF(488, Riga)
        point = BasCostanti.ConvertCoordinates(pp, Pagina, 96, 96)
        G.DrawString(BasCostanti.FormattaADestra(Dato(69), 11, 2), aFont, brush, point)


        ' This row mixes one amount at 130 with a flag at 222, the DatoG7 grid from 243 to 397, a
        ' second flag at 422 and a plain value at 528.
        Riga = 688
        pp = New PointF(130, Riga)
        point = BasCostanti.ConvertCoordinates(pp, Pagina, 96, 96)
        G.DrawString(BasCostanti.FormattaADestra(Dato(70), 11, 2), aFont, brush, point)

        ' As with Dato(61), Prova stores "True" here, and Dato(71) and Dato(73) get no default
        ' when empty.
        If Prova = True Then Dato(71) = True


        pp = New PointF(222, Riga)
        point = BasCostanti.ConvertCoordinates(pp, Pagina, 96, 96)
        G.DrawString(BasCostanti.DaBooleanAX(Dato(71)), aFont, brush, point)

        Colonna = 243
        For ind As Integer = 1 To 12
            pp = New PointF(Colonna, Riga)
            point = BasCostanti.ConvertCoordinates(pp, Pagina, 96, 96)
            G.DrawString(DatoG7(ind), aFont, brush, point)
            Colonna = Colonna + 14
        Next

        If Prova = True Then Dato(73) = True

        pp = New PointF(422, Riga)
        point = BasCostanti.ConvertCoordinates(pp, Pagina, 96, 96)
        G.DrawString(BasCostanti.DaBooleanAX(Dato(73)), aFont, brush, point)

        pp = New PointF(528, Riga)
        point = BasCostanti.ConvertCoordinates(pp, Pagina, 96, 96)
        G.DrawString(Dato(74), aFont, brush, point)

        ' Dato(75) is the highest element read and is drawn unformatted on the bottom row.
        Riga = 724
        pp = New PointF(130, Riga)
        point = BasCostanti.ConvertCoordinates(pp, Pagina, 96, 96)
        G.DrawString(Dato(75), aFont, brush, point)

        ' DrawString calls only accumulate in G, and nothing appears on the page until this call.
        ' It must come before SalvaFile, or the saved document would lack the text.
        G.AddToPageForeground(Pagina)
        ' SalvaFile receives the processor while it is still open; the processor is disposed only
        ' afterwards, in Finally.
        SalvaFile(PdfProcessor)
        Finally
            ' Cleanup runs on success and on any exception, in reverse order of creation. The null
            ' checks cover a failure in LoadDocument or CreateGraphics before G or aFont exist.
            If aFont IsNot Nothing Then aFont.Dispose()
            If G IsNot Nothing Then G.Dispose()
            PdfProcessor.Dispose()
        End Try

    End Sub


End Class
