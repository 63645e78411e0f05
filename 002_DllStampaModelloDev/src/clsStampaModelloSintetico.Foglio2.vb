' Fills one page of a PDF form by writing values onto a template, and produces no data of its own.
' CreaFoglio2 loads "2.pdf" from the folder in PathModelli and draws text onto the template's last
' page. It draws the CF and MODULO arguments at the top, then writes entries of the Dato array at
' fixed positions, row by row. Each position is given in 96-dpi pixel units and mapped to page
' space with BasCostanti.ConvertCoordinates. The drawing is committed with AddToPageForeground and
' the processor is then passed to SalvaFile, so PathModelli and Prova must be set before the call.
Imports System.Drawing
Imports DevExpress.Pdf

Partial Public Class clsStampaModelloSintetico
	''' <summary>
	''' Folder holding the template. The path is built by plain concatenation with "\2.pdf", so a
	''' value that already ends in a backslash gives a doubled separator.
	''' </summary>
	Private PathModelli As String
	''' <summary>
	''' When True, CreaFoglio2 overwrites a few Dato entries with fixed sample values before
	''' drawing. Arrays are passed by reference, so the caller's array is changed too.
	''' </summary>
	Private Prova As Boolean
	
    ''' <summary>
    ''' Dato is read at indices up to 392, so it must have at least 393 elements or an
    ''' IndexOutOfRangeException is raised partway through drawing. MODULO is drawn only when it has
    ''' one or two characters, and CF is drawn unchanged in the header.
    ''' </summary>
    Public Sub CreaFoglio2(ByVal Dato() As String, ByVal PROGRESSIVO As String, ByVal MODULO As String, ByVal CF As String)
        Dim sotto As String = ""
        Dim destra As String = ""
        ' Holds the y coordinate of the row being drawn, in the same 96-dpi units as the x values.
        ' The largest value used is 749, which fits in a Short.
        Dim I As Short

        ' The template is loaded before any drawing, so a load failure raises before a graphics
        ' object or font exists.
        Dim pdfPdfDocumentProcessor As New PdfDocumentProcessor()
        pdfPdfDocumentProcessor.LoadDocument(PathModelli & "\2.pdf")
        ' Draw calls on cb are only recorded. Nothing reaches the page until AddToPageForeground
        ' is called at the end of the method.
        Dim cb As PdfGraphics = pdfPdfDocumentProcessor.CreateGraphics()

        ' The last page is the drawing target and also the reference for every coordinate
        ' conversion. For a one-page template it is the only page.
        Dim oPDFPage As PdfPage = pdfPdfDocumentProcessor.Document.Pages(pdfPdfDocumentProcessor.Document.Pages.Count - 1)
        ' Brushes.Black is a System.Drawing SolidBrush, so the cast succeeds. It belongs to the
        ' Brushes class, which is why it is not disposed here, unlike the font.
        Dim myBrushBold As SolidBrush = CType(Brushes.Black, SolidBrush)
        ' Lucida Console is fixed-pitch, so the width of every drawn string depends only on its
        ' character count. Every value on the page uses this single 8-point font.
        Dim myFontNOBold As New Font("Lucida Console", 8, FontStyle.Regular)
        Dim myPoint As New PointF
        Dim myPoint1 As New PointF


        ' Positions are written as pixel offsets and converted with the same 96, 96 arguments on
        ' every call, so all positions in this method share one scale.
        myPoint = New PointF(128, 27)
        myPoint1 = BasCostanti.ConvertCoordinates(myPoint, oPDFPage, 96, 96)
        cb.DrawString(CF, myFontNOBold, myBrushBold, myPoint1)

        'Se è stato messo sia sotto che destra:
        If Len(MODULO) = 2 Then
            ' Mid is 1-based. For MODULO "AB", "A" is drawn at x 544 and "B" at x 560 on the
            ' header row y 27.
            sotto = Mid(MODULO, 1, 1)
            destra = Mid(MODULO, 2, 1)
            myPoint = New PointF(544, 27)
            myPoint1 = BasCostanti.ConvertCoordinates(myPoint, oPDFPage, 96, 96)
            cb.DrawString(sotto, myFontNOBold, myBrushBold, myPoint1)
            myPoint = New PointF(560, 27)
            myPoint1 = BasCostanti.ConvertCoordinates(myPoint, oPDFPage, 96, 96)
            cb.DrawString(destra, myFontNOBold, myBrushBold, myPoint1)
        ElseIf Len(MODULO) = 1 Then
            'Deve solo sopra
            sotto = Mid(MODULO, 1, 1)
            ' A single character goes in the right-hand box at x 560, the box the second character
            ' uses in the two-character case. For example, "3" prints at 560. Any other length,
            ' including an empty or Nothing value where Len gives 0, draws nothing.
            myPoint = New PointF(560, 27)
            myPoint1 = BasCostanti.ConvertCoordinates(myPoint, oPDFPage, 96, 96)
            cb.DrawString(sotto, myFontNOBold, myBrushBold, myPoint1)
        End If

		' These sample values fill both date fields and the three flags read by DaBooleanAX, so
		' those parts of the layout can be checked without real data.
		If Prova = True Then
			Dato(8)  = "08/08/2008"
			Dato(9)  = "09/09/2009"
			Dato(10) = "1"
			Dato(54) = "1"
			Dato(55) = "1"
		End If
		
		' Only the exact string "0" is blanked, so "00" or " 0" would still print. Each index
		' blanked here is one that is later drawn as-is rather than through FormattaADestra, which
		' keeps these zeros from showing on the form.
		If Dato(6) = "0" Then Dato(6) = ""
		If Dato(7) = "0" Then Dato(7) = ""
		If Dato(11) = "0" Then Dato(11) = ""
		If Dato(351) = "0" Then Dato(351) = ""
		If Dato(390) = "0" Then Dato(390) = ""
		If Dato(347) = "0" Then Dato(347) = ""
		If Dato(345) = "0" Then Dato(345) = ""
		If Dato(343) = "0" Then Dato(343) = ""
		If Dato(349) = "0" Then Dato(349) = ""
		If Dato(341) = "0" Then Dato(341) = ""
		
		' First data row at y 101. Four columns are spaced 110 units apart (132, 242, 352, 462),
		' and each uses FormattaADestra with 18 and 2, where most later fields use 11.
		I = 101
		myPoint = New PointF(132, I)
		myPoint1 = BasCostanti.ConvertCoordinates(myPoint, oPDFPage, 96, 96)
		cb.DrawString(BasCostanti.FormattaADestra(Dato(1), 18, 2), myFontNOBold, myBrushBold, myPoint1)
		
		myPoint = New PointF(242, I)
		myPoint1 = BasCostanti.ConvertCoordinates(myPoint, oPDFPage, 96, 96)
		cb.DrawString(BasCostanti.FormattaADestra(Dato(2), 18, 2), myFontNOBold, myBrushBold, myPoint1)
		
		myPoint = New PointF(352, I)
		myPoint1 = BasCostanti.ConvertCoordinates(myPoint, oPDFPage, 96, 96)
		cb.DrawString(BasCostanti.FormattaADestra(Dato(3), 18, 2), myFontNOBold, myBrushBold, myPoint1)
		
		myPoint = New PointF(462, I)
		myPoint1 = BasCostanti.ConvertCoordinates(myPoint, oPDFPage, 96, 96)
		cb.DrawString(BasCostanti.FormattaADestra(Dato(4), 18, 2), myFontNOBold, myBrushBold, myPoint1)
		
		' Row y 142 mixes a formatted value, two raw values at x 242 and 290, two split dates, a
		' flag and a raw value at x 542.
		I = 142
		myPoint = New PointF(132, I)
		myPoint1 = BasCostanti.ConvertCoordinates(myPoint, oPDFPage, 96, 96)
		cb.DrawString(BasCostanti.FormattaADestra(Dato(5), 18, 2), myFontNOBold, myBrushBold, myPoint1)
		
		myPoint = New PointF(242, I)
		myPoint1 = BasCostanti.ConvertCoordinates(myPoint, oPDFPage, 96, 96)
		cb.DrawString(Dato(6), myFontNOBold, myBrushBold, myPoint1)
		
		myPoint = New PointF(290, I)
		myPoint1 = BasCostanti.ConvertCoordinates(myPoint, oPDFPage, 96, 96)
		cb.DrawString(Dato(7), myFontNOBold, myBrushBold, myPoint1)
		
		' A date is drawn only when it is non-empty and IsDate accepts it, which guards the CDate
		' calls against an exception. Parsing follows the current culture. The date is split into
		' three boxes: for "08/08/2008", "08" goes at x 342, "08" at x 366 and "2008" at x 380.
		' Format with "00" pads one-digit parts, so day 5 prints as "05".
		If Len(Dato(8)) > 0 Then
			If IsDate(Dato(8)) Then
				myPoint = New PointF(342, I)
				myPoint1 = BasCostanti.ConvertCoordinates(myPoint, oPDFPage, 96, 96)
				cb.DrawString(Format(CDate(Dato(8)).Day, "00"), myFontNOBold, myBrushBold, myPoint1)
				
				myPoint = New PointF(366, I)
				myPoint1 = BasCostanti.ConvertCoordinates(myPoint, oPDFPage, 96, 96)
				cb.DrawString(Format(CDate(Dato(8)).Month, "00"), myFontNOBold, myBrushBold, myPoint1)
				
				myPoint = New PointF(380, I)
				myPoint1 = BasCostanti.ConvertCoordinates(myPoint, oPDFPage, 96, 96)
				cb.DrawString(CStr(CDate(Dato(8)).Year), myFontNOBold, myBrushBold, myPoint1)
			End If
		End If
		
		' The second date uses the same split at x 428, 450 and 476. An invalid or empty Dato(9)
		' leaves all three boxes blank.
		If Len(Dato(9)) > 0 Then
			If IsDate(Dato(9)) Then
				myPoint = New PointF(428, I)
				myPoint1 = BasCostanti.ConvertCoordinates(myPoint, oPDFPage, 96, 96)
				cb.DrawString(Format(CDate(Dato(9)).Day, "00"), myFontNOBold, myBrushBold, myPoint1)
				
				myPoint = New PointF(450, I)
				myPoint1 = BasCostanti.ConvertCoordinates(myPoint, oPDFPage, 96, 96)
				cb.DrawString(Format(CDate(Dato(9)).Month, "00"), myFontNOBold, myBrushBold, myPoint1)
				
				myPoint = New PointF(476, I)
				myPoint1 = BasCostanti.ConvertCoordinates(myPoint, oPDFPage, 96, 96)
				cb.DrawString(CStr(CDate(Dato(9)).Year), myFontNOBold, myBrushBold, myPoint1)
			End If
		End If
		
		' The flag Dato(10) is drawn through BasCostanti.DaBooleanAX rather than as raw text.
		' Prova sets it to "1".
		myPoint = New PointF(514, I)
		myPoint1 = BasCostanti.ConvertCoordinates(myPoint, oPDFPage, 96, 96)
		cb.DrawString(BasCostanti.DaBooleanAX(Dato(10)), myFontNOBold, myBrushBold, myPoint1)
		
		myPoint = New PointF(542, I)
		myPoint1 = BasCostanti.ConvertCoordinates(myPoint, oPDFPage, 96, 96)
		cb.DrawString(Dato(11), myFontNOBold, myBrushBold, myPoint1)
		
		' From this row on, numeric fields pass 11 instead of 18 to FormattaADestra. Only row y
		' 713 differs, using 8 for its last three fields.
		I = 184
		myPoint = New PointF(132, I)
		myPoint1 = BasCostanti.ConvertCoordinates(myPoint, oPDFPage, 96, 96)
		cb.DrawString(BasCostanti.FormattaADestra(Dato(12), 11, 2), myFontNOBold, myBrushBold, myPoint1)
		
		' Dato indices along a row are not contiguous (21, 22, 26, 27, 29). Each index is tied to
		' its x position by hand, so moving a field means changing both the index and the
		' coordinate.
		I = 220
		myPoint = New PointF(132, I)
		myPoint1 = BasCostanti.ConvertCoordinates(myPoint, oPDFPage, 96, 96)
		cb.DrawString(BasCostanti.FormattaADestra(Dato(21), 11, 2), myFontNOBold, myBrushBold, myPoint1)
		
		myPoint = New PointF(220, I)
		myPoint1 = BasCostanti.ConvertCoordinates(myPoint, oPDFPage, 96, 96)
		cb.DrawString(BasCostanti.FormattaADestra(Dato(22), 11, 2), myFontNOBold, myBrushBold, myPoint1)
		
		myPoint = New PointF(316, I)
		myPoint1 = BasCostanti.ConvertCoordinates(myPoint, oPDFPage, 96, 96)
		cb.DrawString(BasCostanti.FormattaADestra(Dato(26), 11, 2), myFontNOBold, myBrushBold, myPoint1)
		
		myPoint = New PointF(390, I)
		myPoint1 = BasCostanti.ConvertCoordinates(myPoint, oPDFPage, 96, 96)
		cb.DrawString(BasCostanti.FormattaADestra(Dato(27), 11, 2), myFontNOBold, myBrushBold, myPoint1)
		
		myPoint = New PointF(481, I)
		myPoint1 = BasCostanti.ConvertCoordinates(myPoint, oPDFPage, 96, 96)
		cb.DrawString(BasCostanti.FormattaADestra(Dato(29), 11, 2), myFontNOBold, myBrushBold, myPoint1)
		
		I = 255
		myPoint = New PointF(132, I)
		myPoint1 = BasCostanti.ConvertCoordinates(myPoint, oPDFPage, 96, 96)
		cb.DrawString(BasCostanti.FormattaADestra(Dato(30), 11, 2), myFontNOBold, myBrushBold, myPoint1)
		
		myPoint = New PointF(220, I)
		myPoint1 = BasCostanti.ConvertCoordinates(myPoint, oPDFPage, 96, 96)
		cb.DrawString(BasCostanti.FormattaADestra(Dato(31), 11, 2), myFontNOBold, myBrushBold, myPoint1)
		
		myPoint = New PointF(410, I)
		myPoint1 = BasCostanti.ConvertCoordinates(myPoint, oPDFPage, 96, 96)
		cb.DrawString(BasCostanti.FormattaADestra(Dato(33), 11, 2), myFontNOBold, myBrushBold, myPoint1)
		
		myPoint = New PointF(491, I)
		myPoint1 = BasCostanti.ConvertCoordinates(myPoint, oPDFPage, 96, 96)
		cb.DrawString(BasCostanti.FormattaADestra(Dato(34), 11, 2), myFontNOBold, myBrushBold, myPoint1)
		
		' Row y 290 starts with two DaBooleanAX flags at x 151 and 193. It then draws indices 63,
		' 73, 83 and 93, which step by 10.
		I = 290
		myPoint = New PointF(151, I)
		myPoint1 = BasCostanti.ConvertCoordinates(myPoint, oPDFPage, 96, 96)
		cb.DrawString(BasCostanti.DaBooleanAX(Dato(54)), myFontNOBold, myBrushBold, myPoint1)
		
		myPoint = New PointF(193, I)
		myPoint1 = BasCostanti.ConvertCoordinates(myPoint, oPDFPage, 96, 96)
		cb.DrawString(BasCostanti.DaBooleanAX(Dato(55)), myFontNOBold, myBrushBold, myPoint1)
		
		myPoint = New PointF(246, I)
		myPoint1 = BasCostanti.ConvertCoordinates(myPoint, oPDFPage, 96, 96)
		cb.DrawString(BasCostanti.FormattaADestra(Dato(63), 11, 2), myFontNOBold, myBrushBold, myPoint1)
		
		myPoint = New PointF(327, I)
		myPoint1 = BasCostanti.ConvertCoordinates(myPoint, oPDFPage, 96, 96)
		cb.DrawString(BasCostanti.FormattaADestra(Dato(73), 11, 2), myFontNOBold, myBrushBold, myPoint1)
		
		myPoint = New PointF(405, I)
		myPoint1 = BasCostanti.ConvertCoordinates(myPoint, oPDFPage, 96, 96)
		cb.DrawString(BasCostanti.FormattaADestra(Dato(83), 11, 2), myFontNOBold, myBrushBold, myPoint1)
		
		myPoint = New PointF(483, I)
		myPoint1 = BasCostanti.ConvertCoordinates(myPoint, oPDFPage, 96, 96)
		cb.DrawString(BasCostanti.FormattaADestra(Dato(93), 11, 2), myFontNOBold, myBrushBold, myPoint1)
		
		' Indices 64, 74, 84 and 94 step by 10 again, each one above the matching field in the row
		' before.
		I = 326
		myPoint = New PointF(132, I)
		myPoint1 = BasCostanti.ConvertCoordinates(myPoint, oPDFPage, 96, 96)
		cb.DrawString(BasCostanti.FormattaADestra(Dato(64), 11, 2), myFontNOBold, myBrushBold, myPoint1)
		
		myPoint = New PointF(220, I)
		myPoint1 = BasCostanti.ConvertCoordinates(myPoint, oPDFPage, 96, 96)
		cb.DrawString(BasCostanti.FormattaADestra(Dato(74), 11, 2), myFontNOBold, myBrushBold, myPoint1)
		
		myPoint = New PointF(293, I)
		myPoint1 = BasCostanti.ConvertCoordinates(myPoint, oPDFPage, 96, 96)
		cb.DrawString(BasCostanti.FormattaADestra(Dato(84), 11, 2), myFontNOBold, myBrushBold, myPoint1)
		
		myPoint = New PointF(372, I)
		myPoint1 = BasCostanti.ConvertCoordinates(myPoint, oPDFPage, 96, 96)
		cb.DrawString(BasCostanti.FormattaADestra(Dato(94), 11, 2), myFontNOBold, myBrushBold, myPoint1)
		
		' Row y 364 draws indices 121, 122, 124, 126 and 127 at the shared column x positions 132,
		' 220, 293 and 372, plus 452.
		I = 364
		myPoint = New PointF(132, I)
		myPoint1 = BasCostanti.ConvertCoordinates(myPoint, oPDFPage, 96, 96)
		cb.DrawString(BasCostanti.FormattaADestra(Dato(121), 11, 2), myFontNOBold, myBrushBold, myPoint1)
		
		myPoint = New PointF(220, I)
		myPoint1 = BasCostanti.ConvertCoordinates(myPoint, oPDFPage, 96, 96)
		cb.DrawString(BasCostanti.FormattaADestra(Dato(122), 11, 2), myFontNOBold, myBrushBold, myPoint1)
		
		myPoint = New PointF(293, I)
		myPoint1 = BasCostanti.ConvertCoordinates(myPoint, oPDFPage, 96, 96)
		cb.DrawString(BasCostanti.FormattaADestra(Dato(124), 11, 2), myFontNOBold, myBrushBold, myPoint1)
		
		myPoint = New PointF(372, I)
		myPoint1 = BasCostanti.ConvertCoordinates(myPoint, oPDFPage, 96, 96)
		cb.DrawString(BasCostanti.FormattaADestra(Dato(126), 11, 2), myFontNOBold, myBrushBold, myPoint1)
		
		myPoint = New PointF(452, I)
		myPoint1 = BasCostanti.ConvertCoordinates(myPoint, oPDFPage, 96, 96)
		cb.DrawString(BasCostanti.FormattaADestra(Dato(127), 11, 2), myFontNOBold, myBrushBold, myPoint1)
		
		I = 387
		myPoint = New PointF(132, I)
		myPoint1 = BasCostanti.ConvertCoordinates(myPoint, oPDFPage, 96, 96)
		cb.DrawString(BasCostanti.FormattaADestra(Dato(131), 11, 2), myFontNOBold, myBrushBold, myPoint1)
		
		myPoint = New PointF(220, I)
		myPoint1 = BasCostanti.ConvertCoordinates(myPoint, oPDFPage, 96, 96)
		cb.DrawString(BasCostanti.FormattaADestra(Dato(132), 11, 2), myFontNOBold, myBrushBold, myPoint1)
		
		myPoint = New PointF(293, I)
		myPoint1 = BasCostanti.ConvertCoordinates(myPoint, oPDFPage, 96, 96)
		cb.DrawString(BasCostanti.FormattaADestra(Dato(133), 11, 2), myFontNOBold, myBrushBold, myPoint1)
		
		' Rows y 421 and 461 follow the step-by-10 pattern: 263, 273, 283, 293, then 264, 274,
		' 284, 294, with the last column at x 396.
		I = 421
		
		myPoint = New PointF(132, I)
		myPoint1 = BasCostanti.ConvertCoordinates(myPoint, oPDFPage, 96, 96)
		cb.DrawString(BasCostanti.FormattaADestra(Dato(263), 11, 2), myFontNOBold, myBrushBold, myPoint1)
		
		myPoint = New PointF(220, I)
		myPoint1 = BasCostanti.ConvertCoordinates(myPoint, oPDFPage, 96, 96)
		cb.DrawString(BasCostanti.FormattaADestra(Dato(273), 11, 2), myFontNOBold, myBrushBold, myPoint1)
		
		myPoint = New PointF(293, I)
		myPoint1 = BasCostanti.ConvertCoordinates(myPoint, oPDFPage, 96, 96)
		cb.DrawString(BasCostanti.FormattaADestra(Dato(283), 11, 2), myFontNOBold, myBrushBold, myPoint1)
		
		myPoint = New PointF(396, I)
		myPoint1 = BasCostanti.ConvertCoordinates(myPoint, oPDFPage, 96, 96)
		cb.DrawString(BasCostanti.FormattaADestra(Dato(293), 11, 2), myFontNOBold, myBrushBold, myPoint1)
		
		I = 461
		myPoint = New PointF(132, I)
		myPoint1 = BasCostanti.ConvertCoordinates(myPoint, oPDFPage, 96, 96)
		cb.DrawString(BasCostanti.FormattaADestra(Dato(264), 11, 2), myFontNOBold, myBrushBold, myPoint1)
		
		myPoint = New PointF(220, I)
		myPoint1 = BasCostanti.ConvertCoordinates(myPoint, oPDFPage, 96, 96)
		cb.DrawString(BasCostanti.FormattaADestra(Dato(274), 11, 2), myFontNOBold, myBrushBold, myPoint1)
		
		myPoint = New PointF(293, I)
		myPoint1 = BasCostanti.ConvertCoordinates(myPoint, oPDFPage, 96, 96)
		cb.DrawString(BasCostanti.FormattaADestra(Dato(284), 11, 2), myFontNOBold, myBrushBold, myPoint1)
		
		myPoint = New PointF(396, I)
		myPoint1 = BasCostanti.ConvertCoordinates(myPoint, oPDFPage, 96, 96)
		cb.DrawString(BasCostanti.FormattaADestra(Dato(294), 11, 2), myFontNOBold, myBrushBold, myPoint1)
		
		' Rows y 496 and 519 use a wider four-column grid (x 132, 246, 364, 478).
		I = 496
		myPoint = New PointF(132, I)
		myPoint1 = BasCostanti.ConvertCoordinates(myPoint, oPDFPage, 96, 96)
		cb.DrawString(BasCostanti.FormattaADestra(Dato(321), 11, 2), myFontNOBold, myBrushBold, myPoint1)
		
		myPoint = New PointF(246, I)
		myPoint1 = BasCostanti.ConvertCoordinates(myPoint, oPDFPage, 96, 96)
		cb.DrawString(BasCostanti.FormattaADestra(Dato(322), 11, 2), myFontNOBold, myBrushBold, myPoint1)
		
		myPoint = New PointF(364, I)
		myPoint1 = BasCostanti.ConvertCoordinates(myPoint, oPDFPage, 96, 96)
		cb.DrawString(BasCostanti.FormattaADestra(Dato(324), 11, 2), myFontNOBold, myBrushBold, myPoint1)
		
		myPoint = New PointF(478, I)
		myPoint1 = BasCostanti.ConvertCoordinates(myPoint, oPDFPage, 96, 96)
		cb.DrawString(BasCostanti.FormattaADestra(Dato(326), 11, 2), myFontNOBold, myBrushBold, myPoint1)
		
		I = 519
		myPoint = New PointF(132, I)
		myPoint1 = BasCostanti.ConvertCoordinates(myPoint, oPDFPage, 96, 96)
		cb.DrawString(BasCostanti.FormattaADestra(Dato(327), 11, 2), myFontNOBold, myBrushBold, myPoint1)
		
		myPoint = New PointF(246, I)
		myPoint1 = BasCostanti.ConvertCoordinates(myPoint, oPDFPage, 96, 96)
		cb.DrawString(BasCostanti.FormattaADestra(Dato(331), 11, 2), myFontNOBold, myBrushBold, myPoint1)
		
		myPoint = New PointF(364, I)
		myPoint1 = BasCostanti.ConvertCoordinates(myPoint, oPDFPage, 96, 96)
		cb.DrawString(BasCostanti.FormattaADestra(Dato(332), 11, 2), myFontNOBold, myBrushBold, myPoint1)
		
		myPoint = New PointF(478, I)
		myPoint1 = BasCostanti.ConvertCoordinates(myPoint, oPDFPage, 96, 96)
		cb.DrawString(BasCostanti.FormattaADestra(Dato(333), 11, 2), myFontNOBold, myBrushBold, myPoint1)
		
		' Row y 544 alternates raw odd indices (341, 343, 345) at x 132, 253 and 366 with
		' formatted even indices (342, 344, 346) just to their right. The raw entries are among
		' those blanked when "0".
		I = 544
		myPoint = New PointF(132, I)
		myPoint1 = BasCostanti.ConvertCoordinates(myPoint, oPDFPage, 96, 96)
		cb.DrawString(Dato(341), myFontNOBold, myBrushBold, myPoint1)
		
		myPoint = New PointF(169, I)
		myPoint1 = BasCostanti.ConvertCoordinates(myPoint, oPDFPage, 96, 96)
		cb.DrawString(BasCostanti.FormattaADestra(Dato(342), 11, 2), myFontNOBold, myBrushBold, myPoint1)
		
		myPoint = New PointF(253, I)
		myPoint1 = BasCostanti.ConvertCoordinates(myPoint, oPDFPage, 96, 96)
		cb.DrawString(Dato(343), myFontNOBold, myBrushBold, myPoint1)
		
		myPoint = New PointF(283, I)
		myPoint1 = BasCostanti.ConvertCoordinates(myPoint, oPDFPage, 96, 96)
		cb.DrawString(BasCostanti.FormattaADestra(Dato(344), 11, 2), myFontNOBold, myBrushBold, myPoint1)
		
		myPoint = New PointF(366, I)
		myPoint1 = BasCostanti.ConvertCoordinates(myPoint, oPDFPage, 96, 96)
		cb.DrawString(Dato(345), myFontNOBold, myBrushBold, myPoint1)
		
		myPoint = New PointF(405, I)
		myPoint1 = BasCostanti.ConvertCoordinates(myPoint, oPDFPage, 96, 96)
		cb.DrawString(BasCostanti.FormattaADestra(Dato(346), 11, 2), myFontNOBold, myBrushBold, myPoint1)
		
		' Row y 567 repeats the alternating raw/formatted layout for indices 347 to 352.
		I = 567
		myPoint = New PointF(132, I)
		myPoint1 = BasCostanti.ConvertCoordinates(myPoint, oPDFPage, 96, 96)
		cb.DrawString(Dato(347), myFontNOBold, myBrushBold, myPoint1)
		
		myPoint = New PointF(169, I)
		myPoint1 = BasCostanti.ConvertCoordinates(myPoint, oPDFPage, 96, 96)
		cb.DrawString(BasCostanti.FormattaADestra(Dato(348), 11, 2), myFontNOBold, myBrushBold, myPoint1)
		
		myPoint = New PointF(253, I)
		myPoint1 = BasCostanti.ConvertCoordinates(myPoint, oPDFPage, 96, 96)
		cb.DrawString(Dato(349), myFontNOBold, myBrushBold, myPoint1)
		
		myPoint = New PointF(283, I)
		myPoint1 = BasCostanti.ConvertCoordinates(myPoint, oPDFPage, 96, 96)
		cb.DrawString(BasCostanti.FormattaADestra(Dato(350), 11, 2), myFontNOBold, myBrushBold, myPoint1)
		
		myPoint = New PointF(366, I)
		myPoint1 = BasCostanti.ConvertCoordinates(myPoint, oPDFPage, 96, 96)
		cb.DrawString(Dato(351), myFontNOBold, myBrushBold, myPoint1)
		
		myPoint = New PointF(405, I)
		myPoint1 = BasCostanti.ConvertCoordinates(myPoint, oPDFPage, 96, 96)
		cb.DrawString(BasCostanti.FormattaADestra(Dato(352), 11, 2), myFontNOBold, myBrushBold, myPoint1)
		
		' From this row down, the first column moves to x 130 instead of 132.
		I = 605
		myPoint = New PointF(130, I)
		myPoint1 = BasCostanti.ConvertCoordinates(myPoint, oPDFPage, 96, 96)
		cb.DrawString(BasCostanti.FormattaADestra(Dato(361), 11, 2), myFontNOBold, myBrushBold, myPoint1)
		
		myPoint = New PointF(246, I)
		myPoint1 = BasCostanti.ConvertCoordinates(myPoint, oPDFPage, 96, 96)
		cb.DrawString(BasCostanti.FormattaADestra(Dato(362), 11, 2), myFontNOBold, myBrushBold, myPoint1)
		
		myPoint = New PointF(360, I)
		myPoint1 = BasCostanti.ConvertCoordinates(myPoint, oPDFPage, 96, 96)
		cb.DrawString(BasCostanti.FormattaADestra(Dato(367), 11, 2), myFontNOBold, myBrushBold, myPoint1)
		
		I = 630
		myPoint = New PointF(130, I)
		myPoint1 = BasCostanti.ConvertCoordinates(myPoint, oPDFPage, 96, 96)
		cb.DrawString(BasCostanti.FormattaADestra(Dato(369), 11, 2), myFontNOBold, myBrushBold, myPoint1)
		
		myPoint = New PointF(246, I)
		myPoint1 = BasCostanti.ConvertCoordinates(myPoint, oPDFPage, 96, 96)
		cb.DrawString(BasCostanti.FormattaADestra(Dato(370), 11, 2), myFontNOBold, myBrushBold, myPoint1)
		
		myPoint = New PointF(360, I)
		myPoint1 = BasCostanti.ConvertCoordinates(myPoint, oPDFPage, 96, 96)
		cb.DrawString(BasCostanti.FormattaADestra(Dato(371), 11, 2), myFontNOBold, myBrushBold, myPoint1)
		
		myPoint = New PointF(470, I)
		myPoint1 = BasCostanti.ConvertCoordinates(myPoint, oPDFPage, 96, 96)
		cb.DrawString(BasCostanti.FormattaADestra(Dato(372), 11, 2), myFontNOBold, myBrushBold, myPoint1)

		I = 653
		myPoint = New PointF(130, I)
		myPoint1 = BasCostanti.ConvertCoordinates(myPoint, oPDFPage, 96, 96)
		cb.DrawString(BasCostanti.FormattaADestra(Dato(373), 11, 2), myFontNOBold, myBrushBold, myPoint1)
		
		myPoint = New PointF(246, I)
		myPoint1 = BasCostanti.ConvertCoordinates(myPoint, oPDFPage, 96, 96)
		cb.DrawString(BasCostanti.FormattaADestra(Dato(374), 11, 2), myFontNOBold, myBrushBold, myPoint1)
		
		myPoint = New PointF(360, I)
		myPoint1 = BasCostanti.ConvertCoordinates(myPoint, oPDFPage, 96, 96)
		cb.DrawString(BasCostanti.FormattaADestra(Dato(375), 11, 2), myFontNOBold, myBrushBold, myPoint1)
		
		myPoint = New PointF(470, I)
		myPoint1 = BasCostanti.ConvertCoordinates(myPoint, oPDFPage, 96, 96)
		cb.DrawString(BasCostanti.FormattaADestra(Dato(376), 11, 2), myFontNOBold, myBrushBold, myPoint1)
		
		I = 678
		myPoint = New PointF(130, I)
		myPoint1 = BasCostanti.ConvertCoordinates(myPoint, oPDFPage, 96, 96)
		cb.DrawString(BasCostanti.FormattaADestra(Dato(377), 11, 2), myFontNOBold, myBrushBold, myPoint1)
		
		myPoint = New PointF(246, I)
		myPoint1 = BasCostanti.ConvertCoordinates(myPoint, oPDFPage, 96, 96)
		cb.DrawString(BasCostanti.FormattaADestra(Dato(378), 11, 2), myFontNOBold, myBrushBold, myPoint1)
		
		myPoint = New PointF(360, I)
		myPoint1 = BasCostanti.ConvertCoordinates(myPoint, oPDFPage, 96, 96)
		cb.DrawString(BasCostanti.FormattaADestra(Dato(379), 11, 2), myFontNOBold, myBrushBold, myPoint1)
		
		myPoint = New PointF(470, I)
		myPoint1 = BasCostanti.ConvertCoordinates(myPoint, oPDFPage, 96, 96)
		cb.DrawString(BasCostanti.FormattaADestra(Dato(380), 11, 2), myFontNOBold, myBrushBold, myPoint1)

		' The last three fields of row y 713 pass 8 instead of 11 to FormattaADestra and sit in
		' narrower columns at x 360, 435 and 505.
		I = 713
		myPoint = New PointF(130, I)
		myPoint1 = BasCostanti.ConvertCoordinates(myPoint, oPDFPage, 96, 96)
		cb.DrawString(BasCostanti.FormattaADestra(Dato(381), 11, 2), myFontNOBold, myBrushBold, myPoint1)
		
		myPoint = New PointF(246, I)
		myPoint1 = BasCostanti.ConvertCoordinates(myPoint, oPDFPage, 96, 96)
		cb.DrawString(BasCostanti.FormattaADestra(Dato(382), 11, 2), myFontNOBold, myBrushBold, myPoint1)
		
		myPoint = New PointF(360, I)
		myPoint1 = BasCostanti.ConvertCoordinates(myPoint, oPDFPage, 96, 96)
		cb.DrawString(BasCostanti.FormattaADestra(Dato(383), 8, 2), myFontNOBold, myBrushBold, myPoint1)
		
		myPoint = New PointF(435, I)
		myPoint1 = BasCostanti.ConvertCoordinates(myPoint, oPDFPage, 96, 96)
		cb.DrawString(BasCostanti.FormattaADestra(Dato(384), 8, 2), myFontNOBold, myBrushBold, myPoint1)
		
		myPoint = New PointF(505, I)
		myPoint1 = BasCostanti.ConvertCoordinates(myPoint, oPDFPage, 96, 96)
		cb.DrawString(BasCostanti.FormattaADestra(Dato(385), 8, 2), myFontNOBold, myBrushBold, myPoint1)
		
		' Final row y 749: raw Dato(390), which is blanked when "0", then formatted 391 and 392.
		I = 749
		myPoint = New PointF(130, I)
		myPoint1 = BasCostanti.ConvertCoordinates(myPoint, oPDFPage, 96, 96)
		cb.DrawString(Dato(390), myFontNOBold, myBrushBold, myPoint1)
		
		myPoint = New PointF(165, I)
		myPoint1 = BasCostanti.ConvertCoordinates(myPoint, oPDFPage, 96, 96)
		cb.DrawString(BasCostanti.FormattaADestra(Dato(391), 11, 2), myFontNOBold, myBrushBold, myPoint1)
		
		myPoint = New PointF(268, I)
		myPoint1 = BasCostanti.ConvertCoordinates(myPoint, oPDFPage, 96, 96)
		cb.DrawString(BasCostanti.FormattaADestra(Dato(392), 11, 2), myFontNOBold, myBrushBold, myPoint1)

        ' Commits everything recorded on cb over the template page's existing content. This must
        ' happen before SalvaFile, or the saved document would not contain the drawn text.
        cb.AddToPageForeground(oPDFPage)
        SalvaFile(pdfPdfDocumentProcessor)
        ' The graphics object and the font created in this method are released only after the save
        ' has returned.
        cb.Dispose()
        myFontNOBold.Dispose()

    End Sub
	
End Class
