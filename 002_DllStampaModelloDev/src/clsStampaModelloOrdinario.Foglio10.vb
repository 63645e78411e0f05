' Fills in one page of the PDF template 10.pdf: it loads the template from PathModelli, draws the
' caller's values as text at fixed positions on the template's last page, and hands the processor
' to SalvaFile. Each position is written as an X/Y pair and passed through ConvertCoordinates with
' 96, 96 before DrawString uses it. Before drawing, some Dato entries are reformatted in place
' with FormattaADestra or have slashes removed. When the shared Prova flag is True, several fields
' print placeholder text instead of the real data.
Imports System.Drawing
Imports DevExpress.Docs
Imports DevExpress.Pdf
Imports System.Drawing.Drawing2D
Imports DevExpress.Pdf.Drawing

Partial Public Class clsStampaModelloOrdinario

#Region " Modello 10 "

    ''' <summary>
    ''' Dato is read at indices 76 to 96, so it must have at least 97 elements. Its array reference
    ''' is passed, so every reformatting and Prova override below also changes the caller's array.
    ''' </summary>
    Public Sub CreaFoglio10(ByVal Dato() As String,
                            ByVal PROGRESSIVO As String,
                            ByVal MODULO As String,
                            ByVal CF As String)

        ' These hold the one or two characters of MODULO, each drawn into its own box.
        Dim Modulo1 As String = ""
        Dim Modulo2 As String = ""

        Dim X As Short
        Dim Y As Integer

        Dim MyProcessor As New PdfDocumentProcessor
        MyProcessor.LoadDocument(PathModelli & "\10.pdf")
        Dim MyGraphics As PdfGraphics = MyProcessor.CreateGraphics()
        Dim MyPages As IList(Of PdfPage) = MyProcessor.Document.Pages
        ' Only the last page of the template is written to, so a single-page template gets
        ' everything on that page.
        Dim MyPage As PdfPage = MyPages(MyPages.Count - 1)
        ' Brushes.Black is a shared system brush, so it is cast rather than created and is not
        ' disposed at the end.
        Dim MyBrush As SolidBrush = DirectCast(System.Drawing.Brushes.Black, SolidBrush)
        ' A monospaced font keeps each character the same width, which lines up right-aligned
        ' amounts from row to row.
        Dim MyFont As New System.Drawing.Font("Lucida Console", 8, FontStyle.Regular)
        Dim Point As New PointF
        Dim ItalianPoint As New PointF

        '------------------------------------------
        '   DICHIARANTE
        '------------------------------------------
        Point = New PointF(128, 27)
        ' The same convert-then-draw pair repeats for every field. Only the X/Y literals and Y
        ' change, so moving a field means editing just its PointF.
        ItalianPoint = ConvertCoordinates(Point, MyPage, 96, 96)
        MyGraphics.DrawString(CF, MyFont, MyBrush, ItalianPoint)
        '   Modulo
        If Len(MODULO) = 2 Then
            Modulo1 = Mid$(MODULO, 1, 1)
            Modulo2 = Mid$(MODULO, 2, 1)
            Point = New PointF(544, 27)
            ItalianPoint = ConvertCoordinates(Point, MyPage, 96, 96)
            MyGraphics.DrawString(Modulo1, MyFont, MyBrush, ItalianPoint)
            '
            Point = New PointF(560, 27)
            ItalianPoint = ConvertCoordinates(Point, MyPage, 96, 96)
            MyGraphics.DrawString(Modulo2, MyFont, MyBrush, ItalianPoint)
        ElseIf Len(MODULO) = 1 Then
            Modulo1 = Mid$(MODULO, 1, 1)
            Point = New PointF(560, 27)
            ItalianPoint = ConvertCoordinates(Point, MyPage, 96, 96)
            MyGraphics.DrawString(Modulo1, MyFont, MyBrush, ItalianPoint)
        End If

        'MONTANTI
        'Sezione I
        'Importo da esigere - compenso spese - bollo - imposta - contributo unificato
        Dato(78) = FormattaADestra(Dato(78), 11, 2)
        'Sezione II
        'Varie
        Dato(81) = FormattaADestra(Dato(81), 11, 2)
        ' The amounts at 78, 81, 83 to 86 and 88 are passed to FormattaADestra(value, 11, 2)
        ' before any drawing, so the DrawString calls further down print the formatted text.
        ' Dato(82) is not reformatted and is printed as received.
        For N As Integer = 83 To 86
            Dato(N) = FormattaADestra(Dato(N), 11, 2)
        Next N
        'Totale
        Dato(88) = FormattaADestra(Dato(88), 11, 2)

        '   estremi di notifica o comunicazione
        Y = 76

        ' Removing the slashes turns a value like "12/3456" into "123456". The 6-character check
        ' below then splits it into "12" and "3456".
        Dato(76) = Replace(Dato(76), "/", "")
        Dato(77) = Replace(Dato(77), "/", "")

        ' In Prova mode both boxes show "XX". Otherwise only a value of exactly 6 characters is
        ' printed, split 2 + 4 at X 124 and 147. Any other length leaves both boxes blank.
        If Prova = True Then
            Point = New PointF(124, Y)
            ItalianPoint = ConvertCoordinates(Point, MyPage, 96, 96)
            MyGraphics.DrawString("XX", MyFont, MyBrush, ItalianPoint)
            '
            Point = New PointF(147, Y)
            ItalianPoint = ConvertCoordinates(Point, MyPage, 96, 96)
            MyGraphics.DrawString("XX", MyFont, MyBrush, ItalianPoint)
        Else
            If Len(Dato(76)) = 6 Then
                Point = New PointF(124, Y)
                ItalianPoint = ConvertCoordinates(Point, MyPage, 96, 96)
                MyGraphics.DrawString(Mid$(Dato(76), 1, 2), MyFont, MyBrush, ItalianPoint)
                '
                Point = New PointF(147, Y)
                ItalianPoint = ConvertCoordinates(Point, MyPage, 96, 96)
                MyGraphics.DrawString(Mid$(Dato(76), 3, 4), MyFont, MyBrush, ItalianPoint)
            End If
        End If

        ' The same rule applies to Dato(77) on the same row (Y = 76), with boxes at X 197 and 220.
        If Prova = True Then
            Point = New PointF(197, Y)
            ItalianPoint = ConvertCoordinates(Point, MyPage, 96, 96)
            MyGraphics.DrawString("XX", MyFont, MyBrush, ItalianPoint)
            '
            Point = New PointF(220, Y)
            ItalianPoint = ConvertCoordinates(Point, MyPage, 96, 96)
            MyGraphics.DrawString("XX", MyFont, MyBrush, ItalianPoint)
        Else
            If Len(Dato(77)) = 6 Then
                Point = New PointF(197, Y)
                ItalianPoint = ConvertCoordinates(Point, MyPage, 96, 96)
                MyGraphics.DrawString(Mid$(Dato(77), 1, 2), MyFont, MyBrush, ItalianPoint)
                '
                Point = New PointF(220, Y)
                ItalianPoint = ConvertCoordinates(Point, MyPage, 96, 96)
                MyGraphics.DrawString(Mid$(Dato(77), 3, 4), MyFont, MyBrush, ItalianPoint)
            End If
        End If

        ' The amount formatted earlier from Dato(78) closes the Y = 76 row.
        Point = New PointF(277, Y)
        ItalianPoint = ConvertCoordinates(Point, MyPage, 96, 96)
        MyGraphics.DrawString(Dato(78), MyFont, MyBrush, ItalianPoint)
        '
        '   SEZIONE II
        '
        '   Proponente
        '
        Y = 113
        ' Y = 113 row: Dato(79) and Dato(80) are drawn unformatted at X 135 and 250.
        Point = New PointF(135, Y)
        ItalianPoint = ConvertCoordinates(Point, MyPage, 96, 96)
        MyGraphics.DrawString(Dato(79), MyFont, MyBrush, ItalianPoint)

        Point = New PointF(250, Y)
        ItalianPoint = ConvertCoordinates(Point, MyPage, 96, 96)
        MyGraphics.DrawString(Dato(80), MyFont, MyBrush, ItalianPoint)

        ' Y = 139 row: Dato(81) and 83 to 84 hold formatted amounts, Dato(82) is raw text, and
        ' they sit at X 135, 231, 292 and 386.
        Y = 139
        Point = New PointF(135, Y)
        ItalianPoint = ConvertCoordinates(Point, MyPage, 96, 96)
        MyGraphics.DrawString(Dato(81), MyFont, MyBrush, ItalianPoint)
        '
        Point = New PointF(231, Y)
        ItalianPoint = ConvertCoordinates(Point, MyPage, 96, 96)
        MyGraphics.DrawString(Dato(82), MyFont, MyBrush, ItalianPoint)
        '
        Point = New PointF(292, Y)
        ItalianPoint = ConvertCoordinates(Point, MyPage, 96, 96)
        MyGraphics.DrawString(Dato(83), MyFont, MyBrush, ItalianPoint)
        '
        Point = New PointF(386, Y)
        ItalianPoint = ConvertCoordinates(Point, MyPage, 96, 96)
        MyGraphics.DrawString(Dato(84), MyFont, MyBrush, ItalianPoint)

        Y = 161
        Point = New PointF(135, Y)
        ItalianPoint = ConvertCoordinates(Point, MyPage, 96, 96)
        MyGraphics.DrawString(Dato(85), MyFont, MyBrush, ItalianPoint)
        '
        Point = New PointF(232, Y)
        ItalianPoint = ConvertCoordinates(Point, MyPage, 96, 96)
        MyGraphics.DrawString(Dato(86), MyFont, MyBrush, ItalianPoint)
        '
        If prova = True Then Dato(87) = "1"
        ' Dato(87) goes through DaBooleanAX before drawing. In Prova mode the line above forces it
        ' to "1" first, and that overwrite stays in the caller's array.
        Point = New PointF(335, Y)
        ItalianPoint = ConvertCoordinates(Point, MyPage, 96, 96)
        MyGraphics.DrawString(DaBooleanAX(Dato(87)), MyFont, MyBrush, ItalianPoint)
        '
        Point = New PointF(386, Y)
        ItalianPoint = ConvertCoordinates(Point, MyPage, 96, 96)
        MyGraphics.DrawString(Dato(88), MyFont, MyBrush, ItalianPoint)

        'sezione iii codice ufficio
        Y = 205
        ' Y = 205 row starts with Dato(91) at X 125. Y is not changed again, so every field after
        ' this one shares the row.
        Point = New PointF(125, Y)
        ItalianPoint = ConvertCoordinates(Point, MyPage, 96, 96)
        MyGraphics.DrawString(Dato(91), MyFont, MyBrush, ItalianPoint)
        '   codice fiscale
        If Dato(92) = "00000000000" Then Dato(92) = ""
        If prova = True Then Dato(92) = "XXXXXXXXXXX"
        ' Each of the first 11 characters of Dato(92) is drawn into its own box at hand-tuned X
        ' positions (161 through 307), which are not evenly spaced. Mid$ returns "" past the end
        ' of the string, so a shorter value leaves the trailing boxes empty. Extra characters
        ' beyond 11 are dropped. In Prova mode every box shows "X".
        If Len(Dato(92)) > 0 Then
            Point = New PointF(161, Y)
            ItalianPoint = ConvertCoordinates(Point, MyPage, 96, 96)
            MyGraphics.DrawString(Mid$(Dato(92), 1, 1), MyFont, MyBrush, ItalianPoint)
            '
            Point = New PointF(175, Y)
            ItalianPoint = ConvertCoordinates(Point, MyPage, 96, 96)
            MyGraphics.DrawString(Mid$(Dato(92), 2, 1), MyFont, MyBrush, ItalianPoint)
            '
            Point = New PointF(193, Y)
            ItalianPoint = ConvertCoordinates(Point, MyPage, 96, 96)
            MyGraphics.DrawString(Mid$(Dato(92), 3, 1), MyFont, MyBrush, ItalianPoint)
            '
            Point = New PointF(209, Y)
            ItalianPoint = ConvertCoordinates(Point, MyPage, 96, 96)
            MyGraphics.DrawString(Mid$(Dato(92), 4, 1), MyFont, MyBrush, ItalianPoint)
            '
            Point = New PointF(222, Y)
            ItalianPoint = ConvertCoordinates(Point, MyPage, 96, 96)
            MyGraphics.DrawString(Mid$(Dato(92), 5, 1), MyFont, MyBrush, ItalianPoint)
            '
            Point = New PointF(237, Y)
            ItalianPoint = ConvertCoordinates(Point, MyPage, 96, 96)
            MyGraphics.DrawString(Mid$(Dato(92), 6, 1), MyFont, MyBrush, ItalianPoint)
            '
            Point = New PointF(251, Y)
            ItalianPoint = ConvertCoordinates(Point, MyPage, 96, 96)
            MyGraphics.DrawString(Mid$(Dato(92), 7, 1), MyFont, MyBrush, ItalianPoint)
            '
            Point = New PointF(265, Y)
            ItalianPoint = ConvertCoordinates(Point, MyPage, 96, 96)
            MyGraphics.DrawString(Mid$(Dato(92), 8, 1), MyFont, MyBrush, ItalianPoint)
            '
            Point = New PointF(278, Y)
            ItalianPoint = ConvertCoordinates(Point, MyPage, 96, 96)
            MyGraphics.DrawString(Mid$(Dato(92), 9, 1), MyFont, MyBrush, ItalianPoint)
            '
            Point = New PointF(294, Y)
            ItalianPoint = ConvertCoordinates(Point, MyPage, 96, 96)
            MyGraphics.DrawString(Mid$(Dato(92), 10, 1), MyFont, MyBrush, ItalianPoint)
            '
            Point = New PointF(307, Y)
            ItalianPoint = ConvertCoordinates(Point, MyPage, 96, 96)
            MyGraphics.DrawString(Mid$(Dato(92), 11, 1), MyFont, MyBrush, ItalianPoint)
        End If

        'VECCHI IMPORTI
        Dato(93) = Replace(Dato(93), "/", "")
        ' Both values lose their slashes and are then printed only if exactly 4 characters remain,
        ' split 2 + 2. For example, "12/34" becomes "1234", which prints "12" and "34".
        Dato(94) = Replace(Dato(94), "/", "")

        ' In Prova mode "XX" fills both boxes. Otherwise Dato(93) goes at X 335 and 354 on the Y =
        ' 205 row.
        If Prova = True Then
            Point = New PointF(335, Y)
            ItalianPoint = ConvertCoordinates(Point, MyPage, 96, 96)
            MyGraphics.DrawString("XX", MyFont, MyBrush, ItalianPoint)
            '
            Point = New PointF(354, Y)
            ItalianPoint = ConvertCoordinates(Point, MyPage, 96, 96)
            MyGraphics.DrawString("XX", MyFont, MyBrush, ItalianPoint)
        Else
            If Len(Dato(93)) = 4 Then
                Point = New PointF(335, Y)
                ItalianPoint = ConvertCoordinates(Point, MyPage, 96, 96)
                MyGraphics.DrawString(Mid$(Dato(93), 1, 2), MyFont, MyBrush, ItalianPoint)
                '
                Point = New PointF(354, Y)
                ItalianPoint = ConvertCoordinates(Point, MyPage, 96, 96)
                MyGraphics.DrawString(Mid$(Dato(93), 3, 2), MyFont, MyBrush, ItalianPoint)
            End If
        End If

        ' Same handling for Dato(94), with boxes at X 407 and 426.
        If Prova = True Then
            Point = New PointF(407, Y)
            ItalianPoint = ConvertCoordinates(Point, MyPage, 96, 96)
            MyGraphics.DrawString("XX", MyFont, MyBrush, ItalianPoint)
            '
            Point = New PointF(426, Y)
            ItalianPoint = ConvertCoordinates(Point, MyPage, 96, 96)
            MyGraphics.DrawString("XX", MyFont, MyBrush, ItalianPoint)
        Else
            If Len(Dato(94)) = 4 Then
                Point = New PointF(407, Y)
                ItalianPoint = ConvertCoordinates(Point, MyPage, 96, 96)
                MyGraphics.DrawString(Mid$(Dato(94), 1, 2), MyFont, MyBrush, ItalianPoint)
                '
                Point = New PointF(426, Y)
                ItalianPoint = ConvertCoordinates(Point, MyPage, 96, 96)
                MyGraphics.DrawString(Mid$(Dato(94), 3, 2), MyFont, MyBrush, ItalianPoint)
            End If
        End If

        ' Dato(95) is printed as received, with no FormattaADestra call.
        Point = New PointF(478, Y)
        ItalianPoint = ConvertCoordinates(Point, MyPage, 96, 96)
        MyGraphics.DrawString(Dato(95), MyFont, MyBrush, ItalianPoint)
        '
        If prova = True Then Dato(96) = "1"
        ' Like Dato(87), Dato(96) is forced to "1" in Prova mode and then rendered through
        ' DaBooleanAX.
        Point = New PointF(545, Y)
        ItalianPoint = ConvertCoordinates(Point, MyPage, 96, 96)
        MyGraphics.DrawString(DaBooleanAX(Dato(96)), MyFont, MyBrush, ItalianPoint)

        ' Everything drawn so far is only held by MyGraphics until this call places it on the
        ' page. It must come before SalvaFile, or the saved file would lack the text.
        MyGraphics.AddToPageForeground(MyPage)

        ' SalvaFile receives the processor with the filled page. The graphics object and font are
        ' disposed only after it returns, so both remain valid during the save.
        SalvaFile(MyProcessor)
        MyGraphics.Dispose()
        MyFont.Dispose()


    End Sub
#End Region


End Class
