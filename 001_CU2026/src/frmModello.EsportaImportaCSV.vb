Partial Public Class frmModello
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' The column of table D held in each slot of Dato (as AggiungiRiga writes them); "" for a slot
    ''' with no column. The CSV files hold these columns after PROGRESSIVO, in this order.
    ''' </summary>
    Friend Shared ReadOnly CampiD() As String = {"", "CF", "COGNOME", "NOME", "SESSO", "DATANASCITA", "COMUNENASCITA", "PRNASCITA",
        "CATECORIEPARTICOLARI", "EVENTIECCEZ", "CASIDIESCLUSIONE", "COMUNE2025", "PR2025", "CODICECOMUNE2025", "COMUNE2026", "PR2026",
        "CODICECOMUNE2026", "RCF", "ECF", "ELOCALITA", "EINDIRIZZO", "ECODICESTATO", "QUADROG", "QUADROH", "DatoAnomalo", "ORDINEINTERNO",
        "NMODULIG", "NMODULIH", "TIPOINVIO", "PROTOCOLLO_SOST_ANN", "PROTOCOLLO", "", "ENORESSHUMAKER", "", "", "QUADROL", "NMODULIL",
        "STATOESTERO", "FLAGCONFERMA", "ELUOGOATTINENZA", "EFRONTALIERE"}

#Region "Esportazioni in file CSV"

    Private Sub BarButtonItemExportCSV_G_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItemExportCSV_G.ItemClick
        EsportaCSV("G")
    End Sub

    Private Sub BarButtonItemExportCSV_H_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItemExportCSV_H.ItemClick
        EsportaCSV("H")
    End Sub

    Private Sub BarButtonItemExportCSV_L_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItemExportCSV_L.ItemClick
        EsportaCSV("L")
    End Sub

    ''' <summary>
    ''' Writes CU2026_company_section.csv in the folder chosen, for the selected recipients that
    ''' have the section (G, H or L): a header of column names, then one line per module, with
    ''' PROGRESSIVO and the D columns (CampiD), MODULO and the columns of the section's tables (for
    ''' G, the G1 to G4 rows of the same PROGRESSIVO and MODULO), each column once and without the
    ''' keys. Values are separated by ';', numbers written as the culture writes them, yes/no as 1/0,
    ''' a text holding ';', quotes or line breaks between quotes. frmImportaCSV reads it.
    ''' </summary>
    Private Sub EsportaCSV(ByVal Quadro As String)
        On Error GoTo Errore

        Dim Selezionati As Integer() = GridViewPercipienti.GetSelectedRows()
        If Selezionati.Length = 0 Then
            MsgBox("Selezionare i percipienti da esportare.", MsgBoxStyle.Exclamation, "Esportazione file CSV")
            Exit Sub
        End If
        If FolderBrowserDialogFileCSV.ShowDialog() <> DialogResult.OK Then Exit Sub

        Dim Tabelle As New List(Of DataTable)
        Select Case Quadro
            Case "G"
                Tabelle.AddRange({dsG1.Tables("G1"), dsG2.Tables("G2"), dsG3.Tables("G3"), dsG4.Tables("G4")})
            Case "H"
                Tabelle.Add(dsH.Tables("H"))
            Case "L"
                Tabelle.Add(dsL.Tables("L"))
        End Select

        Dim Intestazione As New List(Of String) From {"PROGRESSIVO"}
        For Each Campo As String In CampiD
            If Campo <> "" Then Intestazione.Add(Campo)
        Next
        Intestazione.Add("MODULO")
        Dim Colonne As New List(Of DataColumn)
        For Each Tabella As DataTable In Tabelle
            For Each Colonna As DataColumn In Tabella.Columns
                If Not Intestazione.Contains(Colonna.ColumnName) AndAlso Colonna.ColumnName <> "ID" AndAlso Colonna.ColumnName <> "CodiceAz" Then
                    Intestazione.Add(Colonna.ColumnName)
                    Colonne.Add(Colonna)
                End If
            Next
        Next

        Dim Esportati As Integer = 0
        Dim NomeFile As String = IO.Path.Combine(FolderBrowserDialogFileCSV.SelectedPath, "CU2026_" & CodAnaAzienda & "_" & Quadro & ".csv")
        Using FileCSV As New IO.StreamWriter(NomeFile, False, System.Text.Encoding.UTF8)
            FileCSV.WriteLine(String.Join(";", Intestazione))
            For Each Handle As Integer In Selezionati
                If GridViewPercipienti.IsGroupRow(Handle) Then Continue For
                Dim RigaD As DataRowView = GridViewPercipienti.GetRow(Handle)
                If Not Equals(RigaD("QUADRO" & Quadro), True) Then Continue For
                Esportati += 1

                For Each Modulo As DataRow In Tabelle(0).Select("PROGRESSIVO=" & RigaD("PROGRESSIVO"), "MODULO")
                    Dim RigheModulo As New List(Of DataRow)
                    For Each Tabella As DataTable In Tabelle
                        RigheModulo.Add(Tabella.Select("PROGRESSIVO=" & RigaD("PROGRESSIVO") & " AND MODULO=" & Modulo("MODULO")).FirstOrDefault())
                    Next
                    Dim Valori As New List(Of String) From {ValoreCSV(RigaD("PROGRESSIVO"))}
                    For Each Campo As String In CampiD
                        If Campo <> "" Then Valori.Add(ValoreCSV(RigaD(Campo)))
                    Next
                    Valori.Add(ValoreCSV(Modulo("MODULO")))
                    For Each Colonna As DataColumn In Colonne
                        Dim Riga As DataRow = RigheModulo(Tabelle.IndexOf(Colonna.Table))
                        Valori.Add(If(Riga Is Nothing, "", ValoreCSV(Riga(Colonna))))
                    Next
                    FileCSV.WriteLine(String.Join(";", Valori))
                Next
            Next
        End Using

        MsgBox("Percipienti esportati: " & Esportati & vbCrLf & NomeFile, MsgBoxStyle.Information, "Esportazione file CSV")
        Exit Sub

