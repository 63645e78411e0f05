' Produces a printout of tax-return sheets for a company and its recipients, reading from an ADODB
' database and handing arrays of field values to the CreaFoglio1 to CreaFoglio11 routines, one
' call per sheet. IniziaStampa opens the database, checks the templates folder and loads company
' and frontispiece data once. It then loops over recipient rows in table D, ordered by a sort
' column that ColonnaOrdinamento validates against D's real columns. For each recipient it builds
' sheet 1, then sheets 2 to 7 for each G1 module that has rows in G2, G3 and G4, then sheet 8 for
' each H module, then sheet 9 for each L module. The database connection Base and class fields
' such as CFAZ, FIRMA and CFSPEZZATO are shared with the sheet builders.
Imports System.IO
Imports System.Windows.Forms
Imports DevExpress.Docs
Imports DevExpress.Pdf
Imports DevExpress.Utils
Imports DevExpress.XtraEditors

Partial Public Class clsStampaModelloSintetico


#Region "DICHIARAZIONEFUNCTIONSUB"
    ''' <summary>
    ''' Entry point for a print run. Path is the templates folder, Idc must parse as a whole number,
    ''' Progressivo 0 prints every recipient, and CampoOrdinamentoDaStampare narrows D to one value
    ''' of the sort column. The result is set to True at the start and then to
    ''' ControllaEsistenzaModelli's result; the early exits close Base and restore the cursor before
    ''' returning.
    ''' </summary>
    Public Function IniziaStampa(ByVal Path As String, ByVal Idc As String, ByVal iStringaConnessioneDB As String, ByVal CodiceAzienda As String, ByVal Progressivo As Long, ByVal CampoDOrdinamento As String, ByVal CampoOrdinamentoDaStampare As String) As Boolean
        IniziaStampa = True

        ' Every runtime error jumps to Errore, where GestioneERRORE decides whether to resume or
        ' clean up.
        On Error GoTo Errore
        ' VB sizes arrays by upper bound, so BLANK has 47 slots, 0 to 46. Each array's upper bound
        ' matches the highest field suffix copied into it, which lets an index equal the database
        ' column number.
        Dim BLANK(46) As String
        Dim RGFRONTESPIZIO(392) As String
        Dim RADATISOGGETTO(568) As String
        Dim RSOTTOSOGGETTOA(790) As String
        Dim RIRPEFRIGHISOGG1(76) As String
        Dim CASE1(73) As String
        Dim CASE2(12) As String
        Dim CASE3(12) As String
        Dim CASE4(12) As String
        Dim CASE5(12) As String
        Dim CASE6(12) As String
        Dim CASE7(12) As String
        ' CASE8 reaches index 920 because it receives DF001920 as well as the DC001076 to DF001813
        ' ranges.
        Dim CASE8(920) As String
        Dim CASE9(12) As String
        Dim RAVVISO(138) As String
        Dim RLATO(422) As String
        Dim RAATTRIBUISCIREGIONI(16) As String
        Dim CFAZSPEZZATO(16) As String
        Dim per, J As Integer
        ' These recordsets are replaced with fresh instances before each query, so the New here
        ' only gives them an initial object.
        Dim ANAGRAF As New ADODB.Recordset
        Dim ANAG2 As New ADODB.Recordset
        Dim RICH1 As New ADODB.Recordset
        Dim RICH3 As New ADODB.Recordset
        Dim RICH4 As New ADODB.Recordset
        Dim RCF As String = ""
        Dim RCODICECARICA As String = ""
        Dim RCOGNOME As String = ""
        Dim RNOME As String = ""
        Dim COMUNEINT As String = ""
        Dim PRINT As String = ""
        Dim CAPINT As String = ""
        Dim INDIRINT As String = ""
        Dim COD_ATT As String = ""
        Dim COD_SEDE As String = ""
        Dim RCFRS As String = ""
        Dim DATAFIRMA As String = ""

        ' inizio le assegnazioni
        PDFPrincipale = New DevExpress.Pdf.PdfDocumentProcessor
        PathModelli = Path
        IDs = Idc
        ' Opens Base, which every query below uses. Both the early exits and the normal end close
        ' it.
        Call ApriDataBase(iStringaConnessioneDB)

        ' If the templates check fails, the function gives up before any query runs and returns
        ' False.
        IniziaStampa = ControllaEsistenzaModelli(Path)

        If IniziaStampa = False Then
            Base.Close()
            Base = Nothing
            Cursor.Current = Cursors.Default
            Exit Function
        End If

        Dim PiuModuli As Boolean
        Dim CampoDOrdinamentoLocale As String
        Dim CodiceAziendaSql As String
        Dim IdcSql As String
        Dim CampoDOrdinamentoSql As String

        ' Cleared before the optional test branch, which fills each slot with its own index.
        For J = 0 To 16
            RAATTRIBUISCIREGIONI(J) = ""
        Next J
        ' The single-recipient filter is spliced into the D query later. It is a class field, and
        ' it is assigned here only when Progressivo is nonzero.
        If Progressivo <> 0 Then
            FiltroSingoloprogessivo = " AND PROGRESSIVO=" & Progressivo & " "
        End If


        ' Shows the wait cursor and a progress form while recipients are processed.
        Cursor.Current = Cursors.WaitCursor
        frmProg = New frmProgresso
        frmProg.Show()

        Prova = False

        ' The test print is offered only when a specific local file exists. MsgBox defaults to the
        ' second button, No, so pressing Enter runs a normal print.
        If File.Exists("C:\Lavori\ZallaFen\CU2026\CU2026.slnx") Then
            If MsgBox("Stampa di prova?", MsgBoxStyle.Information + vbYesNo + MsgBoxStyle.DefaultButton2, "") = MsgBoxResult.Yes Then
                ' In test mode, placeholder "X" values replace every company and representative
                ' field, and every sheet is built once with progressive "1", module "1" and CF
                ' "XXX". The function then closes Base and returns without reading any recipient
                ' data.
                Prova = True
                For J = 0 To 16
                    RAATTRIBUISCIREGIONI(J) = J
                Next J
                CFAZINTERO = "XXX"
                CFAZ(0) = "X"
                DENOMINAZIONEAZ = "X"
                NOMEAZ = "X"
                TELAZ = "X"
                EMAILAZ = "X"
                CFAZSPEZZATO(0) = "X"
                RCF = "X"
                RCODICECARICA = "X"
                RCOGNOME = "X"
                RNOME = "X"
                CFINTERMEDIARIO = "X"
                COMUNEINT = "X"
                PRINT = "X"
                CAPINT = "X"
                INDIRINT = "X"
                COD_ATT = "X"
                COD_SEDE = "X"
                RCFRS = "X"
                ' The test arrays are passed with a starting index and their element count, for
                ' example 47 for BLANK. RAVVISO and RLATO start at 1, like RLATO in the real loop.
                SvuotaCampiTest(BLANK, 0, CShort(BLANK.Length))
                SvuotaCampiTest(RGFRONTESPIZIO, 0, CShort(RGFRONTESPIZIO.Length))
                SvuotaCampiTest(RADATISOGGETTO, 0, CShort(RADATISOGGETTO.Length))
                SvuotaCampiTest(RSOTTOSOGGETTOA, 0, CShort(RSOTTOSOGGETTOA.Length))
                SvuotaCampiTest(RIRPEFRIGHISOGG1, 0, CShort(RIRPEFRIGHISOGG1.Length))
                SvuotaCampiTest(CASE8, 0, CShort(CASE8.Length))
                SvuotaCampiTest(RAVVISO, 1, CShort(RAVVISO.Length))
                SvuotaCampiTest(RLATO, 1, CShort(RLATO.Length))
                SvuotaCampiTest(CASE1, 0, CShort(CASE1.Length))
                SvuotaCampiTest(CASE2, 0, CShort(CASE2.Length))
                SvuotaCampiTest(CASE3, 0, CShort(CASE3.Length))
                SvuotaCampiTest(CASE4, 0, CShort(CASE4.Length))
                SvuotaCampiTest(CASE5, 0, CShort(CASE5.Length))
                SvuotaCampiTest(CASE6, 0, CShort(CASE6.Length))
                SvuotaCampiTest(CASE7, 0, CShort(CASE7.Length))
                SvuotaCampiTest(CASE9, 0, CShort(CASE9.Length))
                CreaFoglio1(BLANK)
                CreaFoglio2(RGFRONTESPIZIO, "1", "1", "XXX")
                CreaFoglio3(RADATISOGGETTO, "1", "1", "XXX")
                CreaFoglio4(RSOTTOSOGGETTOA, "1", "1", "XXX", CASE1)
                CreaFoglio5(RIRPEFRIGHISOGG1, "1", "1", "XXX", CASE2, CASE3, CASE4, CASE5, CASE6, CASE7, CASE9)
                CreaFoglio6(CASE8, "1", "1", "XXX")
                CreaFoglio7("annotazioni", "1", "1", "XXX")
                CreaFoglio8(RAVVISO, "1", "1", "XXX")
                CreaFoglio9(RLATO, "1", "1", "XXX")
                CreaFoglio10(BLANK)
                CreaFoglio11(CFSPEZZATO)
                SvuotaCampiTest(RLATO, 1, CShort(RLATO.Length))
                Base.Close()
                Base = Nothing
                Cursor.Current = Cursors.Default
                Exit Function
            End If
        End If

        ' Company code quotes are doubled before being placed in SQL string literals. For example,
        ' O'X becomes O''X.
        CodiceAziendaSql = Replace(CodiceAzienda, "'", "''")
        ' Round-tripping through Long makes the ID a plain number in the SQL. For example, " 42 "
        ' becomes "42". A non-numeric Idc raises an error that goes to Errore.
        IdcSql = Long.Parse(Trim(Idc)).ToString()

        ANAGRAF = New ADODB.Recordset
        ' Loads the company record by code. If no row matches, none of the company fields below
        ' are assigned here.
        ANAGRAF.Open("SELECT * FROM AB_AZIENDE WHERE CodiceAz='" & CodiceAziendaSql & "'", Base, ADODB.CursorTypeEnum.adOpenKeyset, ADODB.LockTypeEnum.adLockReadOnly)
        If Not ANAGRAF.EOF Then

            CFAZINTERO = ANAGRAF.Fields("CF").Value

            ' Splits the company CF into single characters at 1-based positions. For example,
            ' "AB12" gives CFAZ(1)="A", CFAZ(2)="B", CFAZ(3)="1" and CFAZ(4)="2".
            If Len(ANAGRAF.Fields("CF").Value) > 0 Then
                For per = 1 To Len(ANAGRAF.Fields("CF").Value)
                    CFAZ(per) = Mid(ANAGRAF.Fields("CF").Value, per, 1)
                Next
            End If

            ' PERSONA True puts COGNOME and NOME into the two name fields. Otherwise RS fills the
            ' denomination and the first name is left empty.
            If ANAGRAF.Fields("PERSONA").Value = True Then
                DENOMINAZIONEAZ = ANAGRAF.Fields("COGNOME").Value
                NOMEAZ = ANAGRAF.Fields("NOME").Value
            Else
                DENOMINAZIONEAZ = ANAGRAF.Fields("RS").Value
                NOMEAZ = ""
            End If

            TELAZ = ANAGRAF.Fields("TEL_FAX").Value
            EMAILAZ = ANAGRAF.Fields("EMAIL").Value
            ' RCFRS is split the same way into CFAZSPEZZATO, whose slots 1 to 16 hold up to 16
            ' characters.
            If Len(ANAGRAF.Fields("RCFRS").Value) > 0 Then
                For per = 1 To Len(ANAGRAF.Fields("RCFRS").Value)
                    CFAZSPEZZATO(per) = Mid(ANAGRAF.Fields("RCFRS").Value, per, 1)
                Next
            End If

            RCF = ANAGRAF.Fields("RCF").Value

            RCODICECARICA = ANAGRAF.Fields("RCODICECARICA").Value
            RCOGNOME = ANAGRAF.Fields("RCOGNOME").Value
            RNOME = ANAGRAF.Fields("RNOME").Value
            CFINTERMEDIARIO = ANAGRAF.Fields("INTCF").Value
            COMUNEINT = ANAGRAF.Fields("COMUNE").Value
            PRINT = ANAGRAF.Fields("PR").Value
            CAPINT = ANAGRAF.Fields("CAP").Value
            INDIRINT = ANAGRAF.Fields("INDIRIZZO").Value
            COD_ATT = ANAGRAF.Fields("CODICEATTIVITA").Value
            COD_SEDE = ANAGRAF.Fields("CODICESEDE").Value
            RCFRS = ANAGRAF.Fields("CFSOSTSUBENTR").Value

        End If

        ANAGRAF.Close()
        ANAGRAF = Nothing

        ' The frontispiece row for this ID and company supplies the signature date and FIRMA.
        ' FIRMA becomes an empty string when the column is NULL. DATAFIRMA stays as text and is
        ' parsed per recipient later.
        ANAGRAF = New ADODB.Recordset
        ANAGRAF.Open("SELECT * FROM AB_FRONTESPIZIO WHERE ID=" & IdcSql & "  AND CodiceAz='" & CodiceAziendaSql & "'", Base, ADODB.CursorTypeEnum.adOpenKeyset, ADODB.LockTypeEnum.adLockReadOnly)
        If Not ANAGRAF.EOF Then
            DATAFIRMA = ANAGRAF.Fields("DATAFIRMA").Value
            If IsDBNull(ANAGRAF.Fields("FIRMAST").Value) = False Then
                FIRMA = ANAGRAF.Fields("FIRMAST").Value
            Else
                FIRMA = ""
            End If
        End If
        ANAGRAF.Close()
        ANAGRAF = Nothing

        ' Clears the recipient CF character slots before the first recipient. They are cleared
        ' again for each recipient below.
        For per = 1 To 16
            CFSPEZZATO(per) = ""
        Next per

        Cursor.Current = Cursors.WaitCursor
        ANAGRAF = New ADODB.Recordset
        CampoDOrdinamentoLocale = ""
        ' ColonnaOrdinamento returns the column name as spelled in D, or raises an error. Only an
        ' existing column name can therefore reach the ORDER BY and the equality filter.
        CampoDOrdinamentoSql = ColonnaOrdinamento(CampoDOrdinamento)

        If CampoOrdinamentoDaStampare <> "" Then
            ' The filter value is quoted and its quotes doubled, matching rows where the sort
            ' column equals the requested value.
            CampoDOrdinamentoLocale = " AND " & CampoDOrdinamentoSql & "=" & "'" & Replace(CampoOrdinamentoDaStampare, "'", "''") & "'"
        End If

        ' Recipient rows for this ID and company, optionally narrowed to one progressive and one
        ' sort value, in sort-column order.
        ANAGRAF.Open("SELECT * FROM D WHERE ID=" & IdcSql & "  AND CodiceAz='" & CodiceAziendaSql & "'" & FiltroSingoloprogessivo & CampoDOrdinamentoLocale & _
        " ORDER BY " & CampoDOrdinamentoSql & "", Base, ADODB.CursorTypeEnum.adOpenKeyset, ADODB.LockTypeEnum.adLockReadOnly)

        ' One pass per recipient. Sheet 1 comes first, then the G1-driven sheets 2 to 7, then the
        ' H sheets (8), then sheets 10 and 11 only if H had no rows, then the L sheets (9).
        Do Until ANAGRAF.EOF

            ' BLANK is passed with start 0 and 47 elements before being refilled with this
            ' recipient's data. Slots 0 to 11 repeat the company data loaded once above.
            SvuotaCampi(BLANK, 0, CShort(BLANK.Length))
            BLANK(0) = "2025"
            BLANK(1) = CFAZINTERO
            BLANK(2) = DENOMINAZIONEAZ
            BLANK(3) = NOMEAZ
            BLANK(4) = COMUNEINT
            BLANK(5) = PRINT
            BLANK(6) = CAPINT
            BLANK(7) = INDIRINT
            BLANK(8) = TELAZ
            BLANK(9) = EMAILAZ
            BLANK(10) = COD_ATT
            BLANK(11) = COD_SEDE

            BLANK(12) = ANAGRAF.Fields("CF").Value
            ' CFSPEZZATO is rebuilt per recipient, one character per slot from position 1, and
            ' later passed to CreaFoglio11.
            For per = 1 To 16
                CFSPEZZATO(per) = ""
            Next per
            If Len(ANAGRAF.Fields("CF").Value) > 0 Then
                For per = 1 To Len(ANAGRAF.Fields("CF").Value)
                    CFSPEZZATO(per) = Mid(ANAGRAF.Fields("CF").Value, per, 1)
                Next
            End If
            BLANK(13) = ANAGRAF.Fields("COGNOME").Value
            BLANK(14) = ANAGRAF.Fields("NOME").Value
            BLANK(15) = ANAGRAF.Fields("SESSO").Value
            BLANK(16) = ""
            BLANK(17) = ""
            BLANK(18) = ""

            ' The birth date is split into two-digit day, two-digit month and the year. For
            ' example, 5 March 1980 gives "05", "03" and "1980". An empty or unparseable value
            ' leaves all three empty.
            If Len(ANAGRAF.Fields("DATANASCITA").Value) > 0 Then
                If IsDate(ANAGRAF.Fields("DATANASCITA").Value) = True Then
                    BLANK(16) = Format(CDate(ANAGRAF.Fields("DATANASCITA").Value).Day, "00")
                    BLANK(17) = Format(CDate(ANAGRAF.Fields("DATANASCITA").Value).Month, "00")
                    BLANK(18) = CDate(ANAGRAF.Fields("DATANASCITA").Value).Year
                End If
            End If
            BLANK(19) = ANAGRAF.Fields("COMUNENASCITA").Value
            BLANK(20) = ANAGRAF.Fields("PRNASCITA").Value
            BLANK(21) = ANAGRAF.Fields("CATECORIEPARTICOLARI").Value
            BLANK(22) = ANAGRAF.Fields("EVENTIECCEZ").Value
            BLANK(23) = ANAGRAF.Fields("CASIDIESCLUSIONE").Value
            BLANK(24) = ANAGRAF.Fields("COMUNE2025").Value
            BLANK(25) = ANAGRAF.Fields("PR2025").Value
            BLANK(26) = ANAGRAF.Fields("CODICECOMUNE2025").Value
            BLANK(28) = ANAGRAF.Fields("COMUNE2026").Value
            BLANK(29) = ANAGRAF.Fields("PR2026").Value
            BLANK(30) = ANAGRAF.Fields("CODICECOMUNE2026").Value
            BLANK(32) = ANAGRAF.Fields("RCF").Value
            BLANK(33) = ANAGRAF.Fields("ECF").Value
            BLANK(34) = ANAGRAF.Fields("ELOCALITA").Value
            BLANK(35) = ANAGRAF.Fields("EINDIRIZZO").Value
            BLANK(36) = ANAGRAF.Fields("ENORESSHUMAKER").Value
            BLANK(37) = ANAGRAF.Fields("ECODICESTATO").Value
            BLANK(38) = ""
            BLANK(39) = ""
            BLANK(40) = ""
            ' The frontispiece signature date is split the same way into slots 38 to 40 for every
            ' recipient.
            If Len(DATAFIRMA) > 0 Then
                If IsDate(DATAFIRMA) = True Then
                    BLANK(38) = Format(CDate(DATAFIRMA).Day, "00")
                    BLANK(39) = Format(CDate(DATAFIRMA).Month, "00")
                    BLANK(40) = CDate(DATAFIRMA).Year
                End If
            End If
            BLANK(41) = ANAGRAF.Fields("STATOESTERO").Value
            BLANK(43) = ANAGRAF.Fields("ELUOGOATTINENZA").Value
            BLANK(44) = ANAGRAF.Fields("EFRONTALIERE").Value
            CreaFoglio1(BLANK)
            ANAG2 = New ADODB.Recordset
            ' G1 holds one row per module of this recipient, taken in module order. For each
            ' module, the matching G2, G3 and G4 rows are opened by the same ID, company,
            ' progressive and module.
            ANAG2.Open("SELECT * FROM G1 WHERE ID=" & IdcSql & " AND CodiceAz='" & CodiceAziendaSql & "' AND PROGRESSIVO=" & ANAGRAF.Fields("PROGRESSIVO").Value & " ORDER BY MODULO", Base, ADODB.CursorTypeEnum.adOpenKeyset, ADODB.LockTypeEnum.adLockReadOnly)
            Do Until ANAG2.EOF
                RICH1 = New ADODB.Recordset
                RICH1.Open("SELECT * FROM G2 WHERE ID=" & IdcSql & " And CodiceAz='" & CodiceAziendaSql & "' AND PROGRESSIVO=" & ANAGRAF.Fields("PROGRESSIVO").Value & " AND MODULO=" & ANAG2.Fields("MODULO").Value & "", Base, ADODB.CursorTypeEnum.adOpenKeyset, ADODB.LockTypeEnum.adLockReadOnly)

                RICH3 = New ADODB.Recordset
                RICH3.Open("SELECT * FROM G3 WHERE ID=" & IdcSql & " And CodiceAz='" & CodiceAziendaSql & "' AND PROGRESSIVO=" & ANAGRAF.Fields("PROGRESSIVO").Value & " AND MODULO=" & ANAG2.Fields("MODULO").Value & "", Base, ADODB.CursorTypeEnum.adOpenKeyset, ADODB.LockTypeEnum.adLockReadOnly)

                RICH4 = New ADODB.Recordset
                RICH4.Open("SELECT * FROM G4 WHERE ID=" & IdcSql & " And CodiceAz='" & CodiceAziendaSql & "' AND PROGRESSIVO=" & ANAGRAF.Fields("PROGRESSIVO").Value & " AND MODULO=" & ANAG2.Fields("MODULO").Value & "", Base, ADODB.CursorTypeEnum.adOpenKeyset, ADODB.LockTypeEnum.adLockReadOnly)
                ' Sheets 2 to 7 for a module are built only when G2, G3 and G4 all return at least
                ' one row. Only the first row of each is read.
                If Not RICH1.EOF And Not RICH3.EOF And Not RICH4.EOF Then

                    SvuotaCampi(RGFRONTESPIZIO, 0, CShort(RGFRONTESPIZIO.Length))
                    SvuotaCampi(CASE1, 0, CShort(CASE1.Length))
                    SvuotaCampi(CASE2, 0, CShort(CASE2.Length))
                    SvuotaCampi(CASE3, 0, CShort(CASE3.Length))
                    SvuotaCampi(CASE4, 0, CShort(CASE4.Length))
                    SvuotaCampi(CASE5, 0, CShort(CASE5.Length))
                    SvuotaCampi(CASE6, 0, CShort(CASE6.Length))

                    ' Field names are "DB001" plus the index padded to three digits. For example,
                    ' per=7 reads DB001007 into RGFRONTESPIZIO(7). Indexes outside the listed
                    ' ranges are not filled from G1.
                    For per = 1 To 13    'SEZIONE FRONTESPIZIO
                        RGFRONTESPIZIO(per) = ANAG2.Fields("DB001" & Format(per, "000").ToString).Value
                    Next

                    For per = 21 To 34
                        RGFRONTESPIZIO(per) = ANAG2.Fields("DB001" & Format(per, "000").ToString).Value
                    Next
                    RGFRONTESPIZIO(54) = ANAG2.Fields("DB001054").Value
                    RGFRONTESPIZIO(55) = ANAG2.Fields("DB001055").Value
                    RGFRONTESPIZIO(63) = ANAG2.Fields("DB001063").Value
                    RGFRONTESPIZIO(64) = ANAG2.Fields("DB001064").Value
                    RGFRONTESPIZIO(73) = ANAG2.Fields("DB001073").Value
                    RGFRONTESPIZIO(74) = ANAG2.Fields("DB001074").Value
                    RGFRONTESPIZIO(83) = ANAG2.Fields("DB001083").Value
                    RGFRONTESPIZIO(84) = ANAG2.Fields("DB001084").Value
                    RGFRONTESPIZIO(93) = ANAG2.Fields("DB001093").Value
                    RGFRONTESPIZIO(94) = ANAG2.Fields("DB001094").Value

                    RGFRONTESPIZIO(121) = ANAG2.Fields("DB001121").Value
                    RGFRONTESPIZIO(122) = ANAG2.Fields("DB001122").Value
                    RGFRONTESPIZIO(124) = ANAG2.Fields("DB001124").Value
                    RGFRONTESPIZIO(126) = ANAG2.Fields("DB001126").Value
                    RGFRONTESPIZIO(127) = ANAG2.Fields("DB001127").Value
                    For per = 131 To 133
                        RGFRONTESPIZIO(per) = ANAG2.Fields("DB001" & Format(per, "000").ToString).Value
                    Next

                    RGFRONTESPIZIO(263) = ANAG2.Fields("DB001263").Value
                    RGFRONTESPIZIO(264) = ANAG2.Fields("DB001264").Value
                    RGFRONTESPIZIO(273) = ANAG2.Fields("DB001273").Value
                    RGFRONTESPIZIO(274) = ANAG2.Fields("DB001274").Value
                    RGFRONTESPIZIO(283) = ANAG2.Fields("DB001283").Value
                    RGFRONTESPIZIO(284) = ANAG2.Fields("DB001284").Value
                    RGFRONTESPIZIO(293) = ANAG2.Fields("DB001293").Value
                    RGFRONTESPIZIO(294) = ANAG2.Fields("DB001294").Value

                    RGFRONTESPIZIO(321) = ANAG2.Fields("DB001321").Value
                    RGFRONTESPIZIO(322) = ANAG2.Fields("DB001322").Value
                    RGFRONTESPIZIO(324) = ANAG2.Fields("DB001324").Value
                    RGFRONTESPIZIO(326) = ANAG2.Fields("DB001326").Value
                    RGFRONTESPIZIO(327) = ANAG2.Fields("DB001327").Value

                    RGFRONTESPIZIO(331) = ANAG2.Fields("DB001331").Value
                    RGFRONTESPIZIO(332) = ANAG2.Fields("DB001332").Value
                    RGFRONTESPIZIO(333) = ANAG2.Fields("DB001333").Value
                    For per = 341 To 352
                        RGFRONTESPIZIO(per) = ANAG2.Fields("DB001" & Format(per, "000").ToString).Value
                    Next
                    For per = 361 To 362
                        RGFRONTESPIZIO(per) = ANAG2.Fields("DB001" & Format(per, "000").ToString).Value
                    Next
                    For per = 367 To 385
                        RGFRONTESPIZIO(per) = ANAG2.Fields("DB001" & Format(per, "000").ToString).Value
                    Next

                    For per = 390 To 392
                        RGFRONTESPIZIO(per) = ANAG2.Fields("DB001" & Format(per, "000").ToString).Value
                    Next
                    ' Sheets 2 to 7 receive the module's progressive, its module number and the
                    ' recipient CF alongside their arrays.
                    CreaFoglio2(RGFRONTESPIZIO, ANAG2.Fields("PROGRESSIVO").Value, ANAG2.Fields("MODULO").Value, ANAGRAF.Fields("CF").Value)
                    ' RADATISOGGETTO takes indexes 411 to 469 from G1 and indexes 471 to 568 from
                    ' G2.
                    SvuotaCampi(RADATISOGGETTO, 0, CShort(RADATISOGGETTO.Length))
                    For per = 411 To 413
                        RADATISOGGETTO(per) = ANAG2.Fields("DB001" & Format(per, "000").ToString).Value
                    Next
                    For per = 415 To 423
                        RADATISOGGETTO(per) = ANAG2.Fields("DB001" & Format(per, "000").ToString).Value
                    Next

                    For per = 431 To 437
                        RADATISOGGETTO(per) = ANAG2.Fields("DB001" & Format(per, "000").ToString).Value
                    Next

                    For per = 440 To 444
                        RADATISOGGETTO(per) = ANAG2.Fields("DB001" & Format(per, "000").ToString).Value
                    Next
                    RADATISOGGETTO(449) = ANAG2.Fields("DB001449").Value
                    For per = 451 To 457
                        RADATISOGGETTO(per) = ANAG2.Fields("DB001" & Format(per, "000").ToString).Value
                    Next

                    For per = 462 To 465
                        RADATISOGGETTO(per) = ANAG2.Fields("DB001" & Format(per, "000").ToString).Value
                    Next
                    RADATISOGGETTO(469) = ANAG2.Fields("DB001469").Value


                    ' From here on, the same DB001nnn naming is read from the G2 row (RICH1)
                    ' rather than from G1.
                    For per = 471 To 476
                        RADATISOGGETTO(per) = RICH1.Fields("DB001" & Format(per, "000").ToString).Value

                    Next

                    RADATISOGGETTO(479) = RICH1.Fields("DB001479").Value
                    RADATISOGGETTO(480) = RICH1.Fields("DB001480").Value
                    RADATISOGGETTO(481) = RICH1.Fields("DB001481").Value
                    RADATISOGGETTO(482) = RICH1.Fields("DB001482").Value
                    RADATISOGGETTO(483) = RICH1.Fields("DB001483").Value

                    For per = 496 To 501
                        RADATISOGGETTO(per) = RICH1.Fields("DB001" & Format(per, "000").ToString).Value
                    Next

                    For per = 511 To 516
                        RADATISOGGETTO(per) = RICH1.Fields("DB001" & Format(per, "000").ToString).Value
                    Next

                    For per = 531 To 537
                        RADATISOGGETTO(per) = RICH1.Fields("DB001" & Format(per, "000").ToString).Value
                    Next
                    For per = 539 To 548
                        RADATISOGGETTO(per) = RICH1.Fields("DB001" & Format(per, "000").ToString).Value
                    Next

                    For per = 557 To 560
                        RADATISOGGETTO(per) = RICH1.Fields("DB001" & Format(per, "000").ToString).Value
                    Next
                    For per = 561 To 568
                        RADATISOGGETTO(per) = RICH1.Fields("DB001" & Format(per, "000").ToString).Value
                    Next

                    CreaFoglio3(RADATISOGGETTO, ANAG2.Fields("PROGRESSIVO").Value, ANAG2.Fields("MODULO").Value, ANAGRAF.Fields("CF").Value)

                    ' RSOTTOSOGGETTOA is filled mostly from G2. Indexes 718 to 726 come from G4.
                    SvuotaCampi(RSOTTOSOGGETTOA, 0, CShort(RSOTTOSOGGETTOA.Length))
                    For per = 571 To 582
                        RSOTTOSOGGETTOA(per) = RICH1.Fields("DB001" & Format(per, "000").ToString).Value
                    Next
                    For per = 591 To 602
                        RSOTTOSOGGETTOA(per) = RICH1.Fields("DB001" & Format(per, "000").ToString).Value
                    Next
                    RSOTTOSOGGETTOA(611) = RICH1.Fields("DB001611").Value
                    RSOTTOSOGGETTOA(612) = RICH1.Fields("DB001612").Value

                    RSOTTOSOGGETTOA(631) = RICH1.Fields("DB001631").Value
                    RSOTTOSOGGETTOA(632) = RICH1.Fields("DB001632").Value
                    For per = 651 To 657
                        RSOTTOSOGGETTOA(per) = RICH1.Fields("DB001" & Format(per, "000").ToString).Value
                    Next
                    For per = 671 To 676
                        RSOTTOSOGGETTOA(per) = RICH1.Fields("DB001" & Format(per, "000").ToString).Value
                    Next
                    ' A check flag is copied only when it is True. Otherwise the slot keeps
                    ' whatever it held after the preparation call above.
                    If RICH1.Fields("DB601001").Value = True Then
                        CASE1(1) = RICH1.Fields("DB601001").Value
                    End If
                    CASE1(2) = RICH1.Fields("DB601005").Value
                    CASE1(3) = RICH1.Fields("DB601006").Value
                    ' The group-602 type letter ticks one of two boxes: "F" sets slot 4 and "D"
                    ' sets slot 5. Any other letter ticks neither.
                    Select Case RICH1.Fields("DB602001").Value
                        Case "F"
                            CASE1(4) = "X"

                        Case "D"
                            CASE1(5) = "X"

                    End Select
                    CASE1(6) = RICH1.Fields("DB602005").Value
                    CASE1(7) = RICH1.Fields("DB602006").Value
                    ' Slot 8 prefers the text column B07 when it is non-empty. Otherwise it takes
                    ' the A07 amount, but only when that amount converts to a decimal greater than
                    ' zero.
                    If Len(RICH1.Fields("DB602B07").Value) > 0 Then
                        CASE1(8) = RICH1.Fields("DB602B07").Value
                    ElseIf CDec(RICH1.Fields("DB602A07").Value) > 0 Then
                        CASE1(8) = RICH1.Fields("DB602A07").Value
                    End If
                    If RICH1.Fields("DB602008").Value = True Then
                        CASE1(9) = RICH1.Fields("DB602008").Value
                    End If

                    ' The tenth column of each group is read from G4, not from G2.
                    CASE1(10) = RICH4.Fields("DB602010").Value

                    ' Groups 603 to 609 each take nine CASE1 slots: four type boxes for F, G, D
                    ' and P, two values, the B07/A07 choice, the flag, and the G4 value. A group n
                    ' starts at slot 11+9*(n-3). For example, group 609 starts at 65, and its last
                    ' slot, 73, is the array's upper bound.
                    Select Case RICH1.Fields("DB603001").Value
                        Case "F"
                            CASE1(11) = "X"
                        Case "G"
                            CASE1(12) = "X"
                        Case "D"
                            CASE1(13) = "X"
                        Case "P"
                            CASE1(14) = "X"
                    End Select
                    CASE1(15) = RICH1.Fields("DB603005").Value
                    CASE1(16) = RICH1.Fields("DB603006").Value
                    If Len(RICH1.Fields("DB603B07").Value) > 0 Then
                        CASE1(17) = RICH1.Fields("DB603B07").Value
                    ElseIf CDec(RICH1.Fields("DB603A07").Value) > 0 Then
                        CASE1(17) = RICH1.Fields("DB603A07").Value
                    End If
                    If RICH1.Fields("DB603008").Value = True Then
                        CASE1(18) = RICH1.Fields("DB603008").Value
                    End If

                    CASE1(19) = RICH4.Fields("DB603010").Value

                    Select Case RICH1.Fields("DB604001").Value
                        Case "F"
                            CASE1(20) = "X"
                        Case "G"
                            CASE1(21) = "X"
                        Case "D"
                            CASE1(22) = "X"
                        Case "P"
                            CASE1(23) = "X"
                    End Select
                    CASE1(24) = RICH1.Fields("DB604005").Value
                    CASE1(25) = RICH1.Fields("DB604006").Value
                    If Len(RICH1.Fields("DB604B07").Value) > 0 Then
                        CASE1(26) = RICH1.Fields("DB604B07").Value
                    ElseIf CDec(RICH1.Fields("DB604A07").Value) > 0 Then
                        CASE1(26) = RICH1.Fields("DB604A07").Value
                    End If
                    If RICH1.Fields("DB604008").Value = True Then
                        CASE1(27) = RICH1.Fields("DB604008").Value
                    End If
                    CASE1(28) = RICH4.Fields("DB604010").Value
                    Select Case RICH1.Fields("DB605001").Value
                        Case "F"
                            CASE1(29) = "X"
                        Case "G"
                            CASE1(30) = "X"
                        Case "D"
                            CASE1(31) = "X"
                        Case "P"
                            CASE1(32) = "X"
                    End Select
                    CASE1(33) = RICH1.Fields("DB605005").Value
                    CASE1(34) = RICH1.Fields("DB605006").Value
                    If Len(RICH1.Fields("DB605B07").Value) > 0 Then
                        CASE1(35) = RICH1.Fields("DB605B07").Value
                    ElseIf CDec(RICH1.Fields("DB605A07").Value) > 0 Then
                        CASE1(35) = RICH1.Fields("DB605A07").Value
                    End If
                    If RICH1.Fields("DB605008").Value = True Then
                        CASE1(36) = RICH1.Fields("DB605008").Value
                    End If

                    CASE1(37) = RICH4.Fields("DB605010").Value
                    Select Case RICH1.Fields("DB606001").Value
                        Case "F"
                            CASE1(38) = "X"
                        Case "G"
                            CASE1(39) = "X"
                        Case "D"
                            CASE1(40) = "X"
                        Case "P"
                            CASE1(41) = "X"
                    End Select
                    CASE1(42) = RICH1.Fields("DB606005").Value
                    CASE1(43) = RICH1.Fields("DB606006").Value
                    If Len(RICH1.Fields("DB606B07").Value) > 0 Then
                        CASE1(44) = RICH1.Fields("DB606B07").Value
                    ElseIf CDec(RICH1.Fields("DB606A07").Value) > 0 Then
                        CASE1(44) = RICH1.Fields("DB606A07").Value
                    End If
                    If RICH1.Fields("DB606008").Value = True Then
                        CASE1(45) = RICH1.Fields("DB606008").Value
                    End If
                    CASE1(46) = RICH4.Fields("DB606010").Value
                    Select Case RICH1.Fields("DB607001").Value
                        Case "F"
                            CASE1(47) = "X"
                        Case "G"
                            CASE1(48) = "X"
                        Case "D"
                            CASE1(49) = "X"
                        Case "P"
                            CASE1(50) = "X"
                    End Select
                    CASE1(51) = RICH1.Fields("DB607005").Value
                    CASE1(52) = RICH1.Fields("DB607006").Value
                    If Len(RICH1.Fields("DB607B07").Value) > 0 Then
                        CASE1(53) = RICH1.Fields("DB607B07").Value
                    ElseIf CDec(RICH1.Fields("DB607A07").Value) > 0 Then
                        CASE1(53) = RICH1.Fields("DB607A07").Value
                    End If
                    If RICH1.Fields("DB607008").Value = True Then
                        CASE1(54) = RICH1.Fields("DB607008").Value
                    End If
                    CASE1(55) = RICH4.Fields("DB607010").Value
                    Select Case RICH1.Fields("DB608001").Value
                        Case "F"
                            CASE1(56) = "X"
                        Case "G"
                            CASE1(57) = "X"
                        Case "D"
                            CASE1(58) = "X"
                        Case "P"
                            CASE1(59) = "X"
                    End Select
                    CASE1(60) = RICH1.Fields("DB608005").Value
                    CASE1(61) = RICH1.Fields("DB608006").Value
                    If Len(RICH1.Fields("DB608B07").Value) > 0 Then
                        CASE1(62) = RICH1.Fields("DB608B07").Value
                    ElseIf CDec(RICH1.Fields("DB608A07").Value) > 0 Then
                        CASE1(62) = RICH1.Fields("DB608A07").Value
                    End If
                    If RICH1.Fields("DB608008").Value = True Then
                        CASE1(63) = RICH1.Fields("DB608008").Value
                    End If
                    CASE1(64) = RICH4.Fields("DB608010").Value
                    Select Case RICH1.Fields("DB609001").Value
                        Case "F"
                            CASE1(65) = "X"
                        Case "G"
                            CASE1(66) = "X"
                        Case "D"
                            CASE1(67) = "X"
                        Case "P"
                            CASE1(68) = "X"
                    End Select
                    CASE1(69) = RICH1.Fields("DB609005").Value
                    CASE1(70) = RICH1.Fields("DB609006").Value
                    If Len(RICH1.Fields("DB609B07").Value) > 0 Then
                        CASE1(71) = RICH1.Fields("DB609B07").Value
                    ElseIf CDec(RICH1.Fields("DB609A07").Value) > 0 Then
                        CASE1(71) = RICH1.Fields("DB609A07").Value
                    End If
                    If RICH1.Fields("DB609008").Value = True Then
                        CASE1(72) = RICH1.Fields("DB609008").Value
                    End If
                    CASE1(73) = RICH4.Fields("DB609010").Value

                    ' Fills the remaining RSOTTOSOGGETTOA ranges. Indexes 701 to 706 and 761 to
                    ' 790 come from G2, and 718 to 726 come from G4.
                    For per = 701 To 706
                        RSOTTOSOGGETTOA(per) = RICH1.Fields("DB001" & Format(per, "000").ToString).Value
                    Next

                    For per = 718 To 726
                        RSOTTOSOGGETTOA(per) = RICH4.Fields("DB001" & Format(per, "000").ToString).Value
                    Next
                    For per = 761 To 767
                        RSOTTOSOGGETTOA(per) = RICH1.Fields("DB001" & Format(per, "000").ToString).Value
                    Next
                    For per = 771 To 776  'RSOTTOSOGGETTOB1
                        RSOTTOSOGGETTOA(per) = RICH1.Fields("DB001" & Format(per, "000").ToString).Value
                    Next

                    For per = 781 To 790  'RSOTTOSOGGETTOB2
                        RSOTTOSOGGETTOA(per) = RICH1.Fields("DB001" & Format(per, "000").ToString).Value
                    Next

                    ' CASE1 is passed with sheet 4, so the group check boxes and values built
                    ' above travel together with RSOTTOSOGGETTOA.
                    CreaFoglio4(RSOTTOSOGGETTOA, ANAG2.Fields("PROGRESSIVO").Value, ANAG2.Fields("MODULO").Value, ANAGRAF.Fields("CF").Value, CASE1)

                    ' Withholding fields use the "DC001" prefix. Indexes 1 to 11 come from G2, 12
                    ' and 14 to 52 from G3, and 53 to 75 from G4.
                    SvuotaCampi(RIRPEFRIGHISOGG1, 0, CShort(RIRPEFRIGHISOGG1.Length))

                    'ritenute

                    For per = 1 To 11
                        RIRPEFRIGHISOGG1(per) = RICH1.Fields("DC001" & Format(per, "000").ToString).Value
                    Next


                    RIRPEFRIGHISOGG1(12) = RICH3.Fields("DC001012").Value


                    ' Slot 13 joins two columns as text: G3's A13 followed by G2's B13. For
                    ' example, "1" and "2" give "12".
                    RIRPEFRIGHISOGG1(13) = RICH3.Fields("DC001A13").Value & RICH1.Fields("DC001B13").Value

                    For per = 14 To 52
                        RIRPEFRIGHISOGG1(per) = RICH3.Fields("DC001" & Format(per, "000").ToString).Value
                    Next

                    For per = 53 To 75
                        RIRPEFRIGHISOGG1(per) = RICH4.Fields("DC001" & Format(per, "000").ToString).Value
                    Next

                    ' A twelve-character month string is turned into twelve check boxes. A "0"
                    ' gives an empty box and any other character gives "X". For example,
                    ' "100000000001" ticks months 1 and 12 in CASE2. An empty string leaves CASE2
                    ' untouched.
                    RIRPEFRIGHISOGG1(8) = Trim(RIRPEFRIGHISOGG1(8))

                    If RIRPEFRIGHISOGG1(8) <> "" Then
                        For per = 1 To 12
                            CASE2(per) = Mid(RIRPEFRIGHISOGG1(8), per, 1)
                            If CASE2(per) = "0" Then
                                CASE2(per) = ""
                            Else
                                CASE2(per) = "X"
                            End If
                        Next
                    End If

                    ' The same month-to-box expansion is applied to field 38 for CASE3.
                    RIRPEFRIGHISOGG1(38) = Trim(RIRPEFRIGHISOGG1(38))
                    If RIRPEFRIGHISOGG1(38) <> "" Then
                        For per = 1 To 12
                            CASE3(per) = Mid(RIRPEFRIGHISOGG1(38), per, 1)
                            If CASE3(per) = "0" Then
                                CASE3(per) = ""
                            Else
                                CASE3(per) = "X"
                            End If
                        Next
                    End If

                    ' The same month-to-box expansion is applied to field 40 for CASE4.
                    RIRPEFRIGHISOGG1(40) = Trim(RIRPEFRIGHISOGG1(40))
                    If RIRPEFRIGHISOGG1(40) <> "" Then
                        For per = 1 To 12
                            CASE4(per) = Mid(RIRPEFRIGHISOGG1(40), per, 1)
                            If CASE4(per) = "0" Then
                                CASE4(per) = ""
                            Else
                                CASE4(per) = "X"
                            End If
                        Next
                    End If

                    ' The same month-to-box expansion is applied to field 44 for CASE5.
                    RIRPEFRIGHISOGG1(44) = Trim(RIRPEFRIGHISOGG1(44))
                    If RIRPEFRIGHISOGG1(44) <> "" Then
                        For per = 1 To 12
                            CASE5(per) = Mid(RIRPEFRIGHISOGG1(44), per, 1)
                            If CASE5(per) = "0" Then
                                CASE5(per) = ""
                            Else
                                CASE5(per) = "X"
                            End If
                        Next
                    End If

                    ' The same month-to-box expansion is applied to field 50 for CASE6.
                    RIRPEFRIGHISOGG1(50) = Trim(RIRPEFRIGHISOGG1(50))
                    If RIRPEFRIGHISOGG1(50) <> "" Then
                        For per = 1 To 12
                            CASE6(per) = Mid(RIRPEFRIGHISOGG1(50), per, 1)
                            If CASE6(per) = "0" Then
                                CASE6(per) = ""
                            Else
                                CASE6(per) = "X"
                            End If
                        Next
                    End If

                    ' The same month-to-box expansion is applied to field 62 for CASE7.
                    RIRPEFRIGHISOGG1(62) = Trim(RIRPEFRIGHISOGG1(62))
                    If RIRPEFRIGHISOGG1(62) <> "" Then
                        For per = 1 To 12
                            CASE7(per) = Mid(RIRPEFRIGHISOGG1(62), per, 1)
                            If CASE7(per) = "0" Then
                                CASE7(per) = ""
                            Else
                                CASE7(per) = "X"
                            End If
                        Next
                    End If
                    ' The same month-to-box expansion is applied to field 72 for CASE9.
                    RIRPEFRIGHISOGG1(72) = Trim(RIRPEFRIGHISOGG1(72))

                    If RIRPEFRIGHISOGG1(72) <> "" Then
                        For per = 1 To 12
                            CASE9(per) = Mid(RIRPEFRIGHISOGG1(72), per, 1)
                            If CASE9(per) = "0" Then
                                CASE9(per) = ""
                            Else
                                CASE9(per) = "X"
                            End If

                        Next
                    End If

                    ' Sheet 5 receives the withholding array together with all seven month-box
                    ' arrays, in the order CASE2 to CASE7 and then CASE9.
                    CreaFoglio5(RIRPEFRIGHISOGG1, ANAG2.Fields("PROGRESSIVO").Value, ANAG2.Fields("MODULO").Value, ANAGRAF.Fields("CF").Value, CASE2, CASE3, CASE4, CASE5, CASE6, CASE7, CASE9)


                    ' CASE8 is filled only from G3: DC001076 to 088, DC001091 to 096, DF001801 to
                    ' 813 and DF001920, each at its own numeric index.
                    For per = 76 To 88
                        CASE8(per) = RICH3.Fields("DC001" & Format(per, "000").ToString).Value
                    Next

                    For per = 91 To 96
                        CASE8(per) = RICH3.Fields("DC001" & Format(per, "000").ToString).Value
                    Next

                    For per = 801 To 813
                        CASE8(per) = RICH3.Fields("DF001" & Format(per, "000").ToString).Value
                    Next
                    CASE8(920) = RICH3.Fields("DF001920").Value

                    CreaFoglio6(CASE8, ANAG2.Fields("PROGRESSIVO").Value, ANAG2.Fields("MODULO").Value, ANAGRAF.Fields("CF").Value)
                    Dim Vis As Object
                    Vis = ""

                    ' NULL annotations are replaced by an empty string before sheet 7 is built.
                    If IsDBNull(RICH3.Fields("ANNOTAZIONI").Value) = False Then
                        Vis = RICH3.Fields("ANNOTAZIONI").Value
                    Else
                        Vis = ""
                    End If
                    CreaFoglio7(Vis, ANAG2.Fields("PROGRESSIVO").Value, ANAG2.Fields("MODULO").Value, ANAGRAF.Fields("CF").Value)
                End If
                ' The three per-module recordsets are closed whether or not the module produced
                ' sheets, before moving to the next G1 row.
                RICH1.Close()
                RICH1 = Nothing
                RICH3.Close()
                RICH3 = Nothing
                RICH4.Close()
                RICH4 = Nothing

                ANAG2.MoveNext()
            Loop
            ANAG2.Close()
            ANAG2 = Nothing

            ' PiuModuli becomes True as soon as the H table has any row for this recipient. That
            ' decides below whether sheets 10 and 11 are built.
            PiuModuli = False
            ANAG2 = New ADODB.Recordset
            ANAG2.Open("SELECT * FROM H WHERE ID=" & IdcSql & " AND CodiceAz='" & CodiceAziendaSql & "' AND PROGRESSIVO=" & ANAGRAF.Fields("PROGRESSIVO").Value & " ORDER BY MODULO", Base, ADODB.CursorTypeEnum.adOpenKeyset, ADODB.LockTypeEnum.adLockReadOnly)
            Do Until ANAG2.EOF
                PiuModuli = True

                SvuotaCampi(RAVVISO, 0, CShort(RAVVISO.Length))

                ' RAVVISO is filled by a running index. Setting per to 29, 52, 71, 101 and 131
                ' jumps to the next block, so from each jump the index matches the AU001 column
                ' suffix. For example, per=101 reads AU001101.
                per = 1
                RAVVISO(per) = ANAG2.Fields("AU001001").Value
                per = per + 1
                RAVVISO(per) = ANAG2.Fields("AU001002").Value
                per = per + 1
                RAVVISO(per) = ANAG2.Fields("AU001003").Value
                per = per + 1
                RAVVISO(per) = ANAG2.Fields("AU001004").Value
                per = per + 1
                RAVVISO(per) = ANAG2.Fields("AU001005").Value
                per = per + 1
                RAVVISO(per) = ANAG2.Fields("AU001006").Value
                per = per + 1
                RAVVISO(per) = ANAG2.Fields("AU001007").Value
                per = per + 1
                RAVVISO(per) = ANAG2.Fields("AU001008").Value
                per = per + 1
                RAVVISO(per) = ANAG2.Fields("AU001009").Value
                per = per + 1
                RAVVISO(per) = ANAG2.Fields("AU001010").Value
                per = per + 1
                RAVVISO(per) = ANAG2.Fields("AU001011").Value
                per = per + 1
                RAVVISO(per) = ANAG2.Fields("AU001012").Value
                per = per + 1
                RAVVISO(per) = ANAG2.Fields("AU001013").Value
                per = per + 1
                RAVVISO(per) = ANAG2.Fields("AU001014").Value
                per = per + 1
                RAVVISO(per) = ANAG2.Fields("AU001015").Value
                per = per + 1
                RAVVISO(per) = ANAG2.Fields("AU001016").Value
                per = per + 1
                RAVVISO(per) = ANAG2.Fields("AU001017").Value
                per = per + 1
                RAVVISO(per) = ANAG2.Fields("AU001018").Value
                per = per + 1
                RAVVISO(per) = ANAG2.Fields("AU001019").Value
                per = per + 1
                RAVVISO(per) = ANAG2.Fields("AU001020").Value
                per = per + 1
                RAVVISO(per) = ANAG2.Fields("AU001022").Value
                per = per + 1
                per = 29
                RAVVISO(per) = ANAG2.Fields("AU001029").Value
                per = per + 1
                RAVVISO(per) = ANAG2.Fields("AU001030").Value
                per = per + 1
                RAVVISO(per) = ANAG2.Fields("AU001031").Value
                per = per + 1
                RAVVISO(per) = ANAG2.Fields("AU001032").Value
                per = per + 1
                RAVVISO(per) = ANAG2.Fields("AU001033").Value
                per = per + 1
                RAVVISO(per) = ANAG2.Fields("AU001034").Value
                per = per + 1
                RAVVISO(per) = ANAG2.Fields("AU001035").Value
                per = per + 1
                RAVVISO(per) = ANAG2.Fields("AU001036").Value
                per = per + 1
                RAVVISO(per) = ANAG2.Fields("AU001037").Value
                per = per + 1
                RAVVISO(per) = ANAG2.Fields("AU001038").Value
                per = per + 1
                RAVVISO(per) = ANAG2.Fields("AU001039").Value
                per = per + 1
                RAVVISO(per) = ANAG2.Fields("AU001040").Value
                per = per + 1
                RAVVISO(per) = ANAG2.Fields("AU001041").Value
                per = per + 1
                RAVVISO(per) = ANAG2.Fields("AU001042").Value
                per = per + 1
                per = 52
                RAVVISO(per) = ANAG2.Fields("AU001052").Value
                per = per + 1
                RAVVISO(per) = ANAG2.Fields("AU001053").Value
                per = per + 1
                RAVVISO(per) = ANAG2.Fields("AU001054").Value
                per = per + 1
                RAVVISO(per) = ANAG2.Fields("AU001055").Value
                per = per + 1
                RAVVISO(per) = ANAG2.Fields("AU001056").Value
                per = per + 1
                RAVVISO(per) = ANAG2.Fields("AU001057").Value
                per = per + 1
                RAVVISO(per) = ANAG2.Fields("AU001058").Value
                per = per + 1
                RAVVISO(per) = ANAG2.Fields("AU001059").Value
                per = per + 1
                RAVVISO(per) = ANAG2.Fields("AU001060").Value
                per = per + 1
                RAVVISO(per) = ANAG2.Fields("AU001061").Value
                per = per + 1
                RAVVISO(per) = ANAG2.Fields("AU001062").Value
                per = per + 1
                per = 71
                RAVVISO(per) = ANAG2.Fields("AU001071").Value
                per = per + 1
                RAVVISO(per) = ANAG2.Fields("AU001072").Value
                per = per + 1
                RAVVISO(per) = ANAG2.Fields("AU001073").Value
                per = per + 1
                per = 101
                RAVVISO(per) = ANAG2.Fields("AU001101").Value
                per = per + 1
                RAVVISO(per) = ANAG2.Fields("AU001102").Value
                per = per + 1
                RAVVISO(per) = ANAG2.Fields("AU001103").Value
                per = per + 1
                RAVVISO(per) = ANAG2.Fields("AU001104").Value
                per = per + 1
                RAVVISO(per) = ANAG2.Fields("AU001105").Value
                per = per + 1
                RAVVISO(per) = ANAG2.Fields("AU001106").Value
                per = per + 1
                RAVVISO(per) = ANAG2.Fields("AU001107").Value
                per = per + 1
                RAVVISO(per) = ANAG2.Fields("AU001108").Value
                per = per + 1
                per = 131
                RAVVISO(per) = ANAG2.Fields("AU001131").Value
                per = per + 1
                RAVVISO(per) = ANAG2.Fields("AU001132").Value
                per = per + 1
                RAVVISO(per) = ANAG2.Fields("AU001133").Value
                per = per + 1
                RAVVISO(per) = ANAG2.Fields("AU001134").Value
                per = per + 1
                RAVVISO(per) = ANAG2.Fields("AU001135").Value
                per = per + 1
                RAVVISO(per) = ANAG2.Fields("AU001136").Value
                per = per + 1
                RAVVISO(per) = ANAG2.Fields("AU001137").Value
                per = per + 1
                RAVVISO(per) = ANAG2.Fields("AU001138").Value
                per = per + 1

                ' One sheet 8 is built per H row, in module order.
                CreaFoglio8(RAVVISO, ANAG2.Fields("PROGRESSIVO").Value, ANAG2.Fields("MODULO").Value, ANAGRAF.Fields("CF").Value)

                ANAG2.MoveNext()
            Loop
            ANAG2.Close()
            ANAG2 = Nothing


            ' Sheets 10 and 11 are built only when the recipient has no H rows. Sheet 10 reuses
            ' BLANK and sheet 11 gets the recipient CF characters.
            If PiuModuli = False Then
                CreaFoglio10(BLANK)
                CreaFoglio11(CFSPEZZATO)
            End If

            ' L rows give one sheet 9 each, in module order. This happens after the H sheets,
            ' whether or not H had rows.
            ANAG2 = New ADODB.Recordset
            ANAG2.Open("SELECT * FROM L WHERE ID=" & IdcSql & " AND CodiceAz='" & CodiceAziendaSql & "' AND PROGRESSIVO=" & ANAGRAF.Fields("PROGRESSIVO").Value & " ORDER BY MODULO", Base, ADODB.CursorTypeEnum.adOpenKeyset, ADODB.LockTypeEnum.adLockReadOnly)

            Do Until ANAG2.EOF

                ' RLATO is prepared from index 1 before each L row, because slot 0 is never read.
                SvuotaCampi(RLATO, 1, CShort(RLATO.Length))

                ' Each block of 22 columns skips suffixes 14 to 18. For example, the 101 block
                ' reads LB001101 to LB001113 and LB001119 to LB001122. The same pattern repeats
                ' for the 1, 101, 201, 301 and 401 blocks.
                For per = 1 To 22
                    If per < 14 Or per > 18 Then
                        RLATO(per) = ANAG2.Fields("LB001" & Format(per, "000").ToString).Value
                    End If
                Next

                For per = 101 To 122
                    If per < 114 Or per > 118 Then
                        RLATO(per) = ANAG2.Fields("LB001" & Format(per, "000").ToString).Value
                    End If
                Next

                For per = 201 To 222
                    If per < 214 Or per > 218 Then
                        RLATO(per) = ANAG2.Fields("LB001" & Format(per, "000").ToString).Value
                    End If
                Next

                For per = 301 To 322
                    If per < 314 Or per > 318 Then
                        RLATO(per) = ANAG2.Fields("LB001" & Format(per, "000").ToString).Value
                    End If
                Next

                For per = 401 To 422
                    If per < 414 Or per > 418 Then
                        RLATO(per) = ANAG2.Fields("LB001" & Format(per, "000").ToString).Value
                    End If
                Next

                ' The filled RLATO goes to sheet 9 along with the module's progressive, module
                ' number and recipient CF.
                CreaFoglio9(RLATO, ANAG2.Fields("PROGRESSIVO").Value, ANAG2.Fields("MODULO").Value, ANAGRAF.Fields("CF").Value)

                ANAG2.MoveNext()
            Loop
            ANAG2.Close()
            ANAG2 = Nothing

            ' Moves to the next recipient. The G1, H and L recordsets for the current one are
            ' already closed at this point.
            ANAGRAF.MoveNext()
        Loop
        ANAGRAF.Close()
        ANAGRAF = Nothing


        ' The normal end closes the database and restores the cursor. Exit Function keeps
        ' execution out of the error block below.
        Base.Close()
        Base = Nothing
        Cursor.Current = Cursors.Default
        Exit Function
Errore:

        ' When GestioneERRORE returns anything but "N", execution resumes at the statement after
        ' the one that failed. With "N", the function closes the open recordsets and the
        ' database, resets the cursor and returns.
        If GestioneERRORE(Err.Number, Err.Description, "DLLStampaModello - InizioStampa", False) <> "N" Then Resume Next
        ' Every recordset variable is handed to ChiudiRecordset, because the failure may have
        ' occurred at any nesting level.
        ChiudiRecordset(RICH1)
        ChiudiRecordset(RICH3)
        ChiudiRecordset(RICH4)
        ChiudiRecordset(ANAG2)
        ChiudiRecordset(ANAGRAF)
        ' Base may be Nothing or already closed when the error happened, so it is closed only if
        ' still open.
        If Not Base Is Nothing AndAlso Base.State <> ADODB.ObjectStateEnum.adStateClosed Then Base.Close()
        Base = Nothing
        Cursor.Current = Cursors.Default
    End Function

    ''' <summary>
    ''' Maps a user-supplied sort name to the exact column name of table D with a case-insensitive
    ''' match after trimming. For example, " cognome " returns "COGNOME" if D has that column. A
    ''' name that matches no column raises error 5 with the name as its description, which the
    ''' caller's error handler then receives.
    ''' </summary>
    Private Function ColonnaOrdinamento(ByVal Nome As String) As String
        Dim Schema As New ADODB.Recordset
        Dim Campo As ADODB.Field
        ColonnaOrdinamento = ""
        ' WHERE 1=0 returns no rows but still exposes D's column list through Fields.
        Schema.Open("SELECT * FROM D WHERE 1=0", Base, ADODB.CursorTypeEnum.adOpenForwardOnly, ADODB.LockTypeEnum.adLockReadOnly)
        For Each Campo In Schema.Fields
            ' If several columns compared equal, the last one in field order would be kept.
            If String.Compare(Campo.Name, Trim(Nome), True) = 0 Then ColonnaOrdinamento = Campo.Name
        Next
        Schema.Close()
        ' An unmatched or empty name is rejected here, so it never reaches the SQL built by
        ' IniziaStampa.
        If ColonnaOrdinamento = "" Then Err.Raise(5, , Nome)
    End Function

#End Region


End Class
