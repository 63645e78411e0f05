''' <summary>
''' The CSV export and import, the import from last year's CU 2025 archive and the import from
''' Abaco Enterprise, each from its button of frmModello's default instance.
''' </summary>
Public Class ImportazioniTest

    ''' <summary>
    ''' This is read from My.Forms on each use, so after ChiudiModello assigns Nothing the next
    ''' access gets a new form rather than the dropped one.
    ''' </summary>
    Private Shared ReadOnly Property Modello As CU2026.frmModello
        Get
            Return CU2026.My.MyProject.Forms.frmModello
        End Get
    End Property

    ''' <summary>Opens declaration ID as frmGestioneModello does.</summary>
    Private Shared Sub ApriModello(ByVal ID As Long)
        ' The order is columns first, then the declaration's data, and only then Show.
        Modello.CreaColonne("0", 0)
        Modello.RichiamaModelloEsistente(ID)
        Modello.Show()
        Attendi()
    End Sub

    ''' <summary>Drops the default instance without the save prompt of its closing.</summary>
    Private Shared Sub ChiudiModello()
        ' Assigning Nothing to a My.Forms default instance disposes the form, and Dispose raises
        ' no FormClosing, so no prompt has to be answered.
        CU2026.My.MyProject.Forms.frmModello = Nothing
    End Sub

    ''' <summary>A table's rows of a declaration, all columns but ID, in PROGRESSIVO and MODULO order.</summary>
    Private Shared Function Righe(ByVal Tabella As String, ByVal ID As Long) As List(Of String)
        Dim Elenco As New List(Of String)
        ' D holds one row per recipient, so PROGRESSIVO alone orders it; the section tables add
        ' MODULO, so ROSSI's two G1 modules always compare in the order 1 then 2.
        Dim rs As ADODB.Recordset = CU2026.Base.Execute("SELECT * FROM " & Tabella & " WHERE ID=? ORDER BY PROGRESSIVO" & If(Tabella = "D", "", ", MODULO"), ID)
        Do While Not rs.EOF
            Dim Valori As New List(Of String)
            For Each Campo As ADODB.Field In rs.Fields
                ' Convert.ToString gives an empty string for DBNull, so a null field and an empty
                ' one produce the same text.
                If Campo.Name <> "ID" Then Valori.Add(Campo.Name & "=" & Convert.ToString(Campo.Value))
            Next
            ' Each row becomes text such as PROGRESSIVO=1;CF=RSSMRA80A01H501U;..., and leaving out
            ' ID lets rows of declarations 1 and 2 compare as equal.
            Elenco.Add(String.Join(";", Valori))
            rs.MoveNext()
        Loop
        Return Elenco
    End Function

    ''' <summary>
    ''' Declaration 1 has ROSSI with two G modules (G1 to G4) and one H, and VERDI with one L;
    ''' declaration 2 is empty. Exported from 1 and imported into 2, then saved, 2 holds the same rows.
    ''' </summary>
    <Fact>
    Public Sub EsportazioneCSVEImportazioneInUnAltraDichiarazione()
        ApriProgramma()
        Dim B As ADODB.Connection = CU2026.Base
        ' The test takes these two front pages as declarations 1 and 2: the first is the export
        ' source and the second is the import target.
        B.Execute("INSERT INTO AB_FRONTESPIZIO (CodiceAZ, TIPOINVIO) VALUES ('AZ1', '0')")
        B.Execute("INSERT INTO AB_FRONTESPIZIO (CodiceAZ, TIPOINVIO) VALUES ('AZ1', '0')")
        ' All recipients share send type 0 and the zero protocol; the placeholders take
        ' PROGRESSIVO, CF, names, birth date, the G/H/L flags, the three module counts and
        ' DatoAnomalo.
        Dim D As String = "INSERT INTO D (ID, CodiceAz, PROGRESSIVO, CF, COGNOME, NOME, DATANASCITA, QUADROG, QUADROH, QUADROL, NMODULIG, NMODULIH, NMODULIL, DatoAnomalo, TIPOINVIO, PROTOCOLLO_SOST_ANN, PROTOCOLLO) VALUES (1, 'AZ1', ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, '0', '0', '000000')"
        ' ROSSI has sections G and H with 2 G modules and 1 H module; VERDI has only L, with 1
        ' module.
        B.Execute(D, 1, "RSSMRA80A01H501U", "ROSSI", "MARIO", "01/01/1980", True, True, False, 2, 1, 0, True)
        B.Execute(D, 2, "VRDGPP70B02F205Z", "VERDI", "GIUSEPPE", "02/02/1970", False, False, True, 0, 0, 1, False)
        For Modulo As Integer = 1 To 2
            ' DB001001 is 30000.5 for module 1 and 1200 for module 2; DB001008 holds a semicolon
            ' and quotes, which the export has to quote and double.
            B.Execute("INSERT INTO G1 (ID, CodiceAz, PROGRESSIVO, CF, MODULO, DB001001, DB001008) VALUES (1, 'AZ1', 1, 'RSSMRA80A01H501U', ?, ?, ?)", Modulo, If(Modulo = 1, 30000.5D, 1200D), "VIA ROMA; ""1""")
            ' G2 to G4 get a bare row for each module, so each of ROSSI's two G modules has a row
            ' in all four tables.
            For Each Tabella As String In {"G2", "G3", "G4"}
                B.Execute("INSERT INTO " & Tabella & " (ID, CodiceAz, PROGRESSIVO, CF, MODULO) VALUES (1, 'AZ1', 1, 'RSSMRA80A01H501U', ?)", Modulo)
            Next
        Next
        B.Execute("INSERT INTO H (ID, CodiceAz, PROGRESSIVO, CF, MODULO, AU001001, AU001004, AU001006) VALUES (1, 'AZ1', 1, 'RSSMRA80A01H501U', 1, 'A', 1000, '0')")
        B.Execute("INSERT INTO L (ID, CodiceAz, PROGRESSIVO, CF, MODULO, LB001001, LB001006) VALUES (1, 'AZ1', 2, 'VRDGPP70B02F205Z', 1, 1500, 'MILANO')")
        Dim Cartella As String = NuovaCartella()

        ApriModello(1)
        ' Messages during the export are answered OK, and no error box may appear among their
        ' titles.
        Using R As New RispostaMessaggi(Windows.Forms.DialogResult.OK)
            Modello.GridViewPercipienti.SelectAll()
            Modello.FolderBrowserDialogFileCSV.SelectedPath = Cartella
            Modello.BarButtonItemExportCSV_G.PerformClick()
            Modello.BarButtonItemExportCSV_H.PerformClick()
            Modello.BarButtonItemExportCSV_L.PerformClick()
            Assert.DoesNotContain("Gestione errori", R.Titoli)
        End Using
        ChiudiModello()

        Dim G As String() = File.ReadAllLines(Path.Combine(Cartella, "CU2026_AZ1_G.csv"))
        Dim H As String() = File.ReadAllLines(Path.Combine(Cartella, "CU2026_AZ1_H.csv"))
        Dim L As String() = File.ReadAllLines(Path.Combine(Cartella, "CU2026_AZ1_L.csv"))
        ' A header and one line per module of the recipients with the section.
        Assert.Equal({3, 2, 2}, {G.Length, H.Length, L.Length})
        Assert.StartsWith("PROGRESSIVO;CF;COGNOME;NOME;SESSO;DATANASCITA;", G(0))
        Assert.Contains(";MODULO;DB001001;", G(0))
        Assert.Contains(";DB001470;", G(0))
        ' SESSO was never set, so the fifth field is empty.
        Assert.StartsWith("1;RSSMRA80A01H501U;ROSSI;MARIO;;01/01/1980;", G(1))
        ' Module 1's DB001001 of 30000.5 is written with a decimal comma, as 30000,5.
        Assert.Contains(";1;30000,5;", G(1))
        Assert.Contains(";2;1200;", G(2))
        ' The value VIA ROMA; "1" contains the separator, so the whole field is quoted and each
        ' inner quote is doubled.
        Assert.Contains(";""VIA ROMA; """"1"""""";", G(1))
        Assert.Contains(";MODULO;AU001001;", H(0))
        Assert.Contains(";1;A;;0;1000;", H(1))
        ' VERDI keeps PROGRESSIVO 2 in the L file.
        Assert.StartsWith("2;VRDGPP70B02F205Z;VERDI;", L(1))
        Assert.Contains(";1;1500;", L(1))

        ' Declaration 2 starts with no recipients, and the three files are imported into it one
        ' after another.
        ApriModello(2)
        ' The handler below reads this variable, so each pass of the loop sets it before the click
        ' that opens frmImportaCSV.
        Dim FileCSV As String = ""
        ' frmImportaCSV gets the file and its Importa button, clicked after this tick: no tick comes while
        ' a handler of the timer runs. Any other window is answered OK.
        Using R As New RispostaMessaggi(Windows.Forms.DialogResult.OK) With {
                .AltraFinestra = Sub(Finestra)
                                     Dim Importa = TryCast(Finestra, CU2026.frmImportaCSV)
                                     ' Any other window is closed by setting DialogResult, which
                                     ' ends its modal loop.
                                     If Importa Is Nothing Then Finestra.DialogResult = Windows.Forms.DialogResult.OK : Exit Sub
                                     Importa.txtFile.Text = FileCSV
                                     Importa.BeginInvoke(New Windows.Forms.MethodInvoker(AddressOf Importa.OK_Button.PerformClick))
                                 End Sub}
            For Each Quadro As String In {"G", "H", "L"}
                FileCSV = Path.Combine(Cartella, "CU2026_AZ1_" & Quadro & ".csv")
                Modello.BarButtonItemImportCSV.PerformClick()
            Next
            ' Each file: the form, then its message with the number imported.
            Assert.Equal(6, R.Titoli.Where(Function(t) t = "Importa percipienti da file CSV").Count())
            ' The save writes declaration 2's imported rows to the archive, and Righe reads the
            ' archive, so without the save there would be nothing to compare.
            Modello.BarButtonItemSalva.PerformClick()
            Assert.DoesNotContain("Gestione errori", R.Titoli)
        End Using
        ChiudiModello()

        ' Every table's rows of declarations 1 and 2 must match field by field and in the same
        ' order, ID aside.
        For Each Tabella As String In {"D", "G1", "G2", "G3", "G4", "H", "L"}
            Assert.Equal(Righe(Tabella, 1), Righe(Tabella, 2))
        Next
        ' These counts confirm that the compared lists are not both empty: there are two
        ' recipients, and ROSSI has two G1 modules.
        Assert.Equal(2, Righe("D", 2).Count)
        Assert.Equal(2, Righe("G1", 2).Count)
    End Sub

    ''' <summary>
    ''' An empty file and a file whose header lacks PROGRESSIVO, CF and MODULO are refused with one
    ''' message each, and nothing is imported.
    ''' </summary>
    <Fact>
    Public Sub FileCSVNonDellEsportazioneRifiutato()
        ApriProgramma()
        CU2026.Base.Execute("INSERT INTO AB_FRONTESPIZIO (CodiceAZ, TIPOINVIO) VALUES ('AZ1', '0')")
        Dim Cartella As String = NuovaCartella()
        Dim Vuoto As String = Path.Combine(Cartella, "vuoto.csv")
        File.WriteAllText(Vuoto, "")
        Dim Altro As String = Path.Combine(Cartella, "altro.csv")
        ' The header names none of PROGRESSIVO, CF or MODULO, so this file cannot be an export.
        File.WriteAllLines(Altro, {"Codice fiscale;Cognome;Nome;Reddito", "RSSMRA80A01H501U;ROSSI;MARIO;1000"})

        ApriModello(1)
        Dim FileCSV As String = ""
        ' The file is refused, then the form is closed with Annulla.
        Using R = RispostaMessaggi.Proseguendo(Windows.Forms.DialogResult.OK)
            R.AltraFinestra = Sub(Finestra)
                                  Dim Importa = TryCast(Finestra, CU2026.frmImportaCSV)
                                  Importa.txtFile.Text = FileCSV
                                  ' Both clicks run in one queued call: OK tries the import and
                                  ' its refusal message is answered, then Annulla closes the form
                                  ' so the next file can start.
                                  Importa.BeginInvoke(New Windows.Forms.MethodInvoker(Sub()
                                                                                          Importa.OK_Button.PerformClick()
                                                                                          Importa.Cancel_Button.PerformClick()
                                                                                      End Sub))
                              End Sub
            ' For Each with an existing variable assigns FileCSV itself, the variable the handler
            ' reads.
            For Each FileCSV In {Vuoto, Altro}
                Modello.BarButtonItemImportCSV.PerformClick()
            Next
            ' There is one text per file, so the two refusals were the only messages.
            Assert.Equal(2, R.Testi.Count)
            Assert.All(R.Testi, Sub(t) Assert.StartsWith("Il file non è un CSV dell'esportazione", t))
        End Using
        ' Nothing reached the recipients of the open declaration.
        Assert.Equal(0, Modello.dsD.Tables("D").Rows.Count)
        ChiudiModello()
    End Sub

    ''' <summary>
    ''' Last year's archive holds ROSSI in two declarations of the company, BIANCHI, and VERDI of
    ''' another company: ROSSI and BIANCHI come in once each, personal data only.
    ''' </summary>
    <Fact>
    Public Sub ImportazioneAnagrafichePercipientiDaCU2025()
        ApriProgramma()
        CU2026.Base.Execute("INSERT INTO AB_FRONTESPIZIO (CodiceAZ) VALUES ('AZ1')")
        ' A second new archive stands as last year's CU 2025 archive.
        Dim Stringa As String = CreaArchivio()
        Dim B As New ADODB.Connection With {.ConnectionString = Stringa}
        B.Open()
        Dim D As String = "INSERT INTO D (ID, CodiceAz, PROGRESSIVO, CF, COGNOME, NOME, COMUNENASCITA, COMUNE2026, QUADROG, NMODULIG, TIPOINVIO, PROTOCOLLO) VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?)"
        ' ROSSI appears in declarations 1 and 2 of AZ1 with section G, send type 1 and a protocol;
        ' BIANCHI is in declaration 1; VERDI belongs to declaration 3 of AZ2.
        B.Execute(D, 1, "AZ1", 1, "RSSMRA80A01H501U", "ROSSI", "MARIO", "ROMA", "FIRENZE", True, 1, "1", "123456")
        B.Execute(D, 1, "AZ1", 2, "BNCLCU85M41D612X", "BIANCHI", "LUCIA", "", "", False, 0, "0", "000000")
        B.Execute(D, 2, "AZ1", 1, "RSSMRA80A01H501U", "ROSSI", "MARIO", "ROMA", "FIRENZE", True, 1, "1", "123456")
        B.Execute(D, 3, "AZ2", 1, "VRDGPP70B02F205Z", "VERDI", "GIUSEPPE", "", "", False, 0, "0", "000000")
        B.Close()

        ' The current CU2025 setting is kept so that Finally can restore it, because SaveSetting
        ' writes the user's settings and not a test copy.
        Dim Prima As String = GetSetting("CU2025", "Costanti", "Connessione", "")
        SaveSetting("CU2025", "Costanti", "Connessione", Stringa.Split(";"c)(1).Substring("Data Source=".Length))
        Try
            ApriModello(1)
            Using R As New RispostaMessaggi(Windows.Forms.DialogResult.OK)
                Modello.BarButtonItemImportaPercipienti.PerformClick()
                Assert.Empty(R.Titoli)
            End Using
            Dim Percipienti As DataRowCollection = Modello.dsD.Tables("D").Rows
            Assert.Equal(2, Percipienti.Count)
            ' The personal data come over, but send type and protocol become 0 and 000000,
            ' although last year held 1 and 123456.
            Assert.Equal({"ROSSI", "ROMA", "FIRENZE", "0", "000000"}, {Percipienti(0)("COGNOME"), Percipienti(0)("COMUNENASCITA"), Percipienti(0)("COMUNE2026"), Percipienti(0)("TIPOINVIO"), Percipienti(0)("PROTOCOLLO")})
            ' Section flags and module counts are not carried: QUADROG True with NMODULIG 1
            ' becomes False with 0.
            Assert.False(Percipienti(0)("QUADROG"))
            Assert.Equal(0, CInt(Percipienti(0)("NMODULIG")))
            ' ROSSI appears once although he is in two declarations, and VERDI of AZ2 is left out,
            ' so BIANCHI comes second.
            Assert.Equal("BIANCHI", Percipienti(1)("COGNOME"))
            Assert.Equal(0, Modello.dsG1.Tables("G1").Rows.Count)
        Finally
            ChiudiModello()
            ' An empty earlier value is taken as no setting, so the key is deleted rather than
            ' saved empty.
            If Prima = "" Then DeleteSetting("CU2025", "Costanti", "Connessione") Else SaveSetting("CU2025", "Costanti", "Connessione", Prima)
        End Try
    End Sub

    ''' <summary>
    ''' An Abaco Enterprise archive of the company: ROSSI with withholdings of two tax codes, the
    ''' first with two kinds of exempt sums; BIANCHI marked as not subject to the CU.
    ''' </summary>
    Private Shared Function CreaArchivioAbaco() As String
        ' This is a SQLite file under an .mdb name, as in CreaArchivio, holding Abaco's three
        ' tables with the columns this test fills.
        Dim Archivio As String = Path.Combine(NuovaCartella(), "Abaco.mdb")
        Using Conn As New Mono.Data.Sqlite.SqliteConnection("Data Source=" & Archivio), Cmd As Mono.Data.Sqlite.SqliteCommand = Conn.CreateCommand()
            Conn.Open()
            Cmd.CommandText =
                "CREATE TABLE MovRA (CODICEAZ TEXT, CodiceAna TEXT, TipoTributo TEXT, DataOperazione DATETIME, AzioneSuRitenuta TEXT, " &
                "NumeroFattura TEXT, DataFattura DATETIME, TotaleCorrisposto NUMERIC, TipoSommaNonSoggetta TEXT, SommaNonSoggetta NUMERIC, " &
                "TipoSommaNonSoggettaForfettari TEXT, SommaNonSoggettaForfettari NUMERIC, QuotaProvvigioni NUMERIC, SommaNonSoggettaConv NUMERIC, " &
                "SpeseAnticipate NUMERIC, Imponibile NUMERIC, ImportoRitenuta NUMERIC, RitenutaSospesa NUMERIC);" &
                "CREATE TABLE Anagrafiche (CodiceAna TEXT, CodiceFiscale TEXT, RagioneSociale TEXT, Nome TEXT, Comune TEXT, Provincia TEXT, NonSoggettoCU BOOLEAN);" &
                "CREATE TABLE AnaPerFis (CodiceAna TEXT, CodiceFiscale TEXT, Cognome TEXT, Nome TEXT, Sesso TEXT, DataNascita DATETIME, " &
                "ComuneNascita TEXT, ProvinciaNascita TEXT, Comune TEXT, Provincia TEXT);" &
                "INSERT INTO Anagrafiche VALUES ('F1', 'RSSMRA80A01H501U', 'ROSSI', 'MARIO', 'ROMA', 'RM', 0);" &
                "INSERT INTO Anagrafiche VALUES ('F2', 'BNCLCU85M41D612X', 'BIANCHI', 'LUCIA', 'FIRENZE', 'FI', 1);" &
                "INSERT INTO AnaPerFis VALUES ('F1', 'RSSMRA80A01H501U', 'ROSSI', 'MARIO', 'M', '1980-01-01 00:00:00', 'ROMA', 'RM', 'ROMA', 'RM');"
            Cmd.ExecuteNonQuery()
            ' Columns not listed here, such as the forfettari and provvigioni fields, stay null.
            Cmd.CommandText = "INSERT INTO MovRA (CODICEAZ, CodiceAna, TipoTributo, DataOperazione, AzioneSuRitenuta, NumeroFattura, DataFattura, " &
                "TotaleCorrisposto, TipoSommaNonSoggetta, SommaNonSoggetta, Imponibile, ImportoRitenuta) VALUES ('AZ1', ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?)"
            ' Each array holds the customer, tax code, operation date, action, invoice number and
            ' date, total, exempt kind, exempt sum, taxable amount and withholding.
            For Each Movimento As Object() In {
                New Object() {"F1", "A", "2025-03-01 00:00:00", "R", "1", "2025-02-01 00:00:00", 1000D, "1", 100D, 900D, 180D},
                New Object() {"F1", "A", "2025-04-01 00:00:00", "R", "2", "2025-03-01 00:00:00", 500D, "2", 50D, 450D, 90D},
                New Object() {"F1", "M", "2025-05-01 00:00:00", "R", "3", "2025-04-01 00:00:00", 300D, "0", 0D, 300D, 60D},
                New Object() {"F2", "A", "2025-05-01 00:00:00", "R", "9", "2025-04-01 00:00:00", 700D, "0", 0D, 700D, 140D}}
                ' Every movement is stored twice: index 3 is AzioneSuRitenuta, set first to R and
                ' then to G.
                For Each Azione As String In {"R", "G"}
                    Cmd.Parameters.Clear()
                    Movimento(3) = Azione
                    For Each Valore As Object In Movimento
                        ' The parameters have no names, so they bind by position to the eleven ?
                        ' marks.
                        Cmd.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter With {.Value = Valore})
                    Next
                    Cmd.ExecuteNonQuery()
                Next
            Next
        End Using
        Return Archivio
    End Function

    <Fact>
    Public Sub ImportazioneQuadroHDaAbacoEnterprise()
        ApriProgramma()
        CU2026.Base.Execute("INSERT INTO AB_FRONTESPIZIO (CodiceAZ) VALUES ('AZ1')")
        Dim Prima As String = GetSetting("AbaAziendale", "Costanti", "Connessione", "")
        SaveSetting("AbaAziendale", "Costanti", "Connessione", CreaArchivioAbaco())
        Try
            ' The archive holds movements only for AZ1, so AZ1 is found and AZ9 is not.
            Assert.True(CU2026.AziendaInAbaco("AZ1"))
            Assert.False(CU2026.AziendaInAbaco("AZ9"))
            CU2026.AziendaAbaco = True
            ApriModello(1)
            Using R As New RispostaMessaggi(Windows.Forms.DialogResult.OK)
                Modello.BarButtonItemImportDaAbaco.PerformClick()
                Assert.Empty(R.Titoli)
            End Using

            ' Two rows for ROSSI, one a tax code: "A" with an H module for each kind of exempt sum.
            Dim D As DataRowCollection = Modello.dsD.Tables("D").Rows
            ' BIANCHI is marked NonSoggettoCU and brings no row, so both rows belong to ROSSI, one
            ' for tax code A and one for M.
            Assert.Equal(2, D.Count)
            Assert.Equal({"ROSSI", "ROSSI"}, {D(0)("COGNOME"), D(1)("COGNOME")})
            ' Tax code A has exempt sums of kinds 1 and 2, so it gets 2 H modules; M has kind 0
            ' and gets 1 module.
            Assert.Equal({2, 1}, {CInt(D(0)("NMODULIH")), CInt(D(1)("NMODULIH"))})
            ' The birth data come from AnaPerFis, where the stored 1980-01-01 reads back as
            ' 01/01/1980.
            Assert.Equal({"ROMA", "RM", "01/01/1980"}, {D(1)("COMUNENASCITA"), D(1)("PRNASCITA"), D(1)("DATANASCITA")})
            Assert.False(D(1)("DatoAnomalo"))
            ' An empty filter takes every row, sorted by recipient and then by module.
            Dim H As DataRow() = Modello.dsH.Tables("H").Select("", "PROGRESSIVO, MODULO")
            Assert.Equal(3, H.Length)
            ' The first module has 1500 = 1000 + 500 for A, although each movement is stored as
            ' both R and G, with kind 1 and its 100. The second module has an empty tax code and a
            ' total of 0, and carries kind 2 with 50. Recipient 2 gets M with 300.
            Assert.Equal({"1 1 A 1500 1 100", "1 2  0 2 50", "2 1 M 300 0 0"},
                         H.Select(Function(m) String.Join(" ", m("PROGRESSIVO"), m("MODULO"), m("AU001001"), CDec(m("AU001004")), m("AU001006"), CDec(m("AU001007")))))
        Finally
            ChiudiModello()
            ' This restores the user's AbaAziendale setting, as the CU 2025 test does with its
            ' own.
            If Prima = "" Then DeleteSetting("AbaAziendale", "Costanti", "Connessione") Else SaveSetting("AbaAziendale", "Costanti", "Connessione", Prima)
        End Try
    End Sub

End Class
