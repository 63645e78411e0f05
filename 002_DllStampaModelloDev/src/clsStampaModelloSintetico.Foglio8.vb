' Fills the template 8.pdf with the values of one record and saves the result. CreaFoglio8 opens
' the template from PathModelli and draws CF, the MODULO characters and selected elements of Dato
' onto the last page at fixed positions. It then adds the drawing to the page foreground and hands
' the processor to SalvaFile. Every position goes through ConvertCoordinates, with the page and 96
' for both axes, before DrawString, and most amounts go through FormattaADestra first. When Prova
' is set, the check fields Dato(3) and Dato(36) are set to "1" before drawing.
Option Strict Off
Option Explicit On
Imports ADODB
Imports System.Drawing
Imports DevExpress.XtraPrinting
Imports DevExpress.Pdf
Imports Microsoft.VisualBasic
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraPrintingLinks

Partial Public Class clsStampaModelloSintetico
    ''' <summary>
    ''' Dato is read at indices from 1 to 138, so it needs an upper bound of at least 138, or an
    ''' IndexOutOfRangeException is raised partway through drawing. The method also writes into Dato
    ''' (the Prova settings and the Dato(6) blanking), and because an array is a reference type
    ''' those changes are visible to the caller.
    ''' </summary>
    Public Sub CreaFoglio8(ByVal Dato() As String, ByVal PROGRESSIVO As String, ByVal MODULO As String, ByVal CF As String)
        'Stampa modello semplice
        'E' come la stampa normale: modello facsimile

        Using Pdf As New PdfDocumentProcessor
        ' The template path is PathModelli followed by "\8.pdf"; a missing file makes LoadDocument
        ' throw before anything is drawn.
        Pdf.LoadDocument(PathModelli & "\8.pdf")
        Using gr As PdfGraphics = Pdf.CreateGraphics
        Dim Pagine As IList(Of PdfPage) = Pdf.Document.Pages
        ' Drawing targets the last page only; a template with no pages would make this index -1
        ' and throw.
        Dim Pagina As PdfPage = Pagine(Pagine.Count - 1)

        ' Brushes.Black is a shared system brush, so it is kept out of the Using blocks and never
        ' disposed here; Option Strict Off allows the implicit conversion to SolidBrush.
        Dim Nero As SolidBrush = Brushes.Black
        ' Lucida Console is monospaced, so strings with the same number of characters take the
        ' same width in each box.
        Using Courier As New Font("Lucida Console", 8, FontStyle.Regular)

        Dim pf As PointF = Nothing
        Dim pp As PointF = Nothing

        Dim v1 As String = ""
        Dim v2 As String = ""

        ' All positions are given as x, y pairs and converted against Pagina for every field;
        ' fields on one row share y, while x picks the column.
        pf = New PointF(128, 27)
        pp = ConvertCoordinates(pf, Pagina, 96, 96)
        gr.DrawString(CF, Courier, Nero, pp)


        ' MODULO fills two single-character boxes from the right: "12" draws "1" at x 544 and "2"
        ' at x 560, while "7" draws only at x 560. Any other length, including an empty string,
        ' draws nothing.
        If Len(MODULO) = 2 Then
            v1 = Mid(MODULO, 1, 1)
            v2 = Mid(MODULO, 2, 1)
            pf = New PointF(544, 27)
            pp = ConvertCoordinates(pf, Pagina, 96, 96)
            gr.DrawString(v1, Courier, Nero, pp)
            pf = New PointF(560, 27)
            pp = ConvertCoordinates(pf, Pagina, 96, 96)
            gr.DrawString(v2, Courier, Nero, pp)

        ElseIf Len(MODULO) = 1 Then
            v1 = Mid(MODULO, 1, 1)
            pf = New PointF(560, 27)
            pp = ConvertCoordinates(pf, Pagina, 96, 96)
            gr.DrawString(v1, Courier, Nero, pp)
        End If

        ' In test mode both check fields are set to "1", so their marks appear whatever the record
        ' holds.
        If Prova Then Dato(36) = "1"
        If Prova Then Dato(3) = "1"

        'figlio a carico
        Dim y As Short = 107
        pf = New PointF(130, y)
        pp = ConvertCoordinates(pf, Pagina, 96, 96)
        gr.DrawString(Dato(1), Courier, Nero, pp)

        y = 148
        pf = New PointF(168, y)
        pp = ConvertCoordinates(pf, Pagina, 96, 96)
        gr.DrawString(Dato(2), Courier, Nero, pp)

        If Prova Then Dato(3) = "1"
        pf = New PointF(225, y)
        pp = ConvertCoordinates(pf, Pagina, 96, 96)
        ' Dato(3) is drawn through DaBooleanAX rather than as is, unlike the amounts beside it.
        gr.DrawString(DaBooleanAX(Dato(3)), Courier, Nero, pp)

        pf = New PointF(312, y)
        pp = ConvertCoordinates(pf, Pagina, 96, 96)
        ' The amounts on the rows from y 148 to y 324 all use the arguments 18 and 2 and the
        ' columns at x 168, 312 and 466.
        gr.DrawString(FormattaADestra(Dato(4), 18, 2), Courier, Nero, pp)

        pf = New PointF(466, y)
        pp = ConvertCoordinates(pf, Pagina, 96, 96)
        gr.DrawString(FormattaADestra(Dato(5), 18, 2), Courier, Nero, pp)

        y = 178
        ' A "0" in Dato(6) is printed as an empty box instead of the digit, and the array element
        ' itself is overwritten.
        If Dato(6) = "0" Then Dato(6) = ""
        pf = New PointF(131, y)
        pp = ConvertCoordinates(pf, Pagina, 96, 96)
        gr.DrawString(Dato(6), Courier, Nero, pp)

        pf = New PointF(168, y)
        pp = ConvertCoordinates(pf, Pagina, 96, 96)
        gr.DrawString(FormattaADestra(Dato(7), 18, 2), Courier, Nero, pp)

        pf = New PointF(312, y)
        pp = ConvertCoordinates(pf, Pagina, 96, 96)
        gr.DrawString(FormattaADestra(Dato(8), 18, 2), Courier, Nero, pp)

        pf = New PointF(466, y)
        pp = ConvertCoordinates(pf, Pagina, 96, 96)
        gr.DrawString(FormattaADestra(Dato(9), 18, 2), Courier, Nero, pp)


        y = 216

        pf = New PointF(168, y)
        pp = ConvertCoordinates(pf, Pagina, 96, 96)
        gr.DrawString(FormattaADestra(Dato(10), 18, 2), Courier, Nero, pp)

        pf = New PointF(312, y)
        pp = ConvertCoordinates(pf, Pagina, 96, 96)
        gr.DrawString(FormattaADestra(Dato(11), 18, 2), Courier, Nero, pp)

        pf = New PointF(466, y)
        pp = ConvertCoordinates(pf, Pagina, 96, 96)
        gr.DrawString(FormattaADestra(Dato(12), 18, 2), Courier, Nero, pp)

        y = 252

        pf = New PointF(168, y)
        pp = ConvertCoordinates(pf, Pagina, 96, 96)
        gr.DrawString(FormattaADestra(Dato(13), 18, 2), Courier, Nero, pp)

        pf = New PointF(312, y)
        pp = ConvertCoordinates(pf, Pagina, 96, 96)
        gr.DrawString(FormattaADestra(Dato(14), 18, 2), Courier, Nero, pp)

        pf = New PointF(466, y)
        pp = ConvertCoordinates(pf, Pagina, 96, 96)
        gr.DrawString(FormattaADestra(Dato(15), 18, 2), Courier, Nero, pp)

        y = 289

        pf = New PointF(168, y)
        pp = ConvertCoordinates(pf, Pagina, 96, 96)
        gr.DrawString(FormattaADestra(Dato(16), 18, 2), Courier, Nero, pp)

        pf = New PointF(312, y)
        pp = ConvertCoordinates(pf, Pagina, 96, 96)
        gr.DrawString(FormattaADestra(Dato(17), 18, 2), Courier, Nero, pp)

        pf = New PointF(466, y)
        pp = ConvertCoordinates(pf, Pagina, 96, 96)
        gr.DrawString(FormattaADestra(Dato(18), 18, 2), Courier, Nero, pp)

        y = 324

        pf = New PointF(168, y)
        pp = ConvertCoordinates(pf, Pagina, 96, 96)
        gr.DrawString(FormattaADestra(Dato(19), 18, 2), Courier, Nero, pp)

        pf = New PointF(312, y)
        pp = ConvertCoordinates(pf, Pagina, 96, 96)
        gr.DrawString(FormattaADestra(Dato(20), 18, 2), Courier, Nero, pp)

        pf = New PointF(466, y)
        pp = ConvertCoordinates(pf, Pagina, 96, 96)
        gr.DrawString(FormattaADestra(Dato(22), 18, 2), Courier, Nero, pp)


        y = 360

        pf = New PointF(168, y)
        pp = ConvertCoordinates(pf, Pagina, 96, 96)
        ' The rows at y 360 and y 396 print Dato(29) to Dato(33) exactly as passed, without
        ' FormattaADestra.
        gr.DrawString(Dato(29), Courier, Nero, pp)

        pf = New PointF(312, y)
        pp = ConvertCoordinates(pf, Pagina, 96, 96)
        gr.DrawString(Dato(30), Courier, Nero, pp)

        y = 396

        pf = New PointF(160, y)
        pp = ConvertCoordinates(pf, Pagina, 96, 96)
        gr.DrawString(Dato(31), Courier, Nero, pp)

        pf = New PointF(305, y)
        pp = ConvertCoordinates(pf, Pagina, 96, 96)
        gr.DrawString(Dato(32), Courier, Nero, pp)

        pf = New PointF(449, y)
        pp = ConvertCoordinates(pf, Pagina, 96, 96)
        gr.DrawString(Dato(33), Courier, Nero, pp)

        'terzo figlio
        y = 432
        pf = New PointF(168, y)
        pp = ConvertCoordinates(pf, Pagina, 96, 96)
        gr.DrawString(FormattaADestra(Dato(34), 18, 2), Courier, Nero, pp)

        pf = New PointF(312, y)
        pp = ConvertCoordinates(pf, Pagina, 96, 96)
        gr.DrawString(FormattaADestra(Dato(35), 18, 2), Courier, Nero, pp)
        If Prova Then Dato(36) = "1"
        pf = New PointF(464, y)
        pp = ConvertCoordinates(pf, Pagina, 96, 96)
        ' As with Dato(3), the value is drawn through DaBooleanAX; with Prova on it is "1" at this
        ' point.
        gr.DrawString(DaBooleanAX(Dato(36)), Courier, Nero, pp)

        y = 467
        pf = New PointF(168, y)
        pp = ConvertCoordinates(pf, Pagina, 96, 96)
        ' From this row down the columns move to x 168, 262, 370 and 478, and FormattaADestra
        ' receives 13 instead of 18.
        gr.DrawString(FormattaADestra(Dato(37), 13, 2), Courier, Nero, pp)

        pf = New PointF(262, y)
        pp = ConvertCoordinates(pf, Pagina, 96, 96)
        gr.DrawString(FormattaADestra(Dato(38), 13, 2), Courier, Nero, pp)

        pf = New PointF(370, y)
        pp = ConvertCoordinates(pf, Pagina, 96, 96)
        gr.DrawString(FormattaADestra(Dato(39), 13, 2), Courier, Nero, pp)

        pf = New PointF(478, y)
        pp = ConvertCoordinates(pf, Pagina, 96, 96)
        gr.DrawString(FormattaADestra(Dato(40), 13, 2), Courier, Nero, pp)

        y = 517

        pf = New PointF(140, y)
        pp = ConvertCoordinates(pf, Pagina, 96, 96)
        ' Dato(101) and Dato(105), in the first column of these two rows, are drawn unformatted;
        ' the other three columns use FormattaADestra with 13 and 2.
        gr.DrawString(Dato(101), Courier, Nero, pp)

        pf = New PointF(291, y)
        pp = ConvertCoordinates(pf, Pagina, 96, 96)
        gr.DrawString(FormattaADestra(Dato(102), 13, 2), Courier, Nero, pp)

        pf = New PointF(377, y)
        pp = ConvertCoordinates(pf, Pagina, 96, 96)
        gr.DrawString(FormattaADestra(Dato(103), 13, 2), Courier, Nero, pp)

        pf = New PointF(477, y)
        pp = ConvertCoordinates(pf, Pagina, 96, 96)
        gr.DrawString(FormattaADestra(Dato(104), 13, 2), Courier, Nero, pp)

        y = 540

        pf = New PointF(140, y)
        pp = ConvertCoordinates(pf, Pagina, 96, 96)
        gr.DrawString(Dato(105), Courier, Nero, pp)

        pf = New PointF(291, y)
        pp = ConvertCoordinates(pf, Pagina, 96, 96)
        gr.DrawString(FormattaADestra(Dato(106), 13, 2), Courier, Nero, pp)

        pf = New PointF(377, y)
        pp = ConvertCoordinates(pf, Pagina, 96, 96)
        gr.DrawString(FormattaADestra(Dato(107), 13, 2), Courier, Nero, pp)

        pf = New PointF(477, y)
        pp = ConvertCoordinates(pf, Pagina, 96, 96)
        gr.DrawString(FormattaADestra(Dato(108), 13, 2), Courier, Nero, pp)

        y = 591

        pf = New PointF(150, y)
        pp = ConvertCoordinates(pf, Pagina, 96, 96)
        ' The last two rows, at y 591 and y 628, use 11 and 2 for Dato(131) to Dato(138) across x
        ' 150, 249, 391 and 484.
        gr.DrawString(FormattaADestra(Dato(131), 11, 2), Courier, Nero, pp)

        pf = New PointF(249, y)
        pp = ConvertCoordinates(pf, Pagina, 96, 96)
        gr.DrawString(FormattaADestra(Dato(132), 11, 2), Courier, Nero, pp)

        pf = New PointF(391, y)
        pp = ConvertCoordinates(pf, Pagina, 96, 96)
        gr.DrawString(FormattaADestra(Dato(133), 11, 2), Courier, Nero, pp)


        pf = New PointF(484, y)
        pp = ConvertCoordinates(pf, Pagina, 96, 96)
        gr.DrawString(FormattaADestra(Dato(134), 11, 2), Courier, Nero, pp)


        y = 628

        pf = New PointF(150, y)
        pp = ConvertCoordinates(pf, Pagina, 96, 96)
        gr.DrawString(FormattaADestra(Dato(135), 11, 2), Courier, Nero, pp)

        pf = New PointF(249, y)
        pp = ConvertCoordinates(pf, Pagina, 96, 96)
        gr.DrawString(FormattaADestra(Dato(136), 11, 2), Courier, Nero, pp)

        pf = New PointF(391, y)
        pp = ConvertCoordinates(pf, Pagina, 96, 96)
        gr.DrawString(FormattaADestra(Dato(137), 11, 2), Courier, Nero, pp)


        pf = New PointF(484, y)
        pp = ConvertCoordinates(pf, Pagina, 96, 96)
        gr.DrawString(FormattaADestra(Dato(138), 11, 2), Courier, Nero, pp)

        ' Text drawn with gr is placed on the page only by this call, so it must follow the last
        ' DrawString and come before saving, or the saved file would lack the values.
        gr.AddToPageForeground(Pagina)

        ' SalvaFile receives the processor while it is still open; the Using blocks dispose the
        ' font, the graphics and the processor only after it returns.
        Me.SalvaFile(Pdf)

        End Using
        End Using
        End Using

    End Sub

End Class
