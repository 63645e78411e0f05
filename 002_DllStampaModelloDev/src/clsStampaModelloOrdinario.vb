' Fills numbered string arrays from an ADO database and hands each one, with identifying values,
' to CreaFoglio1 through CreaFoglio15, after setting PDFPrincipale to a new DevExpress
' PdfDocumentProcessor. IniziaStampa opens the connection and checks the templates under Path. It
' then sends the company and cover data to CreaFoglio1 and the CT row to CreaFoglio2, and walks
' table D. For each D row it calls CreaFoglio3, then CreaFoglio4 to CreaFoglio13 once per G1
' module that has matching G2, G3 and G4 rows, then CreaFoglio14 per H row and CreaFoglio15 per L
' row. Company values are read once into class fields and locals and copied into every D row's
' array, while the per-row arrays go through SvuotaCampi before each refill. NomeCampoTabellaD
' needs the open connection, because it checks the caller's sort column against the columns of D.
Imports System.Windows.Forms
Imports DevExpress.Pdf

Partial Public Class clsStampaModelloOrdinario


    ''' <summary>
    ''' Returns the result of ControllaEsistenzaModelli(Path); when that is False, no table is
    ''' queried and no CreaFoglio method runs. Idc and CodiceAzienda restrict every query. A
    ''' non-zero Progressivo limits table D to that progressive number. CampoDOrdinamento names a
    ''' column of D used in ORDER BY, and a non-empty CampoOrdinamentoDaStampare keeps only the D
    ''' rows whose value in that column equals it. The error handler never sets the result to False.
    ''' </summary>
    Public Function IniziaStampa(ByVal Path As String, ByVal Idc As String, ByVal iStringaConnessioneDB As String, ByVal CodiceAzienda As String, ByVal Progressivo As Long, ByVal CampoDOrdinamento As String, ByVal CampoOrdinamentoDaStampare As String) As Boolean
        ' The template check below overwrites this value, so True is returned only if the function
        ' leaves before that assignment.
        IniziaStampa = True
        ' From here on, any runtime error jumps to Errore, including exceptions thrown by called
        ' methods such as the ArgumentException from NomeCampoTabellaD. There GestioneERRORE
        ' decides whether to resume at the next statement or to clean up and leave.
        On Error GoTo Errore

        ' Each array is declared with its highest slot index, so Dim x(24) gives slots 0 to 24. In
        ' most arrays the slot number matches the numeric suffix of the column that feeds it; for
        ' example, slot 5 of StringMODELLO_730_11 takes column DB001005.
        Dim StringMODELLO_730_1__44(24) As String
        Dim StringMODELLO_730_3__22(9) As String
        Dim StringMODELLO_730_4__38(44) As String
        Dim StringMODELLO_730_11(166) As String
        Dim StringMODELLO_730_12(403) As String
        Dim StringMODELLO_730_13(526) As String
        Dim StringMODELLO_730_14(73) As String
        Dim StringMODELLO_730_15(683) As String
        Dim StringMODELLO_730_16(805) As String
        Dim StringMODELLO_730_17(76) As String
        Dim StringMODELLO_730_18(96) As String
        Dim StringMODELLO_730_19(873) As String
        Dim StringMODELLO_730_20(920) As String
        Dim StringMODELLO_730_21(57) As String
        Dim StringMODELLO_730_22_Port1_and_Part2(422) As String
        Dim StringMODELLO_730_22_Port2_and_Part2AltriRedditi(138) As String
        Dim StringMODELLO_730_45(12) As String
        Dim StringMODELLO_730_46(12) As String
        Dim StringMODELLO_730_47(12) As String
        Dim StringMODELLO_730_48(12) As String
        Dim StringMODELLO_730_49(12) As String
        Dim StringMODELLO_730_50(12) As String
        Dim StringMODELLO_730_51(12) As String
        ' StringMODELLO_730_52 and StringMODELLO_730_53 have slots 0 to 16. Slots 1 onward of 52
        ' receive one character each of RCFRS, and 53 goes to CreaFoglio2 in place of CFAZ only
        ' when there is no CT row.
        Dim StringMODELLO_730_52(16) As String
        Dim StringMODELLO_730_53(16) As String
        ' These locals hold company values read once from AB_AZIENDE and copied into the arrays of
        ' the cover and of every D row. They stay empty when the company row is missing.
        Dim RCF As String = ""
        Dim RCODICECARICA As String = ""
        Dim RCOGNOME As String = ""
        Dim RNOME As String = ""
        Dim AZCOMUNE As String = ""
        Dim AZPR As String = ""
        Dim AZCAP As String = ""
        Dim AZINDIRIZZO As String = ""
        Dim CODICEATTIVITA As String = ""
        Dim CODICESEDE As String = ""
        Dim StringDataStampa As String = ""
        ' RsD, RsH and RsL are created only where they are used, while the other recordsets start
        ' as new objects. RsStampa gets a fresh Recordset before each of its queries, because the
        ' previous one is closed and set to Nothing.
        Dim RsStampa As New ADODB.Recordset
        Dim RsD As ADODB.Recordset
        Dim RsG1 As New ADODB.Recordset
        Dim RsG2 As New ADODB.Recordset
        Dim RsG3 As New ADODB.Recordset
        Dim RsG4 As New ADODB.Recordset
        Dim RsH As ADODB.Recordset
        Dim RsL As ADODB.Recordset

        ' UUM14 takes RCASIPARTICOLARI and CFSPEZZATOSOSTENTR takes CFSOSTSUBENTR. Both stay empty
        ' when the column is null or no company row exists.
        Dim UUM14 As String = ""
        Dim CFSPEZZATOSOSTENTR As String = ""

        ' A new processor is assigned on every call, so PDFPrincipale never carries a document
        ' over from a previous call.
        PDFPrincipale = New PdfDocumentProcessor
        PathModelli = Path
        IDs = Idc
        ' Base must be open before any query here and before NomeCampoTabellaD, which reads the
        ' columns of D through it. The test run, the normal end and the "N" branch of the handler
        ' each close it again.
        ApriDataBase(iStringaConnessioneDB)
        ' If the templates under Path are not found, everything up to the closing of Base is
        ' skipped and the caller gets False.
        IniziaStampa = ControllaEsistenzaModelli(Path)

        If IniziaStampa = True Then

            ' Val keeps only the leading numeric part of Idc, so "12" and "12abc" both give "12"
            ' and a non-numeric value gives "0". The result is concatenated unquoted into every
            ' ID= condition below.
            Dim IdcSql As String = CStr(Val(Idc))
            ' The company code is placed inside quoted SQL literals, so each single quote is
            ' doubled: A'B becomes A''B.
            Dim CodiceAziendaSql As String = Replace(CodiceAzienda, "'", "''")

            ' Slots 0 to 16 of StringMODELLO_730_53 start as empty text. This array reaches
            ' CreaFoglio2 only when the CT query finds no row.
            For n As Integer = 0 To 16 Step 1
                StringMODELLO_730_53(n) = ""
            Next


            ' Zero means no restriction. Any other value, for example 7, adds " AND PROGRESSIVO=7
            ' " to the table D query only; the G1, H and L queries take PROGRESSIVO from each D
            ' row instead.
            If Progressivo <> 0 Then
                FiltroSingoloprogessivo = " AND PROGRESSIVO=" & Progressivo & " "
            Else
                FiltroSingoloprogessivo = ""
            End If


            ' The wait cursor and the progress form in frmProg are set up before both the test run
            ' and the normal run.
            System.Windows.Forms.Cursor.Current = Cursors.WaitCursor
            frmProg = New frmProgresso
            frmProg.Show()

            ' Prova is a class field that is reset on every call and becomes True only when the
            ' test run is chosen. The prompt appears only when one fixed local project file
            ' exists, and its default button is No, so pressing Enter keeps the normal run.
            Prova = False
            If System.IO.File.Exists("C:\Lavori\ZallaFen\CU2026\CU2026.slnx") = True Then
                If MsgBox("Stampa di prova?", MsgBoxStyle.YesNo Or MsgBoxStyle.Information Or MsgBoxStyle.DefaultButton2, "") = MsgBoxResult.Yes Then
                    Prova = True
                    For n As Integer = 0 To 16 Step 1
                        ' Integers assigned to String slots become their text, so slots 0 to 16
                        ' hold "0" through "16" during the test run.
                        StringMODELLO_730_53(n) = n
                    Next n


                    ' The test run writes literal marks into the company class fields, so
                    ' CFAZINTERO, DENOMINAZIONEAZ and the others keep "XXX" or "X" after this call
                    ' returns.
                    CFAZINTERO = "XXX"
                    CFAZ(0) = "X"
                    DENOMINAZIONEAZ = "X"
                    NOMEAZ = "X"
                    TELAZ = "X"
                    EMAILAZ = "X"
                    StringMODELLO_730_52(0) = "X"
                    RCF = "X"
                    RCODICECARICA = "X"
                    RCOGNOME = "X"
                    RNOME = "X"

                    CFINTERMEDIARIO = "X"
                    AZCOMUNE = "X"
                    AZPR = "X"
                    AZCAP = "X"
                    AZINDIRIZZO = "X"
                    CODICEATTIVITA = "X"
                    CODICESEDE = "X"


                    UUM14 = "X"


                    ' Each array later passed to a CreaFoglio call in this branch first goes
                    ' through SvuotaCampiTest. The start index is 0 for most arrays and 1 for the
                    ' last four.
                    SvuotaCampiTest(StringMODELLO_730_1__44, 0, StringMODELLO_730_1__44.Length)

                    SvuotaCampiTest(CFAZ, 0, CFAZ.Length)
                    SvuotaCampiTest(StringMODELLO_730_52, 0, StringMODELLO_730_52.Length)
                    SvuotaCampiTest(StringMODELLO_730_3__22, 0, StringMODELLO_730_3__22.Length)

                    SvuotaCampiTest(StringMODELLO_730_4__38, 0, StringMODELLO_730_4__38.Length)
                    SvuotaCampiTest(StringMODELLO_730_11, 0, StringMODELLO_730_11.Length)
                    SvuotaCampiTest(StringMODELLO_730_12, 0, StringMODELLO_730_12.Length)
                    SvuotaCampiTest(StringMODELLO_730_13, 0, StringMODELLO_730_13.Length)
                    SvuotaCampiTest(StringMODELLO_730_15, 0, StringMODELLO_730_15.Length)
                    SvuotaCampiTest(StringMODELLO_730_16, 0, StringMODELLO_730_16.Length)
                    SvuotaCampiTest(StringMODELLO_730_14, 0, StringMODELLO_730_14.Length)

                    SvuotaCampiTest(StringMODELLO_730_17, 0, StringMODELLO_730_17.Length)
                    SvuotaCampiTest(StringMODELLO_730_45, 0, StringMODELLO_730_45.Length)
                    SvuotaCampiTest(StringMODELLO_730_46, 0, StringMODELLO_730_46.Length)
                    SvuotaCampiTest(StringMODELLO_730_47, 0, StringMODELLO_730_47.Length)
                    SvuotaCampiTest(StringMODELLO_730_48, 0, StringMODELLO_730_48.Length)
                    SvuotaCampiTest(StringMODELLO_730_49, 0, StringMODELLO_730_49.Length)
                    SvuotaCampiTest(StringMODELLO_730_50, 0, StringMODELLO_730_50.Length)
                    SvuotaCampiTest(StringMODELLO_730_51, 0, StringMODELLO_730_51.Length)
                    SvuotaCampiTest(StringMODELLO_730_18, 0, StringMODELLO_730_18.Length)

                    SvuotaCampiTest(StringMODELLO_730_19, 0, StringMODELLO_730_19.Length)
                    SvuotaCampiTest(StringMODELLO_730_20, 1, StringMODELLO_730_20.Length)
                    SvuotaCampiTest(StringMODELLO_730_21, 1, StringMODELLO_730_21.Length)
                    SvuotaCampiTest(StringMODELLO_730_22_Port2_and_Part2AltriRedditi, 1, StringMODELLO_730_22_Port2_and_Part2AltriRedditi.Length)
                    SvuotaCampiTest(StringMODELLO_730_22_Port1_and_Part2, 1, StringMODELLO_730_22_Port1_and_Part2.Length)

                    ' This is the same CreaFoglio sequence as the normal run, but progressive and
                    ' module are the literal "1" and the code argument is the literal "XXX", so no
                    ' table is read.
                    CreaFoglio1(StringMODELLO_730_1__44, CFAZ, StringMODELLO_730_52)
                    CreaFoglio2(StringMODELLO_730_3__22, CFAZ)
                    CreaFoglio3(StringMODELLO_730_4__38)

                    CreaFoglio4(StringMODELLO_730_11, "1", "1", "XXX")
                    CreaFoglio5(StringMODELLO_730_12, "1", "1", "XXX")
                    CreaFoglio6(StringMODELLO_730_13, "1", "1", "XXX")
                    CreaFoglio7(StringMODELLO_730_15, "1", "1", "XXX")
                    CreaFoglio8(StringMODELLO_730_16, "1", "1", "XXX", StringMODELLO_730_14)

                    CreaFoglio9(StringMODELLO_730_17, "1", "1", "XXX", StringMODELLO_730_45, StringMODELLO_730_46, StringMODELLO_730_47, _
                                StringMODELLO_730_48, StringMODELLO_730_49, StringMODELLO_730_50, StringMODELLO_730_51)

                    CreaFoglio10(StringMODELLO_730_18, "1", "1", "XXX")
                    CreaFoglio11(StringMODELLO_730_19, "1", "1", "XXX")
                    CreaFoglio12(StringMODELLO_730_20, "1", "1", "XXX")
                    CreaFoglio13(StringMODELLO_730_21, "1", "1", "XXX")
                    CreaFoglio14(StringMODELLO_730_22_Port2_and_Part2AltriRedditi, "1", "1", "XXX")
                    CreaFoglio15(StringMODELLO_730_22_Port1_and_Part2, "1", "1", "XXX")

                    ' The test run ends here after closing the connection, so the result stays
                    ' True and nothing from the database is printed.
                    Base.Close()
                    Base = Nothing
                    System.Windows.Forms.Cursor.Current = Cursors.Default
                    Exit Function
                End If
            End If


            RsStampa = New ADODB.Recordset
            ' Every query here only reads.
            RsStampa.Open("SELECT * FROM AB_AZIENDE WHERE CodiceAz='" & CodiceAziendaSql & "'", Base, ADODB.CursorTypeEnum.adOpenKeyset, ADODB.LockTypeEnum.adLockReadOnly)
            If RsStampa.EOF = False Then

                ' The whole tax code goes to CFAZINTERO. It is also split into one character per
                ' slot starting at slot 1, so "ABC" gives CFAZ(1)="A", CFAZ(2)="B" and
                ' CFAZ(3)="C"; slot 0 is not written.
                CFAZINTERO = RsStampa.Fields("CF").Value
                If Len(RsStampa.Fields("CF").Value) > 0 Then

                    For n As Integer = 1 To Len(RsStampa.Fields("CF").Value) Step 1
                        CFAZ(n) = Mid(RsStampa.Fields("CF").Value, n, 1)
                    Next n
                End If

                ' When PERSONA is True, the name comes from COGNOME and NOME; otherwise RS
                ' supplies it and NOMEAZ is blank.
                If RsStampa.Fields("PERSONA").Value = True Then
                    DENOMINAZIONEAZ = RsStampa.Fields("COGNOME").Value
                    NOMEAZ = RsStampa.Fields("NOME").Value
                Else
                    DENOMINAZIONEAZ = RsStampa.Fields("RS").Value
                    NOMEAZ = ""
                End If


                ' Unlike the columns read at the end of this block, these columns are assigned
                ' without a DBNull check. A null value in one of them raises a conversion error,
                ' which goes to the handler.
                TELAZ = RsStampa.Fields("TEL_FAX").Value
                EMAILAZ = RsStampa.Fields("EMAIL").Value

                ' RCFRS is split the same way into slots 1 onward of StringMODELLO_730_52. That
                ' array goes to CreaFoglio1 alongside CFAZ.
                If Len(RsStampa.Fields("RCFRS").Value) > 0 Then
                    For n As Integer = 1 To Len(RsStampa.Fields("RCFRS").Value) Step 1
                        StringMODELLO_730_52(n) = Mid(RsStampa.Fields("RCFRS").Value, n, 1)
                    Next n
                End If

                ' These representative and address values are read once and later copied into the
                ' cover array (slots 9 to 13) and into each D row's array (slots 4 to 11).
                RCF = RsStampa.Fields("RCF").Value

                RCODICECARICA = RsStampa.Fields("RCODICECARICA").Value
                RCOGNOME = RsStampa.Fields("RCOGNOME").Value
                RNOME = RsStampa.Fields("RNOME").Value

                ' CFINTERMEDIARIO is a class field. Its trimmed value later decides whether
                ' TIPO_IMPEGNO is copied onto the cover.
                CFINTERMEDIARIO = RsStampa.Fields("INTCF").Value

                AZCOMUNE = RsStampa.Fields("COMUNE").Value
                AZPR = RsStampa.Fields("PR").Value
                AZCAP = RsStampa.Fields("CAP").Value
                AZINDIRIZZO = RsStampa.Fields("INDIRIZZO").Value
                CODICEATTIVITA = RsStampa.Fields("CODICEATTIVITA").Value
                CODICESEDE = RsStampa.Fields("CODICESEDE").Value

                ' RCASIPARTICOLARI and CFSOSTSUBENTR are the only columns here checked for DBNull;
                ' a null leaves the empty default in place.
                If Not IsDBNull(RsStampa.Fields("RCASIPARTICOLARI").Value) Then
                    UUM14 = RsStampa.Fields("RCASIPARTICOLARI").Value
                End If

                If Not IsDBNull(RsStampa.Fields("CFSOSTSUBENTR").Value) Then
                    CFSPEZZATOSOSTENTR = RsStampa.Fields("CFSOSTSUBENTR").Value
                End If

            End If
            ' The recordset is closed and released before RsStampa is reused for the next query.
            RsStampa.Close()
            RsStampa = Nothing

            RsStampa = New ADODB.Recordset
            ' The cover row must match both the numeric ID and the company code. Without a match,
            ' StringMODELLO_730_1__44 is never filled, but CreaFoglio1 is still called with it
            ' below.
            RsStampa.Open("SELECT * FROM AB_FRONTESPIZIO WHERE ID=" & IdcSql & "  AND CodiceAz='" & CodiceAziendaSql & "'", Base, ADODB.CursorTypeEnum.adOpenKeyset, ADODB.LockTypeEnum.adLockReadOnly)
            If RsStampa.EOF = False Then
                ' After SvuotaCampi runs from slot 0, slots 1 and 2 are set to empty text
                ' explicitly, so only the TIPOINVIO values found next can mark them.
                SvuotaCampi(StringMODELLO_730_1__44, 0, StringMODELLO_730_1__44.Length)
                StringMODELLO_730_1__44(1) = ""
                StringMODELLO_730_1__44(2) = ""
                RsD = New ADODB.Recordset
                ' GROUP BY returns each distinct TIPOINVIO once among the D rows of this ID and
                ' company. Value "1" marks slot 2 and value "2" marks slot 1, so both slots get an
                ' X when both values occur, and any other value marks nothing.
                RsD.Open("SELECT TIPOINVIO FROM D WHERE ID=" & IdcSql & "  AND CodiceAz='" & CodiceAziendaSql & "' GROUP BY TIPOINVIO", Base, ADODB.CursorTypeEnum.adOpenKeyset, ADODB.LockTypeEnum.adLockReadOnly)
                Do While RsD.EOF = False

                    If RsD.Fields("TIPOINVIO").Value = "1" Then
                        StringMODELLO_730_1__44(2) = "X" 'composto 
                    End If
                    If RsD.Fields("TIPOINVIO").Value = "2" Then
                        StringMODELLO_730_1__44(1) = "X" 'intermediario
                    End If

                    RsD.MoveNext()
                Loop
                RsD.Close()

                ' A zero leaves slot 3 as it was after the reset. Any other value is written as
                ' its text, so 2 gives "2".
                If RsStampa.Fields("EVENTIECCEZIONALI").Value <> 0 Then
                    StringMODELLO_730_1__44(3) = RsStampa.Fields("EVENTIECCEZIONALI").Value
                End If

                ' Slots 4 to 13 copy the company and representative values read earlier, and slot
                ' 11 is set to empty text.
                StringMODELLO_730_1__44(4) = CFAZINTERO
                StringMODELLO_730_1__44(5) = DENOMINAZIONEAZ
                StringMODELLO_730_1__44(6) = NOMEAZ
                StringMODELLO_730_1__44(7) = TELAZ
                StringMODELLO_730_1__44(8) = EMAILAZ

                StringMODELLO_730_1__44(9) = RCF
                StringMODELLO_730_1__44(10) = RCODICECARICA
                StringMODELLO_730_1__44(11) = ""
                StringMODELLO_730_1__44(12) = RCOGNOME
                StringMODELLO_730_1__44(13) = RNOME

                ' Slot 14 holds the sum of NG, NH and NL, each converted with CInt; for example 2,
                ' 1 and 0 give "3". A null in any of the three makes CInt fail and sends control
                ' to the handler.
                StringMODELLO_730_1__44(14) = CInt(RsStampa.Fields("NG").Value) + CInt(RsStampa.Fields("NH").Value) + CInt(RsStampa.Fields("NL").Value)
                StringMODELLO_730_1__44(15) = RsStampa.Fields("CT").Value
                StringMODELLO_730_1__44(16) = ""

                StringMODELLO_730_1__44(17) = CFINTERMEDIARIO

                StringMODELLO_730_1__44(18) = ""
                ' TIPO_IMPEGNO is copied only when the intermediary tax code is not blank after
                ' trimming; otherwise slot 18 stays empty text.
                If Trim(CFINTERMEDIARIO) <> "" Then
                    StringMODELLO_730_1__44(18) = RsStampa.Fields("TIPO_IMPEGNO").Value
                End If
                StringMODELLO_730_1__44(19) = ""
                StringMODELLO_730_1__44(20) = ""
                StringMODELLO_730_1__44(21) = ""

                ' DATAIMPEGNO is split into a two-digit day, a two-digit month and the year as
                ' text, so day 5 of month 3 gives "05" and "03". An empty value or one that IsDate
                ' rejects leaves slots 19 to 21 empty.
                If Len(RsStampa.Fields("DATAIMPEGNO").Value) > 0 Then
                    If IsDate(RsStampa.Fields("DATAIMPEGNO").Value) Then
                        StringMODELLO_730_1__44(19) = Format(CDate(RsStampa.Fields("DATAIMPEGNO").Value).Day, "00")
                        StringMODELLO_730_1__44(20) = Format(CDate(RsStampa.Fields("DATAIMPEGNO").Value).Month, "00")
                        StringMODELLO_730_1__44(21) = CDate(RsStampa.Fields("DATAIMPEGNO").Value).Year
                    End If
                End If


                ' DATAFIRMA is kept as text here and split later into day, month and year for
                ' slots 40 to 42 of every D row's array.
                StringDataStampa = RsStampa.Fields("DATAFIRMA").Value

                ' FIRMAINT and FIRMA are class fields, and a null column becomes empty text.
                ' Neither is passed to any CreaFoglio call in this method.
                If Not IsDBNull(RsStampa.Fields("FIRMASTINT").Value) Then
                    FIRMAINT = RsStampa.Fields("FIRMASTINT").Value
                Else
                    FIRMAINT = ""
                End If
                If Not IsDBNull(RsStampa.Fields("FIRMAST").Value) Then
                    FIRMA = RsStampa.Fields("FIRMAST").Value
                Else
                    FIRMA = ""
                End If


                ' UUM14 was read from the company row, so slot 22 stays empty when
                ' RCASIPARTICOLARI was null or no company row was found.
                StringMODELLO_730_1__44(22) = UUM14

            End If
            RsStampa.Close()
            RsStampa = Nothing

            ' CreaFoglio1 runs even when the cover row is missing; in that case the array has
            ' never passed through SvuotaCampi or been filled.
            CreaFoglio1(StringMODELLO_730_1__44, CFAZ, StringMODELLO_730_52)
            ' Cursor.Current does not persist once Windows Forms processes messages, so the wait
            ' cursor is set again before the longer phase.
            System.Windows.Forms.Cursor.Current = Cursors.WaitCursor


            RsStampa = New ADODB.Recordset
            ' With a CT row, slots 1 to 8 are filled and CFAZ is the second argument. Without one,
            ' the array is passed with its slots still unset and StringMODELLO_730_53 in place of
            ' CFAZ.
            RsStampa.Open("SELECT * FROM CT WHERE ID=" & IdcSql & "  AND CodiceAz='" & CodiceAziendaSql & "'", Base, ADODB.CursorTypeEnum.adOpenKeyset, ADODB.LockTypeEnum.adLockReadOnly)
            If RsStampa.EOF = False Then
                SvuotaCampi(StringMODELLO_730_3__22, 0, StringMODELLO_730_3__22.Length)

                StringMODELLO_730_3__22(1) = RsStampa.Fields("CELLULARE").Value
                StringMODELLO_730_3__22(2) = RsStampa.Fields("EMAIL").Value
                StringMODELLO_730_3__22(3) = ""
                ' An X goes into slot 3 only when FISCONLINE is True; slot 3 is empty text
                ' otherwise.
                If RsStampa.Fields("FISCONLINE").Value = True Then
                    StringMODELLO_730_3__22(3) = "X"
                End If
                ' The intermediary data for slots 5 to 8 comes from this CT row, not from the
                ' company's INTCF read earlier.
                StringMODELLO_730_3__22(4) = RsStampa.Fields("CODSEDEENTRATEL").Value
                StringMODELLO_730_3__22(5) = RsStampa.Fields("INTCF").Value

                StringMODELLO_730_3__22(6) = RsStampa.Fields("INTCODSEDEENTRATEL").Value
                StringMODELLO_730_3__22(7) = RsStampa.Fields("INTCELLULARE").Value
                StringMODELLO_730_3__22(8) = RsStampa.Fields("INTEMAIL").Value

                CreaFoglio2(StringMODELLO_730_3__22, CFAZ)
            Else
                CreaFoglio2(StringMODELLO_730_3__22, StringMODELLO_730_53)
            End If
            RsStampa.Close()
            RsStampa = Nothing

            ' CFSPEZZATO slots 1 to 16 are emptied once here, before the D loop. After that, each
            ' D row overwrites positions 1 up to the length of its own CF.
            For n As Integer = 1 To 16 Step 1
                CFSPEZZATO(n) = ""
            Next n

            System.Windows.Forms.Cursor.Current = Cursors.WaitCursor


            RsStampa = New ADODB.Recordset
            Dim FilOrdine As String
            ' The caller's column name is matched against the real columns of D, and the stored
            ' spelling is then concatenated unquoted into ORDER BY and, when requested, into the
            ' filter. An unknown name raises ArgumentException, which sends control to Errore
            ' before the D query runs.
            Dim CampoDOrdinamentoSql As String = NomeCampoTabellaD(CampoDOrdinamento)
            FilOrdine = ""
            ' For example, CampoDOrdinamento "cognome" resolved to COGNOME, with
            ' CampoOrdinamentoDaStampare "D'A", gives " AND COGNOME='D''A'".
            If CampoOrdinamentoDaStampare <> "" Then
                FilOrdine = " AND " & CampoDOrdinamentoSql & "='" & Replace(CampoOrdinamentoDaStampare, "'", "''") & "'"
            End If

            ' Each D row is handled completely (CreaFoglio3, then its G1 modules, its H rows and
            ' its L rows) before MoveNext, so output for one row never mixes with the next.
            RsStampa.Open("SELECT * FROM D WHERE ID=" & IdcSql & "  AND CodiceAz='" & CodiceAziendaSql & "'" & FiltroSingoloprogessivo & FilOrdine & " ORDER BY " & CampoDOrdinamentoSql & "" & "", Base, ADODB.CursorTypeEnum.adOpenKeyset, ADODB.LockTypeEnum.adLockReadOnly)
            Do While RsStampa.EOF = False

                ' SvuotaCampi runs on every D row before any slot is written, so slots this row
                ' never assigns, such as 29 and 33, do not keep the previous row's values.
                SvuotaCampi(StringMODELLO_730_4__38, 0, StringMODELLO_730_4__38.Length)

                ' Slot 0 is the fixed text "2025" for every row, and slots 1 to 12 repeat the
                ' company values read before the loop.
                StringMODELLO_730_4__38(0) = "2025"
                StringMODELLO_730_4__38(1) = CFAZINTERO
                StringMODELLO_730_4__38(2) = DENOMINAZIONEAZ
                StringMODELLO_730_4__38(3) = NOMEAZ
                StringMODELLO_730_4__38(4) = AZCOMUNE
                StringMODELLO_730_4__38(5) = AZPR
                StringMODELLO_730_4__38(6) = AZCAP
                StringMODELLO_730_4__38(7) = AZINDIRIZZO
                StringMODELLO_730_4__38(8) = TELAZ
                StringMODELLO_730_4__38(9) = EMAILAZ
                StringMODELLO_730_4__38(10) = CODICEATTIVITA
                StringMODELLO_730_4__38(11) = CODICESEDE


                StringMODELLO_730_4__38(12) = CFSPEZZATOSOSTENTR


                ' The D row's CF goes whole into slot 13 and, character by character, into
                ' CFSPEZZATO. The same CF is also the last argument of every CreaFoglio call for
                ' this row.
                StringMODELLO_730_4__38(13) = RsStampa.Fields("CF").Value

                If Len(RsStampa.Fields("CF").Value) > 0 Then

                    For n As Integer = 1 To Len(RsStampa.Fields("CF").Value) Step 1
                        CFSPEZZATO(n) = Mid(RsStampa.Fields("CF").Value, n, 1)
                    Next n

                End If

                StringMODELLO_730_4__38(14) = RsStampa.Fields("COGNOME").Value
                StringMODELLO_730_4__38(15) = RsStampa.Fields("NOME").Value
                StringMODELLO_730_4__38(16) = RsStampa.Fields("SESSO").Value
                ' Slots 17 to 19 are set to empty text first, so an empty or invalid birth date
                ' leaves them blank instead of keeping the previous row's values.
                StringMODELLO_730_4__38(17) = "" 'GIORNO
                StringMODELLO_730_4__38(18) = "" 'MESE
                StringMODELLO_730_4__38(19) = "" 'ANNO

                ' DATANASCITA is split the same way as DATAIMPEGNO: a two-digit day and month, and
                ' the year as text.
                If Len(RsStampa.Fields("DATANASCITA").Value) > 0 Then
                    If IsDate(RsStampa.Fields("DATANASCITA").Value) Then
                        StringMODELLO_730_4__38(17) = Format(CDate(RsStampa.Fields("DATANASCITA").Value).Day, "00")
                        StringMODELLO_730_4__38(18) = Format(CDate(RsStampa.Fields("DATANASCITA").Value).Month, "00")
                        StringMODELLO_730_4__38(19) = CDate(RsStampa.Fields("DATANASCITA").Value).Year
                    End If
                End If

                StringMODELLO_730_4__38(20) = RsStampa.Fields("COMUNENASCITA").Value
                StringMODELLO_730_4__38(21) = RsStampa.Fields("PRNASCITA").Value

                ' Slots 22 to 28 copy columns of the D row directly, with no null check, so a null
                ' value goes to the handler.
                StringMODELLO_730_4__38(22) = RsStampa.Fields("CATECORIEPARTICOLARI").Value
                StringMODELLO_730_4__38(23) = RsStampa.Fields("EVENTIECCEZ").Value
                StringMODELLO_730_4__38(24) = RsStampa.Fields("CASIDIESCLUSIONE").Value
                StringMODELLO_730_4__38(25) = RsStampa.Fields("STATOESTERO").Value


                StringMODELLO_730_4__38(26) = RsStampa.Fields("COMUNE2025").Value

                StringMODELLO_730_4__38(27) = RsStampa.Fields("PR2025").Value
                StringMODELLO_730_4__38(28) = RsStampa.Fields("CODICECOMUNE2025").Value

                ' Slots 30 to 44 continue from the same row; no column is copied into slots 29 and
                ' 33.
                StringMODELLO_730_4__38(30) = RsStampa.Fields("COMUNE2026").Value
                StringMODELLO_730_4__38(31) = RsStampa.Fields("PR2026").Value
                StringMODELLO_730_4__38(32) = RsStampa.Fields("CODICECOMUNE2026").Value
                StringMODELLO_730_4__38(34) = RsStampa.Fields("RCF").Value
                StringMODELLO_730_4__38(35) = RsStampa.Fields("ECF").Value
                StringMODELLO_730_4__38(36) = RsStampa.Fields("ELOCALITA").Value
                StringMODELLO_730_4__38(37) = RsStampa.Fields("EINDIRIZZO").Value
                StringMODELLO_730_4__38(38) = RsStampa.Fields("ENORESSHUMAKER").Value
                StringMODELLO_730_4__38(39) = RsStampa.Fields("ECODICESTATO").Value
                StringMODELLO_730_4__38(40) = ""
                StringMODELLO_730_4__38(41) = ""
                StringMODELLO_730_4__38(42) = ""

                ' The cover's signature date is split again for each row. When the cover row was
                ' missing, StringDataStampa stays empty and slots 40 to 42 stay blank.
                If Len(StringDataStampa) > 0 Then
                    If IsDate(StringDataStampa) Then
                        StringMODELLO_730_4__38(40) = Format(CDate(StringDataStampa).Day, "00")
                        StringMODELLO_730_4__38(41) = Format(CDate(StringDataStampa).Month, "00")
                        StringMODELLO_730_4__38(42) = CDate(StringDataStampa).Year
                    End If
                End If


                StringMODELLO_730_4__38(43) = RsStampa.Fields("ELUOGOATTINENZA").Value
                StringMODELLO_730_4__38(44) = RsStampa.Fields("EFRONTALIERE").Value
                ' CreaFoglio3 for this row runs before any of its modules is read.
                CreaFoglio3(StringMODELLO_730_4__38)

                RsG1 = New ADODB.Recordset
                ' G1 is read for this D row's PROGRESSIVO, one row per MODULO in ascending order.
                ' Each row can drive one pass of CreaFoglio4 to CreaFoglio13.
                RsG1.Open("SELECT * FROM G1 WHERE ID=" & IdcSql & " AND CodiceAz='" & CodiceAziendaSql & "' AND PROGRESSIVO=" & RsStampa.Fields("PROGRESSIVO").Value & " ORDER BY MODULO", Base, ADODB.CursorTypeEnum.adOpenKeyset, ADODB.LockTypeEnum.adLockReadOnly)
                Do While RsG1.EOF = False

                    RsG2 = New ADODB.Recordset
                    ' G2, G3 and G4 use the same ID, company, PROGRESSIVO and MODULO as the
                    ' current G1 row. Only the current row of each is read, and PROGRESSIVO and
                    ' MODULO are concatenated unquoted.
                    RsG2.Open("SELECT * FROM G2 WHERE ID=" & IdcSql & " AND CodiceAz='" & CodiceAziendaSql & "'" & " AND PROGRESSIVO=" & RsStampa.Fields("PROGRESSIVO").Value & " AND MODULO=" & RsG1.Fields("MODULO").Value & "", Base, ADODB.CursorTypeEnum.adOpenKeyset, ADODB.LockTypeEnum.adLockReadOnly)

                    RsG3 = New ADODB.Recordset
                    RsG3.Open("SELECT * FROM G3 WHERE ID=" & IdcSql & " AND CodiceAz='" & CodiceAziendaSql & "'" & " AND PROGRESSIVO=" & RsStampa.Fields("PROGRESSIVO").Value & " AND MODULO=" & RsG1.Fields("MODULO").Value & "", Base, ADODB.CursorTypeEnum.adOpenKeyset, ADODB.LockTypeEnum.adLockReadOnly)

                    RsG4 = New ADODB.Recordset
                    RsG4.Open("SELECT * FROM G4 WHERE ID=" & IdcSql & " AND CodiceAz='" & CodiceAziendaSql & "'" & " AND PROGRESSIVO=" & RsStampa.Fields("PROGRESSIVO").Value & " AND MODULO=" & RsG1.Fields("MODULO").Value & "", Base, ADODB.CursorTypeEnum.adOpenKeyset, ADODB.LockTypeEnum.adLockReadOnly)

                    ' CreaFoglio4 to CreaFoglio13 run for this module only when all three related
                    ' queries return a row; otherwise the module is skipped with no message, and
                    ' the three recordsets are still closed below.
                    If Not RsG2.EOF And Not RsG3.EOF And Not RsG4.EOF Then

                        SvuotaCampi(StringMODELLO_730_11, 0, StringMODELLO_730_11.Length)
                        ' Indice is used only to walk the slots of StringMODELLO_730_21 near the
                        ' end of this block.
                        Dim Indice As Integer

                        For m As Integer = 1 To 13 Step 1
                            ' Each column name is built from the slot number: m = 5 gives "DB001"
                            ' & "005" = "DB001005". Slot m therefore always takes column DB001
                            ' plus m in three digits, and the numbers left out between loops are
                            ' slots this array does not fill.
                            StringMODELLO_730_11(m) = RsG1.Fields("DB001" & Format(m, "000").ToString).Value
                        Next m

                        For m As Integer = 21 To 36 Step 1
                            StringMODELLO_730_11(m) = RsG1.Fields("DB001" & Format(m, "000").ToString).Value
                        Next m

                        ' Single assignments follow the same slot-to-column rule as the loops, for
                        ' example slot 51 takes DB001051.
                        StringMODELLO_730_11(51) = RsG1.Fields("DB001051").Value
                        StringMODELLO_730_11(52) = RsG1.Fields("DB001052").Value
                        StringMODELLO_730_11(54) = RsG1.Fields("DB001054").Value
                        StringMODELLO_730_11(55) = RsG1.Fields("DB001055").Value

                        For m As Integer = 61 To 64 Step 1
                            StringMODELLO_730_11(m) = RsG1.Fields("DB001" & Format(m, "000").ToString).Value
                        Next m

                        For m As Integer = 71 To 75 Step 1
                            StringMODELLO_730_11(m) = RsG1.Fields("DB001" & Format(m, "000").ToString).Value
                        Next m

                        For m As Integer = 81 To 85 Step 1
                            StringMODELLO_730_11(m) = RsG1.Fields("DB001" & Format(m, "000").ToString).Value
                        Next m

                        For m As Integer = 91 To 94 Step 1
                            StringMODELLO_730_11(m) = RsG1.Fields("DB001" & Format(m, "000").ToString).Value
                        Next m


                        StringMODELLO_730_11(101) = RsG1.Fields("DB001101").Value
                        StringMODELLO_730_11(102) = RsG1.Fields("DB001102").Value

                        StringMODELLO_730_11(111) = RsG1.Fields("DB001111").Value
                        StringMODELLO_730_11(112) = RsG1.Fields("DB001112").Value

                        For m As Integer = 121 To 128 Step 1
                            StringMODELLO_730_11(m) = RsG1.Fields("DB001" & Format(m, "000").ToString).Value
                        Next m

                        For m As Integer = 131 To 133 Step 1
                            StringMODELLO_730_11(m) = RsG1.Fields("DB001" & Format(m, "000").ToString).Value
                        Next m
                        StringMODELLO_730_11(141) = RsG1.Fields("DB001141").Value
                        StringMODELLO_730_11(142) = RsG1.Fields("DB001142").Value
                        StringMODELLO_730_11(143) = RsG1.Fields("DB001143").Value
                        StringMODELLO_730_11(151) = RsG1.Fields("DB001151").Value
                        StringMODELLO_730_11(152) = RsG1.Fields("DB001152").Value
                        StringMODELLO_730_11(153) = RsG1.Fields("DB001153").Value

                        For m As Integer = 161 To 166 Step 1
                            StringMODELLO_730_11(m) = RsG1.Fields("DB001" & Format(m, "000").ToString).Value
                        Next m


                        ' From here on, each CreaFoglio call gets G1's PROGRESSIVO and MODULO and
                        ' the D row's CF along with its array.
                        CreaFoglio4(StringMODELLO_730_11, RsG1.Fields("PROGRESSIVO").Value, RsG1.Fields("MODULO").Value, RsStampa.Fields("CF").Value)

                        SvuotaCampi(StringMODELLO_730_12, 0, StringMODELLO_730_12.Length)

                        ' StringMODELLO_730_12 is filled from G1 in ranges from 261 to 403, with
                        ' the same slot-to-column rule.
                        For m As Integer = 261 To 264 Step 1
                            StringMODELLO_730_12(m) = RsG1.Fields("DB001" & Format(m, "000").ToString).Value
                        Next m
                        For m As Integer = 271 To 275 Step 1
                            StringMODELLO_730_12(m) = RsG1.Fields("DB001" & Format(m, "000").ToString).Value
                        Next m


                        For m As Integer = 281 To 285 Step 1
                            StringMODELLO_730_12(m) = RsG1.Fields("DB001" & Format(m, "000").ToString).Value
                        Next m

                        For m As Integer = 291 To 294 Step 1
                            StringMODELLO_730_12(m) = RsG1.Fields("DB001" & Format(m, "000").ToString).Value
                        Next m

                        StringMODELLO_730_12(301) = RsG1.Fields("DB001301").Value
                        StringMODELLO_730_12(302) = RsG1.Fields("DB001302").Value

                        For m As Integer = 311 To 312 Step 1
                            StringMODELLO_730_12(m) = RsG1.Fields("DB001" & Format(m, "000").ToString).Value
                        Next m

                        For m As Integer = 321 To 328 Step 1
                            StringMODELLO_730_12(m) = RsG1.Fields("DB001" & Format(m, "000").ToString).Value
                        Next m
                        For m As Integer = 331 To 333 Step 1
                            StringMODELLO_730_12(m) = RsG1.Fields("DB001" & Format(m, "000").ToString).Value
                        Next m
                        For m As Integer = 341 To 352 Step 1
                            StringMODELLO_730_12(m) = RsG1.Fields("DB001" & Format(m, "000").ToString).Value
                        Next m
                        For m As Integer = 361 To 362 Step 1
                            StringMODELLO_730_12(m) = RsG1.Fields("DB001" & Format(m, "000").ToString).Value
                        Next m
                        For m As Integer = 367 To 385 Step 1
                            StringMODELLO_730_12(m) = RsG1.Fields("DB001" & Format(m, "000").ToString).Value
                        Next m
                        For m As Integer = 390 To 395 Step 1
                            StringMODELLO_730_12(m) = RsG1.Fields("DB001" & Format(m, "000").ToString).Value
                        Next m
                        For m As Integer = 397 To 400 Step 1
                            StringMODELLO_730_12(m) = RsG1.Fields("DB001" & Format(m, "000").ToString).Value
                        Next m
                        StringMODELLO_730_12(403) = RsG1.Fields("DB001403").Value

                        CreaFoglio5(StringMODELLO_730_12, RsG1.Fields("PROGRESSIVO").Value, RsG1.Fields("MODULO").Value, RsStampa.Fields("CF").Value)

                        SvuotaCampi(StringMODELLO_730_13, 0, StringMODELLO_730_13.Length)
                        ' StringMODELLO_730_13 starts with G1 columns in the 411 to 469 ranges.
                        For m As Integer = 411 To 413 Step 1
                            StringMODELLO_730_13(m) = RsG1.Fields("DB001" & Format(m, "000").ToString).Value
                        Next m

                        'Dal 414 no
                        For m As Integer = 415 To 427 Step 1
                            StringMODELLO_730_13(m) = RsG1.Fields("DB001" & Format(m, "000").ToString).Value
                        Next m


                        For m As Integer = 431 To 444 Step 1
                            StringMODELLO_730_13(m) = RsG1.Fields("DB001" & Format(m, "000").ToString).Value
                        Next m
                        StringMODELLO_730_13(449) = RsG1.Fields("DB001449").Value


                        For m As Integer = 451 To 459 Step 1
                            StringMODELLO_730_13(m) = RsG1.Fields("DB001" & Format(m, "000").ToString).Value
                        Next m
                        For m As Integer = 461 To 469 Step 1
                            StringMODELLO_730_13(m) = RsG1.Fields("DB001" & Format(m, "000").ToString).Value
                        Next m

                        ' From slot 470 on, the values come from G2 instead of G1, still one
                        ' column per slot.
                        For m As Integer = 470 To 488 Step 1
                            StringMODELLO_730_13(m) = RsG2.Fields("DB001" & Format(m, "000").ToString).Value
                        Next m

                        ' Slot 489 joins two columns with a hyphen, so "A" and "B" give "A-B", and
                        ' the slot still holds "-" when both are empty.
                        StringMODELLO_730_13(489) = RsG2.Fields("DB001A89").Value & "-" & RsG2.Fields("DB001B89").Value

                        For m As Integer = 490 To 501 Step 1
                            StringMODELLO_730_13(m) = RsG2.Fields("DB001" & Format(m, "000").ToString).Value
                        Next m
                        For m As Integer = 511 To 516 Step 1
                            StringMODELLO_730_13(m) = RsG2.Fields("DB001" & Format(m, "000").ToString).Value
                        Next m
                        For m As Integer = 519 To 526 Step 1
                            StringMODELLO_730_13(m) = RsG2.Fields("DB001" & Format(m, "000").ToString).Value
                        Next m

                        CreaFoglio6(StringMODELLO_730_13, RsG1.Fields("PROGRESSIVO").Value, RsG1.Fields("MODULO").Value, RsStampa.Fields("CF").Value)


                        SvuotaCampi(StringMODELLO_730_15, 0, StringMODELLO_730_15.Length)


                        ' StringMODELLO_730_15 is read entirely from G2, in ranges 531 to 683,
                        ' with the same slot-to-column rule.
                        For m As Integer = 531 To 582 Step 1
                            StringMODELLO_730_15(m) = RsG2.Fields("DB001" & Format(m, "000").ToString).Value
                        Next m
                        For m As Integer = 591 To 602 Step 1
                            StringMODELLO_730_15(m) = RsG2.Fields("DB001" & Format(m, "000").ToString).Value
                        Next m

                        For m As Integer = 611 To 620 Step 1
                            StringMODELLO_730_15(m) = RsG2.Fields("DB001" & Format(m, "000").ToString).Value
                        Next m

                        For m As Integer = 631 To 632 Step 1
                            StringMODELLO_730_15(m) = RsG2.Fields("DB001" & Format(m, "000").ToString).Value
                        Next m

                        For m As Integer = 651 To 663 Step 1
                            StringMODELLO_730_15(m) = RsG2.Fields("DB001" & Format(m, "000").ToString).Value
                        Next m


                        For m As Integer = 671 To 676 Step 1
                            StringMODELLO_730_15(m) = RsG2.Fields("DB001" & Format(m, "000").ToString).Value
                        Next m

                        For m As Integer = 681 To 683 Step 1
                            StringMODELLO_730_15(m) = RsG2.Fields("DB001" & Format(m, "000").ToString).Value
                        Next m

                        ' CreaFoglio7 runs before StringMODELLO_730_16 and StringMODELLO_730_14
                        ' are built, because both of those arrays go to CreaFoglio8 together.
                        CreaFoglio7(StringMODELLO_730_15, RsG1.Fields("PROGRESSIVO").Value, RsG1.Fields("MODULO").Value, RsStampa.Fields("CF").Value)

                        SvuotaCampi(StringMODELLO_730_16, 0, StringMODELLO_730_16.Length)

                        ' StringMODELLO_730_14 is laid out in blocks. DB601 fills slots 1 to 3,
                        ' DB602 fills slots 4 to 10, and DB603 to DB609 fill nine slots each, from
                        ' 11 up to 73.
                        SvuotaCampi(StringMODELLO_730_14, 0, StringMODELLO_730_14.Length)

                        ' Boolean columns are copied only when True. Assigning True to a String
                        ' slot stores "True", and False leaves the slot as SvuotaCampi left it.
                        If RsG2.Fields("DB601001").Value = True Then
                            StringMODELLO_730_14(1) = RsG2.Fields("DB601001").Value
                        End If

                        StringMODELLO_730_14(2) = RsG2.Fields("DB601005").Value
                        StringMODELLO_730_14(3) = RsG2.Fields("DB601006").Value
                        ' In the DB602 block, a one-letter code puts an X in one of two slots: F
                        ' goes to slot 4 and D to slot 5. Any other value marks neither slot.
                        Select Case RsG2.Fields("DB602001").Value
                            Case "F"
                                StringMODELLO_730_14(4) = "X"
                            Case "D"
                                StringMODELLO_730_14(5) = "X"
                        End Select
                        StringMODELLO_730_14(6) = RsG2.Fields("DB602005").Value
                        StringMODELLO_730_14(7) = RsG2.Fields("DB602006").Value
                        ' The B column is used whenever it has text. Only when it is empty is the
                        ' A column used, and then only if CDec of A is above zero: B empty and A
                        ' "150" gives "150", while A "0" leaves slot 8 unset. An empty or null A
                        ' makes CDec fail and goes to the handler.
                        If Len(RsG2.Fields("DB602B07").Value) > 0 Then
                            StringMODELLO_730_14(8) = RsG2.Fields("DB602B07").Value
                        Else
                            If CDec(RsG2.Fields("DB602A07").Value) > 0 Then
                                StringMODELLO_730_14(8) = RsG2.Fields("DB602A07").Value
                            End If
                        End If
                        If RsG2.Fields("DB602008").Value = True Then
                            StringMODELLO_730_14(9) = RsG2.Fields("DB602008").Value
                        End If
                        ' The tenth value of each block comes from G4, not G2, so G4 must have a
                        ' row, which the check above guarantees.
                        StringMODELLO_730_14(10) = RsG4.Fields("DB602010").Value


                        ' From DB603 on, four codes are handled: F, G, D and P mark the first to
                        ' fourth slots of the block, here 11 to 14.
                        Select Case RsG2.Fields("DB603001").Value
                            Case "F"
                                StringMODELLO_730_14(11) = "X"
                            Case "G"
                                StringMODELLO_730_14(12) = "X"
                            Case "D"
                                StringMODELLO_730_14(13) = "X"
                            Case "P"
                                StringMODELLO_730_14(14) = "X"
                        End Select
                        StringMODELLO_730_14(15) = RsG2.Fields("DB603005").Value
                        StringMODELLO_730_14(16) = RsG2.Fields("DB603006").Value
                        If Len(RsG2.Fields("DB603B07").Value) > 0 Then
                            StringMODELLO_730_14(17) = RsG2.Fields("DB603B07").Value
                        Else
                            If CDec(RsG2.Fields("DB603A07").Value) > 0 Then
                                StringMODELLO_730_14(17) = RsG2.Fields("DB603A07").Value
                            End If
                        End If

                        If RsG2.Fields("DB603008").Value = True Then
                            StringMODELLO_730_14(18) = RsG2.Fields("DB603008").Value
                        End If

                        StringMODELLO_730_14(19) = RsG4.Fields("DB603010").Value


                        ' The DB604 block follows the same layout shifted by nine slots: slots 20
                        ' to 23 for the codes, 24 and 25 for values, 26 for the B-or-A choice, 27
                        ' for the flag and 28 from G4.
                        Select Case RsG2.Fields("DB604001").Value
                            Case "F"
                                StringMODELLO_730_14(20) = "X"
                            Case "G"
                                StringMODELLO_730_14(21) = "X"
                            Case "D"
                                StringMODELLO_730_14(22) = "X"
                            Case "P"
                                StringMODELLO_730_14(23) = "X"
                        End Select
                        StringMODELLO_730_14(24) = RsG2.Fields("DB604005").Value
                        StringMODELLO_730_14(25) = RsG2.Fields("DB604006").Value
                        If Len(RsG2.Fields("DB604B07").Value) > 0 Then
                            StringMODELLO_730_14(26) = RsG2.Fields("DB604B07").Value
                        Else
                            If CDec(RsG2.Fields("DB604A07").Value) > 0 Then
                                StringMODELLO_730_14(26) = RsG2.Fields("DB604A07").Value
                            End If
                        End If

                        If RsG2.Fields("DB604008").Value = True Then
                            StringMODELLO_730_14(27) = RsG2.Fields("DB604008").Value
                        End If

                        StringMODELLO_730_14(28) = RsG4.Fields("DB604010").Value

                        ' The DB605 block uses slots 29 to 37 in the same order.
                        Select Case RsG2.Fields("DB605001").Value
                            Case "F"
                                StringMODELLO_730_14(29) = "X"
                            Case "G"
                                StringMODELLO_730_14(30) = "X"
                            Case "D"
                                StringMODELLO_730_14(31) = "X"
                            Case "P"
                                StringMODELLO_730_14(32) = "X"
                        End Select
                        StringMODELLO_730_14(33) = RsG2.Fields("DB605005").Value
                        StringMODELLO_730_14(34) = RsG2.Fields("DB605006").Value
                        If Len(RsG2.Fields("DB605B07").Value) > 0 Then
                            StringMODELLO_730_14(35) = RsG2.Fields("DB605B07").Value
                        Else
                            If CDec(RsG2.Fields("DB605A07").Value) > 0 Then
                                StringMODELLO_730_14(35) = RsG2.Fields("DB605A07").Value
                            End If
                        End If

                        If RsG2.Fields("DB605008").Value = True Then
                            StringMODELLO_730_14(36) = RsG2.Fields("DB605008").Value
                        End If


                        StringMODELLO_730_14(37) = RsG4.Fields("DB605010").Value


                        ' The DB606 block uses slots 38 to 46 in the same order.
                        Select Case RsG2.Fields("DB606001").Value
                            Case "F"
                                StringMODELLO_730_14(38) = "X"
                            Case "G"
                                StringMODELLO_730_14(39) = "X"
                            Case "D"
                                StringMODELLO_730_14(40) = "X"
                            Case "P"
                                StringMODELLO_730_14(41) = "X"
                        End Select
                        StringMODELLO_730_14(42) = RsG2.Fields("DB606005").Value
                        StringMODELLO_730_14(43) = RsG2.Fields("DB606006").Value
                        If Len(RsG2.Fields("DB606B07").Value) > 0 Then
                            StringMODELLO_730_14(44) = RsG2.Fields("DB606B07").Value
                        Else
                            If CDec(RsG2.Fields("DB606A07").Value) > 0 Then
                                StringMODELLO_730_14(44) = RsG2.Fields("DB606A07").Value
                            End If
                        End If
                        If RsG2.Fields("DB606008").Value = True Then
                            StringMODELLO_730_14(45) = RsG2.Fields("DB606008").Value
                        End If


                        StringMODELLO_730_14(46) = RsG4.Fields("DB606010").Value


                        ' The DB607 block uses slots 47 to 55 in the same order.
                        Select Case RsG2.Fields("DB607001").Value
                            Case "F"
                                StringMODELLO_730_14(47) = "X"
                            Case "G"
                                StringMODELLO_730_14(48) = "X"
                            Case "D"
                                StringMODELLO_730_14(49) = "X"
                            Case "P"
                                StringMODELLO_730_14(50) = "X"

                        End Select

                        StringMODELLO_730_14(51) = RsG2.Fields("DB607005").Value
                        StringMODELLO_730_14(52) = RsG2.Fields("DB607006").Value
                        If Len(RsG2.Fields("DB607B07").Value) > 0 Then
                            StringMODELLO_730_14(53) = RsG2.Fields("DB607B07").Value
                        Else
                            If CDec(RsG2.Fields("DB607A07").Value) > 0 Then
                                StringMODELLO_730_14(53) = RsG2.Fields("DB607A07").Value
                            End If
                        End If
                        If RsG2.Fields("DB607008").Value = True Then
                            StringMODELLO_730_14(54) = RsG2.Fields("DB607008").Value
                        End If


                        StringMODELLO_730_14(55) = RsG4.Fields("DB607010").Value


                        ' The DB608 block uses slots 56 to 64 in the same order.
                        Select Case RsG2.Fields("DB608001").Value
                            Case "F"
                                StringMODELLO_730_14(56) = "X"
                            Case "G"
                                StringMODELLO_730_14(57) = "X"
                            Case "D"
                                StringMODELLO_730_14(58) = "X"
                            Case "P"
                                StringMODELLO_730_14(59) = "X"

                        End Select
                        StringMODELLO_730_14(60) = RsG2.Fields("DB608005").Value
                        StringMODELLO_730_14(61) = RsG2.Fields("DB608006").Value
                        If Len(RsG2.Fields("DB608B07").Value) > 0 Then
                            StringMODELLO_730_14(62) = RsG2.Fields("DB608B07").Value
                        Else
                            If CDec(RsG2.Fields("DB608A07").Value) > 0 Then
                                StringMODELLO_730_14(62) = RsG2.Fields("DB608A07").Value
                            End If
                        End If
                        If RsG2.Fields("DB608008").Value = True Then
                            StringMODELLO_730_14(63) = RsG2.Fields("DB608008").Value
                        End If

                        StringMODELLO_730_14(64) = RsG4.Fields("DB608010").Value

                        ' The DB609 block uses the last slots, 65 to 73, matching the declared
                        ' bound of 73.
                        Select Case RsG2.Fields("DB609001").Value
                            Case "F"
                                StringMODELLO_730_14(65) = "X"
                            Case "G"
                                StringMODELLO_730_14(66) = "X"
                            Case "D"
                                StringMODELLO_730_14(67) = "X"
                            Case "P"
                                StringMODELLO_730_14(68) = "X"
                        End Select
                        StringMODELLO_730_14(69) = RsG2.Fields("DB609005").Value
                        StringMODELLO_730_14(70) = RsG2.Fields("DB609006").Value
                        If Len(RsG2.Fields("DB609B07").Value) > 0 Then
                            StringMODELLO_730_14(71) = RsG2.Fields("DB609B07").Value
                        Else
                            If CDec(RsG2.Fields("DB609A07").Value) > 0 Then
                                StringMODELLO_730_14(71) = RsG2.Fields("DB609A07").Value
                            End If
                        End If

                        If RsG2.Fields("DB609008").Value = True Then
                            StringMODELLO_730_14(72) = RsG2.Fields("DB609008").Value
                        End If

                        StringMODELLO_730_14(73) = RsG4.Fields("DB609010").Value



                        ' StringMODELLO_730_16 mixes sources: slots 701 to 713 and 751 to 790 come
                        ' from G2, and slots 718 to 741 and 791 to 805 come from G4. Each slot
                        ' always takes the column with its own number.
                        For m As Integer = 701 To 713 Step 1
                            StringMODELLO_730_16(m) = RsG2.Fields("DB001" & Format(m, "000").ToString).Value
                        Next m


                        For m As Integer = 718 To 728 Step 1
                            StringMODELLO_730_16(m) = RsG4.Fields("DB001" & Format(m, "000").ToString).Value
                        Next m

                        For m As Integer = 731 To 741 Step 1
                            StringMODELLO_730_16(m) = RsG4.Fields("DB001" & Format(m, "000").ToString).Value
                        Next m


                        For m As Integer = 751 To 756 Step 1
                            StringMODELLO_730_16(m) = RsG2.Fields("DB001" & Format(m, "000").ToString).Value
                        Next m


                        For m As Integer = 761 To 767 Step 1
                            StringMODELLO_730_16(m) = RsG2.Fields("DB001" & Format(m, "000").ToString).Value
                        Next m


                        For m As Integer = 771 To 776 Step 1
                            StringMODELLO_730_16(m) = RsG2.Fields("DB001" & Format(m, "000").ToString).Value
                        Next m


                        For m As Integer = 781 To 790 Step 1
                            StringMODELLO_730_16(m) = RsG2.Fields("DB001" & Format(m, "000").ToString).Value
                        Next m


                        For m As Integer = 791 To 805 Step 1
                            StringMODELLO_730_16(m) = RsG4.Fields("DB001" & Format(m, "000").ToString).Value
                        Next m


                        ' CreaFoglio8 is the only call that takes a second value array alongside
                        ' the main one.
                        CreaFoglio8(StringMODELLO_730_16, RsG1.Fields("PROGRESSIVO").Value, RsG1.Fields("MODULO").Value, RsStampa.Fields("CF").Value, StringMODELLO_730_14)




                        ' The main array and the seven month arrays all go through SvuotaCampi
                        ' together, because each month array is filled only when its source slot
                        ' is not blank.
                        SvuotaCampi(StringMODELLO_730_17, 0, StringMODELLO_730_17.Length)
                        SvuotaCampi(StringMODELLO_730_45, 0, StringMODELLO_730_45.Length)
                        SvuotaCampi(StringMODELLO_730_46, 0, StringMODELLO_730_46.Length)
                        SvuotaCampi(StringMODELLO_730_47, 0, StringMODELLO_730_47.Length)
                        SvuotaCampi(StringMODELLO_730_48, 0, StringMODELLO_730_48.Length)
                        SvuotaCampi(StringMODELLO_730_49, 0, StringMODELLO_730_49.Length)
                        SvuotaCampi(StringMODELLO_730_50, 0, StringMODELLO_730_50.Length)
                        SvuotaCampi(StringMODELLO_730_51, 0, StringMODELLO_730_51.Length)


                        ' Slots 1 to 11 come from G2 as DC001 plus the slot number in three
                        ' digits.
                        For m As Integer = 1 To 11 Step 1
                            StringMODELLO_730_17(m) = RsG2.Fields("DC001" & Format(m, "000").ToString).Value
                        Next m

                        ' Slot 8 is trimmed and, when not empty, spread over slots 1 to 12 of
                        ' StringMODELLO_730_45. Each character becomes "" if it is "0" and "X"
                        ' otherwise, so "100000000001" marks slots 1 and 12.
                        StringMODELLO_730_17(8) = Trim(StringMODELLO_730_17(8))

                        If StringMODELLO_730_17(8) <> "" Then
                            For n As Integer = 1 To 12 Step 1
                                StringMODELLO_730_45(n) = Mid(StringMODELLO_730_17(8), n, 1)
                                If StringMODELLO_730_45(n) = "0" Then
                                    StringMODELLO_730_45(n) = ""
                                Else
                                    StringMODELLO_730_45(n) = "X"
                                End If
                            Next n
                        End If


                        ' Slots 12 to 52 come from G3. Slot 13 joins two columns with no
                        ' separator, so "12" and "34" give "1234".
                        StringMODELLO_730_17(12) = RsG3.Fields("DC001012").Value
                        StringMODELLO_730_17(13) = RsG3.Fields("DC001A13").Value & RsG3.Fields("DC001B13").Value
                        For m As Integer = 14 To 52 Step 1
                            StringMODELLO_730_17(m) = RsG3.Fields("DC001" & Format(m, "000").ToString).Value
                        Next m

                        ' The same 12-character spread turns slot 38 into StringMODELLO_730_46;
                        ' slots 40, 44 and 50 follow below into arrays 47, 48 and 49.
                        StringMODELLO_730_17(38) = Trim(StringMODELLO_730_17(38))
                        If StringMODELLO_730_17(38) <> "" Then
                            For n As Integer = 1 To 12 Step 1
                                StringMODELLO_730_46(n) = Mid(StringMODELLO_730_17(38), n, 1)
                                If StringMODELLO_730_46(n) = "0" Then
                                    StringMODELLO_730_46(n) = ""
                                Else
                                    StringMODELLO_730_46(n) = "X"
                                End If
                            Next n
                        End If

                        StringMODELLO_730_17(40) = Trim(StringMODELLO_730_17(40))
                        If StringMODELLO_730_17(40) <> "" Then
                            For n As Integer = 1 To 12 Step 1
                                StringMODELLO_730_47(n) = Mid(StringMODELLO_730_17(40), n, 1)
                                If StringMODELLO_730_47(n) = "0" Then
                                    StringMODELLO_730_47(n) = ""
                                Else
                                    StringMODELLO_730_47(n) = "X"
                                End If
                            Next n
                        End If

                        StringMODELLO_730_17(44) = Trim(StringMODELLO_730_17(44))
                        If StringMODELLO_730_17(44) <> "" Then
                            For n As Integer = 1 To 12 Step 1
                                StringMODELLO_730_48(n) = Mid(StringMODELLO_730_17(44), n, 1)
                                If StringMODELLO_730_48(n) = "0" Then
                                    StringMODELLO_730_48(n) = ""
                                Else
                                    StringMODELLO_730_48(n) = "X"
                                End If
                            Next n
                        End If

                        StringMODELLO_730_17(50) = Trim(StringMODELLO_730_17(50))
                        If StringMODELLO_730_17(50) <> "" Then
                            For n As Integer = 1 To 12 Step 1
                                StringMODELLO_730_49(n) = Mid(StringMODELLO_730_17(50), n, 1)
                                If StringMODELLO_730_49(n) = "0" Then
                                    StringMODELLO_730_49(n) = ""
                                Else
                                    StringMODELLO_730_49(n) = "X"
                                End If
                            Next n
                        End If


                        ' Slots 53 to 75 come from G4, and slots 62 and 72 are then spread into
                        ' arrays 50 and 51. The spreads for slots 38 to 50 run before this loop,
                        ' so they read G3 values.
                        For m As Integer = 53 To 75 Step 1
                            StringMODELLO_730_17(m) = RsG4.Fields("DC001" & Format(m, "000").ToString).Value
                        Next m

                        StringMODELLO_730_17(62) = Trim(StringMODELLO_730_17(62))
                        If StringMODELLO_730_17(62) <> "" Then
                            For n As Integer = 1 To 12 Step 1
                                StringMODELLO_730_50(n) = Mid(StringMODELLO_730_17(62), n, 1)
                                If StringMODELLO_730_50(n) = "0" Then
                                    StringMODELLO_730_50(n) = ""
                                Else
                                    StringMODELLO_730_50(n) = "X"
                                End If
                            Next n
                        End If

                        StringMODELLO_730_17(72) = Trim(StringMODELLO_730_17(72))
                        If StringMODELLO_730_17(72) <> "" Then
                            For n As Integer = 1 To 12 Step 1
                                StringMODELLO_730_51(n) = Mid(StringMODELLO_730_17(72), n, 1)
                                If StringMODELLO_730_51(n) = "0" Then
                                    StringMODELLO_730_51(n) = ""
                                Else
                                    StringMODELLO_730_51(n) = "X"
                                End If
                            Next n
                        End If

                        ' The seven month arrays are passed in order 45 to 51, after the main
                        ' array, the progressive, the module and the CF.
                        CreaFoglio9(StringMODELLO_730_17, RsG1.Fields("PROGRESSIVO").Value, RsG1.Fields("MODULO").Value, RsStampa.Fields("CF").Value, StringMODELLO_730_45, StringMODELLO_730_46, StringMODELLO_730_47, StringMODELLO_730_48, _
                                    StringMODELLO_730_49, StringMODELLO_730_50, StringMODELLO_730_51)

                        SvuotaCampi(StringMODELLO_730_18, 0, StringMODELLO_730_18.Length)

                        ' StringMODELLO_730_18 takes G3 columns DC001076 to DC001088 and DC001091
                        ' to DC001096; slots 89 and 90 are not assigned.
                        For m As Integer = 76 To 88 Step 1
                            StringMODELLO_730_18(m) = RsG3.Fields("DC001" & Format(m, "000").ToString).Value
                        Next m
                        For m As Integer = 91 To 96 Step 1
                            StringMODELLO_730_18(m) = RsG3.Fields("DC001" & Format(m, "000").ToString).Value
                        Next m


                        CreaFoglio10(StringMODELLO_730_18, RsG1.Fields("PROGRESSIVO").Value, RsG1.Fields("MODULO").Value, RsStampa.Fields("CF").Value)

                        SvuotaCampi(StringMODELLO_730_19, 0, StringMODELLO_730_19.Length)
                        ' StringMODELLO_730_19 is read from G3 with the DF001 prefix. Where a slot
                        ' has no single three-digit column, two columns are joined with "-",
                        ' namely for slots 820 to 822, 835 to 837 and 857 to 859.
                        For m As Integer = 801 To 819 Step 1
                            StringMODELLO_730_19(m) = RsG3.Fields("DF001" & Format(m, "000").ToString).Value
                        Next m
                        StringMODELLO_730_19(820) = RsG3.Fields("DF001A20").Value & "-" & RsG3.Fields("DF001B20").Value
                        StringMODELLO_730_19(821) = RsG3.Fields("DF001A21").Value & "-" & RsG3.Fields("DF001B21").Value
                        StringMODELLO_730_19(822) = RsG3.Fields("DF001A22").Value & "-" & RsG3.Fields("DF001B22").Value
                        For m As Integer = 823 To 834 Step 1
                            StringMODELLO_730_19(m) = RsG3.Fields("DF001" & Format(m, "000").ToString).Value
                        Next m
                        StringMODELLO_730_19(835) = RsG3.Fields("DF001A35").Value & "-" & RsG3.Fields("DF001B35").Value
                        StringMODELLO_730_19(836) = RsG3.Fields("DF001A36").Value & "-" & RsG3.Fields("DF001B36").Value
                        StringMODELLO_730_19(837) = RsG3.Fields("DF001A37").Value & "-" & RsG3.Fields("DF001B37").Value
                        For m As Integer = 838 To 853 Step 1
                            StringMODELLO_730_19(m) = RsG3.Fields("DF001" & Format(m, "000").ToString).Value
                        Next m
                        ' Slots 854 to 856 are read one by one, but they follow the same
                        ' slot-to-column rule as the loops.
                        StringMODELLO_730_19(854) = RsG3.Fields("DF001854").Value
                        StringMODELLO_730_19(855) = RsG3.Fields("DF001855").Value
                        StringMODELLO_730_19(856) = RsG3.Fields("DF001856").Value
                        StringMODELLO_730_19(857) = RsG3.Fields("DF001A57").Value & "-" & RsG3.Fields("DF001B57").Value
                        StringMODELLO_730_19(858) = RsG3.Fields("DF001A58").Value & "-" & RsG3.Fields("DF001B58").Value
                        StringMODELLO_730_19(859) = RsG3.Fields("DF001A59").Value & "-" & RsG3.Fields("DF001B59").Value
                        For m As Integer = 860 To 873 Step 1
                            StringMODELLO_730_19(m) = RsG3.Fields("DF001" & Format(m, "000").ToString).Value
                        Next m


                        CreaFoglio11(StringMODELLO_730_19, RsG1.Fields("PROGRESSIVO").Value, RsG1.Fields("MODULO").Value, RsStampa.Fields("CF").Value)

                        ' Unlike most arrays, this one goes through SvuotaCampi from slot 1. Slots
                        ' 918 and 919 are not assigned.
                        SvuotaCampi(StringMODELLO_730_20, 1, StringMODELLO_730_20.Length)

                        StringMODELLO_730_20(874) = RsG3.Fields("DF001874").Value
                        ' Slots 875, 883, 896 and 897 join their A and B columns with "-"; the
                        ' others between 874 and 917 take the three-digit column directly.
                        StringMODELLO_730_20(875) = RsG3.Fields("DF001A75").Value & "-" & RsG3.Fields("DF001B75").Value
                        For m As Integer = 876 To 882 Step 1
                            StringMODELLO_730_20(m) = RsG3.Fields("DF001" & Format(m, "000").ToString).Value
                        Next m
                        StringMODELLO_730_20(883) = RsG3.Fields("DF001A83").Value & "-" & RsG3.Fields("DF001B83").Value
                        For m As Integer = 884 To 895 Step 1
                            StringMODELLO_730_20(m) = RsG3.Fields("DF001" & Format(m, "000").ToString).Value
                        Next m
                        StringMODELLO_730_20(896) = RsG3.Fields("DF001A96").Value & "-" & RsG3.Fields("DF001B96").Value
                        StringMODELLO_730_20(897) = RsG3.Fields("DF001A97").Value & "-" & RsG3.Fields("DF001B97").Value
                        For m As Integer = 898 To 917 Step 1
                            StringMODELLO_730_20(m) = RsG3.Fields("DF001" & Format(m, "000").ToString).Value
                        Next m

                        StringMODELLO_730_20(920) = RsG3.Fields("DF001920").Value



                        CreaFoglio12(StringMODELLO_730_20, RsG1.Fields("PROGRESSIVO").Value, RsG1.Fields("MODULO").Value, RsStampa.Fields("CF").Value)


                        SvuotaCampi(StringMODELLO_730_21, 0, StringMODELLO_730_19.Length)
                        ' Indice walks slots 1 to 56 in order, and each slot takes DN001 plus its
                        ' own number in three digits: the tenth assignment reads DN001010 into
                        ' slot 10.
                        Indice = 1
                        StringMODELLO_730_21(Indice) = RsG3.Fields("DN001001").Value
                        Indice = Indice + 1
                        StringMODELLO_730_21(Indice) = RsG3.Fields("DN001002").Value
                        Indice = Indice + 1
                        StringMODELLO_730_21(Indice) = RsG3.Fields("DN001003").Value
                        Indice = Indice + 1
                        StringMODELLO_730_21(Indice) = RsG3.Fields("DN001004").Value
                        Indice = Indice + 1
                        StringMODELLO_730_21(Indice) = RsG3.Fields("DN001005").Value
                        Indice = Indice + 1
                        StringMODELLO_730_21(Indice) = RsG3.Fields("DN001006").Value
                        Indice = Indice + 1
                        StringMODELLO_730_21(Indice) = RsG3.Fields("DN001007").Value
                        Indice = Indice + 1
                        StringMODELLO_730_21(Indice) = RsG3.Fields("DN001008").Value
                        Indice = Indice + 1
                        StringMODELLO_730_21(Indice) = RsG3.Fields("DN001009").Value
                        Indice = Indice + 1
                        StringMODELLO_730_21(Indice) = RsG3.Fields("DN001010").Value
                        Indice = Indice + 1
                        StringMODELLO_730_21(Indice) = RsG3.Fields("DN001011").Value
                        Indice = Indice + 1
                        StringMODELLO_730_21(Indice) = RsG3.Fields("DN001012").Value
                        Indice = Indice + 1
                        StringMODELLO_730_21(Indice) = RsG3.Fields("DN001013").Value
                        Indice = Indice + 1
                        StringMODELLO_730_21(Indice) = RsG3.Fields("DN001014").Value
                        Indice = Indice + 1
                        StringMODELLO_730_21(Indice) = RsG3.Fields("DN001015").Value
                        Indice = Indice + 1
                        StringMODELLO_730_21(Indice) = RsG3.Fields("DN001016").Value
                        Indice = Indice + 1
                        StringMODELLO_730_21(Indice) = RsG3.Fields("DN001017").Value
                        Indice = Indice + 1
                        StringMODELLO_730_21(Indice) = RsG3.Fields("DN001018").Value
                        Indice = Indice + 1
                        StringMODELLO_730_21(Indice) = RsG3.Fields("DN001019").Value
                        Indice = Indice + 1
                        StringMODELLO_730_21(Indice) = RsG3.Fields("DN001020").Value
                        Indice = Indice + 1
                        StringMODELLO_730_21(Indice) = RsG3.Fields("DN001021").Value
                        Indice = Indice + 1
                        StringMODELLO_730_21(Indice) = RsG3.Fields("DN001022").Value
                        Indice = Indice + 1
                        StringMODELLO_730_21(Indice) = RsG3.Fields("DN001023").Value
                        Indice = Indice + 1
                        StringMODELLO_730_21(Indice) = RsG3.Fields("DN001024").Value
                        Indice = Indice + 1
                        StringMODELLO_730_21(Indice) = RsG3.Fields("DN001025").Value
                        Indice = Indice + 1
                        StringMODELLO_730_21(Indice) = RsG3.Fields("DN001026").Value
                        Indice = Indice + 1
                        StringMODELLO_730_21(Indice) = RsG3.Fields("DN001027").Value
                        Indice = Indice + 1
                        StringMODELLO_730_21(Indice) = RsG3.Fields("DN001028").Value
                        Indice = Indice + 1
                        StringMODELLO_730_21(Indice) = RsG3.Fields("DN001029").Value
                        Indice = Indice + 1
                        StringMODELLO_730_21(Indice) = RsG3.Fields("DN001030").Value
                        Indice = Indice + 1
                        StringMODELLO_730_21(Indice) = RsG3.Fields("DN001031").Value
                        Indice = Indice + 1
                        StringMODELLO_730_21(Indice) = RsG3.Fields("DN001032").Value
                        Indice = Indice + 1
                        StringMODELLO_730_21(Indice) = RsG3.Fields("DN001033").Value
                        Indice = Indice + 1
                        StringMODELLO_730_21(Indice) = RsG3.Fields("DN001034").Value
                        Indice = Indice + 1
                        StringMODELLO_730_21(Indice) = RsG3.Fields("DN001035").Value
                        Indice = Indice + 1
                        StringMODELLO_730_21(Indice) = RsG3.Fields("DN001036").Value
                        Indice = Indice + 1
                        StringMODELLO_730_21(Indice) = RsG3.Fields("DN001037").Value
                        Indice = Indice + 1
                        StringMODELLO_730_21(Indice) = RsG3.Fields("DN001038").Value
                        Indice = Indice + 1
                        StringMODELLO_730_21(Indice) = RsG3.Fields("DN001039").Value
                        Indice = Indice + 1
                        StringMODELLO_730_21(Indice) = RsG3.Fields("DN001040").Value
                        Indice = Indice + 1
                        StringMODELLO_730_21(Indice) = RsG3.Fields("DN001041").Value
                        Indice = Indice + 1
                        StringMODELLO_730_21(Indice) = RsG3.Fields("DN001042").Value
                        Indice = Indice + 1
                        StringMODELLO_730_21(Indice) = RsG3.Fields("DN001043").Value
                        Indice = Indice + 1
                        StringMODELLO_730_21(Indice) = RsG3.Fields("DN001044").Value
                        Indice = Indice + 1
                        StringMODELLO_730_21(Indice) = RsG3.Fields("DN001045").Value
                        Indice = Indice + 1
                        StringMODELLO_730_21(Indice) = RsG3.Fields("DN001046").Value
                        Indice = Indice + 1
                        StringMODELLO_730_21(Indice) = RsG3.Fields("DN001047").Value
                        Indice = Indice + 1
                        StringMODELLO_730_21(Indice) = RsG3.Fields("DN001048").Value
                        Indice = Indice + 1
                        StringMODELLO_730_21(Indice) = RsG3.Fields("DN001049").Value
                        Indice = Indice + 1
                        StringMODELLO_730_21(Indice) = RsG3.Fields("DN001050").Value
                        Indice = Indice + 1
                        StringMODELLO_730_21(Indice) = RsG3.Fields("DN001051").Value
                        Indice = Indice + 1
                        StringMODELLO_730_21(Indice) = RsG3.Fields("DN001052").Value
                        Indice = Indice + 1
                        StringMODELLO_730_21(Indice) = RsG3.Fields("DN001053").Value
                        Indice = Indice + 1
                        StringMODELLO_730_21(Indice) = RsG3.Fields("DN001054").Value
                        Indice = Indice + 1
                        StringMODELLO_730_21(Indice) = RsG3.Fields("DN001055").Value
                        Indice = Indice + 1
                        StringMODELLO_730_21(Indice) = RsG3.Fields("DN001056").Value
                        Indice = Indice + 1

                        ' CreaFoglio13 is the last call for this module, after which the three
                        ' related recordsets are released.
                        CreaFoglio13(StringMODELLO_730_21, RsG1.Fields("PROGRESSIVO").Value, RsG1.Fields("MODULO").Value, RsStampa.Fields("CF").Value)
                    End If
                    ' These recordsets are closed for every G1 row, including modules skipped
                    ' because G2, G3 or G4 had no row; new ones are opened for the next module.
                    RsG2.Close()
                    RsG2 = Nothing
                    RsG3.Close()
                    RsG3 = Nothing
                    RsG4.Close()
                    RsG4 = Nothing
                    RsG1.MoveNext()
                Loop
                RsG1.Close()
                RsG1 = Nothing

                RsH = New ADODB.Recordset
                ' H rows for the same PROGRESSIVO are read in MODULO order. Each row leads to one
                ' CreaFoglio14 call, independent of whether any G1 module was printed, and no H
                ' row means no call.
                RsH.Open("SELECT * FROM H WHERE ID=" & IdcSql & " AND CodiceAz='" & CodiceAziendaSql & "' AND PROGRESSIVO=" & RsStampa.Fields("PROGRESSIVO").Value & " ORDER BY MODULO", Base, ADODB.CursorTypeEnum.adOpenKeyset, ADODB.LockTypeEnum.adLockReadOnly)
                Do While RsH.EOF = False


                    ' SvuotaCampi runs on this array from slot 1. The counter m walks consecutive
                    ' slots and jumps to 29, 52, 71, 101 and 131 at the start of each group, so
                    ' slots such as 22 to 28 and 74 to 100 are not written here.
                    SvuotaCampi(StringMODELLO_730_22_Port2_and_Part2AltriRedditi, 1, StringMODELLO_730_22_Port2_and_Part2AltriRedditi.Length)

                    Dim m As Integer = 1
                    StringMODELLO_730_22_Port2_and_Part2AltriRedditi(m) = RsH.Fields("AU001001").Value
                    m = m + 1
                    StringMODELLO_730_22_Port2_and_Part2AltriRedditi(m) = RsH.Fields("AU001002").Value
                    m = m + 1
                    StringMODELLO_730_22_Port2_and_Part2AltriRedditi(m) = RsH.Fields("AU001003").Value
                    m = m + 1
                    StringMODELLO_730_22_Port2_and_Part2AltriRedditi(m) = RsH.Fields("AU001004").Value
                    m = m + 1
                    StringMODELLO_730_22_Port2_and_Part2AltriRedditi(m) = RsH.Fields("AU001005").Value
                    m = m + 1
                    StringMODELLO_730_22_Port2_and_Part2AltriRedditi(m) = RsH.Fields("AU001006").Value
                    m = m + 1
                    StringMODELLO_730_22_Port2_and_Part2AltriRedditi(m) = RsH.Fields("AU001007").Value
                    m = m + 1
                    StringMODELLO_730_22_Port2_and_Part2AltriRedditi(m) = RsH.Fields("AU001008").Value
                    m = m + 1
                    StringMODELLO_730_22_Port2_and_Part2AltriRedditi(m) = RsH.Fields("AU001009").Value
                    m = m + 1
                    StringMODELLO_730_22_Port2_and_Part2AltriRedditi(m) = RsH.Fields("AU001010").Value
                    m = m + 1
                    StringMODELLO_730_22_Port2_and_Part2AltriRedditi(m) = RsH.Fields("AU001011").Value
                    m = m + 1
                    StringMODELLO_730_22_Port2_and_Part2AltriRedditi(m) = RsH.Fields("AU001012").Value
                    m = m + 1
                    StringMODELLO_730_22_Port2_and_Part2AltriRedditi(m) = RsH.Fields("AU001013").Value
                    m = m + 1
                    StringMODELLO_730_22_Port2_and_Part2AltriRedditi(m) = RsH.Fields("AU001014").Value
                    m = m + 1
                    StringMODELLO_730_22_Port2_and_Part2AltriRedditi(m) = RsH.Fields("AU001015").Value
                    m = m + 1
                    StringMODELLO_730_22_Port2_and_Part2AltriRedditi(m) = RsH.Fields("AU001016").Value
                    m = m + 1
                    StringMODELLO_730_22_Port2_and_Part2AltriRedditi(m) = RsH.Fields("AU001017").Value
                    m = m + 1
                    StringMODELLO_730_22_Port2_and_Part2AltriRedditi(m) = RsH.Fields("AU001018").Value
                    m = m + 1
                    StringMODELLO_730_22_Port2_and_Part2AltriRedditi(m) = RsH.Fields("AU001019").Value
                    m = m + 1
                    StringMODELLO_730_22_Port2_and_Part2AltriRedditi(m) = RsH.Fields("AU001020").Value
                    m = m + 1
                    StringMODELLO_730_22_Port2_and_Part2AltriRedditi(m) = RsH.Fields("AU001022").Value
                    m = m + 1

                    ' The second group covers slots 29 to 42, each taking AU001 plus the slot
                    ' number.
                    m = 29
                    StringMODELLO_730_22_Port2_and_Part2AltriRedditi(m) = RsH.Fields("AU001029").Value
                    m = m + 1
                    StringMODELLO_730_22_Port2_and_Part2AltriRedditi(m) = RsH.Fields("AU001030").Value
                    m = m + 1
                    StringMODELLO_730_22_Port2_and_Part2AltriRedditi(m) = RsH.Fields("AU001031").Value
                    m = m + 1
                    StringMODELLO_730_22_Port2_and_Part2AltriRedditi(m) = RsH.Fields("AU001032").Value
                    m = m + 1
                    StringMODELLO_730_22_Port2_and_Part2AltriRedditi(m) = RsH.Fields("AU001033").Value
                    m = m + 1
                    StringMODELLO_730_22_Port2_and_Part2AltriRedditi(m) = RsH.Fields("AU001034").Value
                    m = m + 1
                    StringMODELLO_730_22_Port2_and_Part2AltriRedditi(m) = RsH.Fields("AU001035").Value
                    m = m + 1
                    StringMODELLO_730_22_Port2_and_Part2AltriRedditi(m) = RsH.Fields("AU001036").Value
                    m = m + 1
                    StringMODELLO_730_22_Port2_and_Part2AltriRedditi(m) = RsH.Fields("AU001037").Value
                    m = m + 1
                    StringMODELLO_730_22_Port2_and_Part2AltriRedditi(m) = RsH.Fields("AU001038").Value
                    m = m + 1
                    StringMODELLO_730_22_Port2_and_Part2AltriRedditi(m) = RsH.Fields("AU001039").Value
                    m = m + 1
                    StringMODELLO_730_22_Port2_and_Part2AltriRedditi(m) = RsH.Fields("AU001040").Value
                    m = m + 1
                    StringMODELLO_730_22_Port2_and_Part2AltriRedditi(m) = RsH.Fields("AU001041").Value
                    m = m + 1
                    StringMODELLO_730_22_Port2_and_Part2AltriRedditi(m) = RsH.Fields("AU001042").Value
                    m = m + 1

                    'Redditi soggetti a tassazione
                    m = 52
                    ' The group starting at 52 covers slots 52 to 62.
                    StringMODELLO_730_22_Port2_and_Part2AltriRedditi(m) = RsH.Fields("AU001052").Value
                    m = m + 1
                    StringMODELLO_730_22_Port2_and_Part2AltriRedditi(m) = RsH.Fields("AU001053").Value
                    m = m + 1
                    StringMODELLO_730_22_Port2_and_Part2AltriRedditi(m) = RsH.Fields("AU001054").Value
                    m = m + 1
                    StringMODELLO_730_22_Port2_and_Part2AltriRedditi(m) = RsH.Fields("AU001055").Value
                    m = m + 1
                    StringMODELLO_730_22_Port2_and_Part2AltriRedditi(m) = RsH.Fields("AU001056").Value
                    m = m + 1
                    StringMODELLO_730_22_Port2_and_Part2AltriRedditi(m) = RsH.Fields("AU001057").Value
                    m = m + 1
                    StringMODELLO_730_22_Port2_and_Part2AltriRedditi(m) = RsH.Fields("AU001058").Value
                    m = m + 1
                    StringMODELLO_730_22_Port2_and_Part2AltriRedditi(m) = RsH.Fields("AU001059").Value
                    m = m + 1
                    StringMODELLO_730_22_Port2_and_Part2AltriRedditi(m) = RsH.Fields("AU001060").Value
                    m = m + 1
                    StringMODELLO_730_22_Port2_and_Part2AltriRedditi(m) = RsH.Fields("AU001061").Value
                    m = m + 1
                    StringMODELLO_730_22_Port2_and_Part2AltriRedditi(m) = RsH.Fields("AU001062").Value
                    m = m + 1
                    'Impresa in contabilità semplificata
                    m = 71
                    ' The group starting at 71 covers slots 71 to 73.
                    StringMODELLO_730_22_Port2_and_Part2AltriRedditi(m) = RsH.Fields("AU001071").Value
                    m = m + 1
                    StringMODELLO_730_22_Port2_and_Part2AltriRedditi(m) = RsH.Fields("AU001072").Value
                    m = m + 1
                    StringMODELLO_730_22_Port2_and_Part2AltriRedditi(m) = RsH.Fields("AU001073").Value
                    m = m + 1
                    ' Altri Redditi  

                    m = 101
                    ' The group starting at 101 covers slots 101 to 108.
                    StringMODELLO_730_22_Port2_and_Part2AltriRedditi(m) = RsH.Fields("AU001101").Value
                    m = m + 1
                    StringMODELLO_730_22_Port2_and_Part2AltriRedditi(m) = RsH.Fields("AU001102").Value
                    m = m + 1
                    StringMODELLO_730_22_Port2_and_Part2AltriRedditi(m) = RsH.Fields("AU001103").Value
                    m = m + 1
                    StringMODELLO_730_22_Port2_and_Part2AltriRedditi(m) = RsH.Fields("AU001104").Value
                    m = m + 1
                    StringMODELLO_730_22_Port2_and_Part2AltriRedditi(m) = RsH.Fields("AU001105").Value
                    m = m + 1
                    StringMODELLO_730_22_Port2_and_Part2AltriRedditi(m) = RsH.Fields("AU001106").Value
                    m = m + 1
                    StringMODELLO_730_22_Port2_and_Part2AltriRedditi(m) = RsH.Fields("AU001107").Value
                    m = m + 1
                    StringMODELLO_730_22_Port2_and_Part2AltriRedditi(m) = RsH.Fields("AU001108").Value
                    m = m + 1
                    'Tabella 30

                    m = 131
                    ' The group starting at 131 covers slots 131 to 138, the last slot is 138 as
                    ' declared.
                    StringMODELLO_730_22_Port2_and_Part2AltriRedditi(m) = RsH.Fields("AU001131").Value
                    m = m + 1
                    StringMODELLO_730_22_Port2_and_Part2AltriRedditi(m) = RsH.Fields("AU001132").Value
                    m = m + 1
                    StringMODELLO_730_22_Port2_and_Part2AltriRedditi(m) = RsH.Fields("AU001133").Value
                    m = m + 1
                    StringMODELLO_730_22_Port2_and_Part2AltriRedditi(m) = RsH.Fields("AU001134").Value
                    m = m + 1
                    StringMODELLO_730_22_Port2_and_Part2AltriRedditi(m) = RsH.Fields("AU001135").Value
                    m = m + 1
                    StringMODELLO_730_22_Port2_and_Part2AltriRedditi(m) = RsH.Fields("AU001136").Value
                    m = m + 1
                    StringMODELLO_730_22_Port2_and_Part2AltriRedditi(m) = RsH.Fields("AU001137").Value
                    m = m + 1
                    StringMODELLO_730_22_Port2_and_Part2AltriRedditi(m) = RsH.Fields("AU001138").Value
                    m = m + 1

                    ' The progressive and module come from the H row itself, and the CF comes from
                    ' the current D row.
                    CreaFoglio14(StringMODELLO_730_22_Port2_and_Part2AltriRedditi, RsH.Fields("PROGRESSIVO").Value, RsH.Fields("MODULO").Value, RsStampa.Fields("CF").Value)
                    RsH.MoveNext()
                Loop
                RsH.Close()
                RsH = Nothing


                RsL = New ADODB.Recordset
                ' L rows for the same PROGRESSIVO are read in MODULO order, and each one leads to
                ' one CreaFoglio15 call.
                RsL.Open("SELECT * FROM L WHERE ID=" & IdcSql & " AND CodiceAz='" & CodiceAziendaSql & "' AND PROGRESSIVO=" & RsStampa.Fields("PROGRESSIVO").Value & " ORDER BY MODULO", Base, ADODB.CursorTypeEnum.adOpenKeyset, ADODB.LockTypeEnum.adLockReadOnly)
                Do While RsL.EOF = False
                    ' SvuotaCampi runs on this array from slot 1 for each L row, so slots that are
                    ' not assigned (14 to 18, 23 to 100 and so on) do not keep the previous row's
                    ' values.
                    SvuotaCampi(StringMODELLO_730_22_Port1_and_Part2, 1, StringMODELLO_730_22_Port1_and_Part2.Length)


                    Dim M As Integer = 1
                    ' Slots follow LB001 plus the three-digit slot number, in groups 1 to 13 and
                    ' 19 to 22 repeated with offsets of 100, 200, 300 and 400; for example, M =
                    ' 207 reads LB001207.
                    For M = 1 To 13 Step 1
                        StringMODELLO_730_22_Port1_and_Part2(M) = RsL.Fields("LB001" & Format(M, "000").ToString).Value
                    Next M

                    For M = 19 To 22 Step 1
                        StringMODELLO_730_22_Port1_and_Part2(M) = RsL.Fields("LB001" & Format(M, "000").ToString).Value
                    Next M

                    For M = 101 To 113 Step 1
                        StringMODELLO_730_22_Port1_and_Part2(M) = RsL.Fields("LB001" & Format(M, "000").ToString).Value
                    Next M


                    For M = 119 To 122 Step 1
                        StringMODELLO_730_22_Port1_and_Part2(M) = RsL.Fields("LB001" & Format(M, "000").ToString).Value
                    Next M


                    For M = 201 To 213 Step 1
                        StringMODELLO_730_22_Port1_and_Part2(M) = RsL.Fields("LB001" & Format(M, "000").ToString).Value
                    Next M

                    For M = 219 To 222 Step 1
                        StringMODELLO_730_22_Port1_and_Part2(M) = RsL.Fields("LB001" & Format(M, "000").ToString).Value
                    Next M

                    For M = 301 To 313 Step 1
                        StringMODELLO_730_22_Port1_and_Part2(M) = RsL.Fields("LB001" & Format(M, "000").ToString).Value
                    Next M

                    For M = 319 To 322 Step 1
                        StringMODELLO_730_22_Port1_and_Part2(M) = RsL.Fields("LB001" & Format(M, "000").ToString).Value
                    Next M

                    For M = 401 To 413 Step 1
                        StringMODELLO_730_22_Port1_and_Part2(M) = RsL.Fields("LB001" & Format(M, "000").ToString).Value
                    Next M

                    For M = 419 To 422 Step 1
                        StringMODELLO_730_22_Port1_and_Part2(M) = RsL.Fields("LB001" & Format(M, "000").ToString).Value
                    Next M

                    ' As with H, the progressive and module come from the L row and the CF from
                    ' the D row.
                    CreaFoglio15(StringMODELLO_730_22_Port1_and_Part2, RsL.Fields("PROGRESSIVO").Value, RsL.Fields("MODULO").Value, RsStampa.Fields("CF").Value)


                    RsL.MoveNext()
                Loop
                RsL.Close()
                RsL = Nothing

                ' The next D row is taken only after its G1, H and L data have all been handed to
                ' the CreaFoglio methods.
                RsStampa.MoveNext()
            Loop

            RsStampa.Close()
            RsStampa = Nothing

        End If

        ' This is the end of the normal run, also reached when the template check failed; the
        ' connection opened by ApriDataBase is closed here.
        Base.Close()
        Base = Nothing

        System.Windows.Forms.Cursor.Current = Cursors.Default
        ' Exit Function keeps the normal path from falling into the error handler.
        Exit Function

Errore:
        ' GestioneERRORE gets the error number, its description and a fixed source label. Any
        ' answer other than "N" resumes at the statement after the failing one, so a failed read
        ' leaves that slot as it was and the run continues.
        If GestioneERRORE(Err.Number, Err.Description, "DLLStampaModello - Compare", False) <> "N" Then
            Resume Next
        End If
        ' With "N", the run stops: the cursor is restored, each recordset variable is passed to
        ' ChiudiRecordset, and Base is closed only if it exists and is still open. The result
        ' keeps whatever value it held when the error occurred.
        System.Windows.Forms.Cursor.Current = Cursors.Default
        ChiudiRecordset(RsStampa)
        ChiudiRecordset(RsD)
        ChiudiRecordset(RsG1)
        ChiudiRecordset(RsG2)
        ChiudiRecordset(RsG3)
        ChiudiRecordset(RsG4)
        ChiudiRecordset(RsH)
        ChiudiRecordset(RsL)
        If Not Base Is Nothing AndAlso Base.State <> ADODB.ObjectStateEnum.adStateClosed Then
            Base.Close()
        End If
        Base = Nothing
    End Function

    ''' <summary>
    ''' Returns the spelling stored in table D for a column whose name matches NomeCampo after
    ''' trimming, ignoring case; for example, " cognome " returns "COGNOME" when D has that column.
    ''' An unmatched name raises ArgumentException.
    ''' </summary>
    Private Function NomeCampoTabellaD(ByVal NomeCampo As String) As String
        Dim Nome As String = ""
        Dim Cercato As String = Trim(NomeCampo)
        Dim RsCampi As New ADODB.Recordset
        ' WHERE 1=0 returns no rows, but the Fields collection still lists every column of D,
        ' which is all this lookup needs.
        RsCampi.Open("SELECT * FROM D WHERE 1=0", Base, ADODB.CursorTypeEnum.adOpenKeyset, ADODB.LockTypeEnum.adLockReadOnly)
        Try
            For Each Campo As ADODB.Field In RsCampi.Fields
                ' The ordinal, case-insensitive comparison stops at the first match, so the
                ' returned name is exactly as the recordset reports it.
                If String.Equals(Campo.Name, Cercato, StringComparison.OrdinalIgnoreCase) Then
                    Nome = Campo.Name
                    Exit For
                End If
            Next
        Finally
            ' Finally closes the recordset even if enumerating the fields fails. The Open call
            ' sits before the Try, so a failure there skips this.
            RsCampi.Close()
        End Try
        If Nome = "" Then
            ' The exception is raised after the recordset is closed. In IniziaStampa it is caught
            ' by On Error and goes to the handler, before the D query is built.
            Throw New ArgumentException("Campo di ordinamento non presente nella tabella D.", "NomeCampo")
        End If
        Return Nome
    End Function


End Class