Errore:
        If GestioneERRORE(Err.Number, Err.Description, Me.Text & " - EsportaCSV", False) <> "N" Then Resume Next
        End
    End Sub

    Private Shared Function ValoreCSV(ByVal Valore As Object) As String
        If Valore Is Nothing OrElse IsDBNull(Valore) Then Return ""
        If TypeOf Valore Is Boolean Then Return If(Valore, "1", "0")
        Dim Testo As String = CStr(Valore)
        If Testo.IndexOfAny({";"c, """"c, ChrW(13), ChrW(10)}) >= 0 Then Testo = """" & Testo.Replace("""", """""") & """"
        Return Testo
    End Function

#End Region

#Region "Importazioni"

    ''' <summary>
    ''' Adds module Modulo of section Quadro (G, H or L) from the section variables to the recipient
    ''' Progressivo already in table D, and marks the section on the recipient with Modulo modules.
    ''' </summary>
    Friend Sub AggiungiModulo(ByVal Quadro As String, ByVal Progressivo As Long, ByVal Modulo As Long)
        For Each Riga As DataRow In dsD.Tables("D").Select("PROGRESSIVO=" & Progressivo)
            Riga("QUADRO" & Quadro) = True
            Riga("NMODULI" & Quadro) = Modulo
        Next
        Select Case Quadro
            Case "G"
                CreaRecordG1(Progressivo, Modulo)
                CreaRecordG2(Progressivo, Modulo)
                CreaRecordG3(Progressivo, Modulo)
                CreaRecordG4(Progressivo, Modulo)
            Case "H"
                CreaRecordH(Progressivo, Modulo)
            Case "L"
                CreaRecordL(Progressivo, Modulo)
        End Select
    End Sub

    ''' <summary>
    ''' Stores H module ModuloH of a payee imported from Abaco: with Modifica False the payee is new
    ''' and gets its D row and first module through AggiungiRiga (under the free progressive, the
    ''' one the caller took); otherwise the module is added to the payee Progressivo.
    ''' </summary>
    Private Sub SalvaH_Da_Abaco(ByVal Progressivo As Long, ByVal ModuloH As Long, ByVal Modifica As Boolean)
        If Modifica Then
            AggiungiModulo("H", Progressivo, ModuloH)
        Else
            AggiungiRiga(False, ModuloH, 0, 0, True, 0)
        End If
    End Sub

    ''' <summary>
    ''' Adds the company's recipients of last year's CU 2025 archive (the file of that program's
    ''' Connessione setting, with this archive's tables), their personal data only: no sections,
    ''' sending type and protocols as an ordinary certificate. A recipient whose codice fiscale is
    ''' already in the list is not added again.
    ''' </summary>
    Private Sub ImportD_DaCU2025()
        On Error GoTo Errore

        Dim Archivio As String = GetSetting("CU2025", "Costanti", "Connessione", "")
        If Trim(Archivio) = "" OrElse IO.File.Exists(Archivio) = False Then
            MsgBox("Non è stato trovato l'archivio di CU 2025.", MsgBoxStyle.Exclamation, "Importazione da CU 2025")
            Exit Sub
        End If

        tabModello.SelectedPage = UiTabPageD
        SplashScreenManagerAttesa.ShowWaitForm()
        SplashScreenManagerAttesa.SetWaitFormCaption("Importazione da CU 2025")
        SplashScreenManagerAttesa.SetWaitFormDescription("Attendere prego...")
        Me.Enabled = False

        ' Both programs open their archive the same way: only the file differs.
        Dim Base2025 As New ADODB.Connection
        Base2025.ConnectionString = Replace(StringaConnessioneDB, CartellaDtb, Archivio)
        Base2025.Open()

        Dim rs As ADODB.Recordset = Base2025.Execute("SELECT * FROM D WHERE CodiceAz=? ORDER BY ID, PROGRESSIVO", CodAnaAzienda)
        Do While Not rs.EOF
            If dsD.Tables("D").Select("CF='" & Replace(rs.Fields("CF").Value & "", "'", "''") & "'").Length = 0 Then
                SvuotaDati(True, False, False, False)
                For Each i As Integer In {1, 2, 3, 4, 5, 6, 7, 8, 9, 10, 11, 12, 13, 14, 15, 16, 17, 18, 19, 20, 21, 32, 37, 39, 40}
                    If Not IsDBNull(rs.Fields(CampiD(i)).Value) Then Dato(i) = rs.Fields(CampiD(i)).Value
                Next
                Dato(28) = "0"
                Dato(29) = "0"
                Dato(30) = "000000"
                AggiungiRiga(False, 0, 0, 0, True, 0)
            End If
            rs.MoveNext()
        Loop
        rs.Close()
        Base2025.Close()

        AccendiLBLAnomalie()

        Me.Enabled = True
        If SplashScreenManagerAttesa.IsSplashFormVisible Then SplashScreenManagerAttesa.CloseWaitForm()
        Exit Sub

Errore:
        Me.Enabled = True
        If SplashScreenManagerAttesa.IsSplashFormVisible Then SplashScreenManagerAttesa.CloseWaitForm()
        If GestioneERRORE(Err.Number, Err.Description, Me.Text & " - ImportD_DaCU2025", False) <> "N" Then Resume Next
        End
    End Sub

#End Region

End Class
