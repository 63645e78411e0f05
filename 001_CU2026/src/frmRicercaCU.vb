''' <summary>
''' "Richiama certificazione da modificare/annullare": lists the company's recipients in its other
''' declarations and copies the chosen one, with its G, H and L modules, into the declaration open
''' in frmModello, as a replacement whose protocol numbers are then typed in frmCU.
''' </summary>
Public Class frmRicercaCU

    ' The D column held by each slot of Dato (as frmModello.AggiungiRiga reads them); "" for a
    ' slot that holds no column.
    Private ReadOnly CampiDato() As String = {"", "CF", "COGNOME", "NOME", "SESSO", "DATANASCITA", "COMUNENASCITA", "PRNASCITA",
        "CATECORIEPARTICOLARI", "EVENTIECCEZ", "CASIDIESCLUSIONE", "COMUNE2025", "PR2025", "CODICECOMUNE2025", "COMUNE2026",
        "PR2026", "CODICECOMUNE2026", "RCF", "ECF", "ELOCALITA", "EINDIRIZZO", "ECODICESTATO", "QUADROG", "QUADROH",
        "DatoAnomalo", "ORDINEINTERNO", "NMODULIG", "NMODULIH", "TIPOINVIO", "PROTOCOLLO_SOST_ANN", "PROTOCOLLO", "",
        "ENORESSHUMAKER", "", "", "QUADROL", "NMODULIL", "STATOESTERO", "FLAGCONFERMA", "ELUOGOATTINENZA", "EFRONTALIERE"}

    Private ReadOnly Quadri() As String = {"G1", "G2", "G3", "G4", "H", "L"}

    Private dsRicerca As New DataSet

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub frmRicercaCU_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        On Error GoTo Errore

        Dim daRicerca As New OleDb.OleDbDataAdapter
        daRicerca.Fill(dsRicerca, Base.Execute("SELECT D.ID, D.PROGRESSIVO, D.CF, D.COGNOME, D.NOME, AB_FRONTESPIZIO.DATACREAZIONEMOD FROM D INNER JOIN AB_FRONTESPIZIO ON D.ID = AB_FRONTESPIZIO.ID WHERE AB_FRONTESPIZIO.CodiceAZ = ? AND AB_FRONTESPIZIO.ID <> ? ORDER BY D.COGNOME, D.NOME, D.ID",
                                                CodAnaAzienda, CLng(frmModello.lblID.Text)), "D")
        GridControlRicerca.DataSource = dsRicerca
        GridControlRicerca.DataMember = "D"
        Exit Sub
Errore:
        If GestioneERRORE(Err.Number, Err.Description, Text & " - Load", False) <> "N" Then Resume Next
    End Sub

    Private Sub cmdRichiama_Click(sender As Object, e As EventArgs) Handles cmdRichiama.Click
        Richiama()
    End Sub

    Private Sub GridControlRicerca_DoubleClick(sender As Object, e As EventArgs) Handles GridControlRicerca.DoubleClick
        Richiama()
    End Sub

    ''' <summary>
    ''' The chosen recipient goes into Dato as a replacement (TIPOINVIO "1", protocols still to be
    ''' typed) and its modules into the section variables: module 1 of each section reaches the
    ''' declaration with the D row through AggiungiRiga, the further modules through CreaRecordX.
    ''' </summary>
    Private Sub Richiama()
        On Error GoTo Errore

        Dim Scelte As Integer() = GridViewRicerca.GetSelectedRows()
        If Scelte.Length = 0 Then Exit Sub
        Dim Scelta As DataRowView = GridViewRicerca.GetRow(Scelte(0))

        Dim dsOrigine As New DataSet
        Dim daOrigine As New OleDb.OleDbDataAdapter
        daOrigine.Fill(dsOrigine, Base.Execute("SELECT * FROM D WHERE ID = ? AND PROGRESSIVO = ?", Scelta("ID"), Scelta("PROGRESSIVO")), "D")
        For Each Quadro As String In Quadri
            daOrigine.Fill(dsOrigine, Base.Execute("SELECT * FROM " & Quadro & " WHERE ID = ? AND PROGRESSIVO = ?", Scelta("ID"), Scelta("PROGRESSIVO")), Quadro)
        Next

        frmModello.SvuotaDati(True, True, True, True)
        Dim RigaD As DataRow = dsOrigine.Tables("D").Rows(0)
        For i As Integer = 1 To 40
            If CampiDato(i) <> "" AndAlso Not IsDBNull(RigaD(CampiDato(i))) Then Dato(i) = RigaD(CampiDato(i))
        Next
        Dato(28) = "1"
        Dato(29) = "0"
        Dato(30) = "000000"

        Dim Progressivo As Long = frmModello.ProgressivoLibero()
        For Each Quadro As String In Quadri
            For Each Riga As DataRow In dsOrigine.Tables(Quadro).Select("MODULO = 1")
                CaricaVariabiliQuadri(Riga)
            Next
        Next
        frmModello.AggiungiRiga(False, 1, 1, 1, False, 0)

        For Each Quadro As String In Quadri
            For Each Riga As DataRow In dsOrigine.Tables(Quadro).Select("MODULO > 1", "MODULO")
                CaricaVariabiliQuadri(Riga)
                Select Case Quadro
                    Case "G1" : frmModello.CreaRecordG1(Progressivo, Riga("MODULO"))
                    Case "G2" : frmModello.CreaRecordG2(Progressivo, Riga("MODULO"))
                    Case "G3" : frmModello.CreaRecordG3(Progressivo, Riga("MODULO"))
                    Case "G4" : frmModello.CreaRecordG4(Progressivo, Riga("MODULO"))
                    Case "H" : frmModello.CreaRecordH(Progressivo, Riga("MODULO"))
                    Case "L" : frmModello.CreaRecordL(Progressivo, Riga("MODULO"))
                End Select
            Next
        Next

        Me.Close()
        Exit Sub
Errore:
        If GestioneERRORE(Err.Number, Err.Description, Text & " - Richiama", False) <> "N" Then Resume Next
    End Sub

End Class
