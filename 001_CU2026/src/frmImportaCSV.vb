''' <summary>
''' Imports into the declaration open in frmModello the recipients of a CSV file written by its
''' CSV export (frmModello.EsportaCSV): a header of column names, then one line per module, values
''' separated by ';'. The decimal separator of the file's numbers is chosen here; chkTipo, enabled
''' by frmModello only for substitutive and cancelling declarations, takes the sending type and the
''' protocols from the file.
''' </summary>
Public Class frmImportaCSV

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub cmdSfoglia_Click(sender As Object, e As EventArgs) Handles cmdSfoglia.Click
        If OpenFileDialogCSV.ShowDialog() = DialogResult.OK Then txtFile.Text = OpenFileDialogCSV.FileName
    End Sub

    Private Sub OK_Button_Click(sender As Object, e As EventArgs) Handles OK_Button.Click
        If IO.File.Exists(txtFile.Text) = False Then
            MsgBox("Scegliere il file CSV da importare.", MsgBoxStyle.Exclamation, "Controllo")
            Exit Sub
        End If
        Dim Importati As Integer = ImportaCSV(txtFile.Text)
        If Importati < 0 Then Exit Sub
        MsgBox("Percipienti importati: " & Importati, MsgBoxStyle.Information, Me.Text)
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(sender As Object, e As EventArgs) Handles Cancel_Button.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Adds the file's recipients to frmModello and returns how many. The lines of one recipient
    ''' (the same PROGRESSIVO, one after the other) are its modules of the file's section: H or L
    ''' when the file has their columns, G otherwise. A new recipient comes with its first module
    ''' through AggiungiRiga, the others follow with AggiungiModulo; a recipient already in the list
    ''' (the same codice fiscale) gets them after its own modules of that section. -1 when the file
    ''' is refused.
    ''' </summary>
    Private Function ImportaCSV(ByVal NomeFile As String) As Integer
        On Error GoTo Errore

        Dim Formato As New Globalization.NumberFormatInfo
        If optPunto.Checked Then
            Formato.NumberDecimalSeparator = "."
            Formato.NumberGroupSeparator = ","
        Else
            Formato.NumberDecimalSeparator = ","
            Formato.NumberGroupSeparator = "."
        End If

        Dim Righe As New List(Of String())
        Using Lettore As New FileIO.TextFieldParser(NomeFile, System.Text.Encoding.UTF8)
            Lettore.SetDelimiters(";")
            Lettore.HasFieldsEnclosedInQuotes = True
            Lettore.TrimWhiteSpace = False
            Do While Not Lettore.EndOfData
                Righe.Add(Lettore.ReadFields())
            Loop
        End Using

        ' A file with no data line, or whose header lacks the columns that place each line, is refused.
        If Righe.Count < 2 OrElse Array.IndexOf(Righe(0), "PROGRESSIVO") < 0 OrElse Array.IndexOf(Righe(0), "CF") < 0 OrElse Array.IndexOf(Righe(0), "MODULO") < 0 Then
            MsgBox("Il file non è un CSV dell'esportazione: servono l'intestazione con PROGRESSIVO, CF e MODULO e almeno una riga di dati.", MsgBoxStyle.Exclamation, "Controllo")
            Return -1
        End If

        Dim Campi As New List(Of String)(Righe(0))
        Dim Quadro As String = "G"
        If Campi.Contains("AU001001") Then Quadro = "H"
        If Campi.Contains("LB001001") Then Quadro = "L"
        Dim Progr As Integer = Campi.IndexOf("PROGRESSIVO")

        Dim Importati As Integer = 0
        Dim Inizio As Integer = 1
        Do While Inizio < Righe.Count
            Dim Fine As Integer = Inizio
            Do While Fine + 1 < Righe.Count AndAlso Righe(Fine + 1)(Progr) = Righe(Inizio)(Progr)
                Fine += 1
            Loop

            frmModello.SvuotaDati(True, False, False, False)
            For i As Integer = 1 To 40
                If Campi.Contains(frmModello.CampiD(i)) Then Dato(i) = Converti(Righe(Inizio)(Campi.IndexOf(frmModello.CampiD(i))), Dato(i).GetType(), Formato)
            Next
            If Not (chkTipo.Enabled AndAlso chkTipo.Checked) Then
                Dato(28) = "0"
                Dato(29) = "0"
                Dato(30) = "000000"
            End If
            ' Only the file's section, with its first module.
            Dato(22) = (Quadro = "G")
            Dato(23) = (Quadro = "H")
            Dato(35) = (Quadro = "L")
            Dato(26) = If(Quadro = "G", 1, 0)
            Dato(27) = If(Quadro = "H", 1, 0)
            Dato(36) = If(Quadro = "L", 1, 0)

            Dim Progressivo As Long = 0
            Dim Modulo As Long = 0
            For Each Esistente As DataRow In frmModello.dsD.Tables("D").Select("CF='" & Replace(Dato(1) & "", "'", "''") & "'")
                Progressivo = Esistente("PROGRESSIVO")
                If Esistente("QUADRO" & Quadro) Then Modulo = Esistente("NMODULI" & Quadro)
                Exit For
            Next

            For r As Integer = Inizio To Fine
                frmModello.SvuotaDati(False, Quadro = "G", Quadro = "H", Quadro = "L")
                For c As Integer = Campi.IndexOf("MODULO") + 1 To Campi.Count - 1
                    Dim Campo As Reflection.FieldInfo = GetType(basVariabiliQuadri).GetField(Campi(c), Reflection.BindingFlags.Public Or Reflection.BindingFlags.Static Or Reflection.BindingFlags.IgnoreCase)
                    If Campo IsNot Nothing Then Campo.SetValue(Nothing, Converti(Righe(r)(c), Campo.FieldType, Formato))
                Next
                Modulo += 1
                If Progressivo = 0 Then
                    Progressivo = frmModello.ProgressivoLibero()
                    frmModello.AggiungiRiga(False, If(Quadro = "H", 1, 0), If(Quadro = "G", 1, 0), If(Quadro = "L", 1, 0), True, 0)
                Else
                    frmModello.AggiungiModulo(Quadro, Progressivo, Modulo)
                End If
            Next

            Importati += 1
            Inizio = Fine + 1
        Loop

        frmModello.AccendiLBLAnomalie()
        Return Importati

Errore:
        If GestioneERRORE(Err.Number, Err.Description, Me.Text & " - ImportaCSV", False) <> "N" Then Resume Next
        End
    End Function

    ''' <summary>A value of the file as the type of the slot or variable it goes in ("" is 0 or False).</summary>
    Private Function Converti(ByVal Testo As String, ByVal Tipo As Type, ByVal Formato As Globalization.NumberFormatInfo) As Object
        If Tipo Is GetType(String) Then Return Testo
        If Tipo Is GetType(Boolean) Then Return Testo <> "" AndAlso CBool(Testo)
        If Testo = "" Then Testo = "0"
        Return Convert.ChangeType(Decimal.Parse(Testo, Globalization.NumberStyles.Number, Formato), Tipo)
    End Function

End Class
