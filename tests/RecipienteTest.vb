''' <summary>
''' The recipient screen (frmCU) as frmModello opens it: frmModello's default instance is open on a
''' new model, a New frmCU gets Rigo(...), and its handlers run as the screen calls them.
''' </summary>
Public Class RecipienteTest

    ''' <summary>Raises a control's event, as the user would, through its protected On... method.</summary>
    Private Shared Sub Evento(ByVal Controllo As Object, ByVal Nome As String, ParamArray Argomenti() As Object)
        ' GetMethod with NonPublic or Instance finds protected members such as OnClick. A misspelt
        ' name returns Nothing, and the Invoke then fails.
        Controllo.GetType().GetMethod(Nome, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(Controllo, Argomenti)
    End Sub

    ''' <summary>frmModello's default instance, the one frmCU calls back.</summary>
    Private Shared ReadOnly Property Modello As frmModello
        Get
            ' Each access after ChiudiModello disposes the form returns a fresh instance.
            Return CU2026.My.MyProject.Forms.frmModello
        End Get
    End Property

    ''' <summary>frmModello's default instance on a new model, as frmGestioneModello opens it.</summary>
    Private Shared Sub ApriModello(Optional ByVal Tipo As String = "0")
        ApriProgramma()
        ' Tipo goes both to CreaColonne and, through NuovoRecipiente, to frmCU, so the screen and
        ' the dialog are opened for the same kind of declaration.
        Modello.CreaColonne(Tipo, 0)
        Modello.RichiamaModelloEsistente(0)
        Modello.Show()
        ' Selects the recipients' page before the dialog is opened from it.
        Modello.tabModello.SelectedPage = Modello.UiTabPageD
        Attendi(100)
    End Sub

    ''' <summary>A new recipient on the screen, as NuovoRigo opens it.</summary>
    Private Shared Function NuovoRecipiente(Optional ByVal Tipo As String = "0") As frmCU
        ' Dato is emptied as NuovoRigo does, so Rigo loads a blank recipient.
        Modello.SvuotaDati(True, True, True, True)
        ' Dato(28) is "1" for any Tipo other than "0", and "0" is left as SvuotaDati set it.
        If Tipo <> "0" Then Dato(28) = "1"
        Dim f As New frmCU
        ' The fields are filled after Rigo has loaded the blank recipient.
        f.Rigo(False, False, False, False, 0L, Tipo)
        f.txtCF.Text = "RSSMRA80A01H501U"
        f.txtCOGNOME.Text = "ROSSI"
        f.txtNOME.Text = "MARIO"
        f.cmbSESSO.EditValue = "M"
        f.txtDATANASCITA.Text = "01/01/1980"
        f.txtCOMUNENASCITA.Text = "ROMA"
        f.txtPRNASCITA.Text = "RM"
        Return f
    End Function

    ''' <summary>The row of module Modulo of recipient Progressivo in a section's data set, or Nothing.</summary>
    Private Shared Function Riga(ByVal ds As Data.DataSet, ByVal Tabella As String, ByVal Progressivo As Long, ByVal Modulo As Long) As Data.DataRow
        ' The filter is built from numbers only. FirstOrDefault returns Nothing when no row
        ' matches, so NotNull assertions can test that a module row exists.
        Return ds.Tables(Tabella).Select("PROGRESSIVO=" & Progressivo & " AND MODULO=" & Modulo).FirstOrDefault()
    End Function

    Private Shared Sub ChiudiModello()
        ' The default instance is disposed so that the next test starts on a new screen.
        Modello.Dispose()
    End Sub

    <Fact>
    Public Sub NuovoPercipienteConGHLArrivaAlModelloEAlleTabelle()
        ApriModello()
        Using R = RispostaMessaggi.Proseguendo(Windows.Forms.DialogResult.No)
            Dim f As frmCU = NuovoRecipiente()
            f.chkQuadroG.Checked = True
            f.chkQuadroH.Checked = True
            f.chkQuadroL.Checked = True
            f.txtDB001001.Text = "30000"
            f.txtDB001008.Text = "01/01/2025"
            f.txtDB001009.Text = "31/12/2025"
            f.cmbAU001001.EditValue = "A"
            f.txtAU001004.Text = "1000"
            f.txtAU001008.Text = "1000"
            f.txtLB001001.Text = "500"
            f.chkLB001002.Checked = True
            f.cmbLB001004.EditValue = "2025"
            f.txtLB001005.Text = "365"
            f.txtLB001008.Text = "H501"
            f.txtLB001010.Text = "VIA ROMA 1"
            f.txtLB001019.Text = "500"
            f.txtLB001020.Text = "105"
            f.chkDB001564.Checked = True
            ' Withheld IRPEF (field 21) asks for the domicile of 1/1/2025 (fields 20 to 22).
            f.txtDB001021.Text = "300"
            f.cmdOk.PerformClick()
            ' Field 21 is set with no domicile, so the first OK stops on this question. The answer
            ' is No and the dialog stays open.
            Assert.Equal({"Campo 20 - Comune obbligatorio. Continuare?"}, R.Testi)
            f.txtCOMUNE2025.Text = "ROMA"
            ' Losing focus fills in the province and municipal code of the town, as
            ' CodiceFiscaleEComuneRiempionoIDati shows.
            Evento(f.txtCOMUNE2025, "OnLostFocus", EventArgs.Empty)
            f.cmdOk.PerformClick()
            ' The second OK passes without a new message and disposes the dialog.
            Assert.Single(R.Testi)
            Assert.True(f.IsDisposed)
        End Using
        Dim D As Data.DataRow = Modello.dsD.Tables("D").Rows(0)
        Assert.Equal({"RSSMRA80A01H501U", "ROSSI", "M", "01/01/1980"}, {D("CF"), D("COGNOME"), D("SESSO"), D("DATANASCITA")})
        Assert.Equal({True, True, True, False}, {D("QUADROG"), D("QUADROH"), D("QUADROL"), D("DatoAnomalo")})
        Assert.Equal("ROSSI", Modello.GridViewPercipienti.GetRowCellValue(0, "COGNOME"))
        Assert.Equal(30000D, CDec(Riga(Modello.dsG1, "G1", 1, 1)("DB001001")))
        Assert.True(CBool(Riga(Modello.dsG2, "G2", 1, 1)("DB001564")))
        ' G3 and G4 get module 1 rows although none of their fields were typed.
        Assert.NotNull(Riga(Modello.dsG3, "G3", 1, 1))
        Assert.NotNull(Riga(Modello.dsG4, "G4", 1, 1))
        Assert.Equal(1000D, CDec(Riga(Modello.dsH, "H", 1, 1)("AU001004")))
        Assert.Equal("VIA ROMA 1", Riga(Modello.dsL, "L", 1, 1)("LB001010"))

        Using R = RispostaMessaggi.Proseguendo(Windows.Forms.DialogResult.No)
            Modello.txtDATAFIRMA.Text = "15/03/2026"
            ' Saving with a signature date raises no message, and each table then holds exactly
            ' one row for progressive 1.
            Modello.BarButtonItemSalva.PerformClick()
            Assert.Empty(R.Testi)
        End Using
        For Each Tabella As String In {"D", "G1", "G2", "G3", "G4", "H", "L"}
            Assert.Equal(1L, CLng(Base.Execute("SELECT COUNT(*) FROM " & Tabella & " WHERE PROGRESSIVO=1").Fields(0).Value))
        Next
        Assert.Equal(1000D, CDec(Base.Execute("SELECT AU001004 FROM H").Fields(0).Value))
        ChiudiModello()
    End Sub

    ''' <summary>The MODULO numbers of recipient 1 in a section's table, in order.</summary>
    Private Shared Function Moduli(ByVal Tabella As Data.DataTable) As Long()
        ' Sorting by MODULO makes the expected arrays independent of row order.
        Return Tabella.Select("PROGRESSIVO=1", "MODULO").Select(Function(r) CLng(r("MODULO"))).ToArray()
    End Function

    <Fact>
    Public Sub ModuliGAggiuntiScorsiEdEliminati()
        ApriModello()
        Using R = RispostaMessaggi.Proseguendo(Windows.Forms.DialogResult.No)
            Dim f As frmCU = NuovoRecipiente()
            f.chkQuadroG.Checked = True
            For Each Importo As String In {"100", "200", "300"}
                f.txtDB001001.Text = Importo
                f.txtDB001008.Text = "01/01/2025"
                f.txtDC001012.Text = Importo
                f.cmbDB001390.EditValue = "2"
                ' Each click stores the current module's fields and shows an empty next one.
                Evento(f.cmdNuovoModuloG, "OnClick", EventArgs.Empty)
            Next
            ' Three modules stored, the fourth on show and empty.
            Assert.Equal({4D, 4D}, {f.udNModuliG.Maximum, f.udNModuliG.Value})
            Assert.Equal(0D, CDec(f.txtDB001001.Text))
            ' Moving the counter loads module 2 into the fields; here both the G1 and G3 values
            ' are 200.
            f.udNModuliG.Value = 2
            Assert.Equal({200D, 200D}, {CDec(f.txtDB001001.Text), CDec(f.txtDC001012.Text)})

            ' Deleting module 2 moves module 3 down to 2 in every G table, so 300 appears at
            ' module 2 and the counter's top drops to 3.
            Evento(f.cmdEliminaModuloG, "OnClick", EventArgs.Empty)
            Assert.Equal(3D, f.udNModuliG.Maximum)
            For Each Tabella As Data.DataTable In {Modello.dsG1.Tables("G1"), Modello.dsG2.Tables("G2"), Modello.dsG3.Tables("G3"), Modello.dsG4.Tables("G4")}
                Assert.Equal({1L, 2L}, Moduli(Tabella))
            Next
            Assert.Equal(300D, CDec(Riga(Modello.dsG1, "G1", 1, 2)("DB001001")))
            Assert.Equal(300D, CDec(Riga(Modello.dsG3, "G3", 1, 2)("DC001012")))
            ' Module 1 is untouched by the delete.
            f.udNModuliG.Value = 1
            Assert.Equal(100D, CDec(f.txtDB001001.Text))

            ' L: two modules stored, the first removed, the second becomes module 1.
            f.chkQuadroL.Checked = True
            For Each Indirizzo As String In {"VIA UNO", "VIA DUE"}
                f.txtLB001010.Text = Indirizzo
                Evento(f.cmdNuovoModuloL, "OnClick", EventArgs.Empty)
            Next
            f.udNModuliL.Value = 1
            ' Deleting the L module on show moves VIA DUE to module 1.
            Evento(f.cmdEliminaModuloL, "OnClick", EventArgs.Empty)
            Assert.Equal({1L}, Moduli(Modello.dsL.Tables("L")))
            Assert.Equal("VIA DUE", Riga(Modello.dsL, "L", 1, 1)("LB001010"))
            Assert.Equal(2D, f.udNModuliL.Maximum)
            ' None of these module commands asks anything.
            Assert.Empty(R.Testi)
            ' The dialog was never confirmed, so it is disposed by hand.
            f.Dispose()
        End Using
        ChiudiModello()
    End Sub

    <Fact>
    Public Sub NuovoPercipienteConModuloAggiuntoNonSovrascriveIlSelezionato()
        ApriModello()
        Using R = RispostaMessaggi.Proseguendo(Windows.Forms.DialogResult.No)
            ' ROSSI is confirmed first, so the grid has a row when VERDI's dialog adds a module.
            NuovoRecipiente().cmdOk.PerformClick()
            Dim f As frmCU = NuovoRecipiente()
            f.txtCOGNOME.Text = "VERDI"
            f.chkQuadroG.Checked = True
            f.txtDB001008.Text = "01/01/2025"
            Evento(f.cmdNuovoModuloG, "OnClick", EventArgs.Empty)
            f.cmdOk.PerformClick()
            Assert.Empty(R.Testi)
        End Using
        ' VERDI is appended after ROSSI rather than written over the row that is selected.
        Assert.Equal({"ROSSI", "VERDI"}, Modello.dsD.Tables("D").Rows.Cast(Of Data.DataRow).Select(Function(D) CStr(D("COGNOME"))))
        ChiudiModello()
    End Sub

    <Fact>
    Public Sub EsistenteRiapreConISuoiModuli()
        ApriModello()
        Using R = RispostaMessaggi.Proseguendo(Windows.Forms.DialogResult.No)
            Dim f As frmCU = NuovoRecipiente()
            f.chkQuadroH.Checked = True
            f.cmbAU001001.EditValue = "A"
            f.txtAU001004.Text = "1000"
            f.txtAU001008.Text = "1000"
            ' H module 1 holds 1000. The fields then hold module 2 at 500, which OK stores.
            Evento(f.cmdNuovoModuloH, "OnClick", EventArgs.Empty)
            f.txtAU001004.Text = "500"
            f.txtAU001008.Text = "500"
            f.chkQuadroG.Checked = True
            f.txtDB001001.Text = "30000"
            f.txtDB001008.Text = "01/01/2025"
            f.txtDB001009.Text = "31/12/2025"
            f.chkDB001564.Checked = True
            f.cmdOk.PerformClick()
            Modello.txtDATAFIRMA.Text = "15/03/2026"
            Modello.BarButtonItemSalva.PerformClick()
            ' The new declaration's ID is kept to reload it after the screen is disposed.
            Dim ID As Long = CLng(Modello.lblID.Text)
            ChiudiModello()

            Modello.CreaColonne("0", 0)
            Modello.RichiamaModelloEsistente(ID)
            Modello.Show()
            Attendi(100)
            Dim Visto As String = ""
            ' The callback is set on the existing scope, so it receives the frmCU that the edit
            ' button opens modally, records what it shows and closes it.
            R.AltraFinestra = Sub(Finestra)
                                  Dim c As frmCU = TryCast(Finestra, frmCU)
                                  If c Is Nothing Then Exit Sub
                                  Visto = String.Join("|", c.txtCOGNOME.Text, c.udNModuliH.Maximum, c.udNModuliH.Value, CDec(c.txtAU001004.Text), GetSetting("CU2026", "Run", "CUAperta", ""), c.chkDB001564.Checked)
                                  c.Close()
                              End Sub
            Modello.tabModello.SelectedPage = Modello.UiTabPageD
            Modello.BarButtonItemRigoEdit.PerformClick()
            ' The edit reopens on the last H module (counter 2 of 2, 500). Decimal becomes text in
            ' the current culture, so "500,00" expects a comma as decimal separator. The flag
            ' reads "Si" while the dialog is open.
            Assert.Equal("ROSSI|2|2|500,00|Si|True", Visto)
            Assert.Equal("", GetSetting("CU2026", "Run", "CUAperta", ""))
            Assert.Empty(R.Testi)
        End Using
        ChiudiModello()
    End Sub

    <Fact>
    Public Sub CodiceFiscaleEComuneRiempionoIDati()
        ApriModello()
        Dim f As New frmCU
        f.Rigo(False, False, False, False, 0L, "0")
        f.cmbECODICESTATO.EditValue = "071"
        f.cmbDB001377.EditValue = "094"
        ' Each combo shows the name followed by the code in brackets.
        Assert.Equal({"SVIZZERA(071)", "GERMANIA(094)"}, {f.cmbECODICESTATO.Text, f.cmbDB001377.Text})
        f.txtCF.Text = "RSSMRA80A41H501Y"
        ' Leaving the CF fills in sex, birth date, town and province.
        Evento(f.txtCF, "OnLostFocus", EventArgs.Empty)
        Assert.Equal({"F", "01/01/1980", "ROMA", "RM"}, {f.cmbSESSO.EditValue, f.txtDATANASCITA.Text, f.txtCOMUNENASCITA.Text, f.txtPRNASCITA.Text})
        ' These fields are emptied first, so the next assertion holds only if the second code
        ' fills them again.
        f.txtCOMUNENASCITA.Text = ""
        f.txtPRNASCITA.Text = ""
        f.txtDATANASCITA.Text = ""
        f.txtCF.Text = "MLLHNS70E20Z133M"
        Evento(f.txtCF, "OnLostFocus", EventArgs.Empty)
        ' For this code the town field takes the country name and the province takes "EE".
        Assert.Equal({"M", "20/05/1970", "SVIZZERA", "EE"}, {f.cmbSESSO.EditValue, f.txtDATANASCITA.Text, f.txtCOMUNENASCITA.Text, f.txtPRNASCITA.Text})
        ' The town is typed in lower case and is still resolved to province and code.
        f.txtCOMUNE2025.Text = "Roma"
        Evento(f.txtCOMUNE2025, "OnLostFocus", EventArgs.Empty)
        f.txtLB001406.Text = "TORINO"
        Evento(f.txtLB001406, "OnLostFocus", EventArgs.Empty)
        Assert.Equal({"RM", "H501", "TO", "L219"}, {f.txtPR2025.Text, f.txtCODICECOMUNE2025.Text, f.txtLB001407.Text, f.txtLB001408.Text})
        f.Dispose()
        ChiudiModello()
    End Sub

    <Fact>
    Public Sub AnnotazioniDallaTabellaC()
        ApriModello()
        Using R = RispostaMessaggi.Proseguendo(Windows.Forms.DialogResult.OK)
            Dim f As frmCU = NuovoRecipiente()
            f.txtDN001001.Text = "AD"
            ' A double-click looks up the code and appends a new line plus its description to the
            ' notes.
            Evento(f.txtDN001001, "OnDoubleClick", EventArgs.Empty)
            Assert.Equal(Environment.NewLine & "Redditi erogati da altri soggetti", f.txtANNOTAZIONI.Text)
            f.txtDN001002.Text = "XX"
            ' An unknown code raises this message and leaves the notes as they were.
            Evento(f.txtDN001002, "OnDoubleClick", EventArgs.Empty)
            Assert.Equal({"Codice assente in Tabella C annotazioni"}, R.Testi)
            Assert.Equal(Environment.NewLine & "Redditi erogati da altri soggetti", f.txtANNOTAZIONI.Text)

            Dim Righe As New List(Of String)
            ' The help window is read and then closed by its own button, so the modal call below
            ' returns.
            R.AltraFinestra = Sub(Finestra)
                                  Dim Ricerca As frmRicerca = TryCast(Finestra, frmRicerca)
                                  If Ricerca Is Nothing Then Exit Sub
                                  For Each Riga As Windows.Forms.DataGridViewRow In Ricerca.grdRicerca.Rows
                                      Righe.Add(Riga.Cells(0).Value & " " & Riga.Cells(1).Value)
                                  Next
                                  Ricerca.cmdChiudi.PerformClick()
                              End Sub
            Evento(f.cmdHelpAnnotazioni, "OnClick", EventArgs.Empty)
            Assert.Contains("AD Redditi erogati da altri soggetti", Righe)
            ' The help lists one row for each row of the notes table.
            Assert.Equal(CLng(Base.Execute("SELECT COUNT(*) AS N FROM [_TCANNOTAZIONI]").Fields("N").Value), Righe.Count)
            f.Dispose()
        End Using
        ChiudiModello()
    End Sub

    <Fact>
    Public Sub SezioniMesiECampo8()
        ApriModello("1")
        Dim f As frmCU = NuovoRecipiente("1")
        f.chkQuadroG.Checked = True
        f.chkQuadroH.Checked = True
        ' For this type the L page stays disabled, even though nothing unticked it.
        Assert.Equal({True, True, False}, {f.tabG.PageEnabled, f.tabH.PageEnabled, f.tabL.PageEnabled})
        f.chkDC001008_3.Checked = True
        ' Ticking DC001007 clears and disables DC001008_3; unticking it enables the box again.
        f.chkDC001007.Checked = True
        Assert.Equal({False, False}, {f.chkDC001008_3.Checked, f.chkDC001008_3.Enabled})
        f.chkDC001007.Checked = False
        Assert.True(f.chkDC001008_3.Enabled)
        f.txtAU001004.Text = "1000"
        f.txtAU001005.Text = "200"
        f.txtAU001007.Text = "50"
        ' The key-up handler recomputes field 8 as 1000 - 200 - 50 = 750.
        Evento(f.txtAU001007, "OnKeyUp", New Windows.Forms.KeyEventArgs(Windows.Forms.Keys.D0))
        Assert.Equal(750D, CDec(f.txtAU001008.Text))
        ' This send type clears and locks section G and disables the G and H pages.
        f.optTipoInvio_2.Checked = True
        Assert.Equal({False, False, False, False}, {f.chkQuadroG.Checked, f.chkQuadroG.Enabled, f.tabG.PageEnabled, f.tabH.PageEnabled})
        f.Dispose()
        ChiudiModello()
    End Sub

    <Fact>
    Public Sub AnnullaLasciaIlModelloComEra()
        ApriModello()
        ' Set as frmModello sets it when it opens the dialog; the cancel clears it.
        SaveSetting("CU2026", "Run", "CUAperta", "Si")
        Using R = RispostaMessaggi.Proseguendo(Windows.Forms.DialogResult.No)
            Dim f As frmCU = NuovoRecipiente()
            f.Show()
            ' The first cancel is answered No, so the dialog stays open.
            f.cmdCancel.PerformClick()
            Assert.False(f.IsDisposed)
            R.Risposta = Windows.Forms.DialogResult.Yes
            f.cmdCancel.PerformClick()
            Assert.True(f.IsDisposed)
            Assert.Equal({"Annullare le modifiche in corso?", "Annullare le modifiche in corso?"}, R.Testi)
        End Using
        ' After the cancel, Dato holds no recipient and the model gains no row.
        Assert.Equal("", Dato(0))
        Assert.Equal(0, Modello.dsD.Tables("D").Rows.Count)
        Assert.Equal("", GetSetting("CU2026", "Run", "CUAperta", ""))
        ChiudiModello()
    End Sub

    <Fact>
    Public Sub CodiceFiscaleVuotoRifiutatoErratoSegnatoAnomalo()
        ApriModello()
        Using R = RispostaMessaggi.Proseguendo(Windows.Forms.DialogResult.No)
            Dim f As frmCU = NuovoRecipiente()
            ' The L tab is selected first, so the check can be seen moving back to the recipient's
            ' page.
            f.tabCertificazione.SelectedTabPage = f.tabL
            f.txtCF.Text = ""
            f.cmdOk.PerformClick()
            f.txtCF.Text = "RSSMRA80A01H501A"
            f.cmdOk.PerformClick()
            ' An empty CF is refused outright. A CF whose check letter fails is asked about, and
            ' the answer No keeps the dialog open with nothing saved.
            Assert.Equal({"Campo 1 - Codice Fiscale obbligatorio.", "Campo 1 - Codice fiscale formalmente errato. Continuare?"}, R.Testi)
            Assert.False(f.IsDisposed)
            Assert.Same(f.tabPercipiente, f.tabCertificazione.SelectedTabPage)
            Assert.Equal(0, Modello.dsD.Tables("D").Rows.Count)
            R.Risposta = Windows.Forms.DialogResult.Yes
            ' Answering Yes accepts the wrong code, and the row is marked anomalous.
            f.cmdOk.PerformClick()
            Assert.True(f.IsDisposed)
        End Using
        Assert.Equal({"RSSMRA80A01H501A", True}, {Modello.dsD.Tables("D").Rows(0)("CF"), Modello.dsD.Tables("D").Rows(0)("DatoAnomalo")})
        ChiudiModello()
    End Sub

    <Fact>
    Public Sub QuadroLUnitaInteraEParzialeAlternative()
        ApriModello()
        Using R = RispostaMessaggi.Proseguendo(Windows.Forms.DialogResult.Yes)
            Dim f As frmCU = NuovoRecipiente()
            f.chkQuadroL.Checked = True
            f.txtLB001001.Text = "500"
            f.chkLB001002.Checked = True
            f.chkLB001003.Checked = True
            ' Both flags are ticked, so OK stops, opens page L1 of section L and saves nothing.
            f.cmdOk.PerformClick()
            Assert.Equal({"Campo 2 Unità immobiliare intera e 3 Unità immobiliare parziale sono alternativi."}, R.Testi)
            Assert.Same(f.tabL, f.tabCertificazione.SelectedTabPage)
            Assert.Same(f.UiTabPageL1, f.UiTabPageL.SelectedTabPage)
            Assert.Equal(0, Modello.dsL.Tables("L").Rows.Count)
            f.chkLB001003.Checked = False
            f.txtLB001005.Text = "400"
            ' With 400 days and no year, the year is reported first. Once the year is set, the
            ' duration over 365 is refused.
            f.cmdOk.PerformClick()
            Assert.Equal("Campo 4 - Anno del contratto obbligatorio", R.Testi.Last())
            f.cmbLB001004.EditValue = "2025"
            f.cmdOk.PerformClick()
            Assert.Equal("Campo 5 - Durata del contratto non può essere superiore a 365 gg", R.Testi.Last())
            Assert.False(f.IsDisposed)
            f.Dispose()
        End Using
        ChiudiModello()
    End Sub

    <Fact>
    Public Sub ProtocolliDiUnaSostitutiva()
        ApriModello("1")
        Using R = RispostaMessaggi.Proseguendo(Windows.Forms.DialogResult.No)
            Dim f As frmCU = NuovoRecipiente("1")
            f.cmdOk.PerformClick()
            ' In this type an empty PROTOCOLLO_SOST_ANN triggers a question, answered No.
            Assert.Equal({"Campo protocollo telematico non corretto. Previsti 17 numeri. Continuare?"}, R.Testi)
            f.txtPROTOCOLLO_SOST_ANN.Text = "26031512345678901"
            f.cmdOk.PerformClick()
            Assert.Equal("Campo protocollo non corretto. Previsti 6 numeri. Continuare?", R.Testi.Last())
            f.txtPROTOCOLLO.Text = "123"
            f.cmdOk.PerformClick()
            ' A three-digit protocol passes without a new question, and it is stored padded with
            ' zeros to "123000".
            Assert.Equal(2, R.Testi.Count)
            Assert.True(f.IsDisposed)
        End Using
        Dim D As Data.DataRow = Modello.dsD.Tables("D").Rows(0)
        Assert.Equal({"1", "26031512345678901", "123000", False}, {D("TIPOINVIO"), D("PROTOCOLLO_SOST_ANN"), D("PROTOCOLLO"), D("DatoAnomalo")})
        ChiudiModello()
    End Sub

    <Fact>
    Public Sub Campo8HAZeroCreaUnModuloConLaDifferenza()
        ApriModello()
        Using R = RispostaMessaggi.Proseguendo(Windows.Forms.DialogResult.Yes)
            Dim f As frmCU = NuovoRecipiente()
            f.chkQuadroH.Checked = True
            f.cmbAU001001.EditValue = "A"
            f.txtAU001004.Text = "1000"
            f.txtAU001005.Text = "200"
            f.cmdOk.PerformClick()
            ' 1000 exceeds 200 plus an empty field 7. The Yes answer creates module 2 with the
            ' difference, 1000 - 200 = 800, in field 7.
            Assert.Equal({"L'ammontare lordo corrisposto (campo 4) è superiore alla somma del campo 5 più campo 7. Vuoi generare un nuovo modulo con la differenza?"}, R.Testi)
            Assert.True(f.IsDisposed)
        End Using
        Assert.Equal({1L, 2L}, Moduli(Modello.dsH.Tables("H")))
        Assert.Equal(800D, CDec(Riga(Modello.dsH, "H", 1, 2)("AU001007")))
        Assert.Equal(1, Modello.dsD.Tables("D").Rows.Count)
        ' The recipient row records two H modules.
        Assert.Equal(2L, CLng(Modello.dsD.Tables("D").Rows(0)("NMODULIH")))
        ChiudiModello()
    End Sub

End Class
