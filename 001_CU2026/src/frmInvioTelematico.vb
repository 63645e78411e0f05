''' <summary>
''' "Crea file": lists the company's saved declarations, writes the telematic file of the chosen one
''' in the folder the user picks and marks the declaration sent (AB_FRONTESPIZIO.INVIATO).
''' The file holds records of 1900 characters, one a line: "A" (the supply CUR26 and the company's
''' codice fiscale), "B" (the company and the declaration), "D" (one for each recipient and module: its
''' codes, then from position 90 its fields as pairs of an 8-character field code and a
''' 16-character value; pairs that do not fit go on in a further D record) and "Z" (the counts of
''' B and D records). The field codes are the column names of the section tables and, for the
''' recipient's own data, DA001 followed by the column's place in table D (CF is DA001001).
''' </summary>
Public Class frmInvioTelematico

    Private Const LunghezzaRecord As Integer = 1900
    Private Const InizioCoppie As Integer = 89
    Private Const CoppiePerRecord As Integer = 75

    ' Columns held by the D record's fixed part, or kept by the program for itself.
    Private Const NonInviati As String = " ID CODICEAZ PROGRESSIVO CF MODULO TIPOINVIO PROTOCOLLO_SOST_ANN PROTOCOLLO QUADROG QUADROH QUADROL DATOANOMALO ORDINEINTERNO NMODULIG NMODULIH NMODULIL CHEK "

    Private ReadOnly Quadri() As String = {"G1", "G2", "G3", "G4", "H", "L"}

    Private dsModelli As DataSet

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub frmInvioTelematico_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        CaricaModelli()
    End Sub

    Private Sub frmInvioTelematico_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        frmGestioneModello.Show()
    End Sub

    Private Sub CaricaModelli()
        On Error GoTo Errore
        Dim daModelli As New OleDb.OleDbDataAdapter
        dsModelli = New DataSet
        daModelli.Fill(dsModelli, Base.Execute("SELECT ID, DATACREAZIONEMOD, TIPOINVIO, NG, NH, NL, INVIATO FROM AB_FRONTESPIZIO WHERE CodiceAZ = ? ORDER BY ID", CodAnaAzienda), "AB_FRONTESPIZIO")
        GridControlModelli.DataSource = dsModelli
        GridControlModelli.DataMember = "AB_FRONTESPIZIO"
        Exit Sub
Errore:
        If GestioneERRORE(Err.Number, Err.Description, Text & " - CaricaModelli", False) <> "N" Then Resume Next
    End Sub

    Private Sub cmdChiudi_Click(sender As Object, e As EventArgs) Handles cmdChiudi.Click
        Me.Close()
    End Sub

    Private Sub cmdCreaFile_Click(sender As Object, e As EventArgs) Handles cmdCreaFile.Click
        On Error GoTo Errore

        Dim Scelte As Integer() = GridViewModelli.GetSelectedRows()
        If Scelte.Length = 0 Then Exit Sub
        Dim ID As Long = GridViewModelli.GetRowCellValue(Scelte(0), "ID")

        If FolderBrowserDialogCartella.ShowDialog() <> DialogResult.OK Then Exit Sub

        ' After an error in CreaFile the name stays empty, and the declaration is not marked sent.
        Dim NomeFile As String = ""
        NomeFile = CreaFile(ID, FolderBrowserDialogCartella.SelectedPath)
        If NomeFile = "" Then Exit Sub

        Base.Execute("UPDATE AB_FRONTESPIZIO SET INVIATO = ? WHERE ID = ?", True, ID)
        CaricaModelli()

        MsgBox("Creazione file ultimata:" & vbCrLf & NomeFile, MsgBoxStyle.Information, Text)
        Exit Sub
