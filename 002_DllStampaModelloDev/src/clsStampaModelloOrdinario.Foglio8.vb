' Fills in one page of a PDF template by drawing text values at fixed positions and passing the
' result to SalvaFile. CreaFoglio8 loads 8.pdf from the PathModelli folder and takes its last
' page. It then draws CF, the one- or two-character MODULO, a grid of 73 values from DatoG, and
' values from Dato indexes 701 to 805. Before drawing, it rewrites the input arrays in place: some
' zeros become blanks, selected fields go through DaBooleanAX or FormattaADestra, and DatoG
' checkbox entries become "X" or empty. Each position passes through ConvertCoordinates with the
' page before DrawString, and AddToPageForeground commits the drawings before the save.
Imports System.Drawing
Imports DevExpress.Pdf
Imports DevExpress.Docs
Imports DevExpress.Utils

Partial Public Class clsStampaModelloOrdinario

	''' <summary>
	''' Dato must reach at least index 805 and DatoG at least index 73, or indexing throws. Arrays
	''' are passed by reference value, so the caller's arrays keep every blanking and formatting
	''' change made here. There is no Catch, so any exception propagates to the caller after the
	''' Finally block has released the font, graphics and processor.
	''' </summary>
	Public Sub CreaFoglio8(Dato() As String, PROGRESSIVO As String, MODULO As String,
						   CF As String, DatoG() As String)
		' The processor is created before the Try, so the Finally block can dispose it without a
		' null check even when LoadDocument fails.
		Dim PdfProcessor As PdfDocumentProcessor = New PdfDocumentProcessor
		' GRAPH starts as Nothing so the Finally block can tell whether CreateGraphics was ever
		' reached before an exception.
		Dim GRAPH As PdfGraphics = Nothing
		' Holds the template's pages; only the last entry is used for coordinate conversion and
		' for the final foreground commit.
		Dim ArrayPagine As IList(Of PdfPage)
		Dim myPage As PdfPage
		' Starts as Nothing for the same reason as GRAPH: a failure before the font is created
		' must not make the Finally block dispose Nothing.
		Dim CarattereFoglio8 As System.Drawing.Font = Nothing
		' CoordinateFO holds each position as written in this file, and CoordinateWI holds the
		' converted point actually given to DrawString. Both are overwritten for every field, so
		' each field needs its own conversion call right before its draw.
		Dim CoordinateFO As PointF,
			CoordinateWI As PointF
		' Receive the single characters split from MODULO so each can be placed in its own cell.
		Dim Modulo1 As String = "",
			Modulo2 As String = ""
		' Loop index shared by the formatting loop over 781 to 786 and the DatoG normalisation
		' loop over 1 to 73.
		Dim i As Integer

		Try

		' The path is the PathModelli value, a backslash and the fixed file name. If the file is
		' missing or unreadable, LoadDocument throws and only the Finally block runs.
		PdfProcessor.LoadDocument(PathModelli & "\" & "8.pdf")
		' All DrawString calls below are collected on this graphics object. Nothing appears on the
		' page until AddToPageForeground runs near the end.
		GRAPH = PdfProcessor.CreateGraphics
		ArrayPagine = PdfProcessor.Document.Pages
		' Count - 1 picks the last page; with a one-page template this is also the first page. The
		' same page is used for every conversion and for the final commit.
		myPage = ArrayPagine.Item(ArrayPagine.Count - 1)

		' Lucida Console is fixed-pitch, so every character takes the same width. One 8-point
		' regular font is shared by every field drawn on this page.
		CarattereFoglio8 = New System.Drawing.Font("Lucida Console", 8, System.Drawing.FontStyle.Regular)

		CoordinateFO = New PointF(128, 27)
		' Every position is converted with the page and the pair 96, 96 before drawing. A new
		' field must follow the same three-step pattern: build the point, convert it, draw it.
		CoordinateWI = ConvertCoordinates(CoordinateFO, myPage, 96, 96)
		GRAPH.DrawString(CF, CarattereFoglio8, Brushes.Black, CoordinateWI)

		' A two-character MODULO is split into two cells, and a one-character value goes only into
		' the right cell at x 560. For example, "12" draws "1" at 544 and "2" at 560, while "7"
		' draws "7" at 560. An empty value or one longer than two characters draws nothing.
		If Len(MODULO) = 2 Then
			Modulo1 = Mid(MODULO, 1, 1)
			Modulo2 = Mid(MODULO, 2, 1)
			CoordinateFO = New PointF(544, 27)
			CoordinateWI = ConvertCoordinates(CoordinateFO, myPage, 96, 96)
			GRAPH.DrawString(Modulo1, CarattereFoglio8, Brushes.Black, CoordinateWI)
			CoordinateFO = New PointF(560, 27)
			CoordinateWI = ConvertCoordinates(CoordinateFO, myPage, 96, 96)
			GRAPH.DrawString(Modulo2, CarattereFoglio8, Brushes.Black, CoordinateWI)
		ElseIf Len(MODULO) = 1 Then
			' The single character takes the right-hand position, so it lines up with the second
			' digit of the two-character case.
			Modulo1 = Mid(MODULO, 1, 1)
			CoordinateFO = New PointF(560, 27)
			CoordinateWI = ConvertCoordinates(CoordinateFO, myPage, 96, 96)
			GRAPH.DrawString(Modulo1, CarattereFoglio8, Brushes.Black, CoordinateWI)
		End If

		' Only the exact text "0" is blanked, so "0,00" or " 0" pass through unchanged. None of
		' these indexes is later sent to FormattaADestra, so a blanked field stays empty when
		' drawn.
		If Dato(702) = "0" Then Dato(702) = ""
		If Dato(703) = "0" Then Dato(703) = ""
		If Dato(708) = "0" Then Dato(708) = ""
		If Dato(709) = "0" Then Dato(709) = ""
		If Dato(710) = "0" Then Dato(710) = ""
		If Dato(734) = "0" Then Dato(734) = ""
		If Dato(741) = "0" Then Dato(741) = ""
		If Dato(743) = "0" Then Dato(743) = ""
		If Dato(745) = "0" Then Dato(745) = ""
		If Dato(787) = "0" Then Dato(787) = ""
		If Dato(793) = "0" Then Dato(793) = ""
		If Dato(794) = "0" Then Dato(794) = ""
		If Dato(798) = "0" Then Dato(798) = ""
		If Dato(799) = "0" Then Dato(799) = ""
		If Dato(803) = "0" Then Dato(803) = ""
		If Dato(804) = "0" Then Dato(804) = ""

		' When Prova is set, the three flag fields are forced to "1" before the DaBooleanAX calls
		' below. The forced values therefore go through the same conversion as real data.
		If Prova Then
			Dato(706) = "1"
			Dato(713) = "1"
			Dato(790) = "1"
		End If
		' The value returned by DaBooleanAX replaces the stored one and is what gets drawn. Index
		' 713 is drawn at x 486 on row 280, 706 at x 356 on row 233, and 790 at x 349 on row 650.
		Dato(713) = DaBooleanAX(Dato(713))
		Dato(706) = DaBooleanAX(Dato(706))
		Dato(790) = DaBooleanAX(Dato(790))

		' FormattaADestra is called with 11 and 2 for these fields. Whatever text it returns
		' replaces the element and is drawn starting at the field's left x, so a change in its
		' output width moves the visible text inside the printed box.
		Dato(704) = FormattaADestra(Dato(704), 11, 2)
		Dato(711) = FormattaADestra(Dato(711), 11, 2)
		' Index 723 is formatted only when it does not parse as a date. A date value therefore
		' keeps its original text for the IsDate test that later splits it into day, month and
		' year.
		If Not IsDate(Dato(723)) Then Dato(723) = FormattaADestra(Dato(723), 11, 2)

		' These four amounts are drawn side by side on row 354 at x 186, 272, 359 and 445, with
		' the same 11 and 2 arguments.
		Dato(725) = FormattaADestra(Dato(725), 11, 2)
		Dato(726) = FormattaADestra(Dato(726), 11, 2)
		Dato(727) = FormattaADestra(Dato(727), 11, 2)
		Dato(728) = FormattaADestra(Dato(728), 11, 2)

		' These amounts belong to rows 388 and 425. They are formatted here while 734 and 741 on
		' the same rows were only blanked above.
		Dato(732) = FormattaADestra(Dato(732), 11, 2)
		Dato(733) = FormattaADestra(Dato(733), 11, 2)
		Dato(738) = FormattaADestra(Dato(738), 11, 2)
		Dato(739) = FormattaADestra(Dato(739), 11, 2)
		Dato(740) = FormattaADestra(Dato(740), 11, 2)

		' The even indexes 752, 754 and 756 on row 449 are formatted. The odd ones between them
		' are drawn exactly as received.
		Dato(752) = FormattaADestra(Dato(752), 11, 2)
		Dato(754) = FormattaADestra(Dato(754), 11, 2)
		Dato(756) = FormattaADestra(Dato(756), 11, 2)

		' These fields use 18 instead of 11 as the second argument. They fill rows 485 to 570,
		' where the columns are spaced about 110 units apart.
		Dato(761) = FormattaADestra(Dato(761), 18, 2)
		Dato(762) = FormattaADestra(Dato(762), 18, 2)
		Dato(763) = FormattaADestra(Dato(763), 18, 2)
		Dato(764) = FormattaADestra(Dato(764), 18, 2)
		Dato(765) = FormattaADestra(Dato(765), 18, 2)
		Dato(766) = FormattaADestra(Dato(766), 18, 2)
		Dato(767) = FormattaADestra(Dato(767), 18, 2)
		Dato(771) = FormattaADestra(Dato(771), 18, 2)
		Dato(772) = FormattaADestra(Dato(772), 18, 2)
		Dato(773) = FormattaADestra(Dato(773), 18, 2)
		Dato(774) = FormattaADestra(Dato(774), 18, 2)
		Dato(775) = FormattaADestra(Dato(775), 18, 2)
		' The range 781 to 786 is inclusive: six fields formatted with 8 and 2, all drawn on row
		' 617.
		For i = 781 To 786
			Dato(i) = FormattaADestra(Dato(i), 8, 2)
		Next

		If Prova Then
			Dato(722) = "01/01/2026"
			Dato(723) = "01/01/2026"
			Dato(735) = "01/01/2026"
			Dato(736) = "01/01/2026"
			Dato(788) = "01/01/2026"
			Dato(789) = "01/01/2026"
		End If

		' Normalises DatoG in place before drawing. Listed indexes become checkbox marks, and
		' every other index only has an exact "0" blanked.
		For i = 1 To 73
			Select Case i
				' Each listed index is drawn at x 139, 175, 204, 206, 236 or 509, and every DatoG
				' field at those positions is in this list. Adding or moving a checkbox position
				' means updating this list to match.
				Case 1, 4, 5, 9, 11, 12, 13, 14, 18, 20,
					 21, 22, 23, 27, 29, 30, 31, 32, 36, 38,
					 39, 40, 41, 45, 47, 48, 49, 50, 54, 56,
					 57, 58, 59, 63, 65, 66, 67, 68, 72
					' Len returns an Integer and is compared with the string "0", which Visual
					' Basic converts to a number here. Len of Nothing is 0, so empty or missing
					' entries are skipped and drawn as nothing.
					If Len(DatoG(i)) > "0" Then
						If DatoG(i) <> "X" Then
							' The string is converted implicitly to Boolean. "True" or a nonzero
							' number such as "1" gives "X", while "False" or "0" gives an empty
							' string. An entry already equal to "X" is left untouched by the check
							' above.
							If DatoG(i) Then
								DatoG(i) = "X"
							Else
								DatoG(i) = ""
							End If
						End If
					End If
				Case Else
					' Non-checkbox entries keep their text, except that an exact "0" is blanked so
					' no zero is printed.
					If DatoG(i) = "0" Then DatoG(i) = ""
			End Select
		Next

		' Vertical position shared by every field in the current row; it is reassigned at the
		' start of each row and grows from 76 to 810 in drawing order.
		Dim ValoreY As Integer

		' The first DatoG row holds only indexes 1 to 3, at x 139, 260 and 432.
		ValoreY = 76
		CoordinateFO = New PointF(139, ValoreY)
		CoordinateWI = ConvertCoordinates(CoordinateFO, myPage, 96, 96)
		GRAPH.DrawString(DatoG(1), CarattereFoglio8, Brushes.Black, CoordinateWI)

		CoordinateFO = New PointF(260, ValoreY)
		CoordinateWI = ConvertCoordinates(CoordinateFO, myPage, 96, 96)
		GRAPH.DrawString(DatoG(2), CarattereFoglio8, Brushes.Black, CoordinateWI)

		CoordinateFO = New PointF(432, ValoreY)
		CoordinateWI = ConvertCoordinates(CoordinateFO, myPage, 96, 96)
		GRAPH.DrawString(DatoG(3), CarattereFoglio8, Brushes.Black, CoordinateWI)


		' The second row holds indexes 4 to 10. Index 5 sits at x 204, not the 175 used in the
		' rows below.
		ValoreY = 88
		CoordinateFO = New PointF(139, ValoreY)
		CoordinateWI = ConvertCoordinates(CoordinateFO, myPage, 96, 96)
		GRAPH.DrawString(DatoG(4), CarattereFoglio8, Brushes.Black, CoordinateWI)

		CoordinateFO = New PointF(204, ValoreY)
		CoordinateWI = ConvertCoordinates(CoordinateFO, myPage, 96, 96)
		GRAPH.DrawString(DatoG(5), CarattereFoglio8, Brushes.Black, CoordinateWI)

		CoordinateFO = New PointF(260, ValoreY)
		CoordinateWI = ConvertCoordinates(CoordinateFO, myPage, 96, 96)
		GRAPH.DrawString(DatoG(6), CarattereFoglio8, Brushes.Black, CoordinateWI)

		CoordinateFO = New PointF(432, ValoreY)
		CoordinateWI = ConvertCoordinates(CoordinateFO, myPage, 96, 96)
		GRAPH.DrawString(DatoG(7), CarattereFoglio8, Brushes.Black, CoordinateWI)

		CoordinateFO = New PointF(473, ValoreY)
		CoordinateWI = ConvertCoordinates(CoordinateFO, myPage, 96, 96)
		GRAPH.DrawString(DatoG(8), CarattereFoglio8, Brushes.Black, CoordinateWI)

		CoordinateFO = New PointF(509, ValoreY)
		CoordinateWI = ConvertCoordinates(CoordinateFO, myPage, 96, 96)
		GRAPH.DrawString(DatoG(9), CarattereFoglio8, Brushes.Black, CoordinateWI)

		CoordinateFO = New PointF(545, ValoreY)
		CoordinateWI = ConvertCoordinates(CoordinateFO, myPage, 96, 96)
		GRAPH.DrawString(DatoG(10), CarattereFoglio8, Brushes.Black, CoordinateWI)

		' Rows 100 to 172 step by 12 and each holds nine consecutive indexes at x 139, 175, 206,
		' 236, 260, 432, 473, 509 and 545. The row with step k from 100 starts at index 11 + 9k.
		' For example, y 136 gives k = 3 and starts with index 38.
		ValoreY = 100
		CoordinateFO = New PointF(139, ValoreY)
		CoordinateWI = ConvertCoordinates(CoordinateFO, myPage, 96, 96)
		GRAPH.DrawString(DatoG(11), CarattereFoglio8, Brushes.Black, CoordinateWI)

		CoordinateFO = New PointF(175, ValoreY)
		CoordinateWI = ConvertCoordinates(CoordinateFO, myPage, 96, 96)
		GRAPH.DrawString(DatoG(12), CarattereFoglio8, Brushes.Black, CoordinateWI)

		CoordinateFO = New PointF(206, ValoreY)
		CoordinateWI = ConvertCoordinates(CoordinateFO, myPage, 96, 96)
		GRAPH.DrawString(DatoG(13), CarattereFoglio8, Brushes.Black, CoordinateWI)

		CoordinateFO = New PointF(236, ValoreY)
		CoordinateWI = ConvertCoordinates(CoordinateFO, myPage, 96, 96)
		GRAPH.DrawString(DatoG(14), CarattereFoglio8, Brushes.Black, CoordinateWI)

		CoordinateFO = New PointF(260, ValoreY)
		CoordinateWI = ConvertCoordinates(CoordinateFO, myPage, 96, 96)
		GRAPH.DrawString(DatoG(15), CarattereFoglio8, Brushes.Black, CoordinateWI)

		CoordinateFO = New PointF(432, ValoreY)
		CoordinateWI = ConvertCoordinates(CoordinateFO, myPage, 96, 96)
		GRAPH.DrawString(DatoG(16), CarattereFoglio8, Brushes.Black, CoordinateWI)

		CoordinateFO = New PointF(473, ValoreY)
		CoordinateWI = ConvertCoordinates(CoordinateFO, myPage, 96, 96)
		GRAPH.DrawString(DatoG(17), CarattereFoglio8, Brushes.Black, CoordinateWI)

		CoordinateFO = New PointF(509, ValoreY)
		CoordinateWI = ConvertCoordinates(CoordinateFO, myPage, 96, 96)
		GRAPH.DrawString(DatoG(18), CarattereFoglio8, Brushes.Black, CoordinateWI)

		CoordinateFO = New PointF(545, ValoreY)
		CoordinateWI = ConvertCoordinates(CoordinateFO, myPage, 96, 96)
		GRAPH.DrawString(DatoG(19), CarattereFoglio8, Brushes.Black, CoordinateWI)

		' Third full row: indexes 20 to 28, with 20 to 23 and 27 in the checkbox list.
		ValoreY = 112
		CoordinateFO = New PointF(139, ValoreY)
		CoordinateWI = ConvertCoordinates(CoordinateFO, myPage, 96, 96)
		GRAPH.DrawString(DatoG(20), CarattereFoglio8, Brushes.Black, CoordinateWI)

		CoordinateFO = New PointF(175, ValoreY)
		CoordinateWI = ConvertCoordinates(CoordinateFO, myPage, 96, 96)
		GRAPH.DrawString(DatoG(21), CarattereFoglio8, Brushes.Black, CoordinateWI)

		CoordinateFO = New PointF(206, ValoreY)
		CoordinateWI = ConvertCoordinates(CoordinateFO, myPage, 96, 96)
		GRAPH.DrawString(DatoG(22), CarattereFoglio8, Brushes.Black, CoordinateWI)

		CoordinateFO = New PointF(236, ValoreY)
		CoordinateWI = ConvertCoordinates(CoordinateFO, myPage, 96, 96)
		GRAPH.DrawString(DatoG(23), CarattereFoglio8, Brushes.Black, CoordinateWI)

		CoordinateFO = New PointF(260, ValoreY)
		CoordinateWI = ConvertCoordinates(CoordinateFO, myPage, 96, 96)
		GRAPH.DrawString(DatoG(24), CarattereFoglio8, Brushes.Black, CoordinateWI)

		CoordinateFO = New PointF(432, ValoreY)
		CoordinateWI = ConvertCoordinates(CoordinateFO, myPage, 96, 96)
		GRAPH.DrawString(DatoG(25), CarattereFoglio8, Brushes.Black, CoordinateWI)

		CoordinateFO = New PointF(473, ValoreY)
		CoordinateWI = ConvertCoordinates(CoordinateFO, myPage, 96, 96)
		GRAPH.DrawString(DatoG(26), CarattereFoglio8, Brushes.Black, CoordinateWI)

		CoordinateFO = New PointF(509, ValoreY)
		CoordinateWI = ConvertCoordinates(CoordinateFO, myPage, 96, 96)
		GRAPH.DrawString(DatoG(27), CarattereFoglio8, Brushes.Black, CoordinateWI)

		CoordinateFO = New PointF(545, ValoreY)
		CoordinateWI = ConvertCoordinates(CoordinateFO, myPage, 96, 96)
		GRAPH.DrawString(DatoG(28), CarattereFoglio8, Brushes.Black, CoordinateWI)

		' Fourth full row: indexes 29 to 37, with 29 to 32 and 36 as checkbox fields.
		ValoreY = 124
		CoordinateFO = New PointF(139, ValoreY)
		CoordinateWI = ConvertCoordinates(CoordinateFO, myPage, 96, 96)
		GRAPH.DrawString(DatoG(29), CarattereFoglio8, Brushes.Black, CoordinateWI)

		CoordinateFO = New PointF(175, ValoreY)
		CoordinateWI = ConvertCoordinates(CoordinateFO, myPage, 96, 96)
		GRAPH.DrawString(DatoG(30), CarattereFoglio8, Brushes.Black, CoordinateWI)

		CoordinateFO = New PointF(206, ValoreY)
		CoordinateWI = ConvertCoordinates(CoordinateFO, myPage, 96, 96)
		GRAPH.DrawString(DatoG(31), CarattereFoglio8, Brushes.Black, CoordinateWI)

		CoordinateFO = New PointF(236, ValoreY)
		CoordinateWI = ConvertCoordinates(CoordinateFO, myPage, 96, 96)
		GRAPH.DrawString(DatoG(32), CarattereFoglio8, Brushes.Black, CoordinateWI)

		CoordinateFO = New PointF(260, ValoreY)
		CoordinateWI = ConvertCoordinates(CoordinateFO, myPage, 96, 96)
		GRAPH.DrawString(DatoG(33), CarattereFoglio8, Brushes.Black, CoordinateWI)

		CoordinateFO = New PointF(432, ValoreY)
		CoordinateWI = ConvertCoordinates(CoordinateFO, myPage, 96, 96)
		GRAPH.DrawString(DatoG(34), CarattereFoglio8, Brushes.Black, CoordinateWI)

		CoordinateFO = New PointF(473, ValoreY)
		CoordinateWI = ConvertCoordinates(CoordinateFO, myPage, 96, 96)
		GRAPH.DrawString(DatoG(35), CarattereFoglio8, Brushes.Black, CoordinateWI)

		CoordinateFO = New PointF(509, ValoreY)
		CoordinateWI = ConvertCoordinates(CoordinateFO, myPage, 96, 96)
		GRAPH.DrawString(DatoG(36), CarattereFoglio8, Brushes.Black, CoordinateWI)

		CoordinateFO = New PointF(545, ValoreY)
		CoordinateWI = ConvertCoordinates(CoordinateFO, myPage, 96, 96)
		GRAPH.DrawString(DatoG(37), CarattereFoglio8, Brushes.Black, CoordinateWI)

		' Fifth full row: indexes 38 to 46, with 38 to 41 and 45 as checkbox fields.
		ValoreY = 136
		CoordinateFO = New PointF(139, ValoreY)
		CoordinateWI = ConvertCoordinates(CoordinateFO, myPage, 96, 96)
		GRAPH.DrawString(DatoG(38), CarattereFoglio8, Brushes.Black, CoordinateWI)

		CoordinateFO = New PointF(175, ValoreY)
		CoordinateWI = ConvertCoordinates(CoordinateFO, myPage, 96, 96)
		GRAPH.DrawString(DatoG(39), CarattereFoglio8, Brushes.Black, CoordinateWI)

		CoordinateFO = New PointF(206, ValoreY)
		CoordinateWI = ConvertCoordinates(CoordinateFO, myPage, 96, 96)
		GRAPH.DrawString(DatoG(40), CarattereFoglio8, Brushes.Black, CoordinateWI)

		CoordinateFO = New PointF(236, ValoreY)
		CoordinateWI = ConvertCoordinates(CoordinateFO, myPage, 96, 96)
		GRAPH.DrawString(DatoG(41), CarattereFoglio8, Brushes.Black, CoordinateWI)

		CoordinateFO = New PointF(260, ValoreY)
		CoordinateWI = ConvertCoordinates(CoordinateFO, myPage, 96, 96)
		GRAPH.DrawString(DatoG(42), CarattereFoglio8, Brushes.Black, CoordinateWI)

		CoordinateFO = New PointF(432, ValoreY)
		CoordinateWI = ConvertCoordinates(CoordinateFO, myPage, 96, 96)
		GRAPH.DrawString(DatoG(43), CarattereFoglio8, Brushes.Black, CoordinateWI)

		CoordinateFO = New PointF(473, ValoreY)
		CoordinateWI = ConvertCoordinates(CoordinateFO, myPage, 96, 96)
		GRAPH.DrawString(DatoG(44), CarattereFoglio8, Brushes.Black, CoordinateWI)

		CoordinateFO = New PointF(509, ValoreY)
		CoordinateWI = ConvertCoordinates(CoordinateFO, myPage, 96, 96)
		GRAPH.DrawString(DatoG(45), CarattereFoglio8, Brushes.Black, CoordinateWI)

		CoordinateFO = New PointF(545, ValoreY)
		CoordinateWI = ConvertCoordinates(CoordinateFO, myPage, 96, 96)
		GRAPH.DrawString(DatoG(46), CarattereFoglio8, Brushes.Black, CoordinateWI)

		' Sixth full row: indexes 47 to 55, with 47 to 50 and 54 as checkbox fields.
		ValoreY = 148
		CoordinateFO = New PointF(139, ValoreY)
		CoordinateWI = ConvertCoordinates(CoordinateFO, myPage, 96, 96)
		GRAPH.DrawString(DatoG(47), CarattereFoglio8, Brushes.Black, CoordinateWI)

		CoordinateFO = New PointF(175, ValoreY)
		CoordinateWI = ConvertCoordinates(CoordinateFO, myPage, 96, 96)
		GRAPH.DrawString(DatoG(48), CarattereFoglio8, Brushes.Black, CoordinateWI)

		CoordinateFO = New PointF(206, ValoreY)
		CoordinateWI = ConvertCoordinates(CoordinateFO, myPage, 96, 96)
		GRAPH.DrawString(DatoG(49), CarattereFoglio8, Brushes.Black, CoordinateWI)

		CoordinateFO = New PointF(236, ValoreY)
		CoordinateWI = ConvertCoordinates(CoordinateFO, myPage, 96, 96)
		GRAPH.DrawString(DatoG(50), CarattereFoglio8, Brushes.Black, CoordinateWI)

		CoordinateFO = New PointF(260, ValoreY)
		CoordinateWI = ConvertCoordinates(CoordinateFO, myPage, 96, 96)
		GRAPH.DrawString(DatoG(51), CarattereFoglio8, Brushes.Black, CoordinateWI)

		CoordinateFO = New PointF(432, ValoreY)
		CoordinateWI = ConvertCoordinates(CoordinateFO, myPage, 96, 96)
		GRAPH.DrawString(DatoG(52), CarattereFoglio8, Brushes.Black, CoordinateWI)

		CoordinateFO = New PointF(473, ValoreY)
		CoordinateWI = ConvertCoordinates(CoordinateFO, myPage, 96, 96)
		GRAPH.DrawString(DatoG(53), CarattereFoglio8, Brushes.Black, CoordinateWI)

		CoordinateFO = New PointF(509, ValoreY)
		CoordinateWI = ConvertCoordinates(CoordinateFO, myPage, 96, 96)
		GRAPH.DrawString(DatoG(54), CarattereFoglio8, Brushes.Black, CoordinateWI)

		CoordinateFO = New PointF(545, ValoreY)
		CoordinateWI = ConvertCoordinates(CoordinateFO, myPage, 96, 96)
		GRAPH.DrawString(DatoG(55), CarattereFoglio8, Brushes.Black, CoordinateWI)

		' Seventh full row: indexes 56 to 64, with 56 to 59 and 63 as checkbox fields.
		ValoreY = 160
		CoordinateFO = New PointF(139, ValoreY)
		CoordinateWI = ConvertCoordinates(CoordinateFO, myPage, 96, 96)
		GRAPH.DrawString(DatoG(56), CarattereFoglio8, Brushes.Black, CoordinateWI)

		CoordinateFO = New PointF(175, ValoreY)
		CoordinateWI = ConvertCoordinates(CoordinateFO, myPage, 96, 96)
		GRAPH.DrawString(DatoG(57), CarattereFoglio8, Brushes.Black, CoordinateWI)

		CoordinateFO = New PointF(206, ValoreY)
		CoordinateWI = ConvertCoordinates(CoordinateFO, myPage, 96, 96)
		GRAPH.DrawString(DatoG(58), CarattereFoglio8, Brushes.Black, CoordinateWI)

		CoordinateFO = New PointF(236, ValoreY)
		CoordinateWI = ConvertCoordinates(CoordinateFO, myPage, 96, 96)
		GRAPH.DrawString(DatoG(59), CarattereFoglio8, Brushes.Black, CoordinateWI)

		CoordinateFO = New PointF(260, ValoreY)
		CoordinateWI = ConvertCoordinates(CoordinateFO, myPage, 96, 96)
		GRAPH.DrawString(DatoG(60), CarattereFoglio8, Brushes.Black, CoordinateWI)

		CoordinateFO = New PointF(432, ValoreY)
		CoordinateWI = ConvertCoordinates(CoordinateFO, myPage, 96, 96)
		GRAPH.DrawString(DatoG(61), CarattereFoglio8, Brushes.Black, CoordinateWI)

		CoordinateFO = New PointF(473, ValoreY)
		CoordinateWI = ConvertCoordinates(CoordinateFO, myPage, 96, 96)
		GRAPH.DrawString(DatoG(62), CarattereFoglio8, Brushes.Black, CoordinateWI)

		CoordinateFO = New PointF(509, ValoreY)
		CoordinateWI = ConvertCoordinates(CoordinateFO, myPage, 96, 96)
		GRAPH.DrawString(DatoG(63), CarattereFoglio8, Brushes.Black, CoordinateWI)

		CoordinateFO = New PointF(545, ValoreY)
		CoordinateWI = ConvertCoordinates(CoordinateFO, myPage, 96, 96)
		GRAPH.DrawString(DatoG(64), CarattereFoglio8, Brushes.Black, CoordinateWI)

		' Last DatoG row: indexes 65 to 73, with 65 to 68 and 72 as checkbox fields. Index 73 is
		' the highest DatoG index read.
		ValoreY = 172
		CoordinateFO = New PointF(139, ValoreY)
		CoordinateWI = ConvertCoordinates(CoordinateFO, myPage, 96, 96)
		GRAPH.DrawString(DatoG(65), CarattereFoglio8, Brushes.Black, CoordinateWI)

		CoordinateFO = New PointF(175, ValoreY)
		CoordinateWI = ConvertCoordinates(CoordinateFO, myPage, 96, 96)
		GRAPH.DrawString(DatoG(66), CarattereFoglio8, Brushes.Black, CoordinateWI)

		CoordinateFO = New PointF(206, ValoreY)
		CoordinateWI = ConvertCoordinates(CoordinateFO, myPage, 96, 96)
		GRAPH.DrawString(DatoG(67), CarattereFoglio8, Brushes.Black, CoordinateWI)

		CoordinateFO = New PointF(236, ValoreY)
		CoordinateWI = ConvertCoordinates(CoordinateFO, myPage, 96, 96)
		GRAPH.DrawString(DatoG(68), CarattereFoglio8, Brushes.Black, CoordinateWI)

		CoordinateFO = New PointF(260, ValoreY)
		CoordinateWI = ConvertCoordinates(CoordinateFO, myPage, 96, 96)
		GRAPH.DrawString(DatoG(69), CarattereFoglio8, Brushes.Black, CoordinateWI)

		CoordinateFO = New PointF(432, ValoreY)
		CoordinateWI = ConvertCoordinates(CoordinateFO, myPage, 96, 96)
		GRAPH.DrawString(DatoG(70), CarattereFoglio8, Brushes.Black, CoordinateWI)

		CoordinateFO = New PointF(473, ValoreY)
		CoordinateWI = ConvertCoordinates(CoordinateFO, myPage, 96, 96)
		GRAPH.DrawString(DatoG(71), CarattereFoglio8, Brushes.Black, CoordinateWI)

		CoordinateFO = New PointF(509, ValoreY)
		CoordinateWI = ConvertCoordinates(CoordinateFO, myPage, 96, 96)
		GRAPH.DrawString(DatoG(72), CarattereFoglio8, Brushes.Black, CoordinateWI)

		CoordinateFO = New PointF(545, ValoreY)
		CoordinateWI = ConvertCoordinates(CoordinateFO, myPage, 96, 96)
		GRAPH.DrawString(DatoG(73), CarattereFoglio8, Brushes.Black, CoordinateWI)

		' The Dato block starts here. Its left column is x 132 down to row 650 and x 125 from row
		' 690. Indexes 702 and 703 may have been blanked at the top when they were "0".
		ValoreY = 210
		CoordinateFO = New PointF(132, ValoreY)
		CoordinateWI = ConvertCoordinates(CoordinateFO, myPage, 96, 96)
		GRAPH.DrawString(Dato(701), CarattereFoglio8, Brushes.Black, CoordinateWI)
		CoordinateFO = New PointF(226, ValoreY)
		CoordinateWI = ConvertCoordinates(CoordinateFO, myPage, 96, 96)
		GRAPH.DrawString(Dato(702), CarattereFoglio8, Brushes.Black, CoordinateWI)

		CoordinateFO = New PointF(298, ValoreY)
		CoordinateWI = ConvertCoordinates(CoordinateFO, myPage, 96, 96)
		GRAPH.DrawString(Dato(703), CarattereFoglio8, Brushes.Black, CoordinateWI)

		CoordinateFO = New PointF(356, ValoreY)
		CoordinateWI = ConvertCoordinates(CoordinateFO, myPage, 96, 96)
		GRAPH.DrawString(Dato(704), CarattereFoglio8, Brushes.Black, CoordinateWI)

		' Index 706, drawn at x 356, holds the DaBooleanAX result computed above.
		ValoreY = 233
		CoordinateFO = New PointF(132, ValoreY)
		CoordinateWI = ConvertCoordinates(CoordinateFO, myPage, 96, 96)
		GRAPH.DrawString(Dato(705), CarattereFoglio8, Brushes.Black, CoordinateWI)
		CoordinateFO = New PointF(356, ValoreY)
		CoordinateWI = ConvertCoordinates(CoordinateFO, myPage, 96, 96)
		GRAPH.DrawString(Dato(706), CarattereFoglio8, Brushes.Black, CoordinateWI)

		' Indexes 708 to 710 on this row were blanked when they were exactly "0".
		ValoreY = 256
		CoordinateFO = New PointF(132, ValoreY)
		CoordinateWI = ConvertCoordinates(CoordinateFO, myPage, 96, 96)
		GRAPH.DrawString(Dato(707), CarattereFoglio8, Brushes.Black, CoordinateWI)
		CoordinateFO = New PointF(322, ValoreY)
		CoordinateWI = ConvertCoordinates(CoordinateFO, myPage, 96, 96)
		GRAPH.DrawString(Dato(708), CarattereFoglio8, Brushes.Black, CoordinateWI)
		CoordinateFO = New PointF(413, ValoreY)
		CoordinateWI = ConvertCoordinates(CoordinateFO, myPage, 96, 96)
		GRAPH.DrawString(Dato(709), CarattereFoglio8, Brushes.Black, CoordinateWI)
		CoordinateFO = New PointF(486, ValoreY)
		CoordinateWI = ConvertCoordinates(CoordinateFO, myPage, 96, 96)
		GRAPH.DrawString(Dato(710), CarattereFoglio8, Brushes.Black, CoordinateWI)

		' Index 711 was formatted with 11 and 2, index 712 is drawn as received, and 713 is the
		' DaBooleanAX result.
		ValoreY = 280
		CoordinateFO = New PointF(132, ValoreY)
		CoordinateWI = ConvertCoordinates(CoordinateFO, myPage, 96, 96)
		GRAPH.DrawString(Dato(711), CarattereFoglio8, Brushes.Black, CoordinateWI)
		CoordinateFO = New PointF(266, ValoreY)
		CoordinateWI = ConvertCoordinates(CoordinateFO, myPage, 96, 96)
		GRAPH.DrawString(Dato(712), CarattereFoglio8, Brushes.Black, CoordinateWI)
		CoordinateFO = New PointF(486, ValoreY)
		CoordinateWI = ConvertCoordinates(CoordinateFO, myPage, 96, 96)
		GRAPH.DrawString(Dato(713), CarattereFoglio8, Brushes.Black, CoordinateWI)

		' Row 317 holds four plain or formatted fields followed by two dates, 722 and 723, each
		' split into separate cells.
		ValoreY = 317
		CoordinateFO = New PointF(132, ValoreY)
		CoordinateWI = ConvertCoordinates(CoordinateFO, myPage, 96, 96)
		GRAPH.DrawString(Dato(718), CarattereFoglio8, Brushes.Black, CoordinateWI)
		CoordinateFO = New PointF(170, ValoreY)
		CoordinateWI = ConvertCoordinates(CoordinateFO, myPage, 96, 96)
		GRAPH.DrawString(Dato(719), CarattereFoglio8, Brushes.Black, CoordinateWI)
		CoordinateFO = New PointF(250, ValoreY)
		CoordinateWI = ConvertCoordinates(CoordinateFO, myPage, 96, 96)
		GRAPH.DrawString(Dato(720), CarattereFoglio8, Brushes.Black, CoordinateWI)
		CoordinateFO = New PointF(336, ValoreY)
		CoordinateWI = ConvertCoordinates(CoordinateFO, myPage, 96, 96)
		GRAPH.DrawString(Dato(721), CarattereFoglio8, Brushes.Black, CoordinateWI)
		' A date is printed only when the text is non-empty and IsDate accepts it. Otherwise its
		' three cells stay blank, and the other fields still print. Format with "00" pads to at
		' least two digits, so day 5 prints as "05", and a four-digit year prints in full because
		' "00" only sets a minimum.
		If Len(Dato(722)) > 0 Then
			If IsDate(Dato(722)) Then
				CoordinateFO = New PointF(386, ValoreY)
				CoordinateWI = ConvertCoordinates(CoordinateFO, myPage, 96, 96)
				' CDate parses the text again for each part, using the same culture rules that
				' IsDate just checked.
				GRAPH.DrawString(Format(CDate(Dato(722)).Day, "00"), CarattereFoglio8, Brushes.Black, CoordinateWI)
				CoordinateFO = New PointF(405, ValoreY)
				CoordinateWI = ConvertCoordinates(CoordinateFO, myPage, 96, 96)
				GRAPH.DrawString(Format(CDate(Dato(722)).Month, "00"), CarattereFoglio8, Brushes.Black, CoordinateWI)
				CoordinateFO = New PointF(430, ValoreY)
				CoordinateWI = ConvertCoordinates(CoordinateFO, myPage, 96, 96)
				GRAPH.DrawString(Format(CDate(Dato(722)).Year, "00"), CarattereFoglio8, Brushes.Black, CoordinateWI)
			End If
		End If
		If Len(Dato(723)) > 0 Then
			If IsDate(Dato(723)) Then
				CoordinateFO = New PointF(486, ValoreY)
				CoordinateWI = ConvertCoordinates(CoordinateFO, myPage, 96, 96)
				GRAPH.DrawString(Format(CDate(Dato(723)).Day, "00"), CarattereFoglio8, Brushes.Black, CoordinateWI)
				CoordinateFO = New PointF(508, ValoreY)
				CoordinateWI = ConvertCoordinates(CoordinateFO, myPage, 96, 96)
				GRAPH.DrawString(Format(CDate(Dato(723)).Month, "00"), CarattereFoglio8, Brushes.Black, CoordinateWI)
				CoordinateFO = New PointF(530, ValoreY)
				CoordinateWI = ConvertCoordinates(CoordinateFO, myPage, 96, 96)
				GRAPH.DrawString(Format(CDate(Dato(723)).Year, "00"), CarattereFoglio8, Brushes.Black, CoordinateWI)
			End If
		End If

		' Row 354 holds index 724 as received and the four formatted amounts 725 to 728.
		ValoreY = 354
		CoordinateFO = New PointF(132, ValoreY)
		CoordinateWI = ConvertCoordinates(CoordinateFO, myPage, 96, 96)
		GRAPH.DrawString(Dato(724), CarattereFoglio8, Brushes.Black, CoordinateWI)
		CoordinateFO = New PointF(186, ValoreY)
		CoordinateWI = ConvertCoordinates(CoordinateFO, myPage, 96, 96)
		GRAPH.DrawString(Dato(725), CarattereFoglio8, Brushes.Black, CoordinateWI)
		CoordinateFO = New PointF(272, ValoreY)
		CoordinateWI = ConvertCoordinates(CoordinateFO, myPage, 96, 96)
		GRAPH.DrawString(Dato(726), CarattereFoglio8, Brushes.Black, CoordinateWI)
		CoordinateFO = New PointF(359, ValoreY)
		CoordinateWI = ConvertCoordinates(CoordinateFO, myPage, 96, 96)
		GRAPH.DrawString(Dato(727), CarattereFoglio8, Brushes.Black, CoordinateWI)
		CoordinateFO = New PointF(445, ValoreY)
		CoordinateWI = ConvertCoordinates(CoordinateFO, myPage, 96, 96)
		GRAPH.DrawString(Dato(728), CarattereFoglio8, Brushes.Black, CoordinateWI)

		' Row 388 follows the layout of row 317: 731 to 734, then two split dates. Index 734 may
		' have been blanked when it was "0".
		ValoreY = 388
		CoordinateFO = New PointF(132, ValoreY)
		CoordinateWI = ConvertCoordinates(CoordinateFO, myPage, 96, 96)
		GRAPH.DrawString(Dato(731), CarattereFoglio8, Brushes.Black, CoordinateWI)
		CoordinateFO = New PointF(170, ValoreY)
		CoordinateWI = ConvertCoordinates(CoordinateFO, myPage, 96, 96)
		GRAPH.DrawString(Dato(732), CarattereFoglio8, Brushes.Black, CoordinateWI)
		CoordinateFO = New PointF(250, ValoreY)
		CoordinateWI = ConvertCoordinates(CoordinateFO, myPage, 96, 96)
		GRAPH.DrawString(Dato(733), CarattereFoglio8, Brushes.Black, CoordinateWI)
		CoordinateFO = New PointF(336, ValoreY)
		CoordinateWI = ConvertCoordinates(CoordinateFO, myPage, 96, 96)
		GRAPH.DrawString(Dato(734), CarattereFoglio8, Brushes.Black, CoordinateWI)

		' The x positions for 735 are 386, 409 and 432, slightly different from the 386, 405 and
		' 430 used for 722. Each date block keeps its own offsets.
		If Len(Dato(735)) > 0 Then
			If IsDate(Dato(735)) Then
				CoordinateFO = New PointF(386, ValoreY)
				CoordinateWI = ConvertCoordinates(CoordinateFO, myPage, 96, 96)
				GRAPH.DrawString(Format(CDate(Dato(735)).Day, "00"), CarattereFoglio8, Brushes.Black, CoordinateWI)
				CoordinateFO = New PointF(409, ValoreY)
				CoordinateWI = ConvertCoordinates(CoordinateFO, myPage, 96, 96)
				GRAPH.DrawString(Format(CDate(Dato(735)).Month, "00"), CarattereFoglio8, Brushes.Black, CoordinateWI)
				CoordinateFO = New PointF(432, ValoreY)
				CoordinateWI = ConvertCoordinates(CoordinateFO, myPage, 96, 96)
				GRAPH.DrawString(Format(CDate(Dato(735)).Year, "00"), CarattereFoglio8, Brushes.Black, CoordinateWI)
			End If
		End If
		' Index 736 is split at x 487, 512 and 534.
		If Len(Dato(736)) > 0 Then
			If IsDate(Dato(736)) Then
				CoordinateFO = New PointF(487, ValoreY)
				CoordinateWI = ConvertCoordinates(CoordinateFO, myPage, 96, 96)
				GRAPH.DrawString(Format(CDate(Dato(736)).Day, "00"), CarattereFoglio8, Brushes.Black, CoordinateWI)
				CoordinateFO = New PointF(512, ValoreY)
				CoordinateWI = ConvertCoordinates(CoordinateFO, myPage, 96, 96)
				GRAPH.DrawString(Format(CDate(Dato(736)).Month, "00"), CarattereFoglio8, Brushes.Black, CoordinateWI)
				CoordinateFO = New PointF(534, ValoreY)
				CoordinateWI = ConvertCoordinates(CoordinateFO, myPage, 96, 96)
				GRAPH.DrawString(Format(CDate(Dato(736)).Year, "00"), CarattereFoglio8, Brushes.Black, CoordinateWI)
			End If
		End If

		' Row 425 holds index 737 as received, the formatted 738 to 740, and 741, which may have
		' been blanked.
		ValoreY = 425
		CoordinateFO = New PointF(132, ValoreY)
		CoordinateWI = ConvertCoordinates(CoordinateFO, myPage, 96, 96)
		GRAPH.DrawString(Dato(737), CarattereFoglio8, Brushes.Black, CoordinateWI)
		CoordinateFO = New PointF(175, ValoreY)
		CoordinateWI = ConvertCoordinates(CoordinateFO, myPage, 96, 96)
		GRAPH.DrawString(Dato(738), CarattereFoglio8, Brushes.Black, CoordinateWI)
		CoordinateFO = New PointF(255, ValoreY)
		CoordinateWI = ConvertCoordinates(CoordinateFO, myPage, 96, 96)
		GRAPH.DrawString(Dato(739), CarattereFoglio8, Brushes.Black, CoordinateWI)
		CoordinateFO = New PointF(342, ValoreY)
		CoordinateWI = ConvertCoordinates(CoordinateFO, myPage, 96, 96)
		GRAPH.DrawString(Dato(740), CarattereFoglio8, Brushes.Black, CoordinateWI)
		CoordinateFO = New PointF(429, ValoreY)
		CoordinateWI = ConvertCoordinates(CoordinateFO, myPage, 96, 96)
		GRAPH.DrawString(Dato(741), CarattereFoglio8, Brushes.Black, CoordinateWI)

		' Row 449 alternates unformatted odd indexes with formatted even ones, in pairs at x
		' 132/170, 261/300 and 391/429.
		ValoreY = 449
		CoordinateFO = New PointF(132, ValoreY)
		CoordinateWI = ConvertCoordinates(CoordinateFO, myPage, 96, 96)
		GRAPH.DrawString(Dato(751), CarattereFoglio8, Brushes.Black, CoordinateWI)
		CoordinateFO = New PointF(170, ValoreY)
		CoordinateWI = ConvertCoordinates(CoordinateFO, myPage, 96, 96)
		GRAPH.DrawString(Dato(752), CarattereFoglio8, Brushes.Black, CoordinateWI)
		CoordinateFO = New PointF(261, ValoreY)
		CoordinateWI = ConvertCoordinates(CoordinateFO, myPage, 96, 96)
		GRAPH.DrawString(Dato(753), CarattereFoglio8, Brushes.Black, CoordinateWI)
		CoordinateFO = New PointF(300, ValoreY)
		CoordinateWI = ConvertCoordinates(CoordinateFO, myPage, 96, 96)
		GRAPH.DrawString(Dato(754), CarattereFoglio8, Brushes.Black, CoordinateWI)
		CoordinateFO = New PointF(391, ValoreY)
		CoordinateWI = ConvertCoordinates(CoordinateFO, myPage, 96, 96)
		GRAPH.DrawString(Dato(755), CarattereFoglio8, Brushes.Black, CoordinateWI)
		CoordinateFO = New PointF(429, ValoreY)
		CoordinateWI = ConvertCoordinates(CoordinateFO, myPage, 96, 96)
		GRAPH.DrawString(Dato(756), CarattereFoglio8, Brushes.Black, CoordinateWI)

		' Rows 485 to 570 use columns x 132, 240 and 351, plus 458 on the first row. The values
		' come from the 18-wide formatting, except index 776, which is drawn as received.
		ValoreY = 485
		CoordinateFO = New PointF(132, ValoreY)
		CoordinateWI = ConvertCoordinates(CoordinateFO, myPage, 96, 96)
		GRAPH.DrawString(Dato(761), CarattereFoglio8, Brushes.Black, CoordinateWI)
		CoordinateFO = New PointF(240, ValoreY)
		CoordinateWI = ConvertCoordinates(CoordinateFO, myPage, 96, 96)
		GRAPH.DrawString(Dato(762), CarattereFoglio8, Brushes.Black, CoordinateWI)
		CoordinateFO = New PointF(351, ValoreY)
		CoordinateWI = ConvertCoordinates(CoordinateFO, myPage, 96, 96)
		GRAPH.DrawString(Dato(763), CarattereFoglio8, Brushes.Black, CoordinateWI)
		CoordinateFO = New PointF(458, ValoreY)
		CoordinateWI = ConvertCoordinates(CoordinateFO, myPage, 96, 96)
		GRAPH.DrawString(Dato(764), CarattereFoglio8, Brushes.Black, CoordinateWI)

		ValoreY = 510
		CoordinateFO = New PointF(132, ValoreY)
		CoordinateWI = ConvertCoordinates(CoordinateFO, myPage, 96, 96)
		GRAPH.DrawString(Dato(765), CarattereFoglio8, Brushes.Black, CoordinateWI)
		CoordinateFO = New PointF(240, ValoreY)
		CoordinateWI = ConvertCoordinates(CoordinateFO, myPage, 96, 96)
		GRAPH.DrawString(Dato(766), CarattereFoglio8, Brushes.Black, CoordinateWI)
		CoordinateFO = New PointF(351, ValoreY)
		CoordinateWI = ConvertCoordinates(CoordinateFO, myPage, 96, 96)
		GRAPH.DrawString(Dato(767), CarattereFoglio8, Brushes.Black, CoordinateWI)

		ValoreY = 545
		CoordinateFO = New PointF(132, ValoreY)
		CoordinateWI = ConvertCoordinates(CoordinateFO, myPage, 96, 96)
		GRAPH.DrawString(Dato(771), CarattereFoglio8, Brushes.Black, CoordinateWI)
		CoordinateFO = New PointF(240, ValoreY)
		CoordinateWI = ConvertCoordinates(CoordinateFO, myPage, 96, 96)
		GRAPH.DrawString(Dato(772), CarattereFoglio8, Brushes.Black, CoordinateWI)
		CoordinateFO = New PointF(351, ValoreY)
		CoordinateWI = ConvertCoordinates(CoordinateFO, myPage, 96, 96)
		GRAPH.DrawString(Dato(773), CarattereFoglio8, Brushes.Black, CoordinateWI)

		ValoreY = 570
		CoordinateFO = New PointF(132, ValoreY)
		CoordinateWI = ConvertCoordinates(CoordinateFO, myPage, 96, 96)
		GRAPH.DrawString(Dato(774), CarattereFoglio8, Brushes.Black, CoordinateWI)
		CoordinateFO = New PointF(240, ValoreY)
		CoordinateWI = ConvertCoordinates(CoordinateFO, myPage, 96, 96)
		GRAPH.DrawString(Dato(775), CarattereFoglio8, Brushes.Black, CoordinateWI)
		CoordinateFO = New PointF(351, ValoreY)
		CoordinateWI = ConvertCoordinates(CoordinateFO, myPage, 96, 96)
		GRAPH.DrawString(Dato(776), CarattereFoglio8, Brushes.Black, CoordinateWI)

		' Six fields formatted with 8 and 2 share row 617. Their x positions are spaced about 65
		' to 87 units apart.
		ValoreY = 617
		CoordinateFO = New PointF(132, ValoreY)
		CoordinateWI = ConvertCoordinates(CoordinateFO, myPage, 96, 96)
		GRAPH.DrawString(Dato(781), CarattereFoglio8, Brushes.Black, CoordinateWI)
		CoordinateFO = New PointF(198, ValoreY)
		CoordinateWI = ConvertCoordinates(CoordinateFO, myPage, 96, 96)
		GRAPH.DrawString(Dato(782), CarattereFoglio8, Brushes.Black, CoordinateWI)
		CoordinateFO = New PointF(263, ValoreY)
		CoordinateWI = ConvertCoordinates(CoordinateFO, myPage, 96, 96)
		GRAPH.DrawString(Dato(783), CarattereFoglio8, Brushes.Black, CoordinateWI)
		CoordinateFO = New PointF(350, ValoreY)
		CoordinateWI = ConvertCoordinates(CoordinateFO, myPage, 96, 96)
		GRAPH.DrawString(Dato(784), CarattereFoglio8, Brushes.Black, CoordinateWI)
		CoordinateFO = New PointF(415, ValoreY)
		CoordinateWI = ConvertCoordinates(CoordinateFO, myPage, 96, 96)
		GRAPH.DrawString(Dato(785), CarattereFoglio8, Brushes.Black, CoordinateWI)
		CoordinateFO = New PointF(476, ValoreY)
		CoordinateWI = ConvertCoordinates(CoordinateFO, myPage, 96, 96)
		GRAPH.DrawString(Dato(786), CarattereFoglio8, Brushes.Black, CoordinateWI)

		' Row 650 combines index 787, which may be blanked, two split dates, and the DaBooleanAX
		' result for 790.
		ValoreY = 650
		CoordinateFO = New PointF(132, ValoreY)
		CoordinateWI = ConvertCoordinates(CoordinateFO, myPage, 96, 96)
		GRAPH.DrawString(Dato(787), CarattereFoglio8, Brushes.Black, CoordinateWI)

		' Index 788 is split at x 173, 196 and 221. It is skipped when empty or not a date.
		If Len(Dato(788)) > 0 Then
			If IsDate(Dato(788)) Then
				CoordinateFO = New PointF(173, ValoreY)
				CoordinateWI = ConvertCoordinates(CoordinateFO, myPage, 96, 96)
				GRAPH.DrawString(Format(CDate(Dato(788)).Day, "00"), CarattereFoglio8, Brushes.Black, CoordinateWI)
				CoordinateFO = New PointF(196, ValoreY)
				CoordinateWI = ConvertCoordinates(CoordinateFO, myPage, 96, 96)
				GRAPH.DrawString(Format(CDate(Dato(788)).Month, "00"), CarattereFoglio8, Brushes.Black, CoordinateWI)
				CoordinateFO = New PointF(221, ValoreY)
				CoordinateWI = ConvertCoordinates(CoordinateFO, myPage, 96, 96)
				GRAPH.DrawString(Format(CDate(Dato(788)).Year, "00"), CarattereFoglio8, Brushes.Black, CoordinateWI)
			End If
		End If
		' Index 789 is split at x 258, 282 and 308. It is skipped when empty or not a date.
		If Len(Dato(789)) > 0 Then
			If IsDate(Dato(789)) Then
				CoordinateFO = New PointF(258, ValoreY)
				CoordinateWI = ConvertCoordinates(CoordinateFO, myPage, 96, 96)
				GRAPH.DrawString(Format(CDate(Dato(789)).Day, "00"), CarattereFoglio8, Brushes.Black, CoordinateWI)
				CoordinateFO = New PointF(282, ValoreY)
				CoordinateWI = ConvertCoordinates(CoordinateFO, myPage, 96, 96)
				GRAPH.DrawString(Format(CDate(Dato(789)).Month, "00"), CarattereFoglio8, Brushes.Black, CoordinateWI)
				CoordinateFO = New PointF(308, ValoreY)
				CoordinateWI = ConvertCoordinates(CoordinateFO, myPage, 96, 96)
				GRAPH.DrawString(Format(CDate(Dato(789)).Year, "00"), CarattereFoglio8, Brushes.Black, CoordinateWI)
			End If
		End If
		' Index 790 is drawn whether or not the two dates before it printed.
		CoordinateFO = New PointF(349, ValoreY)
		CoordinateWI = ConvertCoordinates(CoordinateFO, myPage, 96, 96)
		GRAPH.DrawString(Dato(790), CarattereFoglio8, Brushes.Black, CoordinateWI)

		' From here the left column moves to x 125. Rows with four fields use x 125, 305, 492 and
		' 536, and the last two columns are blanked above when they hold "0".
		ValoreY = 690
		CoordinateFO = New PointF(125, ValoreY)
		CoordinateWI = ConvertCoordinates(CoordinateFO, myPage, 96, 96)
		GRAPH.DrawString(Dato(791), CarattereFoglio8, Brushes.Black, CoordinateWI)

		CoordinateFO = New PointF(305, ValoreY)
		CoordinateWI = ConvertCoordinates(CoordinateFO, myPage, 96, 96)
		GRAPH.DrawString(Dato(792), CarattereFoglio8, Brushes.Black, CoordinateWI)

		CoordinateFO = New PointF(492, ValoreY)
		CoordinateWI = ConvertCoordinates(CoordinateFO, myPage, 96, 96)
		GRAPH.DrawString(Dato(793), CarattereFoglio8, Brushes.Black, CoordinateWI)

		CoordinateFO = New PointF(536, ValoreY)
		CoordinateWI = ConvertCoordinates(CoordinateFO, myPage, 96, 96)
		GRAPH.DrawString(Dato(794), CarattereFoglio8, Brushes.Black, CoordinateWI)

		' Rows 712, 760 and 810 carry a single field at x 125, between the four-field rows at 690,
		' 736 and 784.
		ValoreY = 712
		CoordinateFO = New PointF(125, ValoreY)
		CoordinateWI = ConvertCoordinates(CoordinateFO, myPage, 96, 96)
		GRAPH.DrawString(Dato(795), CarattereFoglio8, Brushes.Black, CoordinateWI)

		' Indexes 798 and 799 on this row were blanked when they were "0".
		ValoreY = 736
		CoordinateFO = New PointF(125, ValoreY)
		CoordinateWI = ConvertCoordinates(CoordinateFO, myPage, 96, 96)
		GRAPH.DrawString(Dato(796), CarattereFoglio8, Brushes.Black, CoordinateWI)

		CoordinateFO = New PointF(305, ValoreY)
		CoordinateWI = ConvertCoordinates(CoordinateFO, myPage, 96, 96)
		GRAPH.DrawString(Dato(797), CarattereFoglio8, Brushes.Black, CoordinateWI)

		CoordinateFO = New PointF(492, ValoreY)
		CoordinateWI = ConvertCoordinates(CoordinateFO, myPage, 96, 96)
		GRAPH.DrawString(Dato(798), CarattereFoglio8, Brushes.Black, CoordinateWI)

		CoordinateFO = New PointF(536, ValoreY)
		CoordinateWI = ConvertCoordinates(CoordinateFO, myPage, 96, 96)
		GRAPH.DrawString(Dato(799), CarattereFoglio8, Brushes.Black, CoordinateWI)

		ValoreY = 760
		CoordinateFO = New PointF(125, ValoreY)
		CoordinateWI = ConvertCoordinates(CoordinateFO, myPage, 96, 96)
		GRAPH.DrawString(Dato(800), CarattereFoglio8, Brushes.Black, CoordinateWI)

		' Indexes 803 and 804 on this row were blanked when they were "0".
		ValoreY = 784
		CoordinateFO = New PointF(125, ValoreY)
		CoordinateWI = ConvertCoordinates(CoordinateFO, myPage, 96, 96)
		GRAPH.DrawString(Dato(801), CarattereFoglio8, Brushes.Black, CoordinateWI)

		CoordinateFO = New PointF(305, ValoreY)
		CoordinateWI = ConvertCoordinates(CoordinateFO, myPage, 96, 96)
		GRAPH.DrawString(Dato(802), CarattereFoglio8, Brushes.Black, CoordinateWI)

		CoordinateFO = New PointF(492, ValoreY)
		CoordinateWI = ConvertCoordinates(CoordinateFO, myPage, 96, 96)
		GRAPH.DrawString(Dato(803), CarattereFoglio8, Brushes.Black, CoordinateWI)

		CoordinateFO = New PointF(536, ValoreY)
		CoordinateWI = ConvertCoordinates(CoordinateFO, myPage, 96, 96)
		GRAPH.DrawString(Dato(804), CarattereFoglio8, Brushes.Black, CoordinateWI)

		' Index 805 is the highest Dato index read.
		ValoreY = 810
		CoordinateFO = New PointF(125, ValoreY)
		CoordinateWI = ConvertCoordinates(CoordinateFO, myPage, 96, 96)
		GRAPH.DrawString(Dato(805), CarattereFoglio8, Brushes.Black, CoordinateWI)

		' Commits every string drawn above to the foreground of the last page. This must come
		' after the last DrawString and before SalvaFile, or the saved document has none of the
		' text.
		GRAPH.AddToPageForeground(myPage)
		' SalvaFile receives the processor while it is still open. Any save must finish inside
		' this call, because the Finally block disposes the processor right after.
		SalvaFile(PdfProcessor)

		Finally
			' Releases the font, then the graphics, then the processor, whether or not drawing
			' succeeded. The Nothing checks cover a failure in LoadDocument or CreateGraphics
			' before those objects existed.
			If CarattereFoglio8 IsNot Nothing Then CarattereFoglio8.Dispose()
			If GRAPH IsNot Nothing Then GRAPH.Dispose()
			PdfProcessor.Dispose()
		End Try

	End Sub

End Class
