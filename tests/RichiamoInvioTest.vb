''' <summary>
''' frmModello's buttons "Richiama certificazione da modificare/annullare", "Crea file" and
''' "Informazioni su ...", on the default instance opened as frmGestioneModello opens it.
''' </summary>
Public Class RichiamoInvioTest

    ''' <summary>
    ''' Uses the My.Forms default instance, so later calls get the same form until it is disposed.
    ''' It builds the columns for the model type, recalls declaration ID (0 for none) and then shows
    ''' the form.
    ''' </summary>
    Private Shared Function ApriModello(ByVal TipoModello As String, ByVal ID As Long) As CU2026.frmModello
        Dim Modello As CU2026.frmModello = CU2026.My.MyProject.Forms.frmModello
        Modello.CreaColonne(TipoModello, 0)
        Modello.RichiamaModelloEsistente(ID)
        Modello.Show()
        Return Modello
    End Function

    <Fact>
    Public Sub RichiamoCopiaUnPercipienteConIModuliInUnaSostitutiva()
        ApriProgramma()
        Dim Base As ADODB.Connection = CU2026.Base
        Base.Execute("INSERT INTO AB_FRONTESPIZIO (CodiceAZ, TIPOINVIO) VALUES (?, ?)", "AZ1", "0")
        Base.Execute("INSERT INTO D (ID, CodiceAz, PROGRESSIVO, CF, COGNOME, NOME, QUADROG, QUADROH, NMODULIG, NMODULIH, TIPOINVIO) VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?)",
                     1, "AZ1", 1, "RSSMRA80A01H501U", "ROSSI", "MARIO", True, True, 2, 1, "0")
        For Modulo As Integer = 1 To 2
            ' Each module gets a distinct DB001001 value, 1000 × module, so the copies can be told
            ' apart later.
            Base.Execute("INSERT INTO G1 (ID, CodiceAz, PROGRESSIVO, CF, MODULO, DB001001) VALUES (?, ?, ?, ?, ?, ?)", 1, "AZ1", 1, "RSSMRA80A01H501U", Modulo, 1000D * Modulo)
            For Each Tabella As String In {"G2", "G3", "G4"}
                Base.Execute("INSERT INTO " & Tabella & " (ID, CodiceAz, PROGRESSIVO, CF, MODULO) VALUES (?, ?, ?, ?, ?)", 1, "AZ1", 1, "RSSMRA80A01H501U", Modulo)
            Next
        Next
        Base.Execute("INSERT INTO H (ID, CodiceAz, PROGRESSIVO, CF, MODULO, AU001004, AU001006) VALUES (?, ?, ?, ?, ?, ?, ?)", 1, "AZ1", 1, "RSSMRA80A01H501U", 1, 500D, "20")

        Dim Modello As CU2026.frmModello = ApriModello("1", 0)
        ' Any message box gets Cancel. The search window clicks its own Richiama button and is
        ' then closed by setting its DialogResult.
        Using Risposte As New RispostaMessaggi(System.Windows.Forms.DialogResult.Cancel) With {
                .AltraFinestra = Sub(Finestra)
                                     If TypeOf Finestra Is CU2026.frmRicercaCU Then CType(Finestra, CU2026.frmRicercaCU).cmdRichiama.PerformClick()
                                     Finestra.DialogResult = System.Windows.Forms.DialogResult.Cancel
                                 End Sub}
            Modello.BarButtonItemRichiamaD.PerformClick()
            ' Titoli also records windows handled by AltraFinestra, so this shows that the search
            ' window was the only modal window and no message box appeared.
            Assert.Equal({"Richiama certificazione da modificare/annullare"}, Risposte.Titoli)
        End Using

        Dim D As System.Data.DataRow = Modello.dsD.Tables("D").Rows.Cast(Of System.Data.DataRow).Single()
        Assert.Equal("ROSSI", D("COGNOME"))
        Assert.Equal(1L, D("PROGRESSIVO"))
        ' The copy is expected to have TIPOINVIO "1" and PROTOCOLLO "000000" instead of the stored
        ' "0".
        Assert.Equal("1", D("TIPOINVIO"))
        Assert.Equal("000000", D("PROTOCOLLO"))
        ' Rows are sorted by MODULO so that the expected order 1000, 2000 does not depend on the
        ' order of the rows.
        Assert.Equal(New Decimal() {1000D, 2000D}, Modello.dsG1.Tables("G1").Rows.Cast(Of System.Data.DataRow).OrderBy(Function(r) r("MODULO")).Select(Function(r) CDec(r("DB001001"))).ToArray())
        Assert.Equal(2, Modello.dsG4.Tables("G4").Rows.Count)
        Assert.Equal(500D, Modello.dsH.Tables("H").Rows.Cast(Of System.Data.DataRow).Single()("AU001004"))
        Modello.Dispose()
    End Sub

    <Fact>
    Public Sub FileTelematicoDiUnaDichiarazioneConDuePercipienti()
        ApriProgramma()
        Dim Base As ADODB.Connection = CU2026.Base
        Base.Execute("INSERT INTO AB_FRONTESPIZIO (CodiceAZ, TIPOINVIO) VALUES (?, ?)", "AZ1", "0")
        Base.Execute("INSERT INTO D (ID, CodiceAz, PROGRESSIVO, CF, COGNOME, NOME, QUADROG, NMODULIG) VALUES (?, ?, ?, ?, ?, ?, ?, ?)", 1, "AZ1", 1, "RSSMRA80A01H501U", "Rossi", "Mario", True, 1)
        ' The second recipient has only an H module, so the file must hold two D records of
        ' different kinds.
        Base.Execute("INSERT INTO D (ID, CodiceAz, PROGRESSIVO, CF, COGNOME, NOME, QUADROH, NMODULIH) VALUES (?, ?, ?, ?, ?, ?, ?, ?)", 1, "AZ1", 2, "BNCLCU85M41D612X", "Bianchi", "Lucia", True, 1)
        Base.Execute("INSERT INTO G1 (ID, CodiceAz, PROGRESSIVO, CF, MODULO, DB001001) VALUES (?, ?, ?, ?, ?, ?)", 1, "AZ1", 1, "RSSMRA80A01H501U", 1, 30000.5D)
        Base.Execute("INSERT INTO H (ID, CodiceAz, PROGRESSIVO, CF, MODULO, AU001004) VALUES (?, ?, ?, ?, ?, ?)", 1, "AZ1", 2, "BNCLCU85M41D612X", 1, 1500D)

        Dim Modello As CU2026.frmModello = ApriModello("0", 1)
        Dim Cartella As String = NuovaCartella()
        ' "Salvo le modifiche?" (titled as frmModello) is answered No; the folder and the final message OK.
        Using Risposte As New RispostaMessaggi(System.Windows.Forms.DialogResult.OK)
            ' Only the save prompt, which carries this title, gets No; the folder dialog and the
            ' closing message get OK.
            Risposte.PerTitolo("Certificazione Unica 2026") = System.Windows.Forms.DialogResult.No
            Modello.BarButtonItemInviaFiile.PerformClick()
            Dim Invio As CU2026.frmInvioTelematico = CU2026.My.MyProject.Forms.frmInvioTelematico
            Assert.True(Invio.Visible)
            ' The path is set before Crea file, so that the folder dialog answered with OK returns
            ' this empty folder.
            Invio.FolderBrowserDialogCartella.SelectedPath = Cartella
            Invio.cmdCreaFile.PerformClick()
            Assert.Equal("Creazione file telematico", Risposte.Titoli.Last())
            Invio.Dispose()
        End Using

        Dim Righe As String() = File.ReadAllLines(Path.Combine(Cartella, "CU2026_01234567890_1.txt"))
        ' Every record of the file has the fixed length of 1900 characters.
        Assert.All(Righe, Sub(Riga) Assert.Equal(1900, Riga.Length))
        ' The first character of each line gives the record type: A, B, one D per recipient, then
        ' Z.
        Assert.Equal("ABDDZ", String.Concat(Righe.Select(Function(Riga) Riga(0))))
        Assert.StartsWith("B01234567890     ALFA SRL", Righe(1))
        Assert.StartsWith("D01234567890     RSSMRA80A01H501U0000000100000001", Righe(2))
        ' From position 90: the recipient's own data (COGNOME is DA001002), then its G1 module.
        Assert.Equal("DA001002ROSSI           DA001003MARIO           ", Righe(2).Substring(89, 48))
        ' Amounts are right-aligned in 16 characters with a decimal comma: 8 spaces before
        ' "30000,50".
        Assert.Contains("DB001001        30000,50", Righe(2))
        Assert.Contains("AU001004         1500,00", Righe(3))
        Assert.StartsWith("Z000000001000000002", Righe(4))
        ' Creating the file is expected to mark the frontispiece as sent.
        Assert.True(CBool(Base.Execute("SELECT INVIATO FROM AB_FRONTESPIZIO WHERE ID = ?", 1).Fields("INVIATO").Value))
    End Sub

    <Fact>
    Public Sub CreaFileAnnullatoNonApreIlFileAllaChiusuraSeguente()
        ApriProgramma()
        Dim Modello As CU2026.frmModello = ApriModello("0", 0)
        Using New RispostaMessaggi(System.Windows.Forms.DialogResult.Cancel)
            Modello.BarButtonItemInviaFiile.PerformClick()
        End Using
        Assert.False(Modello.IsDisposed)
        ' With no argument every message box is answered No.
        Using New RispostaMessaggi
            Modello.BarButtonItemCambiaModello.PerformClick()
        End Using
        Assert.True(Modello.IsDisposed)
        Assert.Empty(System.Windows.Forms.Application.OpenForms.OfType(Of CU2026.frmInvioTelematico)())
        ' Disposes the frmGestioneModello default instance, which stays open once the model is
        ' changed.
        CU2026.My.MyProject.Forms.frmGestioneModello.Dispose()
    End Sub

    <Fact>
    Public Sub InformazioniMostranoVersioneELicenza()
        ApriProgramma()
        Dim Modello As CU2026.frmModello = ApriModello("0", 0)
        Modello.BarButtonItemInfo.PerformClick()
        ' Single requires exactly one About form. The click returns without a modal window being
        ' answered, so the form is shown modeless, owned by frmModello.
        Dim Info As CU2026.frmAbout = System.Windows.Forms.Application.OpenForms.OfType(Of CU2026.frmAbout)().Single()
        Assert.Same(Modello, Info.Owner)
        Dim Versione As System.Version = GetType(CU2026.frmAbout).Assembly.GetName().Version
        ' Only Major.Minor of the assembly version is shown. With no licence present, the demo
        ' text is expected.
        Assert.Equal("Versione: " & Versione.Major & "." & Versione.Minor, Info.Version.Text)
        Assert.Equal("Licenza non presente - Versione dimostrativa", Info.lblLicenza.Text)
        Info.Dispose()
        Modello.Dispose()
    End Sub

End Class