Errore:
        If GestioneERRORE(Err.Number, Err.Description, Text & " - CreaFile", False) <> "N" Then Resume Next
    End Sub

    ''' <summary>Writes the file of declaration ID in Cartella and returns its full name.</summary>
    Private Function CreaFile(ByVal ID As Long, ByVal Cartella As String) As String
        Dim ds As New DataSet
        Dim da As New OleDb.OleDbDataAdapter
        da.Fill(ds, Base.Execute("SELECT * FROM AB_AZIENDE WHERE CodiceAZ = ?", CodAnaAzienda), "AB_AZIENDE")
        da.Fill(ds, Base.Execute("SELECT * FROM AB_FRONTESPIZIO WHERE ID = ?", ID), "AB_FRONTESPIZIO")
        da.Fill(ds, Base.Execute("SELECT * FROM D WHERE ID = ? ORDER BY PROGRESSIVO", ID), "D")
        For Each Quadro As String In Quadri
            da.Fill(ds, Base.Execute("SELECT * FROM " & Quadro & " WHERE ID = ?", ID), Quadro)
        Next

        Dim Azienda As DataRow = ds.Tables("AB_AZIENDE").Rows(0)
        Dim Modello As DataRow = ds.Tables("AB_FRONTESPIZIO").Rows(0)
        Dim CF As String = Testo(Azienda("CF"), 16)
        Dim Denominazione As String = Azienda("RS") & ""
        If CBool(Azienda("Persona")) Then Denominazione = Azienda("COGNOME") & " " & Azienda("NOME")

        Dim Record As New List(Of String)
        Record.Add("A" & "CUR26" & CF)
        Record.Add("B" & CF & Testo(Denominazione, 60) & Testo(Azienda("COMUNE"), 40) & Testo(Azienda("PR"), 2) &
                   Testo(Azienda("CAP"), 5) & Testo(Azienda("INDIRIZZO"), 35) & Testo(Azienda("TEL_FAX"), 12) &
                   Testo(Azienda("EMAIL"), 100) & Testo(Azienda("RCF"), 16) & Testo(Azienda("RCODICECARICA"), 2) &
                   Testo(Modello("TIPOINVIO"), 1) & Testo(Modello("EVENTIECCEZIONALI"), 1) & Testo(Modello("DATAFIRMA"), 10) &
                   Testo(Modello("DATAIMPEGNO"), 10))

        Dim NumeroD As Integer = 0
        For Each Percipiente As DataRow In ds.Tables("D").Rows
            Dim Progressivo As Long = Percipiente("PROGRESSIVO")
            Dim UltimoModulo As Long = 1
            For Each Quadro As String In Quadri
                For Each Riga As DataRow In ds.Tables(Quadro).Select("PROGRESSIVO = " & Progressivo)
                    UltimoModulo = Math.Max(UltimoModulo, CLng(Riga("MODULO")))
                Next
            Next

            ' Module 1 carries the recipient's own data too.
            For Modulo As Long = 1 To UltimoModulo
                Dim Coppie As New List(Of String)
                If Modulo = 1 Then AggiungiCoppie(Coppie, Percipiente)
                For Each Quadro As String In Quadri
                    For Each Riga As DataRow In ds.Tables(Quadro).Select("PROGRESSIVO = " & Progressivo & " AND MODULO = " & Modulo)
                        AggiungiCoppie(Coppie, Riga)
                    Next
                Next
                Dim Testata As String = "D" & CF & Testo(Percipiente("CF"), 16) & Format(Progressivo, "00000000") & Format(Modulo, "00000000") &
                    Testo(Percipiente("TIPOINVIO"), 1) & Testo(Percipiente("PROTOCOLLO_SOST_ANN"), 17) & Testo(Percipiente("PROTOCOLLO"), 6)
                For Inizio As Integer = 0 To Math.Max(Coppie.Count - 1, 0) Step CoppiePerRecord
                    Record.Add(Testata.PadRight(InizioCoppie) & String.Concat(Coppie.GetRange(Inizio, Math.Min(CoppiePerRecord, Coppie.Count - Inizio))))
                    NumeroD += 1
                Next
            Next
        Next

        Record.Add("Z" & Format(1, "000000000") & Format(NumeroD, "000000000"))

        Dim Contenuto As New System.Text.StringBuilder
        For Each R As String In Record
            Contenuto.Append(R.PadRight(LunghezzaRecord).Substring(0, LunghezzaRecord)).Append(vbCrLf)
        Next
        CreaFile = System.IO.Path.Combine(Cartella, "CU2026_" & Trim(CF) & "_" & ID & ".txt")
        System.IO.File.WriteAllText(CreaFile, Contenuto.ToString(), System.Text.Encoding.ASCII)
    End Function

    ''' <summary>
    ''' The pairs of a row: a number right-aligned (amounts with two decimals), a text left-aligned
    ''' in capitals (beyond 16 characters it goes on in pairs of the same code starting with "+"),
    ''' a ticked box as 1; blanks, zeros and unticked boxes are left out, and so are columns whose
    ''' name is no 8-character field code (G3's ANNOTAZIONI, the descriptions of the DN codes).
    ''' </summary>
    Private Sub AggiungiCoppie(ByVal Coppie As List(Of String), ByVal Riga As DataRow)
        For Each Colonna As DataColumn In Riga.Table.Columns
            If InStr(NonInviati, " " & UCase(Colonna.ColumnName) & " ") > 0 OrElse IsDBNull(Riga(Colonna)) Then Continue For
            Dim Codice As String = Colonna.ColumnName
            If Riga.Table.TableName = "D" Then Codice = "DA001" & Format(Colonna.Ordinal - 2, "000")
            If Len(Codice) <> 8 Then Continue For

            Dim Valore As Object = Riga(Colonna)
            If TypeOf Valore Is String Then
                Dim Resto As String = UCase(Trim(Valore))
                If Resto <> "" Then Coppie.Add(Codice & Testo(Resto, 16))
                Resto = Mid(Resto, 17)
                Do While Resto <> ""
                    Coppie.Add(Codice & Testo("+" & Resto, 16))
                    Resto = Mid(Resto, 16)
                Loop
            ElseIf TypeOf Valore Is Boolean Then
                If Valore Then Coppie.Add(Codice & "1".PadLeft(16))
            ElseIf Valore <> 0 Then
                If TypeOf Valore Is Decimal Then Valore = CDec(Valore).ToString("0.00", Globalization.CultureInfo.GetCultureInfo("it-IT"))
                Coppie.Add(Codice & CStr(Valore).PadLeft(16))
            End If
        Next
    End Sub

    ''' <summary>A value as text of the given length: left-aligned, in capitals.</summary>
    Private Function Testo(ByVal Valore As Object, ByVal Lunghezza As Integer) As String
        Testo = UCase(Trim(Valore & "")).PadRight(Lunghezza).Substring(0, Lunghezza)
    End Function

End Class
