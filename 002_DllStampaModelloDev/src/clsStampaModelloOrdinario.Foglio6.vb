' Fills in one page of a PDF form. It loads the 6.pdf template from PathModelli into DevExpress's
' PdfDocumentProcessor, writes text onto the template's last page, and passes the processor to
' SalvaFile. CreaFoglio6 reads its values from the Dato string array by fixed index, from 411 to
' 526, and also uses the separately passed CF and MODULO strings. It first rewrites many Dato
' entries in place: it blanks lone zeros, applies optional test values when Prova is set, and runs
' DaBooleanAX and FormattaADestra conversions. Only then does it draw each value at a hard-coded
' point passed through ConvertCoordinates, collecting every drawing in one PdfGraphics object that
' is committed to the page in a single step at the end.
Imports ADODB
Imports System.Drawing
Imports System.Drawing.Text
Imports DevExpress.Pdf

Partial Public Class clsStampaModelloOrdinario
    'Dichiarazioni private

    Public Sub CreaFoglio6(ByVal Dato() As String, ByVal PROGRESSIVO As String, ByVal MODULO As String, ByVal CF As String)
        ' Dato is passed ByVal, but it is an array reference, so every assignment to Dato(n) below
        ' also changes the caller's array. A caller reusing the array after this call sees blanked
        ' zeros, converted amounts and, when Prova is True, the test values. Dato must have at
        ' least 527 elements, since index 526 is read. J later holds the position of the hyphen in
        ' Dato(489).
        Dim J As Short
        Dim MOD1 As String = ""
        Dim MOD2 As String = ""

        Dim objPdfProcessor As PdfDocumentProcessor
        ' A new processor is created on each call, so every call starts from an unmodified copy of
        ' the template rather than drawing over an earlier call's text.
        objPdfProcessor = New PdfDocumentProcessor

        ' The template path is PathModelli followed by \6.pdf. This document is the one drawn on
        ' and later handed to SalvaFile.
        objPdfProcessor.LoadDocument(PathModelli & "\6.pdf")

        ' Create graphics.
        Dim gr As PdfGraphics = objPdfProcessor.CreateGraphics()

        ' Get the last page.
        Dim coll As IList(Of PdfPage) = objPdfProcessor.Document.Pages
        ' Only the last page receives text. For a one-page template this is index 0; a template
        ' with no pages makes Count - 1 equal -1, and the lookup fails here.
        Dim page As PdfPage = coll(coll.Count - 1)

        'SCRIVE LE COSE
        ' Define font and brush to draw the string.
        Dim br As SolidBrush = Brushes.Black
        ' Lucida Console is monospaced, so every character of a drawn value advances by the same
        ' width, and a value's extent in its box depends only on its length. All fields on this
        ' page share this 8-point font.
        Dim font As New Font("Lucida Console", 8, FontStyle.Regular)

        Dim p, pCorrected As PointF
        p = New PointF
        pCorrected = New PointF

        p = New PointF(128, 27)
        ' Every position in this method is written in the same source space and passed to
        ' ConvertCoordinates together with the target page and the same pair of 96 values. Moving
        ' a field therefore means editing only its PointF literal, where X is the column and Y is
        ' the row; Y 27 is the header row holding CF and MODULO.
        pCorrected = ConvertCoordinates(p, page, 96, 96)
        gr.DrawString(CF, font, br, pCorrected)

        ' MODULO fills a two-box field from the right. A one-character value such as "7" goes into
        ' the right box at X 560. A two-character value such as "12" puts "1" at X 544 and "2" at
        ' X 560. An empty or longer MODULO draws nothing.
        If Len(MODULO) = 2 Then
            MOD1 = Mid(MODULO, 1, 1)
            MOD2 = Mid(MODULO, 2, 1)

            p = New PointF(544, 27)
            pCorrected = ConvertCoordinates(p, page, 96, 96)
            gr.DrawString(MOD1, font, br, pCorrected)

            p = New PointF(560, 27)
            pCorrected = ConvertCoordinates(p, page, 96, 96)
            gr.DrawString(MOD2, font, br, pCorrected)
        ElseIf Len(MODULO) = 1 Then
            MOD1 = Mid(MODULO, 1, 1)

            p = New PointF(560, 27)
            pCorrected = ConvertCoordinates(p, page, 96, 96)
            gr.DrawString(MOD1, font, br, pCorrected)
        End If

        ' A value of exactly "0" becomes an empty string so its box stays blank. The test is a
        ' plain string comparison, so "00" or "0,00" would still be drawn as is.
        If Dato(411) = "0" Then
            Dato(411) = ""
        End If

        ' When Prova is True, fixed sample values overwrite six entries before the blanking and
        ' conversions below run, so they pass through the same DaBooleanAX and hyphen-splitting
        ' steps as real data. For example, the "99-99" placed in Dato(489) is later split into two
        ' boxes.
        If Prova = True Then
            'Test assunzione
            Dato(415) = "04/01/2005"
            Dato(444) = "1"
            Dato(472) = "1"
            Dato(489) = "99-99"
            Dato(493) = "04/09/2003"
            Dato(494) = "04/09/2004"
        End If

        ' Entries 420, 432, 434, 436, 458, 464, 466 and 484 are drawn later without further
        ' conversion, so this blanking is what keeps their boxes empty when the value is zero.
        If Dato(420) = "0" Then
            Dato(420) = ""
        End If
        If Dato(434) = "0" Then
            Dato(434) = ""
        End If
        If Dato(432) = "0" Then
            Dato(432) = ""
        End If
        If Dato(436) = "0" Then
            Dato(436) = ""
        End If
        If Dato(458) = "0" Then
            Dato(458) = ""
        End If
        If Dato(461) = "0" Then
            Dato(461) = ""
        End If
        If Dato(462) = "0" Then
            Dato(462) = ""
        End If
        If Dato(464) = "0" Then
            Dato(464) = ""
        End If
        If Dato(466) = "0" Then
            Dato(466) = ""
        End If
        If Dato(484) = "0" Then
            Dato(484) = ""
        End If

        'Gestisce solo il caso di 0 - no rapporto
        Dato(444) = DaBooleanAX(Dato(444))
        ' The DaBooleanAX results replace entries 444 and 472. These are then drawn unchanged, in
        ' the PRESTAZ. PARZIALI box and the first field of the VARIAZIONI row.
        Dato(472) = DaBooleanAX(Dato(472))

        'Gestisce gli importi
        Dato(412) = FormattaADestra(Dato(412), 11, 2)
        ' Amount entries are replaced by the result of FormattaADestra before any drawing happens,
        ' so the strings drawn below are the converted ones. The second argument differs by field
        ' group (11, 13, 8 or 3), and the third is 2 in every call.
        Dato(413) = FormattaADestra(Dato(413), 11, 2)

        Dato(416) = FormattaADestra(Dato(416), 11, 2)
        Dato(417) = FormattaADestra(Dato(417), 11, 2)
        Dato(418) = FormattaADestra(Dato(418), 11, 2)
        Dato(419) = FormattaADestra(Dato(419), 11, 2)
        Dato(421) = FormattaADestra(Dato(421), 11, 2)
        Dato(422) = FormattaADestra(Dato(422), 11, 2)
        Dato(423) = FormattaADestra(Dato(423), 11, 2)

        Dato(431) = FormattaADestra(Dato(431), 11, 2)
        Dato(433) = FormattaADestra(Dato(433), 11, 2)
        Dato(435) = FormattaADestra(Dato(435), 11, 2)
        Dato(437) = FormattaADestra(Dato(437), 11, 2)

        Dato(438) = FormattaADestra(Dato(438), 11, 2)
        Dato(439) = FormattaADestra(Dato(439), 11, 2)
        ' Entries 440 and 441 take 13 as the second argument, unlike their neighbours 438, 439 and
        ' 442, which take 11.
        Dato(440) = FormattaADestra(Dato(440), 13, 2)
        Dato(441) = FormattaADestra(Dato(441), 13, 2)
        Dato(442) = FormattaADestra(Dato(442), 11, 2)

        Dato(449) = FormattaADestra(Dato(449), 8, 2)
        Dato(451) = FormattaADestra(Dato(451), 8, 2)
        Dato(452) = FormattaADestra(Dato(452), 8, 2)
        Dato(453) = FormattaADestra(Dato(453), 8, 2)
        Dato(454) = FormattaADestra(Dato(454), 8, 2)
        Dato(455) = FormattaADestra(Dato(455), 8, 2)
        Dato(456) = FormattaADestra(Dato(456), 8, 2)
        Dato(457) = FormattaADestra(Dato(457), 8, 2)

        Dato(459) = FormattaADestra(Dato(459), 8, 2)

        Dato(463) = FormattaADestra(Dato(461), 8, 2)
        Dato(463) = FormattaADestra(Dato(462), 8, 2)
        Dato(463) = FormattaADestra(Dato(463), 8, 2)

        Dato(465) = FormattaADestra(Dato(465), 8, 2)
        Dato(467) = FormattaADestra(Dato(467), 8, 2)
        Dato(468) = FormattaADestra(Dato(468), 8, 2)
        Dato(469) = FormattaADestra(Dato(469), 8, 2)
        Dato(470) = FormattaADestra(Dato(470), 8, 2)

        ' Entries 474 and 475 take 3 as the second argument, the smallest value used in this
        ' method.
        Dato(474) = FormattaADestra(Dato(474), 3, 2)
        Dato(475) = FormattaADestra(Dato(475), 3, 2)

        Dato(477) = FormattaADestra(Dato(477), 8, 2)
        Dato(478) = FormattaADestra(Dato(478), 8, 2)
        Dato(479) = FormattaADestra(Dato(479), 8, 2)

        Dato(481) = FormattaADestra(Dato(481), 13, 2)
        Dato(482) = FormattaADestra(Dato(482), 13, 2)
        Dato(483) = FormattaADestra(Dato(483), 13, 2)
        Dato(485) = FormattaADestra(Dato(485), 11, 2)

        Dato(487) = FormattaADestra(Dato(487), 11, 2)
        Dato(488) = FormattaADestra(Dato(488), 11, 2)
        Dato(491) = FormattaADestra(Dato(491), 11, 2)
        Dato(496) = FormattaADestra(Dato(496), 13, 2)
        Dato(497) = FormattaADestra(Dato(497), 13, 2)
        Dato(498) = FormattaADestra(Dato(498), 13, 2)
        Dato(499) = FormattaADestra(Dato(499), 13, 2)
        Dato(500) = FormattaADestra(Dato(500), 13, 2)
        Dato(501) = FormattaADestra(Dato(501), 13, 2)

        Dato(511) = FormattaADestra(Dato(511), 13, 2)
        Dato(512) = FormattaADestra(Dato(512), 13, 2)
        Dato(513) = FormattaADestra(Dato(513), 13, 2)
        Dato(514) = FormattaADestra(Dato(514), 13, 2)
        Dato(515) = FormattaADestra(Dato(515), 13, 2)
        Dato(516) = FormattaADestra(Dato(516), 13, 2)
        Dato(520) = FormattaADestra(Dato(520), 13, 2)
        Dato(521) = FormattaADestra(Dato(521), 13, 2)
        Dato(522) = FormattaADestra(Dato(522), 13, 2)
        Dato(523) = FormattaADestra(Dato(523), 13, 2)
        Dato(524) = FormattaADestra(Dato(524), 13, 2)

        'TIPO MODELLO
        p = New PointF(125, 83)
        ' Row Y 83 carries TIPO MODELLO, which is Dato(411) possibly blanked above, then two
        ' converted amounts and the start date split into boxes.
        pCorrected = ConvertCoordinates(p, page, 96, 96)
        gr.DrawString(Dato(411), font, br, pCorrected)

        'IMPORTO ADDIZIONALE DOVUTO
        p = New PointF(162, 83)
        pCorrected = ConvertCoordinates(p, page, 96, 96)
        gr.DrawString(Dato(412), font, br, pCorrected)

        'IMPORTO DA RECUPERARE
        p = New PointF(269, 83)
        pCorrected = ConvertCoordinates(p, page, 96, 96)
        gr.DrawString(Dato(413), font, br, pCorrected)

        'DATA INIZIO
        If Len(Dato(415)) > 0 Then
            ' The start date is drawn only if Dato(415) is non-empty and IsDate accepts it. It is
            ' split into three boxes: Format with "00" pads the day and month to two digits, so
            ' day 4 prints as "04", and leaves a four-digit year at four digits. A string that is
            ' not a date draws nothing and raises no error.
            If IsDate(Dato(415)) Then
                p = New PointF(481, 83)
                pCorrected = ConvertCoordinates(p, page, 96, 96)
                gr.DrawString(Format(CDate(Dato(415)).Day, "00"), font, br, pCorrected)

                p = New PointF(512, 83)
                pCorrected = ConvertCoordinates(p, page, 96, 96)
                gr.DrawString(Format(CDate(Dato(415)).Month, "00"), font, br, pCorrected)

                p = New PointF(536, 83)
                pCorrected = ConvertCoordinates(p, page, 96, 96)
                gr.DrawString(Format(CDate(Dato(415)).Year, "00"), font, br, pCorrected)
            End If
        End If

        'DETERMINAZIONI ADDIZIONALE O CONGUAGLIO
        'DATA
        p = New PointF(125, 137)
        ' The DETERMINAZIONI rows at Y 137 and Y 173 each draw five entries at X steps of about
        ' 100, starting from 125.
        pCorrected = ConvertCoordinates(p, page, 96, 96)
        gr.DrawString(Dato(416), font, br, pCorrected)

        'IMPORTO GIORNALIERO
        p = New PointF(228, 137)
        pCorrected = ConvertCoordinates(p, page, 96, 96)
        gr.DrawString(Dato(417), font, br, pCorrected)

        'IMPORTO DOVUTO
        p = New PointF(331, 137)
        pCorrected = ConvertCoordinates(p, page, 96, 96)
        gr.DrawString(Dato(418), font, br, pCorrected)

        'IMPORTO RECUPERO
        p = New PointF(433, 137)
        pCorrected = ConvertCoordinates(p, page, 96, 96)
        gr.DrawString(Dato(419), font, br, pCorrected)

        'MESI
        p = New PointF(536, 137)
        pCorrected = ConvertCoordinates(p, page, 96, 96)
        gr.DrawString(Dato(420), font, br, pCorrected)

        'DETERMINAZIONI DIFFERENZIALE
        p = New PointF(125, 173)
        pCorrected = ConvertCoordinates(p, page, 96, 96)
        gr.DrawString(Dato(421), font, br, pCorrected)

        'IMPORTO GIORNALIERO
        p = New PointF(226, 173)
        pCorrected = ConvertCoordinates(p, page, 96, 96)
        gr.DrawString(Dato(422), font, br, pCorrected)

        'IMPORTO MENSILE
        p = New PointF(327, 173)
        pCorrected = ConvertCoordinates(p, page, 96, 96)
        gr.DrawString(Dato(423), font, br, pCorrected)

        'DAL MESE NUMERO
        p = New PointF(427, 172)
        ' This field sits at Y 172, one unit above the other fields of its row at 173.
        pCorrected = ConvertCoordinates(p, page, 96, 96)
        gr.DrawString(Dato(424), font, br, pCorrected)

        'AL MESE NUMERO
        p = New PointF(125, 208)
        pCorrected = ConvertCoordinates(p, page, 96, 96)
        gr.DrawString(Dato(425), font, br, pCorrected)

        'TOTALE ERE
        p = New PointF(262, 208)
        pCorrected = ConvertCoordinates(p, page, 96, 96)
        gr.DrawString(Dato(426), font, br, pCorrected)

        'IMPORTO DOVUTO TOTALE
        p = New PointF(399, 208)
        pCorrected = ConvertCoordinates(p, page, 96, 96)
        gr.DrawString(Dato(427), font, br, pCorrected)

        'DETERMINAZIONI DELLA PENALITA'
        'DATA RICHIESTA AUT.
        p = New PointF(125, 244)
        ' In the penalty rows at Y 244/245 and 279/280, the fields vary by one unit in Y within a
        ' row.
        pCorrected = ConvertCoordinates(p, page, 96, 96)
        gr.DrawString(Dato(431), font, br, pCorrected)

        'IMPORTO DOVUTO
        p = New PointF(227, 245)
        pCorrected = ConvertCoordinates(p, page, 96, 96)
        gr.DrawString(Dato(432), font, br, pCorrected)

        'DAL MESE NUMERO
        p = New PointF(263, 245)
        pCorrected = ConvertCoordinates(p, page, 96, 96)
        gr.DrawString(Dato(433), font, br, pCorrected)

        'AL MESE NUMERO
        p = New PointF(343, 245)
        pCorrected = ConvertCoordinates(p, page, 96, 96)
        gr.DrawString(Dato(434), font, br, pCorrected)

        'GG. DI DIFF.
        p = New PointF(379, 245)
        pCorrected = ConvertCoordinates(p, page, 96, 96)
        gr.DrawString(Dato(435), font, br, pCorrected)

        'IMPORTO DIFFERENZIALE
        p = New PointF(458, 245)
        pCorrected = ConvertCoordinates(p, page, 96, 96)
        gr.DrawString(Dato(436), font, br, pCorrected)

        'DAL MESE NUMERO
        p = New PointF(493, 245)
        pCorrected = ConvertCoordinates(p, page, 96, 96)
        gr.DrawString(Dato(437), font, br, pCorrected)

        'VALORE DELLA PENALITA'
        'AL MESE NUMERO
        p = New PointF(124, 279)
        pCorrected = ConvertCoordinates(p, page, 96, 96)
        gr.DrawString(Dato(438), font, br, pCorrected)

        'IMPORTO PENALE
        p = New PointF(225, 279)
        pCorrected = ConvertCoordinates(p, page, 96, 96)
        gr.DrawString(Dato(439), font, br, pCorrected)

        'GIORNI DI RITARDO
        p = New PointF(326, 280)
        pCorrected = ConvertCoordinates(p, page, 96, 96)
        gr.DrawString(Dato(440), font, br, pCorrected)

        'IMPORTI AGGIUNTIVI
        p = New PointF(427, 280)
        pCorrected = ConvertCoordinates(p, page, 96, 96)
        gr.DrawString(Dato(441), font, br, pCorrected)

        ' RGH holds the Y of the current row. It is reassigned before each new row so that all
        ' fields drawn in between share one baseline, which means a field added to a row must come
        ' after that row's assignment and before the next one.
        Dim RGH As Integer

        'OPZIONE
        RGH = 317
        p = New PointF(125, RGH)
        pCorrected = ConvertCoordinates(p, page, 96, 96)
        gr.DrawString(Dato(442), font, br, pCorrected)

        'TIPO APPLICAZ.
        p = New PointF(228, RGH)
        pCorrected = ConvertCoordinates(p, page, 96, 96)
        gr.DrawString(Dato(443), font, br, pCorrected)

        'PRESTAZ. PARZIALI
        p = New PointF(334, RGH)
        pCorrected = ConvertCoordinates(p, page, 96, 96)
        gr.DrawString(Dato(444), font, br, pCorrected)

        'DATI AZIENDA CEDENTE
        'COD. MECCANOGRAFICO
        RGH = 364
        ' Both company rows, at Y 364 and Y 401, place their CLASSIFICA at X 512, the same column
        ' used later for CAUSALE.
        p = New PointF(125, RGH)
        pCorrected = ConvertCoordinates(p, page, 96, 96)
        gr.DrawString(Dato(449), font, br, pCorrected)

        'COD.REPARTO
        p = New PointF(182, RGH)
        pCorrected = ConvertCoordinates(p, page, 96, 96)
        gr.DrawString(Dato(451), font, br, pCorrected)

        'COD. INPS
        p = New PointF(247, RGH)
        pCorrected = ConvertCoordinates(p, page, 96, 96)
        gr.DrawString(Dato(452), font, br, pCorrected)

        p = New PointF(312, RGH)
        pCorrected = ConvertCoordinates(p, page, 96, 96)
        gr.DrawString(Dato(453), font, br, pCorrected)

        '0 = B
        p = New PointF(377, RGH)
        pCorrected = ConvertCoordinates(p, page, 96, 96)
        gr.DrawString(Dato(454), font, br, pCorrected)

        '0 = A
        p = New PointF(447, RGH)
        pCorrected = ConvertCoordinates(p, page, 96, 96)
        gr.DrawString(Dato(455), font, br, pCorrected)

        'CLASSIFICA
        p = New PointF(512, RGH)
        pCorrected = ConvertCoordinates(p, page, 96, 96)
        gr.DrawString(Dato(456), font, br, pCorrected)

        'DATI AZIENDA CESSIONARIA
        'CODICE MECCANOGRAFICO
        RGH = 401
        p = New PointF(125, RGH)
        pCorrected = ConvertCoordinates(p, page, 96, 96)
        gr.DrawString(Dato(457), font, br, pCorrected)

        'COD. SEDE
        p = New PointF(195, RGH)
        pCorrected = ConvertCoordinates(p, page, 96, 96)
        gr.DrawString(Dato(458), font, br, pCorrected)

        'TARIFFA ASS.LAV.
        p = New PointF(253, RGH)
        pCorrected = ConvertCoordinates(p, page, 96, 96)
        gr.DrawString(Dato(459), font, br, pCorrected)

        'COD. ATTIVITA
        p = New PointF(332, RGH)
        pCorrected = ConvertCoordinates(p, page, 96, 96)
        gr.DrawString(Dato(461), font, br, pCorrected)

        'UNIFICAZIONE
        p = New PointF(389, RGH)
        pCorrected = ConvertCoordinates(p, page, 96, 96)
        gr.DrawString(Dato(462), font, br, pCorrected)

        'ISTRUTT. AZIENDA
        p = New PointF(418, RGH)
        pCorrected = ConvertCoordinates(p, page, 96, 96)
        gr.DrawString(Dato(463), font, br, pCorrected)

        'CAUSALE GESTIONE
        p = New PointF(483, RGH)
        pCorrected = ConvertCoordinates(p, page, 96, 96)
        gr.DrawString(Dato(464), font, br, pCorrected)

        'CLASSIFICA
        p = New PointF(512, RGH)
        pCorrected = ConvertCoordinates(p, page, 96, 96)
        gr.DrawString(Dato(465), font, br, pCorrected)

        'CONTRATTO STABILIMENTO
        'CODICE CONTRATTO
        RGH = 436
        p = New PointF(125, RGH)
        pCorrected = ConvertCoordinates(p, page, 96, 96)
        gr.DrawString(Dato(466), font, br, pCorrected)

        'DATA DECORRENZA A.
        p = New PointF(167, RGH)
        pCorrected = ConvertCoordinates(p, page, 96, 96)
        gr.DrawString(Dato(467), font, br, pCorrected)

        'DATA SCADENZA
        p = New PointF(230, RGH)
        pCorrected = ConvertCoordinates(p, page, 96, 96)
        gr.DrawString(Dato(468), font, br, pCorrected)

        'DATA DEL
        p = New PointF(311, RGH)
        pCorrected = ConvertCoordinates(p, page, 96, 96)
        gr.DrawString(Dato(469), font, br, pCorrected)

        'DATA CAUSALE
        p = New PointF(426, RGH)
        pCorrected = ConvertCoordinates(p, page, 96, 96)
        gr.DrawString(Dato(470), font, br, pCorrected)

        'CAUSALE
        p = New PointF(512, RGH)
        pCorrected = ConvertCoordinates(p, page, 96, 96)
        gr.DrawString(Dato(471), font, br, pCorrected)

        'VARIAZIONI TIPO RAPPORTO
        'FINE PROROGA
        RGH = 472
        ' The row Y value 472 is unrelated to the array index 472 drawn at this position: one is a
        ' page coordinate, the other a Dato index. This row starts at X 130 rather than 125.
        p = New PointF(130, RGH)
        pCorrected = ConvertCoordinates(p, page, 96, 96)
        gr.DrawString(Dato(472), font, br, pCorrected)

        'FINE PROROGA
        'VALORE MODULO TEMPO DETERM
        p = New PointF(182, RGH)
        pCorrected = ConvertCoordinates(p, page, 96, 96)
        gr.DrawString(Dato(473), font, br, pCorrected)

        'DATA IMMOBILE
        p = New PointF(240, RGH)
        pCorrected = ConvertCoordinates(p, page, 96, 96)
        gr.DrawString(Dato(474), font, br, pCorrected)

        'CAUSALE FINE PROR.
        p = New PointF(318, RGH)
        pCorrected = ConvertCoordinates(p, page, 96, 96)
        gr.DrawString(Dato(475), font, br, pCorrected)

        'CLASSIFICA FINE P.
        p = New PointF(427, RGH)
        pCorrected = ConvertCoordinates(p, page, 96, 96)
        gr.DrawString(Dato(476), font, br, pCorrected)

        'VALORE MODULO TEMPO DETERM.
        p = New PointF(526, RGH)
        pCorrected = ConvertCoordinates(p, page, 96, 96)
        gr.DrawString(Dato(477), font, br, pCorrected)

        'CLASSIFICA INIZIO PR.
        RGH = 509
        ' The proroga row at Y 509 holds three fields: entries 478 and 479, which were converted
        ' above, and Dato(480), which is drawn as received.
        p = New PointF(125, RGH)
        pCorrected = ConvertCoordinates(p, page, 96, 96)
        gr.DrawString(Dato(478), font, br, pCorrected)

        'INIZIO PROROGA
        'VALORE MODULO TEMPO DETERM.
        p = New PointF(210, RGH)
        pCorrected = ConvertCoordinates(p, page, 96, 96)
        gr.DrawString(Dato(479), font, br, pCorrected)

        'PROROGA CONSECUTIVA
        p = New PointF(304, RGH)
        pCorrected = ConvertCoordinates(p, page, 96, 96)
        gr.DrawString(Dato(480), font, br, pCorrected)

        'STAGIONE
        'DATA INIZIO
        RGH = 557
        ' The STAGIONE row at Y 557 draws entries 481 to 483, each converted above with 13 as the
        ' second argument.
        p = New PointF(125, RGH)
        pCorrected = ConvertCoordinates(p, page, 96, 96)
        gr.DrawString(Dato(481), font, br, pCorrected)

        'STAGIONE
        'DATA FINE
        p = New PointF(244, RGH)
        pCorrected = ConvertCoordinates(p, page, 96, 96)
        gr.DrawString(Dato(482), font, br, pCorrected)

        'STAGIONE
        'CLASSIFICA
        p = New PointF(365, RGH)
        pCorrected = ConvertCoordinates(p, page, 96, 96)
        gr.DrawString(Dato(483), font, br, pCorrected)

        'CODICE CESSANTE
        'CONGEDO
        RGH = 580
        p = New PointF(125, RGH)
        ' Dato(484) is drawn after the zero-to-blank rule only, while entries 485, 487 and 488 on
        ' the same row were converted above, and Dato(486) is drawn as received.
        pCorrected = ConvertCoordinates(p, page, 96, 96)
        gr.DrawString(Dato(484), font, br, pCorrected)

        'CODICE CESSANTE
        'COMPLETANTE SETT.
        p = New PointF(164, RGH)
        pCorrected = ConvertCoordinates(p, page, 96, 96)
        gr.DrawString(Dato(485), font, br, pCorrected)

        'CODICE CESSANTE
        'CHIUSURA PROVV.
        p = New PointF(262, RGH)
        pCorrected = ConvertCoordinates(p, page, 96, 96)
        gr.DrawString(Dato(486), font, br, pCorrected)

        'CODICE CESSANTE
        'PER RIATTIVAZIONE
        p = New PointF(298, RGH)
        pCorrected = ConvertCoordinates(p, page, 96, 96)
        gr.DrawString(Dato(487), font, br, pCorrected)

        'CODICE CESSANTE
        'STATISTICO
        p = New PointF(390, RGH)
        pCorrected = ConvertCoordinates(p, page, 96, 96)
        gr.DrawString(Dato(488), font, br, pCorrected)

        'CODICE ALIQUOTE PREV.
        If Dato(489) <> "-" Then
            ' Dato(489) holds two codes joined by a hyphen. A value of exactly "-" is skipped, and
            ' a value with no hyphen gives J = 0 and draws nothing. For "5-12", J is 2, so "5" is
            ' drawn at X 491 and "12" at X 514.
            J = InStr(1, Dato(489), "-", CompareMethod.Binary)
            If J > 0 Then
                ' When the part before the hyphen is "0", the whole entry is cleared, so both Mid
                ' calls below read an empty string and neither box shows anything; "0-3", for
                ' instance, draws nothing at all.
                If Mid(Dato(489), 1, J - 1) = "0" Then
                    Dato(489) = ""
                End If
                p = New PointF(491, RGH)
                pCorrected = ConvertCoordinates(p, page, 96, 96)
                gr.DrawString(Mid(Dato(489), 1, J - 1), font, br, pCorrected)

                p = New PointF(514, RGH)
                pCorrected = ConvertCoordinates(p, page, 96, 96)
                ' Mid with length 255 takes everything after the hyphen, and Trim removes
                ' surrounding spaces. The left part is not trimmed, so "5 - 12" draws "5 " and
                ' "12".
                gr.DrawString(Trim(Mid(Dato(489), J + 1, 255)), font, br, pCorrected)
            End If
        End If

        'TIPO PENSIONE
        RGH = 616
        ' Entries 490 and 492 get the same zero-to-blank rule, applied here just before each is
        ' drawn rather than in the block above.
        If Dato(490) = "0" Then
            Dato(490) = ""
        End If
        p = New PointF(125, RGH)
        pCorrected = ConvertCoordinates(p, page, 96, 96)
        gr.DrawString(Dato(490), font, br, pCorrected)

        'TIPO ALIQUOTA
        p = New PointF(157, RGH)
        pCorrected = ConvertCoordinates(p, page, 96, 96)
        gr.DrawString(Dato(491), font, br, pCorrected)

        'APPRENDISTA
        'TIPO CONTRATTO
        If Dato(492) = "0" Then
            Dato(492) = ""
        End If
        p = New PointF(233, RGH)
        pCorrected = ConvertCoordinates(p, page, 96, 96)
        gr.DrawString(Dato(492), font, br, pCorrected)

        'DATA ASSUNZIONE
        If Len(Dato(493)) > 0 Then
            ' Same three-box date split as the start date, at X 272, 297 and 316. The birth date
            ' below repeats it at X 347, 373 and 393, and both dates are skipped silently when
            ' empty or not a date.
            If IsDate(Dato(493)) Then
                p = New PointF(272, RGH)
                pCorrected = ConvertCoordinates(p, page, 96, 96)
                gr.DrawString(Format(CDate(Dato(493)).Day, "00"), font, br, pCorrected)

                p = New PointF(297, RGH)
                pCorrected = ConvertCoordinates(p, page, 96, 96)
                gr.DrawString(Format(CDate(Dato(493)).Month, "00"), font, br, pCorrected)

                p = New PointF(316, RGH)
                pCorrected = ConvertCoordinates(p, page, 96, 96)
                gr.DrawString(Format(CDate(Dato(493)).Year, "00"), font, br, pCorrected)
            End If
        End If
        'APPRENDISTA
        'DATA NASCITA
        If Len(Dato(494)) > 0 Then
            If IsDate(Dato(494)) Then
                p = New PointF(347, RGH)
                pCorrected = ConvertCoordinates(p, page, 96, 96)
                gr.DrawString(Format(CDate(Dato(494)).Day, "00"), font, br, pCorrected)

                p = New PointF(373, RGH)
                pCorrected = ConvertCoordinates(p, page, 96, 96)
                gr.DrawString(Format(CDate(Dato(494)).Month, "00"), font, br, pCorrected)

                p = New PointF(393, RGH)
                pCorrected = ConvertCoordinates(p, page, 96, 96)
                gr.DrawString(Format(CDate(Dato(494)).Year, "00"), font, br, pCorrected)
            End If
        End If

        'CODICE FISCALE
        p = New PointF(420, RGH)
        ' Dato(495) is drawn as received at X 420 on the Y 616 row, independent of the CF
        ' parameter printed in the header row.
        pCorrected = ConvertCoordinates(p, page, 96, 96)
        gr.DrawString(Dato(495), font, br, pCorrected)

        'ARRETRATI
        RGH = 652
        'DAL MESE ANNO
        p = New PointF(125, RGH)
        ' The ARRETRATI, OMESSO and DENUNCIA rows, from Y 652 to Y 784, use columns near X 125,
        ' 234 to 241, 355 and 465 to 470, so fields up to four per row line up vertically across
        ' these rows.
        pCorrected = ConvertCoordinates(p, page, 96, 96)
        gr.DrawString(Dato(496), font, br, pCorrected)

        'ARRETRATI
        'AL MESE ANNO
        p = New PointF(234, RGH)
        pCorrected = ConvertCoordinates(p, page, 96, 96)
        gr.DrawString(Dato(497), font, br, pCorrected)

        'ARRETRATI
        'SOMMA
        p = New PointF(357, RGH)
        pCorrected = ConvertCoordinates(p, page, 96, 96)
        gr.DrawString(Dato(498), font, br, pCorrected)

        'ARRETRATI
        'SGRAVIO
        p = New PointF(465, RGH)
        pCorrected = ConvertCoordinates(p, page, 96, 96)
        gr.DrawString(Dato(499), font, br, pCorrected)

        RGH = 677
        'OMESSO
        p = New PointF(125, RGH)
        pCorrected = ConvertCoordinates(p, page, 96, 96)
        gr.DrawString(Dato(500), font, br, pCorrected)

        'SGRAVIO
        p = New PointF(234, RGH)
        pCorrected = ConvertCoordinates(p, page, 96, 96)
        gr.DrawString(Dato(501), font, br, pCorrected)

        'DENUNCIA INTEGRATIVA
        RGH = 724
        'DATA ALIQ. RIPARTITA
        p = New PointF(125, RGH)
        pCorrected = ConvertCoordinates(p, page, 96, 96)
        gr.DrawString(Dato(511), font, br, pCorrected)

        'DENUNCIA INTEGRA.
        'DATA ALIQ.RIPARTITA
        p = New PointF(240, RGH)
        pCorrected = ConvertCoordinates(p, page, 96, 96)
        gr.DrawString(Dato(512), font, br, pCorrected)

        'DENUNCIA INTEGRA.
        'IMPONIBILE PRECED.
        p = New PointF(355, RGH)
        pCorrected = ConvertCoordinates(p, page, 96, 96)
        gr.DrawString(Dato(513), font, br, pCorrected)

        'DENUNCIA INTEGRA.
        'IMPONIBILE PRECED.
        p = New PointF(470, RGH)
        pCorrected = ConvertCoordinates(p, page, 96, 96)
        gr.DrawString(Dato(514), font, br, pCorrected)

        RGH = 760
        'DENUNCIA INTEGRA.
        'AL MESE ANNO
        p = New PointF(125, RGH)
        ' Entries 515 and 516 were converted above with 13 as the second argument, like the other
        ' DENUNCIA amounts drawn in these rows.
        pCorrected = ConvertCoordinates(p, page, 96, 96)
        gr.DrawString(Dato(515), font, br, pCorrected)

        'DENUNCIA INTEGRA.
        'AL MESE ANNO
        p = New PointF(241, RGH)
        pCorrected = ConvertCoordinates(p, page, 96, 96)
        gr.DrawString(Dato(516), font, br, pCorrected)

        'DENUNCIA INTEGRA.
        'CONGUAGLIO ASSEGNI
        p = New PointF(355, RGH)
        pCorrected = ConvertCoordinates(p, page, 96, 96)
        gr.DrawString(Dato(519), font, br, pCorrected)

        'DENUNCIA INTEGRA.
        'AGEVOLAZ. CONTRIB.
        p = New PointF(469, RGH)
        pCorrected = ConvertCoordinates(p, page, 96, 96)
        gr.DrawString(Dato(520), font, br, pCorrected)

        RGH = 784
        'DENUNCIA INTEGRA.
        'CAUSALE CONGUAGLIO
        p = New PointF(125, RGH)
        pCorrected = ConvertCoordinates(p, page, 96, 96)
        gr.DrawString(Dato(521), font, br, pCorrected)

        'DENUNCIA INTEGRA.
        'AL MESE ANNO
        p = New PointF(240, RGH)
        pCorrected = ConvertCoordinates(p, page, 96, 96)
        gr.DrawString(Dato(522), font, br, pCorrected)

        'DENUNCIA INTEGRA.
        'INFORMAZIONI SUPPLEMENT.
        p = New PointF(354, RGH)
        pCorrected = ConvertCoordinates(p, page, 96, 96)
        gr.DrawString(Dato(523), font, br, pCorrected)

        'DENUNCIA INTEGRA.
        'RIMBORSO CHIUSURA
        p = New PointF(470, RGH)
        pCorrected = ConvertCoordinates(p, page, 96, 96)
        gr.DrawString(Dato(524), font, br, pCorrected)

        'SGRAVI PER ASSUNZIONI
        RGH = 808
        'IMPONIBILE
        p = New PointF(139, RGH)
        ' The SGRAVI row at Y 808 starts at X 139 rather than the 125 that most rows start at.
        ' Entries 525 and 526 are drawn without any conversion in this method.
        pCorrected = ConvertCoordinates(p, page, 96, 96)
        gr.DrawString(Dato(525), font, br, pCorrected)
        'CONTRIBUTI AGEVOLATI
        p = New PointF(240, RGH)
        pCorrected = ConvertCoordinates(p, page, 96, 96)
        gr.DrawString(Dato(526), font, br, pCorrected)

        ' The DrawString calls so far only accumulate in gr. AddToPageForeground writes them onto
        ' the page above its existing content, so it must run after the last field and before
        ' SalvaFile, or the saved document would lack the text.
        gr.AddToPageForeground(page)

        ' SalvaFile receives the processor holding the modified document. gr and the font are
        ' disposed only after it returns, since the drawing has by then been committed to the
        ' page.
        SalvaFile(objPdfProcessor)
        gr.Dispose()
        font.Dispose()
    End Sub


End Class
