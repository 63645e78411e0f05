' Fills the PDF template 4.pdf by writing text onto its last page, then passes the processor to
' SalvaFile. CreaFoglio4 first cleans up the two input arrays in place: zeros become blanks and
' boolean-like flags become "X". It then draws values from CF, MODULO, Dato and DatoG at fixed
' coordinates. Each coordinate goes through ConvertCoordinates with 96 and 96, numeric cells
' through FormattaADestra, flag cells through DaBooleanAX, and dates are split into day, month and
' year cells. When Prova is set, some entries are replaced with fixed values before drawing. The
' drawing is committed with AddToPageForeground, and only after that is the file saved.
Option Strict Off
Option Explicit On

Imports System.Data.OleDb
Imports System.Security.Cryptography
Imports ZallaFenGestioneErrore.clsGestioneErrore
Imports ADODB

Imports DevExpress.XtraEditors
Imports DevExpress.Utils

Imports DevExpress.Pdf
Imports System.Drawing
Imports System.Windows.Forms

Partial Public Class clsStampaModelloSintetico

    ''' <summary>
    ''' Dato and DatoG are passed ByVal, but they are array references, so every blanking, "X"
    ''' conversion and Prova override below changes the caller's arrays. Dato must allow index 790
    ''' and DatoG index 73, or indexing throws before anything is saved. PROGRESSIVO is not read in
    ''' this method.
    ''' </summary>
    Public Sub CreaFoglio4(ByVal Dato() As String, ByVal PROGRESSIVO As String, ByVal MODULO As String, ByVal CF As String, ByVal DatoG() As String)
        ' COMUNE and PROG hold single characters cut from MODULO. They start empty, so if MODULO
        ' has any other length they stay blank and are not drawn.
        Dim COMUNE As String = ""
        Dim PROG As String = ""
        ' RIGA holds the vertical coordinate shared by every cell drawn until its next assignment.
        ' Short is wide enough for the largest value used, 807.
        Dim RIGA As Short

        ' The three nested Using blocks keep the processor, the graphics and the font alive until
        ' SalvaFile has run. The processor is disposed only after the file is written.
        Using pdfProcessor As New PdfDocumentProcessor

        ' The template path is PathModelli plus a fixed file name. If the file is missing or
        ' unreadable, LoadDocument throws and nothing is drawn or saved.
        Call pdfProcessor.LoadDocument(PathModelli & "\4.pdf")

        ' PdfGraphics only collects drawing commands. Nothing reaches the page until
        ' AddToPageForeground is called near the end.
        Using graph As PdfGraphics = pdfProcessor.CreateGraphics()

        Dim pages As IList(Of PdfPage) = pdfProcessor.Document.Pages

        ' All text goes onto the last page of the template, which is also the only page if the
        ' template has one. A template with zero pages would give index -1 and throw.
        Dim page As PdfPage = pages(pages.Count - 1)

        ' Brushes.Black is a shared system brush, so it is cast rather than created and is not
        ' disposed here.
        Dim myBrush As SolidBrush = CType(Brushes.Black, SolidBrush)
        ' One fixed-pitch 8-point font is used for every string, so character widths are uniform
        ' across all cells.
        Using f As New Font("Lucida Console", 8, FontStyle.Regular)
        Dim p As New PointF
        Dim r As New PointF

        ' Each draw follows the same pattern: set a layout point, convert it for this page with
        ' ConvertCoordinates at 96 and 96, then draw the string at the converted point.
        p = New PointF(128, 27)
        r = ConvertCoordinates(p, page, 96, 96)
        graph.DrawString(CF, f, myBrush, r)

        ' MODULO fills two adjacent cells. With two characters, for example "37", "3" is drawn at
        ' x 544 and "7" at x 560. With one character, for example "5", only x 560 is used, so the
        ' single digit sits in the right-hand cell. Any other length prints nothing.
        If Len(MODULO) = 2 Then
            COMUNE = Mid(MODULO, 1, 1)
            PROG = Mid(MODULO, 2, 1)
            p = New PointF(544, 27)
            r = ConvertCoordinates(p, page, 96, 96)
            graph.DrawString(COMUNE, f, myBrush, r)
            p = New PointF(560, 27)
            r = ConvertCoordinates(p, page, 96, 96)
            graph.DrawString(PROG, f, myBrush, r)

        ElseIf Len(MODULO) = 1 Then
            ' In the one-character branch the value is kept in COMUNE, but it is drawn at the same
            ' x position as PROG in the two-character branch.
            COMUNE = Mid(MODULO, 1, 1)
            p = New PointF(560, 27)
            r = ConvertCoordinates(p, page, 96, 96)
            graph.DrawString(COMUNE, f, myBrush, r)
        End If

        ' DatoG(67) is blanked here and is also one of the flag indexes in the loop below. An
        ' empty string is skipped by that loop, so this cell stays blank.
        If DatoG(67) = "0" Then DatoG(67) = ""

        ' A value of exactly "0" in these cells is printed as nothing rather than as a zero. Only
        ' the exact string "0" matches; values such as "0,00" are left unchanged.
        If Dato(701) = "0" Then Dato(701) = ""
        If Dato(702) = "0" Then Dato(702) = ""
        If Dato(703) = "0" Then Dato(703) = ""

        ' Dato(790) is blanked before the Prova override on the next line. This order matters: in
        ' Prova mode the cell still ends up as "1" even when the input was "0".
        If Dato(787) = "0" Then Dato(787) = ""
        If Dato(790) = "0" Then Dato(790) = ""

        If Prova Then Dato(790) = "1"

        ' In Prova mode the four date cells receive a fixed date, so the date-splitting branches
        ' further down always have something to draw.
        If Prova Then Dato(722) = "01/01/2026"
        If Prova Then Dato(723) = "01/01/2026"
        If Prova Then Dato(788) = "01/01/2026"
        If Prova Then Dato(789) = "01/01/2026"

        ' This single pass normalises DatoG(1) to DatoG(73) before any of them are drawn. The
        ' Select chooses between flag handling and zero blanking by index.
        For i = 1 To 73 Step 1
            Select Case i
                ' The listed indexes are treated as flags: a non-empty value that is not already
                ' "X" is converted with CBool. True becomes "X" and False becomes "". For example,
                ' "1" or "True" becomes "X", while "0" or "False" becomes "". Text that CBool
                ' cannot convert throws InvalidCastException.
                Case 1, 4, 5, 9, 11, 12, 13, 14, 18, 20, 21, 22, 23, 27, 29, 30, 31, 32, 36, 38, 39, 40, 41, 45, 47, 48, 49, 50, 54, 56, 57, 58, 59, 63, 65, 66, 67, 68, 72
                    ' Under Option Strict Off the string "0" is converted to a number for this
                    ' comparison, so the test means the length is greater than zero. Empty entries
                    ' are therefore left as they are.
                    If Len(DatoG(i)) > "0" Then
                        If DatoG(i) <> "X" Then
                            ' Values that are already "X" skip CBool. This keeps the loop safe to
                            ' run on an array that was normalised before, because CBool("X") would
                            ' throw.
                            If CBool(DatoG(i)) Then
                                DatoG(i) = "X"
                            Else
                                DatoG(i) = ""
                            End If
                        End If
                    End If
                ' Every non-flag index follows the same rule as the Dato cells above: an exact "0"
                ' becomes blank and anything else is printed unchanged.
                Case Else
                    If DatoG(i) = "0" Then
                        DatoG(i) = ""
                    End If
            End Select
        Next

        ' The first block draws two rows of six columns. Values 571 and 591 are printed raw; the
        ' others are right-formatted with FormattaADestra using arguments 10 and 2.
        RIGA = 77
        p = New PointF(130, RIGA)
        r = ConvertCoordinates(p, page, 96, 96)
        ' This first column is drawn as plain text, unlike the formatted amounts to its right.
        graph.DrawString(Dato(571), f, myBrush, r)

        p = New PointF(177, RIGA)
        r = ConvertCoordinates(p, page, 96, 96)
        graph.DrawString(FormattaADestra(Dato(572), 10, 2), f, myBrush, r)

        p = New PointF(257, RIGA)
        r = ConvertCoordinates(p, page, 96, 96)
        graph.DrawString(FormattaADestra(Dato(573), 10, 2), f, myBrush, r)

        p = New PointF(333, RIGA)
        r = ConvertCoordinates(p, page, 96, 96)
        graph.DrawString(FormattaADestra(Dato(574), 10, 2), f, myBrush, r)

        p = New PointF(412, RIGA)
        r = ConvertCoordinates(p, page, 96, 96)
        graph.DrawString(FormattaADestra(Dato(575), 10, 2), f, myBrush, r)

        p = New PointF(491, RIGA)
        r = ConvertCoordinates(p, page, 96, 96)
        graph.DrawString(FormattaADestra(Dato(576), 10, 2), f, myBrush, r)

        ' The second row of this block also starts with a formatted value, and its first two x
        ' positions differ from the row above.
        RIGA = 112

        p = New PointF(125, RIGA)
        r = ConvertCoordinates(p, page, 96, 96)
        graph.DrawString(FormattaADestra(Dato(577), 10, 2), f, myBrush, r)

        p = New PointF(204, RIGA)
        r = ConvertCoordinates(p, page, 96, 96)
        graph.DrawString(FormattaADestra(Dato(578), 10, 2), f, myBrush, r)

        p = New PointF(257, RIGA)
        r = ConvertCoordinates(p, page, 96, 96)
        graph.DrawString(FormattaADestra(Dato(579), 10, 2), f, myBrush, r)

        p = New PointF(333, RIGA)
        r = ConvertCoordinates(p, page, 96, 96)
        graph.DrawString(FormattaADestra(Dato(580), 10, 2), f, myBrush, r)

        p = New PointF(412, RIGA)
        r = ConvertCoordinates(p, page, 96, 96)
        graph.DrawString(FormattaADestra(Dato(581), 10, 2), f, myBrush, r)

        p = New PointF(491, RIGA)
        r = ConvertCoordinates(p, page, 96, 96)
        graph.DrawString(FormattaADestra(Dato(582), 10, 2), f, myBrush, r)

        ' Same column layout as row 77, using Dato(591) to Dato(596).
        RIGA = 148
        p = New PointF(130, RIGA)
        r = ConvertCoordinates(p, page, 96, 96)
        graph.DrawString(Dato(591), f, myBrush, r)

        p = New PointF(177, RIGA)
        r = ConvertCoordinates(p, page, 96, 96)
        graph.DrawString(FormattaADestra(Dato(592), 10, 2), f, myBrush, r)

        p = New PointF(257, RIGA)
        r = ConvertCoordinates(p, page, 96, 96)
        graph.DrawString(FormattaADestra(Dato(593), 10, 2), f, myBrush, r)

        p = New PointF(333, RIGA)
        r = ConvertCoordinates(p, page, 96, 96)
        graph.DrawString(FormattaADestra(Dato(594), 10, 2), f, myBrush, r)

        p = New PointF(412, RIGA)
        r = ConvertCoordinates(p, page, 96, 96)
        graph.DrawString(FormattaADestra(Dato(595), 10, 2), f, myBrush, r)

        p = New PointF(491, RIGA)
        r = ConvertCoordinates(p, page, 96, 96)
        graph.DrawString(FormattaADestra(Dato(596), 10, 2), f, myBrush, r)

        ' Dato(597) to Dato(602) are all formatted. The third x position here is 279, not the 257
        ' used on the earlier rows.
        RIGA = 183
        p = New PointF(130, RIGA)
        r = ConvertCoordinates(p, page, 96, 96)
        graph.DrawString(FormattaADestra(Dato(597), 10, 2), f, myBrush, r)

        p = New PointF(204, RIGA)
        r = ConvertCoordinates(p, page, 96, 96)
        graph.DrawString(FormattaADestra(Dato(598), 10, 2), f, myBrush, r)

        p = New PointF(279, RIGA)
        r = ConvertCoordinates(p, page, 96, 96)
        graph.DrawString(FormattaADestra(Dato(599), 10, 2), f, myBrush, r)

        p = New PointF(333, RIGA)
        r = ConvertCoordinates(p, page, 96, 96)
        graph.DrawString(FormattaADestra(Dato(600), 10, 2), f, myBrush, r)

        p = New PointF(412, RIGA)
        r = ConvertCoordinates(p, page, 96, 96)
        graph.DrawString(FormattaADestra(Dato(601), 10, 2), f, myBrush, r)

        p = New PointF(491, RIGA)
        r = ConvertCoordinates(p, page, 96, 96)
        graph.DrawString(FormattaADestra(Dato(602), 10, 2), f, myBrush, r)


        ' This row takes two pairs from separate index ranges, 611 and 612 then 631 and 632,
        ' spread over four columns.
        RIGA = 232
        p = New PointF(130, RIGA)
        r = ConvertCoordinates(p, page, 96, 96)
        graph.DrawString(FormattaADestra(Dato(611), 10, 2), f, myBrush, r)

        p = New PointF(225, RIGA)
        r = ConvertCoordinates(p, page, 96, 96)
        graph.DrawString(FormattaADestra(Dato(612), 10, 2), f, myBrush, r)

        p = New PointF(341, RIGA)
        r = ConvertCoordinates(p, page, 96, 96)
        graph.DrawString(FormattaADestra(Dato(631), 10, 2), f, myBrush, r)

        p = New PointF(463, RIGA)
        r = ConvertCoordinates(p, page, 96, 96)
        graph.DrawString(FormattaADestra(Dato(632), 10, 2), f, myBrush, r)

        ' From here the FormattaADestra width argument drops to 8 for most cells. Only Dato(673)
        ' and Dato(676) keep 10.
        RIGA = 268
        p = New PointF(130, RIGA)
        r = ConvertCoordinates(p, page, 96, 96)
        graph.DrawString(FormattaADestra(Dato(651), 8, 2), f, myBrush, r)

        p = New PointF(203, RIGA)
        r = ConvertCoordinates(p, page, 96, 96)
        graph.DrawString(FormattaADestra(Dato(652), 8, 2), f, myBrush, r)

        p = New PointF(274, RIGA)
        r = ConvertCoordinates(p, page, 96, 96)
        graph.DrawString(FormattaADestra(Dato(653), 8, 2), f, myBrush, r)

        p = New PointF(347, RIGA)
        r = ConvertCoordinates(p, page, 96, 96)
        graph.DrawString(FormattaADestra(Dato(654), 8, 2), f, myBrush, r)

        p = New PointF(417, RIGA)
        r = ConvertCoordinates(p, page, 96, 96)
        graph.DrawString(FormattaADestra(Dato(655), 8, 2), f, myBrush, r)

        ' Rows 316, 340 and 365 share the x positions 130, 238 and 341, so they line up as one
        ' small grid.
        RIGA = 316
        p = New PointF(130, RIGA)
        r = ConvertCoordinates(p, page, 96, 96)
        graph.DrawString(FormattaADestra(Dato(656), 8, 2), f, myBrush, r)
        p = New PointF(238, RIGA)
        r = ConvertCoordinates(p, page, 96, 96)
        graph.DrawString(FormattaADestra(Dato(657), 8, 2), f, myBrush, r)

        RIGA = 340
        p = New PointF(130, RIGA)
        r = ConvertCoordinates(p, page, 96, 96)
        graph.DrawString(FormattaADestra(Dato(671), 8, 2), f, myBrush, r)
        p = New PointF(238, RIGA)
        r = ConvertCoordinates(p, page, 96, 96)
        graph.DrawString(FormattaADestra(Dato(672), 8, 2), f, myBrush, r)
        p = New PointF(341, RIGA)
        r = ConvertCoordinates(p, page, 96, 96)
        ' This third column uses width 10, while the first two cells on this row use 8.
        graph.DrawString(FormattaADestra(Dato(673), 10, 2), f, myBrush, r)

        RIGA = 365
        p = New PointF(130, RIGA)
        r = ConvertCoordinates(p, page, 96, 96)
        graph.DrawString(FormattaADestra(Dato(674), 8, 2), f, myBrush, r)
        p = New PointF(238, RIGA)
        r = ConvertCoordinates(p, page, 96, 96)
        graph.DrawString(FormattaADestra(Dato(675), 8, 2), f, myBrush, r)
        p = New PointF(341, RIGA)
        r = ConvertCoordinates(p, page, 96, 96)
        graph.DrawString(FormattaADestra(Dato(676), 10, 2), f, myBrush, r)

        ' This block draws the normalised DatoG values row by row in index order. Row 401 has 3
        ' cells (1 to 3), row 413 has 7 cells (4 to 10), and the seven rows from 425 to 497 have 9
        ' cells each (11 to 73). Each row is about 12 units below the previous one.
        RIGA = 401

        p = New PointF(139, RIGA)
        r = ConvertCoordinates(p, page, 96, 96)
        ' Flag indexes now hold "X" or "", so these cells show a mark or stay empty. Other indexes
        ' print their text as it stands.
        graph.DrawString(DatoG(1), f, myBrush, r)

        p = New PointF(260, RIGA)
        r = ConvertCoordinates(p, page, 96, 96)
        graph.DrawString(DatoG(2), f, myBrush, r)

        p = New PointF(432, RIGA)
        r = ConvertCoordinates(p, page, 96, 96)
        graph.DrawString(DatoG(3), f, myBrush, r)

        ' Row 413 adds x 204 between 139 and 260 and uses the four right-hand columns 432, 473,
        ' 509 and 545. These match the positions on the nine-cell rows below.
        RIGA = 413

        p = New PointF(139, RIGA)
        r = ConvertCoordinates(p, page, 96, 96)
        graph.DrawString(DatoG(4), f, myBrush, r)

        p = New PointF(204, RIGA)
        r = ConvertCoordinates(p, page, 96, 96)
        graph.DrawString(DatoG(5), f, myBrush, r)

        p = New PointF(260, RIGA)
        r = ConvertCoordinates(p, page, 96, 96)
        graph.DrawString(DatoG(6), f, myBrush, r)

        p = New PointF(432, RIGA)
        r = ConvertCoordinates(p, page, 96, 96)
        graph.DrawString(DatoG(7), f, myBrush, r)

        p = New PointF(473, RIGA)
        r = ConvertCoordinates(p, page, 96, 96)
        graph.DrawString(DatoG(8), f, myBrush, r)

        p = New PointF(509, RIGA)
        r = ConvertCoordinates(p, page, 96, 96)
        graph.DrawString(DatoG(9), f, myBrush, r)

        p = New PointF(545, RIGA)
        r = ConvertCoordinates(p, page, 96, 96)
        graph.DrawString(DatoG(10), f, myBrush, r)


        ' From this row onward each line uses all nine x positions: 139, 175, 206, 236, 260, 432,
        ' 473, 509 and 545.
        RIGA = 425

        p = New PointF(139, RIGA)
        r = ConvertCoordinates(p, page, 96, 96)
        graph.DrawString(DatoG(11), f, myBrush, r)

        p = New PointF(175, RIGA)
        r = ConvertCoordinates(p, page, 96, 96)
        graph.DrawString(DatoG(12), f, myBrush, r)

        p = New PointF(206, RIGA)
        r = ConvertCoordinates(p, page, 96, 96)
        graph.DrawString(DatoG(13), f, myBrush, r)

        p = New PointF(236, RIGA)
        r = ConvertCoordinates(p, page, 96, 96)
        graph.DrawString(DatoG(14), f, myBrush, r)

        p = New PointF(260, RIGA)
        r = ConvertCoordinates(p, page, 96, 96)
        graph.DrawString(DatoG(15), f, myBrush, r)

        p = New PointF(432, RIGA)
        r = ConvertCoordinates(p, page, 96, 96)
        graph.DrawString(DatoG(16), f, myBrush, r)

        p = New PointF(473, RIGA)
        r = ConvertCoordinates(p, page, 96, 96)
        graph.DrawString(DatoG(17), f, myBrush, r)

        p = New PointF(509, RIGA)
        r = ConvertCoordinates(p, page, 96, 96)
        graph.DrawString(DatoG(18), f, myBrush, r)

        p = New PointF(545, RIGA)
        r = ConvertCoordinates(p, page, 96, 96)
        graph.DrawString(DatoG(19), f, myBrush, r)

        RIGA = 438

        p = New PointF(139, RIGA)
        r = ConvertCoordinates(p, page, 96, 96)
        graph.DrawString(DatoG(20), f, myBrush, r)

        p = New PointF(175, RIGA)
        r = ConvertCoordinates(p, page, 96, 96)
        graph.DrawString(DatoG(21), f, myBrush, r)

        p = New PointF(206, RIGA)
        r = ConvertCoordinates(p, page, 96, 96)
        graph.DrawString(DatoG(22), f, myBrush, r)

        p = New PointF(236, RIGA)
        r = ConvertCoordinates(p, page, 96, 96)
        graph.DrawString(DatoG(23), f, myBrush, r)

        p = New PointF(260, RIGA)
        r = ConvertCoordinates(p, page, 96, 96)
        graph.DrawString(DatoG(24), f, myBrush, r)

        p = New PointF(432, RIGA)
        r = ConvertCoordinates(p, page, 96, 96)
        graph.DrawString(DatoG(25), f, myBrush, r)

        p = New PointF(473, RIGA)
        r = ConvertCoordinates(p, page, 96, 96)
        graph.DrawString(DatoG(26), f, myBrush, r)

        p = New PointF(509, RIGA)
        r = ConvertCoordinates(p, page, 96, 96)
        graph.DrawString(DatoG(27), f, myBrush, r)

        p = New PointF(545, RIGA)
        r = ConvertCoordinates(p, page, 96, 96)
        graph.DrawString(DatoG(28), f, myBrush, r)

        RIGA = 450

        p = New PointF(139, RIGA)
        r = ConvertCoordinates(p, page, 96, 96)
        graph.DrawString(DatoG(29), f, myBrush, r)

        p = New PointF(175, RIGA)
        r = ConvertCoordinates(p, page, 96, 96)
        graph.DrawString(DatoG(30), f, myBrush, r)

        p = New PointF(206, RIGA)
        r = ConvertCoordinates(p, page, 96, 96)
        graph.DrawString(DatoG(31), f, myBrush, r)

        p = New PointF(236, RIGA)
        r = ConvertCoordinates(p, page, 96, 96)
        graph.DrawString(DatoG(32), f, myBrush, r)

        p = New PointF(260, RIGA)
        r = ConvertCoordinates(p, page, 96, 96)
        graph.DrawString(DatoG(33), f, myBrush, r)

        p = New PointF(432, RIGA)
        r = ConvertCoordinates(p, page, 96, 96)
        graph.DrawString(DatoG(34), f, myBrush, r)

        p = New PointF(473, RIGA)
        r = ConvertCoordinates(p, page, 96, 96)
        graph.DrawString(DatoG(35), f, myBrush, r)

        p = New PointF(509, RIGA)
        r = ConvertCoordinates(p, page, 96, 96)
        graph.DrawString(DatoG(36), f, myBrush, r)

        p = New PointF(545, RIGA)
        r = ConvertCoordinates(p, page, 96, 96)
        graph.DrawString(DatoG(37), f, myBrush, r)

        RIGA = 461

        p = New PointF(139, RIGA)
        r = ConvertCoordinates(p, page, 96, 96)
        graph.DrawString(DatoG(38), f, myBrush, r)

        p = New PointF(175, RIGA)
        r = ConvertCoordinates(p, page, 96, 96)
        graph.DrawString(DatoG(39), f, myBrush, r)

        p = New PointF(206, RIGA)
        r = ConvertCoordinates(p, page, 96, 96)
        graph.DrawString(DatoG(40), f, myBrush, r)

        p = New PointF(236, RIGA)
        r = ConvertCoordinates(p, page, 96, 96)
        graph.DrawString(DatoG(41), f, myBrush, r)

        p = New PointF(260, RIGA)
        r = ConvertCoordinates(p, page, 96, 96)
        graph.DrawString(DatoG(42), f, myBrush, r)

        p = New PointF(432, RIGA)
        r = ConvertCoordinates(p, page, 96, 96)
        graph.DrawString(DatoG(43), f, myBrush, r)

        p = New PointF(473, RIGA)
        r = ConvertCoordinates(p, page, 96, 96)
        graph.DrawString(DatoG(44), f, myBrush, r)

        p = New PointF(509, RIGA)
        r = ConvertCoordinates(p, page, 96, 96)
        graph.DrawString(DatoG(45), f, myBrush, r)

        p = New PointF(545, RIGA)
        r = ConvertCoordinates(p, page, 96, 96)
        graph.DrawString(DatoG(46), f, myBrush, r)

        RIGA = 473

        p = New PointF(139, RIGA)
        r = ConvertCoordinates(p, page, 96, 96)
        graph.DrawString(DatoG(47), f, myBrush, r)

        p = New PointF(175, RIGA)
        r = ConvertCoordinates(p, page, 96, 96)
        graph.DrawString(DatoG(48), f, myBrush, r)

        p = New PointF(206, RIGA)
        r = ConvertCoordinates(p, page, 96, 96)
        graph.DrawString(DatoG(49), f, myBrush, r)

        p = New PointF(236, RIGA)
        r = ConvertCoordinates(p, page, 96, 96)
        graph.DrawString(DatoG(50), f, myBrush, r)

        p = New PointF(260, RIGA)
        r = ConvertCoordinates(p, page, 96, 96)
        graph.DrawString(DatoG(51), f, myBrush, r)

        p = New PointF(432, RIGA)
        r = ConvertCoordinates(p, page, 96, 96)
        graph.DrawString(DatoG(52), f, myBrush, r)

        p = New PointF(473, RIGA)
        r = ConvertCoordinates(p, page, 96, 96)
        graph.DrawString(DatoG(53), f, myBrush, r)

        p = New PointF(509, RIGA)
        r = ConvertCoordinates(p, page, 96, 96)
        graph.DrawString(DatoG(54), f, myBrush, r)

        p = New PointF(545, RIGA)
        r = ConvertCoordinates(p, page, 96, 96)
        graph.DrawString(DatoG(55), f, myBrush, r)

        RIGA = 485

        p = New PointF(139, RIGA)
        r = ConvertCoordinates(p, page, 96, 96)
        graph.DrawString(DatoG(56), f, myBrush, r)

        p = New PointF(175, RIGA)
        r = ConvertCoordinates(p, page, 96, 96)
        graph.DrawString(DatoG(57), f, myBrush, r)

        p = New PointF(206, RIGA)
        r = ConvertCoordinates(p, page, 96, 96)
        graph.DrawString(DatoG(58), f, myBrush, r)

        p = New PointF(236, RIGA)
        r = ConvertCoordinates(p, page, 96, 96)
        graph.DrawString(DatoG(59), f, myBrush, r)

        p = New PointF(260, RIGA)
        r = ConvertCoordinates(p, page, 96, 96)
        graph.DrawString(DatoG(60), f, myBrush, r)

        p = New PointF(432, RIGA)
        r = ConvertCoordinates(p, page, 96, 96)
        graph.DrawString(DatoG(61), f, myBrush, r)

        p = New PointF(473, RIGA)
        r = ConvertCoordinates(p, page, 96, 96)
        graph.DrawString(DatoG(62), f, myBrush, r)

        p = New PointF(509, RIGA)
        r = ConvertCoordinates(p, page, 96, 96)
        graph.DrawString(DatoG(63), f, myBrush, r)

        p = New PointF(545, RIGA)
        r = ConvertCoordinates(p, page, 96, 96)
        graph.DrawString(DatoG(64), f, myBrush, r)

        ' This is the last DatoG row and ends exactly at index 73, the upper bound of the
        ' normalisation loop.
        RIGA = 497

        p = New PointF(139, RIGA)
        r = ConvertCoordinates(p, page, 96, 96)
        graph.DrawString(DatoG(65), f, myBrush, r)

        p = New PointF(175, RIGA)
        r = ConvertCoordinates(p, page, 96, 96)
        graph.DrawString(DatoG(66), f, myBrush, r)

        p = New PointF(206, RIGA)
        r = ConvertCoordinates(p, page, 96, 96)
        graph.DrawString(DatoG(67), f, myBrush, r)

        p = New PointF(236, RIGA)
        r = ConvertCoordinates(p, page, 96, 96)
        graph.DrawString(DatoG(68), f, myBrush, r)

        p = New PointF(260, RIGA)
        r = ConvertCoordinates(p, page, 96, 96)
        graph.DrawString(DatoG(69), f, myBrush, r)

        p = New PointF(432, RIGA)
        r = ConvertCoordinates(p, page, 96, 96)
        graph.DrawString(DatoG(70), f, myBrush, r)

        p = New PointF(473, RIGA)
        r = ConvertCoordinates(p, page, 96, 96)
        graph.DrawString(DatoG(71), f, myBrush, r)

        p = New PointF(509, RIGA)
        r = ConvertCoordinates(p, page, 96, 96)
        graph.DrawString(DatoG(72), f, myBrush, r)

        p = New PointF(545, RIGA)
        r = ConvertCoordinates(p, page, 96, 96)
        graph.DrawString(DatoG(73), f, myBrush, r)

        ' Dato(701) to Dato(703) were blanked from "0" at the start, so a zero in these cells
        ' prints as nothing. Dato(704) is right-formatted with width argument 11.
        RIGA = 521
        p = New PointF(135, RIGA)
        r = ConvertCoordinates(p, page, 96, 96)
        graph.DrawString(Dato(701), f, myBrush, r)

        p = New PointF(228, RIGA)
        r = ConvertCoordinates(p, page, 96, 96)
        graph.DrawString(Dato(702), f, myBrush, r)

        p = New PointF(300, RIGA)
        r = ConvertCoordinates(p, page, 96, 96)
        graph.DrawString(Dato(703), f, myBrush, r)

        p = New PointF(358, RIGA)
        r = ConvertCoordinates(p, page, 96, 96)
        graph.DrawString(FormattaADestra(Dato(704), 11, 2), f, myBrush, r)


        ' Dato(705) is printed raw, while the flag at x 358 is converted with DaBooleanAX.
        RIGA = 545
        p = New PointF(135, RIGA)
        r = ConvertCoordinates(p, page, 96, 96)
        graph.DrawString(Dato(705), f, myBrush, r)

        ' Dato is a string array, so under Option Strict Off this stores the text "True".
        ' DaBooleanAX receives that text on the next draw.
        If Prova Then Dato(706) = True
        p = New PointF(358, RIGA)
        r = ConvertCoordinates(p, page, 96, 96)
        graph.DrawString(DaBooleanAX(Dato(706)), f, myBrush, r)


        ' This row mixes raw cells (718 and 721), formatted amounts (719 and 720) and two dates
        ' split into day, month and year cells.
        RIGA = 580
        p = New PointF(126, RIGA)
        r = ConvertCoordinates(p, page, 96, 96)
        graph.DrawString(Dato(718), f, myBrush, r)

        p = New PointF(170, RIGA)
        r = ConvertCoordinates(p, page, 96, 96)
        graph.DrawString(FormattaADestra(Dato(719), 11, 2), f, myBrush, r)

        p = New PointF(247, RIGA)
        r = ConvertCoordinates(p, page, 96, 96)
        graph.DrawString(FormattaADestra(Dato(720), 11, 2), f, myBrush, r)

        p = New PointF(335, RIGA)
        r = ConvertCoordinates(p, page, 96, 96)
        graph.DrawString(Dato(721), f, myBrush, r)

        ' A date is drawn only if the text is non-empty and IsDate accepts it. Text that cannot be
        ' read as a date prints nothing instead of throwing in CDate. Both functions follow the
        ' current culture's date format.
        If Len(Dato(722)) > 0 Then
            If IsDate(Dato(722)) Then
                p = New PointF(381, RIGA)
                r = ConvertCoordinates(p, page, 96, 96)
                ' The "00" format pads day and month to two digits, so day 3 prints as "03". The
                ' same format leaves a four-digit year unchanged.
                graph.DrawString(Format(CDate(Dato(722)).Day, "00"), f, myBrush, r)

                p = New PointF(410, RIGA)
                r = ConvertCoordinates(p, page, 96, 96)
                graph.DrawString(Format(CDate(Dato(722)).Month, "00"), f, myBrush, r)

                p = New PointF(432, RIGA)
                r = ConvertCoordinates(p, page, 96, 96)
                ' The year is drawn through the same two-digit format, so a full year prints with
                ' all its digits in the narrow third cell.
                graph.DrawString(Format(CDate(Dato(722)).Year, "00"), f, myBrush, r)
            End If
        End If

        ' The second date on row 580 uses the same checks and split as Dato(722), at x positions
        ' 484, 511 and 533.
        If Len(Dato(723)) > 0 Then
            If IsDate(Dato(723)) Then
                p = New PointF(484, RIGA)
                r = ConvertCoordinates(p, page, 96, 96)
                graph.DrawString(Format(CDate(Dato(723)).Day, "00"), f, myBrush, r)

                p = New PointF(511, RIGA)
                r = ConvertCoordinates(p, page, 96, 96)
                graph.DrawString(Format(CDate(Dato(723)).Month, "00"), f, myBrush, r)

                p = New PointF(533, RIGA)
                r = ConvertCoordinates(p, page, 96, 96)
                graph.DrawString(Format(CDate(Dato(723)).Year, "00"), f, myBrush, r)
            End If
        End If

        ' Dato(724) is printed raw; Dato(725) and Dato(726) use FormattaADestra with width
        ' argument 11.
        RIGA = 605
        p = New PointF(126, RIGA)
        r = ConvertCoordinates(p, page, 96, 96)
        graph.DrawString(Dato(724), f, myBrush, r)

        p = New PointF(184, RIGA)
        r = ConvertCoordinates(p, page, 96, 96)
        graph.DrawString(FormattaADestra(Dato(725), 11, 2), f, myBrush, r)

        p = New PointF(270, RIGA)
        r = ConvertCoordinates(p, page, 96, 96)
        graph.DrawString(FormattaADestra(Dato(726), 11, 2), f, myBrush, r)

        ' The next four rows use width argument 16 and the shared x positions 135, 244, 353 and,
        ' on row 641 only, 460.
        RIGA = 641
        p = New PointF(135, RIGA)
        r = ConvertCoordinates(p, page, 96, 96)
        graph.DrawString(FormattaADestra(Dato(761), 16, 2), f, myBrush, r)

        p = New PointF(244, RIGA)
        r = ConvertCoordinates(p, page, 96, 96)
        graph.DrawString(FormattaADestra(Dato(762), 16, 2), f, myBrush, r)

        p = New PointF(353, RIGA)
        r = ConvertCoordinates(p, page, 96, 96)
        graph.DrawString(FormattaADestra(Dato(763), 16, 2), f, myBrush, r)

        p = New PointF(460, RIGA)
        r = ConvertCoordinates(p, page, 96, 96)
        graph.DrawString(FormattaADestra(Dato(764), 16, 2), f, myBrush, r)

        RIGA = 664
        p = New PointF(135, RIGA)
        r = ConvertCoordinates(p, page, 96, 96)
        graph.DrawString(FormattaADestra(Dato(765), 16, 2), f, myBrush, r)

        p = New PointF(244, RIGA)
        r = ConvertCoordinates(p, page, 96, 96)
        graph.DrawString(FormattaADestra(Dato(766), 16, 2), f, myBrush, r)

        p = New PointF(353, RIGA)
        r = ConvertCoordinates(p, page, 96, 96)
        graph.DrawString(FormattaADestra(Dato(767), 16, 2), f, myBrush, r)


        ' Rows 700 and 724 repeat the three-column layout of row 664 with Dato(771) to Dato(776).
        RIGA = 700
        p = New PointF(135, RIGA)
        r = ConvertCoordinates(p, page, 96, 96)
        graph.DrawString(FormattaADestra(Dato(771), 16, 2), f, myBrush, r)

        p = New PointF(244, RIGA)
        r = ConvertCoordinates(p, page, 96, 96)
        graph.DrawString(FormattaADestra(Dato(772), 16, 2), f, myBrush, r)

        p = New PointF(353, RIGA)
        r = ConvertCoordinates(p, page, 96, 96)
        graph.DrawString(FormattaADestra(Dato(773), 16, 2), f, myBrush, r)


        RIGA = 724
        p = New PointF(135, RIGA)
        r = ConvertCoordinates(p, page, 96, 96)
        graph.DrawString(FormattaADestra(Dato(774), 16, 2), f, myBrush, r)

        p = New PointF(244, RIGA)
        r = ConvertCoordinates(p, page, 96, 96)
        graph.DrawString(FormattaADestra(Dato(775), 16, 2), f, myBrush, r)

        p = New PointF(353, RIGA)
        r = ConvertCoordinates(p, page, 96, 96)
        graph.DrawString(FormattaADestra(Dato(776), 16, 2), f, myBrush, r)

        ' Six cells with width argument 8. Their x positions do not match the earlier rows.
        RIGA = 772
        p = New PointF(135, RIGA)
        r = ConvertCoordinates(p, page, 96, 96)
        graph.DrawString(FormattaADestra(Dato(781), 8, 2), f, myBrush, r)

        p = New PointF(196, RIGA)
        r = ConvertCoordinates(p, page, 96, 96)
        graph.DrawString(FormattaADestra(Dato(782), 8, 2), f, myBrush, r)

        p = New PointF(262, RIGA)
        r = ConvertCoordinates(p, page, 96, 96)
        graph.DrawString(FormattaADestra(Dato(783), 8, 2), f, myBrush, r)

        p = New PointF(347, RIGA)
        r = ConvertCoordinates(p, page, 96, 96)
        graph.DrawString(FormattaADestra(Dato(784), 8, 2), f, myBrush, r)

        p = New PointF(413, RIGA)
        r = ConvertCoordinates(p, page, 96, 96)
        graph.DrawString(FormattaADestra(Dato(785), 8, 2), f, myBrush, r)

        p = New PointF(477, RIGA)
        r = ConvertCoordinates(p, page, 96, 96)
        graph.DrawString(FormattaADestra(Dato(786), 8, 2), f, myBrush, r)

        ' The last row has a raw value, two split dates and a final flag cell.
        RIGA = 807

        p = New PointF(135, RIGA)
        r = ConvertCoordinates(p, page, 96, 96)
        ' Dato(787) was blanked from "0" earlier, so a zero count prints as empty.
        graph.DrawString(Dato(787), f, myBrush, r)

        ' The split and IsDate check are the same as for Dato(722), but the day, month and year
        ' cells sit closer together (x 173, 197 and 224).
        If Len(Dato(788)) > 0 Then
            If IsDate(Dato(788)) Then
                p = New PointF(173, RIGA)
                r = ConvertCoordinates(p, page, 96, 96)
                graph.DrawString(Format(CDate(Dato(788)).Day, "00"), f, myBrush, r)

                p = New PointF(197, RIGA)
                r = ConvertCoordinates(p, page, 96, 96)
                graph.DrawString(Format(CDate(Dato(788)).Month, "00"), f, myBrush, r)

                p = New PointF(224, RIGA)
                r = ConvertCoordinates(p, page, 96, 96)
                graph.DrawString(Format(CDate(Dato(788)).Year, "00"), f, myBrush, r)
            End If
        End If

        ' The second date on this row uses x 260, 285 and 310, spaced 25 units apart.
        If Len(Dato(789)) > 0 Then
            If IsDate(Dato(789)) Then
                p = New PointF(260, RIGA)
                r = ConvertCoordinates(p, page, 96, 96)
                graph.DrawString(Format(CDate(Dato(789)).Day, "00"), f, myBrush, r)

                p = New PointF(285, RIGA)
                r = ConvertCoordinates(p, page, 96, 96)
                graph.DrawString(Format(CDate(Dato(789)).Month, "00"), f, myBrush, r)

                p = New PointF(310, RIGA)
                r = ConvertCoordinates(p, page, 96, 96)
                graph.DrawString(Format(CDate(Dato(789)).Year, "00"), f, myBrush, r)
            End If
        End If

        p = New PointF(350, RIGA)
        r = ConvertCoordinates(p, page, 96, 96)
        ' Dato(790) reaches this point as blank, as the original non-zero text, or as "1" in Prova
        ' mode. DaBooleanAX turns that value into what is printed.
        graph.DrawString(DaBooleanAX(Dato(790)), f, myBrush, r)

        ' The collected drawing is added on top of the existing page content. This call must come
        ' before SalvaFile; otherwise the saved document would be the unmodified template.
        graph.AddToPageForeground(page)
        ' Saving happens inside the Using blocks because the processor is disposed as soon as they
        ' close.
        Call SalvaFile(pdfProcessor)
        End Using
        End Using
        End Using

    End Sub


End Class
